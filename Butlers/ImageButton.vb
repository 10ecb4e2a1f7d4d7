''' <summary>
''' A radio button drawn as a flat push button that shows its checked, hover and disabled states
''' through MyColor and paints an optional 32-pixel icon at its left edge. The constructor fixes the
''' look. CheckedChanged, MouseHover and MouseLeave switch the text color, and EnabledChanged
''' switches the border. Paint draws the icon in color, or when the button is disabled, a grayscale
''' copy that ConvertToGrayscale rebuilds on every paint.
''' </summary>
Public Class ImageButton
    Inherits RadioButton
    Private myimage As Image
    ''' <summary>
    ''' The initializer runs before the constructor body, so the constructor reads DarkOrange.
    ''' Assigning MyColor later changes only the text and border colors set by the handlers, not the
    ''' flat-appearance backgrounds.
    ''' </summary>
    Public Property MyColor As System.Drawing.Color = Color.DarkOrange

    Public WriteOnly Property Image() As Image
        Set(ByVal v As Image)
            myimage = v
            ' Update and Refresh force an immediate repaint so Paint draws the new icon.
            Me.Update()
            Me.Refresh()
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        Appearance = Appearance.Button
        BackColor = System.Drawing.Color.White
        FlatAppearance.BorderColor = MyColor
        FlatAppearance.BorderSize = 1
        FlatAppearance.CheckedBackColor = MyColor
        FlatAppearance.MouseOverBackColor = MyColor
        FlatStyle = FlatStyle.Flat
        Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Location = New System.Drawing.Point(0, 0)
        Margin = New System.Windows.Forms.Padding(0)
        Name = "RadioButton1"
        Padding = New System.Windows.Forms.Padding(26, 0, 0, 0)
        Size = New System.Drawing.Size(140, 44)
        TabIndex = 70
        TextAlign = ContentAlignment.MiddleCenter
        UseCompatibleTextRendering = True
        UseVisualStyleBackColor = True
    End Sub

    Private Sub ImageButton_CheckedChanged(sender As Object, e As System.EventArgs) Handles Me.CheckedChanged
        If Checked Then
            ForeColor = MyColor
        Else
            ForeColor = Color.Black
        End If
        Update()
        Refresh()
    End Sub

    Private Sub ImageButton_EnabledChanged(sender As Object, e As System.EventArgs) Handles Me.EnabledChanged
        If Enabled Then
            FlatAppearance.BorderColor = MyColor
        Else
            FlatAppearance.BorderColor = Color.Gray
        End If
    End Sub

    Private Sub ImageButton_MouseHover(sender As Object, e As System.EventArgs) Handles Me.MouseHover
        ForeColor = MyColor
    End Sub

    Private Sub ImageButton_MouseLeave(sender As Object, e As System.EventArgs) Handles Me.MouseLeave
        ' Reuses the checked-state logic to undo the hover color: a checked button stays MyColor
        ' and an unchecked one returns to black.
        ImageButton_CheckedChanged(sender, e)
    End Sub

    Private Sub ImageButton_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        If Enabled Then
            If myimage IsNot Nothing Then
                e.Graphics.DrawImageUnscaledAndClipped(myimage, New Rectangle(2, 6, 32, 32))
            End If
        Else
            If myimage IsNot Nothing Then
                Using gray As Bitmap = ConvertToGrayscale(myimage)
                    e.Graphics.DrawImageUnscaledAndClipped(gray, New Rectangle(2, 6, 32, 32))
                End Using
            End If
        End If
    End Sub

    Function ConvertToGrayscale(ByVal source As Bitmap) As Bitmap
        Dim bm As New Bitmap(source)
        Dim x, y As Integer
        For y = 0 To bm.Height - 1
            For x = 0 To bm.Width - 1
                ' The first CInt widens to Integer so adding the three Byte channels cannot
                ' overflow a Byte; for example, 30, 60 and 90 average to 60.
                Dim luma As Integer = CInt((CInt(bm.GetPixel(x, y).R) + bm.GetPixel(x, y).G +
                                           bm.GetPixel(x, y).B) / 3)
                ' Pure black pixels turn white rather than staying black.
                If luma = 0 Then luma = 255
                bm.SetPixel(x, y, Color.FromArgb(bm.GetPixel(x, y).A, luma, luma, luma))
            Next
        Next
        Return bm
    End Function

End Class
