''' <summary>
''' Shows the status-flag bits: Form3 checks CheckBoxN for bit N-1 before ShowDialog (bits 6, 7 have no box).
''' </summary>
Public Class Dialog2
    Inherits System.Windows.Forms.Form

    Friend CheckBox1 As New CheckBox With {.Text = "bit 0"}
    Friend CheckBox2 As New CheckBox With {.Text = "bit 1"}
    Friend CheckBox3 As New CheckBox With {.Text = "bit 2"}
    Friend CheckBox4 As New CheckBox With {.Text = "bit 3"}
    Friend CheckBox5 As New CheckBox With {.Text = "bit 4"}
    Friend CheckBox6 As New CheckBox With {.Text = "bit 5"}
    Friend CheckBox9 As New CheckBox With {.Text = "bit 8"}
    Friend CheckBox10 As New CheckBox With {.Text = "bit 9"}
    Friend CheckBox11 As New CheckBox With {.Text = "bit 10"}
    Friend CheckBox12 As New CheckBox With {.Text = "bit 11"}
    Friend CheckBox13 As New CheckBox With {.Text = "bit 12"}
    Friend CheckBox14 As New CheckBox With {.Text = "bit 13"}
    Friend OK_Button As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Location = New Point(70, 160)}

    Public Sub New()
        Text = "Status Flag"
        ClientSize = New Size(220, 195)
        Dim boxes() As CheckBox = {CheckBox1, CheckBox2, CheckBox3, CheckBox4, CheckBox5, CheckBox6, CheckBox9, CheckBox10, CheckBox11, CheckBox12, CheckBox13, CheckBox14}
        For i As Integer = 0 To 11
            boxes(i).Location = New Point(10 + (i \ 6) * 105, 10 + (i Mod 6) * 24)
        Next
        Controls.AddRange(boxes)
        Controls.Add(OK_Button)
        AcceptButton = OK_Button
    End Sub

End Class
