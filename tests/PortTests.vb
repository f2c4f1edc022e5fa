''' <summary>
''' Checks the main window's port jobs: open, send, RTS and DTR switching, close, and the settings
''' lock while the port is open. The port class used here knows only COM1 and COM2, returns what is
''' written, and lets RTS drive CTS and DTR drive DSR and DCD. Most jobs are tried on a closed or
''' missing port, where they must show the error box, and then on an open one.
''' </summary>
Public Class PortTests
    <Fact>
    Public Sub Open_TurnsTheLampGreenAndTakesTheSettings_ElseShowsTheErrorBox()
        WithMain(
            Sub(main)
                Dim settings As Global.RS232.frm_Settings = Forms.frm_Settings
                ' COM9 is not among the port names, so opening throws IOException, the error box
                ' appears and the lamp stays red.
                settings.cbo_COM.Text = "COM9"
                Assert.Equal("Schnittstellenfehler", Dialog(AddressOf main.cmd_Open_Port.PerformClick, Answer(DialogResult.OK)))
                Assert.Equal(Color.Red, main.PIC_COM.BackColor)

                settings.cbo_COM.Text = "COM2"
                ' The trailing space must not stop the baud rate from becoming 38400, as checked
                ' below.
                settings.cbo_Baudrate.Text = "38400 "
                settings.cbo_Paritaet.Text = "Odd"
                settings.cbo_Stopbits.Text = "2"
                main.cmd_Open_Port.PerformClick()
                Assert.Equal(Color.Lime, main.PIC_COM.BackColor)
                Assert.Equal("COM2", main.SerialPort1.PortName)
                Assert.Equal(38400, main.SerialPort1.BaudRate)
                Assert.Equal(IO.Ports.Parity.Odd, main.SerialPort1.Parity)
                Assert.Equal(IO.Ports.StopBits.Two, main.SerialPort1.StopBits)

                ' Opening again fails because the open port refuses new settings such as PortName;
                ' the error box appears, yet the port stays open.
                Assert.Equal("Schnittstellenfehler", Dialog(AddressOf main.cmd_Open_Port.PerformClick, Answer(DialogResult.OK)))
                Assert.Equal(Color.Lime, main.PIC_COM.BackColor)
                Assert.True(main.SerialPort1.IsOpen)
            End Sub)
    End Sub

    <Fact>
    Public Sub Send_ShowsWhatComesBack_ElseShowsTheErrorBox()
        WithMain(
            Sub(main)
                main.txt_Empfangen.Text = "alt"
                Assert.Equal("Schnittstellenfehler", Dialog(AddressOf main.cmd_Senden.PerformClick, Answer(DialogResult.OK)))
                Assert.Equal("alt", main.txt_Empfangen.Text)

                ' At the default 9600 baud each byte returns after 10000 \ 9600 = 1 ms, well
                ' inside Until's 5 s.
                main.cmd_Open_Port.PerformClick()
                ' ü is not ASCII, and the port's default ASCII encoding would turn it into a
                ' question mark, so the line comes back intact only when another encoding is in
                ' use.
                main.txt_Senden.Text = "Prüfzeile 1"
                main.cmd_Senden.PerformClick()
                ' The second argument is shown on failure and gives the text that did arrive.
                Assert.True(Until(Function() main.txt_Empfangen.Text = "Prüfzeile 1"), main.txt_Empfangen.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub RtsAndDtr_SwitchTheirLampsAndTheInputLamps_ElseShowTheErrorBox()
        WithMain(
            Sub(main)
                For Each button As Button In {main.cmd_RTS_an, main.cmd_RTS_aus, main.cmd_DTR_an, main.cmd_DTR_aus}
                    Assert.Equal("Schnittstellenfehler", Dialog(AddressOf button.PerformClick, Answer(DialogResult.OK)))
                Next
                main.cmd_Open_Port.PerformClick()

                main.cmd_RTS_an.PerformClick()
                Assert.Equal(Color.Lime, main.PIC_RTS.BackColor)
                ' CTS is read back from the port rather than set by the click, so its lamp can
                ' change later; hence the wait.
                Assert.True(Until(Function() main.PIC_CTS.BackColor = Color.Lime))
                ' DTR is still off, so DSR stays red: RTS drives only CTS.
                Assert.Equal(Color.Red, main.PIC_DSR.BackColor)

                main.cmd_DTR_an.PerformClick()
                Assert.Equal(Color.Lime, main.PIC_DTR.BackColor)
                Assert.True(Until(Function() main.PIC_DSR.BackColor = Color.Lime AndAlso main.PIC_DCD.BackColor = Color.Lime))

                main.cmd_RTS_aus.PerformClick()
                main.cmd_DTR_aus.PerformClick()
                Assert.Equal(Color.Red, main.PIC_RTS.BackColor)
                Assert.Equal(Color.Red, main.PIC_DTR.BackColor)
                Assert.True(Until(Function() main.PIC_CTS.BackColor = Color.Red AndAlso main.PIC_DSR.BackColor = Color.Red AndAlso main.PIC_DCD.BackColor = Color.Red))
            End Sub)
    End Sub

    <Fact>
    Public Sub Close_YesClosesAndResetsTheLamps_NoKeepsThePortOpen_ClosedShowsTheErrorBox()
        WithMain(
            Sub(main)
                main.cmd_Open_Port.PerformClick()
                main.cmd_RTS_an.PerformClick()
                main.cmd_DTR_an.PerformClick()
                ' Waiting for DSR first means the red checks after closing show a reset, not lamps
                ' that never turned lime.
                Assert.True(Until(Function() main.PIC_DSR.BackColor = Color.Lime))
                main.txt_Empfangen.Text = "Antwort"

                Assert.Equal("Verbindung trennen?", Dialog(AddressOf main.cmd_Close_Port.PerformClick, Answer(DialogResult.No)))
                Assert.True(main.SerialPort1.IsOpen)
                Assert.Equal(Color.Lime, main.PIC_COM.BackColor)

                Assert.Equal("Verbindung trennen?", Dialog(AddressOf main.cmd_Close_Port.PerformClick, Answer(DialogResult.Yes)))
                Assert.False(main.SerialPort1.IsOpen)
                For Each lamp As PictureBox In {main.PIC_COM, main.PIC_RTS, main.PIC_DTR, main.PIC_CTS, main.PIC_DCD, main.PIC_DSR}
                    Assert.Equal(Color.Red, lamp.BackColor)
                Next
                Assert.Equal("", main.txt_Empfangen.Text)

                ' The port is already closed, so closing again shows the error box instead of the
                ' question.
                Assert.Equal("Schnittstellenfehler", Dialog(AddressOf main.cmd_Close_Port.PerformClick, Answer(DialogResult.OK)))
            End Sub)
    End Sub

    <Fact>
    Public Sub Settings_WhileOpen_HasItsChoicesDisabled()
        WithMain(
            Sub(main)
                main.cmd_Open_Port.PerformClick()
                Dim enabled As Boolean() = Nothing
                Dialog(AddressOf main.cmd_Settings.PerformClick,
                    Sub(f)
                        Dim settings As Global.RS232.frm_Settings = DirectCast(f, Global.RS232.frm_Settings)
                        enabled = {settings.cbo_COM.Enabled, settings.cbo_Baudrate.Enabled, settings.cbo_Paritaet.Enabled, settings.cbo_Stopbits.Enabled}
                        settings.OK_Button.PerformClick()
                    End Sub)
                Assert.Equal({False, False, False, False}, enabled)
            End Sub)
    End Sub
End Class
