' Lets the user pick a mobile network operator, either automatically or by hand from a grid, and
' set an optional numeric PIN. The constructor fills the grid and a country list from the
' comma-separated operators.ini file next to the executable. It then preselects the country named
' in the installed UI culture. Choosing a country hides the grid rows of other countries.
' Selecting a row stores its first cell as the operator code. The auto/manual radio buttons call
' ControlloManAuto, which enables or disables the manual controls and keeps _modo_operatore in
' step with them.
Imports Microsoft.VisualBasic.FileIO
Imports System.Drawing
Public Class PannelloSim

    Public Event PinChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    Private _modo_operatore As Short
    Private _codice_operatore As String
    Private _MyColor As Color = Color.DarkOrange
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            Dim currentRow As String()
            Dim row As DataGridViewRow
            Dim CSV_Operators As String
            Dim impostato As String
            CSV_Operators = My.Application.Info.DirectoryPath & "\operators.ini"
            ' If the file is missing or unreadable, the outer Catch logs it and the grid stays
            ' empty. ControlloManAuto is still run later from the Load handler.
            Using MyReader As TextFieldParser = My.Computer.FileSystem.OpenTextFieldParser(CSV_Operators, ",")
                ComboBoxCountry.Items.Clear()
                While Not MyReader.EndOfData
                    Try
                        currentRow = MyReader.ReadFields()
                        ' The fields are code, country and operator name. A line with fewer than
                        ' two fields is skipped like a malformed one.
                        If Not ComboBoxCountry.Items.Contains(currentRow(1)) Then ComboBoxCountry.Items.Add(currentRow(1))
                        row = New DataGridViewRow
                        row.Resizable = DataGridViewTriState.False
                        ' CreateCells fills the cells in field order. Cell 0 is the code, cell 1
                        ' the country and cell 2 the name, which is what the lookups below rely
                        ' on.
                        row.CreateCells(Me.DataGridView1, currentRow)
                        row.Height = Me.DataGridView1.RowTemplate.Height
                        Me.DataGridView1.Rows.Add(row)
                    Catch ex As Exception When TypeOf ex Is Microsoft.VisualBasic.FileIO.MalformedLineException OrElse TypeOf ex Is IndexOutOfRangeException
                        Console.WriteLine("Line " & ex.Message & " is invalid.  Skipping")
                    End Try
                End While
                ' Row indexes change after this sort. Code that reads row.Index later sees the
                ' sorted order.
                Me.DataGridView1.Sort(GSMOperator, ComponentModel.ListSortDirection.Ascending)
                ComboBoxCountry.Sorted = True
            End Using
            ' Takes the text between the parentheses of the culture name, e.g. "English (United
            ' States)" gives "United States". A name without "(" throws IndexOutOfRangeException,
            ' which the outer Catch handles, skipping the preselection.
            impostato = Split(Split(My.Computer.Info.InstalledUICulture.EnglishName, "(")(1), ")")(0)
            ' FindString matches a prefix and returns -1 when nothing matches. Setting -1 leaves
            ' no country selected, so every row stays visible.
            ComboBoxCountry.SelectedIndex = ComboBoxCountry.FindString(impostato)
            ControlloManAuto()
        Catch ex As Exception

            Console.WriteLine("Problem sim options" & ex.Message)
        End Try
    End Sub
    Public Sub Lingua(ByVal value As System.Resources.ResourceManager)
        LabelMain.Text = value.GetString("String101")
        LabelTitle1.Text = value.GetString("String102")
        LabelPin.Text = value.GetString("String103")
        Label1.Text = value.GetString("String104")
        RadioButton1.Text = value.GetString("String110")
        RadioButton2.Text = value.GetString("String111")
        LabelTitle2.Text = value.GetString("String105")
        LabelCountry.Text = value.GetString("String108")
        CheckBoxPin.Text = value.GetString("String109")
    End Sub

    Public Property _OPERATOR_MODE() As Short
        Get
            Return _modo_operatore
        End Get
        Set(ByVal value As Short)
            ' Setting the radio button normally runs ControlloManAuto through CheckedChanged. The
            ' explicit assignment still sets the mode when the button was already checked and no
            ' event fires.
            Select Case value
                Case 0 'auto
                    RadioButton1.Checked = True
                    _modo_operatore = 0
                Case 1 ' manual
                    RadioButton2.Checked = True
                    _modo_operatore = 1
                Case Else
                    RadioButton1.Checked = True
                    _modo_operatore = 0
            End Select
        End Set
    End Property

    Public Function GetOperatorName(ByVal op_code As String) As String
        For Each row As DataGridViewRow In DataGridView1.Rows
            ' Val turns the code into a number, e.g. "22201" gives 22201 and "" gives 0. The first
            ' row whose code cell equals it supplies the name; with no match the result is "".
            If row.Cells(0).Value = Val(op_code) Then
                Return row.Cells(2).Value
            End If
        Next
        Return ""
    End Function
    Public Property _OPERATOR_CODE() As String
        Get
            Return Me._codice_operatore
        End Get
        Set(ByVal value As String)
            ' The setter does not store the value itself. _codice_operatore changes only when
            ' SearchOperator selects a row and SelectionChanged fires. An unknown code leaves the
            ' previous code in place.
            SearchOperator(value)
        End Set
    End Property
    Private Function SearchOperator(ByVal code As String) As Boolean
        Try
            Me.DataGridView1.SuspendLayout()
            For Each row As DataGridViewRow In DataGridView1.Rows
                If row.Cells(0).Value = Val(code) Then
                    ' The row is made visible before it is scrolled to, since the grid refuses to
                    ' scroll to a hidden row. Such an error would be caught below and give False.
                    row.Visible = True
                    DataGridView1.FirstDisplayedScrollingRowIndex = row.Index
                    row.Selected = True
                    Dim indice As Integer
                    ' FindStringExact returns -1 when the country is not listed, which clears the
                    ' combo selection. Selecting a country fires SelectedIndexChanged, which hides
                    ' the rows of other countries but keeps this one shown.
                    indice = ComboBoxCountry.FindStringExact(row.Cells(1).Value)
                    If indice < ComboBoxCountry.Items.Count Then ComboBoxCountry.SelectedIndex = indice
                End If
            Next


            Return True
        Catch ex As Exception
            Console.WriteLine("Errore in SearchOperator: " & ex.Message)
            Return False
        End Try

    End Function

    'Gestione PIN
    Public Property _PIN_CODE() As String
        Get
            Return Me.TextBoxPin.Text
        End Get
        Set(ByVal value As String)
            Me.TextBoxPin.Text = value
        End Set
    End Property

    Public Property _PIN_ENABLED() As Boolean
        Get
            Return CheckBoxPin.Checked
        End Get
        Set(ByVal value As Boolean)
            CheckBoxPin.Checked = value
        End Set
    End Property

    'Seleziona una nazione
    Private Sub ComboBoxCountry_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCountry.SelectedIndexChanged
        For Each row As DataGridViewRow In DataGridView1.Rows
            ' Compares each row's country cell with the combo text, so only the chosen country's
            ' operators stay shown.
            If row.Cells(1).Value <> ComboBoxCountry.Text Then
                row.Visible = False
            Else
                row.Visible = True
            End If
        Next

    End Sub

    Private Sub DataGridView1_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.EnabledChanged

    End Sub


    'Selezione operatore

    Private Sub DataGridView1_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.SelectionChanged
        If DataGridView1.SelectedRows.Count > 0 Then
            ' Keeps the code cell of the first selected row. Deselecting every row, as
            ' ControlloManAuto does in auto mode, resets the code to "".
            Me._codice_operatore = DataGridView1.SelectedRows(0).Cells(0).Value
        Else
            Me._codice_operatore = ""
        End If
    End Sub

    Private Sub TextBoxPin_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxPin.KeyPress
        ' Lets digits and control keys such as Backspace through and discards every other key.
        If Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBoxPin_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPin.Leave
        ConfirmText()
    End Sub

    Private Sub TextBoxPin_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxPin.TextChanged
        ' Pasted text skips KeyPress, so any non-digit here clears the whole box. Clearing raises
        ' TextChanged again with empty text, which passes.
        For Each c As Char In TextBoxPin.Text
            If Char.IsDigit(c) = False Then
                TextBoxPin.Clear()
            End If
        Next
    End Sub

    Private Sub ConfirmText()
        ' On leaving the box, a PIN shorter than four digits, including an empty one, is dropped
        ' and the PIN is switched off.
        If TextBoxPin.TextLength < 4 Then
            TextBoxPin.Clear()
            CheckBoxPin.Checked = False
        End If
    End Sub

    Private Sub CheckBoxPin_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPin.CheckedChanged
        ' The PIN box can only be edited while the checkbox is ticked.
        Me.TextBoxPin.Enabled = Me.CheckBoxPin.Checked
    End Sub


    ''' <summary>
    ''' Switching mode raises this once for the button being unchecked and once for the one being
    ''' checked. ControlloManAuto reads the current state, so running it twice gives the same
    ''' result.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged
        ControlloManAuto()

    End Sub

    Property MyColor() As Color
        Get
            Return _MyColor
        End Get
        Set(ByVal value As Color)
            _MyColor = value
        End Set
    End Property

    Private Sub PannelloSim_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ControlloManAuto()
        ' The colour is applied only at load. Changing MyColor afterwards does not recolour the
        ' labels.
        LabelMain.ForeColor = Me.MyColor
        LabelTitle1.ForeColor = Me.MyColor
        LabelTitle2.ForeColor = Me.MyColor

    End Sub

    Private Sub ControlloManAuto()
        If RadioButton1.Checked Then
            Me.ComboBoxCountry.Enabled = False
            Me.LabelCountry.Enabled = False
            Me.AdvancedPanel2.Enabled = False
            Me.DataGridView1.Enabled = False

            ' Deselecting raises SelectionChanged, so in auto mode the stored operator code
            ' becomes "".
            For Each row As DataGridViewRow In DataGridView1.SelectedRows
                row.Selected = False
            Next
            Me._modo_operatore = 0
        Else
            Me.ComboBoxCountry.Enabled = True
            Me.LabelCountry.Enabled = True
            Me.AdvancedPanel2.Enabled = True
            Me._modo_operatore = 1
            Me.DataGridView1.Enabled = True

        End If
    End Sub
End Class
