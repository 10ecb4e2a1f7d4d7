''' <summary>
''' A NumericUpDown whose value the mouse wheel does not change, so scrolling a page past it
''' leaves the setting as it was.
''' </summary>
Public Class NoWheelNumericUpDown
    Inherits NumericUpDown

    Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
        Dim args As HandledMouseEventArgs = TryCast(e, HandledMouseEventArgs)
        If args IsNot Nothing Then args.Handled = True
    End Sub

End Class
