''' <summary>
''' The menus' work: the page printout and the firmware update through the bootloader stand-in.
''' </summary>
Public Class MenuTests
    Implements IDisposable

    Private ReadOnly form As New Butlers.Form1

    Public Sub New()
        form.Timer2.Stop()
        form.Timer3.Stop()
        form.Show()
    End Sub

    ''' <summary>
    ''' The page is printed on a picture by raising the document's PrintPage directly. The status
    ''' page's panels have orange borders and titles, which its background lacks.
    ''' </summary>
    <Fact>
    Public Sub ThePrintoutDrawsThePageOnScreen()
        Dim document As Drawing.Printing.PrintDocument = form.PagePrintDocument()
        Dim paper As New Bitmap(850, 1100)
        Using graphics As Graphics = Graphics.FromImage(paper)
            graphics.Clear(Color.Magenta)
            Dim args As New Drawing.Printing.PrintPageEventArgs(graphics, New Rectangle(100, 100, 650, 900), New Rectangle(0, 0, 850, 1100), Nothing)
            GetType(Drawing.Printing.PrintDocument).GetMethod("OnPrintPage", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(document, {args})
        End Using
        Assert.Equal(Color.Magenta.ToArgb(), paper.GetPixel(50, 50).ToArgb())
        Assert.NotEqual(Color.Magenta.ToArgb(), paper.GetPixel(110, 110).ToArgb())
        Assert.Equal(Color.Magenta.ToArgb(), paper.GetPixel(800, 1050).ToArgb())
        Dim printed = From x In Enumerable.Range(100, 650) From y In Enumerable.Range(100, 900) Select paper.GetPixel(x, y)
        Assert.Contains(printed, Function(pixel) pixel.R - pixel.B > 150 AndAlso pixel.G > 100)
    End Sub

    ''' <summary>
    ''' A firmware file beside the program; the user's Yes to CheckFw's question is given by a
    ''' timer that finds the question's window.
    ''' </summary>
    <Fact>
    Public Sub TheFirmwareUpdateRunsTheBootloaderOnTheDecryptedFile()
        Dim hex As String = ":10010000214601360121470136007EFE09D2190140" & vbCrLf & ":00000001FF" & vbCrLf
        Dim firmware As String = Path.Combine(Butlers.My.MyProject.Application.Info.DirectoryPath, "firmware.bin")
        IO.File.WriteAllText(firmware, "2.05;" & ProgramTests.Encrypt(hex, ""), System.Text.Encoding.Unicode)
        Dim answer As New Timer With {.Interval = 100}
        AddHandler answer.Tick, Sub()
                                    For Each question As Form In Application.OpenForms.Cast(Of Form).Where(Function(open) open.Text = "Update firmware").ToList()
                                        question.DialogResult = DialogResult.Yes
                                    Next
                                End Sub
        answer.Start()
        Try
            Assert.True(Butlers.fw_update_module.CheckFw(form))
        Finally
            answer.Stop()
            IO.File.Delete(firmware)
        End Try
        Assert.Equal(hex, IO.File.ReadAllText(Path.Combine(Path.GetTempPath(), "fw.hex")))

        Dim update As Task = Task.Run(AddressOf Butlers.fw_update_module.UpdateFw)
        While Not update.IsCompleted
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Dim window As Butlers.fwupdate_form = Application.OpenForms.OfType(Of Butlers.fwupdate_form)().Single()
        Assert.Contains("Done: 16 bytes written", window.TextBox1.Text)

        Butlers.fw_update_module.ClearUpdateFiles()
        Assert.False(IO.File.Exists(Path.Combine(Path.GetTempPath(), "fw.hex")))
        Assert.False(IO.File.Exists(Path.Combine(Path.GetTempPath(), "bl.exe")))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

End Class
