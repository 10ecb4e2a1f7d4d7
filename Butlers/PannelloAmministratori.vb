''' <summary>
''' Edits the administrator password and up to six administrator numbers, exchanged as a Users list
''' whose entries pair with the boxes in the order NumberBoxes gives. Label colours come from
''' MyColor only at Load, so set MyColor before the panel loads.
''' </summary>
Public Class PannelloAmministratori

    Public Property MyColor As Color = Color.DarkOrange

    Public Property Password As String
        Get
            Return PasswordTextbox1.Text
        End Get
        Set(ByVal value As String)
            PasswordTextbox1.Text = value
        End Set
    End Property

    ''' <summary>
    ''' The six administrator numbers; empty boxes are left out.
    ''' </summary>
    Public Property Administrators As ButlerLibrary.ClassSettings.Users
        Get
            Dim admins As New ButlerLibrary.ClassSettings.Users
            For Each box As TextBox In NumberBoxes()
                ' Numbers are trimmed and given an empty name, and blank boxes are skipped, so
                ' boxes "1", "", "3" give a two-entry list.
                If box.Text.Trim() <> "" Then admins.Add(box.Text.Trim(), "")
            Next
            Return admins
        End Get
        Set(ByVal value As ButlerLibrary.ClassSettings.Users)
            Dim boxes As TextBox() = NumberBoxes()
            For index As Integer = 0 To boxes.Length - 1
                ' Entries past the sixth are not shown, and boxes past the list's end are emptied,
                ' so a two-entry list clears boxes 3 to 6.
                If index < value.Count Then boxes(index).Text = value(index).Numero Else boxes(index).Text = ""
            Next
        End Set
    End Property

    Private Function NumberBoxes() As TextBox()
        Return {TextBoxAdmin1, TextBoxAdmin2, TextBoxAdmin3, TextBoxAdmin4, TextBoxAdmin5, TextBoxAdmin6}
    End Function

    Public Sub Setlanguage(ByVal value As System.Resources.ResourceManager)
        LabelMain.Text = value.GetString("String801")
        LabelPassword.Text = value.GetString("String802")
        LabelAdmins.Text = value.GetString("String803")
    End Sub

    Private Sub PannelloAmministratori_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        LabelMain.ForeColor = MyColor
        LabelPassword.ForeColor = MyColor
        LabelAdmins.ForeColor = MyColor
    End Sub

End Class
