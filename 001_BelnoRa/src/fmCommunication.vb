''' <summary>
''' A settings form that binds the communication fields of dvSystemData to its controls, remembers
''' its screen position and open state in My.Settings, and shows the serial or TCP/IP group box that
''' fits the selected network protocol. The Loading flag keeps EvaluateProtocol idle until Form_Load
''' or a read clears it, so SelectedIndexChanged events raised while the bindings are being set up
''' change nothing. Read and Write call the four CG.InternalSettings methods in the same order,
''' passing False to read and True to write. After a read, the protocol layout is evaluated again.
''' </summary>
Public Class fmCommunication : Inherits SettingsTemplate

    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The location is saved only in the Normal state, because a minimized or maximized window
        ' would report a position that is not the normal window's.
        If Me.WindowState = FormWindowState.Normal Then My.Settings.fmCommunicationLocation = Me.Location
        ' The open state is taken from the main form's menu check mark, not from this form.
        My.Settings.fmCommunicationOpen = MAIN_FORM.CommunicationToolStripMenuItem.Checked
    End Sub

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = My.Settings.fmCommunicationLocation
        ' Loading must be cleared before EvaluateProtocol, or the call returns without setting any
        ' panel visibility.
        Loading = False
        EvaluateProtocol()
    End Sub

    ' Bind controls to your desired controls from this form.

    Public Overrides Sub BindControls()
        ' The stored protocol value is the combo index, so the item order must stay USB, ASCII,
        ' RTU, TCP/IP to match the cases in EvaluateProtocol.
        Dim bind As New System.Windows.Forms.Binding("SelectedIndex", dvSystemData, "I101NetworkProtocol")
        ' FormatProtocol and ParseProtocol leave e.Value untouched, so the index passes through
        ' the binding unchanged.
        AddHandler bind.Format, AddressOf FormatProtocol
        AddHandler bind.Parse, AddressOf ParseProtocol
        NetworkProtocol.DataBindings.Add(bind)

        Rs485Parity.DataBindings.Add("SelectedIndex", dvSystemData, "I102Rs485Parity")

        bind = New System.Windows.Forms.Binding("Text", dvSystemData, "I103Rs485DataRate")
        AddHandler bind.Format, AddressOf Format10L
        AddHandler bind.Parse, AddressOf Parse10L
        Rs485DataRate.DataBindings.Add(bind)

        Rs485OnOffDelay.DataBindings.Add("Text", dvSystemData, "I104Rs485OnOffDelay")

        TcpIpAddress.DataBindings.Add("Text", dvSystemData, "I201TcpIpAddress")
        TcpIpSubnetMask.DataBindings.Add("Text", dvSystemData, "I202TcpIpSubnetMask")
        GatewayAddress.DataBindings.Add("Text", dvSystemData, "I203GatewayAddress")
        NetworkTimeout.DataBindings.Add("Text", dvSystemData, "I204NetworkTimeOut")
        ModBusAddress.DataBindings.Add("Text", dvSystemData, "I301ModBusSerialAddress1")
        ' Both address boxes are bound to the same column. The two TextChanged handlers at the end
        ' of the class also keep their text mirrored.
        ModBusAddress2.DataBindings.Add("Text", dvSystemData, "I301ModBusSerialAddress1")
        TcpIpPort.DataBindings.Add("Text", dvSystemData, "I302TcpIpPort")
        Dnp3Address.DataBindings.Add("Text", dvSystemData, "I401Dnp3Address")
        Dnp3Destination.DataBindings.Add("Text", dvSystemData, "I402Dnp3Destination")
        Dnp3UnsolicEn.DataBindings.Add("Checked", dvSystemData, "I403Dnp3DNP3UnsolicEn")
        Dnp3IndefiniteRetry.DataBindings.Add("Text", dvSystemData, "I404Dnp3IndenfinteRetry")
        Dnp3Timeout.DataBindings.Add("Text", dvSystemData, "I405Dnp3Timeout")
        Dnp3RetryCount.DataBindings.Add("Text", dvSystemData, "I406DnpRetryCount")

    End Sub

    Sub ParseProtocol(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs)

    End Sub

    Sub FormatProtocol(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs)


    End Sub

    Public Overrides Sub btnRead_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        CG.InternalSettings1(False)
        CG.InternalSettings2(False)
        CG.InternalSettings3(False)
        CG.InternalSettings4(False)
        ' The read may change the stored protocol, so the layout is evaluated again with Loading
        ' cleared.
        Loading = False
        EvaluateProtocol()
    End Sub
    Public Overrides Sub btnWrite_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        CG.InternalSettings1(True)
        CG.InternalSettings2(True)
        CG.InternalSettings3(True)
        CG.InternalSettings4(True)
    End Sub

    ''' <summary>
    ''' Starts True so that protocol changes made by data binding before Form_Load are ignored.
    ''' </summary>
    Dim Loading As Boolean = True
    Private Sub NetworkProtocol_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles NetworkProtocol.SelectedIndexChanged
        EvaluateProtocol()
    End Sub
    Private Sub EvaluateProtocol()
        If Not Loading Then
            Dim NotImplemented As Boolean = False
            ' Every panel is hidden first, so at most one group or the not-available label is
            ' visible afterwards.
            gbSerial.Visible = False
            gbTCPIP.Visible = False
            lblProtocolNA.Visible = False

            Select Case NetworkProtocol.SelectedIndex
                ' USB has nothing extra to configure, so it leaves all panels hidden and also
                ' skips the not-available label.
                Case WelvoTix.CommsGenius.NetworkProtocolID.USB_Cable
                Case WelvoTix.CommsGenius.NetworkProtocolID.Serial_MODbus_ASCII
                    gbSerial.Visible = True
                    gbSerial.BringToFront()
                Case WelvoTix.CommsGenius.NetworkProtocolID.Serial_MODbus_RTU
                    gbSerial.Visible = True
                    gbSerial.BringToFront()
                Case WelvoTix.CommsGenius.NetworkProtocolID.MODbus_TCP_IP
                    gbTCPIP.Visible = True
                    gbTCPIP.BringToFront()

                ' Any index that matches none of the four IDs ends up here and shows only
                ' lblProtocolNA.
                Case Else  'Everything rest
                    NotImplemented = True
            End Select
            If NotImplemented Then
                lblProtocolNA.Visible = True
                lblProtocolNA.BringToFront()
            End If
        End If
    End Sub


    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim frmphd As New ProtocolHelpDia
        frmphd.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
        ' explicitly.
        frmphd.Dispose()
    End Sub

    Private Sub ModBusAddress2_TextChanged(sender As System.Object, e As System.EventArgs) Handles ModBusAddress2.TextChanged
        ' Copies the text to the other address box so both show the same value.
        ModBusAddress.Text = ModBusAddress2.Text
    End Sub

    Private Sub ModBusAddress_TextChanged(sender As System.Object, e As System.EventArgs) Handles ModBusAddress.TextChanged
        ModBusAddress2.Text = ModBusAddress.Text
    End Sub
End Class
