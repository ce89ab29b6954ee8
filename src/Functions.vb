Module Functions
    Public Sub RefreshExplorer()
        ' Kills every explorer process. One that can't be ended is skipped, so the rest still end.
        For Each p As System.Diagnostics.Process In System.Diagnostics.Process.GetProcessesByName("explorer")
            Try
                p.Kill()
            Catch ex As Exception
            End Try
        Next
    End Sub
    ''' <summary>
    ''' These comparisons convert each box to Double, so a box left empty or holding pasted non-numeric
    ''' text is set to 0 first. Textbox3 to Textbox6 only get an upper cap of 200.
    ''' </summary>
    Public Sub NumValCheck()
        For Each box As NumericTextbox In {Form1.Textbox1, Form1.Textbox2, Form1.Textbox3, Form1.Textbox4, Form1.Textbox5, Form1.Textbox6, Form1.Textbox7}
            If Not IsNumeric(box.Text) Then box.Text = 0
        Next
        If Form1.Textbox3.Text > 200 Then
            Form1.Textbox3.Text = 200
        End If
        If Form1.Textbox4.Text > 200 Then
            Form1.Textbox4.Text = 200
        End If
        If Form1.Textbox5.Text > 200 Then
            Form1.Textbox5.Text = 200
        End If
        If Form1.Textbox6.Text > 200 Then
            Form1.Textbox6.Text = 200
        End If
        If Form1.Textbox1.Text > 500 Then
            Form1.Textbox1.Text = 500
        Else
            If Form1.Textbox1.Text < 10 Then
                Form1.Textbox1.Text = 10
            End If
        End If
        If Form1.Textbox2.Text > 500 Then
            Form1.Textbox2.Text = 500
        Else
            If Form1.Textbox2.Text < 10 Then
                Form1.Textbox2.Text = 10
            End If
        End If
        ' Runs after both clamps, so Textbox2 stays within 10..500 and never exceeds Textbox1. For
        ' example, 300 and 450 give 300.
        If CDbl(Form1.Textbox2.Text) > CDbl(Form1.Textbox1.Text) Then
            Form1.Textbox2.Text = Form1.Textbox1.Text
        End If
        If Form1.Textbox7.Text > 250 Then
            Form1.Textbox7.Text = 250
        Else
            If Form1.Textbox7.Text < 15 Then
                Form1.Textbox7.Text = 15
            End If
        End If
    End Sub
End Module
