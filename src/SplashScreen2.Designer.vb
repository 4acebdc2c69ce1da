<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btn_D_Series = New System.Windows.Forms.Button()
        Me.btn_HS_5_7 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btn_D_Series
        '
        Me.btn_D_Series.Location = New System.Drawing.Point(20, 20)
        Me.btn_D_Series.Name = "btn_D_Series"
        Me.btn_D_Series.Size = New System.Drawing.Size(120, 40)
        Me.btn_D_Series.TabIndex = 0
        Me.btn_D_Series.Text = "D-SERIES"
        '
        'btn_HS_5_7
        '
        Me.btn_HS_5_7.Location = New System.Drawing.Point(160, 20)
        Me.btn_HS_5_7.Name = "btn_HS_5_7"
        Me.btn_HS_5_7.Size = New System.Drawing.Size(120, 40)
        Me.btn_HS_5_7.TabIndex = 1
        Me.btn_HS_5_7.Text = "HS-5/7"
        '
        'SplashScreen2
        '
        Me.ClientSize = New System.Drawing.Size(300, 80)
        Me.Controls.Add(Me.btn_D_Series)
        Me.Controls.Add(Me.btn_HS_5_7)
        Me.Name = "SplashScreen2"
        Me.Text = "MelreZo"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_D_Series As System.Windows.Forms.Button
    Friend WithEvents btn_HS_5_7 As System.Windows.Forms.Button

End Class
