' Loads the company parameters and the list of envelope layouts, fills the address boxes from
' stEnvelope, and prints one envelope as a report preview. Choosing a layout in cmbEnvelope sets
' the logo and footer options and the footer text. Confirming writes the address into
' DsComunicacao.impEnvelope, then sizes and positions rptEnvelope from the chosen layout row. The
' "envelope" and "parametros" tables in dsImpEnvelope are shared by loading, selection and
' printing, so carrega_dataset must succeed first.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.Math
Imports DevExpress.XtraBars
Imports System.IO

Public Class frmEnvelopeSelecao
    ''' <summary>
    ''' Holds the "parametros" and "envelope" tables; the service call replaces the whole DataSet.
    ''' </summary>
    Public dsImpEnvelope As New DataSet
    Private Sub frmEnvelopeSelecao_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' When loading fails the form is disposed before any field is filled.
        If carrega_dataset() = False Then
            Me.Dispose()
            Exit Sub
        End If

        t1.Text = stEnvelope.t1
        t2.Text = stEnvelope.t2
        t3.Text = stEnvelope.t3
        t4.Text = stEnvelope.t4
        t5.Text = stEnvelope.t5
        optCarne.EditValue = "N"
        optCentralizar.EditValue = "N"

    End Sub
    ''' <summary>
    ''' Builds two select requests and runs them through webservicelocal when wc_tipoacesso is "D",
    ''' otherwise through the web client; returns False when no tables come back or any exception
    ''' occurs.
    ''' </summary>
    Function carrega_dataset() As Boolean
        Dim objweb As webSyteLio.ServiceSoapClient

        Dim dsapoio As New dsApoio.TabelasSelectDataTable
        Rotinas.inserir_pedido_select(dsapoio, "parametros", "parametros", "nome,tipologradouro,logradouro,numero,complemento,bairro,cidade,estado,cep,fones,email,website,logo_imp", "", 0, "", 0, "chave")
        ' Sorting by "padrao desc" puts the row with the highest padrao first, and that row is
        ' preselected below.
        Rotinas.inserir_pedido_select(dsapoio, "envelope", "envelope", "*", "", 0, "", 0, "padrao desc")

        dsImpEnvelope.Tables.Clear()

        Try
            exibir_aguardando()
            If wc_tipoacesso = "D" Then
                dsImpEnvelope = webservicelocal.carrega_lista_tabelas(wc_wregcliente, dsapoio)
            Else
                objweb = New webSyteLio.ServiceSoapClient
                objweb = criar_obj_web(0)
                dsImpEnvelope = objweb.carrega_lista_tabelas(wc_wregcliente, dsapoio)
            End If
            fechar_aguardando()

            If dsImpEnvelope.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            Me.EnvelopeBindingSource.DataSource = dsImpEnvelope.Tables("envelope")
            ' Changing EditValue raises cmbEnvelope_EditValueChanged, which sets the logo and
            ' footer options; an empty envelope table throws here and is caught as a load failure.
            Me.cmbEnvelope.EditValue = dsImpEnvelope.Tables("envelope").Rows(0).Item("codigo")
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function


    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click
        imprimir_envelope()
        Me.Dispose()
    End Sub
    Function imprimir_envelope() As Boolean
        Dim frm As New rptEnvelope
        frm.DataSource = DsComunicacao

        Dim r As DataRow

        ' The report is bound to DsComunicacao and reads the address and footer fields from row 0
        ' of impEnvelope.
        DsComunicacao.impEnvelope.Rows.Add()
        r = DsComunicacao.impEnvelope.Rows(0)
        r("nome") = Trim(t1.Text)
        r("endereco") = Trim(t2.Text)
        r("bairro") = Trim(t3.Text)
        r("cidade") = Trim(t4.Text)
        r("cep") = Trim(t5.Text)
        r("rodape1") = Trim(r1.Text)
        r("rodape2") = Trim(r2.Text)

        r = Nothing

        Dim subir As Integer
        Dim altura As Integer
        Dim largura As Integer
        Dim envelope_landscape As Boolean
        Dim imprimir_logo As Boolean
        Dim imprimir_rodape As Boolean
        imprimir_logo = IIf(optLogo.EditValue = "S", True, False)
        imprimir_rodape = IIf(optRodape.EditValue = "S", True, False)

        ' ItemIndex addresses the rows directly because the combo is bound to this same table in
        ' the same order.
        r = dsImpEnvelope.Tables("envelope").Rows(cmbEnvelope.ItemIndex)

        ' Width comes from the row's "largura" and height from "altura", both times 10. A stored
        ' 22 becomes 220.
        largura = (r("largura") * 10)
        altura = (r("altura") * 10)
        ' Scaled by 100 and subtracted from the top offset, so a stored 0.5 lifts the address
        ' block by 50.
        subir = (r("subir") * 100)

        ' An orientacao of 0 selects landscape; any other value selects portrait.
        envelope_landscape = IIf(r("orientacao") = 0, True, False)


        r = Nothing
        With frm
            Dim bin As Byte()
            Dim stream As MemoryStream
            If imprimir_logo Then
                ' Any failure reading or decoding the logo bytes is ignored, and the picture box
                ' stays empty.
                Try
                    bin = dsImpEnvelope.Tables("parametros").Rows(0).Item("logo_imp")
                    stream = New MemoryStream(bin)
                    frm.pctLogo.Image = Image.FromStream(stream)
                Catch ex As Exception

                End Try
            End If

            .pctLogo.Visible = imprimir_logo
            .tabRodape.Visible = imprimir_rodape

            Select Case optCarne.EditValue
                Case "S"
                    .pctCarne.Visible = True
                Case "N"
                    .pctCarne.Visible = False
            End Select
            .Landscape = envelope_landscape
            .PageWidth = largura
            .PageHeight = altura
            .PaperKind = DevExpress.Drawing.Printing.DXPaperKind.Custom
            .PageSize = New Size(largura, altura)
            .PrintingSystem.ShowMarginsWarning = False

            Dim tt As Integer
            Dim tl As Integer

            ' Example: altura 2200, top and bottom bands 100 each, address height 300:
            ' (2200-100-100-300-200)/2-50 = 700. With largura 1100 and address width 500, tl =
            ' (1100-500-200)/2 = 200.
            tt = ((altura - .pagTopo.Height - .pagRodape.Height - .tabEndereco.Height - 200) / 2) - 50
            tl = ((largura - .tabEndereco.Width - 200) / 2)
            ' Centering widens the address table to the page width less 200, starts it at x 0 and
            ' puts the carne image 650 in from the right edge.
            If optCentralizar.EditValue = "S" Then
                .tabEndereco.Width = (largura - 200)
                .tabEndereco.Location = New Drawing.Point(0, tt - subir)
                .tabEndereco.TextAlignment = TextAlignment.MiddleCenter

                .pctCarne.Location = New Drawing.Point(largura - 650, tt + .tabEndereco.Height + 20)
            Else
                .tabEndereco.Location = New Drawing.Point(tl, tt - subir)

                ' Without centering, the carne image sits just below the address block and ends
                ' 100 short of its right edge.
                .pctCarne.Location = New Drawing.Point(tl + .tabEndereco.Width - 100, tt + .tabEndereco.Height)
            End If

            .tabRodape.Width = (largura - 200)
            .tabRodape.Location = New Drawing.Point(0, 0)

            ' The detail band takes all page height left between the top and bottom bands.
            frm.Detail.HeightF = altura - .pagTopo.Height - .pagRodape.Height
        End With


        frm.ShowPreview()
        Return True
    End Function

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        Me.Dispose()
    End Sub

    Private Sub cmbEnvelope_EditValueChanged(sender As Object, e As EventArgs) Handles cmbEnvelope.EditValueChanged
        Dim r As DataRow
        r = dsImpEnvelope.Tables("envelope").Rows(cmbEnvelope.ItemIndex)
        optLogo.EditValue = r("imprimelogo")
        optRodape.EditValue = r("imprimerodape")

        ' "S" builds the footer from the company name and full address in the parameters;
        ' otherwise it uses the layout's own corretora and endereco.
        If r("usacorretora") = "S" Then
            Dim rp As DataRow
            rp = dsImpEnvelope.Tables("parametros").Rows(0)
            r1.Text = rp("nome")
            r2.Text = monta_linha_endereco_completo(rp("tipologradouro"), rp("logradouro"), rp("numero"), rp("complemento"), rp("bairro"), rp("cidade"), rp("estado"), rp("cep"))
            rp = Nothing
        Else
            r1.Text = r("corretora")
            r2.Text = r("endereco")
        End If

        r = Nothing

    End Sub
    ''' <summary>
    ''' The footer frame is enabled for any value other than "N".
    ''' </summary>
    Private Sub optRodape_SelectedIndexChanged(sender As Object, e As EventArgs) Handles optRodape.SelectedIndexChanged
        If optRodape.EditValue = "N" Then
            fraRodape.Enabled = False
        Else
            fraRodape.Enabled = True
        End If
    End Sub


End Class
