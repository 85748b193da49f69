' Stand-in for the program's own data web service (/SyteLio650/ServiceSyteLio.asmx, contract
' webSyteLio.ServiceSoap). Each operation is answered by the program's webservicelocal routine of
' the same name, which runs in direct mode against the SQL connection the host was started with.
' Written mechanically from src/webSyteLio/ServiceSoap.vb. testar_conexao and testevalor_salvar,
' which have no webservicelocal routine, and the two licence operations, which it refuses, are in
' ServiceSyteLio.TestesELicenca.vb.

<ServiceBehavior(IncludeExceptionDetailInFaults:=True)>
Partial Public Class ServiceSyteLio
    Implements webSyteLio.ServiceSoap

    Public Function frmPerfilAlterarResposta_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wc_resposta As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmPerfilAlterarResposta_Salvar
        Return webservicelocal.frmPerfilAlterarResposta_Salvar(wc_registro, wn_chave, wc_resposta)
    End Function

    Public Function frmPerfilExcluirResposta_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmPerfilExcluirResposta_Salvar
        Return webservicelocal.frmPerfilExcluirResposta_Salvar(wc_registro, wn_chave)
    End Function

    Public Function frmQuestionario_IncluirAlterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wc_descricao As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmQuestionario_IncluirAlterar
        Return webservicelocal.frmQuestionario_IncluirAlterar(wc_registro, wn_chave, wc_descricao)
    End Function

    Public Function frmQuestionario_Excluir(ByVal wc_registro As String, ByVal wn_chave As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmQuestionario_Excluir
        Return webservicelocal.frmQuestionario_Excluir(wc_registro, wn_chave)
    End Function

    Public Function dsPerfil_PerguntasQuestionario(ByVal wc_registro As String, ByVal wn_chave As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsPerfil_PerguntasQuestionario
        Return webservicelocal.dsPerfil_PerguntasQuestionario(wc_registro, wn_chave)
    End Function

    Public Function frmQuestionarioPerguntas_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal tbPerguntas As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmQuestionarioPerguntas_Salvar
        Return webservicelocal.frmQuestionarioPerguntas_Salvar(wc_registro, wn_chave, tbPerguntas)
    End Function

    Public Function dsProspect_Visualizar(ByVal wc_registro As String, ByVal wl_periodo As Boolean, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_produtor As Integer, ByVal wn_statusprospect As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsProspect_Visualizar
        Return webservicelocal.dsProspect_Visualizar(wc_registro, wl_periodo, wd_dtinicio, wd_dtfinal, wn_produtor, wn_statusprospect)
    End Function

    Public Function frmProspect_ExcluirMovimento(ByVal wc_registro As String, ByVal wn_codigomovimento As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmProspect_ExcluirMovimento
        Return webservicelocal.frmProspect_ExcluirMovimento(wc_registro, wn_codigomovimento)
    End Function

    Public Function frmProspect_Incluir(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wc_descricao As String, ByVal wn_usuariocadastro As Integer, ByVal wd_dataprospeccao As Date, ByVal wc_horaprospeccao As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmProspect_Incluir
        Return webservicelocal.frmProspect_Incluir(wc_registro, wn_chaveproposta, wc_descricao, wn_usuariocadastro, wd_dataprospeccao, wc_horaprospeccao)
    End Function

    Public Function frmProspect_AlteraStatus(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_codstatusprospect As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmProspect_AlteraStatus
        Return webservicelocal.frmProspect_AlteraStatus(wc_registro, wn_chaveproposta, wn_codstatusprospect)
    End Function

    Public Function dsProspect_UnicaProposta(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsProspect_UnicaProposta
        Return webservicelocal.dsProspect_UnicaProposta(wc_registro, wn_chaveproposta)
    End Function

    Public Function frmProspect_AlteraMovimento(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmProspect_AlteraMovimento
        Return webservicelocal.frmProspect_AlteraMovimento(wc_registro, wn_codigo, wc_descricao)
    End Function

    Public Function dsSeguros_clausulas_ordem(ByVal wc_registro As String, ByVal wn_ramo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsSeguros_clausulas_ordem
        Return webservicelocal.dsSeguros_clausulas_ordem(wc_registro, wn_ramo)
    End Function

    Public Function frmCoberturasClausulas_OrdemAlfa(ByVal wc_registro As String, ByVal wn_codramo As Integer, ByVal wc_tabela As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmCoberturasClausulas_OrdemAlfa
        Return webservicelocal.frmCoberturasClausulas_OrdemAlfa(wc_registro, wn_codramo, wc_tabela)
    End Function

    Public Function frmClausulas_IncluirAlterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wn_ramo As Integer, ByVal wc_descricao As String, ByVal wc_obs As String, ByVal wl_padrao As Boolean) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmClausulas_IncluirAlterar
        Return webservicelocal.frmClausulas_IncluirAlterar(wc_registro, wn_chave, wn_ramo, wc_descricao, wc_obs, wl_padrao)
    End Function

    Public Function dsSeguros_coberturas_ordem(ByVal wc_registro As String, ByVal wn_ramo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsSeguros_coberturas_ordem
        Return webservicelocal.dsSeguros_coberturas_ordem(wc_registro, wn_ramo)
    End Function

    Public Function frmCoberturas_IncluirAlterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wn_ramo As Integer, ByVal wc_descricao As String, ByVal wn_is As Single, ByVal wn_premio As Single, ByVal wn_franquia As Single, ByVal wc_obs As String, ByVal wl_padrao As Boolean) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmCoberturas_IncluirAlterar
        Return webservicelocal.frmCoberturas_IncluirAlterar(wc_registro, wn_chave, wn_ramo, wc_descricao, wn_is, wn_premio, wn_franquia, wc_obs, wl_padrao)
    End Function

    Public Function dsSeguros_arquivo_de_seguros(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wl_atual As Boolean) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsSeguros_arquivo_de_seguros
        Return webservicelocal.dsSeguros_arquivo_de_seguros(wc_registro, wn_codcli, wl_atual)
    End Function

    Public Function dsSeguros_arquivo_de_seguros_pasta(ByVal wc_registro As String, ByVal wn_chavepasta As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsSeguros_arquivo_de_seguros_pasta
        Return webservicelocal.dsSeguros_arquivo_de_seguros_pasta(wc_registro, wn_chavepasta)
    End Function

    Public Function dsSeguros_segppasta_chavepasta(ByVal wc_registro As String, ByVal wn_chavepasta As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsSeguros_segppasta_chavepasta
        Return webservicelocal.dsSeguros_segppasta_chavepasta(wc_registro, wn_chavepasta)
    End Function

    Public Function dsSeguros_segproposta_chaveproposta(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsSeguros_segproposta_chaveproposta
        Return webservicelocal.dsSeguros_segproposta_chaveproposta(wc_registro, wn_chaveproposta)
    End Function

    Public Function dsSeguros_segitens_chaveproposta(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsSeguros_segitens_chaveproposta
        Return webservicelocal.dsSeguros_segitens_chaveproposta(wc_registro, wn_chaveproposta)
    End Function

    Public Function dsSeguros_capacompleta(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_chavepasta As Integer, ByVal wn_codramo As Integer, ByVal wc_operacao As String, ByVal wn_codcli As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsSeguros_capacompleta
        Return webservicelocal.dsSeguros_capacompleta(wc_registro, wn_chaveproposta, wn_chavepasta, wn_codramo, wc_operacao, wn_codcli)
    End Function

    Public Function dsSeguros_Perfilqitens(ByVal wc_registro As String, ByVal wn_chaveperfil As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsSeguros_Perfilqitens
        Return webservicelocal.dsSeguros_Perfilqitens(wc_registro, wn_chaveperfil)
    End Function

    Public Function dsSeguros_Segitensperfilaux(ByVal wc_registro As String, ByVal wn_chaveperfil As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsSeguros_Segitensperfilaux
        Return webservicelocal.dsSeguros_Segitensperfilaux(wc_registro, wn_chaveperfil)
    End Function

    Public Function dsSeguros_SalvarCapa(ByVal wc_registro As String, ByVal wc_operacao As String, ByVal wn_codramo As Integer, ByVal wn_codcli As Integer, ByVal wn_chavepasta As Integer, ByVal wn_chaveproposta As Integer, ByVal tbCapa As System.Data.DataTable, ByVal wn_codusuario As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsSeguros_SalvarCapa
        Return webservicelocal.dsSeguros_SalvarCapa(wc_registro, wc_operacao, wn_codramo, wn_codcli, wn_chavepasta, wn_chaveproposta, tbCapa, wn_codusuario)
    End Function

    Public Function dsSeguros_Coberturas_Ramo(ByVal wc_registro As String, ByVal wn_codramo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsSeguros_Coberturas_Ramo
        Return webservicelocal.dsSeguros_Coberturas_Ramo(wc_registro, wn_codramo)
    End Function

    Public Function dsSeguros_Clausulas_Ramo(ByVal wc_registro As String, ByVal wn_codramo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsSeguros_Clausulas_Ramo
        Return webservicelocal.dsSeguros_Clausulas_Ramo(wc_registro, wn_codramo)
    End Function

    Public Function frmAlteraStatusProposta_Confirma(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_status As Integer, ByVal wd_data As Date, ByVal wc_motivoinativo As String, ByVal wn_usuario As Integer, ByVal wc_hora As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmAlteraStatusProposta_Confirma
        Return webservicelocal.frmAlteraStatusProposta_Confirma(wc_registro, wn_chaveproposta, wn_status, wd_data, wc_motivoinativo, wn_usuario, wc_hora)
    End Function

    Public Function frmAlteraBloqueioProposta_Confirma(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wl_bloqueio As Boolean) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmAlteraBloqueioProposta_Confirma
        Return webservicelocal.frmAlteraBloqueioProposta_Confirma(wc_registro, wn_chaveproposta, wl_bloqueio)
    End Function

    Public Function frmPastas_TransferirCliente(ByVal wc_registro As String, ByVal wn_chavepasta As Integer, ByVal wn_codcli As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmPastas_TransferirCliente
        Return webservicelocal.frmPastas_TransferirCliente(wc_registro, wn_chavepasta, wn_codcli)
    End Function

    Public Function frmPastas_TransferirRamo(ByVal wc_registro As String, ByVal wn_chavepasta As Integer, ByVal wn_codramo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmPastas_TransferirRamo
        Return webservicelocal.frmPastas_TransferirRamo(wc_registro, wn_chavepasta, wn_codramo)
    End Function

    Public Function frmStatus_Coberturas_Clausulas(ByVal wc_registro As String, ByVal wc_tabela As String, ByVal wn_chave As Integer, ByVal wc_ativo As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmStatus_Coberturas_Clausulas
        Return webservicelocal.frmStatus_Coberturas_Clausulas(wc_registro, wc_tabela, wn_chave, wc_ativo)
    End Function

    Public Function frmCapaProposta_AlterarDataCadastro(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wd_datacadastro As Date) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmCapaProposta_AlterarDataCadastro
        Return webservicelocal.frmCapaProposta_AlterarDataCadastro(wc_registro, wn_chave, wd_datacadastro)
    End Function

    Public Function dsSeguros_itemautocompleta(ByVal wc_registro As String, ByVal wn_chaveitem As Integer, ByVal wn_codramo As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsSeguros_itemautocompleta
        Return webservicelocal.dsSeguros_itemautocompleta(wc_registro, wn_chaveitem, wn_codramo)
    End Function

    Public Function dsFinanceiroSeguro_comissao(ByVal wc_registro As String, ByVal wn_codigoproposta As Integer, ByVal wn_codigocliente As Integer, ByVal wn_seguradora As Integer, ByVal wn_ramo As Integer, ByVal wn_produto As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsFinanceiroSeguro_comissao
        Return webservicelocal.dsFinanceiroSeguro_comissao(wc_registro, wn_codigoproposta, wn_codigocliente, wn_seguradora, wn_ramo, wn_produto)
    End Function

    Public Function frmFinanceiroSeguroPL_Salvar(ByVal wc_registro As String, ByVal wn_codigocabec As Integer, ByVal wn_replicar As Integer, ByVal wl_automatica As Boolean, ByVal wl_so_parcelas_cliente As Boolean, ByVal wc_tab_pl As String, ByVal ds As System.Data.DataSet, ByVal wl_naoalterarparcelas As Boolean) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmFinanceiroSeguroPL_Salvar
        Return webservicelocal.frmFinanceiroSeguroPL_Salvar(wc_registro, wn_codigocabec, wn_replicar, wl_automatica, wl_so_parcelas_cliente, wc_tab_pl, ds, wl_naoalterarparcelas)
    End Function

    Public Function frmFinanceiroSeguro_Excluir(ByVal wc_registro As String, ByVal wn_codigocabec As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmFinanceiroSeguro_Excluir
        Return webservicelocal.frmFinanceiroSeguro_Excluir(wc_registro, wn_codigocabec)
    End Function

    Public Function frmAlteraParcela_Salvar(ByVal wc_registro As String, ByVal wc_tipodado As String, ByVal wn_codigo As Integer, ByVal tbParcela As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmAlteraParcela_Salvar
        Return webservicelocal.frmAlteraParcela_Salvar(wc_registro, wc_tipodado, wn_codigo, tbParcela)
    End Function

    Public Function frmAlteraDataProducao_Salvar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wd_dataproducao As Date) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmAlteraDataProducao_Salvar
        Return webservicelocal.frmAlteraDataProducao_Salvar(wc_registro, wn_codigo, wd_dataproducao)
    End Function

    Public Function frmConfiguraComissaoCabec_IU(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_tipo As Integer, ByVal wn_seguradora As Integer, ByVal wn_ramo As Integer, ByVal wn_produto As Integer, ByVal wn_comissao As Single, ByVal wn_ca As Single, ByVal wc_desconto As String, ByVal wc_caprimeira As String, ByVal wc_esgotamentodif As String, ByVal wc_pliquidadif As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmConfiguraComissaoCabec_IU
        Return webservicelocal.frmConfiguraComissaoCabec_IU(wc_registro, wn_codigo, wn_tipo, wn_seguradora, wn_ramo, wn_produto, wn_comissao, wn_ca, wc_desconto, wc_caprimeira, wc_esgotamentodif, wc_pliquidadif)
    End Function

    Public Function frmConfiguraComissaoCabec_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmConfiguraComissaoCabec_Excluir
        Return webservicelocal.frmConfiguraComissaoCabec_Excluir(wc_registro, wn_codigo)
    End Function

    Public Function dsCalculoItemParcelas(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsCalculoItemParcelas
        Return webservicelocal.dsCalculoItemParcelas(wc_registro, wn_codigo)
    End Function

    Public Function frmConfiguraComissaoParcelas_Salvar(ByVal wc_registro As String, ByVal wn_codigocabec As Integer, ByVal ds As System.Data.DataSet) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmConfiguraComissaoParcelas_Salvar
        Return webservicelocal.frmConfiguraComissaoParcelas_Salvar(wc_registro, wn_codigocabec, ds)
    End Function

    Public Function frmFinanceiroSeguroGrade_Salvar(ByVal wc_registro As String, ByVal wl_automatica As Boolean, ByVal ds As System.Data.DataSet) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmFinanceiroSeguroGrade_Salvar
        Return webservicelocal.frmFinanceiroSeguroGrade_Salvar(wc_registro, wl_automatica, ds)
    End Function

    Public Function frmFinanceiroSeguro_ExcluirTodos(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmFinanceiroSeguro_ExcluirTodos
        Return webservicelocal.frmFinanceiroSeguro_ExcluirTodos(wc_registro, wn_codproposta)
    End Function

    Public Function frmFinaneiroSeguro_SemMovimento(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wl_semmovimento As Boolean) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmFinaneiroSeguro_SemMovimento
        Return webservicelocal.frmFinaneiroSeguro_SemMovimento(wc_registro, wn_chaveproposta, wl_semmovimento)
    End Function

    Public Function frmAlteraParcelaComissao_Salvar(ByVal wc_registro As String, ByVal wn_codcabec As Integer, ByVal wn_totalcomissao As Single, ByVal tbComParcelas As System.Data.DataTable, ByVal tbComRateio As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmAlteraParcelaComissao_Salvar
        Return webservicelocal.frmAlteraParcelaComissao_Salvar(wc_registro, wn_codcabec, wn_totalcomissao, tbComParcelas, tbComRateio)
    End Function

    Public Function frmAlteraParcelaSeguroMultipla_Salvar(ByVal wc_registro As String, ByVal tbSegParcelas As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmAlteraParcelaSeguroMultipla_Salvar
        Return webservicelocal.frmAlteraParcelaSeguroMultipla_Salvar(wc_registro, tbSegParcelas)
    End Function

    Public Function frmParcelasCliente_AlteraVencimento(ByVal wc_registro As String, ByVal wn_codigoparcela As Integer, ByVal wn_nparcela As Integer, ByVal wd_vencimento As Date) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmParcelasCliente_AlteraVencimento
        Return webservicelocal.frmParcelasCliente_AlteraVencimento(wc_registro, wn_codigoparcela, wn_nparcela, wd_vencimento)
    End Function

    Public Function frmFinanceiroSeguro_DuplicaLancamento(ByVal wc_registro As String, ByVal wn_codcabec As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmFinanceiroSeguro_DuplicaLancamento
        Return webservicelocal.frmFinanceiroSeguro_DuplicaLancamento(wc_registro, wn_codcabec)
    End Function

    Public Function frmFinanceiroSeguro_ConfirmarLancamento(ByVal wc_registro As String, ByVal wn_codcabec As Integer, ByVal wl_statusconfirma As Boolean) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmFinanceiroSeguro_ConfirmarLancamento
        Return webservicelocal.frmFinanceiroSeguro_ConfirmarLancamento(wc_registro, wn_codcabec, wl_statusconfirma)
    End Function

    Public Function frmFinanceiroSeguroPL_UltimaComissao(ByVal wc_registro As String, ByVal wn_codigoproposta As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmFinanceiroSeguroPL_UltimaComissao
        Return webservicelocal.frmFinanceiroSeguroPL_UltimaComissao(wc_registro, wn_codigoproposta)
    End Function

    Public Function ds_FichaSeguroItensEscolha(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.ds_FichaSeguroItensEscolha
        Return webservicelocal.ds_FichaSeguroItensEscolha(wc_registro, wn_codproposta)
    End Function

    Public Function dsFichaSeguroPrincipal(ByVal wc_registro As String, ByVal wn_codproposta As Integer, ByVal wl_salvarpadrao As Boolean, ByVal tbParametros As System.Data.DataTable) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsFichaSeguroPrincipal
        Return webservicelocal.dsFichaSeguroPrincipal(wc_registro, wn_codproposta, wl_salvarpadrao, tbParametros)
    End Function

    Public Function dsFichaSeguroAuto(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsFichaSeguroAuto
        Return webservicelocal.dsFichaSeguroAuto(wc_registro, wn_codproposta)
    End Function

    Public Function dsFichaSeguroReLocal(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsFichaSeguroReLocal
        Return webservicelocal.dsFichaSeguroReLocal(wc_registro, wn_codproposta)
    End Function

    Public Function dsFichaSeguroReDescricao(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsFichaSeguroReDescricao
        Return webservicelocal.dsFichaSeguroReDescricao(wc_registro, wn_codproposta)
    End Function

    Public Function dsFichaSeguroPessoas(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsFichaSeguroPessoas
        Return webservicelocal.dsFichaSeguroPessoas(wc_registro, wn_codproposta)
    End Function

    Public Function dsFichaSeguroFianca(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsFichaSeguroFianca
        Return webservicelocal.dsFichaSeguroFianca(wc_registro, wn_codproposta)
    End Function

    Public Function dsFichaSeguroViagem(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsFichaSeguroViagem
        Return webservicelocal.dsFichaSeguroViagem(wc_registro, wn_codproposta)
    End Function

    Public Function dsFichaSeguroConsorcio(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsFichaSeguroConsorcio
        Return webservicelocal.dsFichaSeguroConsorcio(wc_registro, wn_codproposta)
    End Function

    Public Function dsFichaSeguroPrevidencia(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsFichaSeguroPrevidencia
        Return webservicelocal.dsFichaSeguroPrevidencia(wc_registro, wn_codproposta)
    End Function

    Public Function dsResumoAuto(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsResumoAuto
        Return webservicelocal.dsResumoAuto(wc_registro, wn_codproposta)
    End Function

    Public Function dsResumoLocal(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsResumoLocal
        Return webservicelocal.dsResumoLocal(wc_registro, wn_codproposta)
    End Function

    Public Function dsResumoDescricao(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsResumoDescricao
        Return webservicelocal.dsResumoDescricao(wc_registro, wn_codproposta)
    End Function

    Public Function dsResumoPessoas(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsResumoPessoas
        Return webservicelocal.dsResumoPessoas(wc_registro, wn_codproposta)
    End Function

    Public Function dsResumoAluguel(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsResumoAluguel
        Return webservicelocal.dsResumoAluguel(wc_registro, wn_codproposta)
    End Function

    Public Function dsResumoViagem(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsResumoViagem
        Return webservicelocal.dsResumoViagem(wc_registro, wn_codproposta)
    End Function

    Public Function dsResumoConsorcio(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsResumoConsorcio
        Return webservicelocal.dsResumoConsorcio(wc_registro, wn_codproposta)
    End Function

    Public Function dsResumoPrevidencia(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsResumoPrevidencia
        Return webservicelocal.dsResumoPrevidencia(wc_registro, wn_codproposta)
    End Function

    Public Function dsTodosItens(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsTodosItens
        Return webservicelocal.dsTodosItens(wc_registro, wn_codcli)
    End Function

    Public Function frmItens_Salvar(ByVal wc_registro As String, ByVal wc_operacao As String, ByVal wn_chaveitem As Integer, ByVal tbTrueFalse As System.Data.DataTable, ByVal dsEnvio As System.Data.DataSet) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmItens_Salvar
        Return webservicelocal.frmItens_Salvar(wc_registro, wc_operacao, wn_chaveitem, tbTrueFalse, dsEnvio)
    End Function

    Public Function frmCapaProposta_ItemImportacao(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_chaveitem As Integer, ByVal tbItem As System.Data.DataTable, ByVal tbCoberturas As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmCapaProposta_ItemImportacao
        Return webservicelocal.frmCapaProposta_ItemImportacao(wc_registro, wn_chaveproposta, wn_chaveitem, tbItem, tbCoberturas)
    End Function

    Public Function modeluRotinasDados_excluir_proposta(ByVal wc_registro As String, ByVal wn_propostaexcluir As Integer, ByVal wn_chavepasta As Integer, ByVal wl_atual As Boolean, ByVal wn_origem As Integer, ByVal tbTabelas As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.modeluRotinasDados_excluir_proposta
        Return webservicelocal.modeluRotinasDados_excluir_proposta(wc_registro, wn_propostaexcluir, wn_chavepasta, wl_atual, wn_origem, tbTabelas)
    End Function

    Public Function modeluRotinasDados_excluir_item(ByVal wc_registro As String, ByVal wn_chaveitem As Integer, ByVal tbTabelas As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.modeluRotinasDados_excluir_item
        Return webservicelocal.modeluRotinasDados_excluir_item(wc_registro, wn_chaveitem, tbTabelas)
    End Function

    Public Function dsSeguros_DuplicaProposta(ByVal wc_registro As String, ByVal wc_operacao As String, ByVal wn_chaveproposta As Integer, ByVal wn_tiporamo As Integer, ByVal tbTabelas As System.Data.DataTable, ByVal wn_codusuario As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsSeguros_DuplicaProposta
        Return webservicelocal.dsSeguros_DuplicaProposta(wc_registro, wc_operacao, wn_chaveproposta, wn_tiporamo, tbTabelas, wn_codusuario)
    End Function

    Public Function dsSeguros_DuplicaItem(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_chaveitem As Integer, ByVal wn_nitem As Integer, ByVal tbTabelas As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsSeguros_DuplicaItem
        Return webservicelocal.dsSeguros_DuplicaItem(wc_registro, wn_chaveproposta, wn_chaveitem, wn_nitem, tbTabelas)
    End Function

    Public Function dsSeguros_DuplicaPropostaIdentica(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_tiporamo As Integer, ByVal tbTabelas As System.Data.DataTable, ByVal wn_codusuario As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsSeguros_DuplicaPropostaIdentica
        Return webservicelocal.dsSeguros_DuplicaPropostaIdentica(wc_registro, wn_chaveproposta, wn_tiporamo, tbTabelas, wn_codusuario)
    End Function

    Public Function frmCamposExtras_campos(ByVal wc_registro As String, ByVal wc_tabelac As String, ByVal wc_campowherec1 As String, ByVal wc_conector As String, ByVal wc_campowherec2 As String, ByVal wc_orderc As String, ByVal wn_valorwherec1 As Integer, ByVal wn_valorwherec2 As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmCamposExtras_campos
        Return webservicelocal.frmCamposExtras_campos(wc_registro, wc_tabelac, wc_campowherec1, wc_conector, wc_campowherec2, wc_orderc, wn_valorwherec1, wn_valorwherec2)
    End Function

    Public Function frmCamposExtras_conteudo(ByVal wc_registro As String, ByVal wc_tabelav As String, ByVal wc_campowherev As String, ByVal wn_valorwherev As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmCamposExtras_conteudo
        Return webservicelocal.frmCamposExtras_conteudo(wc_registro, wc_tabelav, wc_campowherev, wn_valorwherev)
    End Function

    Public Function frmCamposExtras_combo(ByVal wc_registro As String, ByVal wc_tabelav As String, ByVal wn_campo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmCamposExtras_combo
        Return webservicelocal.frmCamposExtras_combo(wc_registro, wc_tabelav, wn_campo)
    End Function

    Public Function frmCamposExtras_Salvar(ByVal wc_registro As String, ByVal wc_tabelav As String, ByVal wc_campowherev As String, ByVal wn_valorwherev As Integer, ByVal tbConteudo As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmCamposExtras_Salvar
        Return webservicelocal.frmCamposExtras_Salvar(wc_registro, wc_tabelav, wc_campowherev, wn_valorwherev, tbConteudo)
    End Function

    Public Function frmCamposCliente_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codtipo As Integer, ByVal wn_codpessoa As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmCamposCliente_IncluirAlterar
        Return webservicelocal.frmCamposCliente_IncluirAlterar(wc_registro, wn_codigo, wc_descricao, wn_codtipo, wn_codpessoa)
    End Function

    Public Function frmCamposCapaItem_Incluir(ByVal wc_registro As String, ByVal wc_tipo As String, ByVal wc_descricao As String, ByVal wn_codtipo As Integer, ByVal tbRamos As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmCamposCapaItem_Incluir
        Return webservicelocal.frmCamposCapaItem_Incluir(wc_registro, wc_tipo, wc_descricao, wn_codtipo, tbRamos)
    End Function

    Public Function frmCamposCapaItem_Alterar(ByVal wc_registro As String, ByVal wc_tipo As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmCamposCapaItem_Alterar
        Return webservicelocal.frmCamposCapaItem_Alterar(wc_registro, wc_tipo, wn_codigo, wc_descricao)
    End Function

    Public Function frmCamposExtras_ExclusaoADM(ByVal wc_registro As String, ByVal wn_tabela As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmCamposExtras_ExclusaoADM
        Return webservicelocal.frmCamposExtras_ExclusaoADM(wc_registro, wn_tabela, wn_codigo)
    End Function

    Public Function frmPadronizaCoberturaClausula(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wl_naocobertura As Boolean, ByVal wl_naoclausula As Boolean, ByVal ds As System.Data.DataSet) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmPadronizaCoberturaClausula
        Return webservicelocal.frmPadronizaCoberturaClausula(wc_registro, wn_chaveproposta, wl_naocobertura, wl_naoclausula, ds)
    End Function

    Public Function dsSinistro_carrega_lista(ByVal wc_registro As String, ByVal wn_codprocesso As Integer, ByVal wn_chaveitem As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsSinistro_carrega_lista
        Return webservicelocal.dsSinistro_carrega_lista(wc_registro, wn_codprocesso, wn_chaveitem)
    End Function

    Public Function dsSinistro_SinistrosCliente(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsSinistro_SinistrosCliente
        Return webservicelocal.dsSinistro_SinistrosCliente(wc_registro, wn_codcli)
    End Function

    Public Function dsSinistro_SinistrosProposta(ByVal wc_registro As String, ByVal wn_chaveorigem As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsSinistro_SinistrosProposta
        Return webservicelocal.dsSinistro_SinistrosProposta(wc_registro, wn_chaveorigem)
    End Function

    Public Function dsSinistro_Acompanhamento(ByVal wc_registro As String, ByVal wd_incio As Date, ByVal wd_final As Date, ByVal wn_status1 As Integer, ByVal wn_status2 As Integer, ByVal wn_codprodutor As Integer, ByVal wd_incioaviso As Date, ByVal wd_finalaviso As Date, ByVal wc_terceiro As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsSinistro_Acompanhamento
        Return webservicelocal.dsSinistro_Acompanhamento(wc_registro, wd_incio, wd_final, wn_status1, wn_status2, wn_codprodutor, wd_incioaviso, wd_finalaviso, wc_terceiro)
    End Function

    Public Function dsSinistro_carrega_itens(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_codtiporamo As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsSinistro_carrega_itens
        Return webservicelocal.dsSinistro_carrega_itens(wc_registro, wn_chaveproposta, wn_codtiporamo)
    End Function

    Public Function frmSinistro_Salvar(ByVal wc_registro As String, ByVal wn_codprocesso As Integer, ByVal wn_chaveproposta As Integer, ByVal wn_codigoitem As Integer, ByVal tbProcesso As System.Data.DataTable, ByVal tbPrejuizo As System.Data.DataTable, ByVal tbTerceiro As System.Data.DataTable, ByVal wn_qtdterceiros As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmSinistro_Salvar
        Return webservicelocal.frmSinistro_Salvar(wc_registro, wn_codprocesso, wn_chaveproposta, wn_codigoitem, tbProcesso, tbPrejuizo, tbTerceiro, wn_qtdterceiros)
    End Function

    Public Function frmSinistroHistorico_Excluir(ByVal wc_registro As String, ByVal wn_codigohistorico As Integer, ByVal wc_tipo As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmSinistroHistorico_Excluir
        Return webservicelocal.frmSinistroHistorico_Excluir(wc_registro, wn_codigohistorico, wc_tipo)
    End Function

    Public Function frmSinistroHistorico_Incluir(ByVal wc_registro As String, ByVal wn_codigosinistro As Integer, ByVal wc_descricao As String, ByVal wn_usuariocadastro As Integer, ByVal wd_data As Date, ByVal wn_codigohistorico As Integer, ByVal wc_tipo As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmSinistroHistorico_Incluir
        Return webservicelocal.frmSinistroHistorico_Incluir(wc_registro, wn_codigosinistro, wc_descricao, wn_usuariocadastro, wd_data, wn_codigohistorico, wc_tipo)
    End Function

    Public Function frmSinistro_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmSinistro_Excluir
        Return webservicelocal.frmSinistro_Excluir(wc_registro, wn_codigo)
    End Function

    Public Function frmSinistroNatureza_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_codtiporamo As Integer, ByVal wc_descricao As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmSinistroNatureza_IncluirAlterar
        Return webservicelocal.frmSinistroNatureza_IncluirAlterar(wc_registro, wn_codigo, wn_codtiporamo, wc_descricao)
    End Function

    Public Function dsSinistro_SinistrosCarregaHistorico(ByVal wc_registro As String, ByVal wn_codprocesso As Integer, ByVal wc_tipo As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsSinistro_SinistrosCarregaHistorico
        Return webservicelocal.dsSinistro_SinistrosCarregaHistorico(wc_registro, wn_codprocesso, wc_tipo)
    End Function

    Public Function frmSinistro_GravarOpcoesImpressao(ByVal wc_registro As String, ByVal wc_coberturas As String, ByVal wc_terceiro As String, ByVal wc_hsegurado As String, ByVal wc_hterceiro As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmSinistro_GravarOpcoesImpressao
        Return webservicelocal.frmSinistro_GravarOpcoesImpressao(wc_registro, wc_coberturas, wc_terceiro, wc_hsegurado, wc_hterceiro)
    End Function

    Public Function frmSinistroHistoricoTerceiro_Incluir(ByVal wc_registro As String, ByVal wn_codigosinistro As Integer, ByVal wc_descricao As String, ByVal wn_usuariocadastro As Integer, ByVal wd_data As Date, ByVal wn_codigohistorico As Integer, ByVal wn_codterceiro As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmSinistroHistoricoTerceiro_Incluir
        Return webservicelocal.frmSinistroHistoricoTerceiro_Incluir(wc_registro, wn_codigosinistro, wc_descricao, wn_usuariocadastro, wd_data, wn_codigohistorico, wn_codterceiro)
    End Function

    Public Function frmSinistroTerceiro_Excluir(ByVal wc_registro As String, ByVal wn_codigoterceiro As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmSinistroTerceiro_Excluir
        Return webservicelocal.frmSinistroTerceiro_Excluir(wc_registro, wn_codigoterceiro)
    End Function

    Public Function dsAvisoSinistroAutoImpressao(ByVal wc_registro As String, ByVal wn_codigosinistro As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsAvisoSinistroAutoImpressao
        Return webservicelocal.dsAvisoSinistroAutoImpressao(wc_registro, wn_codigosinistro)
    End Function

    Public Function dsAvisoSinistroOutrosImpressao(ByVal wc_registro As String, ByVal wn_codigosinistro As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsAvisoSinistroOutrosImpressao
        Return webservicelocal.dsAvisoSinistroOutrosImpressao(wc_registro, wn_codigosinistro)
    End Function

    Public Function testedata_periodo(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date) As System.Data.DataTable Implements webSyteLio.ServiceSoap.testedata_periodo
        Return webservicelocal.testedata_periodo(wc_registro, wd_dtinicio, wd_dtfinal)
    End Function

    Public Function frmParametros_Salvar(ByVal wc_registro As String, ByVal tbParametros As System.Data.DataTable, ByVal tbParametrosEmail As System.Data.DataTable, ByVal tbParametrosOpcoes As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmParametros_Salvar
        Return webservicelocal.frmParametros_Salvar(wc_registro, tbParametros, tbParametrosEmail, tbParametrosOpcoes)
    End Function

    Public Function frmConverterRegiao(ByVal wc_registro As String, ByVal wn_codigoregiao As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmConverterRegiao
        Return webservicelocal.frmConverterRegiao(wc_registro, wn_codigoregiao)
    End Function

    Public Function frmBaixaComissaoAjusteFatura_Salvar(ByVal wc_registro As String, ByVal tbCabec As System.Data.DataTable, ByVal tbComissao As System.Data.DataTable, ByVal tbRateio As System.Data.DataTable, ByVal tbParcela As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmBaixaComissaoAjusteFatura_Salvar
        Return webservicelocal.frmBaixaComissaoAjusteFatura_Salvar(wc_registro, tbCabec, tbComissao, tbRateio, tbParcela)
    End Function

    Public Function frmPagamentosProdutores_Editar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wd_data As Date) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmPagamentosProdutores_Editar
        Return webservicelocal.frmPagamentosProdutores_Editar(wc_registro, wn_codigo, wc_descricao, wd_data)
    End Function

    Public Function frmExtratoProdutor_AlterarData(ByVal wc_registro As String, ByVal wn_codprodutor As Integer, ByVal wn_codigo As Integer, ByVal wd_data As Date) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmExtratoProdutor_AlterarData
        Return webservicelocal.frmExtratoProdutor_AlterarData(wc_registro, wn_codprodutor, wn_codigo, wd_data)
    End Function

    Public Function dsSaldoProdutores(ByVal wc_registro As String, ByVal wn_status As Integer, ByVal wn_codprodutor As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsSaldoProdutores
        Return webservicelocal.dsSaldoProdutores(wc_registro, wn_status, wn_codprodutor)
    End Function

    Public Function frmComissoesProdutorExibirDadosBancarios(ByVal wc_registro As String, ByVal wn_codprod As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmComissoesProdutorExibirDadosBancarios
        Return webservicelocal.frmComissoesProdutorExibirDadosBancarios(wc_registro, wn_codprod)
    End Function

    Public Function dsPropostasGeral(ByVal wc_registro As String, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovig As Date, ByVal wd_finalvig As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_inicio1 As Integer, ByVal wn_inicio2 As Integer, ByVal wd_inicio1 As Date, ByVal wd_inicio2 As Date, ByVal wn_cadastro1 As Integer, ByVal wn_cadastro2 As Integer, ByVal wd_cadastro1 As Date, ByVal wd_cadastro2 As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wn_cliente As Integer, ByVal wn_renovacao As Integer, ByVal wn_ultimaproposta As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsPropostasGeral
        Return webservicelocal.dsPropostasGeral(wc_registro, wn_vigencia1, wn_vigencia2, wd_iniciovig, wd_finalvig, wn_emissao1, wn_emissao2, wd_inicioemissao, wd_finalemissao, wn_inicio1, wn_inicio2, wd_inicio1, wd_inicio2, wn_cadastro1, wn_cadastro2, wd_cadastro1, wd_cadastro2, wn_ramo, wn_seguradora, wn_produtor, wn_grupo, wn_status, wn_pessoa, wn_cliente, wn_renovacao, wn_ultimaproposta)
    End Function

    Public Function dsPropostasGeralAlterada(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsPropostasGeralAlterada
        Return webservicelocal.dsPropostasGeralAlterada(wc_registro, wn_chaveproposta)
    End Function

    Public Function dsComissoesGeral(ByVal wc_registro As String, ByVal wn_prevista1 As Integer, ByVal wn_prevista2 As Integer, ByVal wd_inicioprevista As Date, ByVal wd_finalprevista As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_cliente As Integer, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovigencia As Date, ByVal wd_finalvigencia As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_aberto As Integer, ByVal wn_produtorsepara As Integer, ByVal wn_pessoa As Integer, ByVal wn_status As Integer, ByVal wl_extra As Boolean, ByVal wl_canceladas As Boolean, ByVal wn_movimento1 As Integer, ByVal wn_movimento2 As Integer, ByVal wd_dtMovimento1 As Date, ByVal wd_dtMovimento2 As Date) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsComissoesGeral
        Return webservicelocal.dsComissoesGeral(wc_registro, wn_prevista1, wn_prevista2, wd_inicioprevista, wd_finalprevista, wn_ramo, wn_seguradora, wn_produtor, wn_grupo, wn_cliente, wn_vigencia1, wn_vigencia2, wd_iniciovigencia, wd_finalvigencia, wn_emissao1, wn_emissao2, wd_inicioemissao, wd_finalemissao, wn_aberto, wn_produtorsepara, wn_pessoa, wn_status, wl_extra, wl_canceladas, wn_movimento1, wn_movimento2, wd_dtMovimento1, wd_dtMovimento2)
    End Function

    Public Function dsComissoesProdutor(ByVal wc_registro As String, ByVal wn_prevista1 As Integer, ByVal wn_prevista2 As Integer, ByVal wd_inicioprevista As Date, ByVal wd_finalprevista As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_cliente As Integer, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovigencia As Date, ByVal wd_finalvigencia As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_aberto As Integer, ByVal wn_pessoa As Integer, ByVal wn_status As Integer, ByVal wl_canceladas As Boolean, ByVal wn_movimento1 As Integer, ByVal wn_movimento2 As Integer, ByVal wd_dtMovimento1 As Date, ByVal wd_dtMovimento2 As Date) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsComissoesProdutor
        Return webservicelocal.dsComissoesProdutor(wc_registro, wn_prevista1, wn_prevista2, wd_inicioprevista, wd_finalprevista, wn_ramo, wn_seguradora, wn_produtor, wn_grupo, wn_cliente, wn_vigencia1, wn_vigencia2, wd_iniciovigencia, wd_finalvigencia, wn_emissao1, wn_emissao2, wd_inicioemissao, wd_finalemissao, wn_aberto, wn_pessoa, wn_status, wl_canceladas, wn_movimento1, wn_movimento2, wd_dtMovimento1, wd_dtMovimento2)
    End Function

    Public Function dsGraficosComissao(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wl_aberto As Boolean, ByVal wn_tipo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsGraficosComissao
        Return webservicelocal.dsGraficosComissao(wc_registro, wn_dtinicio, wn_dtfinal, wd_dtinicio, wd_dtfinal, wl_aberto, wn_tipo)
    End Function

    Public Function dsProducaoDetalhada(ByVal wc_registro As String, ByVal wn_prevista1 As Integer, ByVal wn_prevista2 As Integer, ByVal wd_inicioprevista As Date, ByVal wd_finalprevista As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_status As Integer, ByVal wn_emitido As Integer, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovigencia As Date, ByVal wd_finalvigencia As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_ultimaproposta As Integer, ByVal wn_finalvig1 As Integer, ByVal wn_finalvig2 As Integer, ByVal wd_finalvig1 As Date, ByVal wd_finalvig2 As Date, ByVal wn_enderecotelefone As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsProducaoDetalhada
        Return webservicelocal.dsProducaoDetalhada(wc_registro, wn_prevista1, wn_prevista2, wd_inicioprevista, wd_finalprevista, wn_ramo, wn_seguradora, wn_produtor, wn_grupo, wn_status, wn_emitido, wn_vigencia1, wn_vigencia2, wd_iniciovigencia, wd_finalvigencia, wn_emissao1, wn_emissao2, wd_inicioemissao, wd_finalemissao, wn_ultimaproposta, wn_finalvig1, wn_finalvig2, wd_finalvig1, wd_finalvig2, wn_enderecotelefone)
    End Function

    Public Function dsGraficosProducao(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_data As Integer, ByVal wn_tipo As Integer, ByVal wn_status As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_documentos As Integer, ByVal wn_tipoproposta As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsGraficosProducao
        Return webservicelocal.dsGraficosProducao(wc_registro, wn_dtinicio, wn_dtfinal, wd_dtinicio, wd_dtfinal, wn_data, wn_tipo, wn_status, wn_ramo, wn_seguradora, wn_produtor, wn_grupo, wn_documentos, wn_tipoproposta)
    End Function

    Public Function dsGraficoEvolucaoProducao(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_data As Integer, ByVal wn_tipo As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_ultimaproposta As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsGraficoEvolucaoProducao
        Return webservicelocal.dsGraficoEvolucaoProducao(wc_registro, wd_dtinicio, wd_dtfinal, wn_data, wn_tipo, wn_ramo, wn_seguradora, wn_produtor, wn_status, wn_ultimaproposta)
    End Function

    Public Function dsGrafico_seguros_ativos(ByVal wc_registro As String, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_tipo As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsGrafico_seguros_ativos
        Return webservicelocal.dsGrafico_seguros_ativos(wc_registro, wn_ramo, wn_seguradora, wn_produtor, wn_tipo)
    End Function

    Public Function dsGraficoComparativoProdutores(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_data As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wl_comparacorretora As Boolean) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsGraficoComparativoProdutores
        Return webservicelocal.dsGraficoComparativoProdutores(wc_registro, wd_dtinicio, wd_dtfinal, wn_data, wn_ramo, wn_seguradora, wl_comparacorretora)
    End Function

    Public Function dsScoreCliente(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wd_datainicio As Date, ByVal wn_tipodata As Integer, ByVal wl_relacionamentos As Boolean) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsScoreCliente
        Return webservicelocal.dsScoreCliente(wc_registro, wn_codcli, wd_datainicio, wn_tipodata, wl_relacionamentos)
    End Function

    Public Function dsParcelas_cliente(ByVal wc_registro As String, ByVal wn_data1 As Integer, ByVal wn_data2 As Integer, ByVal wd_iniciovenc As Date, ByVal wd_finalvenc As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wn_parcela As Integer, ByVal wn_formapag As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsParcelas_cliente
        Return webservicelocal.dsParcelas_cliente(wc_registro, wn_data1, wn_data2, wd_iniciovenc, wd_finalvenc, wn_ramo, wn_seguradora, wn_produtor, wn_status, wn_pessoa, wn_parcela, wn_formapag)
    End Function

    Public Function frmParcelasCliente_Status(ByVal wc_registro As String, ByVal wn_status As Integer, ByVal wn_tipodata As Integer, ByVal wd_data As Date, ByVal tbParcelas As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmParcelasCliente_Status
        Return webservicelocal.frmParcelasCliente_Status(wc_registro, wn_status, wn_tipodata, wd_data, tbParcelas)
    End Function

    Public Function dsComissoesProdutorAgrupado(ByVal wc_registro As String, ByVal wn_prevista1 As Integer, ByVal wn_prevista2 As Integer, ByVal wd_inicioprevista As Date, ByVal wd_finalprevista As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_grupo As Integer, ByVal wn_cliente As Integer, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovigencia As Date, ByVal wd_finalvigencia As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_aberto As Integer, ByVal wn_status As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsComissoesProdutorAgrupado
        Return webservicelocal.dsComissoesProdutorAgrupado(wc_registro, wn_prevista1, wn_prevista2, wd_inicioprevista, wd_finalprevista, wn_ramo, wn_seguradora, wn_grupo, wn_cliente, wn_vigencia1, wn_vigencia2, wd_iniciovigencia, wd_finalvigencia, wn_emissao1, wn_emissao2, wd_inicioemissao, wd_finalemissao, wn_aberto, wn_status)
    End Function

    Public Function dsProducaoMelhoresClientes(ByVal wc_registro As String, ByVal wn_tipo As Integer, ByVal wn_prevista1 As Integer, ByVal wn_prevista2 As Integer, ByVal wd_inicioprevista As Date, ByVal wd_finalprevista As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_status As Integer, ByVal wn_emitido As Integer, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovigencia As Date, ByVal wd_finalvigencia As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_top As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsProducaoMelhoresClientes
        Return webservicelocal.dsProducaoMelhoresClientes(wc_registro, wn_tipo, wn_prevista1, wn_prevista2, wd_inicioprevista, wd_finalprevista, wn_ramo, wn_seguradora, wn_produtor, wn_grupo, wn_status, wn_emitido, wn_vigencia1, wn_vigencia2, wd_iniciovigencia, wd_finalvigencia, wn_emissao1, wn_emissao2, wd_inicioemissao, wd_finalemissao, wn_top)
    End Function

    Public Function dsProducaoNegociosAtivos(ByVal wc_registro As String, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsProducaoNegociosAtivos
        Return webservicelocal.dsProducaoNegociosAtivos(wc_registro, wn_ramo, wn_seguradora, wn_produtor, wn_grupo)
    End Function

    Public Function dsProducaoDetalhadaOpcoesFatura(ByVal wc_registro As String, ByVal wn_prevista1 As Integer, ByVal wn_prevista2 As Integer, ByVal wd_inicioprevista As Date, ByVal wd_finalprevista As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_status As Integer, ByVal wn_emitido As Integer, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovigencia As Date, ByVal wd_finalvigencia As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wl_datapessoas As Boolean, ByVal wl_primeiraparcela As Boolean, ByVal wn_dataconsiderar As Integer, ByVal wn_ultimaproposta As Integer, ByVal wn_finalvig1 As Integer, ByVal wn_finalvig2 As Integer, ByVal wd_finalvig1 As Date, ByVal wd_finalvig2 As Date, ByVal wn_enderecotelefone As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsProducaoDetalhadaOpcoesFatura
        Return webservicelocal.dsProducaoDetalhadaOpcoesFatura(wc_registro, wn_prevista1, wn_prevista2, wd_inicioprevista, wd_finalprevista, wn_ramo, wn_seguradora, wn_produtor, wn_grupo, wn_status, wn_emitido, wn_vigencia1, wn_vigencia2, wd_iniciovigencia, wd_finalvigencia, wn_emissao1, wn_emissao2, wd_inicioemissao, wd_finalemissao, wl_datapessoas, wl_primeiraparcela, wn_dataconsiderar, wn_ultimaproposta, wn_finalvig1, wn_finalvig2, wd_finalvig1, wd_finalvig2, wn_enderecotelefone)
    End Function

    Public Function dsGraficosProducaoOpcoesFatura(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_data As Integer, ByVal wn_tipo As Integer, ByVal wn_status As Integer, ByVal wl_datapessoas As Boolean, ByVal wl_primeiraparcela As Boolean, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_documentos As Integer, ByVal wn_tipoproposta As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsGraficosProducaoOpcoesFatura
        Return webservicelocal.dsGraficosProducaoOpcoesFatura(wc_registro, wn_dtinicio, wn_dtfinal, wd_dtinicio, wd_dtfinal, wn_data, wn_tipo, wn_status, wl_datapessoas, wl_primeiraparcela, wn_ramo, wn_seguradora, wn_produtor, wn_grupo, wn_documentos, wn_tipoproposta)
    End Function

    Public Function dsGraficoEvolucaoParcelas(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsGraficoEvolucaoParcelas
        Return webservicelocal.dsGraficoEvolucaoParcelas(wc_registro, wd_dtinicio, wd_dtfinal, wn_ramo, wn_seguradora, wn_produtor)
    End Function

    Public Function dsGraficosExtrato(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wc_tipo As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsGraficosExtrato
        Return webservicelocal.dsGraficosExtrato(wc_registro, wn_dtinicio, wn_dtfinal, wd_dtinicio, wd_dtfinal, wc_tipo)
    End Function

    Public Function dsGraficosComissaoProdutor(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wl_aberto As Boolean, ByVal wn_tipo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsGraficosComissaoProdutor
        Return webservicelocal.dsGraficosComissaoProdutor(wc_registro, wn_dtinicio, wn_dtfinal, wd_dtinicio, wd_dtfinal, wl_aberto, wn_tipo)
    End Function

    Public Function dsGraficosSinistro(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_tipo As Integer, ByVal wn_codpessoa As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsGraficosSinistro
        Return webservicelocal.dsGraficosSinistro(wc_registro, wn_dtinicio, wn_dtfinal, wd_dtinicio, wd_dtfinal, wn_seguradora, wn_produtor, wn_status, wn_tipo, wn_codpessoa)
    End Function

    Public Function dsConsultaVidas(ByVal wc_registro As String, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_cliente As Integer, ByVal wl_dataemissao As Boolean, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsConsultaVidas
        Return webservicelocal.dsConsultaVidas(wc_registro, wn_ramo, wn_seguradora, wn_produtor, wn_cliente, wl_dataemissao, wd_inicio, wd_final)
    End Function

    Public Function dsGraficosProducaoSinistros(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_tipoproposta As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsGraficosProducaoSinistros
        Return webservicelocal.dsGraficosProducaoSinistros(wc_registro, wn_dtinicio, wn_dtfinal, wd_dtinicio, wd_dtfinal, wn_tipo, wn_ramo, wn_seguradora, wn_produtor, wn_grupo, wn_tipoproposta)
    End Function

    Public Function dsPropostasLocalRisco(ByVal wc_registro As String, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovig As Date, ByVal wd_finalvig As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_inicio1 As Integer, ByVal wn_inicio2 As Integer, ByVal wd_inicio1 As Date, ByVal wd_inicio2 As Date, ByVal wn_cadastro1 As Integer, ByVal wn_cadastro2 As Integer, ByVal wd_cadastro1 As Date, ByVal wd_cadastro2 As Date, ByVal wn_status As Integer, ByVal wn_ultimaproposta As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsPropostasLocalRisco
        Return webservicelocal.dsPropostasLocalRisco(wc_registro, wn_vigencia1, wn_vigencia2, wd_iniciovig, wd_finalvig, wn_emissao1, wn_emissao2, wd_inicioemissao, wd_finalemissao, wn_inicio1, wn_inicio2, wd_inicio1, wd_inicio2, wn_cadastro1, wn_cadastro2, wd_cadastro1, wd_cadastro2, wn_status, wn_ultimaproposta)
    End Function

    Public Function frmFuncLista(ByVal wc_registro As String, ByVal wn_status As Integer, ByVal wc_nome As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmFuncLista
        Return webservicelocal.frmFuncLista(wc_registro, wn_status, wc_nome)
    End Function

    Public Function frmFichaFuncionario_carregarficha(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.frmFichaFuncionario_carregarficha
        Return webservicelocal.frmFichaFuncionario_carregarficha(wc_registro, wn_codigo)
    End Function

    Public Function frmFichaFuncionario_Salvar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal tbFuncionario As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmFichaFuncionario_Salvar
        Return webservicelocal.frmFichaFuncionario_Salvar(wc_registro, wn_codigo, tbFuncionario)
    End Function

    Public Function CadastrarCentralImpressao(ByVal wc_registro As String, ByVal tbEmail As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.CadastrarCentralImpressao
        Return webservicelocal.CadastrarCentralImpressao(wc_registro, tbEmail)
    End Function

    Public Function frmImpCliente_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wn_cnh As Integer, ByVal wd_iniciocnh As Date, ByVal wd_finalcnh As Date, ByVal wn_mes As Integer, ByVal wn_dia As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_naoramo As Integer, ByVal wn_pessoa As Integer, ByVal wn_sexo As Integer, ByVal wn_extra As Integer, ByVal wc_extratexto As String, ByVal wd_dtinicioextra As Date, ByVal wd_dtfinalextra As Date, ByVal wl_enderecocadastrado As Boolean, ByVal wn_statuscliente As Integer, ByVal wn_profissao As Integer, ByVal wn_intermedio As Integer, ByVal wn_cadastro As Integer, ByVal wd_iniciocadastro As Date, ByVal wd_finalcadastro As Date, ByVal wl_sememailcadastrado As Boolean) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmImpCliente_carregar
        Return webservicelocal.frmImpCliente_carregar(wc_registro, wn_tipocliente, wn_cnh, wd_iniciocnh, wd_finalcnh, wn_mes, wn_dia, wn_ramo, wn_seguradora, wn_produtor, wn_naoramo, wn_pessoa, wn_sexo, wn_extra, wc_extratexto, wd_dtinicioextra, wd_dtfinalextra, wl_enderecocadastrado, wn_statuscliente, wn_profissao, wn_intermedio, wn_cadastro, wd_iniciocadastro, wd_finalcadastro, wl_sememailcadastrado)
    End Function

    Public Function frmImpCapaProposta_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wn_vigencia As Integer, ByVal wd_iniciovig As Date, ByVal wd_finalvig As Date, ByVal wn_emissao As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wn_extra As Integer, ByVal wc_extratexto As String, ByVal wd_dtinicioextra As Date, ByVal wd_dtfinalextra As Date, ByVal wl_enderecocadastrado As Boolean, ByVal wn_emitido As Integer, ByVal wn_statuscliente As Integer, ByVal wl_sememailcadastrado As Boolean, ByVal wn_inciovigencia As Integer, ByVal wd_inicioiniciovig As Date, ByVal wd_iniciofinalvig As Date, ByVal wn_temramo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmImpCapaProposta_carregar
        Return webservicelocal.frmImpCapaProposta_carregar(wc_registro, wn_tipocliente, wn_vigencia, wd_iniciovig, wd_finalvig, wn_emissao, wd_inicioemissao, wd_finalemissao, wn_ramo, wn_seguradora, wn_produtor, wn_status, wn_pessoa, wn_extra, wc_extratexto, wd_dtinicioextra, wd_dtfinalextra, wl_enderecocadastrado, wn_emitido, wn_statuscliente, wl_sememailcadastrado, wn_inciovigencia, wd_inicioiniciovig, wd_iniciofinalvig, wn_temramo)
    End Function

    Public Function frmImpItemAuto_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wl_enderecocadastrado As Boolean, ByVal wn_rastreador As Integer, ByVal tbPlacas As System.Data.DataTable, ByVal wc_modelo As String, ByVal wn_anofabricacao As Integer, ByVal wn_anomodelo As Integer, ByVal wn_statuscliente As Integer, ByVal wl_sememailcadastrado As Boolean, ByVal wn_vigencia As Integer, ByVal wd_iniciovig As Date, ByVal wd_finalvig As Date, ByVal wn_emissao As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmImpItemAuto_carregar
        Return webservicelocal.frmImpItemAuto_carregar(wc_registro, wn_tipocliente, wn_seguradora, wn_produtor, wn_status, wn_pessoa, wl_enderecocadastrado, wn_rastreador, tbPlacas, wc_modelo, wn_anofabricacao, wn_anomodelo, wn_statuscliente, wl_sememailcadastrado, wn_vigencia, wd_iniciovig, wd_finalvig, wn_emissao, wd_inicioemissao, wd_finalemissao)
    End Function

    Public Function frmImpParcela_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wd_iniciovenc As Date, ByVal wd_finalvenc As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wn_parcela As Integer, ByVal wn_formapag As Integer, ByVal wl_enderecocadastrado As Boolean, ByVal wn_statuscliente As Integer, ByVal wl_sememailcadastrado As Boolean) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmImpParcela_carregar
        Return webservicelocal.frmImpParcela_carregar(wc_registro, wn_tipocliente, wd_iniciovenc, wd_finalvenc, wn_ramo, wn_seguradora, wn_produtor, wn_status, wn_pessoa, wn_parcela, wn_formapag, wl_enderecocadastrado, wn_statuscliente, wl_sememailcadastrado)
    End Function

    Public Function frmPainelImpressao_carregar(ByVal wc_registro As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmPainelImpressao_carregar
        Return webservicelocal.frmPainelImpressao_carregar(wc_registro)
    End Function

    Public Function frmPainelImpressao_Excluir(ByVal wc_registro As String, ByVal tbRegistros As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmPainelImpressao_Excluir
        Return webservicelocal.frmPainelImpressao_Excluir(wc_registro, tbRegistros)
    End Function

    Public Function frmImprimeRecibo_CarregaTabelas(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wl_reciboparcela As Boolean) As System.Data.DataSet Implements webSyteLio.ServiceSoap.frmImprimeRecibo_CarregaTabelas
        Return webservicelocal.frmImprimeRecibo_CarregaTabelas(wc_registro, wn_codcli, wl_reciboparcela)
    End Function

    Public Function frmImportaRCoberturas_salvar(ByVal wc_registro As String, ByVal tbCoberturas As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmImportaRCoberturas_salvar
        Return webservicelocal.frmImportaRCoberturas_salvar(wc_registro, tbCoberturas)
    End Function

    Public Function frmImportaRFormas_salvar(ByVal wc_registro As String, ByVal tbFormas As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmImportaRFormas_salvar
        Return webservicelocal.frmImportaRFormas_salvar(wc_registro, tbFormas)
    End Function

    Public Function frmImportaRSeguradoras_salvar(ByVal wc_registro As String, ByVal tbSeguradoras As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmImportaRSeguradoras_salvar
        Return webservicelocal.frmImportaRSeguradoras_salvar(wc_registro, tbSeguradoras)
    End Function

    Public Function frmComputadores_AlterarStatus(ByVal wc_registro As String, ByVal wl_autorizado As Boolean, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmComputadores_AlterarStatus
        Return webservicelocal.frmComputadores_AlterarStatus(wc_registro, wl_autorizado, wn_codigo)
    End Function

    Public Function frmComputadores_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmComputadores_Excluir
        Return webservicelocal.frmComputadores_Excluir(wc_registro, wn_codigo)
    End Function

    Public Function frmComputadoresManutencao_Confirma(ByVal wc_registro As String, ByVal wc_nome As String, ByVal wc_serie As String, ByVal wl_liberardireto As Boolean) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmComputadoresManutencao_Confirma
        Return webservicelocal.frmComputadoresManutencao_Confirma(wc_registro, wc_nome, wc_serie, wl_liberardireto)
    End Function

    Public Function frmUsuarios_AlterarStatus(ByVal wc_registro As String, ByVal wl_ativo As Boolean, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmUsuarios_AlterarStatus
        Return webservicelocal.frmUsuarios_AlterarStatus(wc_registro, wl_ativo, wn_codigo)
    End Function

    Public Function frmUsuarioNovo_Gravar_I(ByVal wc_registro As String, ByVal wc_nomeusuario As String, ByVal wn_codtipo As Integer, ByVal wn_codprodutor As Integer, ByVal wl_vercomissao As Boolean, ByVal wl_confirmaduplica As Boolean, ByVal wl_verchamadoscliente As Boolean, ByVal wl_veroutroschamados As Boolean, ByVal wl_verrateio As Boolean, ByVal wl_webcomissao As Boolean, ByVal wl_horariorestrito As Boolean, ByVal wc_horainicio As String, ByVal wc_horafinal As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmUsuarioNovo_Gravar_I
        Return webservicelocal.frmUsuarioNovo_Gravar_I(wc_registro, wc_nomeusuario, wn_codtipo, wn_codprodutor, wl_vercomissao, wl_confirmaduplica, wl_verchamadoscliente, wl_veroutroschamados, wl_verrateio, wl_webcomissao, wl_horariorestrito, wc_horainicio, wc_horafinal)
    End Function

    Public Function frmUsuarioNovo_Gravar_U(ByVal wc_registro As String, ByVal wc_nomeusuario As String, ByVal wn_codtipo As Integer, ByVal wn_codprodutor As Integer, ByVal wn_codigousuario As Integer, ByVal wl_vercomissao As Boolean, ByVal wl_confirmaduplica As Boolean, ByVal wl_verchamadoscliente As Boolean, ByVal wl_veroutroschamados As Boolean, ByVal wl_verrateio As Boolean, ByVal wl_webcomissao As Boolean, ByVal wl_horariorestrito As Boolean, ByVal wc_horainicio As String, ByVal wc_horafinal As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmUsuarioNovo_Gravar_U
        Return webservicelocal.frmUsuarioNovo_Gravar_U(wc_registro, wc_nomeusuario, wn_codtipo, wn_codprodutor, wn_codigousuario, wl_vercomissao, wl_confirmaduplica, wl_verchamadoscliente, wl_veroutroschamados, wl_verrateio, wl_webcomissao, wl_horariorestrito, wc_horainicio, wc_horafinal)
    End Function

    Public Function frmUsuarioSenha_Gravar_U(ByVal wc_registro As String, ByVal wc_senha As String, ByVal wn_codigousuario As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmUsuarioSenha_Gravar_U
        Return webservicelocal.frmUsuarioSenha_Gravar_U(wc_registro, wc_senha, wn_codigousuario)
    End Function

    Public Function dsLogin_usuario_resumo(ByVal wc_registro As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsLogin_usuario_resumo
        Return webservicelocal.dsLogin_usuario_resumo(wc_registro)
    End Function

    Public Function dsLogin_usuario_acesso(ByVal wc_registro As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsLogin_usuario_acesso
        Return webservicelocal.dsLogin_usuario_acesso(wc_registro)
    End Function

    Public Function dsLogin_usuario_acesso_configurar_principal(ByVal wc_registro As String, ByVal wn_codusuario As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsLogin_usuario_acesso_configurar_principal
        Return webservicelocal.dsLogin_usuario_acesso_configurar_principal(wc_registro, wn_codusuario)
    End Function

    Public Function dsLogin_usuario_acesso_configurar_opcao(ByVal wc_registro As String, ByVal wn_codusuario As Integer, ByVal wn_codprincipal As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsLogin_usuario_acesso_configurar_opcao
        Return webservicelocal.dsLogin_usuario_acesso_configurar_opcao(wc_registro, wn_codusuario, wn_codprincipal)
    End Function

    Public Function frmControleAcessoPrincipal_salvar(ByVal wc_registro As String, ByVal wn_codigousuario As Integer, ByVal tbAcesso As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmControleAcessoPrincipal_salvar
        Return webservicelocal.frmControleAcessoPrincipal_salvar(wc_registro, wn_codigousuario, tbAcesso)
    End Function

    Public Function frmControleAcessoCopiar_salvar(ByVal wc_registro As String, ByVal wn_codigousuarioorigem As Integer, ByVal wn_codigousuariodestino As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmControleAcessoCopiar_salvar
        Return webservicelocal.frmControleAcessoCopiar_salvar(wc_registro, wn_codigousuarioorigem, wn_codigousuariodestino)
    End Function

    Public Function frmControleAcessoOpcao_salvar(ByVal wc_registro As String, ByVal wn_codigousuario As Integer, ByVal wn_codprincipal As Integer, ByVal tbAcesso As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmControleAcessoOpcao_salvar
        Return webservicelocal.frmControleAcessoOpcao_salvar(wc_registro, wn_codigousuario, wn_codprincipal, tbAcesso)
    End Function

    Public Function frmUsuarios_AlterarStatusWEB(ByVal wc_registro As String, ByVal wl_ativo As Boolean, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmUsuarios_AlterarStatusWEB
        Return webservicelocal.frmUsuarios_AlterarStatusWEB(wc_registro, wl_ativo, wn_codigo)
    End Function

    Public Function frmUsuarioSenhaWEB_Gravar_U(ByVal wc_registro As String, ByVal wc_senha As String, ByVal wn_codigousuario As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmUsuarioSenhaWEB_Gravar_U
        Return webservicelocal.frmUsuarioSenhaWEB_Gravar_U(wc_registro, wc_senha, wn_codigousuario)
    End Function

    Public Function frmAcertoVersao_Gravar_U(ByVal wc_registro As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmAcertoVersao_Gravar_U
        Return webservicelocal.frmAcertoVersao_Gravar_U(wc_registro)
    End Function

    Public Function frmMenuPersonalizado_Salvar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal tbOpcoes As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmMenuPersonalizado_Salvar
        Return webservicelocal.frmMenuPersonalizado_Salvar(wc_registro, wn_codigo, wc_descricao, tbOpcoes)
    End Function

    Public Function frmMenuPersonalizado_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmMenuPersonalizado_Excluir
        Return webservicelocal.frmMenuPersonalizado_Excluir(wc_registro, wn_codigo)
    End Function

    Public Function frmMenuPersonalizado_Atribuir(ByVal wc_registro As String, ByVal wn_codusuario As Integer, ByVal wn_codmenu As Integer, ByVal wl_restrito As Boolean) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmMenuPersonalizado_Atribuir
        Return webservicelocal.frmMenuPersonalizado_Atribuir(wc_registro, wn_codusuario, wn_codmenu, wl_restrito)
    End Function

    Public Function frmPainelEnvio_carregar(ByVal wc_registro As String, ByVal wn_tipoperiodo As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_status As Integer, ByVal wn_codcli As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmPainelEnvio_carregar
        Return webservicelocal.frmPainelEnvio_carregar(wc_registro, wn_tipoperiodo, wd_dtinicio, wd_dtfinal, wn_status, wn_codcli)
    End Function

    Public Function frmPainelEnvio_cancelar(ByVal wc_registro As String, ByVal tbLista As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmPainelEnvio_cancelar
        Return webservicelocal.frmPainelEnvio_cancelar(wc_registro, tbLista)
    End Function

    Public Function frmPainelEnvio_excluir(ByVal wc_registro As String, ByVal tbLista As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmPainelEnvio_excluir
        Return webservicelocal.frmPainelEnvio_excluir(wc_registro, tbLista)
    End Function

    Public Function frmPainelEnvio_atualiza_status(ByVal wc_registro As String, ByVal wn_usuario As Integer, ByVal tbAtualiza As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmPainelEnvio_atualiza_status
        Return webservicelocal.frmPainelEnvio_atualiza_status(wc_registro, wn_usuario, tbAtualiza)
    End Function

    Public Function frmMailTexto_status(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wl_ativo As Boolean) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmMailTexto_status
        Return webservicelocal.frmMailTexto_status(wc_registro, wn_codigo, wl_ativo)
    End Function

    Public Function frmMailTexto_excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmMailTexto_excluir
        Return webservicelocal.frmMailTexto_excluir(wc_registro, wn_codigo)
    End Function

    Public Function frmMailTexto_salvar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_tipo As Integer, ByVal wc_assunto As String, ByVal wc_titulo As String, ByVal wc_texto As String, ByVal wc_alinhamento As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmMailTexto_salvar
        Return webservicelocal.frmMailTexto_salvar(wc_registro, wn_codigo, wn_tipo, wc_assunto, wc_titulo, wc_texto, wc_alinhamento)
    End Function

    Public Function frmMailCliente_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wn_cnh As Integer, ByVal wd_iniciocnh As Date, ByVal wd_finalcnh As Date, ByVal wn_mes As Integer, ByVal wn_dia As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_naoramo As Integer, ByVal wn_pessoa As Integer, ByVal wn_sexo As Integer, ByVal wn_extra As Integer, ByVal wc_extratexto As String, ByVal wd_dtinicioextra As Date, ByVal wd_dtfinalextra As Date, ByVal wl_emailcadastrado As Boolean, ByVal wn_statuscliente As Integer, ByVal wn_profissao As Integer, ByVal wn_intermedio As Integer, ByVal wn_cadastro As Integer, ByVal wd_iniciocadastro As Date, ByVal wd_finalcadastro As Date) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmMailCliente_carregar
        Return webservicelocal.frmMailCliente_carregar(wc_registro, wn_tipocliente, wn_cnh, wd_iniciocnh, wd_finalcnh, wn_mes, wn_dia, wn_ramo, wn_seguradora, wn_produtor, wn_naoramo, wn_pessoa, wn_sexo, wn_extra, wc_extratexto, wd_dtinicioextra, wd_dtfinalextra, wl_emailcadastrado, wn_statuscliente, wn_profissao, wn_intermedio, wn_cadastro, wd_iniciocadastro, wd_finalcadastro)
    End Function

    Public Function frmMailCapaProposta_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wn_vigencia As Integer, ByVal wd_iniciovig As Date, ByVal wd_finalvig As Date, ByVal wn_emissao As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wn_extra As Integer, ByVal wc_extratexto As String, ByVal wd_dtinicioextra As Date, ByVal wd_dtfinalextra As Date, ByVal wl_emailcadastrado As Boolean, ByVal wn_emitido As Integer, ByVal wn_statuscliente As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmMailCapaProposta_carregar
        Return webservicelocal.frmMailCapaProposta_carregar(wc_registro, wn_tipocliente, wn_vigencia, wd_iniciovig, wd_finalvig, wn_emissao, wd_inicioemissao, wd_finalemissao, wn_ramo, wn_seguradora, wn_produtor, wn_status, wn_pessoa, wn_extra, wc_extratexto, wd_dtinicioextra, wd_dtfinalextra, wl_emailcadastrado, wn_emitido, wn_statuscliente)
    End Function

    Public Function frmMailItemAuto_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wl_emailcadastrado As Boolean, ByVal wn_rastreador As Integer, ByVal tbPlacas As System.Data.DataTable, ByVal wc_modelo As String, ByVal wn_anofabricacao As Integer, ByVal wn_anomodelo As Integer, ByVal wn_statuscliente As Integer, ByVal wn_vigencia As Integer, ByVal wd_iniciovig As Date, ByVal wd_finalvig As Date, ByVal wn_emissao As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmMailItemAuto_carregar
        Return webservicelocal.frmMailItemAuto_carregar(wc_registro, wn_tipocliente, wn_seguradora, wn_produtor, wn_status, wn_pessoa, wl_emailcadastrado, wn_rastreador, tbPlacas, wc_modelo, wn_anofabricacao, wn_anomodelo, wn_statuscliente, wn_vigencia, wd_iniciovig, wd_finalvig, wn_emissao, wd_inicioemissao, wd_finalemissao)
    End Function

    Public Function frmMailParcela_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wd_iniciovenc As Date, ByVal wd_finalvenc As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wn_parcela As Integer, ByVal wn_formapag As Integer, ByVal wl_emailcadastrado As Boolean, ByVal wn_statuscliente As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmMailParcela_carregar
        Return webservicelocal.frmMailParcela_carregar(wc_registro, wn_tipocliente, wd_iniciovenc, wd_finalvenc, wn_ramo, wn_seguradora, wn_produtor, wn_status, wn_pessoa, wn_parcela, wn_formapag, wl_emailcadastrado, wn_statuscliente)
    End Function

    Public Function dsCarregaTextoSeleciona(ByVal wc_registro As String, ByVal wn_localseleciona As Integer, ByVal wl_carregartexto As Boolean) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsCarregaTextoSeleciona
        Return webservicelocal.dsCarregaTextoSeleciona(wc_registro, wn_localseleciona, wl_carregartexto)
    End Function

    Public Function CadastrarCentralEmail(ByVal wc_registro As String, ByVal wn_usuario As Integer, ByVal wn_usuarioevento As Integer, ByVal tbEmail As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.CadastrarCentralEmail
        Return webservicelocal.CadastrarCentralEmail(wc_registro, wn_usuario, wn_usuarioevento, tbEmail)
    End Function

    Public Function dsCarregaCamposSeleciona(ByVal wc_registro As String, ByVal wn_localseleciona As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsCarregaCamposSeleciona
        Return webservicelocal.dsCarregaCamposSeleciona(wc_registro, wn_localseleciona)
    End Function

    Public Function frmMailLimpeza(ByVal wc_registro As String, ByVal wd_data As Date, ByVal wl_pendente As Boolean, ByVal wl_falha As Boolean, ByVal wl_enviado As Boolean, ByVal wl_cancelado As Boolean) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmMailLimpeza
        Return webservicelocal.frmMailLimpeza(wc_registro, wd_data, wl_pendente, wl_falha, wl_enviado, wl_cancelado)
    End Function

    Public Function PrestadorTomador_Manutencao(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal tbEnvio As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.PrestadorTomador_Manutencao
        Return webservicelocal.PrestadorTomador_Manutencao(wc_registro, wn_chave, tbEnvio)
    End Function

    Public Function frmNFE_Preferencias_Salvar(ByVal wc_registro As String, ByVal wc_topo As String, ByVal wc_rodape As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmNFE_Preferencias_Salvar
        Return webservicelocal.frmNFE_Preferencias_Salvar(wc_registro, wc_topo, wc_rodape)
    End Function

    Public Function frmRPS_CarregaTabelas(ByVal wc_registro As String) As System.Data.DataSet Implements webSyteLio.ServiceSoap.frmRPS_CarregaTabelas
        Return webservicelocal.frmRPS_CarregaTabelas(wc_registro)
    End Function

    Public Function frmNFE_RPS_Salvar(ByVal wc_registro As String, ByVal wn_codigorps As Integer, ByVal wn_nrps As Integer, ByVal wc_serie As String, ByVal wd_dtemissao As Date, ByVal wn_mesref As Integer, ByVal wn_anoref As Integer, ByVal wn_valor As Decimal, ByVal wn_cod_prestador As Integer, ByVal wn_cod_tomador As Integer, ByVal wn_cod_servico As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmNFE_RPS_Salvar
        Return webservicelocal.frmNFE_RPS_Salvar(wc_registro, wn_codigorps, wn_nrps, wc_serie, wd_dtemissao, wn_mesref, wn_anoref, wn_valor, wn_cod_prestador, wn_cod_tomador, wn_cod_servico)
    End Function

    Public Function frmImpostos_filtrar(ByVal wc_registro As String, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_seguradora As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmImpostos_filtrar
        Return webservicelocal.frmImpostos_filtrar(wc_registro, wd_inicio, wd_final, wn_seguradora)
    End Function

    Public Function frmImpostos_Salvar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wd_data As Date, ByVal wn_seguradora As Integer, ByVal wn_bruto As Decimal, ByVal wn_ir As Decimal, ByVal wn_iss As Decimal, ByVal wn_inss As Decimal, ByVal wn_debito As Decimal, ByVal wn_credito As Decimal) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmImpostos_Salvar
        Return webservicelocal.frmImpostos_Salvar(wc_registro, wn_codigo, wd_data, wn_seguradora, wn_bruto, wn_ir, wn_iss, wn_inss, wn_debito, wn_credito)
    End Function

    Public Function frmCP_SubgrupoManutencao_UI(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codgrupo As Integer, ByVal wl_alterougrupo As Boolean) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmCP_SubgrupoManutencao_UI
        Return webservicelocal.frmCP_SubgrupoManutencao_UI(wc_registro, wn_codigo, wc_descricao, wn_codgrupo, wl_alterougrupo)
    End Function

    Public Function frmCP_LocalTituloManutencao_UI(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmCP_LocalTituloManutencao_UI
        Return webservicelocal.frmCP_LocalTituloManutencao_UI(wc_registro, wn_codigo, wc_descricao)
    End Function

    Public Function frmCP_TituloAlterarLocalMarcados(ByVal wc_registro As String, ByVal wn_codigolocal As Integer, ByVal tbTitulos As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmCP_TituloAlterarLocalMarcados
        Return webservicelocal.frmCP_TituloAlterarLocalMarcados(wc_registro, wn_codigolocal, tbTitulos)
    End Function

    Public Function dsFornecedor_fornecedor_partenome(ByVal wc_registro As String, ByVal wc_Nome As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsFornecedor_fornecedor_partenome
        Return webservicelocal.dsFornecedor_fornecedor_partenome(wc_registro, wc_Nome)
    End Function

    Public Function frmFornecedorManutencao_Salvar(ByVal wc_registro As String, ByVal tbFornecedor As System.Data.DataTable, ByVal tbEndereco As System.Data.DataTable, ByVal tbFones As System.Data.DataTable, ByVal tbInternet As System.Data.DataTable, ByVal tbContas As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmFornecedorManutencao_Salvar
        Return webservicelocal.frmFornecedorManutencao_Salvar(wc_registro, tbFornecedor, tbEndereco, tbFones, tbInternet, tbContas)
    End Function

    Public Function dsPagar_titulos_aberto(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codfornecedor1 As Integer, ByVal wn_codfornecedor2 As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsPagar_titulos_aberto
        Return webservicelocal.dsPagar_titulos_aberto(wc_registro, wd_dtinicio, wd_dtfinal, wn_codfornecedor1, wn_codfornecedor2)
    End Function

    Public Function dsPagar_titulos_pagos_datas(ByVal wc_registro As String, ByVal wn_tipodata As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codfornecedor1 As Integer, ByVal wn_codfornecedor2 As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsPagar_titulos_pagos_datas
        Return webservicelocal.dsPagar_titulos_pagos_datas(wc_registro, wn_tipodata, wd_dtinicio, wd_dtfinal, wn_codfornecedor1, wn_codfornecedor2)
    End Function

    Public Function frmTitulo_Pagar_Multiplo_Confirma(ByVal wc_registro As String, ByVal tbBaixa As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmTitulo_Pagar_Multiplo_Confirma
        Return webservicelocal.frmTitulo_Pagar_Multiplo_Confirma(wc_registro, tbBaixa)
    End Function

    Public Function frmCP_TituloEditar(ByVal wc_registro As String, ByVal wn_codigotitulo As Integer, ByVal wn_nparcela As Integer, ByVal wc_titulo As String, ByVal wd_dtvencimento As Date, ByVal wn_vloriginal As Decimal, ByVal wn_vldesconto As Decimal, ByVal wn_codlocal As Integer, ByVal wc_documento As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmCP_TituloEditar
        Return webservicelocal.frmCP_TituloEditar(wc_registro, wn_codigotitulo, wn_nparcela, wc_titulo, wd_dtvencimento, wn_vloriginal, wn_vldesconto, wn_codlocal, wc_documento)
    End Function

    Public Function frmTitulo_Pagar_Cancelar(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmTitulo_Pagar_Cancelar
        Return webservicelocal.frmTitulo_Pagar_Cancelar(wc_registro, wn_codigo)
    End Function

    Public Function dsPagar_editar_cnota_codigo(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsPagar_editar_cnota_codigo
        Return webservicelocal.dsPagar_editar_cnota_codigo(wc_registro, wn_codigo)
    End Function

    Public Function dsPagar_selecionagrupo(ByVal wc_registro As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsPagar_selecionagrupo
        Return webservicelocal.dsPagar_selecionagrupo(wc_registro)
    End Function

    Public Function frmNotasLancar_Salvar(ByVal wc_registro As String, ByVal wn_codigonota As Integer, ByVal wl_alteroucabecalho As Boolean, ByVal wl_alteroutitulo As Boolean, ByVal tbCabecalho As System.Data.DataTable, ByVal tbTituloIncluir As System.Data.DataTable, ByVal tbTituloAlterar As System.Data.DataTable, ByVal tbTituloExcluir As System.Data.DataTable, ByVal wl_baixar As Boolean) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmNotasLancar_Salvar
        Return webservicelocal.frmNotasLancar_Salvar(wc_registro, wn_codigonota, wl_alteroucabecalho, wl_alteroutitulo, tbCabecalho, tbTituloIncluir, tbTituloAlterar, tbTituloExcluir, wl_baixar)
    End Function

    Public Function dsPagar_consulta_cnota_codigo(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsPagar_consulta_cnota_codigo
        Return webservicelocal.dsPagar_consulta_cnota_codigo(wc_registro, wn_codigo)
    End Function

    Public Function dsPagar_verifica_titulos_pagos(ByVal wc_registro As String, ByVal wn_codnota As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsPagar_verifica_titulos_pagos
        Return webservicelocal.dsPagar_verifica_titulos_pagos(wc_registro, wn_codnota)
    End Function

    Public Function frmNotas_Excluir(ByVal wc_registro As String, ByVal wn_codnota As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmNotas_Excluir
        Return webservicelocal.frmNotas_Excluir(wc_registro, wn_codnota)
    End Function

    Public Function dsPagar_consulta_cnota_filtros(ByVal wc_registro As String, ByVal wc_nota As String, ByVal wn_codfor1 As Integer, ByVal wn_codfor2 As Integer, ByVal wn_codgrupo1 As Integer, ByVal wn_codgrupo2 As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsPagar_consulta_cnota_filtros
        Return webservicelocal.dsPagar_consulta_cnota_filtros(wc_registro, wc_nota, wn_codfor1, wn_codfor2, wn_codgrupo1, wn_codgrupo2, wd_dtinicio, wd_dtfinal)
    End Function

    Public Function frmTitulo_Pagos_Estorno(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_codcc As Integer, ByVal wc_descricao As String, ByVal wn_valor As Decimal, ByVal wn_codusuario As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmTitulo_Pagos_Estorno
        Return webservicelocal.frmTitulo_Pagos_Estorno(wc_registro, wn_codigo, wn_codcc, wc_descricao, wn_valor, wn_codusuario)
    End Function

    Public Function dsPagar_acumulado_dia(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer, ByVal wn_centro1 As Integer, ByVal wn_centro2 As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsPagar_acumulado_dia
        Return webservicelocal.dsPagar_acumulado_dia(wc_registro, wd_dtinicio, wd_dtfinal, wn_tipo, wn_centro1, wn_centro2)
    End Function

    Public Function dsPagar_grafico_grupo(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer, ByVal wn_centro1 As Integer, ByVal wn_centro2 As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsPagar_grafico_grupo
        Return webservicelocal.dsPagar_grafico_grupo(wc_registro, wd_dtinicio, wd_dtfinal, wn_tipo, wn_centro1, wn_centro2)
    End Function

    Public Function dsPagar_grafico_subgrupo(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codgrupo As Integer, ByVal wn_tipo As Integer, ByVal wn_centro1 As Integer, ByVal wn_centro2 As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsPagar_grafico_subgrupo
        Return webservicelocal.dsPagar_grafico_subgrupo(wc_registro, wd_dtinicio, wd_dtfinal, wn_codgrupo, wn_tipo, wn_centro1, wn_centro2)
    End Function

    Public Function dsPagar_grafico_centrocusto(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsPagar_grafico_centrocusto
        Return webservicelocal.dsPagar_grafico_centrocusto(wc_registro, wd_dtinicio, wd_dtfinal, wn_tipo)
    End Function

    Public Function dsPagar_extrato_cc(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codcc As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsPagar_extrato_cc
        Return webservicelocal.dsPagar_extrato_cc(wc_registro, wd_dtinicio, wd_dtfinal, wn_codcc)
    End Function

    Public Function dsPagar_consulta_titulo_aberto_pago(ByVal wc_registro As String, ByVal wl_pago As Boolean, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsPagar_consulta_titulo_aberto_pago
        Return webservicelocal.dsPagar_consulta_titulo_aberto_pago(wc_registro, wl_pago, wn_codigo)
    End Function

    Public Function frmContaCorrente_Excluir(ByVal wc_registro As String, ByVal wn_codigocc As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmContaCorrente_Excluir
        Return webservicelocal.frmContaCorrente_Excluir(wc_registro, wn_codigocc, wn_codigo)
    End Function

    Public Function frmContaCorrente_Lancar(ByVal wc_registro As String, ByVal wn_codcc As Integer, ByVal wc_descricao As String, ByVal wc_tipodc As String, ByVal wn_valor As Decimal, ByVal wn_codusuario As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmContaCorrente_Lancar
        Return webservicelocal.frmContaCorrente_Lancar(wc_registro, wn_codcc, wc_descricao, wc_tipodc, wn_valor, wn_codusuario)
    End Function

    Public Function dsPagar_Receber(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wl_recebidospagos As Boolean) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsPagar_Receber
        Return webservicelocal.dsPagar_Receber(wc_registro, wd_dtinicio, wd_dtfinal, wl_recebidospagos)
    End Function

    Public Function dsFornecedor_fichacompleta(ByVal wc_registro As String, ByVal wn_codfornecedor As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsFornecedor_fichacompleta
        Return webservicelocal.dsFornecedor_fichacompleta(wc_registro, wn_codfornecedor)
    End Function

    Public Function dsPagar_grafico_anual(ByVal wc_registro As String, ByVal wn_tipo As Integer, ByVal wn_ano As Integer, ByVal wn_centro As Integer, ByVal wn_grupo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsPagar_grafico_anual
        Return webservicelocal.dsPagar_grafico_anual(wc_registro, wn_tipo, wn_ano, wn_centro, wn_grupo)
    End Function

    Public Function frmContaCorrente_LancarADM(ByVal wc_registro As String, ByVal wn_codcc As Integer, ByVal wc_descricao As String, ByVal wc_tipodc As String, ByVal wn_valor As Decimal, ByVal wn_codusuario As Integer, ByVal wd_datalanca As Date) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmContaCorrente_LancarADM
        Return webservicelocal.frmContaCorrente_LancarADM(wc_registro, wn_codcc, wc_descricao, wc_tipodc, wn_valor, wn_codusuario, wd_datalanca)
    End Function

    Public Function frmContaCorrente_EditarADM(ByVal wc_registro As String, ByVal wn_codigoextrato As Integer, ByVal wn_codcc As Integer, ByVal wc_descricao As String, ByVal wn_tipodc As String, ByVal wn_valor As Decimal, ByVal wn_codusuario As Integer, ByVal wd_datalanca As Date, ByVal wl_alteradatavalor As Boolean) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmContaCorrente_EditarADM
        Return webservicelocal.frmContaCorrente_EditarADM(wc_registro, wn_codigoextrato, wn_codcc, wc_descricao, wn_tipodc, wn_valor, wn_codusuario, wd_datalanca, wl_alteradatavalor)
    End Function

    Public Function dsPagar_consulta_anual(ByVal wc_registro As String, ByVal wn_codfor As Integer, ByVal wn_ccusto As Integer, ByVal wn_ano As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsPagar_consulta_anual
        Return webservicelocal.dsPagar_consulta_anual(wc_registro, wn_codfor, wn_ccusto, wn_ano)
    End Function

    Public Function frmTitulo_Pagar_Cancelar_em_Aberto(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmTitulo_Pagar_Cancelar_em_Aberto
        Return webservicelocal.frmTitulo_Pagar_Cancelar_em_Aberto(wc_registro, wn_codigo)
    End Function

    Public Function frmCP_LocalTitulo_CCusto_Padrao(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wl_padrao As Boolean, ByVal wc_tabela As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmCP_LocalTitulo_CCusto_Padrao
        Return webservicelocal.frmCP_LocalTitulo_CCusto_Padrao(wc_registro, wn_codigo, wl_padrao, wc_tabela)
    End Function

    Public Function frmCP_Ccusto_UI(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmCP_Ccusto_UI
        Return webservicelocal.frmCP_Ccusto_UI(wc_registro, wn_codigo, wc_descricao)
    End Function

    Public Function frmCP_TransferenciaSubgrupo(ByVal wc_registro As String, ByVal wn_GrupoOrigem As Integer, ByVal wn_SubgrupoOrigem As Integer, ByVal wn_GrupoDestino As Integer, ByVal wn_SubgrupoDestino As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmCP_TransferenciaSubgrupo
        Return webservicelocal.frmCP_TransferenciaSubgrupo(wc_registro, wn_GrupoOrigem, wn_SubgrupoOrigem, wn_GrupoDestino, wn_SubgrupoDestino)
    End Function

    Public Function dsPerfil_perguntasrespostas(ByVal wc_registro As String) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsPerfil_perguntasrespostas
        Return webservicelocal.dsPerfil_perguntasrespostas(wc_registro)
    End Function

    Public Function frmPerfilIncluirPergunta_Salvar(ByVal wc_registro As String, ByVal wn_tipo As Integer, ByVal wc_pergunta As String, ByVal tbRespostas As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmPerfilIncluirPergunta_Salvar
        Return webservicelocal.frmPerfilIncluirPergunta_Salvar(wc_registro, wn_tipo, wc_pergunta, tbRespostas)
    End Function

    Public Function frmPerfilAlterarPergunta_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wc_pergunta As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmPerfilAlterarPergunta_Salvar
        Return webservicelocal.frmPerfilAlterarPergunta_Salvar(wc_registro, wn_chave, wc_pergunta)
    End Function

    Public Function dsPerfil_PerguntaRespostaemuso(ByVal wc_registro As String, ByVal wc_tipo As String, ByVal wn_chave As Integer) As Boolean Implements webSyteLio.ServiceSoap.dsPerfil_PerguntaRespostaemuso
        Return webservicelocal.dsPerfil_PerguntaRespostaemuso(wc_registro, wc_tipo, wn_chave)
    End Function

    Public Function frmPerfilExcluirPergunta_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmPerfilExcluirPergunta_Salvar
        Return webservicelocal.frmPerfilExcluirPergunta_Salvar(wc_registro, wn_chave)
    End Function

    Public Function frmPerfilAlterarStatus_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wn_chavestatus As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmPerfilAlterarStatus_Salvar
        Return webservicelocal.frmPerfilAlterarStatus_Salvar(wc_registro, wn_chave, wn_chavestatus)
    End Function

    Public Function frmPerfilIncluirResposta_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wc_resposta As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmPerfilIncluirResposta_Salvar
        Return webservicelocal.frmPerfilIncluirResposta_Salvar(wc_registro, wn_chave, wc_resposta)
    End Function

    Public Function atualiza_versao_sistema(ByVal wc_registro As String, ByVal wn_versaoexe As Integer, ByVal wn_versaosql As Integer, ByVal wc_versaoexe As String, ByVal wc_nomebanco As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.atualiza_versao_sistema
        Return webservicelocal.atualiza_versao_sistema(wc_registro, wn_versaoexe, wn_versaosql, wc_versaoexe, wc_nomebanco)
    End Function

    Public Function dsLogin_controle(ByVal wc_registro As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsLogin_controle
        Return webservicelocal.dsLogin_controle(wc_registro)
    End Function

    Public Function dsCadastros_parametros_sistema(ByVal wc_registro As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsCadastros_parametros_sistema
        Return webservicelocal.dsCadastros_parametros_sistema(wc_registro)
    End Function

    Public Function frmPrincipal_validar_usuario_acesso(ByVal wc_registro As String, ByVal wc_usuario As String, ByVal wc_maquina As String, ByVal wl_avisochamadoinicial As Boolean) As System.Data.DataSet Implements webSyteLio.ServiceSoap.frmPrincipal_validar_usuario_acesso
        Return webservicelocal.frmPrincipal_validar_usuario_acesso(wc_registro, wc_usuario, wc_maquina, wl_avisochamadoinicial)
    End Function

    Public Function frmPrincipal_Dataset_Inicial(ByVal wc_registro As String) As System.Data.DataSet Implements webSyteLio.ServiceSoap.frmPrincipal_Dataset_Inicial
        Return webservicelocal.frmPrincipal_Dataset_Inicial(wc_registro)
    End Function

    Public Function frmPrincipal_atualiza_limite_computadores(ByVal wc_registro As String, ByVal wn_limitemaquinas As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmPrincipal_atualiza_limite_computadores
        Return webservicelocal.frmPrincipal_atualiza_limite_computadores(wc_registro, wn_limitemaquinas)
    End Function

    Public Function insert_padrao(ByVal wc_registro As String, ByVal wc_tabela As String, ByVal tbCampos As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.insert_padrao
        Return webservicelocal.insert_padrao(wc_registro, wc_tabela, tbCampos)
    End Function

    Public Function atualizar_tabelas_padrao(ByVal wc_registro As String, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, ByVal wc_tabelacodigo As String, ByVal wc_campocodigo As String, ByVal wn_voltarchave As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.atualizar_tabelas_padrao
        Return webservicelocal.atualizar_tabelas_padrao(wc_registro, tbTabelas, tbCampos, wc_tabelacodigo, wc_campocodigo, wn_voltarchave)
    End Function

    Public Function select_tabelas_padrao(ByVal wc_registro As String, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, ByVal tbWhere As System.Data.DataTable, ByVal tbJoin As System.Data.DataTable, ByVal tbOrder As System.Data.DataTable, ByVal tbGroup As System.Data.DataTable) As System.Data.DataSet Implements webSyteLio.ServiceSoap.select_tabelas_padrao
        Return webservicelocal.select_tabelas_padrao(wc_registro, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
    End Function

    Public Function select_tabelas_padrao_unica(ByVal wc_registro As String, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, ByVal tbWhere As System.Data.DataTable, ByVal tbJoin As System.Data.DataTable, ByVal tbOrder As System.Data.DataTable, ByVal tbGroup As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.select_tabelas_padrao_unica
        Return webservicelocal.select_tabelas_padrao_unica(wc_registro, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
    End Function

    Public Function carrega_cadastro_padrao(ByVal wc_registro As String, ByVal wc_nometabela As String, ByVal wc_ordem1 As String, ByVal wc_ordem2 As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.carrega_cadastro_padrao
        Return webservicelocal.carrega_cadastro_padrao(wc_registro, wc_nometabela, wc_ordem1, wc_ordem2)
    End Function

    Public Function carrega_cadastro_padrao_campos(ByVal wc_registro As String, ByVal wc_nometabela As String, ByVal wc_campos As String, ByVal wc_ordem1 As String, ByVal wc_ordem2 As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.carrega_cadastro_padrao_campos
        Return webservicelocal.carrega_cadastro_padrao_campos(wc_registro, wc_nometabela, wc_campos, wc_ordem1, wc_ordem2)
    End Function

    Public Function carrega_cadastro_padrao_int(ByVal wc_registro As String, ByVal wc_nometabela As String, ByVal wc_ordem As String, ByVal wc_campo As String, ByVal wn_valor As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.carrega_cadastro_padrao_int
        Return webservicelocal.carrega_cadastro_padrao_int(wc_registro, wc_nometabela, wc_ordem, wc_campo, wn_valor)
    End Function

    Public Function carrega_cadastro_padrao_bit(ByVal wc_registro As String, ByVal wc_nometabela As String, ByVal wc_ordem As String, ByVal wc_campo As String, ByVal wl_valor As Boolean) As System.Data.DataTable Implements webSyteLio.ServiceSoap.carrega_cadastro_padrao_bit
        Return webservicelocal.carrega_cadastro_padrao_bit(wc_registro, wc_nometabela, wc_ordem, wc_campo, wl_valor)
    End Function

    Public Function carrega_cadastro_query(ByVal wc_registro As String, ByVal wc_query1 As String, ByVal wc_query2 As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.carrega_cadastro_query
        Return webservicelocal.carrega_cadastro_query(wc_registro, wc_query1, wc_query2)
    End Function

    Public Function carrega_lista_tabelas(ByVal wc_registro As String, ByVal tbTabelas As System.Data.DataTable) As System.Data.DataSet Implements webSyteLio.ServiceSoap.carrega_lista_tabelas
        Return webservicelocal.carrega_lista_tabelas(wc_registro, tbTabelas)
    End Function

    Public Function web_incluir_registro(ByVal wc_registro As String, ByVal wc_texto As String, ByVal wc_tabelasql As String, ByVal wc_campodescricao As String, ByVal wl_temordem As Boolean) As System.Data.DataTable Implements webSyteLio.ServiceSoap.web_incluir_registro
        Return webservicelocal.web_incluir_registro(wc_registro, wc_texto, wc_tabelasql, wc_campodescricao, wl_temordem)
    End Function

    Public Function web_alterar_registro(ByVal wc_registro As String, ByVal wc_texto As String, ByVal wc_tabelasql As String, ByVal wc_campochave As String, ByVal wc_campodescricao As String, ByVal wn_campochave As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.web_alterar_registro
        Return webservicelocal.web_alterar_registro(wc_registro, wc_texto, wc_tabelasql, wc_campochave, wc_campodescricao, wn_campochave)
    End Function

    Public Function web_excluir_registro(ByVal wc_registro As String, ByVal wc_tabelasql As String, ByVal wc_campochave As String, ByVal wn_campochave As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.web_excluir_registro
        Return webservicelocal.web_excluir_registro(wc_registro, wc_tabelasql, wc_campochave, wn_campochave)
    End Function

    Public Function web_move_cima_baixo_dev(ByVal wc_registro As String, ByVal wc_nometabela As String, ByVal wc_campocodigo As String, ByVal wc_campoordem As String, ByVal wn_ordem1 As Integer, ByVal wn_ordem2 As Integer, ByVal wn_codigo1 As Integer, ByVal wn_codigo2 As Integer) As Boolean Implements webSyteLio.ServiceSoap.web_move_cima_baixo_dev
        Return webservicelocal.web_move_cima_baixo_dev(wc_registro, wc_nometabela, wc_campocodigo, wc_campoordem, wn_ordem1, wn_ordem2, wn_codigo1, wn_codigo2)
    End Function

    Public Function frmAgenda_incluir(ByVal wc_registro As String, ByVal tbAgenda As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmAgenda_incluir
        Return webservicelocal.frmAgenda_incluir(wc_registro, tbAgenda)
    End Function

    Public Function frmAgenda_alterar(ByVal wc_registro As String, ByVal tbAgenda As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmAgenda_alterar
        Return webservicelocal.frmAgenda_alterar(wc_registro, tbAgenda)
    End Function

    Public Function frmAgenda_excluir(ByVal wc_registro As String, ByVal tbAgenda As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmAgenda_excluir
        Return webservicelocal.frmAgenda_excluir(wc_registro, tbAgenda)
    End Function

    Public Function frmAgenda_definirvisual(ByVal wc_registro As String, ByVal wn_codusuario As Integer, ByVal wn_visual As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmAgenda_definirvisual
        Return webservicelocal.frmAgenda_definirvisual(wc_registro, wn_codusuario, wn_visual)
    End Function

    Public Function frmAgenda_definirhorario(ByVal wc_registro As String, ByVal wn_codusuario As Integer, ByVal wn_horario As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmAgenda_definirhorario
        Return webservicelocal.frmAgenda_definirhorario(wc_registro, wn_codusuario, wn_horario)
    End Function

    Public Function frmAgenda_carregar_usuario_data(ByVal wc_registro As String, ByVal wn_usuario As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataSet Implements webSyteLio.ServiceSoap.frmAgenda_carregar_usuario_data
        Return webservicelocal.frmAgenda_carregar_usuario_data(wc_registro, wn_usuario, wd_inicio, wd_final)
    End Function

    Public Function frmAgenda_carregar_usuario_liberados(ByVal wc_registro As String, ByVal wn_usuario As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmAgenda_carregar_usuario_liberados
        Return webservicelocal.frmAgenda_carregar_usuario_liberados(wc_registro, wn_usuario)
    End Function

    Public Function frmAgenda_liberaracesso(ByVal wc_registro As String, ByVal wn_codpai As Integer, ByVal tbUsuarios As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmAgenda_liberaracesso
        Return webservicelocal.frmAgenda_liberaracesso(wc_registro, wn_codpai, tbUsuarios)
    End Function

    Public Function frmAgendaFoneSalvar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_nome As String, ByVal wc_contato As String, ByVal wc_fones As String, ByVal wc_obs As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmAgendaFoneSalvar
        Return webservicelocal.frmAgendaFoneSalvar(wc_registro, wn_codigo, wc_nome, wc_contato, wc_fones, wc_obs)
    End Function

    Public Function dsDigital_digital_por_origem(ByVal wc_registro As String, ByVal wn_origem As Integer, ByVal wn_codorigem As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsDigital_digital_por_origem
        Return webservicelocal.dsDigital_digital_por_origem(wc_registro, wn_origem, wn_codorigem)
    End Function

    Public Function dsDigital_digital_geral_cliente(ByVal wc_registro As String, ByVal wn_codorigem As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsDigital_digital_geral_cliente
        Return webservicelocal.dsDigital_digital_geral_cliente(wc_registro, wn_codorigem)
    End Function

    Public Function dsDigital_digital_doc_chaveorigem(ByVal wc_registro As String, ByVal wn_chaveorigem As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsDigital_digital_doc_chaveorigem
        Return webservicelocal.dsDigital_digital_doc_chaveorigem(wc_registro, wn_chaveorigem)
    End Function

    Public Function dsDigital_digital_origem(ByVal wc_registro As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsDigital_digital_origem
        Return webservicelocal.dsDigital_digital_origem(wc_registro)
    End Function

    Public Function dsDigital_digital_extensao(ByVal wc_registro As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsDigital_digital_extensao
        Return webservicelocal.dsDigital_digital_extensao(wc_registro)
    End Function

    Public Function frmDigital_incluir(ByVal wc_registro As String, ByVal wn_origem As Integer, ByVal wn_codorigem As Integer, ByVal wn_coddoc As Integer, ByVal wn_chaveextensao As Integer, ByVal wc_prefixoarqinclusao As String, ByVal wc_extensaoarquivo As String, ByVal wc_obs As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmDigital_incluir
        Return webservicelocal.frmDigital_incluir(wc_registro, wn_origem, wn_codorigem, wn_coddoc, wn_chaveextensao, wc_prefixoarqinclusao, wc_extensaoarquivo, wc_obs)
    End Function

    Public Function frmDigital_alterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wn_coddoc As Integer, ByVal wc_obs As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmDigital_alterar
        Return webservicelocal.frmDigital_alterar(wc_registro, wn_chave, wn_coddoc, wc_obs)
    End Function

    Public Function dsDigital_verifica_existe(ByVal wc_registro As String, ByVal wn_origem As Integer, ByVal wn_codorigem As Integer) As Boolean Implements webSyteLio.ServiceSoap.dsDigital_verifica_existe
        Return webservicelocal.dsDigital_verifica_existe(wc_registro, wn_origem, wn_codorigem)
    End Function

    Public Function frmDigitalTipoDocumento_IncluirAlterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wn_chaveorigem As Integer, ByVal wc_descricao As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmDigitalTipoDocumento_IncluirAlterar
        Return webservicelocal.frmDigitalTipoDocumento_IncluirAlterar(wc_registro, wn_chave, wn_chaveorigem, wc_descricao)
    End Function

    Public Function dsDigital_CarregaEmails(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsDigital_CarregaEmails
        Return webservicelocal.dsDigital_CarregaEmails(wc_registro, wn_codcli)
    End Function

    Public Function dsDigital_lote_exclusao(ByVal wc_registro As String, ByVal wd_data As Date, ByVal wn_codorigem As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsDigital_lote_exclusao
        Return webservicelocal.dsDigital_lote_exclusao(wc_registro, wd_data, wn_codorigem)
    End Function

    Public Function dsCadastros_ramos(ByVal wc_registro As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsCadastros_ramos
        Return webservicelocal.dsCadastros_ramos(wc_registro)
    End Function

    Public Function dsCadastros_ramos_tipo(ByVal wc_registro As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsCadastros_ramos_tipo
        Return webservicelocal.dsCadastros_ramos_tipo(wc_registro)
    End Function

    Public Function dsCadastros_ramos_codigo(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsCadastros_ramos_codigo
        Return webservicelocal.dsCadastros_ramos_codigo(wc_registro, wn_codigo)
    End Function

    Public Function dsCadastros_ramos_compativel(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsCadastros_ramos_compativel
        Return webservicelocal.dsCadastros_ramos_compativel(wc_registro, wn_codigo)
    End Function

    Public Function frmRamos_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_tipo As Integer, ByVal wn_iof As Single, ByVal wn_iss As Single, ByVal wl_renovar As Boolean) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmRamos_IncluirAlterar
        Return webservicelocal.frmRamos_IncluirAlterar(wc_registro, wn_codigo, wc_descricao, wn_tipo, wn_iof, wn_iss, wl_renovar)
    End Function

    Public Function frmRamos_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmRamos_Excluir
        Return webservicelocal.frmRamos_Excluir(wc_registro, wn_codigo)
    End Function

    Public Function dsCadastros_produtores_resumo(ByVal wc_registro As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsCadastros_produtores_resumo
        Return webservicelocal.dsCadastros_produtores_resumo(wc_registro)
    End Function

    Public Function frmAcessorios_IncluirAlterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wc_descricao As String, ByVal wn_tipo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmAcessorios_IncluirAlterar
        Return webservicelocal.frmAcessorios_IncluirAlterar(wc_registro, wn_chave, wc_descricao, wn_tipo)
    End Function

    Public Function frmSeguradoras_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_obs As String, ByVal wc_fone24horas As String, ByVal wl_endereco As Boolean, ByVal wl_fone As Boolean, ByVal wl_internet As Boolean, ByVal wl_contato As Boolean, ByVal ds As System.Data.DataSet) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmSeguradoras_IncluirAlterar
        Return webservicelocal.frmSeguradoras_IncluirAlterar(wc_registro, wn_codigo, wc_descricao, wc_obs, wc_fone24horas, wl_endereco, wl_fone, wl_internet, wl_contato, ds)
    End Function

    Public Function frmSeguradoras_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmSeguradoras_Excluir
        Return webservicelocal.frmSeguradoras_Excluir(wc_registro, wn_codigo)
    End Function

    Public Function frmProdutos_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_codramo As Integer, ByVal wn_codseguradora As Integer, ByVal wc_descricao As String, ByVal wl_produtoitem As Boolean) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmProdutos_IncluirAlterar
        Return webservicelocal.frmProdutos_IncluirAlterar(wc_registro, wn_codigo, wn_codramo, wn_codseguradora, wc_descricao, wl_produtoitem)
    End Function

    Public Function frmTipoEndosso_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_codramo As Integer, ByVal wl_cancela As Boolean, ByVal wc_descricao As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmTipoEndosso_IncluirAlterar
        Return webservicelocal.frmTipoEndosso_IncluirAlterar(wc_registro, wn_codigo, wn_codramo, wl_cancela, wc_descricao)
    End Function

    Public Function frmProdutores_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_nome As String, ByVal wc_nomecompleto As String, ByVal wc_email As String, ByVal wc_fones As String, ByVal wc_obs As String, ByVal wn_rateiopadrao As Single, ByVal wc_nomemail As String, ByVal wc_doc As String, ByVal wc_smtp As String, ByVal wn_porta As Integer, ByVal wc_senha As String, ByVal wl_ssl As Boolean, ByVal wl_rateiopl As Boolean, ByVal wc_usuarioalternativo As String, ByVal wc_favorecido As String, ByVal wn_pessoa As Integer, ByVal wc_cpfcnpj As String, ByVal wn_codbanco As Integer, ByVal wc_agencia As String, ByVal wc_conta As String, ByVal wn_codchavepix As Integer, ByVal wc_chavepix As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmProdutores_IncluirAlterar
        Return webservicelocal.frmProdutores_IncluirAlterar(wc_registro, wn_codigo, wc_nome, wc_nomecompleto, wc_email, wc_fones, wc_obs, wn_rateiopadrao, wc_nomemail, wc_doc, wc_smtp, wn_porta, wc_senha, wl_ssl, wl_rateiopl, wc_usuarioalternativo, wc_favorecido, wn_pessoa, wc_cpfcnpj, wn_codbanco, wc_agencia, wc_conta, wn_codchavepix, wc_chavepix)
    End Function

    Public Function frmConfiguraLicenciamento_salvar(ByVal wc_registro As String, ByVal tbLicenciamento As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmConfiguraLicenciamento_salvar
        Return webservicelocal.frmConfiguraLicenciamento_salvar(wc_registro, tbLicenciamento)
    End Function

    Public Function frmEnvelopes_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_largura As Integer, ByVal wn_altura As Integer, ByVal wc_imprimelogo As String, ByVal wc_imprimerodape As String, ByVal wc_usacorretora As String, ByVal wc_corretora As String, ByVal wc_endereco As String, ByVal wn_orientacao As Integer, ByVal wn_subir As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmEnvelopes_IncluirAlterar
        Return webservicelocal.frmEnvelopes_IncluirAlterar(wc_registro, wn_codigo, wc_descricao, wn_largura, wn_altura, wc_imprimelogo, wc_imprimerodape, wc_usacorretora, wc_corretora, wc_endereco, wn_orientacao, wn_subir)
    End Function

    Public Function frmEnvelopes_DefinirPadrao(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmEnvelopes_DefinirPadrao
        Return webservicelocal.frmEnvelopes_DefinirPadrao(wc_registro, wn_codigo)
    End Function

    Public Function frmEnvelopeOutros_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_linha1 As String, ByVal wc_linha2 As String, ByVal wc_linha3 As String, ByVal wc_linha4 As String, ByVal wc_linha5 As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmEnvelopeOutros_IncluirAlterar
        Return webservicelocal.frmEnvelopeOutros_IncluirAlterar(wc_registro, wn_codigo, wc_linha1, wc_linha2, wc_linha3, wc_linha4, wc_linha5)
    End Function

    Public Function frmBancos_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_operacao As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmBancos_IncluirAlterar
        Return webservicelocal.frmBancos_IncluirAlterar(wc_registro, wn_codigo, wc_descricao, wc_operacao)
    End Function

    Public Function dsSeguradora_fichacompleta(ByVal wc_registro As String, ByVal wn_codseguradora As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsSeguradora_fichacompleta
        Return webservicelocal.dsSeguradora_fichacompleta(wc_registro, wn_codseguradora)
    End Function

    Public Function frmStatusProspect_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmStatusProspect_IncluirAlterar
        Return webservicelocal.frmStatusProspect_IncluirAlterar(wc_registro, wn_codigo, wc_descricao)
    End Function

    Public Function frmGrade_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wc_descricao As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmGrade_IncluirAlterar
        Return webservicelocal.frmGrade_IncluirAlterar(wc_registro, wn_codigo, wn_ramo, wn_seguradora, wc_descricao)
    End Function

    Public Function frmGrade_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmGrade_Excluir
        Return webservicelocal.frmGrade_Excluir(wc_registro, wn_codigo)
    End Function

    Public Function frmGradeComissao_Manutencao(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal tbcomissao As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmGradeComissao_Manutencao
        Return webservicelocal.frmGradeComissao_Manutencao(wc_registro, wn_codigo, tbcomissao)
    End Function

    Public Function frmRecibos_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_nome As String, ByVal wc_titulo As String, ByVal wc_obs As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmRecibos_IncluirAlterar
        Return webservicelocal.frmRecibos_IncluirAlterar(wc_registro, wn_codigo, wc_nome, wc_titulo, wc_obs)
    End Function

    Public Function frmFormaPagamentoSeguro_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_tipodado As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmFormaPagamentoSeguro_IncluirAlterar
        Return webservicelocal.frmFormaPagamentoSeguro_IncluirAlterar(wc_registro, wn_codigo, wc_descricao, wc_tipodado)
    End Function

    Public Function frmProdutores_AlterarStatus(ByVal wc_registro As String, ByVal wn_novostatus As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmProdutores_AlterarStatus
        Return webservicelocal.frmProdutores_AlterarStatus(wc_registro, wn_novostatus, wn_codigo)
    End Function

    Public Function frmProdutores_Transferencia(ByVal wc_registro As String, ByVal wn_codprodorigem As Integer, ByVal wn_codproddestino As Integer, ByVal wc_clientes As String, ByVal wc_seguros As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmProdutores_Transferencia
        Return webservicelocal.frmProdutores_Transferencia(wc_registro, wn_codprodorigem, wn_codproddestino, wc_clientes, wc_seguros)
    End Function

    Public Function frmStatusCliente_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_operacao As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmStatusCliente_IncluirAlterar
        Return webservicelocal.frmStatusCliente_IncluirAlterar(wc_registro, wn_codigo, wc_descricao, wc_operacao)
    End Function

    Public Function frmProdutores_AssinaturaIncluir(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_imagem As Object) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmProdutores_AssinaturaIncluir
        Return webservicelocal.frmProdutores_AssinaturaIncluir(wc_registro, wn_codigo, wc_imagem)
    End Function

    Public Function frmProdutores_AssinaturaLimpar(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmProdutores_AssinaturaLimpar
        Return webservicelocal.frmProdutores_AssinaturaLimpar(wc_registro, wn_codigo)
    End Function

    Public Function frmFaixaRenda_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_operacao As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmFaixaRenda_IncluirAlterar
        Return webservicelocal.frmFaixaRenda_IncluirAlterar(wc_registro, wn_codigo, wc_descricao, wc_operacao)
    End Function

    Public Function frmTipoFranquia_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_operacao As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmTipoFranquia_IncluirAlterar
        Return webservicelocal.frmTipoFranquia_IncluirAlterar(wc_registro, wn_codigo, wc_descricao, wc_operacao)
    End Function

    Public Function frmProdutores_DefinirPadrao(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmProdutores_DefinirPadrao
        Return webservicelocal.frmProdutores_DefinirPadrao(wc_registro, wn_codigo)
    End Function

    Public Function frmSubtipoChamado_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_tipo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmSubtipoChamado_IncluirAlterar
        Return webservicelocal.frmSubtipoChamado_IncluirAlterar(wc_registro, wn_codigo, wc_descricao, wn_tipo)
    End Function

    Public Function dsChamados_chamados(ByVal wc_registro As String, ByVal wn_usuario1 As Integer, ByVal wn_usuario2 As Integer, ByVal wn_status1 As Integer, ByVal wn_status2 As Integer, ByVal wd_data1 As Date, ByVal wd_data2 As Date, ByVal wn_codcliente As Integer, ByVal wn_codfornecedor As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsChamados_chamados
        Return webservicelocal.dsChamados_chamados(wc_registro, wn_usuario1, wn_usuario2, wn_status1, wn_status2, wd_data1, wd_data2, wn_codcliente, wn_codfornecedor)
    End Function

    Public Function frmChamado_Incluir(ByVal wc_registro As String, ByVal wn_usuario As Integer, ByVal wn_tipo As Integer, ByVal wn_subtipo As Integer, ByVal wn_fecha As Integer, ByVal wd_dataresolve As Date, ByVal wn_usuarioresolve As Integer, ByVal wc_descricao As String, ByVal wn_codcliente As Integer, ByVal wn_status As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmChamado_Incluir
        Return webservicelocal.frmChamado_Incluir(wc_registro, wn_usuario, wn_tipo, wn_subtipo, wn_fecha, wd_dataresolve, wn_usuarioresolve, wc_descricao, wn_codcliente, wn_status)
    End Function

    Public Function frmChamado_Alterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmChamado_Alterar
        Return webservicelocal.frmChamado_Alterar(wc_registro, wn_codigo, wc_descricao)
    End Function

    Public Function frmChamado_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmChamado_Excluir
        Return webservicelocal.frmChamado_Excluir(wc_registro, wn_codigo)
    End Function

    Public Function frmChamadoMovimento_Incluir(ByVal wc_registro As String, ByVal wn_codigochamado As Integer, ByVal wc_descricao As String, ByVal wn_usuariocadastro As Integer, ByVal wn_usuarioatual As Integer, ByVal wn_usuarioantes As Integer, ByVal wd_dtatual As Date, ByVal wd_dtantes As Date, ByVal wn_codstatus As Integer, ByVal wl_atualizarcabec As Boolean, ByVal wn_codsubtipo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmChamadoMovimento_Incluir
        Return webservicelocal.frmChamadoMovimento_Incluir(wc_registro, wn_codigochamado, wc_descricao, wn_usuariocadastro, wn_usuarioatual, wn_usuarioantes, wd_dtatual, wd_dtantes, wn_codstatus, wl_atualizarcabec, wn_codsubtipo)
    End Function

    Public Function frmChamado_ExcluirMovimento(ByVal wc_registro As String, ByVal wn_codigomovimento As Integer, ByVal wn_codigochamado As Integer, ByVal wn_usuarioresolve As Integer, ByVal wd_dtresolve As Date) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmChamado_ExcluirMovimento
        Return webservicelocal.frmChamado_ExcluirMovimento(wc_registro, wn_codigomovimento, wn_codigochamado, wn_usuarioresolve, wd_dtresolve)
    End Function

    Public Function frmCoresChamados(ByVal wc_registro As String, ByVal wn_codusuario As Integer, ByVal wl_avisochamadoinicial As Boolean) As Integer Implements webSyteLio.ServiceSoap.frmCoresChamados
        Return webservicelocal.frmCoresChamados(wc_registro, wn_codusuario, wl_avisochamadoinicial)
    End Function

    Public Function frmChamadoMovimento_Alterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codigocabec As Integer, ByVal wl_aterarcabec As Boolean) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmChamadoMovimento_Alterar
        Return webservicelocal.frmChamadoMovimento_Alterar(wc_registro, wn_codigo, wc_descricao, wn_codigocabec, wl_aterarcabec)
    End Function

    Public Function frmChamadoTipo_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_operacao As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmChamadoTipo_IncluirAlterar
        Return webservicelocal.frmChamadoTipo_IncluirAlterar(wc_registro, wn_codigo, wc_descricao, wc_operacao)
    End Function

    Public Function frmChamadoTipo_Excluir(ByVal wc_registro As String, ByVal wn_codigotipo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmChamadoTipo_Excluir
        Return webservicelocal.frmChamadoTipo_Excluir(wc_registro, wn_codigotipo)
    End Function

    Public Function frmChamado_AlterarSubTipo(ByVal wc_registro As String, ByVal wn_codigochamado As Integer, ByVal wn_codigosubtipo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmChamado_AlterarSubTipo
        Return webservicelocal.frmChamado_AlterarSubTipo(wc_registro, wn_codigochamado, wn_codigosubtipo)
    End Function

    Public Function dsCliente_clientes(ByVal wc_registro As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsCliente_clientes
        Return webservicelocal.dsCliente_clientes(wc_registro)
    End Function

    Public Function dsCliente_clientes_busca_detalhada(ByVal wc_registro As String, ByVal wn_tipo As Integer, ByVal wc_descricao As String, ByVal wn_codigo As Integer, ByVal wd_data1 As Date, ByVal wd_data2 As Date, ByVal wn_codtipo1 As Integer, ByVal wn_codtipo2 As Integer, ByVal wn_codtipo3 As Integer, ByVal wn_codtipo4 As Integer, ByVal wn_codtipo5 As Integer, ByVal wn_codtipo6 As Integer, ByVal wn_codtipo7 As Integer, ByVal wn_soclientesdoprodutor As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsCliente_clientes_busca_detalhada
        Return webservicelocal.dsCliente_clientes_busca_detalhada(wc_registro, wn_tipo, wc_descricao, wn_codigo, wd_data1, wd_data2, wn_codtipo1, wn_codtipo2, wn_codtipo3, wn_codtipo4, wn_codtipo5, wn_codtipo6, wn_codtipo7, wn_soclientesdoprodutor)
    End Function

    Public Function dsCliente_atipocliente(ByVal wc_registro As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsCliente_atipocliente
        Return webservicelocal.dsCliente_atipocliente(wc_registro)
    End Function

    Public Function dsCliente_fichacompleta(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wn_seguros As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsCliente_fichacompleta
        Return webservicelocal.dsCliente_fichacompleta(wc_registro, wn_codcli, wn_seguros)
    End Function

    Public Function dsCliente_ficharesumo(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsCliente_ficharesumo
        Return webservicelocal.dsCliente_ficharesumo(wc_registro, wn_codcli)
    End Function

    Public Function dsCliente_verifica_cpf_cadastrado(ByVal wc_registro As String, ByVal wc_cpf As String, ByVal wn_codcli As Integer) As Boolean Implements webSyteLio.ServiceSoap.dsCliente_verifica_cpf_cadastrado
        Return webservicelocal.dsCliente_verifica_cpf_cadastrado(wc_registro, wc_cpf, wn_codcli)
    End Function

    Public Function dsCliente_verifica_cnpj_cadastrado(ByVal wc_registro As String, ByVal wc_cnpj As String, ByVal wn_codcli As Integer) As Boolean Implements webSyteLio.ServiceSoap.dsCliente_verifica_cnpj_cadastrado
        Return webservicelocal.dsCliente_verifica_cnpj_cadastrado(wc_registro, wc_cnpj, wn_codcli)
    End Function

    Public Function frmClientes_Salvar(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wl_cliente As Boolean, ByVal wl_endereco As Boolean, ByVal wl_fone As Boolean, ByVal wl_internet As Boolean, ByVal wl_conta As Boolean, ByVal wl_cartao As Boolean, ByVal ds As System.Data.DataSet) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmClientes_Salvar
        Return webservicelocal.frmClientes_Salvar(wc_registro, wn_codcli, wl_cliente, wl_endereco, wl_fone, wl_internet, wl_conta, wl_cartao, ds)
    End Function

    Public Function dsCliente_relacionamentos(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsCliente_relacionamentos
        Return webservicelocal.dsCliente_relacionamentos(wc_registro, wn_codcli)
    End Function

    Public Function frmRelacionamentos_Incluir(ByVal wc_registro As String, ByVal wn_codclirelaciona As Integer, ByVal wn_codcli As Integer, ByVal wn_codtiporelacao As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmRelacionamentos_Incluir
        Return webservicelocal.frmRelacionamentos_Incluir(wc_registro, wn_codclirelaciona, wn_codcli, wn_codtiporelacao)
    End Function

    Public Function frmRelacionamentos_Alterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wn_codtiporelacao As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmRelacionamentos_Alterar
        Return webservicelocal.frmRelacionamentos_Alterar(wc_registro, wn_chave, wn_codtiporelacao)
    End Function

    Public Function web_acesso_produtor_cliente(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wn_codprod As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.web_acesso_produtor_cliente
        Return webservicelocal.web_acesso_produtor_cliente(wc_registro, wn_codcli, wn_codprod)
    End Function

    Public Function web_acesso_produtor_seguros(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wn_codprod As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.web_acesso_produtor_seguros
        Return webservicelocal.web_acesso_produtor_seguros(wc_registro, wn_codcli, wn_codprod)
    End Function

    Public Function frmCliente_Excluir(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmCliente_Excluir
        Return webservicelocal.frmCliente_Excluir(wc_registro, wn_codcli)
    End Function

    Public Function dsCliente_relacaoimpficha(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsCliente_relacaoimpficha
        Return webservicelocal.dsCliente_relacaoimpficha(wc_registro, wn_codcli)
    End Function

    Public Function dsCliente_camposimpficha(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsCliente_camposimpficha
        Return webservicelocal.dsCliente_camposimpficha(wc_registro, wn_codcli)
    End Function

    Public Function dsCliente_vinculos(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsCliente_vinculos
        Return webservicelocal.dsCliente_vinculos(wc_registro, wn_codcli)
    End Function

    Public Function dsCliente_relacionamentos_dados_completos(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsCliente_relacionamentos_dados_completos
        Return webservicelocal.dsCliente_relacionamentos_dados_completos(wc_registro, wn_codcli)
    End Function

    Public Function dsCliente_verifica_codigo_cadastrado(ByVal wc_registro As String, ByVal wc_codigo As String, ByVal wn_codcli As Integer) As Boolean Implements webSyteLio.ServiceSoap.dsCliente_verifica_codigo_cadastrado
        Return webservicelocal.dsCliente_verifica_codigo_cadastrado(wc_registro, wc_codigo, wn_codcli)
    End Function

    Public Function frmAlteraDataCadastroCliente_Salvar(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wd_data As Date) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmAlteraDataCadastroCliente_Salvar
        Return webservicelocal.frmAlteraDataCadastroCliente_Salvar(wc_registro, wn_codcli, wd_data)
    End Function

    Public Function dsBaixaComissao(ByVal wc_registro As String, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_seguradora As Integer, ByVal wc_cliente As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsBaixaComissao
        Return webservicelocal.dsBaixaComissao(wc_registro, wd_inicio, wd_final, wn_seguradora, wc_cliente)
    End Function

    Public Function dsEstornaBaixaComissao(ByVal wc_registro As String, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_seguradora As Integer, ByVal wc_cliente As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsEstornaBaixaComissao
        Return webservicelocal.dsEstornaBaixaComissao(wc_registro, wd_inicio, wd_final, wn_seguradora, wc_cliente)
    End Function

    Public Function frmLancaComissaoLivre_Salvar(ByVal wc_registro As String, ByVal wn_codprod As Integer, ByVal wd_vencimento As Date, ByVal wn_valor As Single, ByVal wc_descricao As String, ByVal wl_baixado As Boolean, ByVal wn_usuario As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmLancaComissaoLivre_Salvar
        Return webservicelocal.frmLancaComissaoLivre_Salvar(wc_registro, wn_codprod, wd_vencimento, wn_valor, wc_descricao, wl_baixado, wn_usuario)
    End Function

    Public Function frmBaixaComissao_Baixar(ByVal wc_registro As String, ByVal wn_usuario As Integer, ByVal wn_impostoretido As Single, ByVal tbBaixa As System.Data.DataTable) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmBaixaComissao_Baixar
        Return webservicelocal.frmBaixaComissao_Baixar(wc_registro, wn_usuario, wn_impostoretido, tbBaixa)
    End Function

    Public Function frmBaixaComissaoAlteraDataPrevista(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wd_dataprevista As Date) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmBaixaComissaoAlteraDataPrevista
        Return webservicelocal.frmBaixaComissaoAlteraDataPrevista(wc_registro, wn_codigo, wd_dataprevista)
    End Function

    Public Function frmBaixaComissaoCancelar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_motivo As String) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmBaixaComissaoCancelar
        Return webservicelocal.frmBaixaComissaoCancelar(wc_registro, wn_codigo, wc_motivo)
    End Function

    Public Function frmEstonarComissao_Confirma(ByVal wc_registro As String, ByVal wn_usuario As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmEstonarComissao_Confirma
        Return webservicelocal.frmEstonarComissao_Confirma(wc_registro, wn_usuario, wn_codigo)
    End Function

    Public Function dsExtratoProdutor(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codprod As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.dsExtratoProdutor
        Return webservicelocal.dsExtratoProdutor(wc_registro, wd_dtinicio, wd_dtfinal, wn_codprod)
    End Function

    Public Function frmExtratoProdutor_Excluir(ByVal wc_registro As String, ByVal wn_codprodutor As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmExtratoProdutor_Excluir
        Return webservicelocal.frmExtratoProdutor_Excluir(wc_registro, wn_codprodutor, wn_codigo)
    End Function

    Public Function frmContaCorrenteProdutor_Lancar(ByVal wc_registro As String, ByVal wn_codprod As Integer, ByVal wc_descricao As String, ByVal wc_tipodc As String, ByVal wn_valor As Single, ByVal wn_codusuario As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmContaCorrenteProdutor_Lancar
        Return webservicelocal.frmContaCorrenteProdutor_Lancar(wc_registro, wn_codprod, wc_descricao, wc_tipodc, wn_valor, wn_codusuario)
    End Function

    Public Function dsPagamentosProdutores(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codprod As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsPagamentosProdutores
        Return webservicelocal.dsPagamentosProdutores(wc_registro, wd_dtinicio, wd_dtfinal, wn_codprod)
    End Function

    Public Function frmPagarProdutor_Confirma(ByVal wc_registro As String, ByVal wn_codprod As Integer, ByVal wc_descricao As String, ByVal wn_valor As Single, ByVal wn_codusuario As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmPagarProdutor_Confirma
        Return webservicelocal.frmPagarProdutor_Confirma(wc_registro, wn_codprod, wc_descricao, wn_valor, wn_codusuario)
    End Function

    Public Function frmPagamentosProdutores_Cancelar(ByVal wc_registro As String, ByVal wn_codprod As Integer, ByVal wn_codigo As Integer, ByVal wn_valor As Single, ByVal wn_codusuario As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmPagamentosProdutores_Cancelar
        Return webservicelocal.frmPagamentosProdutores_Cancelar(wc_registro, wn_codprod, wn_codigo, wn_valor, wn_codusuario)
    End Function

    Public Function frmEstonarComissaoCancelada_Confirma(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmEstonarComissaoCancelada_Confirma
        Return webservicelocal.frmEstonarComissaoCancelada_Confirma(wc_registro, wn_codigo)
    End Function

    Public Function frmBaixaComissao_ExcluirExtra(ByVal wc_registro As String, ByVal wn_codcabec As Integer) As System.Data.DataTable Implements webSyteLio.ServiceSoap.frmBaixaComissao_ExcluirExtra
        Return webservicelocal.frmBaixaComissao_ExcluirExtra(wc_registro, wn_codcabec)
    End Function

    Public Function dsDadosAjusteComissaoFatura(ByVal wc_registro As String, ByVal wn_codcabec As Integer) As System.Data.DataSet Implements webSyteLio.ServiceSoap.dsDadosAjusteComissaoFatura
        Return webservicelocal.dsDadosAjusteComissaoFatura(wc_registro, wn_codcabec)
    End Function

End Class
