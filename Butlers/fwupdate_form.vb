Public Class fwupdate_form

    Public Function safeaddtext(ByVal text)
        Utilità.InvokeControl(Me.TextBox1, Sub(x) x.AppendText(text & vbCrLf))
    End Function

End Class
