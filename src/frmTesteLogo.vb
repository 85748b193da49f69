''' <summary>
''' On load, copies the image currently held in frmConfiguracoes' pctLogoImp box.
''' </summary>
Public Class frmTesteLogo
    Private Sub frmTesteLogo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        pctLogoImp.Image = frmConfiguracoes.pctLogoImp.Image
    End Sub
End Class
