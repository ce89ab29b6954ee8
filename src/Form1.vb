''' <summary>
''' Clicking Button1 runs NumValCheck, then RefreshExplorer, in that order.
''' </summary>
Public Class Form1
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        NumValCheck()
        RefreshExplorer()
    End Sub
End Class
