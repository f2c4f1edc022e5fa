<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Settings
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Settings))
        Me.gb_Stopbits = New System.Windows.Forms.GroupBox()
        Me.cbo_Stopbits = New System.Windows.Forms.ComboBox()
        Me.gb_Parity = New System.Windows.Forms.GroupBox()
        Me.cbo_Paritaet = New System.Windows.Forms.ComboBox()
        Me.gb_COM = New System.Windows.Forms.GroupBox()
        Me.cbo_COM = New System.Windows.Forms.ComboBox()
        Me.gb_Baudrate = New System.Windows.Forms.GroupBox()
        Me.cbo_Baudrate = New System.Windows.Forms.ComboBox()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.gb_Stopbits.SuspendLayout()
        Me.gb_Parity.SuspendLayout()
        Me.gb_COM.SuspendLayout()
        Me.gb_Baudrate.SuspendLayout()
        Me.SuspendLayout()
        '
        'gb_Stopbits
        '
        Me.gb_Stopbits.Controls.Add(Me.cbo_Stopbits)
        Me.gb_Stopbits.Location = New System.Drawing.Point(224, 80)
        Me.gb_Stopbits.Name = "gb_Stopbits"
        Me.gb_Stopbits.Size = New System.Drawing.Size(192, 48)
        Me.gb_Stopbits.TabIndex = 99
        Me.gb_Stopbits.TabStop = False
        Me.gb_Stopbits.Text = "Stopbits"
        '
        'cbo_Stopbits
        '
        Me.cbo_Stopbits.FormattingEnabled = True
        Me.cbo_Stopbits.Items.AddRange(New Object() {"1", "2"})
        Me.cbo_Stopbits.Location = New System.Drawing.Point(8, 16)
        Me.cbo_Stopbits.Name = "cbo_Stopbits"
        Me.cbo_Stopbits.Size = New System.Drawing.Size(177, 21)
        Me.cbo_Stopbits.Sorted = True
        Me.cbo_Stopbits.TabIndex = 4
        Me.cbo_Stopbits.Text = "1"
        '
        'gb_Parity
        '
        Me.gb_Parity.Controls.Add(Me.cbo_Paritaet)
        Me.gb_Parity.Location = New System.Drawing.Point(224, 16)
        Me.gb_Parity.Name = "gb_Parity"
        Me.gb_Parity.Size = New System.Drawing.Size(192, 50)
        Me.gb_Parity.TabIndex = 99
        Me.gb_Parity.TabStop = False
        Me.gb_Parity.Text = "Parität"
        '
        'cbo_Paritaet
        '
        Me.cbo_Paritaet.FormattingEnabled = True
        Me.cbo_Paritaet.Items.AddRange(New Object() {"Even", "None", "Odd"})
        Me.cbo_Paritaet.Location = New System.Drawing.Point(8, 16)
        Me.cbo_Paritaet.Name = "cbo_Paritaet"
        Me.cbo_Paritaet.Size = New System.Drawing.Size(177, 21)
        Me.cbo_Paritaet.TabIndex = 3
        Me.cbo_Paritaet.Text = "None"
        '
        'gb_COM
        '
        Me.gb_COM.Controls.Add(Me.cbo_COM)
        Me.gb_COM.Location = New System.Drawing.Point(16, 16)
        Me.gb_COM.Name = "gb_COM"
        Me.gb_COM.Size = New System.Drawing.Size(192, 50)
        Me.gb_COM.TabIndex = 99
        Me.gb_COM.TabStop = False
        Me.gb_COM.Text = "COM-Port"
        '
        'cbo_COM
        '
        Me.cbo_COM.FormattingEnabled = True
        Me.cbo_COM.Location = New System.Drawing.Point(7, 20)
        Me.cbo_COM.Name = "cbo_COM"
        Me.cbo_COM.Size = New System.Drawing.Size(177, 21)
        Me.cbo_COM.Sorted = True
        Me.cbo_COM.TabIndex = 1
        '
        'gb_Baudrate
        '
        Me.gb_Baudrate.Controls.Add(Me.cbo_Baudrate)
        Me.gb_Baudrate.Location = New System.Drawing.Point(16, 80)
        Me.gb_Baudrate.Name = "gb_Baudrate"
        Me.gb_Baudrate.Size = New System.Drawing.Size(192, 50)
        Me.gb_Baudrate.TabIndex = 99
        Me.gb_Baudrate.TabStop = False
        Me.gb_Baudrate.Text = "Baud-Rate"
        '
        'cbo_Baudrate
        '
        Me.cbo_Baudrate.FormattingEnabled = True
        Me.cbo_Baudrate.Items.AddRange(New Object() {"300", "4800", "9600", "19200", "38400 ", "57600", "115200"})
        Me.cbo_Baudrate.Location = New System.Drawing.Point(8, 16)
        Me.cbo_Baudrate.Name = "cbo_Baudrate"
        Me.cbo_Baudrate.Size = New System.Drawing.Size(176, 21)
        Me.cbo_Baudrate.TabIndex = 2
        Me.cbo_Baudrate.Text = "9600"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(352, 145)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 5
        Me.OK_Button.Text = "OK"
        '
        'frm_Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(434, 185)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.gb_Baudrate)
        Me.Controls.Add(Me.gb_COM)
        Me.Controls.Add(Me.gb_Parity)
        Me.Controls.Add(Me.gb_Stopbits)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Settings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Schnittstellen-Konfiguration"
        Me.gb_Stopbits.ResumeLayout(False)
        Me.gb_Parity.ResumeLayout(False)
        Me.gb_COM.ResumeLayout(False)
        Me.gb_Baudrate.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gb_Stopbits As System.Windows.Forms.GroupBox
    Friend WithEvents gb_Parity As System.Windows.Forms.GroupBox
    Friend WithEvents gb_COM As System.Windows.Forms.GroupBox
    Friend WithEvents cbo_COM As System.Windows.Forms.ComboBox
    Friend WithEvents gb_Baudrate As System.Windows.Forms.GroupBox
    Friend WithEvents cbo_Paritaet As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Baudrate As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_Stopbits As System.Windows.Forms.ComboBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
End Class
