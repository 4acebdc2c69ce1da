''' <summary>
''' Shows the status-flag bits: Form3 checks CheckBoxN for bit N-1 before ShowDialog (bits 6, 7 have no box).
''' </summary>
Public Class Dialog2

End Class
