' Builds and previews an insurance receipt for the proposal selected on frmPastas. On load it
' fetches receipt templates and client data into dsRecibo, either from a local object or from the
' web service. It then fills the checklist table DsImp.recibo with one row per printable field:
' its name, its value and whether it is included. It also presets the title and notes from the
' first template. On confirm, only the checked values are copied into a one-row dsRenovacoes
' table, and rptReciboApolice is configured and previewed. Load and confirm both re-read the row
' selected on frmPastas, so that selection is shared state.
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI

Public Class frmImprimeRecibo

    ''' <summary>
    ''' Holds the server tables recibos, clientes, endereco and fones; it is replaced wholesale by
    ''' carrega_dataset and read by load, carrega_grid and confirm.
    ''' </summary>
    Dim dsRecibo As New DataSet
    ''' <summary>
    ''' True only while Load runs, so the lookup's change handler skips the edit made by Load.
    ''' </summary>
    Dim wl_primeira As Boolean

    ''' <summary>
    ''' Client document-type description; it serves as the checklist field name, the lookup key on
    ''' confirm and a report cell caption.
    ''' </summary>
    Dim wc_tipodoc As String = ""

    Private Sub frmImprimeRecibo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        wl_primeira = True

        ' carrega_dataset has already shown the error; the form just closes.
        If Not carrega_dataset() Then
            Me.Dispose()
        Else

            If dsRecibo.Tables("recibos").Rows.Count = 0 Then

                mensagem("Atenção!", "Não existem recibos cadastrados para esta operação. Cadastre um recibo antes de utilizar esta opção.")

                Me.Dispose()

            Else

                ' Must be set before carrega_grid, which uses it as a field name; assumes clientes
                ' has at least one row.
                wc_tipodoc = dsRecibo.Tables("clientes").Rows(0)("descricao_tipodoc")

                carrega_grid()

                ' The change handler exits while wl_primeira is True, so the next two lines fill
                ' the title and notes themselves.
                LookUpEdit1.EditValue = dsRecibo.Tables("recibos").Rows(0)("chaverecibo")
                txtTitulo.Text = dsRecibo.Tables("recibos").Rows(0)("titulorecibo")
                txtObs.Text = dsRecibo.Tables("recibos").Rows(0)("obsrecibo")

            End If

        End If

        ' Reset also runs after Dispose on the failure paths.
        wl_primeira = False

    End Sub

    ''' <summary>
    ''' Returns True once recibos is bound; it returns False when no tables come back or any
    ''' exception occurs. There is no declared return type, so the Boolean is returned as Object.
    ''' </summary>
    Function carrega_dataset()

        dsRecibo.Tables.Clear()

        Try

            exibir_aguardando()

            ' Access type "D" calls the local object directly; any other value goes through the
            ' web service client.
            If wc_tipoacesso = "D" Then
                dsRecibo = webservicelocal.frmImprimeRecibo_CarregaTabelas(wc_wregcliente, stProposta.codcli, False)
            Else
                Dim ws As SyteLio.webSyteLio.ServiceSoapClient = New SyteLio.webSyteLio.ServiceSoapClient
                ' The client created above is replaced by the one criar_obj_web returns.
                ws = criar_obj_web(0)
                dsRecibo = ws.frmImprimeRecibo_CarregaTabelas(wc_wregcliente, stProposta.codcli, False)
            End If

            ' The wait indicator is closed on both the success and exception paths.
            fechar_aguardando()

            If dsRecibo.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            RecibosBindingSource.DataSource = dsRecibo.Tables("recibos")


            Return True

        Catch ex As Exception
            fechar_aguardando()
            erro_comum(ex.Message)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Rebuilds the checklist from scratch in a fixed order: proposal, policy, producer, city,
    ''' date, CPF and document or CNPJ, client, address, phones. Producer and empty address or phone
    ''' rows start unchecked; the others start checked.
    ''' </summary>
    Function carrega_grid() As Boolean

        Dim wc_fones As String = ""

        DsImp.recibo.Rows.Clear()

        ' Tab 0 reads tbArquivoDeSeguros at GridView2's row; any other tab reads
        ' tbHistoricoPropostas at GridView3's row. cmdConfirma_Click repeats the same choice.
        If frmPastas.XtraTabControl1.SelectedTabPageIndex = 0 Then

            Dim wrowprd As DataRow

            wrowprd = frmPastas.tbArquivoDeSeguros.Rows(wn_linhadev(frmPastas.GridView2))

            cria_linha_dsImpRecibo(True, "PROPOSTA", wrowprd("nproposta"))
            cria_linha_dsImpRecibo(True, "APÓLICE", wrowprd("napolice"))

            cria_linha_dsImpRecibo(False, "PRODUTOR", wrowprd("nome_produtor"))

            wrowprd = Nothing

        Else

            Dim wrowprd As DataRow

            wrowprd = frmPastas.tbHistoricoPropostas.Rows(wn_linhadev(frmPastas.GridView3))

            cria_linha_dsImpRecibo(True, "PROPOSTA", wrowprd("nproposta"))
            cria_linha_dsImpRecibo(True, "APÓLICE", wrowprd("napolice"))

            cria_linha_dsImpRecibo(False, "PRODUTOR", wrowprd("nome_produtor"))

            wrowprd = Nothing

        End If

        cria_linha_dsImpRecibo(True, "CIDADE", Trim(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)("cidade")))
        cria_linha_dsImpRecibo(True, "DATA", format_data(Today))

        Dim wrowcliente As DataRow = dsRecibo.Tables("clientes").Rows(0)

        ' codpessoa 1 adds CPF plus the document row; any other value adds only CNPJ.
        If wrowcliente("codpessoa") = 1 Then
            cria_linha_dsImpRecibo(True, "CPF", wrowcliente("cpf"))
            cria_linha_dsImpRecibo(True, wc_tipodoc, wrowcliente("rg_numero"))
        Else
            cria_linha_dsImpRecibo(True, "CNPJ", wrowcliente("cnpj"))
        End If

        cria_linha_dsImpRecibo(True, "CLIENTE", wrowcliente("nome"))

        wrowcliente = Nothing

        ' Address parts are joined with single spaces. With no address row, an empty unchecked row
        ' is still added so later lookups find the field.
        If dsRecibo.Tables("endereco").Rows.Count <> 0 Then
            Dim wrowendereco As DataRow = dsRecibo.Tables("endereco").Rows(0)
            cria_linha_dsImpRecibo(True, "ENDEREÇO", wrowendereco("endereco") & " " & wrowendereco("bairro") & " " & wrowendereco("cidade") & " " &
                                                      wrowendereco("estado") & " " & wrowendereco("cep"))
            wrowendereco = Nothing
        Else
            cria_linha_dsImpRecibo(False, "ENDEREÇO", "")
        End If

        If dsRecibo.Tables("fones").Rows.Count <> 0 Then

            Dim i As Integer

            For i = 0 To dsRecibo.Tables("fones").Rows.Count - 1

                Dim wrowfone As DataRow = dsRecibo.Tables("fones").Rows(i)
                ' For rows (Casa, 1111) and (Celular, 2222) the text becomes "Casa: 1111 Celular:
                ' 2222 ", and the Trim below drops the trailing space.
                wc_fones = wc_fones & Trim(wrowfone("descricao")) & ": " & Trim(wrowfone("fone")) & " "

                wrowfone = Nothing

            Next

            wc_fones = Trim(wc_fones)

            cria_linha_dsImpRecibo(True, "TELEFONES", wc_fones)

        Else
            cria_linha_dsImpRecibo(False, "TELEFONES", "")
        End If


        Return True

    End Function

    ''' <summary>
    ''' Appends a row to DsImp.recibo and always returns True.
    ''' </summary>
    Function cria_linha_dsImpRecibo(wl_marca As Boolean, wc_campo As String, wc_descricao As String) As Boolean

        DsImp.recibo.Rows.Add()
        Dim wnrow As Integer = DsImp.recibo.Rows.Count - 1
        Dim wrowimp As DataRow = DsImp.recibo.Rows(wnrow)

        wrowimp("ok") = wl_marca
        wrowimp("campo") = wc_campo
        wrowimp("descricao") = wc_descricao

        wrowimp = Nothing

        Return True

    End Function

    ''' <summary>
    ''' Linear scan; the first row whose campo matches wins. It returns "" when no row matches.
    ''' </summary>
    Function retorna_conteudo_campo(wc_campo As String) As String

        retorna_conteudo_campo = ""

        Dim i As Integer

        For i = 0 To DsImp.recibo.Rows.Count - 1
            Dim wrowfones1 As DataRow = DsImp.recibo.Rows(i)

            If wc_campo = wrowfones1("campo") Then
                retorna_conteudo_campo = wrowfones1("descricao")
                Exit For
            End If

            wrowfones1 = Nothing

        Next


    End Function

    ''' <summary>
    ''' Same scan as retorna_conteudo_campo but returns the ok flag, or False when the field is
    ''' absent.
    ''' </summary>
    Function retorna_check_campo(wc_campo As String) As Boolean

        retorna_check_campo = False

        Dim i As Integer

        For i = 0 To DsImp.recibo.Rows.Count - 1
            Dim wrowfones1 As DataRow = DsImp.recibo.Rows(i)

            If wc_campo = wrowfones1("campo") Then
                retorna_check_campo = wrowfones1("ok")
                Exit For
            End If

            wrowfones1 = Nothing

        Next


    End Function

    Private Sub LookUpEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles LookUpEdit1.EditValueChanged

        If wl_primeira Then
            Exit Sub
        End If

        ' ItemIndex is used as a row index into recibos, so the lookup's item order must match
        ' that table's row order.
        If LookUpEdit1.ItemIndex < 0 Then Exit Sub

        txtTitulo.Text = dsRecibo.Tables("recibos").Rows(LookUpEdit1.ItemIndex)("titulorecibo")
        txtObs.Text = dsRecibo.Tables("recibos").Rows(LookUpEdit1.ItemIndex)("obsrecibo")


    End Sub

    ''' <summary>
    ''' Fills one reciboapolice row from the checklist and the selected proposal row, then sets
    ''' report labels and cell visibility before previewing.
    ''' </summary>
    Private Sub cmdConfirma_Click(sender As Object, e As EventArgs) Handles cmdConfirma.Click

        Dim dsReciboApolice As New dsRenovacoes

        dsReciboApolice.reciboapolice.Rows.Add()
        dsReciboApolice.reciboapolice.Rows(0)("nome") = dsRecibo.Tables("clientes").Rows(0)("nome")
        If dsRecibo.Tables("clientes").Rows(0)("codpessoa") = 1 Then
            ' CPF or CNPJ is copied whether checked or not; its visibility is decided further down
            ' by disposing the cells.
            dsReciboApolice.reciboapolice.Rows(0)("cpf") = retorna_conteudo_campo("CPF")
            If retorna_check_campo(wc_tipodoc) Then
                dsReciboApolice.reciboapolice.Rows(0)("rg") = retorna_conteudo_campo(wc_tipodoc)
            End If
        Else
            dsReciboApolice.reciboapolice.Rows(0)("cpf") = retorna_conteudo_campo("CNPJ")
        End If

        If frmPastas.XtraTabControl1.SelectedTabPageIndex = 0 Then

            Dim wrowprd As DataRow

            wrowprd = frmPastas.tbArquivoDeSeguros.Rows(wn_linhadev(frmPastas.GridView2))

            ' renovar False gives "A PARTIR DE: start"; True gives "start a end".
            If Not wrowprd("renovar") Then
                dsReciboApolice.reciboapolice.Rows(0)("vigencia") = "A PARTIR DE: " & format_data(wrowprd("DTINICIOVIG"))
            Else
                dsReciboApolice.reciboapolice.Rows(0)("vigencia") = format_data(wrowprd("DTINICIOVIG")) & " a " & format_data(wrowprd("DTFINALVIG"))
            End If

            dsReciboApolice.reciboapolice.Rows(0)("descricao") = wrowprd("descricaoseguro")
            dsReciboApolice.reciboapolice.Rows(0)("seguradora") = wrowprd("descricao_seguradora")
            dsReciboApolice.reciboapolice.Rows(0)("ramo") = wrowprd("descricao_ramo")

            wrowprd = Nothing

        Else


            Dim wrowprd As DataRow

            wrowprd = frmPastas.tbHistoricoPropostas.Rows(wn_linhadev(frmPastas.GridView3))

            If Not wrowprd("renovar") Then
                dsReciboApolice.reciboapolice.Rows(0)("vigencia") = "A PARTIR DE: " & format_data(wrowprd("DTINICIOVIG"))
            Else
                dsReciboApolice.reciboapolice.Rows(0)("vigencia") = format_data(wrowprd("DTINICIOVIG")) & " a " & format_data(wrowprd("DTFINALVIG"))
            End If

            dsReciboApolice.reciboapolice.Rows(0)("descricao") = wrowprd("descricaoseguro")
            dsReciboApolice.reciboapolice.Rows(0)("seguradora") = wrowprd("descricao_seguradora")
            dsReciboApolice.reciboapolice.Rows(0)("ramo") = wrowprd("descricao_ramo")

            wrowprd = Nothing

        End If

        ' Unchecked proposal and policy become "", while unchecked city, date and signer are left
        ' unset.
        If retorna_check_campo("APÓLICE") Then
            dsReciboApolice.reciboapolice.Rows(0)("apolice") = retorna_conteudo_campo("APÓLICE")
        Else
            dsReciboApolice.reciboapolice.Rows(0)("apolice") = ""
        End If

        If retorna_check_campo("PROPOSTA") Then
            dsReciboApolice.reciboapolice.Rows(0)("proposta") = retorna_conteudo_campo("PROPOSTA")
        Else
            dsReciboApolice.reciboapolice.Rows(0)("proposta") = ""
        End If

        If retorna_check_campo("CIDADE") Then
            dsReciboApolice.reciboapolice.Rows(0)("cidade") = retorna_conteudo_campo("CIDADE")
        End If

        If retorna_check_campo("DATA") Then
            dsReciboApolice.reciboapolice.Rows(0)("data") = retorna_conteudo_campo("DATA")
        End If

        If retorna_check_campo("CLIENTE") Then
            dsReciboApolice.reciboapolice.Rows(0)("nomeassina") = retorna_conteudo_campo("CLIENTE")
        End If

        Dim rptReciboApolice As New rptReciboApolice

        Try
            ' Any failure reading or decoding logo_imp is swallowed, and the report prints without
            ' a logo.
            Dim bytes As Byte() = CType(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)("logo_imp"), [Byte]())
            Dim stream As IO.MemoryStream = New IO.MemoryStream(bytes)
            rptReciboApolice.pctLogo.Image = Image.FromStream(stream)
        Catch ex As Exception

        End Try

        rptReciboApolice.DataSource = dsReciboApolice

        rptReciboApolice.lblDataHora.Text = format_data(Today) & " - " & hora_atual() & " - Página:"


        ' With broker "X" and a checked, non-blank producer "Y", the label reads "X - Y";
        ' otherwise it shows just "X".
        If retorna_check_campo("PRODUTOR") And Trim(retorna_conteudo_campo("PRODUTOR")) <> "" Then
            rptReciboApolice.lblCorretora.Text = Trim(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)("nome")) & " - " & Trim(retorna_conteudo_campo("PRODUTOR"))
        Else
            rptReciboApolice.lblCorretora.Text = Trim(frmInicial.dsInicial.Tables("parametros_corretora").Rows(0)("nome"))
        End If

        If dsRecibo.Tables("clientes").Rows(0)("codpessoa") = 1 Then
            rptReciboApolice.XrTableCell4.Text = "CPF"
            rptReciboApolice.XrTableCell22.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
            rptReciboApolice.XrTableCell24.Text = wc_tipodoc
            If retorna_check_campo("CPF") = False Then
                ' Disposing both cells removes the CPF caption and value from the report when that
                ' field is unchecked.
                rptReciboApolice.XrTableCell3.Dispose()
                rptReciboApolice.XrTableCell4.Dispose()
            End If
        Else
            rptReciboApolice.XrTableCell4.Text = "CNPJ"
            ' For companies the second document cell has no bottom border and an empty caption.
            rptReciboApolice.XrTableCell22.Borders = DevExpress.XtraPrinting.BorderSide.None
            rptReciboApolice.XrTableCell24.Text = ""
            If retorna_check_campo("CNPJ") = False Then
                rptReciboApolice.XrTableCell3.Dispose()
                rptReciboApolice.XrTableCell4.Dispose()
            End If
        End If

        rptReciboApolice.lblTitulo.Text = txtTitulo.Text

        rptReciboApolice.XrTableCell35.Text = txtObs.Text

        ' Address and phones are joined by a line break when both are checked, either one appears
        ' alone otherwise, and the cell is empty when neither is checked.
        Dim wc_endfones As String = ""
        If retorna_check_campo("ENDEREÇO") Then
            wc_endfones = retorna_conteudo_campo("ENDEREÇO")
        End If

        If retorna_check_campo("TELEFONES") Then
            If wc_endfones = "" Then
                wc_endfones = retorna_conteudo_campo("TELEFONES")
            Else
                wc_endfones = wc_endfones & vbCrLf & retorna_conteudo_campo("TELEFONES")
            End If
        End If

        rptReciboApolice.XrTableCell16.Text = Trim(wc_endfones)

        rptReciboApolice.ShowPreview()

    End Sub

    Private Sub cmdCancela_Click(sender As Object, e As EventArgs) Handles cmdCancela.Click
        ' Closes without printing.
        Me.Dispose()
    End Sub
End Class
