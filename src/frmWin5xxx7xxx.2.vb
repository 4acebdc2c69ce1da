Partial Public Class frmWin5xxx7xxx
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This dialog is Public, unlike the other controls, so code outside this assembly can reach
    ''' it; narrowing it to Friend would break any such caller.
    ''' </summary>
    Public WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

End Class
