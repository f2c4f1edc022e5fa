Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class frm_Main
	Inherits System.Windows.Forms.Form
	Private Sub frm_Main_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' ShowPortInfo reads the settings combo boxes, so it runs after COM_Ports_einlesen.
		frm_Settings.COM_Ports_einlesen()
        ShowPortInfo()
	End Sub
	Private Sub cmd_Settings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Settings.Click
		frm_Settings.ShowDialog()
    End Sub
	Private Sub cmd_Open_Port_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd_Open_Port.Click
		' Any error from here on jumps to Fehler. This includes setting PortName or the buffer sizes
		' while the port is already open, a non-numeric baud rate or stop bit text, and a failing
		' Open. Properties set before the error keep their new values.
		On Error GoTo Fehler
		'Com_Port Konfigurieren
		SerialPort1.PortName = frm_Settings.cbo_COM.Text
		SerialPort1.BaudRate = CInt(frm_Settings.cbo_Baudrate.Text)
		' Fixed at 8 data bits; ShowPortInfo writes the same ",8," into the toolbar, so change
		' both together.
		SerialPort1.DataBits = 8
		'Parität wählen
		Select Case frm_Settings.cbo_Paritaet.Text
			' If the text matches none of these cases, Parity keeps its previous value.
			Case "None"
				SerialPort1.Parity = IO.Ports.Parity.None
			Case "Even"
				SerialPort1.Parity = IO.Ports.Parity.Even
			Case "Odd"
				SerialPort1.Parity = IO.Ports.Parity.Odd
			Case "Mark"
				SerialPort1.Parity = IO.Ports.Parity.Mark
			Case "Space"
				SerialPort1.Parity = IO.Ports.Parity.Space
		End Select
		'Stopbits wählen
		SerialPort1.StopBits = CInt(frm_Settings.cbo_Stopbits.Text)
        'Flusssteuerung wählen
        SerialPort1.Handshake = IO.Ports.Handshake.None
        'Null ignorieren
		SerialPort1.DiscardNull = True
		'Buffer vergrößern
		SerialPort1.WriteBufferSize = 4096
		SerialPort1.ReadBufferSize = 4096
		'Encoding
		SerialPort1.Encoding = System.Text.Encoding.Default
		'Port öffnen
		SerialPort1.Open()
		' The lamp turns green only if Open succeeded, because any failure has already jumped to
		' Fehler.
		PIC_COM.BackColor = System.Drawing.Color.Lime
Ende:
        Exit Sub

