' Shared helpers with no state of their own: a ClickOnce update check that asks the user, installs
' and restarts; routines that raise events or run actions on a control's UI thread; and an MD5
' hash of a file as hexadecimal text.
Option Strict On
Option Explicit On

Imports System.Deployment.Application
Imports System.Runtime.CompilerServices
Imports System.Threading
Imports System.Security.AccessControl
Imports System.Security.Cryptography
Imports System.IO

Module Utilità

    ''' <summary>
    ''' Does nothing unless the app was installed through ClickOnce, and download or non-ClickOnce
    ''' errors end the check with a message.
    ''' </summary>
    Public Sub ControlloAggiornamenti()
        Dim info As UpdateCheckInfo = Nothing

        If (ApplicationDeployment.IsNetworkDeployed) Then
            Dim ad As ApplicationDeployment = ApplicationDeployment.CurrentDeployment

            Try
                info = ad.CheckForDetailedUpdate()

            Catch dde As DeploymentDownloadException
                MessageBox.Show("The new version of the application cannot be downloaded at this time. " + _
                                ControlChars.Lf + _
                                ControlChars.Lf + _
                                "Please check your network connection, or try again later. Error: " + _
                                dde.Message)
                Return

            Catch ioe As InvalidOperationException
                MessageBox.Show("This application cannot be updated. It is likely not a ClickOnce application. Error: " + _
                                ioe.Message)
                Return

            End Try

            ' Reached only after CheckForDetailedUpdate succeeded, so info is set here.
            If (info.UpdateAvailable) Then
                Dim doUpdate As Boolean = True

                ' An optional update can be declined with Cancel, while a required one (current
                ' version below MinimumRequiredVersion) is installed without asking.
                If Not (info.IsUpdateRequired) Then
                    Dim dr As DialogResult = MessageBox.Show("An update is available. Would you like to update the application now?", "Update Available", MessageBoxButtons.OKCancel)
                    If Not (DialogResult.OK = dr) Then

                        doUpdate = False
                    End If
                Else
                    ' Display a message that the app MUST reboot. Display the minimum required version.
                    MessageBox.Show("This application has detected a mandatory update from your current version to version " & info.MinimumRequiredVersion.ToString() & ". The application will now install the update and restart.", _
                                    "Update Available", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

                If (doUpdate) Then
                    Try
                        ad.Update()
                        MessageBox.Show("The application has been upgraded, and will now restart.")
                        ' Restart closes this instance and starts a new one, which runs the
                        ' updated version.
                        System.Windows.Forms.Application.Restart()

                    Catch dde As DeploymentDownloadException

                        MessageBox.Show("Cannot install the latest version of the application. " + _
                                        ControlChars.Lf + _
                                        ControlChars.Lf + _
                                        "Please check your network connection, or try again later.")
                    End Try
                End If
            End If
        End If

    End Sub


''' <summary>
''' Calls each subscriber of the delegate with data. When the target is an ISynchronizeInvoke that
''' needs marshalling, BeginInvoke queues the call on its thread and returns without waiting, while
''' direct calls run synchronously.
''' </summary>
Public Sub Raise(ByVal [event] As [Delegate], ByVal data As Object())
    ' If the event has registered subscribers
    If [event] IsNot Nothing Then
        ' Invoke all subscribers
        For Each recipient As [Delegate] In [event].GetInvocationList()
            ' If the subscriber is a WinForms object running on its own thread
            Dim synch As ComponentModel.ISynchronizeInvoke = _
                TryCast(recipient.Target, ComponentModel.ISynchronizeInvoke)
            If synch IsNot Nothing AndAlso synch.InvokeRequired Then
                synch.BeginInvoke(recipient, data)
            Else
                ' Or invoke it directly
                recipient.DynamicInvoke(data)
            End If
        Next
    End If
End Sub

''' <summary>
''' Runs the action on the control's thread: directly when already there, else through Invoke.
''' </summary>
Public Sub InvokeControl(Of T As Control)(ByVal control As T, ByVal action As Action(Of T))
    ' Invoke blocks until the action finishes on the UI thread, unlike the BeginInvoke used in
    ' Raise.
    If control.InvokeRequired Then
        control.Invoke(action, control)
    Else
        action(control)
    End If
End Sub

''' <summary>
''' Reads the whole file into memory, hashes it with MD5 and returns 32 uppercase hex digits. Any
''' failure is written to the console and yields an empty string.
''' </summary>
Function getFileMd5(ByVal filePath As String) As String
        Try
            Dim bytes As Byte()
            Dim hash As Byte()

            bytes = File.ReadAllBytes(filePath)
            Using md5Provider As MD5CryptoServiceProvider = New MD5CryptoServiceProvider()
                hash = md5Provider.ComputeHash(bytes)
            End Using
            ' BitConverter gives "AB-01" for the bytes AB 01, and removing the dashes leaves
            ' "AB01".
            Return BitConverter.ToString(hash).Replace("-", "")
        Catch ex As Exception
            Console.WriteLine("Error in getFileMd5" & ex.Message)
            Return ""
        End Try

    End Function


End Module
