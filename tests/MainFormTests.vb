''' <summary>
''' Drives the main window through its buttons, menu items and toolbar items and checks what each
''' shows. Each test runs inside WithMain, which disposes the default forms afterwards so no state
''' carries over between tests. Modal windows are answered through Dialog, which returns their
''' caption. Until pumps the message loop for results that arrive later, such as text coming back
''' through the port.
''' </summary>
Public Class MainFormTests
    <Fact>
    Public Sub Start_ReadsThePortsAndShowsTheDefaultsInTheToolbar()
        WithMain(
            Sub(main)
                Dim com As ComboBox = Forms.frm_Settings.cbo_COM
                ' The expected list is what GetPortNames returns here, in the same order.
                Assert.Equal({"COM1", "COM2"}, com.Items.Cast(Of String)().ToArray())
                ' The toolbar text joins port, baud rate, data bits, parity and stop bits with
                ' commas; the port comes from the combo box, and the rest are the defaults.
                Assert.Equal(com.Text & ",9600,8,None,1", main.ts_COM_Settings.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Settings_OkShowsTheChosenValuesInTheToolbar()
        WithMain(
            Sub(main)
                ' The answer changes three choices and presses OK inside the settings window's own
                ' loop; Dialog returns only after that window has closed.
                Dim caption As String = Dialog(AddressOf main.cmd_Settings.PerformClick,
                    Sub(f)
                        Dim settings As Global.RS232.frm_Settings = DirectCast(f, Global.RS232.frm_Settings)
                        settings.cbo_Baudrate.Text = "19200"
                        settings.cbo_Paritaet.Text = "Even"
                        settings.cbo_Stopbits.Text = "2"
                        settings.OK_Button.PerformClick()
                    End Sub)
                Assert.Equal("Schnittstellen-Konfiguration", caption)
                ' Data bits were not touched, so 8 stays between the new values.
                Assert.Equal(Forms.frm_Settings.cbo_COM.Text & ",19200,8,Even,2", main.ts_COM_Settings.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ClearInput_EmptiesTheReceivedText()
        WithMain(
            Sub(main)
                main.txt_Empfangen.Text = "Antwort"
                main.cmd_Löschen.PerformClick()
                Assert.Equal("", main.txt_Empfangen.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub MenuAndToolbar_ReachTheirButtonsJobs()
        WithMain(
            Sub(main)
                main.mnu_Open_Port.PerformClick()
                Assert.Equal(Color.Lime, main.PIC_COM.BackColor)
                ' Opening again through the toolbar reaches the open job's error box.
                Assert.Equal("Schnittstellenfehler", Dialog(AddressOf main.ts_Open_Port.PerformClick, Answer(DialogResult.OK)))
                ' Both send items must bring the sent text back; Until waits because the bytes
                ' return on a thread-pool thread, one per baud-rate interval.
                For Each send As ToolStripItem In {main.mnu_Testdaten_senden, main.ts_Senden}
                    ' Emptying first stops the previous item's result from passing the check.
                    main.txt_Empfangen.Text = ""
                    send.PerformClick()
                    Assert.True(Until(Function() main.txt_Empfangen.Text = main.txt_Senden.Text))
                Next
                For Each clear As ToolStripItem In {main.mnu_Löschen, main.ts_Löschen}
                    main.txt_Empfangen.Text = "Antwort"
                    clear.PerformClick()
                    Assert.Equal("", main.txt_Empfangen.Text)
                Next
                For Each item As ToolStripItem In {main.mnu_Settings, main.ts_Settings}
                    Assert.Equal("Schnittstellen-Konfiguration", Dialog(AddressOf item.PerformClick, Sub(f) f.Close()))
                Next
                For Each item As ToolStripItem In {main.mnu_Info, main.ts_Info}
                    Assert.Equal("Info", Dialog(AddressOf item.PerformClick, Sub(f) f.Close()))
                Next
                ' Answering No keeps the program running, so both end items fit in one test.
                For Each item As ToolStripItem In {main.mnu_End, main.ts_End}
                    Assert.Equal("Programm beenden?", Dialog(AddressOf item.PerformClick, Answer(DialogResult.No)))
                Next
                ' No keeps the port open, so the second close item still asks instead of failing.
                For Each item As ToolStripItem In {main.mnu_Close_Port, main.ts_Close_Port}
                    Assert.Equal("Verbindung trennen?", Dialog(AddressOf item.PerformClick, Answer(DialogResult.No)))
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub End_AnsweredNoLeavesTheProgramAsItWas()
        WithMain(
            Sub(main)
                Assert.Equal("Programm beenden?", Dialog(AddressOf main.cmd_End.PerformClick, Answer(DialogResult.No)))
                Assert.True(main.Visible)
                Assert.False(main.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub Info_ShowsNameAndVersionAndOkClosesIt()
        WithMain(
            Sub(main)
                ' The labels are read inside the answer, before OK closes the window.
                Dim shown As String = Nothing
                Dim caption As String = Dialog(AddressOf main.ts_Info.PerformClick,
                    Sub(f)
                        Dim info As Global.RS232.frm_Info = DirectCast(f, Global.RS232.frm_Info)
                        shown = info.lbl_Produkt.Text & "|" & info.lbl_Version.Text
                        info.OK_Button.PerformClick()
                    End Sub)
                Assert.Equal("Info", caption)
                Assert.Equal("RS-232 Schnittstellen Check|Version " & GetType(Global.RS232.frm_Info).Assembly.GetName().Version.ToString, shown)
                Assert.False(Forms.frm_Info.Visible)
                Assert.True(main.Visible)
            End Sub)
    End Sub
End Class
