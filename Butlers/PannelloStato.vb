' Shows the state of a connected device on a form and keeps a debug log grid mirrored in a
' gsmlog.dat file next to the executable. On load the file is read back into the grid, and
' AddLinedebug appends each new message to both the grid and the file. Every added row re-sorts
' the grid so the newest entry is on top. ButlerStatus receives a status, a Butler and settings,
' fills labels and pictures from them, and blanks everything through ClearStatus when any of the
' three is Nothing. When the ring conditions hold, it starts the background thread kept in
' suonathread, and it starts a new one only after the previous thread has ended.
Imports ButlerLibrary
Imports System.ComponentModel
Imports System.Threading


Public Class PannelloStato
    ''' <summary>
    ''' Holds the last ring-sound thread. ButlerStatus checks IsAlive on it, so only one sound plays
    ''' at a time from this form.
    ''' </summary>
    Private suonathread As Thread

    Private Sub PannelloStato_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\gsmlog.dat") Then
            ' Each line was written by AddLinedebug as "time;message". The time itself contains a
            ' comma, so the semicolon is the only separator between the two fields.
            Dim loghistory() As String = Split(My.Computer.FileSystem.ReadAllText(My.Application.Info.DirectoryPath & "\gsmlog.dat"), vbCrLf)
            For Each debugmessage As String In loghistory
                ' Blank lines and lines without a semicolon are skipped. For example, the trailing
                ' empty string left after the last vbCrLf adds no row.
                If debugmessage.Contains(";") Then
                    Dim timeevent As String = ""
                    Dim message As String = ""
                    timeevent = Split(debugmessage, ";")(0)
                    ' Only the second field is kept. A line "a;b;c" gives time "a" and message
                    ' "b", so a message that contains a semicolon is cut at that point.
                    message = Split(debugmessage, ";")(1)
                    Dim row As New DataGridViewRow
                    row.Height = 18
                    row.Resizable = DataGridViewTriState.False
                    row.CreateCells(DataGridView1, timeevent, message)
                    row.ReadOnly = True
                    ' Each Add fires DataGridView1_RowsAdded, so the grid is re-sorted once per
                    ' loaded line.
                    DataGridView1.Rows.Add(row)
                End If
            Next
        End If
    End Sub

    Public Sub ButlerStatus(ByVal status As ClassStatus, ByVal butler As Butler, ByVal settings As ClassSettings)
        'se non riesco a determinarmi lo stato non faccio nulla (la connessione si è interrotta?)
        'li pulisco per segnalare l'interruzione
        If status Is Nothing Then
            ' A missing status, Butler or settings is treated as a lost connection. The labels are
            ' blanked so the user sees the interruption, and nothing below runs.
            ClearStatus()
            Exit Sub
        End If

        If butler Is Nothing Then
            ClearStatus()
            Exit Sub
        End If

        If settings Is Nothing Then
            ClearStatus()
            Exit Sub
        End If

        With status
            LabelModello.Text = "SMSB221T"
            LabelFirmware.Text = .VERSION
            LabelHardware.Text = butler.HwVersion
            LabelPurchase.Text = .PURCHASE_DATE
            LabelSmsCounter.Text = .SMS_COUNTER


            ' Input states are read only while Battery is above zero. Otherwise both inputs show
            ' "not available" with the plug icon instead of a stale open/closed state.
            If status.Battery > 0 Then
                LabelPower.Text = "Main power OK"
                PictureBox3.Image = My.Resources.Resources.battery
                ' Any nonzero input value counts as open, and only zero counts as closed.
                If Not status.Input1status = 0 Then
                    LabelInput1.Text = "Open"
                    PictureBoxInput1.Image = My.Resources.Resources.opened
                Else
                    LabelInput1.Text = "Closed"
                    PictureBoxInput1.Image = My.Resources.Resources.closed
                End If
                If Not status.Input2status = 0 Then
                    LabelInput2.Text = "Open"
                    PictureBoxInput2.Image = My.Resources.Resources.opened
                Else
                    LabelInput2.Text = "Closed"
                    PictureBoxInput2.Image = My.Resources.Resources.closed
                End If
            Else
                LabelPower.Text = "Main power OFF"
                PictureBox3.Image = My.Resources.Resources.battery_plug
                LabelInput1.Text = "not available"
                LabelInput2.Text = "not available"
                PictureBoxInput1.Image = My.Resources.Resources.battery_plug
                PictureBoxInput2.Image = My.Resources.Resources.battery_plug
            End If


            LabelOperatore.Text = GetOperator(.Curr_Operator)
            LabelImei.Text = .IMEI
            LabelImsi.Text = .IMSI
            LabelSmsc.Text = .SMS_CENTER
            If .SimPresent Then
                LabelSimpres.Text = "Sim is present"
                PictureBox4.Image = My.Resources.Resources.card_chip_gold
            Else
                LabelSimpres.Text = "No sim inserted"
                PictureBox4.Image = My.Resources.Resources.card_chip_silver
            End If
            ' Credit has two sentinel values: -1 means still waiting and 0 means disabled. Any
            ' other value is shown with two decimals, so 12.5 becomes "12.50".
            If .Credit = -1 Then
                LabelCredito.Text = "waiting.."
            ElseIf .Credit = 0 Then
                LabelCredito.Text = "disabled"
            Else
                LabelCredito.Text = String.Format("{0:f2}", .Credit)
            End If

            ' Signal must run before the roaming check because it overwrites LabelSegnale. The
            ' roaming suffix is then appended to that fresh text, giving for example "3/5
            ' -Roaming".
            Signal(.Signal)

            If status.IsRoaming Then
                LabelSegnale.Text = LabelSegnale.Text & " -Roaming"
            End If

            ' Outputstatus works as a two-bit mask: bit 0 is output 1 and bit 1 is output 2. For
            ' example, 2 means only output 2 is ON (red). Values outside 0 to 3 leave both outputs
            ' as they were.
            Select Case .Outputstatus
                Case 0
                    LabelOut.Text = "OFF"
                    LabelOut2.Text = "OFF"
                    PictureBox8.Image = My.Resources.green
                    PictureBox9.Image = My.Resources.green
                Case 1
                    LabelOut.Text = "ON"
                    LabelOut2.Text = "OFF"
                    PictureBox8.Image = My.Resources.red
                    PictureBox9.Image = My.Resources.green
                Case 2
                    LabelOut.Text = "OFF"
                    LabelOut2.Text = "ON"
                    PictureBox8.Image = My.Resources.green
                    PictureBox9.Image = My.Resources.red
                Case 3
                    LabelOut.Text = "ON"
                    LabelOut2.Text = "ON"
                    PictureBox8.Image = My.Resources.red
                    PictureBox9.Image = My.Resources.red
            End Select

            'impostazioni squilli: se ci sono ed è attivato squillo e sim è presente...
            If .ServiceAvailable > 0 AndAlso (.RI And .SimPresent) Then
                ' A new thread is created only when there is none yet or the previous one has
                ' finished. Repeated status updates during a ring therefore do not stack sounds.
                If suonathread Is Nothing Then
                    suonathread = New Thread(AddressOf suona)
                    ' As a background thread it does not keep the process alive at exit, and its
                    ' lowest priority keeps the sound from competing with UI work.
                    suonathread.IsBackground = True
                    suonathread.Priority = ThreadPriority.Lowest
                    suonathread.Start()
                Else
                    If Not suonathread.IsAlive Then
                        suonathread = New Thread(AddressOf suona)
                        suonathread.IsBackground = True
                        suonathread.Priority = ThreadPriority.Lowest
                        suonathread.Start()
                    End If
                End If
            End If

        End With
    End Sub

    Private Sub suona()
        ' WaitToComplete blocks only this worker thread until the sound ends. IsAlive therefore
        ' stays true for the whole playback plus the 250 ms pause, which spaces consecutive rings.
        My.Computer.Audio.Play(My.Resources.OldPhone, AudioPlayMode.WaitToComplete)
        Thread.Sleep(250)
    End Sub

    ''' <summary>
    ''' Looks up an operator name in operators.ini, a comma-separated file next to the executable.
    ''' The third field of the first row whose first field matches the code is returned, and "" is
    ''' returned when no row matches.
    ''' </summary>
    Private Function GetOperator(ByVal code As String) As String
        Dim OperatorC As String = My.Application.Info.DirectoryPath() & "\operators.ini"
        Dim MyReader As Microsoft.VisualBasic.FileIO.TextFieldParser
        MyReader = My.Computer.FileSystem.OpenTextFieldParser(OperatorC, ",")
        Dim currentRow As String()
        'Loop through all fields in the file.
        'If any lines are corrupt, report an error and continue parsing.
        While Not MyReader.EndOfData
            Try
                currentRow = MyReader.ReadFields()
                'Now loop through each field in the file. If code match, display and exit
                If Val(currentRow(0)) = Val(code) Then
                    ' The reader is closed before the early return as well as after the loop, so
                    ' the file is released on both paths.
                    MyReader.Close()
                    Return (currentRow(2))
                End If
            Catch ex As Exception When TypeOf ex Is Microsoft.VisualBasic.FileIO.MalformedLineException OrElse TypeOf ex Is IndexOutOfRangeException
                Console.WriteLine("Line " & ex.Message &
                    " is invalid.  Skipping")
            End Try
        End While
        MyReader.Close()
        Return ""
    End Function

    Private Sub Signal(ByVal value As Integer)
        ' -1 and 0 both show no signal. Values outside -1 to 5 leave the previous image and text
        ' unchanged.
        Select Case value
            Case -1
                PictureBoxSignal.Image = My.Resources.signal0
                LabelSegnale.Text = "No signal"
            Case 0
                PictureBoxSignal.Image = My.Resources.signal0
                LabelSegnale.Text = "No signal"
            Case 1
                PictureBoxSignal.Image = My.Resources.signal1
                LabelSegnale.Text = "1/5"
            Case 2
                PictureBoxSignal.Image = My.Resources.signal2
                LabelSegnale.Text = "2/5"
            Case 3
                PictureBoxSignal.Image = My.Resources.signal3
                LabelSegnale.Text = "3/5"
            Case 4
                PictureBoxSignal.Image = My.Resources.signal4
                LabelSegnale.Text = "4/5"
            Case 5
                PictureBoxSignal.Image = My.Resources.signal5
                LabelSegnale.Text = "5/5"
        End Select
    End Sub

    Private Sub Label_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelImei.Click, LabelImsi.Click, LabelModello.Click, LabelFirmware.Click
        ' sender.Text is resolved late-bound, so this works for any of the four handled labels. An
        ' empty label is not copied, which keeps the clipboard unchanged.
        Dim labelText As String = CStr(sender.Text)
        If labelText <> "" Then
            Clipboard.SetText(labelText)
        End If
    End Sub

    Public Sub AddLinedebug(ByVal debugmessage As String)
        ' "**" is removed before the message reaches either the grid or the file, so both hold the
        ' same text.
        debugmessage = debugmessage.Replace("**", "")

        Dim row As New DataGridViewRow
        row.Height = 18
        row.Resizable = DataGridViewTriState.False
        ' The yy/MM/dd,HH:mm:ss format makes the text sort in time order, which the descending
        ' sort in DataGridView1_RowsAdded relies on to put the newest row first.
        row.CreateCells(DataGridView1, Now.ToString("yy/MM/dd,HH:mm:ss"), debugmessage)
        row.ReadOnly = True
        DataGridView1.Rows.Add(row)

        Try
            Dim logstring As String = Now.ToString("yy/MM/dd,HH:mm:ss") & ";" & debugmessage
            ' The file is appended, not overwritten, and it stays in step with the grid for the
            ' next load. A write failure is only reported on the console, and the grid row
            ' remains.
            My.Computer.FileSystem.WriteAllText(My.Application.Info.DirectoryPath & "\gsmlog.dat", logstring & vbCrLf, True)
        Catch ex As Exception
            Console.WriteLine("Error in AddLinedebug: " & ex.Message)
        End Try

    End Sub

    Private Sub LabelModello_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelModello.TextChanged
        'unhide input2 status

        PictureBoxInput2.Visible = True
        ' This runs on any text change, including the blanking in ClearStatus, so the input 2
        ' controls become visible after the first time the model label is set.
        Label12.Visible = True
        LabelInput2.Visible = True

    End Sub

    Public Sub ClearStatus()

        'remove all values..

        Utilità.InvokeControl(LabelHardware, Sub(x) x.Text = "")
        ' Only label texts are cleared. Pictures keep their last image until the next full status
        ' arrives.
        Utilità.InvokeControl(LabelSegnale, Sub(x) x.Text = "")
        Utilità.InvokeControl(LabelOperatore, Sub(x) x.Text = "")
        Utilità.InvokeControl(LabelImei, Sub(x) x.Text = "")
        Utilità.InvokeControl(LabelImsi, Sub(x) x.Text = "")
        Utilità.InvokeControl(LabelSmsc, Sub(x) x.Text = "")
        Utilità.InvokeControl(LabelSimpres, Sub(x) x.Text = "")
        Utilità.InvokeControl(LabelCredito, Sub(x) x.Text = "")

        Utilità.InvokeControl(LabelModello, Sub(x) x.Text = "")

        Utilità.InvokeControl(LabelFirmware, Sub(x) x.Text = "")
        Utilità.InvokeControl(LabelPurchase, Sub(x) x.Text = "")
        Utilità.InvokeControl(LabelSmsCounter, Sub(x) x.Text = "")
        Utilità.InvokeControl(LabelPower, Sub(x) x.Text = "")
        Utilità.InvokeControl(LabelInput1, Sub(x) x.Text = "")
        Utilità.InvokeControl(LabelInput2, Sub(x) x.Text = "")
        Utilità.InvokeControl(LabelOut, Sub(x) x.Text = "")

    End Sub

    Private Sub DataGridView1_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles DataGridView1.RowsAdded
        Try
            ' The text in column 0 is sorted descending and the grid is scrolled to row 0, keeping
            ' the newest entry in view. Errors here are written to the console so that adding the
            ' row is not interrupted.
            DataGridView1.Sort(DataGridView1.Columns(0), System.ComponentModel.ListSortDirection.Descending)
            DataGridView1.FirstDisplayedScrollingRowIndex = 0
        Catch ex As Exception
            Console.WriteLine("Error in DataGridView1_RowsAdded: " & ex.Message)
        End Try
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' Only the grid is emptied. gsmlog.dat is untouched, so the history returns the next time
        ' the form loads.
        DataGridView1.Rows.Clear()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        ' GetClipboardContent copies only selected cells, so everything is selected first to copy
        ' the whole log.
        DataGridView1.SelectAll()
        Clipboard.SetDataObject(DataGridView1.GetClipboardContent())
    End Sub


    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' The release-notes dialog is built in code and shown modally. Using disposes it once
        ' ShowDialog returns.
        Using form As New Form()
            Dim box As New TextBox
            box.ReadOnly = True
            form.Controls.Add(box)
            box.Dock = DockStyle.Fill
            form.StartPosition = FormStartPosition.CenterParent
            form.MaximizeBox = False
            form.MinimizeBox = False
            form.Width = 600
            form.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle
            box.Text = "Release Note:" & vbCrLf
            box.AppendText("01/03/12   v200 Release" & vbCrLf)
            box.AppendText("07/05/12   v201 corretti vari bug" & vbCrLf)
            box.AppendText("12/07/12   v202 corretto bug agg. credito su sms rapido" & vbCrLf)
            box.AppendText("12/07/12   v203 corretto bug su cops" & vbCrLf)
            box.AppendText("11/10/12   v204 aggiunto debug su RING" & vbCrLf)
            box.Font = New Font("Courier new", 9)
            box.Multiline = True
            form.ShowDialog()
        End Using


    End Sub

    Public Sub Setlanguage(ByVal value As Resources.ResourceManager)
        ' Only the boxPassword text comes from the given resource manager, under the key
        ' "String900".
        boxPassword.Text = value.GetString("String900")
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub

End Class
