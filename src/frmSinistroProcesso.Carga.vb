' Loads a process record into this form when it opens. It fetches every table into the shared
' dsTabelasSinistro from either webservicelocal or a SOAP client, binds the lookup tables to their
' binding sources, and fills the client and item header labels. It then switches panels between
' one layout for ramo type 1 and another for every other type. If stSinistro.codigo is zero it
' seeds defaults, otherwise it loads the existing process. All later steps read row 0 of several
' tables, so the dataset must load first.
Imports System.Security.Cryptography
Imports DevExpress.Export.Xl
Imports DevExpress.Utils
Imports DevExpress.Utils.Html
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native

Partial Public Class frmSinistroProcesso
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' If loading fails the form is disposed and all setup is skipped, but the navSalvar visibility
    ''' check after the End If still runs.
    ''' </summary>
    Private Sub frmSinistroProcesso_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        If carrega_dataset_sinistro(stSinistro.codigo, stSinistro.codigoitem) = False Then
            Me.Dispose()
        Else

            With dsTabelasSinistro
                SinistroguinchoBindingSource.DataSource = .Tables("sinistro_guincho")
                SinistroculpaBindingSource.DataSource = .Tables("sinistro_culpa")
                SinistrostatusBindingSource.DataSource = .Tables("sinistro_status")
                SinistronaturezaBindingSource.DataSource = .Tables("sinistro_natureza")
                CoberturasBindingSource.DataSource = .Tables("coberturas")
                SinistroprejuizoBindingSource.DataSource = .Tables("sinistro_prejuizo")
                SinistroterceiroBindingSource.DataSource = .Tables("sinistro_terceiro")
            End With


            LabelControl1.Text = stSinistro.nomecliente
            ' Row 0 of seg_itens and cliente is read with no count check, so loading needs at
            ' least one row in each.
            LabelControl2.Text = dsTabelasSinistro.Tables("seg_itens").Rows(0).Item("descricaoseguro")
            ' A codpessoa of 1 shows the CPF; any other value shows the CNPJ.
            If dsTabelasSinistro.Tables("cliente").Rows(0).Item("codpessoa") = 1 Then
                LabelControl3.Text = "CPF: " & dsTabelasSinistro.Tables("cliente").Rows(0).Item("cpf")
            Else
                LabelControl3.Text = "CNPJ: " & dsTabelasSinistro.Tables("cliente").Rows(0).Item("cnpj")
            End If

            ' Only codigo_tipo 1 shows the tow, location and franchise panels and tab page 3;
            ' every other type shows the RE bonus panel instead.
            If dsTabelasSinistro.Tables("ramos_tipo").Rows(0).Item("codigo_tipo") = 1 Then
                fraGuincho.Visible = True
                fraBonusRE.Visible = False
                fraLocal.Visible = True
                XtraTabPage3.PageVisible = True

                fraFranquiaAuto.Visible = True
                If dsTabelasSinistro.Tables("seg_itensauto").Rows.Count <> 0 Then
                    ' Region 2 puts stRegiao.literal_moeda after the amount, while other regions
                    ' put R$ before it. Format "n2" gives two decimals with group separators, e.g.
                    ' 1500 becomes 1,500.00 in a culture that uses commas for grouping.
                    If stRegiao.codigo = 2 Then
                        lblFranquiaAuto.Text = "Franquia Auto: " & Format(dsTabelasSinistro.Tables("seg_itensauto").Rows(0).Item("vlfranquia"), "n2") & " " & stRegiao.literal_moeda
                    Else
                        lblFranquiaAuto.Text = "Franquia Auto: R$ " & Format(dsTabelasSinistro.Tables("seg_itensauto").Rows(0).Item("vlfranquia"), "n2")
                    End If
                Else
                    lblFranquiaAuto.Text = "Item não Cadastrado"
                End If
            Else
                fraGuincho.Visible = False
                fraBonusRE.Visible = True
                fraLocal.Visible = False
                XtraTabPage3.PageVisible = False
                fraFranquiaAuto.Visible = False
                lblFranquiaAuto.Text = ""
            End If

            ' A code of zero marks a new process; any other value loads an existing one.
            If stSinistro.codigo = 0 Then
                inicializa_novo_processo()
            Else
                inicializa_processo_existente()
            End If
            ' Counts the third-party rows only after the new or existing process has been
            ' initialised.
            wn_qtdterceiros = dsTabelasSinistro.Tables("sinistro_terceiro").Rows.Count
        End If

        ' The save button is hidden only when the form was opened from frmSinistrosProposta.
        If stSinistro.nomeform = "frmSinistrosProposta" Then
            navSalvar.Visible = False
        Else
            navSalvar.Visible = True
        End If
    End Sub

    Function carrega_dataset_sinistro(ByVal wn_codprocesso As Integer, ByVal wn_codigoitem As Integer) As Boolean

        ' The loaded result replaces dsTabelasSinistro entirely, so clearing here drops the
        ' previous tables first.
        dsTabelasSinistro.Tables.Clear()

        Try
            exibir_aguardando()
            ' An access type of "D" calls webservicelocal directly; every other value uses the
            ' client returned by criar_obj_web(0).
            If wc_tipoacesso = "D" Then
                dsTabelasSinistro = webservicelocal.dsSinistro_carrega_lista(wc_wregcliente, wn_codprocesso, wn_codigoitem)
            Else
                Dim wobjFlexNetWS As New webSyteLio.ServiceSoapClient
                wobjFlexNetWS = criar_obj_web(0)
                dsTabelasSinistro = CType(wobjFlexNetWS, webSyteLio.ServiceSoapClient).dsSinistro_carrega_lista(wc_wregcliente, wn_codprocesso, wn_codigoitem)
            End If
            fechar_aguardando()
            ' A result with no tables counts as a failure, just like an exception, and the caller
            ' disposes the form.
            If dsTabelasSinistro.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If
            Return True
        Catch ex As Exception
            erro_comum(ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Fills in default values and always returns True.
    ''' </summary>
    Function inicializa_novo_processo() As Boolean

        dtAviso.DateTime = Today
        dtSinistro.DateTime = Today
        tieHoraSinistro.Time = Now

        With dsTabelasSinistro
            ' Each lookup defaults to its first row, so every lookup table must have at least one
            ' row.
            cmbGuincho.EditValue = .Tables("sinistro_guincho").Rows(0).Item("codigo")
            cmbResponsavel.EditValue = .Tables("sinistro_culpa").Rows(0).Item("codigo")
            cmbStatus.EditValue = .Tables("sinistro_status").Rows(0).Item("codigo")
            cmbNatureza.EditValue = .Tables("sinistro_natureza").Rows(0).Item("codigo")
        End With
        txtnaviso.Text = ""
        txtnvistoria.Text = ""
        txtnbo.Text = ""
        txtlocalbo.Text = ""
        txtLocal.Text = ""
        txtDescricao.Text = ""
        txtDanos.Text = ""
        txtMotivoRecusa.Text = ""
        txtObs.Text = ""


        ' Rows.Add with no values appends a row of column defaults. The lines below address it as
        ' row 0, so the table must start empty for a new process.
        dsTabelasSinistro.Tables("sinistro_processo").Rows.Add()

        lblCondutor.Text = "NÃO INFORMADO"
        lblCondutor2.Text = ""
        dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("informacondutor") = False
        lblOficina.Text = "NÃO INFORMADO"
        lblOficina2.Text = ""
        dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("informaoficina") = False

        ' The stored impactobonus of 0 is paired with index 0 in both bonus combos.
        dsTabelasSinistro.Tables("sinistro_processo").Rows(0).Item("impactobonus") = 0
        cmbBonus.SelectedIndex = 0
        cmbBonusRE.SelectedIndex = 0

        txtAdvogado.Text = ""
        txtReclamante.Text = ""
        calValorAcao.Value = 0

        Return True

    End Function


End Class
