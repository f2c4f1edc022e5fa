''' <summary>
''' Fills the about window's labels with the product name and assembly version when it loads, and
''' closes it on OK.
''' </summary>
Public Class frm_Info
    Private Sub frm_Info_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbl_Produkt.Text = My.Application.Info.ProductName
        lbl_Version.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click
        Close()
    End Sub
End Class
