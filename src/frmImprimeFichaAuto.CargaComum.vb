' Builds the shared data for printing the auto record. A one-row "parametros" table captures the
' title text and each option control's value. That table and the proposal key go to the same
' dsFichaSeguroPrincipal call, made either through a local service object or through a SOAP client
' depending on the access type. The returned dataset replaces the form-level ds, and the first
' seg_proposta row supplies the insurance description kept in a shared field. True means the
' tables arrived and that read succeeded; otherwise an error message is shown and False is
' returned.
Imports SyteLio.webSyteLio
Imports System.ServiceModel
Partial Public Class frmImprimeFichaAuto
    Inherits DevExpress.XtraEditors.XtraForm

    Public Function carrega_dataset_comum(wn_chaveproposta As Integer) As Boolean

        ' Clearing happens before the call, so after a failure ds stays empty rather than holding
        ' the previous proposal's tables.
        ds.Tables.Clear()
        ' Every column is typed String, so each EditValue assigned below is stored as text, or as
        ' DBNull when the control has no value.
        Dim dt_param As New DataTable("parametros")
        dt_param.Columns.Add("tituloficha", GetType(String))
        dt_param.Columns.Add("rodape", GetType(String))
        dt_param.Columns.Add("assinatura", GetType(String))
        dt_param.Columns.Add("parcelas", GetType(String))
        dt_param.Columns.Add("premios", GetType(String))
        dt_param.Columns.Add("comissao", GetType(String))
        dt_param.Columns.Add("parcelascomissao", GetType(String))
        dt_param.Columns.Add("obscapa", GetType(String))
        dt_param.Columns.Add("obsitem", GetType(String))
        dt_param.Columns.Add("perfil", GetType(String))
        dt_param.Columns.Add("coberturas", GetType(String))
        dt_param.Columns.Add("clausulas", GetType(String))
        dt_param.Columns.Add("condutores", GetType(String))
        dt_param.Columns.Add("acessorios", GetType(String))
        dt_param.Columns.Add("extracapa", GetType(String))
        dt_param.Columns.Add("extraitem", GetType(String))
        dt_param.Columns.Add("dependentes", GetType(String))
        dt_param.Columns.Add("alteracoes", GetType(String))
        dt_param.Columns.Add("beneficiarios", GetType(String))
        dt_param.Columns.Add("locador", GetType(String))
        dt_param.Columns.Add("locatario", GetType(String))
        dt_param.Columns.Add("imobiliaria", GetType(String))
        dt_param.Columns.Add("acompanhante", GetType(String))
        dt_param.Columns.Add("enderecos", GetType(String))
        dt_param.Columns.Add("emails", GetType(String))
        dt_param.Columns.Add("fones", GetType(String))
        dt_param.Columns.Add("detalhes", GetType(String))

        ' Exactly one row is added, and all the print choices travel to the service in this row at
        ' index 0.
        dt_param.Rows.Add()
        With dt_param.Rows(0)
            .Item("tituloficha") = txtTitulo.Text
            .Item("rodape") = optRodape.EditValue
            .Item("assinatura") = optAssinatura.EditValue
            .Item("parcelas") = optParcelas.EditValue
            .Item("premios") = optPremios.EditValue
            .Item("comissao") = optComissao.EditValue
            .Item("parcelascomissao") = optParcelasComissao.EditValue
            .Item("obscapa") = optObsCapa.EditValue
            .Item("obsitem") = optObsItem.EditValue
            .Item("perfil") = optPerfil.EditValue
            .Item("coberturas") = optCoberturas.EditValue
            .Item("clausulas") = optClausulas.EditValue
            .Item("condutores") = optCondutores.EditValue
            .Item("acessorios") = optAcessorios.EditValue
            .Item("extracapa") = optExtraCapa.EditValue
            .Item("extraitem") = optExtraItem.EditValue
            .Item("dependentes") = optDependentes.EditValue
            .Item("alteracoes") = optAlteracoes.EditValue
            .Item("beneficiarios") = optBeneficiarios.EditValue
            .Item("locador") = optLocador.EditValue
            .Item("locatario") = optLocatario.EditValue
            .Item("imobiliaria") = optImobiliaria.EditValue
            .Item("acompanhante") = optAcompanhante.EditValue
            .Item("enderecos") = optEnderecos.EditValue
            .Item("emails") = optEmails.EditValue
            .Item("fones") = optFones.EditValue
            .Item("detalhes") = optDetalhes.EditValue
        End With

        Try

            exibir_aguardando()
            ' "D" selects the in-process webservicelocal object; any other access type gets a SOAP
            ' client from criar_obj_web(0). Both receive identical arguments, including whether to
            ' save these choices as the default.
            If wc_tipoacesso = "D" Then
                ds = webservicelocal.dsFichaSeguroPrincipal(wc_wregcliente, wn_chaveproposta, optSalvarPadrao.EditValue, dt_param)
            Else
                Dim wonline As New ServiceSoapClient
                wonline = criar_obj_web(0)
                ds = wonline.dsFichaSeguroPrincipal(wc_wregcliente, wn_chaveproposta, optSalvarPadrao.EditValue, dt_param)
            End If
            fechar_aguardando()
            ' A dataset with no tables is treated as a load failure and reported without raising
            ' an exception.
            If ds.Tables.Count = 0 Then
                erro_comum("Não foi possível carregar tabelas do Servidor.")
                Return False
            End If

            ' This expects a seg_proposta table with at least one row. If the table or row is
            ' missing, the exception is caught below and the method returns False.
            wc_descricaoseguro = ds.Tables("seg_proposta").Rows(0).Item("descricaoseguro")
            Return True

        Catch ex As Exception
            ' Any exception, from the service call or from the read above, is reported through
            ' erro_comum with its message.
            erro_comum(ex.Message)
            Return False
        End Try

    End Function


End Class
