Public Class frm_Settings
    ''' <summary>
    ''' Settings may only change while frm_Main's SerialPort1 is closed, so an open port locks all
    ''' four port combo boxes and a closed one unlocks them.
    ''' </summary>
    Private Sub frm_Settings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If (frm_Main.SerialPort1.IsOpen) Then
            cbo_COM.Enabled = False
            cbo_Baudrate.Enabled = False
            cbo_Paritaet.Enabled = False
            cbo_Stopbits.Enabled = False
        Else
            cbo_COM.Enabled = True
            cbo_Baudrate.Enabled = True
            cbo_Paritaet.Enabled = True
            cbo_Stopbits.Enabled = True
        End If
    End Sub


    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click
        ' frm_Main's port info display is refreshed before the dialog closes.
        Call frm_Main.ShowPortInfo()
        Close()
    End Sub

    ' Liste der COM-Ports einlesen
    Public Sub COM_Ports_einlesen()
        ' Names are appended without clearing the list, so each further call adds the ports again;
        ' with no ports, nothing is selected.
        With cbo_COM
            ' Liste der COM-Ports einlesen
            .Items.AddRange(IO.Ports.SerialPort.GetPortNames)
            ' Bei vorhandenen Ports den ersten markieren
            If .Items.Count > 0 Then .SelectedIndex = 0
        End With
    End Sub

End Class
