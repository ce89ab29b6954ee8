<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.Textbox1 = New WinCrystal_Preview.NumericTextbox()
        Me.Textbox2 = New WinCrystal_Preview.NumericTextbox()
        Me.Textbox3 = New WinCrystal_Preview.NumericTextbox()
        Me.Textbox4 = New WinCrystal_Preview.NumericTextbox()
        Me.Textbox5 = New WinCrystal_Preview.NumericTextbox()
        Me.Textbox6 = New WinCrystal_Preview.NumericTextbox()
        Me.Textbox7 = New WinCrystal_Preview.NumericTextbox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Textbox1.Location = New System.Drawing.Point(12, 12)
        Me.Textbox1.Text = "10"
        Me.Controls.Add(Me.Textbox1)
        Me.Textbox2.Location = New System.Drawing.Point(12, 38)
        Me.Textbox2.Text = "10"
        Me.Controls.Add(Me.Textbox2)
        Me.Textbox3.Location = New System.Drawing.Point(12, 64)
        Me.Textbox3.Text = "0"
        Me.Controls.Add(Me.Textbox3)
        Me.Textbox4.Location = New System.Drawing.Point(12, 90)
        Me.Textbox4.Text = "0"
        Me.Controls.Add(Me.Textbox4)
        Me.Textbox5.Location = New System.Drawing.Point(12, 116)
        Me.Textbox5.Text = "0"
        Me.Controls.Add(Me.Textbox5)
        Me.Textbox6.Location = New System.Drawing.Point(12, 142)
        Me.Textbox6.Text = "0"
        Me.Controls.Add(Me.Textbox6)
        Me.Textbox7.Location = New System.Drawing.Point(12, 168)
        Me.Textbox7.Text = "15"
        Me.Controls.Add(Me.Textbox7)
        Me.Button1.Location = New System.Drawing.Point(12, 194)
        Me.Button1.Text = "Apply"
        Me.Controls.Add(Me.Button1)
        Me.Text = "WinCrystal Preview"
    End Sub

    Friend WithEvents Textbox1 As WinCrystal_Preview.NumericTextbox
    Friend WithEvents Textbox2 As WinCrystal_Preview.NumericTextbox
    Friend WithEvents Textbox3 As WinCrystal_Preview.NumericTextbox
    Friend WithEvents Textbox4 As WinCrystal_Preview.NumericTextbox
    Friend WithEvents Textbox5 As WinCrystal_Preview.NumericTextbox
    Friend WithEvents Textbox6 As WinCrystal_Preview.NumericTextbox
    Friend WithEvents Textbox7 As WinCrystal_Preview.NumericTextbox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
