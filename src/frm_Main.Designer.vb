<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Main
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents PIC_DSR As System.Windows.Forms.PictureBox
	Public WithEvents PIC_DCD As System.Windows.Forms.PictureBox
	Public WithEvents PIC_CTS As System.Windows.Forms.PictureBox
	Public WithEvents PIC_DTR As System.Windows.Forms.PictureBox
	Public WithEvents PIC_RTS As System.Windows.Forms.PictureBox
	Public WithEvents PIC_COM As System.Windows.Forms.PictureBox
	Public WithEvents Timer1 As System.Windows.Forms.Timer
	Public WithEvents cmd_Close_Port As System.Windows.Forms.Button
	Public WithEvents cmd_Open_Port As System.Windows.Forms.Button
	Public WithEvents cmd_End As System.Windows.Forms.Button
	Public WithEvents lbl_DSR As System.Windows.Forms.Label
	Public WithEvents lbl_DCD As System.Windows.Forms.Label
	Public WithEvents Lbl_CTS As System.Windows.Forms.Label
	Public WithEvents frm_Inputs As System.Windows.Forms.GroupBox
	Public WithEvents cmd_DTR_aus As System.Windows.Forms.Button
	Public WithEvents cmd_DTR_an As System.Windows.Forms.Button
	Public WithEvents cmd_RTS_aus As System.Windows.Forms.Button
	Public WithEvents cmd_RTS_an As System.Windows.Forms.Button
	Public WithEvents frm_Outputs As System.Windows.Forms.GroupBox
	Public WithEvents pic_Homepage As System.Windows.Forms.PictureBox
	Public WithEvents lbl_Verbindung As System.Windows.Forms.Label
	Public WithEvents mnu_Info As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnu_End As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnu_Programm As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnu_Open_Port As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnu_Close_Port As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents mnu_Port As System.Windows.Forms.ToolStripMenuItem
	Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Main))
        Me.pic_Homepage = New System.Windows.Forms.PictureBox
        Me.PIC_DSR = New System.Windows.Forms.PictureBox
        Me.PIC_DCD = New System.Windows.Forms.PictureBox
        Me.PIC_CTS = New System.Windows.Forms.PictureBox
        Me.PIC_DTR = New System.Windows.Forms.PictureBox
        Me.PIC_RTS = New System.Windows.Forms.PictureBox
        Me.PIC_COM = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.cmd_Close_Port = New System.Windows.Forms.Button
        Me.cmd_Open_Port = New System.Windows.Forms.Button
        Me.cmd_End = New System.Windows.Forms.Button
        Me.frm_Inputs = New System.Windows.Forms.GroupBox
        Me.lbl_DSR = New System.Windows.Forms.Label
        Me.lbl_DCD = New System.Windows.Forms.Label
        Me.Lbl_CTS = New System.Windows.Forms.Label
        Me.frm_Outputs = New System.Windows.Forms.GroupBox
        Me.cmd_DTR_aus = New System.Windows.Forms.Button
        Me.cmd_DTR_an = New System.Windows.Forms.Button
        Me.cmd_RTS_aus = New System.Windows.Forms.Button
        Me.cmd_RTS_an = New System.Windows.Forms.Button
        Me.lbl_Verbindung = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.mnu_Programm = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_Info = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_End = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_Port = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_Settings = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_Open_Port = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_Close_Port = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_Testdaten_senden = New System.Windows.Forms.ToolStripMenuItem
        Me.mnu_Löschen = New System.Windows.Forms.ToolStripMenuItem
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.ts_Main = New System.Windows.Forms.ToolStrip
        Me.ts_Settings = New System.Windows.Forms.ToolStripButton
        Me.ts_Open_Port = New System.Windows.Forms.ToolStripButton
        Me.ts_Close_Port = New System.Windows.Forms.ToolStripButton
        Me.ts_Senden = New System.Windows.Forms.ToolStripButton
        Me.ts_Löschen = New System.Windows.Forms.ToolStripButton
        Me.ts_Info = New System.Windows.Forms.ToolStripButton
        Me.ts_End = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ts_COM_Settings = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.cmd_Senden = New System.Windows.Forms.Button
        Me.txt_Senden = New System.Windows.Forms.TextBox
        Me.txt_Empfangen = New System.Windows.Forms.TextBox
        Me.lbl_Senden = New System.Windows.Forms.Label
        Me.lbl_Empfangen = New System.Windows.Forms.Label
        Me.cmd_Löschen = New System.Windows.Forms.Button
        Me.cmd_Settings = New System.Windows.Forms.Button
        CType(Me.pic_Homepage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC_DSR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC_DCD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC_CTS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC_DTR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC_RTS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC_COM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frm_Inputs.SuspendLayout()
        Me.frm_Outputs.SuspendLayout()
        Me.MainMenu1.SuspendLayout()
        Me.ts_Main.SuspendLayout()
        Me.SuspendLayout()
        '
        'pic_Homepage
        '
        Me.pic_Homepage.BackColor = System.Drawing.Color.White
        Me.pic_Homepage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pic_Homepage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Homepage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pic_Homepage.Image = CType(resources.GetObject("pic_Homepage.Image"), System.Drawing.Image)
        Me.pic_Homepage.Location = New System.Drawing.Point(24, 64)
        Me.pic_Homepage.Name = "pic_Homepage"
        Me.pic_Homepage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.pic_Homepage.Size = New System.Drawing.Size(208, 40)
        Me.pic_Homepage.TabIndex = 0
        Me.pic_Homepage.TabStop = False
        '
        'PIC_DSR
        '
        Me.PIC_DSR.BackColor = System.Drawing.Color.Red
        Me.PIC_DSR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC_DSR.Cursor = System.Windows.Forms.Cursors.Default
        Me.PIC_DSR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PIC_DSR.Location = New System.Drawing.Point(456, 344)
        Me.PIC_DSR.Name = "PIC_DSR"
        Me.PIC_DSR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PIC_DSR.Size = New System.Drawing.Size(25, 17)
        Me.PIC_DSR.TabIndex = 22
        Me.PIC_DSR.TabStop = False
        '
        'PIC_DCD
        '
        Me.PIC_DCD.BackColor = System.Drawing.Color.Red
        Me.PIC_DCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC_DCD.Cursor = System.Windows.Forms.Cursors.Default
        Me.PIC_DCD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PIC_DCD.Location = New System.Drawing.Point(384, 344)
        Me.PIC_DCD.Name = "PIC_DCD"
        Me.PIC_DCD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PIC_DCD.Size = New System.Drawing.Size(25, 17)
        Me.PIC_DCD.TabIndex = 21
        Me.PIC_DCD.TabStop = False
        '
        'PIC_CTS
        '
        Me.PIC_CTS.BackColor = System.Drawing.Color.Red
        Me.PIC_CTS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC_CTS.Cursor = System.Windows.Forms.Cursors.Default
        Me.PIC_CTS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PIC_CTS.Location = New System.Drawing.Point(312, 344)
        Me.PIC_CTS.Name = "PIC_CTS"
        Me.PIC_CTS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PIC_CTS.Size = New System.Drawing.Size(25, 17)
        Me.PIC_CTS.TabIndex = 20
        Me.PIC_CTS.TabStop = False
        '
        'PIC_DTR
        '
        Me.PIC_DTR.BackColor = System.Drawing.Color.Red
        Me.PIC_DTR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC_DTR.Cursor = System.Windows.Forms.Cursors.Default
        Me.PIC_DTR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PIC_DTR.Location = New System.Drawing.Point(160, 24)
        Me.PIC_DTR.Name = "PIC_DTR"
        Me.PIC_DTR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PIC_DTR.Size = New System.Drawing.Size(25, 17)
        Me.PIC_DTR.TabIndex = 19
        Me.PIC_DTR.TabStop = False
        '
        'PIC_RTS
        '
        Me.PIC_RTS.BackColor = System.Drawing.Color.Red
        Me.PIC_RTS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC_RTS.Cursor = System.Windows.Forms.Cursors.Default
        Me.PIC_RTS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PIC_RTS.Location = New System.Drawing.Point(72, 328)
        Me.PIC_RTS.Name = "PIC_RTS"
        Me.PIC_RTS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PIC_RTS.Size = New System.Drawing.Size(25, 17)
        Me.PIC_RTS.TabIndex = 18
        Me.PIC_RTS.TabStop = False
        '
        'PIC_COM
        '
        Me.PIC_COM.BackColor = System.Drawing.Color.Red
        Me.PIC_COM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC_COM.Cursor = System.Windows.Forms.Cursors.Default
        Me.PIC_COM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PIC_COM.Location = New System.Drawing.Point(144, 184)
        Me.PIC_COM.Name = "PIC_COM"
        Me.PIC_COM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PIC_COM.Size = New System.Drawing.Size(25, 17)
        Me.PIC_COM.TabIndex = 17
        Me.PIC_COM.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 50
        '
        'cmd_Close_Port
        '
        Me.cmd_Close_Port.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_Close_Port.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_Close_Port.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_Close_Port.Image = CType(resources.GetObject("cmd_Close_Port.Image"), System.Drawing.Image)
        Me.cmd_Close_Port.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd_Close_Port.Location = New System.Drawing.Point(144, 232)
        Me.cmd_Close_Port.Name = "cmd_Close_Port"
        Me.cmd_Close_Port.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_Close_Port.Size = New System.Drawing.Size(113, 57)
        Me.cmd_Close_Port.TabIndex = 3
        Me.cmd_Close_Port.Text = "COM-Port schließen"
        Me.cmd_Close_Port.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmd_Close_Port.UseVisualStyleBackColor = False
        '
        'cmd_Open_Port
        '
        Me.cmd_Open_Port.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_Open_Port.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_Open_Port.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_Open_Port.Image = CType(resources.GetObject("cmd_Open_Port.Image"), System.Drawing.Image)
        Me.cmd_Open_Port.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd_Open_Port.Location = New System.Drawing.Point(24, 232)
        Me.cmd_Open_Port.Name = "cmd_Open_Port"
        Me.cmd_Open_Port.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_Open_Port.Size = New System.Drawing.Size(113, 57)
        Me.cmd_Open_Port.TabIndex = 2
        Me.cmd_Open_Port.Text = "COM-Port öffnen"
        Me.cmd_Open_Port.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmd_Open_Port.UseVisualStyleBackColor = False
        '
        'cmd_End
        '
        Me.cmd_End.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_End.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_End.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_End.Image = CType(resources.GetObject("cmd_End.Image"), System.Drawing.Image)
        Me.cmd_End.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd_End.Location = New System.Drawing.Point(400, 160)
        Me.cmd_End.Name = "cmd_End"
        Me.cmd_End.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_End.Size = New System.Drawing.Size(113, 57)
        Me.cmd_End.TabIndex = 12
        Me.cmd_End.Text = "Programm beenden"
        Me.cmd_End.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmd_End.UseVisualStyleBackColor = False
        '
        'frm_Inputs
        '
        Me.frm_Inputs.BackColor = System.Drawing.SystemColors.Control
        Me.frm_Inputs.Controls.Add(Me.lbl_DSR)
        Me.frm_Inputs.Controls.Add(Me.lbl_DCD)
        Me.frm_Inputs.Controls.Add(Me.Lbl_CTS)
        Me.frm_Inputs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frm_Inputs.Location = New System.Drawing.Point(280, 304)
        Me.frm_Inputs.Name = "frm_Inputs"
        Me.frm_Inputs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frm_Inputs.Size = New System.Drawing.Size(233, 129)
        Me.frm_Inputs.TabIndex = 99
        Me.frm_Inputs.TabStop = False
        Me.frm_Inputs.Text = "RS-232 Eingänge"
        '
        'lbl_DSR
        '
        Me.lbl_DSR.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_DSR.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_DSR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_DSR.Location = New System.Drawing.Point(160, 72)
        Me.lbl_DSR.Name = "lbl_DSR"
        Me.lbl_DSR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_DSR.Size = New System.Drawing.Size(64, 17)
        Me.lbl_DSR.TabIndex = 99
        Me.lbl_DSR.Text = "Status DSR"
        '
        'lbl_DCD
        '
        Me.lbl_DCD.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_DCD.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_DCD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_DCD.Location = New System.Drawing.Point(88, 72)
        Me.lbl_DCD.Name = "lbl_DCD"
        Me.lbl_DCD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_DCD.Size = New System.Drawing.Size(64, 17)
        Me.lbl_DCD.TabIndex = 99
        Me.lbl_DCD.Text = "Status DCD"
        '
        'Lbl_CTS
        '
        Me.Lbl_CTS.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_CTS.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_CTS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl_CTS.Location = New System.Drawing.Point(16, 72)
        Me.Lbl_CTS.Name = "Lbl_CTS"
        Me.Lbl_CTS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl_CTS.Size = New System.Drawing.Size(64, 17)
        Me.Lbl_CTS.TabIndex = 99
        Me.Lbl_CTS.Text = "Status CTS"
        '
        'frm_Outputs
        '
        Me.frm_Outputs.BackColor = System.Drawing.SystemColors.Control
        Me.frm_Outputs.Controls.Add(Me.cmd_DTR_aus)
        Me.frm_Outputs.Controls.Add(Me.cmd_DTR_an)
        Me.frm_Outputs.Controls.Add(Me.cmd_RTS_aus)
        Me.frm_Outputs.Controls.Add(Me.cmd_RTS_an)
        Me.frm_Outputs.Controls.Add(Me.PIC_DTR)
        Me.frm_Outputs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frm_Outputs.Location = New System.Drawing.Point(24, 304)
        Me.frm_Outputs.Name = "frm_Outputs"
        Me.frm_Outputs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frm_Outputs.Size = New System.Drawing.Size(232, 129)
        Me.frm_Outputs.TabIndex = 99
        Me.frm_Outputs.TabStop = False
        Me.frm_Outputs.Text = "RS-232 Ausgänge"
        '
        'cmd_DTR_aus
        '
        Me.cmd_DTR_aus.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_DTR_aus.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_DTR_aus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_DTR_aus.Location = New System.Drawing.Point(120, 88)
        Me.cmd_DTR_aus.Name = "cmd_DTR_aus"
        Me.cmd_DTR_aus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_DTR_aus.Size = New System.Drawing.Size(105, 25)
        Me.cmd_DTR_aus.TabIndex = 9
        Me.cmd_DTR_aus.Text = "DTR ausschalten"
        Me.cmd_DTR_aus.UseVisualStyleBackColor = False
        '
        'cmd_DTR_an
        '
        Me.cmd_DTR_an.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_DTR_an.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_DTR_an.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_DTR_an.Location = New System.Drawing.Point(120, 56)
        Me.cmd_DTR_an.Name = "cmd_DTR_an"
        Me.cmd_DTR_an.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_DTR_an.Size = New System.Drawing.Size(105, 25)
        Me.cmd_DTR_an.TabIndex = 8
        Me.cmd_DTR_an.Text = "DTR einschalten"
        Me.cmd_DTR_an.UseVisualStyleBackColor = False
        '
        'cmd_RTS_aus
        '
        Me.cmd_RTS_aus.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_RTS_aus.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_RTS_aus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_RTS_aus.Location = New System.Drawing.Point(8, 88)
        Me.cmd_RTS_aus.Name = "cmd_RTS_aus"
        Me.cmd_RTS_aus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_RTS_aus.Size = New System.Drawing.Size(105, 25)
        Me.cmd_RTS_aus.TabIndex = 7
        Me.cmd_RTS_aus.Text = "RTS ausschalten"
        Me.cmd_RTS_aus.UseVisualStyleBackColor = False
        '
        'cmd_RTS_an
        '
        Me.cmd_RTS_an.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_RTS_an.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_RTS_an.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_RTS_an.Location = New System.Drawing.Point(8, 56)
        Me.cmd_RTS_an.Name = "cmd_RTS_an"
        Me.cmd_RTS_an.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_RTS_an.Size = New System.Drawing.Size(105, 25)
        Me.cmd_RTS_an.TabIndex = 6
        Me.cmd_RTS_an.Text = "RTS einschalten"
        Me.cmd_RTS_an.UseVisualStyleBackColor = False
        '
        'lbl_Verbindung
        '
        Me.lbl_Verbindung.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_Verbindung.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_Verbindung.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Verbindung.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_Verbindung.Location = New System.Drawing.Point(176, 184)
        Me.lbl_Verbindung.Name = "lbl_Verbindung"
        Me.lbl_Verbindung.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_Verbindung.Size = New System.Drawing.Size(144, 25)
        Me.lbl_Verbindung.TabIndex = 13
        Me.lbl_Verbindung.Text = "Verbindungsstatus"
        '
        'MainMenu1
        '
        Me.MainMenu1.BackColor = System.Drawing.SystemColors.Control
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_Programm, Me.mnu_Port})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(537, 24)
        Me.MainMenu1.TabIndex = 24
        '
        'mnu_Programm
        '
        Me.mnu_Programm.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_Info, Me.mnu_End})
        Me.mnu_Programm.Name = "mnu_Programm"
        Me.mnu_Programm.Size = New System.Drawing.Size(76, 20)
        Me.mnu_Programm.Text = "Programm"
        '
        'mnu_Info
        '
        Me.mnu_Info.Image = CType(resources.GetObject("mnu_Info.Image"), System.Drawing.Image)
        Me.mnu_Info.Name = "mnu_Info"
        Me.mnu_Info.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.mnu_Info.Size = New System.Drawing.Size(296, 22)
        Me.mnu_Info.Text = "Programminformationen anzeigen"
        '
        'mnu_End
        '
        Me.mnu_End.Image = CType(resources.GetObject("mnu_End.Image"), System.Drawing.Image)
        Me.mnu_End.Name = "mnu_End"
        Me.mnu_End.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.mnu_End.Size = New System.Drawing.Size(296, 22)
        Me.mnu_End.Text = "Programm beenden"
        '
        'mnu_Port
        '
        Me.mnu_Port.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnu_Settings, Me.mnu_Open_Port, Me.mnu_Close_Port, Me.mnu_Testdaten_senden, Me.mnu_Löschen})
        Me.mnu_Port.Name = "mnu_Port"
        Me.mnu_Port.Size = New System.Drawing.Size(81, 20)
        Me.mnu_Port.Text = "Verbindung"
        '
        'mnu_Settings
        '
        Me.mnu_Settings.Image = CType(resources.GetObject("mnu_Settings.Image"), System.Drawing.Image)
        Me.mnu_Settings.Name = "mnu_Settings"
        Me.mnu_Settings.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.mnu_Settings.Size = New System.Drawing.Size(222, 22)
        Me.mnu_Settings.Text = "COM-Port Einstellungen"
        '
        'mnu_Open_Port
        '
        Me.mnu_Open_Port.Image = CType(resources.GetObject("mnu_Open_Port.Image"), System.Drawing.Image)
        Me.mnu_Open_Port.Name = "mnu_Open_Port"
        Me.mnu_Open_Port.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.mnu_Open_Port.Size = New System.Drawing.Size(222, 22)
        Me.mnu_Open_Port.Text = "COM-Port öffnen"
        '
        'mnu_Close_Port
        '
        Me.mnu_Close_Port.Image = CType(resources.GetObject("mnu_Close_Port.Image"), System.Drawing.Image)
        Me.mnu_Close_Port.Name = "mnu_Close_Port"
        Me.mnu_Close_Port.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.mnu_Close_Port.Size = New System.Drawing.Size(222, 22)
        Me.mnu_Close_Port.Text = "COM-Port schließen"
        '
        'mnu_Testdaten_senden
        '
        Me.mnu_Testdaten_senden.Image = CType(resources.GetObject("mnu_Testdaten_senden.Image"), System.Drawing.Image)
        Me.mnu_Testdaten_senden.Name = "mnu_Testdaten_senden"
        Me.mnu_Testdaten_senden.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.mnu_Testdaten_senden.Size = New System.Drawing.Size(222, 22)
        Me.mnu_Testdaten_senden.Text = "Testdaten senden"
        '
        'mnu_Löschen
        '
        Me.mnu_Löschen.Image = CType(resources.GetObject("mnu_Löschen.Image"), System.Drawing.Image)
        Me.mnu_Löschen.Name = "mnu_Löschen"
        Me.mnu_Löschen.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.mnu_Löschen.Size = New System.Drawing.Size(222, 22)
        Me.mnu_Löschen.Text = "Eingang löschen"
        '
        'SerialPort1
        '
        '
        'ts_Main
        '
        Me.ts_Main.BackColor = System.Drawing.SystemColors.Control
        Me.ts_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ts_Settings, Me.ts_Open_Port, Me.ts_Close_Port, Me.ts_Senden, Me.ts_Löschen, Me.ts_Info, Me.ts_End, Me.ToolStripSeparator1, Me.ts_COM_Settings, Me.ToolStripSeparator2})
        Me.ts_Main.Location = New System.Drawing.Point(0, 24)
        Me.ts_Main.Name = "ts_Main"
        Me.ts_Main.Size = New System.Drawing.Size(537, 25)
        Me.ts_Main.TabIndex = 25
        Me.ts_Main.Text = "ts_Main"
        '
        'ts_Settings
        '
        Me.ts_Settings.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ts_Settings.Image = CType(resources.GetObject("ts_Settings.Image"), System.Drawing.Image)
        Me.ts_Settings.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_Settings.Name = "ts_Settings"
        Me.ts_Settings.Size = New System.Drawing.Size(23, 22)
        Me.ts_Settings.Text = "ToolStripButton1"
        '
        'ts_Open_Port
        '
        Me.ts_Open_Port.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ts_Open_Port.Image = CType(resources.GetObject("ts_Open_Port.Image"), System.Drawing.Image)
        Me.ts_Open_Port.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_Open_Port.Name = "ts_Open_Port"
        Me.ts_Open_Port.Size = New System.Drawing.Size(23, 22)
        Me.ts_Open_Port.Text = "COM-Port öffnen"
        '
        'ts_Close_Port
        '
        Me.ts_Close_Port.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ts_Close_Port.Image = CType(resources.GetObject("ts_Close_Port.Image"), System.Drawing.Image)
        Me.ts_Close_Port.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_Close_Port.Name = "ts_Close_Port"
        Me.ts_Close_Port.Size = New System.Drawing.Size(23, 22)
        Me.ts_Close_Port.Text = "COM-Port schließen"
        '
        'ts_Senden
        '
        Me.ts_Senden.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ts_Senden.Image = CType(resources.GetObject("ts_Senden.Image"), System.Drawing.Image)
        Me.ts_Senden.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_Senden.Name = "ts_Senden"
        Me.ts_Senden.Size = New System.Drawing.Size(23, 22)
        Me.ts_Senden.Text = "Testdaten senden"
        '
        'ts_Löschen
        '
        Me.ts_Löschen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ts_Löschen.Image = CType(resources.GetObject("ts_Löschen.Image"), System.Drawing.Image)
        Me.ts_Löschen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_Löschen.Name = "ts_Löschen"
        Me.ts_Löschen.Size = New System.Drawing.Size(23, 22)
        Me.ts_Löschen.Text = "Eingang löschen"
        '
        'ts_Info
        '
        Me.ts_Info.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ts_Info.Image = CType(resources.GetObject("ts_Info.Image"), System.Drawing.Image)
        Me.ts_Info.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_Info.Name = "ts_Info"
        Me.ts_Info.Size = New System.Drawing.Size(23, 22)
        Me.ts_Info.Text = "Programminformationen anzeigen"
        '
        'ts_End
        '
        Me.ts_End.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ts_End.Image = CType(resources.GetObject("ts_End.Image"), System.Drawing.Image)
        Me.ts_End.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ts_End.Name = "ts_End"
        Me.ts_End.Size = New System.Drawing.Size(23, 22)
        Me.ts_End.Text = "Programm beenden"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ts_COM_Settings
        '
        Me.ts_COM_Settings.Name = "ts_COM_Settings"
        Me.ts_COM_Settings.Size = New System.Drawing.Size(96, 22)
        Me.ts_COM_Settings.Text = "ts_COM_Settings"
        Me.ts_COM_Settings.ToolTipText = "COM-Port Einstellungen"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'cmd_Senden
        '
        Me.cmd_Senden.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_Senden.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_Senden.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_Senden.Image = CType(resources.GetObject("cmd_Senden.Image"), System.Drawing.Image)
        Me.cmd_Senden.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd_Senden.Location = New System.Drawing.Point(280, 232)
        Me.cmd_Senden.Name = "cmd_Senden"
        Me.cmd_Senden.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_Senden.Size = New System.Drawing.Size(113, 57)
        Me.cmd_Senden.TabIndex = 4
        Me.cmd_Senden.Text = "Testdaten Senden"
        Me.cmd_Senden.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmd_Senden.UseVisualStyleBackColor = False
        '
        'txt_Senden
        '
        Me.txt_Senden.Location = New System.Drawing.Point(328, 80)
        Me.txt_Senden.Name = "txt_Senden"
        Me.txt_Senden.Size = New System.Drawing.Size(184, 20)
        Me.txt_Senden.TabIndex = 10
        Me.txt_Senden.Text = "Testdaten senden"
        Me.txt_Senden.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_Empfangen
        '
        Me.txt_Empfangen.Location = New System.Drawing.Point(328, 120)
        Me.txt_Empfangen.Name = "txt_Empfangen"
        Me.txt_Empfangen.Size = New System.Drawing.Size(184, 20)
        Me.txt_Empfangen.TabIndex = 11
        Me.txt_Empfangen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Senden
        '
        Me.lbl_Senden.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_Senden.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_Senden.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lbl_Senden.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_Senden.Location = New System.Drawing.Point(328, 64)
        Me.lbl_Senden.Name = "lbl_Senden"
        Me.lbl_Senden.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_Senden.Size = New System.Drawing.Size(144, 16)
        Me.lbl_Senden.TabIndex = 99
        Me.lbl_Senden.Text = "Ausgang Testdaten"
        '
        'lbl_Empfangen
        '
        Me.lbl_Empfangen.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_Empfangen.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_Empfangen.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.lbl_Empfangen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_Empfangen.Location = New System.Drawing.Point(328, 104)
        Me.lbl_Empfangen.Name = "lbl_Empfangen"
        Me.lbl_Empfangen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_Empfangen.Size = New System.Drawing.Size(144, 16)
        Me.lbl_Empfangen.TabIndex = 99
        Me.lbl_Empfangen.Text = "Eingang Testdaten"
        '
        'cmd_Löschen
        '
        Me.cmd_Löschen.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_Löschen.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_Löschen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_Löschen.Image = CType(resources.GetObject("cmd_Löschen.Image"), System.Drawing.Image)
        Me.cmd_Löschen.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd_Löschen.Location = New System.Drawing.Point(400, 232)
        Me.cmd_Löschen.Name = "cmd_Löschen"
        Me.cmd_Löschen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_Löschen.Size = New System.Drawing.Size(113, 57)
        Me.cmd_Löschen.TabIndex = 5
        Me.cmd_Löschen.Text = "Eingang löschen"
        Me.cmd_Löschen.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmd_Löschen.UseVisualStyleBackColor = False
        '
        'cmd_Settings
        '
        Me.cmd_Settings.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_Settings.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_Settings.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_Settings.Image = CType(resources.GetObject("cmd_Settings.Image"), System.Drawing.Image)
        Me.cmd_Settings.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd_Settings.Location = New System.Drawing.Point(24, 160)
        Me.cmd_Settings.Name = "cmd_Settings"
        Me.cmd_Settings.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_Settings.Size = New System.Drawing.Size(113, 57)
        Me.cmd_Settings.TabIndex = 1
        Me.cmd_Settings.Text = "COM-Port Einstellungen"
        Me.cmd_Settings.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.cmd_Settings.UseVisualStyleBackColor = False
        '
        'frm_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(537, 448)
        Me.Controls.Add(Me.cmd_Settings)
        Me.Controls.Add(Me.cmd_Löschen)
        Me.Controls.Add(Me.lbl_Empfangen)
        Me.Controls.Add(Me.lbl_Senden)
        Me.Controls.Add(Me.txt_Empfangen)
        Me.Controls.Add(Me.txt_Senden)
        Me.Controls.Add(Me.cmd_Senden)
        Me.Controls.Add(Me.ts_Main)
        Me.Controls.Add(Me.PIC_DSR)
        Me.Controls.Add(Me.PIC_DCD)
        Me.Controls.Add(Me.PIC_CTS)
        Me.Controls.Add(Me.PIC_RTS)
        Me.Controls.Add(Me.PIC_COM)
        Me.Controls.Add(Me.cmd_Close_Port)
        Me.Controls.Add(Me.cmd_Open_Port)
        Me.Controls.Add(Me.cmd_End)
        Me.Controls.Add(Me.frm_Inputs)
        Me.Controls.Add(Me.frm_Outputs)
        Me.Controls.Add(Me.pic_Homepage)
        Me.Controls.Add(Me.lbl_Verbindung)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 42)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Main"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RS-232 Schnittstellen Check"
        CType(Me.pic_Homepage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC_DSR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC_DCD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC_CTS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC_DTR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC_RTS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC_COM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frm_Inputs.ResumeLayout(False)
        Me.frm_Outputs.ResumeLayout(False)
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.ts_Main.ResumeLayout(False)
        Me.ts_Main.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents ts_Main As System.Windows.Forms.ToolStrip
    Friend WithEvents ts_Open_Port As System.Windows.Forms.ToolStripButton
    Friend WithEvents ts_Close_Port As System.Windows.Forms.ToolStripButton
    Friend WithEvents ts_Info As System.Windows.Forms.ToolStripButton
    Friend WithEvents ts_End As System.Windows.Forms.ToolStripButton
    Public WithEvents cmd_Senden As System.Windows.Forms.Button
    Friend WithEvents mnu_Testdaten_senden As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txt_Senden As System.Windows.Forms.TextBox
    Friend WithEvents txt_Empfangen As System.Windows.Forms.TextBox
    Public WithEvents lbl_Senden As System.Windows.Forms.Label
    Public WithEvents lbl_Empfangen As System.Windows.Forms.Label
    Public WithEvents cmd_Löschen As System.Windows.Forms.Button
    Friend WithEvents mnu_Löschen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_Senden As System.Windows.Forms.ToolStripButton
    Friend WithEvents ts_Löschen As System.Windows.Forms.ToolStripButton
    Public WithEvents cmd_Settings As System.Windows.Forms.Button
    Friend WithEvents mnu_Settings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ts_Settings As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ts_COM_Settings As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
#End Region
End Class
