' Previews and confirms an application skin: the skin active on load is remembered so the cancel
' button can restore it, while the save button stores the current skin unless it is Seven.
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraBars

Public Class frmCores
    Dim wc_tema_atual As String

    Private Sub frmCores_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Captured before any button can change the skin, so the cancel button has something to
        ' return to.
        wc_tema_atual = DevExpress.LookAndFeel.UserLookAndFeel.Default.ActiveSkinName
        Me.Size = New Point(600, 180)
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        DevExpress.Skins.SkinManager.EnableFormSkins()
        UserLookAndFeel.Default.SetSkinStyle("WXI")
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        VariaveisPublicas.stLocal.skin = UserLookAndFeel.Default.ActiveSkinName

        If VariaveisPublicas.stLocal.skin = "Seven" Then
            Call mensagem("Atenção!", "Este Tema não é compatível com o sistema. Por favor escolher outro Tema.")
        Else
            Call gravar_config()
            ' The form closes only after the configuration is saved; choosing Seven leaves it
            ' open.
            Me.Dispose()
        End If

    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        DevExpress.Skins.SkinManager.EnableFormSkins()
        UserLookAndFeel.Default.SetSkinStyle(wc_tema_atual)
        Me.Dispose()
    End Sub
End Class
