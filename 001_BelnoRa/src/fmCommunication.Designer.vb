<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmCommunication
    Inherits BelnoRa.SettingsTemplate

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.gbTCPIP = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ModBusAddress2 = New System.Windows.Forms.TextBox()
        Me.TcpIpAddress = New System.Windows.Forms.MaskedTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GatewayAddress = New System.Windows.Forms.MaskedTextBox()
        Me.TcpIpPort = New System.Windows.Forms.TextBox()
        Me.TcpIpSubnetMask = New System.Windows.Forms.MaskedTextBox()
        Me.NetworkTimeout = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.gbSerial = New System.Windows.Forms.GroupBox()
        Me.Rs485OnOffDelay = New System.Windows.Forms.TextBox()
        Me.Rs485Parity = New System.Windows.Forms.ComboBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.ModBusAddress = New System.Windows.Forms.TextBox()
        Me.Rs485DataRate = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.lblProtocolNA = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.chkSaveReset = New System.Windows.Forms.CheckBox()
        Me.Dnp3UnsolicEn = New System.Windows.Forms.CheckBox()
        Me.Dnp3RetryCount = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Dnp3Timeout = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Dnp3IndefiniteRetry = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Dnp3Destination = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Dnp3Address = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.NetworkProtocol = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.gbTCPIP.SuspendLayout()
        Me.gbSerial.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(-99, -75)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(92, 13)
        Me.Label43.TabIndex = 38
        Me.Label43.Text = "Network Protocol "
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(23, -74)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(115, 13)
        Me.Label47.TabIndex = 42
        Me.Label47.Text = "Modbus Serial Address"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(138, -75)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(88, 13)
        Me.Label54.TabIndex = 40
        Me.Label54.Text = "Network Timeout"
        '
        'gbTCPIP
        '
        Me.gbTCPIP.Controls.Add(Me.Label4)
        Me.gbTCPIP.Controls.Add(Me.ModBusAddress2)
        Me.gbTCPIP.Controls.Add(Me.TcpIpAddress)
        Me.gbTCPIP.Controls.Add(Me.Label11)
        Me.gbTCPIP.Controls.Add(Me.GatewayAddress)
        Me.gbTCPIP.Controls.Add(Me.TcpIpPort)
        Me.gbTCPIP.Controls.Add(Me.TcpIpSubnetMask)
        Me.gbTCPIP.Controls.Add(Me.NetworkTimeout)
        Me.gbTCPIP.Controls.Add(Me.Label3)
        Me.gbTCPIP.Controls.Add(Me.Label53)
        Me.gbTCPIP.Controls.Add(Me.Label51)
        Me.gbTCPIP.Controls.Add(Me.Label52)
        Me.gbTCPIP.Location = New System.Drawing.Point(12, 54)
        Me.gbTCPIP.Name = "gbTCPIP"
        Me.gbTCPIP.Size = New System.Drawing.Size(376, 100)
        Me.gbTCPIP.TabIndex = 52
        Me.gbTCPIP.TabStop = False
        Me.gbTCPIP.Text = "TCP / IP"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(236, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(115, 13)
        Me.Label4.TabIndex = 65
        Me.Label4.Text = "Modbus Serial Address"
        '
        'ModBusAddress2
        '
        Me.ModBusAddress2.Location = New System.Drawing.Point(236, 71)
        Me.ModBusAddress2.Name = "ModBusAddress2"
        Me.ModBusAddress2.Size = New System.Drawing.Size(113, 20)
        Me.ModBusAddress2.TabIndex = 66
        '
        'TcpIpAddress
        '
        Me.TcpIpAddress.Location = New System.Drawing.Point(6, 70)
        Me.TcpIpAddress.Mask = "000\.000\.000\.000"
        Me.TcpIpAddress.Name = "TcpIpAddress"
        Me.TcpIpAddress.Size = New System.Drawing.Size(111, 20)
        Me.TcpIpAddress.TabIndex = 63
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(121, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 13)
        Me.Label11.TabIndex = 60
        Me.Label11.Text = "TCP/IP Port"
        '
        'GatewayAddress
        '
        Me.GatewayAddress.Location = New System.Drawing.Point(6, 32)
        Me.GatewayAddress.Mask = "000\.000\.000\.000"
        Me.GatewayAddress.Name = "GatewayAddress"
        Me.GatewayAddress.Size = New System.Drawing.Size(109, 20)
        Me.GatewayAddress.TabIndex = 64
        '
        'TcpIpPort
        '
        Me.TcpIpPort.Location = New System.Drawing.Point(121, 70)
        Me.TcpIpPort.Name = "TcpIpPort"
        Me.TcpIpPort.Size = New System.Drawing.Size(109, 20)
        Me.TcpIpPort.TabIndex = 59
        '
        'TcpIpSubnetMask
        '
        Me.TcpIpSubnetMask.Location = New System.Drawing.Point(121, 32)
        Me.TcpIpSubnetMask.Mask = "000\.000\.000\.000"
        Me.TcpIpSubnetMask.Name = "TcpIpSubnetMask"
        Me.TcpIpSubnetMask.Size = New System.Drawing.Size(109, 20)
        Me.TcpIpSubnetMask.TabIndex = 62
        '
        'NetworkTimeout
        '
        Me.NetworkTimeout.Location = New System.Drawing.Point(235, 32)
        Me.NetworkTimeout.Name = "NetworkTimeout"
        Me.NetworkTimeout.Size = New System.Drawing.Size(114, 20)
        Me.NetworkTimeout.TabIndex = 57
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(234, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 13)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "Network Timeout"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(6, 16)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(90, 13)
        Me.Label53.TabIndex = 28
        Me.Label53.Text = "Gateway Address"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(7, 54)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(84, 13)
        Me.Label51.TabIndex = 24
        Me.Label51.Text = "TCP/IP Address"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(119, 16)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(109, 13)
        Me.Label52.TabIndex = 26
        Me.Label52.Text = "TCP/IP Subnet Mask"
        '
        'gbSerial
        '
        Me.gbSerial.Controls.Add(Me.Rs485OnOffDelay)
        Me.gbSerial.Controls.Add(Me.Rs485Parity)
        Me.gbSerial.Controls.Add(Me.Label44)
        Me.gbSerial.Controls.Add(Me.ModBusAddress)
        Me.gbSerial.Controls.Add(Me.Rs485DataRate)
        Me.gbSerial.Controls.Add(Me.Label45)
        Me.gbSerial.Controls.Add(Me.Label2)
        Me.gbSerial.Controls.Add(Me.Label46)
        Me.gbSerial.Location = New System.Drawing.Point(12, 54)
        Me.gbSerial.Name = "gbSerial"
        Me.gbSerial.Size = New System.Drawing.Size(376, 100)
        Me.gbSerial.TabIndex = 51
        Me.gbSerial.TabStop = False
        Me.gbSerial.Text = "Serial"
        '
        'Rs485OnOffDelay
        '
        Me.Rs485OnOffDelay.Location = New System.Drawing.Point(241, 31)
        Me.Rs485OnOffDelay.Name = "Rs485OnOffDelay"
        Me.Rs485OnOffDelay.Size = New System.Drawing.Size(107, 20)
        Me.Rs485OnOffDelay.TabIndex = 23
        '
        'Rs485Parity
        '
        Me.Rs485Parity.FormattingEnabled = True
        Me.Rs485Parity.Items.AddRange(New Object() {"None", "Odd", "Even"})
        Me.Rs485Parity.Location = New System.Drawing.Point(6, 31)
        Me.Rs485Parity.Name = "Rs485Parity"
        Me.Rs485Parity.Size = New System.Drawing.Size(110, 21)
        Me.Rs485Parity.TabIndex = 2
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(6, 15)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(69, 13)
        Me.Label44.TabIndex = 3
        Me.Label44.Text = "RS485 Parity"
        '
        'ModBusAddress
        '
        Me.ModBusAddress.Location = New System.Drawing.Point(6, 74)
        Me.ModBusAddress.Name = "ModBusAddress"
        Me.ModBusAddress.Size = New System.Drawing.Size(110, 20)
        Me.ModBusAddress.TabIndex = 59
        '
        'Rs485DataRate
        '
        Me.Rs485DataRate.FormattingEnabled = True
        Me.Rs485DataRate.Items.AddRange(New Object() {"110", "300", "600", "1200", "2400", "4800", "9600", "14400", "19200", "28800", "38400", "57600", "115200"})
        Me.Rs485DataRate.Location = New System.Drawing.Point(124, 31)
        Me.Rs485DataRate.Name = "Rs485DataRate"
        Me.Rs485DataRate.Size = New System.Drawing.Size(110, 21)
        Me.Rs485DataRate.TabIndex = 4
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(121, 15)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(92, 13)
        Me.Label45.TabIndex = 5
        Me.Label45.Text = "RS485 Data Rate"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 13)
        Me.Label2.TabIndex = 58
        Me.Label2.Text = "Modbus Serial Address"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(241, 15)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(106, 13)
        Me.Label46.TabIndex = 22
        Me.Label46.Text = "RS485 On/Off Delay"
        '
        'lblProtocolNA
        '
        Me.lblProtocolNA.AutoSize = True
        Me.lblProtocolNA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProtocolNA.ForeColor = System.Drawing.Color.Red
        Me.lblProtocolNA.Location = New System.Drawing.Point(46, 62)
        Me.lblProtocolNA.Name = "lblProtocolNA"
        Me.lblProtocolNA.Size = New System.Drawing.Size(268, 20)
        Me.lblProtocolNA.TabIndex = 53
        Me.lblProtocolNA.Text = "This protocol is not implemented"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.chkSaveReset)
        Me.GroupBox5.Controls.Add(Me.Dnp3UnsolicEn)
        Me.GroupBox5.Controls.Add(Me.Dnp3RetryCount)
        Me.GroupBox5.Controls.Add(Me.Label57)
        Me.GroupBox5.Controls.Add(Me.Dnp3Timeout)
        Me.GroupBox5.Controls.Add(Me.Label56)
        Me.GroupBox5.Controls.Add(Me.Dnp3IndefiniteRetry)
        Me.GroupBox5.Controls.Add(Me.Label55)
        Me.GroupBox5.Controls.Add(Me.Dnp3Destination)
        Me.GroupBox5.Controls.Add(Me.Label49)
        Me.GroupBox5.Controls.Add(Me.Dnp3Address)
        Me.GroupBox5.Controls.Add(Me.Label48)
        Me.GroupBox5.Location = New System.Drawing.Point(26, 266)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(574, 186)
        Me.GroupBox5.TabIndex = 46
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Unimplemented Settings"
        Me.GroupBox5.Visible = False
        '
        'chkSaveReset
        '
        Me.chkSaveReset.AutoSize = True
        Me.chkSaveReset.Location = New System.Drawing.Point(118, 144)
        Me.chkSaveReset.Name = "chkSaveReset"
        Me.chkSaveReset.Size = New System.Drawing.Size(103, 17)
        Me.chkSaveReset.TabIndex = 61
        Me.chkSaveReset.Text = "Save and Reset"
        Me.chkSaveReset.UseVisualStyleBackColor = True
        '
        'Dnp3UnsolicEn
        '
        Me.Dnp3UnsolicEn.AutoSize = True
        Me.Dnp3UnsolicEn.Location = New System.Drawing.Point(5, 144)
        Me.Dnp3UnsolicEn.Name = "Dnp3UnsolicEn"
        Me.Dnp3UnsolicEn.Size = New System.Drawing.Size(109, 17)
        Me.Dnp3UnsolicEn.TabIndex = 46
        Me.Dnp3UnsolicEn.Text = "DNP3 Unsolic En"
        Me.Dnp3UnsolicEn.UseVisualStyleBackColor = True
        '
        'Dnp3RetryCount
        '
        Me.Dnp3RetryCount.Location = New System.Drawing.Point(458, 114)
        Me.Dnp3RetryCount.Name = "Dnp3RetryCount"
        Me.Dnp3RetryCount.Size = New System.Drawing.Size(110, 20)
        Me.Dnp3RetryCount.TabIndex = 45
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(457, 97)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(95, 13)
        Me.Label57.TabIndex = 44
        Me.Label57.Text = "DNP3 Retry Count"
        '
        'Dnp3Timeout
        '
        Me.Dnp3Timeout.Location = New System.Drawing.Point(345, 114)
        Me.Dnp3Timeout.Name = "Dnp3Timeout"
        Me.Dnp3Timeout.Size = New System.Drawing.Size(110, 20)
        Me.Dnp3Timeout.TabIndex = 43
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(345, 97)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(77, 13)
        Me.Label56.TabIndex = 42
        Me.Label56.Text = "DNP3 Timeout"
        '
        'Dnp3IndefiniteRetry
        '
        Me.Dnp3IndefiniteRetry.Location = New System.Drawing.Point(230, 114)
        Me.Dnp3IndefiniteRetry.Name = "Dnp3IndefiniteRetry"
        Me.Dnp3IndefiniteRetry.Size = New System.Drawing.Size(110, 20)
        Me.Dnp3IndefiniteRetry.TabIndex = 41
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(230, 96)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(110, 13)
        Me.Label55.TabIndex = 40
        Me.Label55.Text = "DNP3 Indefinite Retry"
        '
        'Dnp3Destination
        '
        Me.Dnp3Destination.Location = New System.Drawing.Point(117, 113)
        Me.Dnp3Destination.Name = "Dnp3Destination"
        Me.Dnp3Destination.Size = New System.Drawing.Size(110, 20)
        Me.Dnp3Destination.TabIndex = 37
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(116, 96)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(92, 13)
        Me.Label49.TabIndex = 36
        Me.Label49.Text = "DNP3 Destination"
        '
        'Dnp3Address
        '
        Me.Dnp3Address.Location = New System.Drawing.Point(5, 113)
        Me.Dnp3Address.Name = "Dnp3Address"
        Me.Dnp3Address.Size = New System.Drawing.Size(109, 20)
        Me.Dnp3Address.TabIndex = 35
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(4, 96)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(77, 13)
        Me.Label48.TabIndex = 34
        Me.Label48.Text = "DNP3 Address"
        '
        'NetworkProtocol
        '
        Me.NetworkProtocol.FormattingEnabled = True
        Me.NetworkProtocol.Items.AddRange(New Object() {"USB Cable", "Serial Modbus ASCII", "Serial Modbus RTU", "Modbus TCP/IP"})
        Me.NetworkProtocol.Location = New System.Drawing.Point(12, 25)
        Me.NetworkProtocol.Name = "NetworkProtocol"
        Me.NetworkProtocol.Size = New System.Drawing.Size(230, 21)
        Me.NetworkProtocol.TabIndex = 54
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 13)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "Network Protocol "
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(304, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(47, 20)
        Me.Button1.TabIndex = 60
        Me.Button1.Text = "Info"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'fmCommunication
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(420, 165)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.NetworkProtocol)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.gbSerial)
        Me.Controls.Add(Me.gbTCPIP)
        Me.Controls.Add(Me.lblProtocolNA)
        Me.Location = New System.Drawing.Point(50, 50)
        Me.Name = "fmCommunication"
        Me.Text = "fmCommunication"
        Me.gbTCPIP.ResumeLayout(False)
        Me.gbTCPIP.PerformLayout()
        Me.gbSerial.ResumeLayout(False)
        Me.gbSerial.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents gbTCPIP As System.Windows.Forms.GroupBox
    Friend WithEvents TcpIpAddress As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GatewayAddress As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TcpIpPort As System.Windows.Forms.TextBox
    Friend WithEvents TcpIpSubnetMask As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents gbSerial As System.Windows.Forms.GroupBox
    Friend WithEvents Rs485OnOffDelay As System.Windows.Forms.TextBox
    Friend WithEvents Rs485Parity As System.Windows.Forms.ComboBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Rs485DataRate As System.Windows.Forms.ComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents chkSaveReset As System.Windows.Forms.CheckBox
    Friend WithEvents Dnp3UnsolicEn As System.Windows.Forms.CheckBox
    Friend WithEvents Dnp3RetryCount As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Dnp3Timeout As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Dnp3IndefiniteRetry As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Dnp3Destination As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Dnp3Address As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents lblProtocolNA As System.Windows.Forms.Label
    Friend WithEvents NetworkProtocol As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ModBusAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NetworkTimeout As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ModBusAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
