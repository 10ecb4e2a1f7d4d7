''' <summary>
''' A user control for picking one of four credit modes with radio buttons, showing a number box and
''' a text box as the mode requires. _CMODE maps the checked button to a value from 0 to 3 and back,
''' while _TEXT_NUMBER and _TEXT_SMS read and write the two text boxes. LINGUA fills the visible
''' captions and caches two strings that the CheckedChanged handlers later copy into Labelnumber.
''' Every mode switch clears both text boxes, so texts assigned before _CMODE is set to a different
''' mode are lost.
''' </summary>
Public Class PannelloCredito


    Public Property MyColor As Color = Color.DarkOrange


    ''' <summary>
    ''' The getter returns 0 when no button is checked, the same as mode 0. The setter falls back to
    ''' the first button for any value outside 0 to 3, so 7 selects RadioButton1. Assigning the mode
    ''' that is already checked raises no CheckedChanged, so the text boxes keep their contents.
    ''' </summary>
    Public Property _CMODE As Int16
        Get
            If RadioButton1.Checked Then
                Return 0

            ElseIf RadioButton2.Checked Then
                Return 1

            ElseIf RadioButton3.Checked Then
                Return 2

            ElseIf RadioButton4.Checked Then
                Return 3

            End If

            Return 0
        End Get
        Set(value As Int16)
            Select Case value
                Case 0
                    RadioButton1.Checked = True

                Case 1
                    RadioButton2.Checked = True

                Case 2
                    RadioButton3.Checked = True

                Case 3
                    RadioButton4.Checked = True

                Case Else
                    RadioButton1.Checked = True

            End Select
        End Set
    End Property

    Public Property _TEXT_NUMBER As String
        Get
            Return TextBoxCreditNum.Text
        End Get
        Set(value As String)
            TextBoxCreditNum.Text = value
        End Set
    End Property

    Public Property _TEXT_SMS As String
        Get
            Return TextBoxCreditText.Text
        End Get
        Set(value As String)
            TextBoxCreditText.Text = value
        End Set
    End Property

    ''' <summary>
    ''' These captions are set only by LINGUA and stay Nothing until it runs, so a mode change
    ''' before then leaves Labelnumber empty.
    ''' </summary>
    Dim strcomando As String
    Dim strnumero As String

    Public Sub LINGUA(value As Resources.ResourceManager)
        Me.LabelMain.Text = value.GetString("String401")
        Me.Label1.Text = value.GetString("String402")
        Me.RadioButton1.Text = value.GetString("String403")
        Me.RadioButton2.Text = value.GetString("String404")
        Me.RadioButton3.Text = value.GetString("String405")
        Me.RadioButton4.Text = value.GetString("String406")
        Me.labelcredit.Text = value.GetString("String407")
        strnumero = value.GetString("String408")
        Me.labeltext.Text = value.GetString("String409")
        strcomando = value.GetString("String410")
    End Sub

    ''' <summary>
    ''' None of the handlers checks whether its button is now checked, so each one also runs when
    ''' its button becomes unchecked.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        Labelnumber.Visible = False
        TextBoxCreditNum.Visible = False
        labeltext.Visible = False
        TextBoxCreditText.Visible = False
        TextBoxCreditNum.Clear()
        TextBoxCreditText.Clear()
        Labelnumber.Text = strnumero
    End Sub

    ''' <summary>
    ''' This is the one mode that captions the number box with the command string instead of the
    ''' number string.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        Labelnumber.Visible = True
        TextBoxCreditNum.Visible = True
        labeltext.Visible = False
        TextBoxCreditText.Visible = False
        TextBoxCreditNum.Clear()
        TextBoxCreditText.Clear()
        Labelnumber.Text = strcomando
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        Labelnumber.Visible = True
        TextBoxCreditNum.Visible = True
        labeltext.Visible = False
        TextBoxCreditText.Visible = False
        TextBoxCreditNum.Clear()
        TextBoxCreditText.Clear()
        Labelnumber.Text = strnumero
    End Sub

    ''' <summary>
    ''' This mode, value 3, is the only one that also shows the message text box.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged
        Labelnumber.Visible = True
        TextBoxCreditNum.Visible = True
        labeltext.Visible = True
        TextBoxCreditText.Visible = True
        TextBoxCreditNum.Clear()
        TextBoxCreditText.Clear()
        Labelnumber.Text = strnumero
    End Sub

    ''' <summary>
    ''' The colour is applied only on Load, so changing MyColor afterwards does not recolour the
    ''' labels.
    ''' </summary>
    Private Sub PannelloCredito_Load(sender As Object, e As EventArgs) Handles Me.Load
        labelcredit.ForeColor = MyColor
        LabelMain.ForeColor = MyColor
    End Sub


End Class
