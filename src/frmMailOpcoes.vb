' Collects e-mail sending options in a dialog and hands them to the shared stMail structure. Load
' sets the defaults, and two radio handlers keep the failure-count spinner and the banner frame
' enabled only when their option needs them. Confirming checks the choices, asks for confirmation,
' copies every choice into stMail, sets stMail.confirma to True and disposes the form. Cancelling
' only sets stMail.confirma to False.
Imports DevExpress.XtraEditors
Public Class frmMailOpcoes
    Private Sub frmMailOpcoes_Load(sender As Object, e As EventArgs) Handles Me.Load

        Me.LabelControl1.Text = stMail.textoquantidade
        Me.radioFalha.EditValue = 1
        Me.SpinEdit1.Value = 10

        ' The default radioFalha value is 1, which does not use the spinner, so it starts
        ' disabled, as radioFalha_SelectedIndexChanged would set it.
        Me.SpinEdit1.Enabled = False

        Me.radioCabecalho.EditValue = True
        Me.radioAssinatura.EditValue = True
        Me.radioAssinaturaImagem.EditValue = False
        Me.radioMiolo.EditValue = True
        Me.radioBanner.EditValue = False
        Me.lblBanner.Text = ""
        ' The banner is off by default, so its frame stays locked until radioBanner turns it on.
        Me.fraBanner.Enabled = False
        Me.radioPosicao.EditValue = "T"


    End Sub

    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click


        ' An e-mail with every section hidden would have nothing in it, so confirming is refused.
        If Me.radioCabecalho.EditValue = False And Me.radioMiolo.EditValue = False And Me.radioAssinatura.EditValue = False And Me.radioAssinaturaImagem.EditValue = False And Me.radioBanner.EditValue = False Then
            mensagem("Atenção!", "É necessário exibir alguma informação para o envio do e-mail.")
            Exit Sub
        End If

        If Me.radioBanner.EditValue = True Then
            ' The label holds the only copy of the chosen banner path.
            If Me.lblBanner.Text = "" Then
                mensagem("Atenção!", "Selecione a Imagem para ser inserida no e-mail.")
                Exit Sub
            End If
        End If


        If confirma("Envio", "Confirma envio ?", True) = False Then
            Exit Sub
        End If
        stMail.confirma = True
        ' Failure option 1 stores 0. Any other option stores the spinner value, for example 10
        ' with the default.
        stMail.contafalha = IIf(Me.radioFalha.EditValue = 1, 0, Me.SpinEdit1.Value)
        stMail.exibircabecalho = Me.radioCabecalho.EditValue
        stMail.exibirassinatura = Me.radioAssinatura.EditValue
        stMail.exibirimagemassinatura = Me.radioAssinaturaImagem.EditValue
        stMail.exibircarta = Me.radioMiolo.EditValue
        stMail.exibirbanner = Me.radioBanner.EditValue
        stMail.arquivobanner = Me.lblBanner.Text
        stMail.posicaobanner = Me.radioPosicao.EditValue

        Me.Dispose()


    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        stMail.confirma = False
        Me.Dispose()
    End Sub

    Private Sub radioFalha_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioFalha.SelectedIndexChanged
        If Me.radioFalha.EditValue = 1 Then
            Me.SpinEdit1.Enabled = False
        Else
            Me.SpinEdit1.Enabled = True
        End If
    End Sub

    Private Sub radioBanner_SelectedIndexChanged(sender As Object, e As EventArgs) Handles radioBanner.SelectedIndexChanged
        If Me.radioBanner.EditValue Then
            Me.fraBanner.Enabled = True
        Else
            Me.fraBanner.Enabled = False
            ' Clearing the path means a banner switched off leaves arquivobanner empty.
            Me.lblBanner.Text = ""
        End If
    End Sub

    Private Sub cmdBanner_Click(sender As Object, e As EventArgs) Handles cmdBanner.Click

        OpenFileDialog1.InitialDirectory = "c:\"

        OpenFileDialog1.Filter = "Imagens|*.BMP;*.JPG;*.GIF;*.PNG;*.JPEG;*.bmp;*.jpg;*.gif;*.png;*.jpeg"

        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()
        ' FileName was reset to empty just before the dialog opened, so it is still empty after a
        ' cancel and the current banner path is kept.
        If OpenFileDialog1.FileName.ToString = "" Then
            Exit Sub
        End If
        Me.lblBanner.Text = OpenFileDialog1.FileName

    End Sub
End Class
