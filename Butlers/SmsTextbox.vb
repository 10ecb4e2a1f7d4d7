' Textbox for a message of at most 120 characters that accepts printable ASCII and Backspace and
' turns CRLF line breaks into spaces. After clicks, key presses, key releases and text changes, it
' paints the remaining character count in red near its bottom-right corner.
Imports System.Drawing.Text
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Public Class SmsTextbox
    Inherits System.Windows.Forms.TextBox

    Public Sub New()
        MyBase.New
        Me.MaxLength = 120
    End Sub

    Private Sub SmsTextbox_Click(sender As Object, e As System.EventArgs) Handles MyBase.Click
        paint_number()
    End Sub

    Private Sub SmsTextbox_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) _
        Handles Me.KeyPress
        paint_number()
        ' Codes 32 to 126 are printable ASCII; And binds tighter than Or, so Backspace passes on
        ' its own test.
        If AscW(e.KeyChar) > 31 And AscW(e.KeyChar) < 127 Or e.KeyChar = vbBack Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub paint_number()
        Try

            Using g As Graphics = Me.CreateGraphics()
                g.ResetTransform()
                ' The white patch erases the previous count before the new one is drawn over it.
                g.FillRectangle(Brushes.White, New Rectangle(Me.Width - 52, Me.Height - 20, 30, 15))
                g.DrawString(Me.MaxLength - Me.TextLength, Me.Font, Brushes.Red, Me.Width - 50I, _
                             Me.Height - 20I)
            End Using
        Catch ex As Exception
            Console.WriteLine("Error in paint_number: " & ex.Message)
        End Try
    End Sub


    Private Sub SmsTextbox_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        paint_number()
    End Sub

    Private Sub SmsTextbox_TextChanged(sender As Object, e As System.EventArgs) Handles Me.TextChanged
        paint_number()
        Me.Text = Me.Text.Replace(vbCrLf, " ")


    End Sub


End Class
