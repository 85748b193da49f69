' Declares the SOAP contract for the remote service: each member is one request and reply
' exchange, and the reply is a DataTable, a DataSet, a Boolean or an Integer. Each Action is the
' contract namespace followed by the member's own name. The XmlSerializer formats the messages, so
' member names, parameter names, parameter types and declared order all shape the XML, and any
' edit here must be matched by the service. Every member except testar_conexao takes the String
' wc_registro first. The contract holds no state: rows go out as DataTable or DataSet arguments
' and come back the same way.
Namespace webSyteLio
	
	''' <summary>
	''' ConfigurationName is the name a client endpoint's contract setting must use to bind to this
	''' interface. Namespace is the XML namespace of every request and reply wrapper. Every member
	''' sets ReplyAction to "*", so the action header of a reply is not matched against a fixed
	''' value. SupportFaults:=true lets the XmlSerializer also handle declared fault details. No
	''' FaultContract is declared here, so a SOAP fault from the service reaches the caller as a
	''' FaultException.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.ServiceModel.ServiceContractAttribute(Namespace:="http://www.brokerdesk.example/", ConfigurationName:="webSyteLio.ServiceSoap")>  _
	Public Interface ServiceSoap
		
		''' <summary>
		''' The reply is a DataTable even for a write, so any outcome has to be read from its rows,
		''' and this contract does not fix their columns. Renaming wn_chave or wc_resposta changes
		''' the element names written into the request body.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmPerfilAlterarResposta_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmPerfilAlterarResposta_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wc_resposta As String) As System.Data.DataTable
		
		''' <summary>
		''' Same leading pair as frmPerfilAlterarResposta_Salvar, but without the text. The two
		''' payloads look alike, and only the Action and the wrapper element, which comes from the
		''' member name, tell them apart.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmPerfilExcluirResposta_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmPerfilExcluirResposta_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer) As System.Data.DataTable
		
		''' <summary>
		''' No separate include-or-change flag is declared, so any choice between the two paths can
		''' depend only on the values of wn_chave and wc_descricao, or on data the service already
		''' holds.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmQuestionario_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmQuestionario_IncluirAlterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wc_descricao As String) As System.Data.DataTable
		
		''' <summary>
		''' Deletion by one Integer key. The contract does no validation of its own, so a 0 or
		''' unknown key is sent unchanged.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmQuestionario_Excluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmQuestionario_Excluir(ByVal wc_registro As String, ByVal wn_chave As Integer) As System.Data.DataTable
		
		''' <summary>
		''' If the reply carries no table, the deserialized value can be Nothing, so callers should
		''' test for it before reading Rows.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsPerfil_PerguntasQuestionario", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsPerfil_PerguntasQuestionario(ByVal wc_registro As String, ByVal wn_chave As Integer) As System.Data.DataTable
		
		''' <summary>
		''' tbPerguntas is written through DataTable's own XML writer, which emits the schema plus a
		''' diffgram. A table with an empty TableName cannot be written, so the call fails on the
		''' client before anything is sent.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmQuestionarioPerguntas_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmQuestionarioPerguntas_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal tbPerguntas As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Both Dates are sent even when wl_periodo is False, because the XmlSerializer writes
		''' value types unconditionally. A caller with no period still has to supply some Date
		''' value.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsProspect_Visualizar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsProspect_Visualizar(ByVal wc_registro As String, ByVal wl_periodo As Boolean, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_produtor As Integer, ByVal wn_statusprospect As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Keyed by a movement code rather than the wn_chaveproposta that the neighbouring prospect
		''' calls take. Both are Integers, so nothing at compile time stops one being passed for the
		''' other.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmProspect_ExcluirMovimento", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmProspect_ExcluirMovimento(ByVal wc_registro As String, ByVal wn_codigomovimento As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Date and hour travel apart: wd_dataprospeccao is a DateTime and carries its own time
		''' part, while wc_horaprospeccao carries a second, textual time beside it.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmProspect_Incluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmProspect_Incluir(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wc_descricao As String, ByVal wn_usuariocadastro As Integer, ByVal wd_dataprospeccao As Date, ByVal wc_horaprospeccao As String) As System.Data.DataTable
		
		''' <summary>
		''' Two adjacent Integers, the key and then the status code. Swapping them compiles and
		''' still produces a well-formed request with each value in the other element.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmProspect_AlteraStatus", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmProspect_AlteraStatus(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_codstatusprospect As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Uses the same wn_chaveproposta element name as the prospect writes above, so one Integer
		''' key feeds the read and the writes.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsProspect_UnicaProposta", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsProspect_UnicaProposta(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Unlike frmProspect_Incluir, this call carries no user, date or hour, so the caller
		''' supplies only the key and the new description.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmProspect_AlteraMovimento", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmProspect_AlteraMovimento(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As System.Data.DataTable
		
		''' <summary>
		''' The branch code is named wn_ramo here and wn_codramo in several other calls. Each
		''' element name follows its own declaration, so the two spellings are not interchangeable
		''' in a hand-built request.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSeguros_clausulas_ordem", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSeguros_clausulas_ordem(ByVal wc_registro As String, ByVal wn_ramo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wc_tabela is free text, so the contract cannot limit it to the values the service
		''' accepts. A misspelt value is sent as is, and any rejection comes back in the reply or as
		''' a fault.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmCoberturasClausulas_OrdemAlfa", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmCoberturasClausulas_OrdemAlfa(ByVal wc_registro As String, ByVal wn_codramo As Integer, ByVal wc_tabela As String) As System.Data.DataTable
		
		''' <summary>
		''' wn_chave and wn_ramo are adjacent Integers, and wc_descricao and wc_obs are adjacent
		''' Strings. Either pair can be swapped without a compile error.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmClausulas_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmClausulas_IncluirAlterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wn_ramo As Integer, ByVal wc_descricao As String, ByVal wc_obs As String, ByVal wl_padrao As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' Same parameters as dsSeguros_clausulas_ordem. Only the Action and wrapper name tell the
		''' service which list to send back.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSeguros_coberturas_ordem", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSeguros_coberturas_ordem(ByVal wc_registro As String, ByVal wn_ramo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wn_is, wn_premio and wn_franquia are Single, which keeps about seven significant digits:
		''' 1234567.89 is held as 1234567.875 before it is sent, and larger amounts lose more. The
		''' three are also adjacent, so they swap silently.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmCoberturas_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmCoberturas_IncluirAlterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wn_ramo As Integer, ByVal wc_descricao As String, ByVal wn_is As Single, ByVal wn_premio As Single, ByVal wn_franquia As Single, ByVal wc_obs As String, ByVal wl_padrao As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' wl_atual is a value type and is always written, so the service receives an explicit True
		''' or False, never a missing filter.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSeguros_arquivo_de_seguros", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSeguros_arquivo_de_seguros(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wl_atual As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' Folder-keyed variant of the call above: one wn_chavepasta replaces the client code and
		''' the flag.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSeguros_arquivo_de_seguros_pasta", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSeguros_arquivo_de_seguros_pasta(ByVal wc_registro As String, ByVal wn_chavepasta As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Takes the same wn_chavepasta as dsSeguros_arquivo_de_seguros_pasta. On the wire the two
		''' differ only in Action and wrapper name.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSeguros_segppasta_chavepasta", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSeguros_segppasta_chavepasta(ByVal wc_registro As String, ByVal wn_chavepasta As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Single-key read by wn_chaveproposta. An Integer key is limited to 2147483647, the
		''' largest value the element can carry.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSeguros_segproposta_chaveproposta", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSeguros_segproposta_chaveproposta(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same request shape as dsSeguros_segproposta_chaveproposta, so calling the wrong one is
		''' not caught at compile time.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSeguros_segitens_chaveproposta", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSeguros_segitens_chaveproposta(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Returns a DataSet, so several related tables can come back in one reply. Three Integer
		''' keys precede the String wc_operacao and can be swapped among themselves without a
		''' compile error.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSeguros_capacompleta", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSeguros_capacompleta(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_chavepasta As Integer, ByVal wn_codramo As Integer, ByVal wc_operacao As String, ByVal wn_codcli As Integer) As System.Data.DataSet
		
		''' <summary>
		''' wn_chaveperfil is the only key. The next call takes exactly the same pair and differs
		''' only by Action and wrapper name.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSeguros_Perfilqitens", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSeguros_Perfilqitens(ByVal wc_registro As String, ByVal wn_chaveperfil As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same arguments as dsSeguros_Perfilqitens; only the member name selects which rows come
		''' back.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSeguros_Segitensperfilaux", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSeguros_Segitensperfilaux(ByVal wc_registro As String, ByVal wn_chaveperfil As Integer) As System.Data.DataTable
		
		''' <summary>
		''' The four adjacent Integers between wc_operacao and tbCapa run ramo, cliente, pasta,
		''' proposta, while dsSeguros_capacompleta takes proposta, pasta, ramo and then cliente. An
		''' argument list copied from one call to the other puts keys into the wrong elements.
		''' tbCapa needs a non-empty TableName.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSeguros_SalvarCapa", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSeguros_SalvarCapa(ByVal wc_registro As String, ByVal wc_operacao As String, ByVal wn_codramo As Integer, ByVal wn_codcli As Integer, ByVal wn_chavepasta As Integer, ByVal wn_chaveproposta As Integer, ByVal tbCapa As System.Data.DataTable, ByVal wn_codusuario As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Branch-keyed read named wn_codramo, unlike wn_ramo in the ordering calls above. The
		''' element name on the wire differs accordingly.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSeguros_Coberturas_Ramo", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSeguros_Coberturas_Ramo(ByVal wc_registro As String, ByVal wn_codramo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same shape as dsSeguros_Coberturas_Ramo; only the member name and Action differ.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSeguros_Clausulas_Ramo", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSeguros_Clausulas_Ramo(ByVal wc_registro As String, ByVal wn_codramo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' As in frmProspect_Incluir, the hour travels as the String wc_hora beside the DateTime
		''' wd_data. The contract does not check that the two agree.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmAlteraStatusProposta_Confirma", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmAlteraStatusProposta_Confirma(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_status As Integer, ByVal wd_data As Date, ByVal wc_motivoinativo As String, ByVal wn_usuario As Integer, ByVal wc_hora As String) As System.Data.DataTable
		
		''' <summary>
		''' One Boolean carries both directions. False is a real value that is always written, not
		''' an omitted argument.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmAlteraBloqueioProposta_Confirma", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmAlteraBloqueioProposta_Confirma(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wl_bloqueio As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' The second Integer here is a client code; in frmPastas_TransferirRamo it is a branch
		''' code. Each sits in a differently named element.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmPastas_TransferirCliente", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmPastas_TransferirCliente(ByVal wc_registro As String, ByVal wn_chavepasta As Integer, ByVal wn_codcli As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same shape as frmPastas_TransferirCliente with wn_codramo as the second key. A caller
		''' that picks the wrong member still sends a valid request.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmPastas_TransferirRamo", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmPastas_TransferirRamo(ByVal wc_registro As String, ByVal wn_chavepasta As Integer, ByVal wn_codramo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' The active state travels as the String wc_ativo, not as a Boolean like wl_padrao
		''' elsewhere, so any text can be sent. wc_tabela is also free text.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmStatus_Coberturas_Clausulas", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmStatus_Coberturas_Clausulas(ByVal wc_registro As String, ByVal wc_tabela As String, ByVal wn_chave As Integer, ByVal wc_ativo As String) As System.Data.DataTable
		
		''' <summary>
		''' The new date goes as an xs:dateTime, time part included. Passing Now rather than Today
		''' therefore also sends the current clock time.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmCapaProposta_AlterarDataCadastro", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmCapaProposta_AlterarDataCadastro(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wd_datacadastro As Date) As System.Data.DataTable
		
		''' <summary>
		''' Returns a DataSet for one item. wn_chaveitem and wn_codramo are adjacent Integers and
		''' can be swapped without a compile error.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSeguros_itemautocompleta", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSeguros_itemautocompleta(ByVal wc_registro As String, ByVal wn_chaveitem As Integer, ByVal wn_codramo As Integer) As System.Data.DataSet
		
		''' <summary>
		''' Five adjacent Integers; only their order tells them apart in a call, so swapping
		''' wn_seguradora and wn_ramo still compiles and sends.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsFinanceiroSeguro_comissao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsFinanceiroSeguro_comissao(ByVal wc_registro As String, ByVal wn_codigoproposta As Integer, ByVal wn_codigocliente As Integer, ByVal wn_seguradora As Integer, ByVal wn_ramo As Integer, ByVal wn_produto As Integer) As System.Data.DataSet
		
		''' <summary>
		''' ds is written with its schema and a diffgram that keeps each row's Added, Modified or
		''' Deleted state. Calling AcceptChanges before this call turns every row into Unchanged in
		''' the message. wl_automatica and wl_so_parcelas_cliente are adjacent Booleans that can be
		''' swapped silently.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmFinanceiroSeguroPL_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmFinanceiroSeguroPL_Salvar(ByVal wc_registro As String, ByVal wn_codigocabec As Integer, ByVal wn_replicar As Integer, ByVal wl_automatica As Boolean, ByVal wl_so_parcelas_cliente As Boolean, ByVal wc_tab_pl As String, ByVal ds As System.Data.DataSet, ByVal wl_naoalterarparcelas As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' Deletion by the header key wn_codigocabec, the same element name
		''' frmFinanceiroSeguroPL_Salvar uses.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmFinanceiroSeguro_Excluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmFinanceiroSeguro_Excluir(ByVal wc_registro As String, ByVal wn_codigocabec As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wc_tipodado is a String sent ahead of the Integer key. tbParcela must carry a TableName
		''' to be serialized.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmAlteraParcela_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmAlteraParcela_Salvar(ByVal wc_registro As String, ByVal wc_tipodado As String, ByVal wn_codigo As Integer, ByVal tbParcela As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' A single Date plus key. The Date's Kind decides whether an offset is written with it.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmAlteraDataProducao_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmAlteraDataProducao_Salvar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wd_dataproducao As Date) As System.Data.DataTable
		
		''' <summary>
		''' Five Integers, then two Singles, then four Strings, and each run can be reordered
		''' without a compile error. The Singles keep about seven significant digits, as with
		''' 1234567.89 becoming 1234567.875.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmConfiguraComissaoCabec_IU", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmConfiguraComissaoCabec_IU(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_tipo As Integer, ByVal wn_seguradora As Integer, ByVal wn_ramo As Integer, ByVal wn_produto As Integer, ByVal wn_comissao As Single, ByVal wn_ca As Single, ByVal wc_desconto As String, ByVal wc_caprimeira As String, ByVal wc_esgotamentodif As String, ByVal wc_pliquidadif As String) As System.Data.DataTable
		
		''' <summary>
		''' Deletes by wn_codigo. This is the same element name the include-or-change call uses for
		''' the header key.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmConfiguraComissaoCabec_Excluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmConfiguraComissaoCabec_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Returns a DataSet; its tables and column types come from the schema the service writes
		''' into the reply, not from this contract.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsCalculoItemParcelas", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsCalculoItemParcelas(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataSet
		
		''' <summary>
		''' ds travels with its diffgram, so deleted rows in it are still present in the message as
		''' deletions unless changes were accepted first.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmConfiguraComissaoParcelas_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmConfiguraComissaoParcelas_Salvar(ByVal wc_registro As String, ByVal wn_codigocabec As Integer, ByVal ds As System.Data.DataSet) As System.Data.DataTable
		
		''' <summary>
		''' No key is passed. The rows to save can be identified only through wc_registro, the flag
		''' and what ds itself holds.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmFinanceiroSeguroGrade_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmFinanceiroSeguroGrade_Salvar(ByVal wc_registro As String, ByVal wl_automatica As Boolean, ByVal ds As System.Data.DataSet) As System.Data.DataTable
		
		''' <summary>
		''' The key is named wn_codproposta here and wn_codigoproposta in
		''' dsFinanceiroSeguro_comissao. The spelling is part of each request's element name.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmFinanceiroSeguro_ExcluirTodos", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmFinanceiroSeguro_ExcluirTodos(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable
		
		''' <summary>
		''' The member name and the Action use the same spelling. Renaming only the VB member
		''' changes the request wrapper element while the Action stays, so the two would no longer
		''' agree with the service.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmFinaneiroSeguro_SemMovimento", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmFinaneiroSeguro_SemMovimento(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wl_semmovimento As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' The total travels as a Single while the rows travel as DataTables. The rounded total can
		''' differ from a sum taken over the rows: 1234567.89 is sent as 1234567.875.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmAlteraParcelaComissao_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmAlteraParcelaComissao_Salvar(ByVal wc_registro As String, ByVal wn_codcabec As Integer, ByVal wn_totalcomissao As Single, ByVal tbComParcelas As System.Data.DataTable, ByVal tbComRateio As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' The only payload is tbSegParcelas, so every installment to change has to be a row in it.
		''' An empty table still goes out with its schema.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmAlteraParcelaSeguroMultipla_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmAlteraParcelaSeguroMultipla_Salvar(ByVal wc_registro As String, ByVal tbSegParcelas As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' wn_codigoparcela and wn_nparcela are adjacent Integers. The contract cannot stop the
		''' installment number being sent in the code element.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmParcelasCliente_AlteraVencimento", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmParcelasCliente_AlteraVencimento(ByVal wc_registro As String, ByVal wn_codigoparcela As Integer, ByVal wn_nparcela As Integer, ByVal wd_vencimento As Date) As System.Data.DataTable
		
		''' <summary>
		''' Takes only wn_codcabec. Any new key the service creates can come back only in the
		''' returned rows.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmFinanceiroSeguro_DuplicaLancamento", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmFinanceiroSeguro_DuplicaLancamento(ByVal wc_registro As String, ByVal wn_codcabec As Integer) As System.Data.DataTable
		
		''' <summary>
		''' One Boolean carries both states. Passing False sends an explicit false.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmFinanceiroSeguro_ConfirmarLancamento", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmFinanceiroSeguro_ConfirmarLancamento(ByVal wc_registro As String, ByVal wn_codcabec As Integer, ByVal wl_statusconfirma As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' Same key name, wn_codigoproposta, as dsFinanceiroSeguro_comissao, so the same Integer
		''' can be passed to both.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmFinanceiroSeguroPL_UltimaComissao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmFinanceiroSeguroPL_UltimaComissao(ByVal wc_registro As String, ByVal wn_codigoproposta As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Returns a DataSet for one proposal; callers should look tables up by name rather than by
		''' index if the service's table order is not fixed by this contract.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/ds_FichaSeguroItensEscolha", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function ds_FichaSeguroItensEscolha(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet
		
		''' <summary>
		''' Takes a DataTable of parameters besides the key and flag. tbParametros must have a
		''' non-empty TableName, or serialization fails before the request leaves the client.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsFichaSeguroPrincipal", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsFichaSeguroPrincipal(ByVal wc_registro As String, ByVal wn_codproposta As Integer, ByVal wl_salvarpadrao As Boolean, ByVal tbParametros As System.Data.DataTable) As System.Data.DataSet
		
		''' <summary>
		''' dsFichaSeguroAuto and the seven Ficha calls after it share one request shape,
		''' wc_registro plus wn_codproposta. Only the Action and wrapper element tell the service
		''' which set of tables to return.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsFichaSeguroAuto", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsFichaSeguroAuto(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet
		
		''' <summary>
		''' Same request as dsFichaSeguroAuto; only the member name differs.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsFichaSeguroReLocal", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsFichaSeguroReLocal(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet
		
		''' <summary>
		''' Same request as dsFichaSeguroAuto. The reply DataSet brings its own schema, so column
		''' types come from the service on each call.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsFichaSeguroReDescricao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsFichaSeguroReDescricao(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet
		
		''' <summary>
		''' Same request shape as the other Ficha calls.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsFichaSeguroPessoas", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsFichaSeguroPessoas(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet
		
		''' <summary>
		''' Same request shape as the other Ficha calls; passing another proposal kind's key is not
		''' caught here.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsFichaSeguroFianca", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsFichaSeguroFianca(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet
		
		''' <summary>
		''' Same request shape as the other Ficha calls.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsFichaSeguroViagem", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsFichaSeguroViagem(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet
		
		''' <summary>
		''' Same request shape as the other Ficha calls.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsFichaSeguroConsorcio", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsFichaSeguroConsorcio(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet
		
		''' <summary>
		''' Last of the Ficha calls sharing the wc_registro plus wn_codproposta shape.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsFichaSeguroPrevidencia", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsFichaSeguroPrevidencia(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet
		
		''' <summary>
		''' The dsResumo calls take the same proposal key as the Ficha calls, but each returns a
		''' single DataTable instead of a DataSet.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsResumoAuto", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsResumoAuto(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same request shape as dsResumoAuto.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsResumoLocal", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsResumoLocal(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same request shape as dsResumoAuto.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsResumoDescricao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsResumoDescricao(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same request shape as dsResumoAuto.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsResumoPessoas", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsResumoPessoas(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same request shape as dsResumoAuto; there is no matching Ficha call with this suffix.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsResumoAluguel", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsResumoAluguel(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same request shape as dsResumoAuto.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsResumoViagem", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsResumoViagem(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same request shape as dsResumoAuto.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsResumoConsorcio", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsResumoConsorcio(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Last of the dsResumo calls sharing one request shape.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsResumoPrevidencia", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsResumoPrevidencia(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Client-keyed read of items. The reply is a single DataTable even though it spans a whole
		''' client.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsTodosItens", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsTodosItens(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Sends a lone DataTable and a DataSet. If tbTrueFalse also belongs to dsEnvio, it is
		''' written twice: once as its own element and once inside the set.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmItens_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmItens_Salvar(ByVal wc_registro As String, ByVal wc_operacao As String, ByVal wn_chaveitem As Integer, ByVal tbTrueFalse As System.Data.DataTable, ByVal dsEnvio As System.Data.DataSet) As System.Data.DataTable
		
		''' <summary>
		''' wn_chaveproposta and wn_chaveitem are adjacent Integers, and tbItem and tbCoberturas are
		''' adjacent DataTables. Both pairs can be swapped without a compile error.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmCapaProposta_ItemImportacao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmCapaProposta_ItemImportacao(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_chaveitem As Integer, ByVal tbItem As System.Data.DataTable, ByVal tbCoberturas As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' tbTabelas travels beside four scalars. wn_propostaexcluir and wn_chavepasta are adjacent
		''' Integers, and the flag wl_atual separates them from wn_origem.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/modeluRotinasDados_excluir_proposta", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function modeluRotinasDados_excluir_proposta(ByVal wc_registro As String, ByVal wn_propostaexcluir As Integer, ByVal wn_chavepasta As Integer, ByVal wl_atual As Boolean, ByVal wn_origem As Integer, ByVal tbTabelas As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Item-level counterpart of the proposal deletion above. The same tbTabelas parameter name
		''' is used, so one table object can be passed to both.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/modeluRotinasDados_excluir_item", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function modeluRotinasDados_excluir_item(ByVal wc_registro As String, ByVal wn_chaveitem As Integer, ByVal tbTabelas As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' wc_operacao comes first, then the three-Integer run of proposal key and branch type is
		''' broken by tbTabelas before wn_codusuario.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSeguros_DuplicaProposta", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSeguros_DuplicaProposta(ByVal wc_registro As String, ByVal wc_operacao As String, ByVal wn_chaveproposta As Integer, ByVal wn_tiporamo As Integer, ByVal tbTabelas As System.Data.DataTable, ByVal wn_codusuario As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wn_chaveproposta, wn_chaveitem and wn_nitem are three adjacent Integers and can be
		''' swapped without a compile error.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSeguros_DuplicaItem", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSeguros_DuplicaItem(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_chaveitem As Integer, ByVal wn_nitem As Integer, ByVal tbTabelas As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Same as dsSeguros_DuplicaProposta without wc_operacao. Dropping that first String shifts
		''' every later argument by one position.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSeguros_DuplicaPropostaIdentica", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSeguros_DuplicaPropostaIdentica(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_tiporamo As Integer, ByVal tbTabelas As System.Data.DataTable, ByVal wn_codusuario As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Five Strings in a row, then two Integers. wn_valorwherec1 pairs with wc_campowherec1
		''' only by position, and likewise for the second field.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmCamposExtras_campos", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmCamposExtras_campos(ByVal wc_registro As String, ByVal wc_tabelac As String, ByVal wc_campowherec1 As String, ByVal wc_conector As String, ByVal wc_campowherec2 As String, ByVal wc_orderc As String, ByVal wn_valorwherec1 As Integer, ByVal wn_valorwherec2 As Integer) As System.Data.DataTable
		
		''' <summary>
		''' One field name and one Integer value, in the same order as the first field and value of
		''' frmCamposExtras_campos.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmCamposExtras_conteudo", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmCamposExtras_conteudo(ByVal wc_registro As String, ByVal wc_tabelav As String, ByVal wc_campowherev As String, ByVal wn_valorwherev As Integer) As System.Data.DataTable
		
		''' <summary>
		''' The field here is an Integer wn_campo, not a String name as in the neighbouring calls.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmCamposExtras_combo", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmCamposExtras_combo(ByVal wc_registro As String, ByVal wc_tabelav As String, ByVal wn_campo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' The same three leading arguments as frmCamposExtras_conteudo, plus the table to write
		''' back. tbConteudo needs a TableName.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmCamposExtras_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmCamposExtras_Salvar(ByVal wc_registro As String, ByVal wc_tabelav As String, ByVal wc_campowherev As String, ByVal wn_valorwherev As Integer, ByVal tbConteudo As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' wn_codtipo and wn_codpessoa are adjacent Integers after the description and can be
		''' swapped silently.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmCamposCliente_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmCamposCliente_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codtipo As Integer, ByVal wn_codpessoa As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wc_tipo is a String and wn_codtipo an Integer. Both are sent, and the contract has no
		''' link between them. tbRamos needs a TableName.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmCamposCapaItem_Incluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmCamposCapaItem_Incluir(ByVal wc_registro As String, ByVal wc_tipo As String, ByVal wc_descricao As String, ByVal wn_codtipo As Integer, ByVal tbRamos As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Takes no tbRamos, unlike the include call, so a change through this member carries no
		''' branch list.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmCamposCapaItem_Alterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmCamposCapaItem_Alterar(ByVal wc_registro As String, ByVal wc_tipo As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As System.Data.DataTable
		
		''' <summary>
		''' The table is an Integer wn_tabela here, while the other extra-field calls pass a String
		''' table name. The two forms are not interchangeable.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmCamposExtras_ExclusaoADM", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmCamposExtras_ExclusaoADM(ByVal wc_registro As String, ByVal wn_tabela As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wl_naocobertura and wl_naoclausula are adjacent Booleans: passing True, False puts the
		''' True in wl_naocobertura. ds travels with its diffgram.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmPadronizaCoberturaClausula", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmPadronizaCoberturaClausula(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wl_naocobertura As Boolean, ByVal wl_naoclausula As Boolean, ByVal ds As System.Data.DataSet) As System.Data.DataTable
		
		''' <summary>
		''' Returns a DataSet. wn_codprocesso and wn_chaveitem are adjacent Integers and can be
		''' swapped without a compile error.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSinistro_carrega_lista", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSinistro_carrega_lista(ByVal wc_registro As String, ByVal wn_codprocesso As Integer, ByVal wn_chaveitem As Integer) As System.Data.DataSet
		
		''' <summary>
		''' Client-keyed list; the same wn_codcli name as the other client reads.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSinistro_SinistrosCliente", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSinistro_SinistrosCliente(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Keyed by wn_chaveorigem rather than a proposal-named key, so the element name differs
		''' from the other proposal reads.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSinistro_SinistrosProposta", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSinistro_SinistrosProposta(ByVal wc_registro As String, ByVal wn_chaveorigem As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Two Date ranges with three Integers between them. All four Dates are always sent, so a
		''' caller that wants only one range still has to fill the other.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSinistro_Acompanhamento", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSinistro_Acompanhamento(ByVal wc_registro As String, ByVal wd_incio As Date, ByVal wd_final As Date, ByVal wn_status1 As Integer, ByVal wn_status2 As Integer, ByVal wn_codprodutor As Integer, ByVal wd_incioaviso As Date, ByVal wd_finalaviso As Date, ByVal wc_terceiro As String) As System.Data.DataTable
		
		''' <summary>
		''' Returns a DataSet. wn_chaveproposta and wn_codtiporamo are adjacent Integers.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSinistro_carrega_itens", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSinistro_carrega_itens(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_codtiporamo As Integer) As System.Data.DataSet
		
		''' <summary>
		''' wn_qtdterceiros is sent apart from tbTerceiro, so the count and the table's row count
		''' can disagree; the contract does not tie them. Each of the three tables needs its own
		''' non-empty TableName.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmSinistro_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmSinistro_Salvar(ByVal wc_registro As String, ByVal wn_codprocesso As Integer, ByVal wn_chaveproposta As Integer, ByVal wn_codigoitem As Integer, ByVal tbProcesso As System.Data.DataTable, ByVal tbPrejuizo As System.Data.DataTable, ByVal tbTerceiro As System.Data.DataTable, ByVal wn_qtdterceiros As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Deletion keyed by an Integer plus the String wc_tipo, so the same code with another
		''' wc_tipo is a different request.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmSinistroHistorico_Excluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmSinistroHistorico_Excluir(ByVal wc_registro As String, ByVal wn_codigohistorico As Integer, ByVal wc_tipo As String) As System.Data.DataTable
		
		''' <summary>
		''' An include call that still carries wn_codigohistorico. Every request therefore has a
		''' history code element, whatever its value.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmSinistroHistorico_Incluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmSinistroHistorico_Incluir(ByVal wc_registro As String, ByVal wn_codigosinistro As Integer, ByVal wc_descricao As String, ByVal wn_usuariocadastro As Integer, ByVal wd_data As Date, ByVal wn_codigohistorico As Integer, ByVal wc_tipo As String) As System.Data.DataTable
		
		''' <summary>
		''' Single-key deletion. A related history or third-party row is removed only if the service
		''' does so, since those have their own delete calls here.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmSinistro_Excluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmSinistro_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wn_codigo and wn_codtiporamo are adjacent Integers ahead of the description.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmSinistroNatureza_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmSinistroNatureza_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_codtiporamo As Integer, ByVal wc_descricao As String) As System.Data.DataTable
		
		''' <summary>
		''' wc_tipo is the same String parameter the history include and delete calls take.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSinistro_SinistrosCarregaHistorico", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSinistro_SinistrosCarregaHistorico(ByVal wc_registro As String, ByVal wn_codprocesso As Integer, ByVal wc_tipo As String) As System.Data.DataTable
		
		''' <summary>
		''' Four adjacent Strings and no key, so they swap silently and nothing in the request ties
		''' the options to one claim.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmSinistro_GravarOpcoesImpressao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmSinistro_GravarOpcoesImpressao(ByVal wc_registro As String, ByVal wc_coberturas As String, ByVal wc_terceiro As String, ByVal wc_hsegurado As String, ByVal wc_hterceiro As String) As System.Data.DataTable
		
		''' <summary>
		''' Same parameters as frmSinistroHistorico_Incluir except the last, which is an Integer
		''' third-party code instead of the String wc_tipo.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmSinistroHistoricoTerceiro_Incluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmSinistroHistoricoTerceiro_Incluir(ByVal wc_registro As String, ByVal wn_codigosinistro As Integer, ByVal wc_descricao As String, ByVal wn_usuariocadastro As Integer, ByVal wd_data As Date, ByVal wn_codigohistorico As Integer, ByVal wn_codterceiro As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Deletion by wn_codigoterceiro, the key that frmSinistroHistoricoTerceiro_Incluir names
		''' wn_codterceiro. The two element names differ.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmSinistroTerceiro_Excluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmSinistroTerceiro_Excluir(ByVal wc_registro As String, ByVal wn_codigoterceiro As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Returns a DataSet for one claim. The next call takes exactly the same arguments.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsAvisoSinistroAutoImpressao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsAvisoSinistroAutoImpressao(ByVal wc_registro As String, ByVal wn_codigosinistro As Integer) As System.Data.DataSet
		
		''' <summary>
		''' Same request shape as dsAvisoSinistroAutoImpressao; only the member name selects the
		''' reply.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsAvisoSinistroOutrosImpressao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsAvisoSinistroOutrosImpressao(ByVal wc_registro As String, ByVal wn_codigosinistro As Integer) As System.Data.DataSet
		
		''' <summary>
		''' Sends just two Dates, each as xs:dateTime with its time part, so passing Now rather than
		''' Today also sends the clock time.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/testedata_periodo", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function testedata_periodo(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date) As System.Data.DataTable
		
		''' <summary>
		''' Three DataTables. Each is written with its own TableName inside the XML, so the names
		''' the tables carry travel with their rows.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmParametros_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmParametros_Salvar(ByVal wc_registro As String, ByVal tbParametros As System.Data.DataTable, ByVal tbParametrosEmail As System.Data.DataTable, ByVal tbParametrosOpcoes As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Single Integer argument besides wc_registro; any result comes back as rows.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmConverterRegiao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmConverterRegiao(ByVal wc_registro As String, ByVal wn_codigoregiao As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Four DataTables and no scalar key, so the header and its rows are identified only by
		''' what the tables hold. Each needs a non-empty TableName.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmBaixaComissaoAjusteFatura_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmBaixaComissaoAjusteFatura_Salvar(ByVal wc_registro As String, ByVal tbCabec As System.Data.DataTable, ByVal tbComissao As System.Data.DataTable, ByVal tbRateio As System.Data.DataTable, ByVal tbParcela As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' The description and Date follow the key. The Date's Kind decides whether an offset is
		''' written.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmPagamentosProdutores_Editar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmPagamentosProdutores_Editar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wd_data As Date) As System.Data.DataTable
		
		''' <summary>
		''' wn_codprodutor and wn_codigo are adjacent Integers, producer first; swapping them
		''' compiles.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmExtratoProdutor_AlterarData", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmExtratoProdutor_AlterarData(ByVal wc_registro As String, ByVal wn_codprodutor As Integer, ByVal wn_codigo As Integer, ByVal wd_data As Date) As System.Data.DataTable
		
		''' <summary>
		''' wn_status and wn_codprodutor are adjacent Integers, status first.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSaldoProdutores", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSaldoProdutores(ByVal wc_registro As String, ByVal wn_status As Integer, ByVal wn_codprodutor As Integer) As System.Data.DataTable
		
		''' <summary>
		''' The producer key is named wn_codprod here, while some producer calls use wn_codprodutor.
		''' Each name is its own element.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmComissoesProdutorExibirDadosBancarios", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmComissoesProdutorExibirDadosBancarios(ByVal wc_registro As String, ByVal wn_codprod As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Four groups, each of two Integers followed by two Dates (vigencia, emissao, inicio,
		''' cadastro), then nine Integer codes: 26 arguments in all. Positional mistakes within any
		''' run compile, so named arguments such as wn_ramo:=… are the main guard.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsPropostasGeral", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsPropostasGeral(ByVal wc_registro As String, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovig As Date, ByVal wd_finalvig As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_inicio1 As Integer, ByVal wn_inicio2 As Integer, ByVal wd_inicio1 As Date, ByVal wd_inicio2 As Date, ByVal wn_cadastro1 As Integer, ByVal wn_cadastro2 As Integer, ByVal wd_cadastro1 As Date, ByVal wd_cadastro2 As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wn_cliente As Integer, ByVal wn_renovacao As Integer, ByVal wn_ultimaproposta As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Single-key companion to dsPropostasGeral. Its column set comes from the service, not
		''' from this contract.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsPropostasGeralAlterada", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsPropostasGeralAlterada(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer) As System.Data.DataTable
		
		''' <summary>
		''' 28 arguments. Four Integer-pair-plus-Date-pair groups (prevista, vigencia, emissao,
		''' movimento) are spread through the list, with Integer codes and the Booleans wl_extra and
		''' wl_canceladas between them.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsComissoesGeral", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsComissoesGeral(ByVal wc_registro As String, ByVal wn_prevista1 As Integer, ByVal wn_prevista2 As Integer, ByVal wd_inicioprevista As Date, ByVal wd_finalprevista As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_cliente As Integer, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovigencia As Date, ByVal wd_finalvigencia As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_aberto As Integer, ByVal wn_produtorsepara As Integer, ByVal wn_pessoa As Integer, ByVal wn_status As Integer, ByVal wl_extra As Boolean, ByVal wl_canceladas As Boolean, ByVal wn_movimento1 As Integer, ByVal wn_movimento2 As Integer, ByVal wd_dtMovimento1 As Date, ByVal wd_dtMovimento2 As Date) As System.Data.DataTable
		
		''' <summary>
		''' Same list as dsComissoesGeral without wn_produtorsepara and wl_extra. When adapting a
		''' call, dropping the wrong Integer, such as wn_pessoa instead of wn_produtorsepara, still
		''' compiles.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsComissoesProdutor", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsComissoesProdutor(ByVal wc_registro As String, ByVal wn_prevista1 As Integer, ByVal wn_prevista2 As Integer, ByVal wd_inicioprevista As Date, ByVal wd_finalprevista As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_cliente As Integer, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovigencia As Date, ByVal wd_finalvigencia As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_aberto As Integer, ByVal wn_pessoa As Integer, ByVal wn_status As Integer, ByVal wl_canceladas As Boolean, ByVal wn_movimento1 As Integer, ByVal wn_movimento2 As Integer, ByVal wd_dtMovimento1 As Date, ByVal wd_dtMovimento2 As Date) As System.Data.DataTable
		
		''' <summary>
		''' wn_dtinicio and wn_dtfinal are Integers that share their stems with the Dates
		''' wd_dtinicio and wd_dtfinal. The prefix, not the stem, gives the type.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsGraficosComissao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsGraficosComissao(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wl_aberto As Boolean, ByVal wn_tipo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' 25 arguments: the prevista group, six codes, vigencia and emissao groups,
		''' wn_ultimaproposta, a finalvig group and wn_enderecotelefone. Runs of same-typed
		''' arguments can be misplaced without a compile error.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsProducaoDetalhada", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsProducaoDetalhada(ByVal wc_registro As String, ByVal wn_prevista1 As Integer, ByVal wn_prevista2 As Integer, ByVal wd_inicioprevista As Date, ByVal wd_finalprevista As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_status As Integer, ByVal wn_emitido As Integer, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovigencia As Date, ByVal wd_finalvigencia As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_ultimaproposta As Integer, ByVal wn_finalvig1 As Integer, ByVal wn_finalvig2 As Integer, ByVal wd_finalvig1 As Date, ByVal wd_finalvig2 As Date, ByVal wn_enderecotelefone As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Two Integer selectors and two Dates, then eight Integer codes in a row from wn_data to
		''' wn_tipoproposta.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsGraficosProducao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsGraficosProducao(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_data As Integer, ByVal wn_tipo As Integer, ByVal wn_status As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_documentos As Integer, ByVal wn_tipoproposta As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Returns a DataSet. Seven adjacent Integers follow the two Dates.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsGraficoEvolucaoProducao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsGraficoEvolucaoProducao(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_data As Integer, ByVal wn_tipo As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_ultimaproposta As Integer) As System.Data.DataSet
		
		''' <summary>
		''' Returns a DataSet with no date range. Four adjacent Integer codes, with wn_tipo last.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsGrafico_seguros_ativos", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsGrafico_seguros_ativos(ByVal wc_registro As String, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_tipo As Integer) As System.Data.DataSet
		
		''' <summary>
		''' The Boolean wl_comparacorretora is last. The Integers wn_data, wn_ramo and wn_seguradora
		''' are adjacent.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsGraficoComparativoProdutores", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsGraficoComparativoProdutores(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_data As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wl_comparacorretora As Boolean) As System.Data.DataSet
		
		''' <summary>
		''' wd_datainicio is a single Date with no end date, and wn_tipodata follows it as an
		''' Integer.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsScoreCliente", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsScoreCliente(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wd_datainicio As Date, ByVal wn_tipodata As Integer, ByVal wl_relacionamentos As Boolean) As System.Data.DataSet
		
		''' <summary>
		''' One Date range with two Integer selectors, then seven adjacent Integer codes.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsParcelas_cliente", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsParcelas_cliente(ByVal wc_registro As String, ByVal wn_data1 As Integer, ByVal wn_data2 As Integer, ByVal wd_iniciovenc As Date, ByVal wd_finalvenc As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wn_parcela As Integer, ByVal wn_formapag As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Three scalars set values for every row in tbParcelas. Any per-row difference can only
		''' come from the table itself.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmParcelasCliente_Status", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmParcelasCliente_Status(ByVal wc_registro As String, ByVal wn_status As Integer, ByVal wn_tipodata As Integer, ByVal wd_data As Date, ByVal tbParcelas As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Unlike dsComissoesProdutor it takes no wn_produtor. wn_ramo, wn_seguradora, wn_grupo and
		''' wn_cliente are four adjacent Integers.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsComissoesProdutorAgrupado", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsComissoesProdutorAgrupado(ByVal wc_registro As String, ByVal wn_prevista1 As Integer, ByVal wn_prevista2 As Integer, ByVal wd_inicioprevista As Date, ByVal wd_finalprevista As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_grupo As Integer, ByVal wn_cliente As Integer, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovigencia As Date, ByVal wd_finalvigencia As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_aberto As Integer, ByVal wn_status As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wn_tipo comes straight after wc_registro, ahead of the prevista group, and wn_top is
		''' last. Both are Integers among long Integer runs.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsProducaoMelhoresClientes", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsProducaoMelhoresClientes(ByVal wc_registro As String, ByVal wn_tipo As Integer, ByVal wn_prevista1 As Integer, ByVal wn_prevista2 As Integer, ByVal wd_inicioprevista As Date, ByVal wd_finalprevista As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_status As Integer, ByVal wn_emitido As Integer, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovigencia As Date, ByVal wd_finalvigencia As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_top As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Four adjacent Integer codes and no dates; any can be swapped without a compile error.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsProducaoNegociosAtivos", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsProducaoNegociosAtivos(ByVal wc_registro As String, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' dsProducaoDetalhada's list with wl_datapessoas, wl_primeiraparcela and wn_dataconsiderar
		''' inserted before wn_ultimaproposta. A call copied from that member must add the three
		''' there.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsProducaoDetalhadaOpcoesFatura", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsProducaoDetalhadaOpcoesFatura(ByVal wc_registro As String, ByVal wn_prevista1 As Integer, ByVal wn_prevista2 As Integer, ByVal wd_inicioprevista As Date, ByVal wd_finalprevista As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_status As Integer, ByVal wn_emitido As Integer, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovigencia As Date, ByVal wd_finalvigencia As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wl_datapessoas As Boolean, ByVal wl_primeiraparcela As Boolean, ByVal wn_dataconsiderar As Integer, ByVal wn_ultimaproposta As Integer, ByVal wn_finalvig1 As Integer, ByVal wn_finalvig2 As Integer, ByVal wd_finalvig1 As Date, ByVal wd_finalvig2 As Date, ByVal wn_enderecotelefone As Integer) As System.Data.DataTable
		
		''' <summary>
		''' dsGraficosProducao's list with wl_datapessoas and wl_primeiraparcela inserted after
		''' wn_status.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsGraficosProducaoOpcoesFatura", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsGraficosProducaoOpcoesFatura(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_data As Integer, ByVal wn_tipo As Integer, ByVal wn_status As Integer, ByVal wl_datapessoas As Boolean, ByVal wl_primeiraparcela As Boolean, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_documentos As Integer, ByVal wn_tipoproposta As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Returns a DataSet. Both Dates come first, then three adjacent Integer codes.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsGraficoEvolucaoParcelas", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsGraficoEvolucaoParcelas(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer) As System.Data.DataSet
		
		''' <summary>
		''' The type is the String wc_tipo here, while the other dsGrafico calls that take a type
		''' use an Integer wn_tipo.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsGraficosExtrato", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsGraficosExtrato(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wc_tipo As String) As System.Data.DataTable
		
		''' <summary>
		''' Same parameters as dsGraficosComissao, so calls are interchangeable at compile time.
		''' Only the member name selects the data.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsGraficosComissaoProdutor", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsGraficosComissaoProdutor(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wl_aberto As Boolean, ByVal wn_tipo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Returns a DataSet. Five adjacent Integers follow the Dates, ending with wn_codpessoa.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsGraficosSinistro", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsGraficosSinistro(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_tipo As Integer, ByVal wn_codpessoa As Integer) As System.Data.DataSet
		
		''' <summary>
		''' wl_dataemissao sits between the four Integer codes and the Date pair. Both Dates are
		''' sent even if the flag is False.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsConsultaVidas", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsConsultaVidas(ByVal wc_registro As String, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_cliente As Integer, ByVal wl_dataemissao As Boolean, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataSet
		
		''' <summary>
		''' A shorter chart call: two Integer-and-Date pairs, wn_tipo and five code filters (0 = all).
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsGraficosProducaoSinistros", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsGraficosProducaoSinistros(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_tipoproposta As Integer) As System.Data.DataTable
		
		''' <summary>
		''' The same four Integer-and-Date groups as dsPropostasGeral, followed only by wn_status
		''' and wn_ultimaproposta out of its nine trailing codes.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsPropostasLocalRisco", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsPropostasLocalRisco(ByVal wc_registro As String, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovig As Date, ByVal wd_finalvig As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_inicio1 As Integer, ByVal wn_inicio2 As Integer, ByVal wd_inicio1 As Date, ByVal wd_inicio2 As Date, ByVal wn_cadastro1 As Integer, ByVal wn_cadastro2 As Integer, ByVal wd_cadastro1 As Date, ByVal wd_cadastro2 As Date, ByVal wn_status As Integer, ByVal wn_ultimaproposta As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wn_status comes before the text wc_nome. An empty String is still sent as a value.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmFuncLista", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmFuncLista(ByVal wc_registro As String, ByVal wn_status As Integer, ByVal wc_nome As String) As System.Data.DataTable
		
		''' <summary>
		''' Returns a DataSet for one record by wn_codigo.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmFichaFuncionario_carregarficha", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmFichaFuncionario_carregarficha(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataSet
		
		''' <summary>
		''' The key is sent beside tbFuncionario, so a mismatch between wn_codigo and a key inside
		''' the table is not caught here.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmFichaFuncionario_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmFichaFuncionario_Salvar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal tbFuncionario As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' The DataTable parameter is named tbEmail. The parameter name, not the table's TableName,
		''' becomes the request element name.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/CadastrarCentralImpressao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function CadastrarCentralImpressao(ByVal wc_registro As String, ByVal tbEmail As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' 25 arguments, including a two-Date CNH range and the free text wc_extratexto. It has
		''' wl_enderecocadastrado where frmMailCliente_carregar has wl_emailcadastrado, plus a final
		''' wl_sememailcadastrado.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmImpCliente_carregar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmImpCliente_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wn_cnh As Integer, ByVal wd_iniciocnh As Date, ByVal wd_finalcnh As Date, ByVal wn_mes As Integer, ByVal wn_dia As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_naoramo As Integer, ByVal wn_pessoa As Integer, ByVal wn_sexo As Integer, ByVal wn_extra As Integer, ByVal wc_extratexto As String, ByVal wd_dtinicioextra As Date, ByVal wd_dtfinalextra As Date, ByVal wl_enderecocadastrado As Boolean, ByVal wn_statuscliente As Integer, ByVal wn_profissao As Integer, ByVal wn_intermedio As Integer, ByVal wn_cadastro As Integer, ByVal wd_iniciocadastro As Date, ByVal wd_finalcadastro As Date, ByVal wl_sememailcadastrado As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' Each date filter here is one Integer followed by two Dates, not two Integers as in
		''' dsPropostasGeral. wn_inciovigencia is the element name as declared.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmImpCapaProposta_carregar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmImpCapaProposta_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wn_vigencia As Integer, ByVal wd_iniciovig As Date, ByVal wd_finalvig As Date, ByVal wn_emissao As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wn_extra As Integer, ByVal wc_extratexto As String, ByVal wd_dtinicioextra As Date, ByVal wd_dtfinalextra As Date, ByVal wl_enderecocadastrado As Boolean, ByVal wn_emitido As Integer, ByVal wn_statuscliente As Integer, ByVal wl_sememailcadastrado As Boolean, ByVal wn_inciovigencia As Integer, ByVal wd_inicioiniciovig As Date, ByVal wd_iniciofinalvig As Date, ByVal wn_temramo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' tbPlacas sits in the middle of the scalars and needs a TableName. wn_anofabricacao and
		''' wn_anomodelo are adjacent Integers.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmImpItemAuto_carregar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmImpItemAuto_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wl_enderecocadastrado As Boolean, ByVal wn_rastreador As Integer, ByVal tbPlacas As System.Data.DataTable, ByVal wc_modelo As String, ByVal wn_anofabricacao As Integer, ByVal wn_anomodelo As Integer, ByVal wn_statuscliente As Integer, ByVal wl_sememailcadastrado As Boolean, ByVal wn_vigencia As Integer, ByVal wd_iniciovig As Date, ByVal wd_finalvig As Date, ByVal wn_emissao As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date) As System.Data.DataTable
		
		''' <summary>
		''' Only one Date range, with no Integer selector before it, unlike dsParcelas_cliente.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmImpParcela_carregar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmImpParcela_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wd_iniciovenc As Date, ByVal wd_finalvenc As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wn_parcela As Integer, ByVal wn_formapag As Integer, ByVal wl_enderecocadastrado As Boolean, ByVal wn_statuscliente As Integer, ByVal wl_sememailcadastrado As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' Takes only wc_registro, so the reply can depend only on that value and on data the
		''' service holds.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmPainelImpressao_carregar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmPainelImpressao_carregar(ByVal wc_registro As String) As System.Data.DataTable
		
		''' <summary>
		''' The rows to delete travel as tbRegistros. An empty table is still a valid request.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmPainelImpressao_Excluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmPainelImpressao_Excluir(ByVal wc_registro As String, ByVal tbRegistros As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Returns a DataSet. The Boolean wl_reciboparcela is always sent.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmImprimeRecibo_CarregaTabelas", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmImprimeRecibo_CarregaTabelas(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wl_reciboparcela As Boolean) As System.Data.DataSet
		
		''' <summary>
		''' The three frmImportaR calls share the shape of wc_registro plus one DataTable; only the
		''' member name and table parameter name differ.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmImportaRCoberturas_salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmImportaRCoberturas_salvar(ByVal wc_registro As String, ByVal tbCoberturas As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Same shape as frmImportaRCoberturas_salvar; the element is named tbFormas.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmImportaRFormas_salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmImportaRFormas_salvar(ByVal wc_registro As String, ByVal tbFormas As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Same shape as frmImportaRCoberturas_salvar; the element is named tbSeguradoras.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmImportaRSeguradoras_salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmImportaRSeguradoras_salvar(ByVal wc_registro As String, ByVal tbSeguradoras As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' The Boolean comes before the key here, the reverse of
		''' frmAlteraBloqueioProposta_Confirma.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmComputadores_AlterarStatus", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmComputadores_AlterarStatus(ByVal wc_registro As String, ByVal wl_autorizado As Boolean, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Single-key deletion by wn_codigo.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmComputadores_Excluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmComputadores_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wc_nome and wc_serie are adjacent Strings and swap silently.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmComputadoresManutencao_Confirma", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmComputadoresManutencao_Confirma(ByVal wc_registro As String, ByVal wc_nome As String, ByVal wc_serie As String, ByVal wl_liberardireto As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' Same arguments as frmUsuarios_AlterarStatusWEB, with the Boolean first and the key last.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmUsuarios_AlterarStatus", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmUsuarios_AlterarStatus(ByVal wc_registro As String, ByVal wl_ativo As Boolean, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Seven adjacent Booleans from wl_vercomissao to wl_horariorestrito. A positional call
		''' gives no hint which is which, and reordering still compiles. The hours are Strings, so
		''' their format is not checked here.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmUsuarioNovo_Gravar_I", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmUsuarioNovo_Gravar_I(ByVal wc_registro As String, ByVal wc_nomeusuario As String, ByVal wn_codtipo As Integer, ByVal wn_codprodutor As Integer, ByVal wl_vercomissao As Boolean, ByVal wl_confirmaduplica As Boolean, ByVal wl_verchamadoscliente As Boolean, ByVal wl_veroutroschamados As Boolean, ByVal wl_verrateio As Boolean, ByVal wl_webcomissao As Boolean, ByVal wl_horariorestrito As Boolean, ByVal wc_horainicio As String, ByVal wc_horafinal As String) As System.Data.DataTable
		
		''' <summary>
		''' Same as frmUsuarioNovo_Gravar_I with wn_codigousuario added after wn_codprodutor. A call
		''' adapted from the include version must add that Integer before the flags.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmUsuarioNovo_Gravar_U", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmUsuarioNovo_Gravar_U(ByVal wc_registro As String, ByVal wc_nomeusuario As String, ByVal wn_codtipo As Integer, ByVal wn_codprodutor As Integer, ByVal wn_codigousuario As Integer, ByVal wl_vercomissao As Boolean, ByVal wl_confirmaduplica As Boolean, ByVal wl_verchamadoscliente As Boolean, ByVal wl_veroutroschamados As Boolean, ByVal wl_verrateio As Boolean, ByVal wl_webcomissao As Boolean, ByVal wl_horariorestrito As Boolean, ByVal wc_horainicio As String, ByVal wc_horafinal As String) As System.Data.DataTable
		
		''' <summary>
		''' Same shape as frmUsuarioSenhaWEB_Gravar_U, with the String first and the user key last.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmUsuarioSenha_Gravar_U", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmUsuarioSenha_Gravar_U(ByVal wc_registro As String, ByVal wc_senha As String, ByVal wn_codigousuario As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Takes only wc_registro.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsLogin_usuario_resumo", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsLogin_usuario_resumo(ByVal wc_registro As String) As System.Data.DataTable
		
		''' <summary>
		''' Takes only wc_registro, like dsLogin_usuario_resumo.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsLogin_usuario_acesso", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsLogin_usuario_acesso(ByVal wc_registro As String) As System.Data.DataTable
		
		''' <summary>
		''' User-keyed read; the next call adds wn_codprincipal.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsLogin_usuario_acesso_configurar_principal", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsLogin_usuario_acesso_configurar_principal(ByVal wc_registro As String, ByVal wn_codusuario As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wn_codusuario and wn_codprincipal are adjacent Integers, user first.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsLogin_usuario_acesso_configurar_opcao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsLogin_usuario_acesso_configurar_opcao(ByVal wc_registro As String, ByVal wn_codusuario As Integer, ByVal wn_codprincipal As Integer) As System.Data.DataTable
		
		''' <summary>
		''' tbAcesso goes beside the user key, and its rows are not tied to wn_codigousuario by the
		''' contract.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmControleAcessoPrincipal_salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmControleAcessoPrincipal_salvar(ByVal wc_registro As String, ByVal wn_codigousuario As Integer, ByVal tbAcesso As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Two adjacent Integers, origin then destination. Swapping them compiles and exchanges the
		''' roles of the two users.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmControleAcessoCopiar_salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmControleAcessoCopiar_salvar(ByVal wc_registro As String, ByVal wn_codigousuarioorigem As Integer, ByVal wn_codigousuariodestino As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same as frmControleAcessoPrincipal_salvar with wn_codprincipal added before the table.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmControleAcessoOpcao_salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmControleAcessoOpcao_salvar(ByVal wc_registro As String, ByVal wn_codigousuario As Integer, ByVal wn_codprincipal As Integer, ByVal tbAcesso As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Same arguments as frmUsuarios_AlterarStatus; only the Action differs.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmUsuarios_AlterarStatusWEB", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmUsuarios_AlterarStatusWEB(ByVal wc_registro As String, ByVal wl_ativo As Boolean, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same shape as frmUsuarioSenha_Gravar_U.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmUsuarioSenhaWEB_Gravar_U", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmUsuarioSenhaWEB_Gravar_U(ByVal wc_registro As String, ByVal wc_senha As String, ByVal wn_codigousuario As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Takes only wc_registro.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmAcertoVersao_Gravar_U", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmAcertoVersao_Gravar_U(ByVal wc_registro As String) As System.Data.DataTable
		
		''' <summary>
		''' The key, description and tbOpcoes travel together; tbOpcoes needs a TableName.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmMenuPersonalizado_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmMenuPersonalizado_Salvar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal tbOpcoes As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Single-key deletion of a menu.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmMenuPersonalizado_Excluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmMenuPersonalizado_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wn_codusuario and wn_codmenu are adjacent Integers and swap silently; wl_restrito is
		''' always sent.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmMenuPersonalizado_Atribuir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmMenuPersonalizado_Atribuir(ByVal wc_registro As String, ByVal wn_codusuario As Integer, ByVal wn_codmenu As Integer, ByVal wl_restrito As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' wn_tipoperiodo is an Integer before the Date pair; wn_status and wn_codcli follow as
		''' adjacent Integers.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmPainelEnvio_carregar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmPainelEnvio_carregar(ByVal wc_registro As String, ByVal wn_tipoperiodo As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_status As Integer, ByVal wn_codcli As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same shape as frmPainelEnvio_excluir, and the tables are both named tbLista.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmPainelEnvio_cancelar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmPainelEnvio_cancelar(ByVal wc_registro As String, ByVal tbLista As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Same arguments as frmPainelEnvio_cancelar; only the member name decides what happens to
		''' the rows.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmPainelEnvio_excluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmPainelEnvio_excluir(ByVal wc_registro As String, ByVal tbLista As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' The user key goes beside tbAtualiza, which needs a TableName.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmPainelEnvio_atualiza_status", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmPainelEnvio_atualiza_status(ByVal wc_registro As String, ByVal wn_usuario As Integer, ByVal tbAtualiza As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Same shape as the other status toggles: the key, then an always-sent Boolean.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmMailTexto_status", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmMailTexto_status(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wl_ativo As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' Single-key deletion by wn_codigo.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmMailTexto_excluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmMailTexto_excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wc_assunto, wc_titulo, wc_texto and wc_alinhamento are four adjacent Strings and swap
		''' silently.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmMailTexto_salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmMailTexto_salvar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_tipo As Integer, ByVal wc_assunto As String, ByVal wc_titulo As String, ByVal wc_texto As String, ByVal wc_alinhamento As String) As System.Data.DataTable
		
		''' <summary>
		''' 24 arguments, matching frmImpCliente_carregar except that wl_emailcadastrado replaces
		''' wl_enderecocadastrado and there is no final wl_sememailcadastrado.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmMailCliente_carregar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmMailCliente_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wn_cnh As Integer, ByVal wd_iniciocnh As Date, ByVal wd_finalcnh As Date, ByVal wn_mes As Integer, ByVal wn_dia As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_naoramo As Integer, ByVal wn_pessoa As Integer, ByVal wn_sexo As Integer, ByVal wn_extra As Integer, ByVal wc_extratexto As String, ByVal wd_dtinicioextra As Date, ByVal wd_dtfinalextra As Date, ByVal wl_emailcadastrado As Boolean, ByVal wn_statuscliente As Integer, ByVal wn_profissao As Integer, ByVal wn_intermedio As Integer, ByVal wn_cadastro As Integer, ByVal wd_iniciocadastro As Date, ByVal wd_finalcadastro As Date) As System.Data.DataTable
		
		''' <summary>
		''' Ends at wn_statuscliente. frmImpCapaProposta_carregar continues with five more arguments
		''' after it.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmMailCapaProposta_carregar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmMailCapaProposta_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wn_vigencia As Integer, ByVal wd_iniciovig As Date, ByVal wd_finalvig As Date, ByVal wn_emissao As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wn_extra As Integer, ByVal wc_extratexto As String, ByVal wd_dtinicioextra As Date, ByVal wd_dtfinalextra As Date, ByVal wl_emailcadastrado As Boolean, ByVal wn_emitido As Integer, ByVal wn_statuscliente As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same as frmImpItemAuto_carregar without wl_sememailcadastrado, and with
		''' wl_emailcadastrado in place of wl_enderecocadastrado.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmMailItemAuto_carregar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmMailItemAuto_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wl_emailcadastrado As Boolean, ByVal wn_rastreador As Integer, ByVal tbPlacas As System.Data.DataTable, ByVal wc_modelo As String, ByVal wn_anofabricacao As Integer, ByVal wn_anomodelo As Integer, ByVal wn_statuscliente As Integer, ByVal wn_vigencia As Integer, ByVal wd_iniciovig As Date, ByVal wd_finalvig As Date, ByVal wn_emissao As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date) As System.Data.DataTable
		
		''' <summary>
		''' Same as frmImpParcela_carregar without its final wl_sememailcadastrado, with
		''' wl_emailcadastrado in place of wl_enderecocadastrado.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmMailParcela_carregar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmMailParcela_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wd_iniciovenc As Date, ByVal wd_finalvenc As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wn_parcela As Integer, ByVal wn_formapag As Integer, ByVal wl_emailcadastrado As Boolean, ByVal wn_statuscliente As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wn_localseleciona is also the only argument of dsCarregaCamposSeleciona;
		''' wl_carregartexto is always sent.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsCarregaTextoSeleciona", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsCarregaTextoSeleciona(ByVal wc_registro As String, ByVal wn_localseleciona As Integer, ByVal wl_carregartexto As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' Two adjacent user Integers precede tbEmail, unlike CadastrarCentralImpressao, which
		''' takes the table alone.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/CadastrarCentralEmail", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function CadastrarCentralEmail(ByVal wc_registro As String, ByVal wn_usuario As Integer, ByVal wn_usuarioevento As Integer, ByVal tbEmail As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Same wn_localseleciona as dsCarregaTextoSeleciona, without the flag.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsCarregaCamposSeleciona", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsCarregaCamposSeleciona(ByVal wc_registro As String, ByVal wn_localseleciona As Integer) As System.Data.DataTable
		
		''' <summary>
		''' One Date and four adjacent Booleans. Passing True, False, False, False sets only
		''' wl_pendente.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmMailLimpeza", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmMailLimpeza(ByVal wc_registro As String, ByVal wd_data As Date, ByVal wl_pendente As Boolean, ByVal wl_falha As Boolean, ByVal wl_enviado As Boolean, ByVal wl_cancelado As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' The key wn_chave travels beside tbEnvio, which needs a TableName.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/PrestadorTomador_Manutencao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function PrestadorTomador_Manutencao(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal tbEnvio As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' wc_topo and wc_rodape are adjacent Strings and swap silently.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmNFE_Preferencias_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmNFE_Preferencias_Salvar(ByVal wc_registro As String, ByVal wc_topo As String, ByVal wc_rodape As String) As System.Data.DataTable
		
		''' <summary>
		''' Takes only wc_registro and returns a DataSet.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmRPS_CarregaTabelas", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmRPS_CarregaTabelas(ByVal wc_registro As String) As System.Data.DataSet
		
		''' <summary>
		''' wn_mesref and wn_anoref are adjacent Integers; so are the three codes at the end.
		''' wn_valor is Decimal. The Date in wd_dtemissao carries its time part and Kind like every
		''' other Date here.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmNFE_RPS_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmNFE_RPS_Salvar(ByVal wc_registro As String, ByVal wn_codigorps As Integer, ByVal wn_nrps As Integer, ByVal wc_serie As String, ByVal wd_dtemissao As Date, ByVal wn_mesref As Integer, ByVal wn_anoref As Integer, ByVal wn_valor As Decimal, ByVal wn_cod_prestador As Integer, ByVal wn_cod_tomador As Integer, ByVal wn_cod_servico As Integer) As System.Data.DataTable
		
		''' <summary>
		''' One Date range and a single Integer filter.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmImpostos_filtrar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmImpostos_filtrar(ByVal wc_registro As String, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_seguradora As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Six adjacent Decimals, from wn_bruto to wn_credito. Any two can be swapped without a
		''' compile error.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmImpostos_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmImpostos_Salvar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wd_data As Date, ByVal wn_seguradora As Integer, ByVal wn_bruto As Decimal, ByVal wn_ir As Decimal, ByVal wn_iss As Decimal, ByVal wn_inss As Decimal, ByVal wn_debito As Decimal, ByVal wn_credito As Decimal) As System.Data.DataTable
		
		''' <summary>
		''' wl_alterougrupo is sent separately from wn_codgrupo, so the contract does not check that
		''' it matches any actual change.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmCP_SubgrupoManutencao_UI", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmCP_SubgrupoManutencao_UI(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codgrupo As Integer, ByVal wl_alterougrupo As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' Key and description only, the same shape as frmCP_Ccusto_UI.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmCP_LocalTituloManutencao_UI", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmCP_LocalTituloManutencao_UI(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As System.Data.DataTable
		
		''' <summary>
		''' One target local for every row in tbTitulos.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmCP_TituloAlterarLocalMarcados", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmCP_TituloAlterarLocalMarcados(ByVal wc_registro As String, ByVal wn_codigolocal As Integer, ByVal tbTitulos As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' The element is named wc_Nome with a capital N. XML names are case-sensitive, so it
		''' differs from the wc_nome used elsewhere.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsFornecedor_fornecedor_partenome", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsFornecedor_fornecedor_partenome(ByVal wc_registro As String, ByVal wc_Nome As String) As System.Data.DataTable
		
		''' <summary>
		''' Five DataTables in one request. Each needs its own non-empty TableName, and they can be
		''' swapped without a compile error.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmFornecedorManutencao_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmFornecedorManutencao_Salvar(ByVal wc_registro As String, ByVal tbFornecedor As System.Data.DataTable, ByVal tbEndereco As System.Data.DataTable, ByVal tbFones As System.Data.DataTable, ByVal tbInternet As System.Data.DataTable, ByVal tbContas As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' The Dates come first, then a pair of Integer supplier codes.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsPagar_titulos_aberto", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsPagar_titulos_aberto(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codfornecedor1 As Integer, ByVal wn_codfornecedor2 As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same as dsPagar_titulos_aberto with wn_tipodata added first.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsPagar_titulos_pagos_datas", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsPagar_titulos_pagos_datas(ByVal wc_registro As String, ByVal wn_tipodata As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codfornecedor1 As Integer, ByVal wn_codfornecedor2 As Integer) As System.Data.DataTable
		
		''' <summary>
		''' The table parameter is named tbBaixa, as in frmBaixaComissao_Baixar.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmTitulo_Pagar_Multiplo_Confirma", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmTitulo_Pagar_Multiplo_Confirma(ByVal wc_registro As String, ByVal tbBaixa As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' wn_vloriginal and wn_vldesconto are adjacent Decimals. wn_codlocal is an Integer between
		''' them and the String wc_documento.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmCP_TituloEditar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmCP_TituloEditar(ByVal wc_registro As String, ByVal wn_codigotitulo As Integer, ByVal wn_nparcela As Integer, ByVal wc_titulo As String, ByVal wd_dtvencimento As Date, ByVal wn_vloriginal As Decimal, ByVal wn_vldesconto As Decimal, ByVal wn_codlocal As Integer, ByVal wc_documento As String) As System.Data.DataTable
		
		''' <summary>
		''' Same shape as frmTitulo_Pagar_Cancelar_em_Aberto; only the member name tells them apart.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmTitulo_Pagar_Cancelar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmTitulo_Pagar_Cancelar(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same request shape as dsPagar_consulta_cnota_codigo.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsPagar_editar_cnota_codigo", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsPagar_editar_cnota_codigo(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Takes only wc_registro.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsPagar_selecionagrupo", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsPagar_selecionagrupo(ByVal wc_registro As String) As System.Data.DataTable
		
		''' <summary>
		''' Includes, changes and deletions travel as three separate DataTables. An empty one is
		''' still written with its schema, and the two Booleans before them are sent whatever the
		''' tables hold.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmNotasLancar_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmNotasLancar_Salvar(ByVal wc_registro As String, ByVal wn_codigonota As Integer, ByVal wl_alteroucabecalho As Boolean, ByVal wl_alteroutitulo As Boolean, ByVal tbCabecalho As System.Data.DataTable, ByVal tbTituloIncluir As System.Data.DataTable, ByVal tbTituloAlterar As System.Data.DataTable, ByVal tbTituloExcluir As System.Data.DataTable, ByVal wl_baixar As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' Same request shape as dsPagar_editar_cnota_codigo.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsPagar_consulta_cnota_codigo", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsPagar_consulta_cnota_codigo(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same key name, wn_codnota, as frmNotas_Excluir.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsPagar_verifica_titulos_pagos", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsPagar_verifica_titulos_pagos(ByVal wc_registro As String, ByVal wn_codnota As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Single-key deletion by wn_codnota.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmNotas_Excluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmNotas_Excluir(ByVal wc_registro As String, ByVal wn_codnota As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wc_nota is text, followed by four adjacent Integers forming supplier and group pairs.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsPagar_consulta_cnota_filtros", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsPagar_consulta_cnota_filtros(ByVal wc_registro As String, ByVal wc_nota As String, ByVal wn_codfor1 As Integer, ByVal wn_codfor2 As Integer, ByVal wn_codgrupo1 As Integer, ByVal wn_codgrupo2 As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date) As System.Data.DataTable
		
		''' <summary>
		''' wn_valor is Decimal. Three Integers surround it: two before and one after.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmTitulo_Pagos_Estorno", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmTitulo_Pagos_Estorno(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_codcc As Integer, ByVal wc_descricao As String, ByVal wn_valor As Decimal, ByVal wn_codusuario As Integer) As System.Data.DataTable
		
		''' <summary>
		''' The Dates come first, then wn_tipo and a pair of cost-centre Integers.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsPagar_acumulado_dia", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsPagar_acumulado_dia(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer, ByVal wn_centro1 As Integer, ByVal wn_centro2 As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same arguments as dsPagar_acumulado_dia.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsPagar_grafico_grupo", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsPagar_grafico_grupo(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer, ByVal wn_centro1 As Integer, ByVal wn_centro2 As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same as dsPagar_grafico_grupo with wn_codgrupo inserted before wn_tipo.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsPagar_grafico_subgrupo", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsPagar_grafico_subgrupo(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codgrupo As Integer, ByVal wn_tipo As Integer, ByVal wn_centro1 As Integer, ByVal wn_centro2 As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Dates and wn_tipo only, with no cost-centre pair.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsPagar_grafico_centrocusto", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsPagar_grafico_centrocusto(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' One account code after the Date pair.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsPagar_extrato_cc", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsPagar_extrato_cc(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codcc As Integer) As System.Data.DataTable
		
		''' <summary>
		''' The Boolean comes before the key; wl_pago is always sent.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsPagar_consulta_titulo_aberto_pago", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsPagar_consulta_titulo_aberto_pago(ByVal wc_registro As String, ByVal wl_pago As Boolean, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wn_codigocc and wn_codigo are adjacent Integers, account first.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmContaCorrente_Excluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmContaCorrente_Excluir(ByVal wc_registro As String, ByVal wn_codigocc As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' The amount is Decimal here, so 1234567.89 is sent exactly, unlike the Single amounts in
		''' the producer account calls. wc_tipodc is free text.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmContaCorrente_Lancar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmContaCorrente_Lancar(ByVal wc_registro As String, ByVal wn_codcc As Integer, ByVal wc_descricao As String, ByVal wc_tipodc As String, ByVal wn_valor As Decimal, ByVal wn_codusuario As Integer) As System.Data.DataTable
		
		''' <summary>
		''' The Boolean wl_recebidospagos is last and always sent.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsPagar_Receber", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsPagar_Receber(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wl_recebidospagos As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' Returns a DataSet for one supplier.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsFornecedor_fichacompleta", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsFornecedor_fichacompleta(ByVal wc_registro As String, ByVal wn_codfornecedor As Integer) As System.Data.DataSet
		
		''' <summary>
		''' Four adjacent Integers with no Date; any two can be swapped without a compile error.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsPagar_grafico_anual", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsPagar_grafico_anual(ByVal wc_registro As String, ByVal wn_tipo As Integer, ByVal wn_ano As Integer, ByVal wn_centro As Integer, ByVal wn_grupo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same as frmContaCorrente_Lancar with wd_datalanca added last.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmContaCorrente_LancarADM", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmContaCorrente_LancarADM(ByVal wc_registro As String, ByVal wn_codcc As Integer, ByVal wc_descricao As String, ByVal wc_tipodc As String, ByVal wn_valor As Decimal, ByVal wn_codusuario As Integer, ByVal wd_datalanca As Date) As System.Data.DataTable
		
		''' <summary>
		''' wn_tipodc is a String despite its prefix, matching wc_tipodc in the Lancar calls.
		''' wl_alteradatavalor is the last argument.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmContaCorrente_EditarADM", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmContaCorrente_EditarADM(ByVal wc_registro As String, ByVal wn_codigoextrato As Integer, ByVal wn_codcc As Integer, ByVal wc_descricao As String, ByVal wn_tipodc As String, ByVal wn_valor As Decimal, ByVal wn_codusuario As Integer, ByVal wd_datalanca As Date, ByVal wl_alteradatavalor As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' Three adjacent Integer filters, with the year last.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsPagar_consulta_anual", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsPagar_consulta_anual(ByVal wc_registro As String, ByVal wn_codfor As Integer, ByVal wn_ccusto As Integer, ByVal wn_ano As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same shape as frmTitulo_Pagar_Cancelar.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmTitulo_Pagar_Cancelar_em_Aberto", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmTitulo_Pagar_Cancelar_em_Aberto(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wc_tabela is free text after the Boolean.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmCP_LocalTitulo_CCusto_Padrao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmCP_LocalTitulo_CCusto_Padrao(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wl_padrao As Boolean, ByVal wc_tabela As String) As System.Data.DataTable
		
		''' <summary>
		''' Key and description only.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmCP_Ccusto_UI", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmCP_Ccusto_UI(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As System.Data.DataTable
		
		''' <summary>
		''' Four adjacent Integers in origin and destination pairs. The capitalised names are the
		''' element names, and XML matching is case-sensitive.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmCP_TransferenciaSubgrupo", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmCP_TransferenciaSubgrupo(ByVal wc_registro As String, ByVal wn_GrupoOrigem As Integer, ByVal wn_SubgrupoOrigem As Integer, ByVal wn_GrupoDestino As Integer, ByVal wn_SubgrupoDestino As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Takes only wc_registro and returns a DataSet.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsPerfil_perguntasrespostas", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsPerfil_perguntasrespostas(ByVal wc_registro As String) As System.Data.DataSet
		
		''' <summary>
		''' tbRespostas carries the answers of the new question and needs a TableName.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmPerfilIncluirPergunta_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmPerfilIncluirPergunta_Salvar(ByVal wc_registro As String, ByVal wn_tipo As Integer, ByVal wc_pergunta As String, ByVal tbRespostas As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Key and text only.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmPerfilAlterarPergunta_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmPerfilAlterarPergunta_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wc_pergunta As String) As System.Data.DataTable
		
		''' <summary>
		''' Returns a Boolean, so anything beyond true or false can only arrive as a fault.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsPerfil_PerguntaRespostaemuso", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsPerfil_PerguntaRespostaemuso(ByVal wc_registro As String, ByVal wc_tipo As String, ByVal wn_chave As Integer) As Boolean
		
		''' <summary>
		''' Single-key deletion by wn_chave.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmPerfilExcluirPergunta_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmPerfilExcluirPergunta_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wn_chave and wn_chavestatus are adjacent Integers.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmPerfilAlterarStatus_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmPerfilAlterarStatus_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wn_chavestatus As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same arguments as frmPerfilAlterarResposta_Salvar; only the member name differs.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmPerfilIncluirResposta_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmPerfilIncluirResposta_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wc_resposta As String) As System.Data.DataTable
		
		''' <summary>
		''' A lone Decimal, so its value is sent exactly as written, with no Single rounding.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/testevalor_salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function testevalor_salvar(ByVal wc_registro As String, ByVal wn_valor As Decimal) As System.Data.DataTable
		
		''' <summary>
		''' Two Integers, then two Strings; each pair can be swapped silently.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/atualiza_versao_sistema", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function atualiza_versao_sistema(ByVal wc_registro As String, ByVal wn_versaoexe As Integer, ByVal wn_versaosql As Integer, ByVal wc_versaoexe As String, ByVal wc_nomebanco As String) As System.Data.DataTable
		
		''' <summary>
		''' The only member without the String wc_registro. Its single argument is an Integer named
		''' wn_registo, and it returns a Boolean.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/testar_conexao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function testar_conexao(ByVal wn_registo As Integer) As Boolean
		
		''' <summary>
		''' wc_registrocliente, wc_licenca, wc_maquina and wc_serie are four adjacent Strings and
		''' swap silently.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmControleLicenca_GravaLocal", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmControleLicenca_GravaLocal(ByVal wc_registro As String, ByVal wn_codigocliente As Integer, ByVal wc_registrocliente As String, ByVal wc_licenca As String, ByVal wc_maquina As String, ByVal wc_serie As String, ByVal wl_incluircomputador As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' Takes only wc_registro.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsLogin_controle", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsLogin_controle(ByVal wc_registro As String) As System.Data.DataTable
		
		''' <summary>
		''' Takes only wc_registro.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsCadastros_parametros_sistema", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsCadastros_parametros_sistema(ByVal wc_registro As String) As System.Data.DataTable
		
		''' <summary>
		''' Returns a DataSet. wl_avisochamadoinicial is the same flag name that frmCoresChamados
		''' takes.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmPrincipal_validar_usuario_acesso", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmPrincipal_validar_usuario_acesso(ByVal wc_registro As String, ByVal wc_usuario As String, ByVal wc_maquina As String, ByVal wl_avisochamadoinicial As Boolean) As System.Data.DataSet
		
		''' <summary>
		''' Three adjacent Strings, then the Integer wn_limitemaquinas.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmPrincipal_atualiza_data_webservice", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmPrincipal_atualiza_data_webservice(ByVal wc_registro As String, ByVal wc_chave As String, ByVal wc_versaocorreta As String, ByVal wc_link As String, ByVal wn_limitemaquinas As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Takes only wc_registro and returns a DataSet.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmPrincipal_Dataset_Inicial", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmPrincipal_Dataset_Inicial(ByVal wc_registro As String) As System.Data.DataSet
		
		''' <summary>
		''' wn_limitemaquinas is the same element name as the last argument of
		''' frmPrincipal_atualiza_data_webservice.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmPrincipal_atualiza_limite_computadores", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmPrincipal_atualiza_limite_computadores(ByVal wc_registro As String, ByVal wn_limitemaquinas As Integer) As System.Data.DataTable
		
		''' <summary>
		''' The table name travels as text beside tbCampos, which needs a TableName of its own.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/insert_padrao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function insert_padrao(ByVal wc_registro As String, ByVal wc_tabela As String, ByVal tbCampos As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Two DataTables, two Strings, then the Integer wn_voltarchave.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/atualizar_tabelas_padrao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function atualizar_tabelas_padrao(ByVal wc_registro As String, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, ByVal wc_tabelacodigo As String, ByVal wc_campocodigo As String, ByVal wn_voltarchave As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Six DataTables, each of which needs a non-empty TableName. They swap silently.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/select_tabelas_padrao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function select_tabelas_padrao(ByVal wc_registro As String, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, ByVal tbWhere As System.Data.DataTable, ByVal tbJoin As System.Data.DataTable, ByVal tbOrder As System.Data.DataTable, ByVal tbGroup As System.Data.DataTable) As System.Data.DataSet
		
		''' <summary>
		''' Same arguments as select_tabelas_padrao; only the return type differs, a single
		''' DataTable instead of a DataSet.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/select_tabelas_padrao_unica", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function select_tabelas_padrao_unica(ByVal wc_registro As String, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, ByVal tbWhere As System.Data.DataTable, ByVal tbJoin As System.Data.DataTable, ByVal tbOrder As System.Data.DataTable, ByVal tbGroup As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Three adjacent Strings: the table name, then two order values.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/carrega_cadastro_padrao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function carrega_cadastro_padrao(ByVal wc_registro As String, ByVal wc_nometabela As String, ByVal wc_ordem1 As String, ByVal wc_ordem2 As String) As System.Data.DataTable
		
		''' <summary>
		''' Same as carrega_cadastro_padrao with wc_campos between the table name and the orders.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/carrega_cadastro_padrao_campos", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function carrega_cadastro_padrao_campos(ByVal wc_registro As String, ByVal wc_nometabela As String, ByVal wc_campos As String, ByVal wc_ordem1 As String, ByVal wc_ordem2 As String) As System.Data.DataTable
		
		''' <summary>
		''' Here wc_ordem comes before wc_campo, both Strings, so swapping them compiles.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/carrega_cadastro_padrao_int", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function carrega_cadastro_padrao_int(ByVal wc_registro As String, ByVal wc_nometabela As String, ByVal wc_ordem As String, ByVal wc_campo As String, ByVal wn_valor As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same as carrega_cadastro_padrao_int, with a Boolean wl_valor instead of the Integer.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/carrega_cadastro_padrao_bit", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function carrega_cadastro_padrao_bit(ByVal wc_registro As String, ByVal wc_nometabela As String, ByVal wc_ordem As String, ByVal wc_campo As String, ByVal wl_valor As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' Two adjacent Strings, swappable without a compile error.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/carrega_cadastro_query", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function carrega_cadastro_query(ByVal wc_registro As String, ByVal wc_query1 As String, ByVal wc_query2 As String) As System.Data.DataTable
		
		''' <summary>
		''' Takes one DataTable and returns a DataSet.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/carrega_lista_tabelas", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function carrega_lista_tabelas(ByVal wc_registro As String, ByVal tbTabelas As System.Data.DataTable) As System.Data.DataSet
		
		''' <summary>
		''' Three adjacent Strings, then the Boolean wl_temordem.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/web_incluir_registro", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function web_incluir_registro(ByVal wc_registro As String, ByVal wc_texto As String, ByVal wc_tabelasql As String, ByVal wc_campodescricao As String, ByVal wl_temordem As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' wc_campochave is a String and wn_campochave an Integer. They share a stem but are
		''' separate elements.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/web_alterar_registro", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function web_alterar_registro(ByVal wc_registro As String, ByVal wc_texto As String, ByVal wc_tabelasql As String, ByVal wc_campochave As String, ByVal wc_campodescricao As String, ByVal wn_campochave As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same String and Integer key pair as web_alterar_registro, without the text and
		''' description field.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/web_excluir_registro", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function web_excluir_registro(ByVal wc_registro As String, ByVal wc_tabelasql As String, ByVal wc_campochave As String, ByVal wn_campochave As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Four adjacent Integers grouped by kind: the first row's values are the first and third
		''' of them. Returns a Boolean.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/web_move_cima_baixo_dev", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function web_move_cima_baixo_dev(ByVal wc_registro As String, ByVal wc_nometabela As String, ByVal wc_campocodigo As String, ByVal wc_campoordem As String, ByVal wn_ordem1 As Integer, ByVal wn_ordem2 As Integer, ByVal wn_codigo1 As Integer, ByVal wn_codigo2 As Integer) As Boolean
		
		''' <summary>
		''' The three frmAgenda edit calls take exactly wc_registro and tbAgenda. Only the member
		''' name decides the operation.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmAgenda_incluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmAgenda_incluir(ByVal wc_registro As String, ByVal tbAgenda As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Same arguments as frmAgenda_incluir.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmAgenda_alterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmAgenda_alterar(ByVal wc_registro As String, ByVal tbAgenda As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Same arguments as frmAgenda_incluir.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmAgenda_excluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmAgenda_excluir(ByVal wc_registro As String, ByVal tbAgenda As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Same shape as frmAgenda_definirhorario; the second Integer is wn_visual.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmAgenda_definirvisual", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmAgenda_definirvisual(ByVal wc_registro As String, ByVal wn_codusuario As Integer, ByVal wn_visual As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same shape as frmAgenda_definirvisual.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmAgenda_definirhorario", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmAgenda_definirhorario(ByVal wc_registro As String, ByVal wn_codusuario As Integer, ByVal wn_horario As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Returns a DataSet. The Date range follows the user key.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmAgenda_carregar_usuario_data", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmAgenda_carregar_usuario_data(ByVal wc_registro As String, ByVal wn_usuario As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataSet
		
		''' <summary>
		''' User-keyed read returning one DataTable.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmAgenda_carregar_usuario_liberados", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmAgenda_carregar_usuario_liberados(ByVal wc_registro As String, ByVal wn_usuario As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wn_codpai goes beside tbUsuarios, which needs a TableName.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmAgenda_liberaracesso", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmAgenda_liberaracesso(ByVal wc_registro As String, ByVal wn_codpai As Integer, ByVal tbUsuarios As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Four adjacent Strings after the key, from wc_nome to wc_obs.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmAgendaFoneSalvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmAgendaFoneSalvar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_nome As String, ByVal wc_contato As String, ByVal wc_fones As String, ByVal wc_obs As String) As System.Data.DataTable
		
		''' <summary>
		''' wn_origem and wn_codorigem are adjacent Integers, the same pair
		''' dsDigital_verifica_existe takes.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsDigital_digital_por_origem", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsDigital_digital_por_origem(ByVal wc_registro As String, ByVal wn_origem As Integer, ByVal wn_codorigem As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Takes only wn_codorigem, without wn_origem.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsDigital_digital_geral_cliente", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsDigital_digital_geral_cliente(ByVal wc_registro As String, ByVal wn_codorigem As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Keyed by wn_chaveorigem.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsDigital_digital_doc_chaveorigem", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsDigital_digital_doc_chaveorigem(ByVal wc_registro As String, ByVal wn_chaveorigem As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Takes only wc_registro.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsDigital_digital_origem", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsDigital_digital_origem(ByVal wc_registro As String) As System.Data.DataTable
		
		''' <summary>
		''' Takes only wc_registro.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsDigital_digital_extensao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsDigital_digital_extensao(ByVal wc_registro As String) As System.Data.DataTable
		
		''' <summary>
		''' Four adjacent Integers, then three adjacent Strings. Each run can be reordered without a
		''' compile error.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmDigital_incluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmDigital_incluir(ByVal wc_registro As String, ByVal wn_origem As Integer, ByVal wn_codorigem As Integer, ByVal wn_coddoc As Integer, ByVal wn_chaveextensao As Integer, ByVal wc_prefixoarqinclusao As String, ByVal wc_extensaoarquivo As String, ByVal wc_obs As String) As System.Data.DataTable
		
		''' <summary>
		''' wn_chave and wn_coddoc are adjacent Integers.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmDigital_alterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmDigital_alterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wn_coddoc As Integer, ByVal wc_obs As String) As System.Data.DataTable
		
		''' <summary>
		''' The same Integer pair as dsDigital_digital_por_origem. Returns a Boolean.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsDigital_verifica_existe", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsDigital_verifica_existe(ByVal wc_registro As String, ByVal wn_origem As Integer, ByVal wn_codorigem As Integer) As Boolean
		
		''' <summary>
		''' wn_chave and wn_chaveorigem are adjacent Integers.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmDigitalTipoDocumento_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmDigitalTipoDocumento_IncluirAlterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wn_chaveorigem As Integer, ByVal wc_descricao As String) As System.Data.DataTable
		
		''' <summary>
		''' Client-keyed read.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsDigital_CarregaEmails", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsDigital_CarregaEmails(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable
		
		''' <summary>
		''' One Date and one Integer.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsDigital_lote_exclusao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsDigital_lote_exclusao(ByVal wc_registro As String, ByVal wd_data As Date, ByVal wn_codorigem As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Takes only wc_registro.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsCadastros_ramos", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsCadastros_ramos(ByVal wc_registro As String) As System.Data.DataTable
		
		''' <summary>
		''' Takes only wc_registro.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsCadastros_ramos_tipo", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsCadastros_ramos_tipo(ByVal wc_registro As String) As System.Data.DataTable
		
		''' <summary>
		''' Same request shape as dsCadastros_ramos_compativel.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsCadastros_ramos_codigo", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsCadastros_ramos_codigo(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same request shape as dsCadastros_ramos_codigo.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsCadastros_ramos_compativel", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsCadastros_ramos_compativel(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wn_iof and wn_iss are adjacent Singles, each kept to about seven significant digits.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmRamos_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmRamos_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_tipo As Integer, ByVal wn_iof As Single, ByVal wn_iss As Single, ByVal wl_renovar As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' Single-key deletion.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmRamos_Excluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmRamos_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Takes only wc_registro.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsCadastros_produtores_resumo", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsCadastros_produtores_resumo(ByVal wc_registro As String) As System.Data.DataTable
		
		''' <summary>
		''' Key, text, then the Integer type.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmAcessorios_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmAcessorios_IncluirAlterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wc_descricao As String, ByVal wn_tipo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Four adjacent Booleans, then ds, which travels with its diffgram.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmSeguradoras_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmSeguradoras_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_obs As String, ByVal wc_fone24horas As String, ByVal wl_endereco As Boolean, ByVal wl_fone As Boolean, ByVal wl_internet As Boolean, ByVal wl_contato As Boolean, ByVal ds As System.Data.DataSet) As System.Data.DataTable
		
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmSeguradoras_Excluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmSeguradoras_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wn_codigo, wn_codramo and wn_codseguradora are three adjacent Integers.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmProdutos_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmProdutos_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_codramo As Integer, ByVal wn_codseguradora As Integer, ByVal wc_descricao As String, ByVal wl_produtoitem As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' wl_cancela comes between the branch code and the description.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmTipoEndosso_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmTipoEndosso_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_codramo As Integer, ByVal wl_cancela As Boolean, ByVal wc_descricao As String) As System.Data.DataTable
		
		''' <summary>
		''' 24 arguments with long runs of Strings. wn_rateiopadrao is a Single, so 33.33 is held as
		''' 33.3300018 before it is sent.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmProdutores_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmProdutores_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_nome As String, ByVal wc_nomecompleto As String, ByVal wc_email As String, ByVal wc_fones As String, ByVal wc_obs As String, ByVal wn_rateiopadrao As Single, ByVal wc_nomemail As String, ByVal wc_doc As String, ByVal wc_smtp As String, ByVal wn_porta As Integer, ByVal wc_senha As String, ByVal wl_ssl As Boolean, ByVal wl_rateiopl As Boolean, ByVal wc_usuarioalternativo As String, ByVal wc_favorecido As String, ByVal wn_pessoa As Integer, ByVal wc_cpfcnpj As String, ByVal wn_codbanco As Integer, ByVal wc_agencia As String, ByVal wc_conta As String, ByVal wn_codchavepix As Integer, ByVal wc_chavepix As String) As System.Data.DataTable
		
		''' <summary>
		''' The only payload is tbLicenciamento.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmConfiguraLicenciamento_salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmConfiguraLicenciamento_salvar(ByVal wc_registro As String, ByVal tbLicenciamento As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' wn_largura and wn_altura are adjacent Integers, followed by five adjacent Strings.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmEnvelopes_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmEnvelopes_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_largura As Integer, ByVal wn_altura As Integer, ByVal wc_imprimelogo As String, ByVal wc_imprimerodape As String, ByVal wc_usacorretora As String, ByVal wc_corretora As String, ByVal wc_endereco As String, ByVal wn_orientacao As Integer, ByVal wn_subir As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Single-key call.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmEnvelopes_DefinirPadrao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmEnvelopes_DefinirPadrao(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Five adjacent Strings, ordered only by their numeric suffix.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmEnvelopeOutros_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmEnvelopeOutros_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_linha1 As String, ByVal wc_linha2 As String, ByVal wc_linha3 As String, ByVal wc_linha4 As String, ByVal wc_linha5 As String) As System.Data.DataTable
		
		''' <summary>
		''' Carries an explicit String wc_operacao, as frmStatusCliente_, frmFaixaRenda_,
		''' frmTipoFranquia_ and frmChamadoTipo_IncluirAlterar do.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmBancos_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmBancos_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_operacao As String) As System.Data.DataTable
		
		''' <summary>
		''' Returns a DataSet for one insurer.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsSeguradora_fichacompleta", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsSeguradora_fichacompleta(ByVal wc_registro As String, ByVal wn_codseguradora As Integer) As System.Data.DataSet
		
		''' <summary>
		''' Key and description only.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmStatusProspect_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmStatusProspect_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As System.Data.DataTable
		
		''' <summary>
		''' wn_codigo, wn_ramo and wn_seguradora are three adjacent Integers.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmGrade_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmGrade_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wc_descricao As String) As System.Data.DataTable
		
		''' <summary>
		''' Single-key deletion.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmGrade_Excluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmGrade_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' The table parameter is named tbcomissao in lower case, so its element differs from
		''' tbComissao elsewhere.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmGradeComissao_Manutencao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmGradeComissao_Manutencao(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal tbcomissao As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Three adjacent Strings after the key.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmRecibos_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmRecibos_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_nome As String, ByVal wc_titulo As String, ByVal wc_obs As String) As System.Data.DataTable
		
		''' <summary>
		''' wc_tipodado is the same element name frmAlteraParcela_Salvar uses.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmFormaPagamentoSeguro_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmFormaPagamentoSeguro_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_tipodado As String) As System.Data.DataTable
		
		''' <summary>
		''' The new status comes before the key, and both are Integers.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmProdutores_AlterarStatus", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmProdutores_AlterarStatus(ByVal wc_registro As String, ByVal wn_novostatus As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Two Integers, then two Strings, and each pair can be swapped silently.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmProdutores_Transferencia", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmProdutores_Transferencia(ByVal wc_registro As String, ByVal wn_codprodorigem As Integer, ByVal wn_codproddestino As Integer, ByVal wc_clientes As String, ByVal wc_seguros As String) As System.Data.DataTable
		
		''' <summary>
		''' Same shape as frmFaixaRenda_IncluirAlterar and frmTipoFranquia_IncluirAlterar.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmStatusCliente_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmStatusCliente_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_operacao As String) As System.Data.DataTable
		
		''' <summary>
		''' wc_imagem is typed Object, so the XmlSerializer writes it as xs:anyType with an
		''' xsi:type. A Byte() array goes as base64Binary, and a type the serializer does not know
		''' fails to serialize.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmProdutores_AssinaturaIncluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmProdutores_AssinaturaIncluir(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_imagem As Object) As System.Data.DataTable
		
		''' <summary>
		''' Single-key call.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmProdutores_AssinaturaLimpar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmProdutores_AssinaturaLimpar(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same shape as frmStatusCliente_IncluirAlterar.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmFaixaRenda_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmFaixaRenda_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_operacao As String) As System.Data.DataTable
		
		''' <summary>
		''' Same shape as frmStatusCliente_IncluirAlterar.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmTipoFranquia_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmTipoFranquia_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_operacao As String) As System.Data.DataTable
		
		''' <summary>
		''' Single-key call.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmProdutores_DefinirPadrao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmProdutores_DefinirPadrao(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Key, text, then the Integer type.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmSubtipoChamado_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmSubtipoChamado_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_tipo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Two Integer pairs, then a Date pair, then two more Integers.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsChamados_chamados", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsChamados_chamados(ByVal wc_registro As String, ByVal wn_usuario1 As Integer, ByVal wn_usuario2 As Integer, ByVal wn_status1 As Integer, ByVal wn_status2 As Integer, ByVal wd_data1 As Date, ByVal wd_data2 As Date, ByVal wn_codcliente As Integer, ByVal wn_codfornecedor As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Ten arguments. wn_usuario, wn_tipo, wn_subtipo and wn_fecha are four adjacent Integers.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmChamado_Incluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmChamado_Incluir(ByVal wc_registro As String, ByVal wn_usuario As Integer, ByVal wn_tipo As Integer, ByVal wn_subtipo As Integer, ByVal wn_fecha As Integer, ByVal wd_dataresolve As Date, ByVal wn_usuarioresolve As Integer, ByVal wc_descricao As String, ByVal wn_codcliente As Integer, ByVal wn_status As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Key and text only.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmChamado_Alterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmChamado_Alterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As System.Data.DataTable
		
		''' <summary>
		''' Single-key deletion.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmChamado_Excluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmChamado_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Three adjacent user Integers, then two adjacent Dates.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmChamadoMovimento_Incluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmChamadoMovimento_Incluir(ByVal wc_registro As String, ByVal wn_codigochamado As Integer, ByVal wc_descricao As String, ByVal wn_usuariocadastro As Integer, ByVal wn_usuarioatual As Integer, ByVal wn_usuarioantes As Integer, ByVal wd_dtatual As Date, ByVal wd_dtantes As Date, ByVal wn_codstatus As Integer, ByVal wl_atualizarcabec As Boolean, ByVal wn_codsubtipo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wn_codigomovimento, wn_codigochamado and wn_usuarioresolve are three adjacent Integers.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmChamado_ExcluirMovimento", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmChamado_ExcluirMovimento(ByVal wc_registro As String, ByVal wn_codigomovimento As Integer, ByVal wn_codigochamado As Integer, ByVal wn_usuarioresolve As Integer, ByVal wd_dtresolve As Date) As System.Data.DataTable
		
		''' <summary>
		''' The only member that returns an Integer. A failure can only come as a fault.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmCoresChamados", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmCoresChamados(ByVal wc_registro As String, ByVal wn_codusuario As Integer, ByVal wl_avisochamadoinicial As Boolean) As Integer
		
		''' <summary>
		''' wl_aterarcabec is the element name as declared.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmChamadoMovimento_Alterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmChamadoMovimento_Alterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codigocabec As Integer, ByVal wl_aterarcabec As Boolean) As System.Data.DataTable
		
		''' <summary>
		''' Carries an explicit String wc_operacao.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmChamadoTipo_IncluirAlterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmChamadoTipo_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_operacao As String) As System.Data.DataTable
		
		''' <summary>
		''' Keyed by wn_codigotipo.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmChamadoTipo_Excluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmChamadoTipo_Excluir(ByVal wc_registro As String, ByVal wn_codigotipo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Two adjacent Integers, the ticket first.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmChamado_AlterarSubTipo", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmChamado_AlterarSubTipo(ByVal wc_registro As String, ByVal wn_codigochamado As Integer, ByVal wn_codigosubtipo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Takes only wc_registro.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsCliente_clientes", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsCliente_clientes(ByVal wc_registro As String) As System.Data.DataTable
		
		''' <summary>
		''' Seven adjacent Integers, wn_codtipo1 to wn_codtipo7, told apart only by position.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsCliente_clientes_busca_detalhada", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsCliente_clientes_busca_detalhada(ByVal wc_registro As String, ByVal wn_tipo As Integer, ByVal wc_descricao As String, ByVal wn_codigo As Integer, ByVal wd_data1 As Date, ByVal wd_data2 As Date, ByVal wn_codtipo1 As Integer, ByVal wn_codtipo2 As Integer, ByVal wn_codtipo3 As Integer, ByVal wn_codtipo4 As Integer, ByVal wn_codtipo5 As Integer, ByVal wn_codtipo6 As Integer, ByVal wn_codtipo7 As Integer, ByVal wn_soclientesdoprodutor As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Takes only wc_registro.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsCliente_atipocliente", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsCliente_atipocliente(ByVal wc_registro As String) As System.Data.DataTable
		
		''' <summary>
		''' wn_seguros is an Integer, not a Boolean.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsCliente_fichacompleta", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsCliente_fichacompleta(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wn_seguros As Integer) As System.Data.DataSet
		
		''' <summary>
		''' Returns a DataSet for one client.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsCliente_ficharesumo", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsCliente_ficharesumo(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataSet
		
		''' <summary>
		''' The document goes as text with the client key after it, and the reply is a Boolean.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsCliente_verifica_cpf_cadastrado", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsCliente_verifica_cpf_cadastrado(ByVal wc_registro As String, ByVal wc_cpf As String, ByVal wn_codcli As Integer) As Boolean
		
		''' <summary>
		''' Same shape as dsCliente_verifica_cpf_cadastrado.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsCliente_verifica_cnpj_cadastrado", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsCliente_verifica_cnpj_cadastrado(ByVal wc_registro As String, ByVal wc_cnpj As String, ByVal wn_codcli As Integer) As Boolean
		
		''' <summary>
		''' Six adjacent Booleans, then ds, which travels with its diffgram.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmClientes_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmClientes_Salvar(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wl_cliente As Boolean, ByVal wl_endereco As Boolean, ByVal wl_fone As Boolean, ByVal wl_internet As Boolean, ByVal wl_conta As Boolean, ByVal wl_cartao As Boolean, ByVal ds As System.Data.DataSet) As System.Data.DataTable
		
		''' <summary>
		''' Client-keyed read.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsCliente_relacionamentos", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsCliente_relacionamentos(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wn_codclirelaciona comes before wn_codcli. Both are Integers and swap silently.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmRelacionamentos_Incluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmRelacionamentos_Incluir(ByVal wc_registro As String, ByVal wn_codclirelaciona As Integer, ByVal wn_codcli As Integer, ByVal wn_codtiporelacao As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Two adjacent Integers.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmRelacionamentos_Alterar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmRelacionamentos_Alterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wn_codtiporelacao As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same shape as web_acesso_produtor_seguros.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/web_acesso_produtor_cliente", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function web_acesso_produtor_cliente(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wn_codprod As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same shape as web_acesso_produtor_cliente.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/web_acesso_produtor_seguros", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function web_acesso_produtor_seguros(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wn_codprod As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Single-key deletion.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmCliente_Excluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmCliente_Excluir(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable
		
		''' <summary>
		''' The four client reads from here share the wc_registro plus wn_codcli shape.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsCliente_relacaoimpficha", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsCliente_relacaoimpficha(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same shape as dsCliente_relacaoimpficha.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsCliente_camposimpficha", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsCliente_camposimpficha(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same shape as dsCliente_relacaoimpficha.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsCliente_vinculos", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsCliente_vinculos(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Same shape as dsCliente_relacaoimpficha.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsCliente_relacionamentos_dados_completos", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsCliente_relacionamentos_dados_completos(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable
		
		''' <summary>
		''' The code is a String, unlike wn_codcli, and the reply is a Boolean.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsCliente_verifica_codigo_cadastrado", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsCliente_verifica_codigo_cadastrado(ByVal wc_registro As String, ByVal wc_codigo As String, ByVal wn_codcli As Integer) As Boolean
		
		''' <summary>
		''' Key and Date only.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmAlteraDataCadastroCliente_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmAlteraDataCadastroCliente_Salvar(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wd_data As Date) As System.Data.DataTable
		
		''' <summary>
		''' The client filter is the text wc_cliente, not an Integer code.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsBaixaComissao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsBaixaComissao(ByVal wc_registro As String, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_seguradora As Integer, ByVal wc_cliente As String) As System.Data.DataTable
		
		''' <summary>
		''' Same arguments as dsBaixaComissao.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsEstornaBaixaComissao", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsEstornaBaixaComissao(ByVal wc_registro As String, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_seguradora As Integer, ByVal wc_cliente As String) As System.Data.DataTable
		
		''' <summary>
		''' wn_valor is a Single, so 1234567.89 is sent as 1234567.875.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmLancaComissaoLivre_Salvar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmLancaComissaoLivre_Salvar(ByVal wc_registro As String, ByVal wn_codprod As Integer, ByVal wd_vencimento As Date, ByVal wn_valor As Single, ByVal wc_descricao As String, ByVal wl_baixado As Boolean, ByVal wn_usuario As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wn_impostoretido is a Single, kept to about seven significant digits.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmBaixaComissao_Baixar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmBaixaComissao_Baixar(ByVal wc_registro As String, ByVal wn_usuario As Integer, ByVal wn_impostoretido As Single, ByVal tbBaixa As System.Data.DataTable) As System.Data.DataTable
		
		''' <summary>
		''' Key and Date only.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmBaixaComissaoAlteraDataPrevista", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmBaixaComissaoAlteraDataPrevista(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wd_dataprevista As Date) As System.Data.DataTable
		
		''' <summary>
		''' Key and text only.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmBaixaComissaoCancelar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmBaixaComissaoCancelar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_motivo As String) As System.Data.DataTable
		
		''' <summary>
		''' wn_usuario comes before wn_codigo. Both are Integers and swap silently.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmEstonarComissao_Confirma", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmEstonarComissao_Confirma(ByVal wc_registro As String, ByVal wn_usuario As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' A Date range, then the producer key.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsExtratoProdutor", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsExtratoProdutor(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codprod As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Two adjacent Integers, the producer first.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmExtratoProdutor_Excluir", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmExtratoProdutor_Excluir(ByVal wc_registro As String, ByVal wn_codprodutor As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wn_valor is a Single here, while frmContaCorrente_Lancar sends a Decimal, so 1234567.89
		''' becomes 1234567.875.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmContaCorrenteProdutor_Lancar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmContaCorrenteProdutor_Lancar(ByVal wc_registro As String, ByVal wn_codprod As Integer, ByVal wc_descricao As String, ByVal wc_tipodc As String, ByVal wn_valor As Single, ByVal wn_codusuario As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Returns a DataSet.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsPagamentosProdutores", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsPagamentosProdutores(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codprod As Integer) As System.Data.DataSet
		
		''' <summary>
		''' wn_valor is a Single.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmPagarProdutor_Confirma", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmPagarProdutor_Confirma(ByVal wc_registro As String, ByVal wn_codprod As Integer, ByVal wc_descricao As String, ByVal wn_valor As Single, ByVal wn_codusuario As Integer) As System.Data.DataTable
		
		''' <summary>
		''' wn_codprod and wn_codigo are adjacent Integers, and wn_valor is a Single.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmPagamentosProdutores_Cancelar", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmPagamentosProdutores_Cancelar(ByVal wc_registro As String, ByVal wn_codprod As Integer, ByVal wn_codigo As Integer, ByVal wn_valor As Single, ByVal wn_codusuario As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Single-key call.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmEstonarComissaoCancelada_Confirma", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmEstonarComissaoCancelada_Confirma(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Keyed by wn_codcabec.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/frmBaixaComissao_ExcluirExtra", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function frmBaixaComissao_ExcluirExtra(ByVal wc_registro As String, ByVal wn_codcabec As Integer) As System.Data.DataTable
		
		''' <summary>
		''' Keyed by wn_codcabec and returns a DataSet.
		''' </summary>
		<System.ServiceModel.OperationContractAttribute(Action:="http://www.brokerdesk.example/dsDadosAjusteComissaoFatura", ReplyAction:="*"),  _
		 System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
		Function dsDadosAjusteComissaoFatura(ByVal wc_registro As String, ByVal wn_codcabec As Integer) As System.Data.DataSet
		
	End Interface
	
End Namespace
