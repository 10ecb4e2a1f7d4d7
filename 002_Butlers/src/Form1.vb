<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FlowLayoutPanel4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents PannelloSoglieExt As Butlers.PannelloSoglie
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' Like Timer2, this raises Elapsed on a thread-pool thread unless a synchronizing object is
    ''' assigned.
    ''' </summary>
    Friend WithEvents Timer3 As System.Timers.Timer
    Private CurrentSettingsStatus As ButlerLibrary.ClassSettings = New ButlerLibrary.ClassSettings(Nothing)
    ''' <summary>
    ''' Created in the field initializer, so the instance exists before InitializeComponent runs.
    ''' Being WithEvents, its Handles clauses are wired as soon as it is assigned.
    ''' </summary>
    Public WithEvents Butler As ButlerLibrary.Butler = New ButlerLibrary.Butler
    Private ButlerBusy As Boolean
    Private ButlerLoaded As Boolean
    ''' <summary>
    ''' The form owns this collection and releases it in Dispose, next to the designer components.
    ''' </summary>
    Private FontCollection As New System.Drawing.Text.PrivateFontCollection
    Private curstat As ButlerLibrary.ClassStatus
    ''' <summary>
    ''' There is one manager per interface language. Each base name must match an embedded resource
    ''' in this assembly. Otherwise the first string lookup throws MissingManifestResourceException,
    ''' not construction.
    ''' </summary>
    Private it As System.Resources.ResourceManager = New System.Resources.ResourceManager("Butlers.it", System.Reflection.Assembly.GetExecutingAssembly)
    Private En As System.Resources.ResourceManager = New System.Resources.ResourceManager("Butlers.en", System.Reflection.Assembly.GetExecutingAssembly)
    Private Fr As System.Resources.ResourceManager = New System.Resources.ResourceManager("Butlers.fr", System.Reflection.Assembly.GetExecutingAssembly)
    Private De As System.Resources.ResourceManager = New System.Resources.ResourceManager("Butlers.de", System.Reflection.Assembly.GetExecutingAssembly)
    Private error1 As String
    Private error2 As String
    Private error3 As String
    Private error4 As String
    Private error5 As String
    Private error6 As String
    Private savedstr As String = "Configuration saved!"
    Private CurrentLocalize As System.Resources.ResourceManager
    Private timerblink As Integer
    Private Timeout As Integer
    Private Busy As Boolean
    Dim errors_index As Integer
    Dim errors_pool As New List(Of String) 'errors list
    Dim ecount As Integer = 0

    ''' <summary>
    ''' The field initializers above have already run at this point. Controls exist only after
    ''' InitializeComponent, so nothing may use them before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form dispose even if releasing the components or fonts
        ' throws.
        Try
            ' When disposing is False, the call comes from the finalizer. In that case other
            ' managed objects must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
                FontCollection.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
