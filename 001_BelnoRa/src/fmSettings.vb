' Startup form where the user picks a serial port and a mode, then connects to a device before the
' main program continues. The port name and the file-only mode flag live in My.Settings, and the
' form saves them when it closes. A Loading flag keeps the combo box's change handler from writing
' settings while the form fills the port list. Connecting replaces the shared CG object, and on
' success the form closes with DialogResult.Yes. BurnStart and BurnEnd lock and unlock the
' controls around a burn.
Imports System.IO
Public Class fmSettings
    Inherits BelnoRa.SettingsTemplate
    ''' <summary>
    ''' True while the form loads, so binding the port list does not overwrite the saved port
    ''' through cbComPort_SelectedIndexChanged.
    ''' </summary>
    Dim Loading As Boolean = True

    Dim StartStr As String = "Idle"
    Dim FailStr As String = "Device Not Found"
    Dim SuccessStr As String = "Loading Menus, Please Wait..."

    Private Sub fmSettings_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.Save()
    End Sub

    
    Private Sub fmSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = ApplicationTitle & " Getting Started"

        ' Cleared on every start; it is set again only when a matching file is passed on the
        ' command line.
        My.Settings.DefaultSaveFile = ""
        ShowCommProgressForm(False)

        ConnectStatus.Text = "Idle"
        SetMode()
        ' Points the shared progress and status targets at this form's own bar and label.
        StatusBar = ToolStripProgressBar1
        StatusText = ConnectStatus
        Loading = True
        Me.Icon = My.Resources.SELMEZA
        Me.cbComPort.DataSource = System.IO.Ports.SerialPort.GetPortNames()
        Me.cbComPort.SelectedItem = My.Settings.ComPortName
        ' Stores whatever ended up selected: if the saved port (say COM5) is missing from COM1 and
        ' COM3, the selection stays on COM1 and COM1 is saved.
        My.Settings.ComPortName = Me.cbComPort.SelectedItem

        ' Argument 0 is the executable itself, so a length above 1 means a file path was passed.
        If Environment.GetCommandLineArgs.Length > 1 Then
            Dim s As String

            s = Environment.GetCommandLineArgs(1)

            ' The check ignores case and looks at the extension.
            If s.ToLower.EndsWith("." & CommsGeniusSetupFileExtension) Then
                My.Settings.DefaultSaveFile = s

            Else
                MsgBox("You must select Update Firmware from the options Menu in" & vbCrLf & "order to load the file you selected.")
            End If

        End If
        ' From here on, user picks in the combo box are saved.
        Loading = False
    End Sub

    ''' <summary>
    ''' Disables the controls for a burn; BurnEnd must be called afterwards to enable them again.
    ''' </summary>
    Public Sub BurnStart()
        Button2.Enabled = False
        cbComPort.Enabled = False
        ToolStripDropDownButton1.Enabled = False
        Button1.Enabled = False
    End Sub

    Public Sub BurnEnd()
        Button2.Enabled = True
        cbComPort.Enabled = True
        ToolStripDropDownButton1.Enabled = True
        Button1.Enabled = True

    End Sub


    ''' <summary>
    ''' The Demo menu item stands for file-only mode.
    ''' </summary>
    Private Sub SetMode()
        If My.Settings.FileOnlyMode Then
            StandardModeToolStripMenuItem.Checked = False
            DemoModeToolStripMenuItem.Checked = True

        Else
            StandardModeToolStripMenuItem.Checked = True
            DemoModeToolStripMenuItem.Checked = False
        End If
    End Sub

    Private Sub StartTest()

        ConnectStatus.Text = StartStr


        ' Closes the previous connection first so the same port can be opened again.
        If CG IsNot Nothing Then
            CG.CloseConnectPort()
            CG = Nothing
        End If

        If My.Settings.ComPortName <> "" Then

            CG = New WelvoTix.CommsGenius(My.Settings.ComPortName)

            LoadResources()
            ' Repaints so the status label shows before Ping blocks.
            Me.Refresh()
            CG.Ping()

            ' An empty name means no device answered the ping.
            If CG.ModBusName <> "" Then
                ConnectStatus.Text = SuccessStr
                Me.Refresh()
                ' Closing with Yes tells the caller the connection succeeded.
                Me.DialogResult = System.Windows.Forms.DialogResult.Yes
                Me.Close()
            Else
                ConnectStatus.Text = FailStr

            End If
        Else
            MsgBox("Please select a Comm Port.")
        End If
    End Sub
    Public Sub LoadResources()

    End Sub

    Public Sub Connect()
        If My.Settings.FileOnlyMode = False Then
            StartTest()

        Else
            ' File-only mode opens no port, and its fixed name stands in for a ping reply.
            CG = New WelvoTix.CommsGenius()
            LoadResources()
            CG.ModBusName = "File Mode"
            Me.DialogResult = System.Windows.Forms.DialogResult.Yes
            Me.Close()
        End If
    End Sub


    Private Sub cbComPort_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbComPort.SelectedIndexChanged
        ' Skips the load phase and empty port lists, where nothing is selected.
        If Me.Loading = False AndAlso Me.cbComPort.SelectedItem IsNot Nothing Then
            My.Settings.ComPortName = Me.cbComPort.SelectedItem.ToString
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ProtDia As New ProtocolHelpDia
        ProtDia.ShowDialog()
    End Sub

    Private Sub StandardModeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StandardModeToolStripMenuItem.Click
        My.Settings.FileOnlyMode = False
        SetMode()


    End Sub

    Private Sub DemoModeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DemoModeToolStripMenuItem.Click
        My.Settings.FileOnlyMode = True
        SetMode()
    End Sub

    Private Sub BootLoadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BootLoadToolStripMenuItem.Click
        If CG IsNot Nothing Then
            CG.CloseConnectPort()
            CG = Nothing
        End If

        ' Opens the saved port without a ping before burning.
        CG = New WelvoTix.CommsGenius(My.Settings.ComPortName)

        Me.Refresh()

        BurnCode()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Connect()
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Rebinding after load can change the selection, and the handler then saves the new port.
        Me.cbComPort.DataSource = System.IO.Ports.SerialPort.GetPortNames()
    End Sub


End Class
