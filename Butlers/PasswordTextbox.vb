' Textbox for a four-character code that starts as "0000", accepts only letters, digits and
' control keys, and on losing focus pads its text to four characters and selects it.
Imports System.Drawing.Text
Imports System.Windows.Forms.VisualStyles.VisualStyleElement


Public Class PasswordTextbox
    Inherits System.Windows.Forms.TextBox

   Public Sub New()
        MyBase.New
        Me.Text = "0000"
        Me.MaxLength = 4
    End Sub


    Private Sub PasswordTextbox_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) _
        Handles Me.KeyPress

        ' Control characters such as Backspace stay allowed so the code can be edited.
        If Char.IsLetterOrDigit(e.KeyChar) Or Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If

    End Sub

    Private Sub PasswordTextbox_Leave(sender As Object, e As System.EventArgs) Handles Me.Leave
        ConfirmText()

    End Sub

    Private Sub ConfirmText()
        Dim stringa() As Char
        Dim i As Integer

        ' Typed characters overwrite the zeros from the left, so "12" becomes "1200" and an empty
        ' box becomes "0000".
        stringa = {"0"c, "0"c, "0"c, "0"c}
        For i = 0 To Me.TextLength - 1
            stringa(i) = Me.Text(i)
        Next
        Me.Text = New String(stringa)
        Me.SelectAll()
    End Sub


End Class
