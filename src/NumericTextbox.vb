''' <summary>
''' Restricts typing to digits and Backspace by marking every other keypress as handled, so the box
''' discards it.
''' </summary>
Public Class NumericTextbox
    Inherits System.Windows.Forms.TextBox
    Private Sub NumericTextbox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            ' Char.IsDigit also accepts other Unicode decimal digits, not only 0 to 9.
            If Char.IsDigit(e.KeyChar) = True Then e.Handled = False Else e.Handled = True
        End If
    End Sub
End Class
