' Runs a firmware update from a .bin file placed beside the application. CheckFw reads the first
' such file and splits it at ';' into a version and an encrypted payload. It writes the decrypted
' payload to fw.hex and the embedded boot resource to bl.exe in the temp folder, then asks the
' user and shows fwupdate_form on consent. UpdateFw runs bl.exe hidden and streams its output
' lines into that form, and ClearUpdateFiles closes the form and deletes both files. The module
' fields carry the paths and the form between calls, so CheckFw must have returned True first.
Imports System.IO

Module fw_update_module

    Private updform As fwupdate_form
    Private fw As String
    Private ver As String
    Private fwpath As String
    Private blpath As String

    Private WithEvents upgradeproc As Process

    Public Function CheckFw(ByVal frm As Form) As Boolean
        Try
            Dim files As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
            files = My.Computer.FileSystem.GetFiles(My.Application.Info.DirectoryPath, FileIO.SearchOption.SearchTopLevelOnly, "*.bin")
            ' With no .bin file, or after an error, the function ends without a Return and yields
            ' False.
            If files IsNot Nothing AndAlso files.Count > 0 Then
                'upgrade firmware
                Dim f As String
                f = My.Computer.FileSystem.ReadAllText(files(0), System.Text.Encoding.Unicode)
                ver = Split(f, ";", , CompareMethod.Text)(0)
                ' A file with no ';' makes index 1 throw; the Catch reports it and the function
                ' returns False.
                fw = Split(f, ";", , CompareMethod.Text)(1)
                fw = Crypto.Decrypt(fw, "")
                blpath = My.Computer.FileSystem.SpecialDirectories.Temp & "\bl.exe"
                fwpath = My.Computer.FileSystem.SpecialDirectories.Temp & "\fw.hex"
                My.Computer.FileSystem.WriteAllText(fwpath, fw, False, System.Text.Encoding.ASCII)
                My.Computer.FileSystem.WriteAllBytes(blpath, My.Resources.boot, False)
                If MsgBox("Do you want to update firmware?" & vbCrLf & _
                       "Remember: upgrade firmware at your own risk only!" & vbCrLf & _
                       "Version Found: " & ver & vbCrLf, MsgBoxStyle.YesNo, "Update firmware") = MsgBoxResult.Yes Then
                    updform = New fwupdate_form
                    updform.StartPosition = FormStartPosition.Manual
                    ' Centers the form over frm: an owner 800 wide and a form 400 wide give X =
                    ' frm.X + 200.
                    updform.Location = New Point(frm.Location.X + ((frm.Width - updform.Width) / 2), frm.Location.Y + ((frm.Height - updform.Height) / 2))
                    updform.Show(frm)
                    Return True
                Else
                    ' On refusal the temp files written above are removed before returning False.
                    File.Delete(fwpath)
                    File.Delete(blpath)
                    Return False
                End If
            End If
        Catch ex As Exception
            MsgBox("Error:" & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Function

    Public Sub UpdateFw()
        Try
            upgradeproc = New Process
            With upgradeproc
                .StartInfo.UseShellExecute = False
                .StartInfo.CreateNoWindow = True
                .StartInfo.WindowStyle = ProcessWindowStyle.Hidden
                ' The relative fw.hex argument resolves only because the working directory is the
                ' temp folder where CheckFw wrote the file.
                .StartInfo.WorkingDirectory = My.Computer.FileSystem.SpecialDirectories.Temp
                .StartInfo.RedirectStandardOutput = True
                .StartInfo.FileName = blpath
                .StartInfo.Arguments = "-w fw.hex -r -d 1"
                .Start()
                ' Asynchronous reading raises OutputDataReceived once per line while WaitForExit
                ' blocks this thread.
                .BeginOutputReadLine()
                .WaitForExit()
            End With
            While Not upgradeproc.HasExited
                Threading.Thread.Sleep(100)
            End While
            Threading.Thread.Sleep(3000)
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try
    End Sub

    Public Sub ClearUpdateFiles()
        Try
            updform.Close()
            ' FileIO.FileSystem itself: under Mono, My.Computer.FileSystem.DeleteFile with these options
            ' looks for a directory of that name and deletes nothing.
            FileIO.FileSystem.DeleteFile(fwpath, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
            FileIO.FileSystem.DeleteFile(blpath, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try
    End Sub

    Private Sub upgradeproc_OutputDataReceived(ByVal sender As Object, ByVal e As System.Diagnostics.DataReceivedEventArgs) Handles upgradeproc.OutputDataReceived
        ' Data is Nothing once the output stream closes, so that final event is ignored.
        If e.Data IsNot Nothing Then
            updform.safeaddtext(e.Data)
        End If
    End Sub

End Module