Fehler: 'Fehler angezeigt wird ist wie folgt
		MsgBox("Die RS-232 Schnittstelle der Software ist bereits geöffnet, oder es liegt ein Fehler vor!", MsgBoxStyle.Exclamation, "Schnittstellenfehler")
        ' Resume clears the pending error before leaving through Ende.
        Resume Ende
    End Sub
	Private Sub cmd_Close_Port_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd_Close_Port.Click
		Dim Antwort As MsgBoxResult
		If Not SerialPort1.IsOpen Then
			MsgBox("Die RS-232 Schnittstelle der Software ist nicht geöffnet, oder es liegt ein Fehler vor!", MsgBoxStyle.Exclamation, "Schnittstellenfehler")
		End If
		If SerialPort1.IsOpen = True Then
			Antwort = MsgBox("Wollen Sie die Verbindung wirklich trennen?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Verbindung trennen?")
			Select Case Antwort
				Case MsgBoxResult.Yes
					' RTS and DTR are dropped while the port is still open, before Close.
					' Afterwards every lamp is set back to red, because Timer1 stops updating them
					' once the port is closed.
					If SerialPort1.IsOpen = True Then
						SerialPort1.RtsEnable = False
						SerialPort1.DtrEnable = False
						SerialPort1.Close()
						PIC_COM.BackColor = System.Drawing.Color.Red
						PIC_RTS.BackColor = System.Drawing.Color.Red
						PIC_DTR.BackColor = System.Drawing.Color.Red
						PIC_CTS.BackColor = System.Drawing.Color.Red
						PIC_DCD.BackColor = System.Drawing.Color.Red
						PIC_DSR.BackColor = System.Drawing.Color.Red
						txt_Empfangen.Text = ""
						Exit Sub
					End If
				Case MsgBoxResult.No
					Exit Sub
			End Select
		End If
	End Sub
	Private Sub cmd_Senden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Senden.Click
		If SerialPort1.IsOpen = True Then
			' The receive box is cleared first, so afterwards it holds only the reply to this
			' line.
			txt_Empfangen.Text = ""
			'Senden des Files Zeile für Zeile
			Dim EingabeZeile As String = ""
			If txt_Senden.Lines.Length > 0 Then
				' Mono counts TextBox lines from 1, .NET from 0: the line of char 0 is the first.
				EingabeZeile = txt_Senden.Lines(txt_Senden.GetLineFromCharIndex(txt_Senden.GetFirstCharIndexOfCurrentLine) - txt_Senden.GetLineFromCharIndex(0))
			End If
			' WriteLine adds SerialPort.NewLine and encodes the text with the system ANSI code
			' page set on open.
			SerialPort1.WriteLine(EingabeZeile)
        Else
            MsgBox("Die Schnittstelle ist noch nicht geöffnet!", MsgBoxStyle.Exclamation, "Schnittstellenfehler")
            Exit Sub
        End If
    End Sub
	Private Sub cmd_End_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd_End.Click
		'Nachfrage ob Wirklich beenden
		Dim Antwort As MsgBoxResult
		Antwort = MsgBox("Wollen Sie den RS-232 Schnittstellen Check wirklich beenden?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Programm beenden?")
		If Antwort = MsgBoxResult.Yes Then
			' End follows this block and stops the process at once.
			If SerialPort1.IsOpen = True Then
				SerialPort1.Close()
				SerialPort1.RtsEnable = False
				SerialPort1.DtrEnable = False
				PIC_COM.BackColor = System.Drawing.Color.Red
				SerialPort1.RtsEnable = False
				PIC_RTS.BackColor = System.Drawing.Color.Red
				SerialPort1.DtrEnable = False
				PIC_DTR.BackColor = System.Drawing.Color.Red
			End If
			End
		Else
			Exit Sub
		End If
	End Sub
	Private Sub cmd_RTS_an_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd_RTS_an.Click
		If SerialPort1.IsOpen = True Then
			SerialPort1.RtsEnable = True
			PIC_RTS.BackColor = System.Drawing.Color.Lime
		Else
			MsgBox("Die Schnittstelle ist noch nicht geöffnet, oder ist die RTS-Leitung bereits eingeschaltet!", MsgBoxStyle.Exclamation, "Schnittstellenfehler")
		End If
	End Sub
	Private Sub cmd_RTS_aus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd_RTS_aus.Click
		If SerialPort1.IsOpen = True Then
			SerialPort1.RtsEnable = False
			PIC_RTS.BackColor = System.Drawing.Color.Red
		Else
			MsgBox("Die Schnittstelle ist noch nicht geöffnet, oder ist die RTS-Leitung bereits ausgeschaltet!", MsgBoxStyle.Exclamation, "Schnittstellenfehler")
		End If
	End Sub
	Private Sub cmd_DTR_an_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd_DTR_an.Click
		If SerialPort1.IsOpen = True Then
			SerialPort1.DtrEnable = True
			PIC_DTR.BackColor = System.Drawing.Color.Lime
		Else
			MsgBox("Die Schnittstelle ist noch nicht geöffnet, oder ist die DTR-Leitung bereits eingeschaltet!", MsgBoxStyle.Exclamation, "Schnittstellenfehler")
		End If
	End Sub
	Private Sub cmd_DTR_aus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmd_DTR_aus.Click
		If SerialPort1.IsOpen = True Then
			SerialPort1.DtrEnable = False
			PIC_DTR.BackColor = System.Drawing.Color.Red
		Else
			MsgBox("Die Schnittstelle ist noch nicht geöffnet, oder ist die DTR-Leitung bereits ausgeschaltet!", MsgBoxStyle.Exclamation, "Schnittstellenfehler")
		End If
	End Sub
	Private Sub cmd_Löschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Löschen.Click
		txt_Empfangen.Text = ""
	End Sub
	Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
		' Runs every 50 ms. CtsHolding, CDHolding and DsrHolding may only be read while the port
		' is open, hence the guard.
		If SerialPort1.IsOpen = True Then
			'CTS Anzeigen
			If SerialPort1.CtsHolding = True Then
				PIC_CTS.BackColor = System.Drawing.Color.Lime
			Else
				PIC_CTS.BackColor = System.Drawing.Color.Red
			End If
			'DCD Anzeigen
			If SerialPort1.CDHolding = True Then
				PIC_DCD.BackColor = System.Drawing.Color.Lime
			Else
				PIC_DCD.BackColor = System.Drawing.Color.Red
			End If
			'DSR Anzeigen
			If SerialPort1.DsrHolding = True Then
				PIC_DSR.BackColor = System.Drawing.Color.Lime
			Else
				PIC_DSR.BackColor = System.Drawing.Color.Red
			End If
		End If
    End Sub
    'Datenverkehr im Kommunikationsbildschirm anzeigen
    Private Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        ' DataReceived runs on a thread-pool thread, not the UI thread. ReadLine blocks until the
        ' NewLine text arrives and returns the line without it. If the port is closed before the
        ' line is complete, ReadLine throws and the unfinished line is dropped.
        Dim Zeile As String
        Try
            Zeile = SerialPort1.ReadLine 'Streamreader
        Catch When Not SerialPort1.IsOpen
            Exit Sub
        End Try
        ' Controls may only be touched on the UI thread, so the text is passed through Invoke,
        ' which waits until Daten_Einlesen has run there.
        txt_Empfangen.Invoke(New TextBoxUpdateDel(AddressOf Daten_Einlesen), Zeile) 'Delegate, Einlesedaten holen
    End Sub
    'Empfangene Bytes im Textfenster anzeigen
    Public Sub Daten_Einlesen(ByVal Zeile As String)
        'Automatisch Scrolt
        txt_Empfangen.AppendText(Zeile)
    End Sub
    'Button zur Anzeige der Info von der Homepage
    Private Sub pic_Homepage_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles pic_Homepage.Click
        Info()
    End Sub
    'Menüauswahl Info
    Public Sub mnu_Info_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnu_Info.Click
        Info()
    End Sub
    'Menüauswahl Ende
    Public Sub mnu_End_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnu_End.Click
        ' Menu and toolbar entries call PerformClick, so the button handlers hold the only logic.
        ' PerformClick does nothing while the button cannot be clicked.
        cmd_End.PerformClick()
    End Sub
    'Menüauswahl Einstellungen
    Private Sub mnu_Settings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Settings.Click
        cmd_Settings.PerformClick()
    End Sub
    'Menüauswahl Port Öffnen
    Public Sub mnu_Open_Port_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnu_Open_Port.Click
        cmd_Open_Port.PerformClick()
    End Sub
    'Menüauswahl Port schließen
    Public Sub mnu_Close_Port_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnu_Close_Port.Click
        cmd_Close_Port.PerformClick()
    End Sub
    'Testdaten senden aus dem Menü
    Private Sub mnu_Testdaten_senden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Testdaten_senden.Click
        cmd_Senden.PerformClick()
    End Sub
    'Eingang löschen aus dem Menü
    Private Sub mnu_Löschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Löschen.Click
        cmd_Löschen.PerformClick()
    End Sub
    'Toolbar codes 
    Private Sub ts_Settings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_Settings.Click
        cmd_Settings.PerformClick()
    End Sub
    Private Sub ts_Open_Port_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_Open_Port.Click
        cmd_Open_Port.PerformClick()
    End Sub
    Private Sub ts_Close_Port_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_Close_Port.Click
        cmd_Close_Port.PerformClick()
    End Sub
    Private Sub ts_Senden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_Senden.Click
        cmd_Senden.PerformClick()
    End Sub
    Private Sub ts_Löschen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_Löschen.Click
        cmd_Löschen.PerformClick()
    End Sub
    Private Sub ts_Info_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_Info.Click
        Info()
    End Sub
    Private Sub ts_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ts_End.Click
        cmd_End.PerformClick()
    End Sub
    'Funktion die bei Menüauswahl Info aufgerufen wird
    Private Sub Info()
        frm_Info.ShowDialog()
    End Sub
    'Funktion für die Toolbar
    Public Sub ShowPortInfo()
        Dim info As String
        With frm_Settings
            ' Example result: "COM1,9600,8,None,1".
            info = .cbo_COM.Text & ","
            info &= .cbo_Baudrate.Text & ",8,"
            info &= .cbo_Paritaet.Text & ","
            info &= .cbo_Stopbits.Text
        End With
        ts_COM_Settings.Text = info
    End Sub
    ''' <summary>
    ''' The signature must match Daten_Einlesen for the Invoke call in SerialPort1_DataReceived.
    ''' </summary>
    Public Delegate Sub TextBoxUpdateDel(ByVal Ausgabe As String)
End Class
