''' <summary>
''' Checks Form1 through its controls: a NumericTextbox subclass feeds single key presses straight
''' into OnKeyPress, and Apply fills the form's seven textboxes, clicks Button1 and reads them back.
''' The expected arrays set each box's range: boxes 1 and 2 from 10 to 500, with box 2 no higher
''' than box 1; boxes 3 to 6 from 0 to 200; box 7 from 15 to 250. Empty or non-numeric text counts
''' as zero.
''' </summary>
Public Class Form1Tests
    Private Class KeyBox
        Inherits NumericTextbox
        Public Function Passes(key As Char) As Boolean
            Dim e As New KeyPressEventArgs(key)
            OnKeyPress(e)
            ' A key passes only when the handler leaves Handled false.
            Return Not e.Handled
        End Function
    End Class

    Private Shared Function Apply(ParamArray values As String()) As String()
        ' Every call drives the one default Form1 instance, and all seven boxes are overwritten
        ' first.
        Dim form = WinCrystal_Preview.My.MyProject.Forms.Form1
        Dim boxes = {form.Textbox1, form.Textbox2, form.Textbox3, form.Textbox4, form.Textbox5, form.Textbox6, form.Textbox7}
        form.Show()
        For i = 0 To 6
            boxes(i).Text = values(i)
        Next
        form.Button1.PerformClick()
        Return boxes.Select(Function(b) b.Text).ToArray()
    End Function

    <Fact>
    Public Sub BoxesKeepOnlyDigitsAndBackspace()
        Dim box As New KeyBox()
        Assert.True(box.Passes("7"c))
        Assert.True(box.Passes(ChrW(Keys.Back)))
        Assert.False(box.Passes("a"c))
        Assert.False(box.Passes("."c))
    End Sub

    <Fact>
    Public Sub ApplyCapsValuesOverTheTop()
        Assert.Equal({"500", "500", "200", "200", "200", "200", "250"}, Apply("900", "600", "201", "300", "999", "250", "251"))
    End Sub

    <Fact>
    Public Sub ApplyRaisesValuesUnderTheFloor()
        Assert.Equal({"10", "10", "0", "5", "0", "0", "15"}, Apply("9", "0", "0", "5", "0", "0", "14"))
    End Sub

    <Fact>
    Public Sub ApplyTakesEmptyOrPastedTextAsZero()
        Assert.Equal({"10", "10", "0", "0", "0", "0", "15"}, Apply("", "", "", "abc", "", "", ""))
    End Sub

    <Fact>
    Public Sub ApplyKeepsTextbox2UnderTextbox1()
        ' A Textbox2 value of 450 is brought down to Textbox1's 300.
        Assert.Equal("300", Apply("300", "450", "0", "0", "0", "0", "15")(1))
    End Sub

    <Fact>
    Public Sub ApplyEndsTheStandInExplorer()
        ' Mono names the processes it starts itself by path, so the stand-in runs under a shell of its own.
        Dim stub = Process.Start("sh", "-c ""sh explorer & wait""")
        Threading.SpinWait.SpinUntil(Function() Process.GetProcessesByName("explorer").Length > 0, 5000)
        Apply("10", "10", "0", "0", "0", "0", "15")
        ' This is true only if the click ended the child shell named explorer, so the outer
        ' shell's wait returns.
        Assert.True(stub.WaitForExit(5000))
    End Sub
End Class
