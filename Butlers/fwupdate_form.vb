''' <summary>
''' Appends each received line plus a line break to TextBox1 through Utilità.InvokeControl.
''' </summary>
Public Class fwupdate_form

    Public Sub safeaddtext(ByVal text)
        Utilità.InvokeControl(Me.TextBox1, Sub(x) x.AppendText(text & vbCrLf))
    End Sub

End Class
