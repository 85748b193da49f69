' Loads envelope layouts and company parameters from a server, lets the user choose an envelope
' and its options, then builds and previews an envelope report for the ticked rows of the print
' panel. Load fills dsImpEnvelope through carrega_dataset. Choosing an envelope in cmbEnvelope
' copies its logo and footer settings and its footer text into the controls. Confirming runs
' imprimir_envelope, which reads those controls and the selected envelope row to size and place
' the report, then copies the exclude checkbox to stEnvelope.confirma and closes the form.
Imports System.Windows.Forms

Public Class frmEnvelopeVarios

    Public dsImpEnvelope As New DataSet

    Private Sub frmEnvelopeVarios_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' If loading fails, the form disposes itself before any default is set, so it closes
        ' instead of showing.
        If Not carrega_dataset() Then Me.Dispose() : Exit Sub

        ' These defaults are set after carrega_dataset has already filled optLogo, optRodape and
        ' the footer text through the combo's change event.
        optCarne.EditValue = "N"
        optCentralizar.EditValue = "N"
        chkExcluir.Checked = True

    End Sub
    Function carrega_dataset() As Boolean

        Dim ta As New dsApoio.TabelasSelectDataTable

        ' Two selects are queued in ta: the parameters row with the company address and logo
        ' bytes, and all envelope rows ordered by padrao descending, so index 0 has the highest
        ' padrao.
        Call inserir_pedido_select(ta, "parametros", "parametros", "nome,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,cep,fones,email,website,logo_imp", "", 0, "", 0, "chave")
        Call inserir_pedido_select(ta, "envelope", "envelope", "*", "", 0, "", 0, "padrao desc")

        dsImpEnvelope.Tables.Clear()

        Try

            Call exibir_aguardando()
            ' Access type "D" goes through webservicelocal; any other value gets a SOAP client
            ' from criar_obj_web(0). Both take the same request table.
            If wc_tipoacesso = "D" Then
                dsImpEnvelope = webservicelocal.carrega_lista_tabelas(wc_wregcliente, ta)
            Else
                Dim wslocal As New webSyteLio.ServiceSoapClient
                wslocal = CType(criar_obj_web(0), webSyteLio.ServiceSoapClient)
                dsImpEnvelope = wslocal.carrega_lista_tabelas(wc_wregcliente, ta)
            End If
            Call fechar_aguardando()

            ' An empty result set is treated as a load failure.
            If dsImpEnvelope.Tables.Count = 0 Then
                Call erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            EnvelopeBindingSource.DataSource = dsImpEnvelope.Tables("envelope")
            ' Selecting the first row's codigo triggers cmbEnvelope_EditValueChanged. With no
            ' envelope rows, Rows(0) throws and the Catch returns False.
            cmbEnvelope.EditValue = dsImpEnvelope.Tables("envelope").Rows(0)("codigo")

            Return True

        Catch ex As Exception
            Call erro_comum(ex.Message)
            Return False

        End Try

    End Function
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        Call imprimir_envelope()

        stEnvelope.confirma = chkExcluir.Checked
        Me.Dispose()

    End Sub
    Function imprimir_envelope() As Boolean

        Dim rpt As New rptEnvelope

        rpt.DataSource = DsComunicacao

        ' checar painel 
        Dim linha As DataRow

        ' Only panel rows with ok True are copied. Each copy is appended, so Rows.Count - 1
        ' addresses it, and city and state become "cidade - estado".
        For x = 0 To frmPainelImpressao.tbPainel.Rows.Count - 1
            linha = frmPainelImpressao.tbPainel.Rows(x)
            If linha.Item("ok") = True Then
                DsComunicacao.impEnvelope.Rows.Add()

                DsComunicacao.impEnvelope.Rows(DsComunicacao.impEnvelope.Rows.Count - 1).Item("nome") = Trim(linha.Item("nome"))
                DsComunicacao.impEnvelope.Rows(DsComunicacao.impEnvelope.Rows.Count - 1).Item("endereco") = Trim(linha.Item("endereco"))
                DsComunicacao.impEnvelope.Rows(DsComunicacao.impEnvelope.Rows.Count - 1).Item("bairro") = Trim(linha.Item("bairro"))
                DsComunicacao.impEnvelope.Rows(DsComunicacao.impEnvelope.Rows.Count - 1).Item("cidade") = Trim(linha.Item("cidade")) & " - " & Trim(linha.Item("estado"))
                DsComunicacao.impEnvelope.Rows(DsComunicacao.impEnvelope.Rows.Count - 1).Item("cep") = Trim(linha.Item("cep"))
                DsComunicacao.impEnvelope.Rows(DsComunicacao.impEnvelope.Rows.Count - 1).Item("rodape1") = Trim(r1.Text)
                DsComunicacao.impEnvelope.Rows(DsComunicacao.impEnvelope.Rows.Count - 1).Item("rodape2") = Trim(r2.Text)

            End If
            linha = Nothing

        Next


        ' determinar configurações 

        Dim iMostraLogo As Boolean = IIf(optLogo.EditValue = "S", True, False)
        Dim iMostraRodape As Boolean = IIf(optRodape.EditValue = "S", True, False)

        ' ItemIndex indexes the table directly, so the combo's item order must match the table's
        ' row order.
        Dim envelope As DataRow = dsImpEnvelope.Tables("envelope").Rows(cmbEnvelope.ItemIndex)

        ' Stored sizes are scaled into report units. For example, largura 229 and altura 114 give
        ' a 2290 by 1140 page, and subir 1 lifts the address box by 100.
        Dim iLarguraBox As Integer = envelope("largura") * 10
        Dim iAlturaBox As Integer = envelope("altura") * 10
        Dim iSubirBox As Integer = envelope("subir") * 100
        ' Orientacao 0 means landscape, and any other value means portrait.
        Dim lRelDeitado As Boolean = IIf(envelope("orientacao") = 0, True, False)

        envelope = Nothing

        With rpt
            ' logo

            If iMostraLogo Then
                ' Any failure while reading or decoding the logo bytes is ignored, and the picture
                ' keeps its designed image.
                Try
                    Dim data As Byte() = dsImpEnvelope.Tables("parametros").Rows(0)("logo_imp")
                    Dim strm As New IO.MemoryStream(data)
                    .pctLogo.Image = Image.FromStream(strm)
                Catch ex As Exception
                End Try

            End If

            If iMostraLogo = False Then
                .pctLogo.Image = Nothing
            End If

            ' rodape
            .tabRodape.Visible = iMostraRodape

            ' carne
            Select Case optCarne.EditValue
                Case "S"
                    .pctCarne.Visible = True
                Case "N"
                    .pctCarne.Visible = False
            End Select

            .Landscape = lRelDeitado

            ' box endereco

            Dim iPosY As Integer
            Dim iPosX As Integer

            .PageWidth = iLarguraBox
            .PageHeight = iAlturaBox


            .PaperKind = DevExpress.Drawing.Printing.DXPaperKind.Custom
            .PageSize = New Size(iLarguraBox, iAlturaBox)
            .PrintingSystem.ShowMarginsWarning = False


            ' Centres the address table vertically in the space between the top and bottom bands,
            ' minus 200, then raises it by 50. For example, height 1140, bands of 100 each and a
            ' table of 300 give (1140-100-100-300-200)/2-50 = 170.
            iPosY = ((iAlturaBox - .pagTopo.Height - .pagRodape.Height - .tabEndereco.Height - 200) / 2) - 50
            ' For example, width 2290 and a table 1000 wide give (2290-1000-200)/2 = 545.
            iPosX = ((iLarguraBox - .tabEndereco.Width - 200) / 2)

            ' When centring, the table spans the page width minus 200 from x 0, and the carne
            ' image sits 650 from the right edge, 20 below the table. Otherwise the carne image
            ' ends 100 short of the table's right edge, directly below it.
            If optCentralizar.EditValue = "S" Then
                .tabEndereco.Width = iLarguraBox - 200
                .tabEndereco.Location = New Point(0, iPosY - iSubirBox)
                .tabEndereco.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
                .pctCarne.Location = New Point(iLarguraBox - 650, iPosY + .tabEndereco.Height + 20)
            Else
                .tabEndereco.Location = New Point(iPosX, iPosY - iSubirBox)
                .pctCarne.Location = New Point(iPosX + .tabEndereco.Width - 100, (iPosY + .tabEndereco.Height))
            End If


            ' rodape
            .tabRodape.Width = iLarguraBox - 200
            .tabRodape.Location = New Point(0, 0)
            ' The detail band takes all the page height not used by the top and bottom bands.
            rpt.Detail.HeightF = iAlturaBox - .pagTopo.Height - .pagRodape.Height

        End With

        rpt.ShowPreview()

        Return True

    End Function
    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmbEnvelope_EditValueChanged(sender As Object, e As EventArgs) Handles cmbEnvelope.EditValueChanged
        ' Copies the envelope's logo and footer flags. If usacorretora is "S", the footer text
        ' comes from the parameters row, with the name and an address built by
        ' monta_linha_endereco_completo. Otherwise it comes from the envelope's own corretora and
        ' endereco fields.
        Dim linha = dsImpEnvelope.Tables("envelope").Rows(cmbEnvelope.ItemIndex)

        optLogo.EditValue = linha.Item("imprimelogo")
        optRodape.EditValue = linha.Item("imprimerodape")

        If linha.Item("usacorretora") = "S" Then
            Dim linhaparam = dsImpEnvelope.Tables("parametros").Rows(0)
            r1.Text = linhaparam.Item("nome")
            r2.Text = monta_linha_endereco_completo(linhaparam.Item("tipologradouro"), linhaparam.Item("logradouro"), linhaparam.Item("numero"), linhaparam.Item("complemento"), linhaparam.Item("bairro"), linhaparam.Item("cidade"), linhaparam.Item("estado"), linhaparam.Item("cep"))
            linhaparam = Nothing
        Else
            r1.Text = linha.Item("corretora")
            r2.Text = linha.Item("endereco")
        End If
        linha = Nothing

    End Sub

    Private Sub optRodape_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optRodape.SelectedIndexChanged
        ' Only "N" disables the footer frame, and the footer text is still copied into each
        ' envelope row.
        If optRodape.EditValue = "N" Then
            fraRodape.Enabled = False
        Else
            fraRodape.Enabled = True
        End If

    End Sub
End Class
