' Wraps a remote service contract in one WCF client class. Each public function takes typed
' arguments, hands them to the channel that ClientBase builds from configuration or from an
' explicit binding and address, and returns the deserialized reply as a DataTable, DataSet,
' Boolean or Integer. Control runs from the caller through one of the constructors, which fixes
' the endpoint, and then through any number of calls. All of those calls share that one channel,
' and each blocks until its reply arrives. The channel is the only state an instance holds, so a
' fault on one call affects every later call on the same object. A workable lifetime is:
' construct, call as often as needed, then Close on success or Abort after a failure.
Namespace webSyteLio
''' <summary>
''' Client for the ServiceSoap contract. Every member hands its arguments unchanged to the channel
''' and returns the service's reply. Nothing is checked, cached or retried here, so any rule about
''' argument values lives in the service. DebuggerStepThrough makes the debugger step over these
''' bodies, so set breakpoints in the callers instead.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class ServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of ServiceSoap)
    Implements ServiceSoap

    ''' <summary>
    ''' Reads the single client endpoint configured for ServiceSoap from the application
    ''' configuration. If the configuration lists no endpoint for this contract, or more than one,
    ''' construction throws InvalidOperationException. When there are several, use the overload that
    ''' takes a name.
    ''' </summary>
    Public Sub New()
        ' Configuration is read when the client is built, but no message is sent yet. A wrong
        ' address or an unreachable host therefore shows up only at the first service call. From
        ' then on the instance owns one channel. After Close or Abort, any further call on it
        ' throws instead of reconnecting, so a new ServiceSoapClient is needed.
        MyBase.New()
    End Sub
    ''' <summary>
    ''' endpointConfigurationName must equal the name attribute of a client endpoint for this
    ''' contract. Binding, address and behaviours all come from that entry.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        ' The name is matched against the client endpoint entries for this contract. A name with
        ' no match throws InvalidOperationException here, during construction, before any call is
        ' attempted.
        MyBase.New(endpointConfigurationName)
    End Sub
    ''' <summary>
    ''' Takes binding and behaviours from the named endpoint but sends to remoteAddress instead of
    ''' the configured address. The string is parsed as an absolute URI, so a malformed value throws
    ''' UriFormatException here rather than at the first call.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        ' Only the address is replaced. Security mode, transport and quotas still come from the
        ' named binding, so the URI scheme given here must suit that binding's transport.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    ''' <summary>
    ''' Same as the string overload, but with a prebuilt EndpointAddress, which can also carry
    ''' identity and headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' EndpointAddress is immutable, so one instance built by the caller can be passed to
        ' several clients without one client's use affecting another.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    ''' <summary>
    ''' Reads nothing from configuration. Timeouts and message size quotas therefore come only from
    ''' this binding object, and it must match what the service expects.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' This overload is the one that lets code build the binding itself, for example to raise
        ' MaxReceivedMessageSize for the DataSet replies further down, without touching a
        ' configuration file.
        MyBase.New(binding, remoteAddress)
    End Sub

    ''' <summary>
    ''' Implements ties this member to the ServiceSoap declaration. The names written into the
    ''' message are the ones declared there, not the parameter names here. The service receives each
    ''' value by its position in the call.
    ''' </summary>
    Public Function frmPerfilAlterarResposta_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wc_resposta As String) As System.Data.DataTable Implements ServiceSoap.frmPerfilAlterarResposta_Salvar
        ' The first use of Channel opens the client if it is not already open, so the first call
        ' on a new instance also pays for opening. Each call blocks the calling thread until the
        ' reply arrives or the binding's send timeout expires (one minute unless configured). A
        ' timeout or communication failure leaves the channel Faulted; every later call on the
        ' same instance then throws, so the caller must Abort it and create a new client.
        Return MyBase.Channel.frmPerfilAlterarResposta_Salvar(wc_registro, wn_chave, wc_resposta)
    End Function

    ''' <summary>
    ''' Same two leading arguments as frmPerfilAlterarResposta_Salvar, without wc_resposta. The
    ''' returned DataTable is built from this reply alone, so a table kept from an earlier call does
    ''' not show later changes.
    ''' </summary>
    Public Function frmPerfilExcluirResposta_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer) As System.Data.DataTable Implements ServiceSoap.frmPerfilExcluirResposta_Salvar
        Return MyBase.Channel.frmPerfilExcluirResposta_Salvar(wc_registro, wn_chave)
    End Function

    ''' <summary>
    ''' No separate flag for inclusion versus alteration is sent. The service receives wc_registro,
    ''' wn_chave and wc_descricao and nothing else. The String, Integer, String layout is the same
    ''' as frmPerfilAlterarResposta_Salvar, so an argument list moved between the two still
    ''' compiles.
    ''' </summary>
    Public Function frmQuestionario_IncluirAlterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wc_descricao As String) As System.Data.DataTable Implements ServiceSoap.frmQuestionario_IncluirAlterar
        Return MyBase.Channel.frmQuestionario_IncluirAlterar(wc_registro, wn_chave, wc_descricao)
    End Function

    ''' <summary>
    ''' Mirrors frmQuestionario_IncluirAlterar without the text. The Integer is sent exactly as
    ''' passed: a 0 or a negative number travels like any other value.
    ''' </summary>
    Public Function frmQuestionario_Excluir(ByVal wc_registro As String, ByVal wn_chave As Integer) As System.Data.DataTable Implements ServiceSoap.frmQuestionario_Excluir
        Return MyBase.Channel.frmQuestionario_Excluir(wc_registro, wn_chave)
    End Function

    ''' <summary>
    ''' Takes the same wn_chave that frmQuestionario_IncluirAlterar and frmQuestionario_Excluir take
    ''' in second position. A table read here can later be sent to frmQuestionarioPerguntas_Salvar
    ''' with that same key.
    ''' </summary>
    Public Function dsPerfil_PerguntasQuestionario(ByVal wc_registro As String, ByVal wn_chave As Integer) As System.Data.DataTable Implements ServiceSoap.dsPerfil_PerguntasQuestionario
        Return MyBase.Channel.dsPerfil_PerguntasQuestionario(wc_registro, wn_chave)
    End Function

    ''' <summary>
    ''' tbPerguntas is serialized with its schema and with each row's RowState and original values.
    ''' A table with no TableName cannot be serialized, and the call then fails before anything is
    ''' sent. Changes the service makes to its own copy never reach this object; only the returned
    ''' table carries results.
    ''' </summary>
    Public Function frmQuestionarioPerguntas_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal tbPerguntas As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmQuestionarioPerguntas_Salvar
        ' If tbPerguntas is a table obtained from a reply such as dsPerfil_PerguntasQuestionario,
        ' it already carries the TableName that reply gave it. It can then be sent back without
        ' renaming. A table built by hand with New DataTable() has no TableName until one is
        ' assigned.
        Return MyBase.Channel.frmQuestionarioPerguntas_Salvar(wc_registro, wn_chave, tbPerguntas)
    End Function

    ''' <summary>
    ''' wd_dtinicio and wd_dtfinal share a type, as do wn_produtor and wn_statusprospect. Swapping
    ''' either pair in a caller compiles and sends a different query. A Date cannot be Nothing: an
    ''' unset one is DateTime.MinValue and is sent whatever wl_periodo holds.
    ''' </summary>
    Public Function dsProspect_Visualizar(ByVal wc_registro As String, ByVal wl_periodo As Boolean, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_produtor As Integer, ByVal wn_statusprospect As Integer) As System.Data.DataTable Implements ServiceSoap.dsProspect_Visualizar
        ' wn_produtor and wn_statusprospect are Integers, which have no Nothing. A caller that
        ' wants no filter on one of them must still send some number, and the meaning of that
        ' number, 0 for instance, is decided by the service.
        Return MyBase.Channel.dsProspect_Visualizar(wc_registro, wl_periodo, wd_dtinicio, wd_dtfinal, wn_produtor, wn_statusprospect)
    End Function

    ''' <summary>
    ''' frmProspect_AlteraMovimento takes its Integer in the same second position, under the name
    ''' wn_codigo. The same variable can be passed to both, but a named-argument call must use each
    ''' member's own spelling.
    ''' </summary>
    Public Function frmProspect_ExcluirMovimento(ByVal wc_registro As String, ByVal wn_codigomovimento As Integer) As System.Data.DataTable Implements ServiceSoap.frmProspect_ExcluirMovimento
        Return MyBase.Channel.frmProspect_ExcluirMovimento(wc_registro, wn_codigomovimento)
    End Function

    ''' <summary>
    ''' Each Date goes out as xs:dateTime. A Local value carries this machine's UTC offset, a Utc
    ''' value ends in Z, and an Unspecified value has no offset at all. The service can therefore
    ''' read the same clock time differently depending on how the caller built it. wc_horaprospeccao
    ''' travels as separate text, and any time of day inside wd_dataprospeccao is sent as well, not
    ''' stripped here.
    ''' </summary>
    Public Function frmProspect_Incluir(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wc_descricao As String, ByVal wn_usuariocadastro As Integer, ByVal wd_dataprospeccao As Date, ByVal wc_horaprospeccao As String) As System.Data.DataTable Implements ServiceSoap.frmProspect_Incluir
        ' wn_chaveproposta and wn_usuariocadastro are both Integers with only wc_descricao between
        ' them, so passing them swapped compiles. VB matches arguments by position unless the
        ' caller names them. Writing wn_usuariocadastro:=id and wn_chaveproposta:=key pins each
        ' value to its parameter whatever order the call lists them in.
        Return MyBase.Channel.frmProspect_Incluir(wc_registro, wn_chaveproposta, wc_descricao, wn_usuariocadastro, wd_dataprospeccao, wc_horaprospeccao)
    End Function

    ''' <summary>
    ''' wn_chaveproposta and wn_codstatusprospect are adjacent Integers. A named argument such as
    ''' wn_codstatusprospect:=3 guards against swapping them. frmAlteraStatusProposta_Confirma also
    ''' takes a proposta key and a status, but adds a Date, a String, a user and a time.
    ''' </summary>
    Public Function frmProspect_AlteraStatus(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_codstatusprospect As Integer) As System.Data.DataTable Implements ServiceSoap.frmProspect_AlteraStatus
        Return MyBase.Channel.frmProspect_AlteraStatus(wc_registro, wn_chaveproposta, wn_codstatusprospect)
    End Function

    ''' <summary>
    ''' The reply is a DataTable even though a single key is passed. It may hold zero, one or
    ''' several rows, and nothing here reduces it to one. Code that reads Rows(0) must check
    ''' Rows.Count first, or an empty reply raises IndexOutOfRangeException on the caller's side.
    ''' </summary>
    Public Function dsProspect_UnicaProposta(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer) As System.Data.DataTable Implements ServiceSoap.dsProspect_UnicaProposta
        Return MyBase.Channel.dsProspect_UnicaProposta(wc_registro, wn_chaveproposta)
    End Function

    ''' <summary>
    ''' Same String, Integer, String layout as frmQuestionario_IncluirAlterar and
    ''' frmPerfilAlterarResposta_Salvar. The member the caller picks is what decides which service
    ''' operation receives the values.
    ''' </summary>
    Public Function frmProspect_AlteraMovimento(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As System.Data.DataTable Implements ServiceSoap.frmProspect_AlteraMovimento
        Return MyBase.Channel.frmProspect_AlteraMovimento(wc_registro, wn_codigo, wc_descricao)
    End Function

    ''' <summary>
    ''' Named-argument calls must use each member's spelling: wn_ramo here, but wn_codramo in
    ''' dsSeguros_Clausulas_Ramo and frmCoberturasClausulas_OrdemAlfa, although all three take the
    ''' Integer in the same second position.
    ''' </summary>
    Public Function dsSeguros_clausulas_ordem(ByVal wc_registro As String, ByVal wn_ramo As Integer) As System.Data.DataTable Implements ServiceSoap.dsSeguros_clausulas_ordem
        Return MyBase.Channel.dsSeguros_clausulas_ordem(wc_registro, wn_ramo)
    End Function

    ''' <summary>
    ''' wc_tabela is a String sent as spelled, including case. frmStatus_Coberturas_Clausulas also
    ''' takes a wc_tabela, but as its second argument before the Integer, while here it comes last.
    ''' </summary>
    Public Function frmCoberturasClausulas_OrdemAlfa(ByVal wc_registro As String, ByVal wn_codramo As Integer, ByVal wc_tabela As String) As System.Data.DataTable Implements ServiceSoap.frmCoberturasClausulas_OrdemAlfa
        Return MyBase.Channel.frmCoberturasClausulas_OrdemAlfa(wc_registro, wn_codramo, wc_tabela)
    End Function

    ''' <summary>
    ''' wc_descricao and wc_obs are adjacent Strings, and wn_chave and wn_ramo are adjacent
    ''' Integers, so two independent swaps compile here. frmCoberturas_IncluirAlterar repeats this
    ''' list with three Singles inserted after wc_descricao, so its wc_obs sits three places later.
    ''' </summary>
    Public Function frmClausulas_IncluirAlterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wn_ramo As Integer, ByVal wc_descricao As String, ByVal wc_obs As String, ByVal wl_padrao As Boolean) As System.Data.DataTable Implements ServiceSoap.frmClausulas_IncluirAlterar
        Return MyBase.Channel.frmClausulas_IncluirAlterar(wc_registro, wn_chave, wn_ramo, wc_descricao, wc_obs, wl_padrao)
    End Function

    ''' <summary>
    ''' Same shape as dsSeguros_clausulas_ordem; only the operation differs. Two calls return two
    ''' separate DataTable objects even when the data is identical, because each reply is
    ''' deserialized on its own.
    ''' </summary>
    Public Function dsSeguros_coberturas_ordem(ByVal wc_registro As String, ByVal wn_ramo As Integer) As System.Data.DataTable Implements ServiceSoap.dsSeguros_coberturas_ordem
        Return MyBase.Channel.dsSeguros_coberturas_ordem(wc_registro, wn_ramo)
    End Function

    ''' <summary>
    ''' wn_is, wn_premio and wn_franquia are three adjacent Singles. Their position is the only
    ''' thing that tells them apart.
    ''' </summary>
    Public Function frmCoberturas_IncluirAlterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wn_ramo As Integer, ByVal wc_descricao As String, ByVal wn_is As Single, ByVal wn_premio As Single, ByVal wn_franquia As Single, ByVal wc_obs As String, ByVal wl_padrao As Boolean) As System.Data.DataTable Implements ServiceSoap.frmCoberturas_IncluirAlterar
        ' Single holds about seven significant digits. Worked example: a wn_is of 1234567.89
        ' becomes the Single 1234567.875 before it is sent, and 0.1 becomes 0.100000001490116…, so
        ' amounts with cents can reach the service slightly off. Decimal parameters elsewhere in
        ' this class keep such values exactly.
        Return MyBase.Channel.frmCoberturas_IncluirAlterar(wc_registro, wn_chave, wn_ramo, wc_descricao, wn_is, wn_premio, wn_franquia, wc_obs, wl_padrao)
    End Function

    ''' <summary>
    ''' Takes wn_codcli and the Boolean wl_atual. The _pasta variant below takes wn_chavepasta
    ''' instead and has no Boolean, so the two calls are not interchangeable even though both return
    ''' one DataTable.
    ''' </summary>
    Public Function dsSeguros_arquivo_de_seguros(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wl_atual As Boolean) As System.Data.DataTable Implements ServiceSoap.dsSeguros_arquivo_de_seguros
        Return MyBase.Channel.dsSeguros_arquivo_de_seguros(wc_registro, wn_codcli, wl_atual)
    End Function

    ''' <summary>
    ''' dsSeguros_segppasta_chavepasta takes the same two arguments in the same order. Picking the
    ''' wrong one of the two members still compiles and returns a different table.
    ''' </summary>
    Public Function dsSeguros_arquivo_de_seguros_pasta(ByVal wc_registro As String, ByVal wn_chavepasta As Integer) As System.Data.DataTable Implements ServiceSoap.dsSeguros_arquivo_de_seguros_pasta
        Return MyBase.Channel.dsSeguros_arquivo_de_seguros_pasta(wc_registro, wn_chavepasta)
    End Function

    ''' <summary>
    ''' Same wn_chavepasta argument as the member above. Integer keys have no Nothing, so a caller
    ''' with no key yet must choose a number to send, and what that number means is up to the
    ''' service.
    ''' </summary>
    Public Function dsSeguros_segppasta_chavepasta(ByVal wc_registro As String, ByVal wn_chavepasta As Integer) As System.Data.DataTable Implements ServiceSoap.dsSeguros_segppasta_chavepasta
        Return MyBase.Channel.dsSeguros_segppasta_chavepasta(wc_registro, wn_chavepasta)
    End Function

    ''' <summary>
    ''' Paired with dsSeguros_segitens_chaveproposta, which takes the same wn_chaveproposta. The two
    ''' calls are separate round trips, so a change made on the service between them can leave the
    ''' two tables out of step.
    ''' </summary>
    Public Function dsSeguros_segproposta_chaveproposta(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer) As System.Data.DataTable Implements ServiceSoap.dsSeguros_segproposta_chaveproposta
        Return MyBase.Channel.dsSeguros_segproposta_chaveproposta(wc_registro, wn_chaveproposta)
    End Function

    ''' <summary>
    ''' Second half of that pair. dsSeguros_capacompleta also takes wn_chaveproposta, among other
    ''' keys, and returns a whole DataSet in one reply instead of separate tables.
    ''' </summary>
    Public Function dsSeguros_segitens_chaveproposta(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer) As System.Data.DataTable Implements ServiceSoap.dsSeguros_segitens_chaveproposta
        Return MyBase.Channel.dsSeguros_segitens_chaveproposta(wc_registro, wn_chaveproposta)
    End Function

    ''' <summary>
    ''' The whole DataSet comes back in one reply message. Under WCF's default
    ''' MaxReceivedMessageSize of 65,536 bytes, a larger reply throws CommunicationException unless
    ''' the binding raises the quota. This applies to every member here that returns a DataSet or a
    ''' large DataTable.
    ''' </summary>
    Public Function dsSeguros_capacompleta(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_chavepasta As Integer, ByVal wn_codramo As Integer, ByVal wc_operacao As String, ByVal wn_codcli As Integer) As System.Data.DataSet Implements ServiceSoap.dsSeguros_capacompleta
        ' wc_operacao is a String placed between the Integer keys wn_codramo and wn_codcli. It
        ' travels as the exact text the caller spelled, including case and surrounding spaces.
        ' dsSeguros_SalvarCapa takes a wc_operacao too, as its second argument.
        Return MyBase.Channel.dsSeguros_capacompleta(wc_registro, wn_chaveproposta, wn_chavepasta, wn_codramo, wc_operacao, wn_codcli)
    End Function

    ''' <summary>
    ''' Takes wn_chaveperfil. dsSeguros_Segitensperfilaux below has the identical signature, so the
    ''' member name alone separates the two.
    ''' </summary>
    Public Function dsSeguros_Perfilqitens(ByVal wc_registro As String, ByVal wn_chaveperfil As Integer) As System.Data.DataTable Implements ServiceSoap.dsSeguros_Perfilqitens
        Return MyBase.Channel.dsSeguros_Perfilqitens(wc_registro, wn_chaveperfil)
    End Function

    ''' <summary>
    ''' Identical signature to dsSeguros_Perfilqitens. A caller that needs both makes two blocking
    ''' calls in sequence on the same channel, and a fault in the first leaves the second unable to
    ''' run.
    ''' </summary>
    Public Function dsSeguros_Segitensperfilaux(ByVal wc_registro As String, ByVal wn_chaveperfil As Integer) As System.Data.DataTable Implements ServiceSoap.dsSeguros_Segitensperfilaux
        Return MyBase.Channel.dsSeguros_Segitensperfilaux(wc_registro, wn_chaveperfil)
    End Function

    ''' <summary>
    ''' wn_codramo, wn_codcli, wn_chavepasta and wn_chaveproposta are four adjacent Integers. Their
    ''' order differs from dsSeguros_capacompleta, where wn_chaveproposta comes first and wn_codcli
    ''' last, so an argument list copied between the two compiles and sends the keys to the wrong
    ''' places.
    ''' </summary>
    Public Function dsSeguros_SalvarCapa(ByVal wc_registro As String, ByVal wc_operacao As String, ByVal wn_codramo As Integer, ByVal wn_codcli As Integer, ByVal wn_chavepasta As Integer, ByVal wn_chaveproposta As Integer, ByVal tbCapa As System.Data.DataTable, ByVal wn_codusuario As Integer) As System.Data.DataTable Implements ServiceSoap.dsSeguros_SalvarCapa
        ' tbCapa sits between the four keys and wn_codusuario, which is the last Integer. With
        ' named arguments, for example wn_codusuario:=id, a caller can list the values in any
        ' order and VB still binds each one to the right parameter.
        Return MyBase.Channel.dsSeguros_SalvarCapa(wc_registro, wc_operacao, wn_codramo, wn_codcli, wn_chavepasta, wn_chaveproposta, tbCapa, wn_codusuario)
    End Function

    ''' <summary>
    ''' Takes wn_codramo and returns one table. dsSeguros_coberturas_ordem takes a wn_ramo Integer
    ''' in the same position and also returns one table.
    ''' </summary>
    Public Function dsSeguros_Coberturas_Ramo(ByVal wc_registro As String, ByVal wn_codramo As Integer) As System.Data.DataTable Implements ServiceSoap.dsSeguros_Coberturas_Ramo
        Return MyBase.Channel.dsSeguros_Coberturas_Ramo(wc_registro, wn_codramo)
    End Function

    ''' <summary>
    ''' Counterpart of dsSeguros_Coberturas_Ramo with the same shape. The two differ only in which
    ''' service operation is invoked.
    ''' </summary>
    Public Function dsSeguros_Clausulas_Ramo(ByVal wc_registro As String, ByVal wn_codramo As Integer) As System.Data.DataTable Implements ServiceSoap.dsSeguros_Clausulas_Ramo
        Return MyBase.Channel.dsSeguros_Clausulas_Ramo(wc_registro, wn_codramo)
    End Function

    ''' <summary>
    ''' wd_data and wc_hora are sent separately; see frmProspect_Incluir for how the Date's Kind
    ''' affects what is written.
    ''' </summary>
    Public Function frmAlteraStatusProposta_Confirma(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_status As Integer, ByVal wd_data As Date, ByVal wc_motivoinativo As String, ByVal wn_usuario As Integer, ByVal wc_hora As String) As System.Data.DataTable Implements ServiceSoap.frmAlteraStatusProposta_Confirma
        ' wc_motivoinativo and wc_hora are both Strings, two places apart with wn_usuario between
        ' them. wc_hora is plain text, so its format is whatever the caller writes, for instance
        ' "14:30"; no time parsing happens here.
        Return MyBase.Channel.frmAlteraStatusProposta_Confirma(wc_registro, wn_chaveproposta, wn_status, wd_data, wc_motivoinativo, wn_usuario, wc_hora)
    End Function

    ''' <summary>
    ''' wl_bloqueio is sent as the literal value given. There is no toggle here, so a caller that
    ''' wants to invert the current state must know that state first.
    ''' </summary>
    Public Function frmAlteraBloqueioProposta_Confirma(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wl_bloqueio As Boolean) As System.Data.DataTable Implements ServiceSoap.frmAlteraBloqueioProposta_Confirma
        Return MyBase.Channel.frmAlteraBloqueioProposta_Confirma(wc_registro, wn_chaveproposta, wl_bloqueio)
    End Function

    ''' <summary>
    ''' wn_chavepasta comes first and wn_codcli second. Both are Integers, so a swapped call
    ''' compiles and sends each key in the other's place. frmPastas_TransferirRamo uses the same
    ''' order, with wn_codramo as the second Integer.
    ''' </summary>
    Public Function frmPastas_TransferirCliente(ByVal wc_registro As String, ByVal wn_chavepasta As Integer, ByVal wn_codcli As Integer) As System.Data.DataTable Implements ServiceSoap.frmPastas_TransferirCliente
        Return MyBase.Channel.frmPastas_TransferirCliente(wc_registro, wn_chavepasta, wn_codcli)
    End Function

    ''' <summary>
    ''' Same layout as frmPastas_TransferirCliente. Callers that offer both transfers must choose
    ''' the member, because no argument names the kind of transfer.
    ''' </summary>
    Public Function frmPastas_TransferirRamo(ByVal wc_registro As String, ByVal wn_chavepasta As Integer, ByVal wn_codramo As Integer) As System.Data.DataTable Implements ServiceSoap.frmPastas_TransferirRamo
        Return MyBase.Channel.frmPastas_TransferirRamo(wc_registro, wn_chavepasta, wn_codramo)
    End Function

    ''' <summary>
    ''' wc_ativo is a String rather than a Boolean, so the exact text the caller passes is what
    ''' travels. frmClausulas_IncluirAlterar, by contrast, sends its flag wl_padrao as a Boolean.
    ''' </summary>
    Public Function frmStatus_Coberturas_Clausulas(ByVal wc_registro As String, ByVal wc_tabela As String, ByVal wn_chave As Integer, ByVal wc_ativo As String) As System.Data.DataTable Implements ServiceSoap.frmStatus_Coberturas_Clausulas
        Return MyBase.Channel.frmStatus_Coberturas_Clausulas(wc_registro, wc_tabela, wn_chave, wc_ativo)
    End Function

    ''' <summary>
    ''' A Date value also carries a time of day. Passing Now rather than Today sends the current
    ''' clock time, and the Kind of the value decides the offset written, as described at
    ''' frmProspect_Incluir.
    ''' </summary>
    Public Function frmCapaProposta_AlterarDataCadastro(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wd_datacadastro As Date) As System.Data.DataTable Implements ServiceSoap.frmCapaProposta_AlterarDataCadastro
        Return MyBase.Channel.frmCapaProposta_AlterarDataCadastro(wc_registro, wn_chave, wd_datacadastro)
    End Function

    ''' <summary>
    ''' wn_chaveitem comes before wn_codramo. The reply is a DataSet whose tables and table names
    ''' come from the service. Code that reads it by index, such as Tables(0), depends on the
    ''' service's table order.
    ''' </summary>
    Public Function dsSeguros_itemautocompleta(ByVal wc_registro As String, ByVal wn_chaveitem As Integer, ByVal wn_codramo As Integer) As System.Data.DataSet Implements ServiceSoap.dsSeguros_itemautocompleta
        Return MyBase.Channel.dsSeguros_itemautocompleta(wc_registro, wn_chaveitem, wn_codramo)
    End Function

    ''' <summary>
    ''' Five Integer keys in a row follow wc_registro, so only named arguments or careful ordering
    ''' keep them apart. frmConfiguraComissaoCabec_IU lists wn_seguradora, wn_ramo and wn_produto in
    ''' this same order.
    ''' </summary>
    Public Function dsFinanceiroSeguro_comissao(ByVal wc_registro As String, ByVal wn_codigoproposta As Integer, ByVal wn_codigocliente As Integer, ByVal wn_seguradora As Integer, ByVal wn_ramo As Integer, ByVal wn_produto As Integer) As System.Data.DataSet Implements ServiceSoap.dsFinanceiroSeguro_comissao
        Return MyBase.Channel.dsFinanceiroSeguro_comissao(wc_registro, wn_codigoproposta, wn_codigocliente, wn_seguradora, wn_ramo, wn_produto)
    End Function

    ''' <summary>
    ''' ds travels as a diffgram: every table, its schema, and each row's RowState. Calling
    ''' AcceptChanges before this call marks Added and Modified rows as Unchanged and drops Deleted
    ''' rows, so the service can no longer tell what changed. The Booleans wl_automatica and
    ''' wl_so_parcelas_cliente sit before wc_tab_pl, and wl_naoalterarparcelas sits after ds. A
    ''' positional list of True/False literals in a caller is easy to misalign.
    ''' </summary>
    Public Function frmFinanceiroSeguroPL_Salvar(ByVal wc_registro As String, ByVal wn_codigocabec As Integer, ByVal wn_replicar As Integer, ByVal wl_automatica As Boolean, ByVal wl_so_parcelas_cliente As Boolean, ByVal wc_tab_pl As String, ByVal ds As System.Data.DataSet, ByVal wl_naoalterarparcelas As Boolean) As System.Data.DataTable Implements ServiceSoap.frmFinanceiroSeguroPL_Salvar
        ' wn_codigocabec and wn_replicar are adjacent Integers as well. Because ds is sent whole,
        ' every table in it travels, not only the edited ones, so the request grows with the size
        ' of the entire set.
        Return MyBase.Channel.frmFinanceiroSeguroPL_Salvar(wc_registro, wn_codigocabec, wn_replicar, wl_automatica, wl_so_parcelas_cliente, wc_tab_pl, ds, wl_naoalterarparcelas)
    End Function

    ''' <summary>
    ''' Takes wn_codigocabec. frmFinanceiroSeguro_ExcluirTodos, further down, takes wn_codproposta
    ''' in the same second position. A key passed to the wrong one of the two is sent just the same.
    ''' </summary>
    Public Function frmFinanceiroSeguro_Excluir(ByVal wc_registro As String, ByVal wn_codigocabec As Integer) As System.Data.DataTable Implements ServiceSoap.frmFinanceiroSeguro_Excluir
        Return MyBase.Channel.frmFinanceiroSeguro_Excluir(wc_registro, wn_codigocabec)
    End Function

    ''' <summary>
    ''' wc_tipodado precedes wn_codigo here, while frmFormaPagamentoSeguro_IncluirAlterar puts its
    ''' wc_tipodado last. tbParcela must have a TableName for serialization to succeed.
    ''' </summary>
    Public Function frmAlteraParcela_Salvar(ByVal wc_registro As String, ByVal wc_tipodado As String, ByVal wn_codigo As Integer, ByVal tbParcela As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmAlteraParcela_Salvar
        Return MyBase.Channel.frmAlteraParcela_Salvar(wc_registro, wc_tipodado, wn_codigo, tbParcela)
    End Function

    ''' <summary>
    ''' Integer then Date. A Date taken from Now carries a time component, and that travels too.
    ''' </summary>
    Public Function frmAlteraDataProducao_Salvar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wd_dataproducao As Date) As System.Data.DataTable Implements ServiceSoap.frmAlteraDataProducao_Salvar
        Return MyBase.Channel.frmAlteraDataProducao_Salvar(wc_registro, wn_codigo, wd_dataproducao)
    End Function

    ''' <summary>
    ''' Eleven values follow wc_registro: five Integers, the two Singles wn_comissao and wn_ca, then
    ''' four Strings. The trailing wc_desconto, wc_caprimeira, wc_esgotamentodif and wc_pliquidadif
    ''' are the easiest to misorder, since any permutation compiles. A Single rate of 12.5 is exact,
    ''' but 12.3 is stored as about 12.3000002.
    ''' </summary>
    Public Function frmConfiguraComissaoCabec_IU(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_tipo As Integer, ByVal wn_seguradora As Integer, ByVal wn_ramo As Integer, ByVal wn_produto As Integer, ByVal wn_comissao As Single, ByVal wn_ca As Single, ByVal wc_desconto As String, ByVal wc_caprimeira As String, ByVal wc_esgotamentodif As String, ByVal wc_pliquidadif As String) As System.Data.DataTable Implements ServiceSoap.frmConfiguraComissaoCabec_IU
        Return MyBase.Channel.frmConfiguraComissaoCabec_IU(wc_registro, wn_codigo, wn_tipo, wn_seguradora, wn_ramo, wn_produto, wn_comissao, wn_ca, wc_desconto, wc_caprimeira, wc_esgotamentodif, wc_pliquidadif)
    End Function

    ''' <summary>
    ''' Takes the same wn_codigo that frmConfiguraComissaoCabec_IU receives as its first Integer.
    ''' </summary>
    Public Function frmConfiguraComissaoCabec_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.frmConfiguraComissaoCabec_Excluir
        Return MyBase.Channel.frmConfiguraComissaoCabec_Excluir(wc_registro, wn_codigo)
    End Function

    ''' <summary>
    ''' Returns a DataSet for one wn_codigo. frmConfiguraComissaoParcelas_Salvar takes a DataSet
    ''' back in. If the same object is edited and sent there, its rows' RowState values go with it.
    ''' </summary>
    Public Function dsCalculoItemParcelas(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataSet Implements ServiceSoap.dsCalculoItemParcelas
        Return MyBase.Channel.dsCalculoItemParcelas(wc_registro, wn_codigo)
    End Function

    ''' <summary>
    ''' ds is the last argument, after wn_codigocabec. A DataSet with no tables is still a valid
    ''' argument and is sent as an empty set; what the service does with that is decided there.
    ''' </summary>
    Public Function frmConfiguraComissaoParcelas_Salvar(ByVal wc_registro As String, ByVal wn_codigocabec As Integer, ByVal ds As System.Data.DataSet) As System.Data.DataTable Implements ServiceSoap.frmConfiguraComissaoParcelas_Salvar
        Return MyBase.Channel.frmConfiguraComissaoParcelas_Salvar(wc_registro, wn_codigocabec, ds)
    End Function

    ''' <summary>
    ''' wl_automatica appears here and in frmFinanceiroSeguroPL_Salvar. Here it directly follows
    ''' wc_registro; there it comes after two Integers.
    ''' </summary>
    Public Function frmFinanceiroSeguroGrade_Salvar(ByVal wc_registro As String, ByVal wl_automatica As Boolean, ByVal ds As System.Data.DataSet) As System.Data.DataTable Implements ServiceSoap.frmFinanceiroSeguroGrade_Salvar
        Return MyBase.Channel.frmFinanceiroSeguroGrade_Salvar(wc_registro, wl_automatica, ds)
    End Function

    ''' <summary>
    ''' Keyed by wn_codproposta rather than wn_codigocabec. See frmFinanceiroSeguro_Excluir for the
    ''' counterpart keyed by wn_codigocabec.
    ''' </summary>
    Public Function frmFinanceiroSeguro_ExcluirTodos(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable Implements ServiceSoap.frmFinanceiroSeguro_ExcluirTodos
        Return MyBase.Channel.frmFinanceiroSeguro_ExcluirTodos(wc_registro, wn_codproposta)
    End Function

    ''' <summary>
    ''' wn_chaveproposta then wl_semmovimento. The Boolean is sent as the literal value, with no
    ''' toggle.
    ''' </summary>
    Public Function frmFinaneiroSeguro_SemMovimento(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wl_semmovimento As Boolean) As System.Data.DataTable Implements ServiceSoap.frmFinaneiroSeguro_SemMovimento
        Return MyBase.Channel.frmFinaneiroSeguro_SemMovimento(wc_registro, wn_chaveproposta, wl_semmovimento)
    End Function

    ''' <summary>
    ''' tbComParcelas and tbComRateio have the same type, so only their position tells the service
    ''' which is which.
    ''' </summary>
    Public Function frmAlteraParcelaComissao_Salvar(ByVal wc_registro As String, ByVal wn_codcabec As Integer, ByVal wn_totalcomissao As Single, ByVal tbComParcelas As System.Data.DataTable, ByVal tbComRateio As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmAlteraParcelaComissao_Salvar
        ' wn_totalcomissao is a Single sent apart from the tables, so nothing here compares it
        ' with any column sum in tbComParcelas. A total of 1000.10 becomes the Single 1000.09998…
        ' before sending.
        Return MyBase.Channel.frmAlteraParcelaComissao_Salvar(wc_registro, wn_codcabec, wn_totalcomissao, tbComParcelas, tbComRateio)
    End Function

    Public Function frmAlteraParcelaSeguroMultipla_Salvar(ByVal wc_registro As String, ByVal tbSegParcelas As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmAlteraParcelaSeguroMultipla_Salvar
        ' The whole table goes in one request message, so the request size grows with the row
        ' count.
        Return MyBase.Channel.frmAlteraParcelaSeguroMultipla_Salvar(wc_registro, tbSegParcelas)
    End Function

    ''' <summary>
    ''' wn_codigoparcela and wn_nparcela are adjacent Integers.
    ''' </summary>
    Public Function frmParcelasCliente_AlteraVencimento(ByVal wc_registro As String, ByVal wn_codigoparcela As Integer, ByVal wn_nparcela As Integer, ByVal wd_vencimento As Date) As System.Data.DataTable Implements ServiceSoap.frmParcelasCliente_AlteraVencimento
        ' wd_vencimento is the only Date. A due date taken from Today carries midnight, local
        ' time, and the Kind rule described at frmProspect_Incluir decides the offset written with
        ' it.
        Return MyBase.Channel.frmParcelasCliente_AlteraVencimento(wc_registro, wn_codigoparcela, wn_nparcela, wd_vencimento)
    End Function

    ''' <summary>
    ''' Takes wn_codcabec. frmFinanceiroSeguro_Excluir names its similar argument wn_codigocabec;
    ''' the difference matters only for named-argument calls.
    ''' </summary>
    Public Function frmFinanceiroSeguro_DuplicaLancamento(ByVal wc_registro As String, ByVal wn_codcabec As Integer) As System.Data.DataTable Implements ServiceSoap.frmFinanceiroSeguro_DuplicaLancamento
        Return MyBase.Channel.frmFinanceiroSeguro_DuplicaLancamento(wc_registro, wn_codcabec)
    End Function

    ''' <summary>
    ''' Same wn_codcabec, plus wl_statusconfirma. Passing False sends False, so the caller states
    ''' the wanted value explicitly on each call.
    ''' </summary>
    Public Function frmFinanceiroSeguro_ConfirmarLancamento(ByVal wc_registro As String, ByVal wn_codcabec As Integer, ByVal wl_statusconfirma As Boolean) As System.Data.DataTable Implements ServiceSoap.frmFinanceiroSeguro_ConfirmarLancamento
        Return MyBase.Channel.frmFinanceiroSeguro_ConfirmarLancamento(wc_registro, wn_codcabec, wl_statusconfirma)
    End Function

    ''' <summary>
    ''' Takes wn_codigoproposta, the same name dsFinanceiroSeguro_comissao uses for its first
    ''' Integer.
    ''' </summary>
    Public Function frmFinanceiroSeguroPL_UltimaComissao(ByVal wc_registro As String, ByVal wn_codigoproposta As Integer) As System.Data.DataTable Implements ServiceSoap.frmFinanceiroSeguroPL_UltimaComissao
        Return MyBase.Channel.frmFinanceiroSeguroPL_UltimaComissao(wc_registro, wn_codigoproposta)
    End Function

    ''' <summary>
    ''' Returns a DataSet for wn_codproposta. The dsFichaSeguro* members below share this
    ''' two-argument shape, except dsFichaSeguroPrincipal, which adds a Boolean and a table.
    ''' </summary>
    Public Function ds_FichaSeguroItensEscolha(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet Implements ServiceSoap.ds_FichaSeguroItensEscolha
        Return MyBase.Channel.ds_FichaSeguroItensEscolha(wc_registro, wn_codproposta)
    End Function

    ''' <summary>
    ''' wl_salvarpadrao and tbParametros travel with the query, so this fetch also carries a table
    ''' to the service. tbParametros needs a TableName even when it has no rows.
    ''' </summary>
    Public Function dsFichaSeguroPrincipal(ByVal wc_registro As String, ByVal wn_codproposta As Integer, ByVal wl_salvarpadrao As Boolean, ByVal tbParametros As System.Data.DataTable) As System.Data.DataSet Implements ServiceSoap.dsFichaSeguroPrincipal
        Return MyBase.Channel.dsFichaSeguroPrincipal(wc_registro, wn_codproposta, wl_salvarpadrao, tbParametros)
    End Function

    ''' <summary>
    ''' One of eight dsFichaSeguro* members after dsFichaSeguroPrincipal with identical
    ''' (wc_registro, wn_codproposta) arguments. Picking the member is the only choice the caller
    ''' makes.
    ''' </summary>
    Public Function dsFichaSeguroAuto(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet Implements ServiceSoap.dsFichaSeguroAuto
        Return MyBase.Channel.dsFichaSeguroAuto(wc_registro, wn_codproposta)
    End Function

    ''' <summary>
    ''' Same arguments as dsFichaSeguroAuto. dsResumoLocal, below, returns a single DataTable for
    ''' the same wn_codproposta.
    ''' </summary>
    Public Function dsFichaSeguroReLocal(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet Implements ServiceSoap.dsFichaSeguroReLocal
        Return MyBase.Channel.dsFichaSeguroReLocal(wc_registro, wn_codproposta)
    End Function

    ''' <summary>
    ''' Same arguments. Its DataTable counterpart by name is dsResumoDescricao.
    ''' </summary>
    Public Function dsFichaSeguroReDescricao(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet Implements ServiceSoap.dsFichaSeguroReDescricao
        Return MyBase.Channel.dsFichaSeguroReDescricao(wc_registro, wn_codproposta)
    End Function

    ''' <summary>
    ''' Same arguments. Its DataTable counterpart by name is dsResumoPessoas.
    ''' </summary>
    Public Function dsFichaSeguroPessoas(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet Implements ServiceSoap.dsFichaSeguroPessoas
        Return MyBase.Channel.dsFichaSeguroPessoas(wc_registro, wn_codproposta)
    End Function

    ''' <summary>
    ''' Same two arguments as the other dsFichaSeguro* members. The DataSet reply can hold several
    ''' tables, so check Tables.Count before indexing.
    ''' </summary>
    Public Function dsFichaSeguroFianca(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet Implements ServiceSoap.dsFichaSeguroFianca
        Return MyBase.Channel.dsFichaSeguroFianca(wc_registro, wn_codproposta)
    End Function

    ''' <summary>
    ''' Same arguments. Its DataTable counterpart by name is dsResumoViagem.
    ''' </summary>
    Public Function dsFichaSeguroViagem(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet Implements ServiceSoap.dsFichaSeguroViagem
        Return MyBase.Channel.dsFichaSeguroViagem(wc_registro, wn_codproposta)
    End Function

    ''' <summary>
    ''' Same arguments. Its DataTable counterpart by name is dsResumoConsorcio.
    ''' </summary>
    Public Function dsFichaSeguroConsorcio(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet Implements ServiceSoap.dsFichaSeguroConsorcio
        Return MyBase.Channel.dsFichaSeguroConsorcio(wc_registro, wn_codproposta)
    End Function

    ''' <summary>
    ''' Same arguments. Its DataTable counterpart by name is dsResumoPrevidencia.
    ''' </summary>
    Public Function dsFichaSeguroPrevidencia(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataSet Implements ServiceSoap.dsFichaSeguroPrevidencia
        Return MyBase.Channel.dsFichaSeguroPrevidencia(wc_registro, wn_codproposta)
    End Function

    ''' <summary>
    ''' Returns one DataTable rather than a DataSet. The eight dsResumo* members that follow share
    ''' this (wc_registro, wn_codproposta) shape.
    ''' </summary>
    Public Function dsResumoAuto(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable Implements ServiceSoap.dsResumoAuto
        Return MyBase.Channel.dsResumoAuto(wc_registro, wn_codproposta)
    End Function

    ''' <summary>
    ''' Same shape as dsResumoAuto.
    ''' </summary>
    Public Function dsResumoLocal(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable Implements ServiceSoap.dsResumoLocal
        Return MyBase.Channel.dsResumoLocal(wc_registro, wn_codproposta)
    End Function

    ''' <summary>
    ''' Same shape as dsResumoAuto.
    ''' </summary>
    Public Function dsResumoDescricao(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable Implements ServiceSoap.dsResumoDescricao
        Return MyBase.Channel.dsResumoDescricao(wc_registro, wn_codproposta)
    End Function

    ''' <summary>
    ''' Same shape as dsResumoAuto.
    ''' </summary>
    Public Function dsResumoPessoas(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable Implements ServiceSoap.dsResumoPessoas
        Return MyBase.Channel.dsResumoPessoas(wc_registro, wn_codproposta)
    End Function

    ''' <summary>
    ''' Same shape as dsResumoAuto. No dsFichaSeguro* member carries the same suffix.
    ''' </summary>
    Public Function dsResumoAluguel(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable Implements ServiceSoap.dsResumoAluguel
        Return MyBase.Channel.dsResumoAluguel(wc_registro, wn_codproposta)
    End Function

    ''' <summary>
    ''' Same shape as dsResumoAuto.
    ''' </summary>
    Public Function dsResumoViagem(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable Implements ServiceSoap.dsResumoViagem
        Return MyBase.Channel.dsResumoViagem(wc_registro, wn_codproposta)
    End Function

    ''' <summary>
    ''' Same shape as dsResumoAuto.
    ''' </summary>
    Public Function dsResumoConsorcio(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable Implements ServiceSoap.dsResumoConsorcio
        Return MyBase.Channel.dsResumoConsorcio(wc_registro, wn_codproposta)
    End Function

    ''' <summary>
    ''' Same shape as dsResumoAuto; last of the eight.
    ''' </summary>
    Public Function dsResumoPrevidencia(ByVal wc_registro As String, ByVal wn_codproposta As Integer) As System.Data.DataTable Implements ServiceSoap.dsResumoPrevidencia
        Return MyBase.Channel.dsResumoPrevidencia(wc_registro, wn_codproposta)
    End Function

    ''' <summary>
    ''' Takes wn_codcli, where most members nearby take wn_codproposta.
    ''' </summary>
    Public Function dsTodosItens(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable Implements ServiceSoap.dsTodosItens
        Return MyBase.Channel.dsTodosItens(wc_registro, wn_codcli)
    End Function

    ''' <summary>
    ''' A DataTable and a DataSet travel together: tbTrueFalse first, then dsEnvio. wc_operacao is
    ''' text sent as spelled, like the wc_operacao of dsSeguros_SalvarCapa.
    ''' </summary>
    Public Function frmItens_Salvar(ByVal wc_registro As String, ByVal wc_operacao As String, ByVal wn_chaveitem As Integer, ByVal tbTrueFalse As System.Data.DataTable, ByVal dsEnvio As System.Data.DataSet) As System.Data.DataTable Implements ServiceSoap.frmItens_Salvar
        Return MyBase.Channel.frmItens_Salvar(wc_registro, wc_operacao, wn_chaveitem, tbTrueFalse, dsEnvio)
    End Function

    ''' <summary>
    ''' tbItem and tbCoberturas are both DataTables, so their order is the only thing that tells the
    ''' service which is which. wn_chaveproposta and wn_chaveitem are adjacent Integers before them.
    ''' </summary>
    Public Function frmCapaProposta_ItemImportacao(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_chaveitem As Integer, ByVal tbItem As System.Data.DataTable, ByVal tbCoberturas As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmCapaProposta_ItemImportacao
        Return MyBase.Channel.frmCapaProposta_ItemImportacao(wc_registro, wn_chaveproposta, wn_chaveitem, tbItem, tbCoberturas)
    End Function

    ''' <summary>
    ''' wn_propostaexcluir and wn_chavepasta are adjacent Integers, then comes a Boolean, then
    ''' wn_origem. tbTabelas comes last; modeluRotinasDados_excluir_item and the dsSeguros_Duplica*
    ''' members also take a tbTabelas DataTable.
    ''' </summary>
    Public Function modeluRotinasDados_excluir_proposta(ByVal wc_registro As String, ByVal wn_propostaexcluir As Integer, ByVal wn_chavepasta As Integer, ByVal wl_atual As Boolean, ByVal wn_origem As Integer, ByVal tbTabelas As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.modeluRotinasDados_excluir_proposta
        Return MyBase.Channel.modeluRotinasDados_excluir_proposta(wc_registro, wn_propostaexcluir, wn_chavepasta, wl_atual, wn_origem, tbTabelas)
    End Function

    ''' <summary>
    ''' Takes only wn_chaveitem and tbTabelas.
    ''' </summary>
    Public Function modeluRotinasDados_excluir_item(ByVal wc_registro As String, ByVal wn_chaveitem As Integer, ByVal tbTabelas As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.modeluRotinasDados_excluir_item
        Return MyBase.Channel.modeluRotinasDados_excluir_item(wc_registro, wn_chaveitem, tbTabelas)
    End Function

    ''' <summary>
    ''' Differs from dsSeguros_DuplicaPropostaIdentica only by the leading wc_operacao String.
    ''' Otherwise both take wn_chaveproposta, wn_tiporamo, tbTabelas and wn_codusuario in the same
    ''' order.
    ''' </summary>
    Public Function dsSeguros_DuplicaProposta(ByVal wc_registro As String, ByVal wc_operacao As String, ByVal wn_chaveproposta As Integer, ByVal wn_tiporamo As Integer, ByVal tbTabelas As System.Data.DataTable, ByVal wn_codusuario As Integer) As System.Data.DataTable Implements ServiceSoap.dsSeguros_DuplicaProposta
        Return MyBase.Channel.dsSeguros_DuplicaProposta(wc_registro, wc_operacao, wn_chaveproposta, wn_tiporamo, tbTabelas, wn_codusuario)
    End Function

    ''' <summary>
    ''' Three adjacent Integers, wn_chaveproposta, wn_chaveitem and wn_nitem, come before tbTabelas.
    ''' Named arguments keep wn_chaveitem and wn_nitem from trading places.
    ''' </summary>
    Public Function dsSeguros_DuplicaItem(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_chaveitem As Integer, ByVal wn_nitem As Integer, ByVal tbTabelas As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.dsSeguros_DuplicaItem
        Return MyBase.Channel.dsSeguros_DuplicaItem(wc_registro, wn_chaveproposta, wn_chaveitem, wn_nitem, tbTabelas)
    End Function

    ''' <summary>
    ''' Moving a call between this member and dsSeguros_DuplicaProposta means adding or removing
    ''' wc_operacao at the second position. Every later argument shifts by one.
    ''' </summary>
    Public Function dsSeguros_DuplicaPropostaIdentica(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_tiporamo As Integer, ByVal tbTabelas As System.Data.DataTable, ByVal wn_codusuario As Integer) As System.Data.DataTable Implements ServiceSoap.dsSeguros_DuplicaPropostaIdentica
        Return MyBase.Channel.dsSeguros_DuplicaPropostaIdentica(wc_registro, wn_chaveproposta, wn_tiporamo, tbTabelas, wn_codusuario)
    End Function

    ''' <summary>
    ''' Five Strings in a row follow wc_registro: wc_tabelac, wc_campowherec1, wc_conector,
    ''' wc_campowherec2 and wc_orderc. Then come two Integers, wn_valorwherec1 and wn_valorwherec2.
    ''' The Strings reach the service as text exactly as given, and how they are used is decided
    ''' there.
    ''' </summary>
    Public Function frmCamposExtras_campos(ByVal wc_registro As String, ByVal wc_tabelac As String, ByVal wc_campowherec1 As String, ByVal wc_conector As String, ByVal wc_campowherec2 As String, ByVal wc_orderc As String, ByVal wn_valorwherec1 As Integer, ByVal wn_valorwherec2 As Integer) As System.Data.DataTable Implements ServiceSoap.frmCamposExtras_campos
        Return MyBase.Channel.frmCamposExtras_campos(wc_registro, wc_tabelac, wc_campowherec1, wc_conector, wc_campowherec2, wc_orderc, wn_valorwherec1, wn_valorwherec2)
    End Function

    ''' <summary>
    ''' Same wc_tabelav, wc_campowherev, wn_valorwherev triple that frmCamposExtras_Salvar takes
    ''' before its table, so a caller can keep the three values together and pass them to both.
    ''' </summary>
    Public Function frmCamposExtras_conteudo(ByVal wc_registro As String, ByVal wc_tabelav As String, ByVal wc_campowherev As String, ByVal wn_valorwherev As Integer) As System.Data.DataTable Implements ServiceSoap.frmCamposExtras_conteudo
        Return MyBase.Channel.frmCamposExtras_conteudo(wc_registro, wc_tabelav, wc_campowherev, wn_valorwherev)
    End Function

    ''' <summary>
    ''' Takes wc_tabelav and an Integer wn_campo, with no where-field String.
    ''' </summary>
    Public Function frmCamposExtras_combo(ByVal wc_registro As String, ByVal wc_tabelav As String, ByVal wn_campo As Integer) As System.Data.DataTable Implements ServiceSoap.frmCamposExtras_combo
        Return MyBase.Channel.frmCamposExtras_combo(wc_registro, wc_tabelav, wn_campo)
    End Function

    ''' <summary>
    ''' tbConteudo follows the triple used by frmCamposExtras_conteudo. If the caller sends back the
    ''' table that call returned, it already carries a TableName.
    ''' </summary>
    Public Function frmCamposExtras_Salvar(ByVal wc_registro As String, ByVal wc_tabelav As String, ByVal wc_campowherev As String, ByVal wn_valorwherev As Integer, ByVal tbConteudo As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmCamposExtras_Salvar
        Return MyBase.Channel.frmCamposExtras_Salvar(wc_registro, wc_tabelav, wc_campowherev, wn_valorwherev, tbConteudo)
    End Function

    ''' <summary>
    ''' wn_codigo and wc_descricao come first, then the two adjacent Integers wn_codtipo and
    ''' wn_codpessoa.
    ''' </summary>
    Public Function frmCamposCliente_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codtipo As Integer, ByVal wn_codpessoa As Integer) As System.Data.DataTable Implements ServiceSoap.frmCamposCliente_IncluirAlterar
        Return MyBase.Channel.frmCamposCliente_IncluirAlterar(wc_registro, wn_codigo, wc_descricao, wn_codtipo, wn_codpessoa)
    End Function

    ''' <summary>
    ''' wc_tipo and wc_descricao are adjacent Strings before wn_codtipo. frmCamposCapaItem_Alterar
    ''' puts wn_codigo between the two Strings and takes no table, so the two signatures are not
    ''' interchangeable.
    ''' </summary>
    Public Function frmCamposCapaItem_Incluir(ByVal wc_registro As String, ByVal wc_tipo As String, ByVal wc_descricao As String, ByVal wn_codtipo As Integer, ByVal tbRamos As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmCamposCapaItem_Incluir
        Return MyBase.Channel.frmCamposCapaItem_Incluir(wc_registro, wc_tipo, wc_descricao, wn_codtipo, tbRamos)
    End Function

    ''' <summary>
    ''' wc_tipo, wn_codigo, wc_descricao: the Integer separates the two Strings.
    ''' </summary>
    Public Function frmCamposCapaItem_Alterar(ByVal wc_registro As String, ByVal wc_tipo As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As System.Data.DataTable Implements ServiceSoap.frmCamposCapaItem_Alterar
        Return MyBase.Channel.frmCamposCapaItem_Alterar(wc_registro, wc_tipo, wn_codigo, wc_descricao)
    End Function

    ''' <summary>
    ''' wn_tabela is an Integer here, while the other frmCamposExtras members identify the table
    ''' with a String.
    ''' </summary>
    Public Function frmCamposExtras_ExclusaoADM(ByVal wc_registro As String, ByVal wn_tabela As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.frmCamposExtras_ExclusaoADM
        Return MyBase.Channel.frmCamposExtras_ExclusaoADM(wc_registro, wn_tabela, wn_codigo)
    End Function

    ''' <summary>
    ''' wl_naocobertura and wl_naoclausula are two Booleans in a row, then comes ds. A True/False
    ''' pair passed in the wrong order compiles.
    ''' </summary>
    Public Function frmPadronizaCoberturaClausula(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wl_naocobertura As Boolean, ByVal wl_naoclausula As Boolean, ByVal ds As System.Data.DataSet) As System.Data.DataTable Implements ServiceSoap.frmPadronizaCoberturaClausula
        Return MyBase.Channel.frmPadronizaCoberturaClausula(wc_registro, wn_chaveproposta, wl_naocobertura, wl_naoclausula, ds)
    End Function

    ''' <summary>
    ''' wn_codprocesso and wn_chaveitem are adjacent Integers; the reply is a DataSet.
    ''' </summary>
    Public Function dsSinistro_carrega_lista(ByVal wc_registro As String, ByVal wn_codprocesso As Integer, ByVal wn_chaveitem As Integer) As System.Data.DataSet Implements ServiceSoap.dsSinistro_carrega_lista
        Return MyBase.Channel.dsSinistro_carrega_lista(wc_registro, wn_codprocesso, wn_chaveitem)
    End Function

    ''' <summary>
    ''' Keyed by wn_codcli. dsSinistro_SinistrosProposta takes wn_chaveorigem in the same position.
    ''' </summary>
    Public Function dsSinistro_SinistrosCliente(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable Implements ServiceSoap.dsSinistro_SinistrosCliente
        Return MyBase.Channel.dsSinistro_SinistrosCliente(wc_registro, wn_codcli)
    End Function

    ''' <summary>
    ''' Same shape as dsSinistro_SinistrosCliente, with a different key name.
    ''' </summary>
    Public Function dsSinistro_SinistrosProposta(ByVal wc_registro As String, ByVal wn_chaveorigem As Integer) As System.Data.DataTable Implements ServiceSoap.dsSinistro_SinistrosProposta
        Return MyBase.Channel.dsSinistro_SinistrosProposta(wc_registro, wn_chaveorigem)
    End Function

    ''' <summary>
    ''' The Date pairs wd_incio/wd_final and wd_incioaviso/wd_finalaviso are separated by three
    ''' Integers. All four Dates are sent on every call, as DateTime.MinValue if left unset.
    ''' </summary>
    Public Function dsSinistro_Acompanhamento(ByVal wc_registro As String, ByVal wd_incio As Date, ByVal wd_final As Date, ByVal wn_status1 As Integer, ByVal wn_status2 As Integer, ByVal wn_codprodutor As Integer, ByVal wd_incioaviso As Date, ByVal wd_finalaviso As Date, ByVal wc_terceiro As String) As System.Data.DataTable Implements ServiceSoap.dsSinistro_Acompanhamento
        ' wn_status1 and wn_status2 are an adjacent pair, and wc_terceiro comes last as text.
        Return MyBase.Channel.dsSinistro_Acompanhamento(wc_registro, wd_incio, wd_final, wn_status1, wn_status2, wn_codprodutor, wd_incioaviso, wd_finalaviso, wc_terceiro)
    End Function

    Public Function dsSinistro_carrega_itens(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer, ByVal wn_codtiporamo As Integer) As System.Data.DataSet Implements ServiceSoap.dsSinistro_carrega_itens
        ' wn_chaveproposta then wn_codtiporamo. dsSeguros_DuplicaProposta names a similar Integer
        ' wn_tiporamo; this matters only for named-argument calls.
        Return MyBase.Channel.dsSinistro_carrega_itens(wc_registro, wn_chaveproposta, wn_codtiporamo)
    End Function

    ''' <summary>
    ''' wn_qtdterceiros is sent as given. Nothing here ties it to the number of rows in tbTerceiro.
    ''' </summary>
    Public Function frmSinistro_Salvar(ByVal wc_registro As String, ByVal wn_codprocesso As Integer, ByVal wn_chaveproposta As Integer, ByVal wn_codigoitem As Integer, ByVal tbProcesso As System.Data.DataTable, ByVal tbPrejuizo As System.Data.DataTable, ByVal tbTerceiro As System.Data.DataTable, ByVal wn_qtdterceiros As Integer) As System.Data.DataTable Implements ServiceSoap.frmSinistro_Salvar
        ' tbProcesso, tbPrejuizo and tbTerceiro share one type and are placed by position.
        ' wn_codprocesso, wn_chaveproposta and wn_codigoitem are three adjacent Integers before
        ' them.
        Return MyBase.Channel.frmSinistro_Salvar(wc_registro, wn_codprocesso, wn_chaveproposta, wn_codigoitem, tbProcesso, tbPrejuizo, tbTerceiro, wn_qtdterceiros)
    End Function

    Public Function frmSinistroHistorico_Excluir(ByVal wc_registro As String, ByVal wn_codigohistorico As Integer, ByVal wc_tipo As String) As System.Data.DataTable Implements ServiceSoap.frmSinistroHistorico_Excluir
        ' wc_tipo is a String sent as spelled. frmSinistroHistorico_Incluir and
        ' dsSinistro_SinistrosCarregaHistorico also take it as text, so a difference in case or
        ' spacing between callers reaches the service as two different values.
        Return MyBase.Channel.frmSinistroHistorico_Excluir(wc_registro, wn_codigohistorico, wc_tipo)
    End Function

    Public Function frmSinistroHistorico_Incluir(ByVal wc_registro As String, ByVal wn_codigosinistro As Integer, ByVal wc_descricao As String, ByVal wn_usuariocadastro As Integer, ByVal wd_data As Date, ByVal wn_codigohistorico As Integer, ByVal wc_tipo As String) As System.Data.DataTable Implements ServiceSoap.frmSinistroHistorico_Incluir
        ' frmSinistroHistoricoTerceiro_Incluir has the same first six values after wc_registro,
        ' but ends with wn_codterceiro as an Integer instead of wc_tipo.
        Return MyBase.Channel.frmSinistroHistorico_Incluir(wc_registro, wn_codigosinistro, wc_descricao, wn_usuariocadastro, wd_data, wn_codigohistorico, wc_tipo)
    End Function

    Public Function frmSinistro_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.frmSinistro_Excluir
        ' Takes wn_codigo, the name several other members here also use for their key.
        Return MyBase.Channel.frmSinistro_Excluir(wc_registro, wn_codigo)
    End Function

    Public Function frmSinistroNatureza_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_codtiporamo As Integer, ByVal wc_descricao As String) As System.Data.DataTable Implements ServiceSoap.frmSinistroNatureza_IncluirAlterar
        ' wn_codigo and wn_codtiporamo are adjacent Integers before wc_descricao.
        Return MyBase.Channel.frmSinistroNatureza_IncluirAlterar(wc_registro, wn_codigo, wn_codtiporamo, wc_descricao)
    End Function

    Public Function dsSinistro_SinistrosCarregaHistorico(ByVal wc_registro As String, ByVal wn_codprocesso As Integer, ByVal wc_tipo As String) As System.Data.DataTable Implements ServiceSoap.dsSinistro_SinistrosCarregaHistorico
        ' wn_codprocesso then wc_tipo. dsSinistro_carrega_lista also takes wn_codprocesso as its
        ' first Integer.
        Return MyBase.Channel.dsSinistro_SinistrosCarregaHistorico(wc_registro, wn_codprocesso, wc_tipo)
    End Function

    Public Function frmSinistro_GravarOpcoesImpressao(ByVal wc_registro As String, ByVal wc_coberturas As String, ByVal wc_terceiro As String, ByVal wc_hsegurado As String, ByVal wc_hterceiro As String) As System.Data.DataTable Implements ServiceSoap.frmSinistro_GravarOpcoesImpressao
        ' Four String options in a row with no key. Any permutation of wc_coberturas, wc_terceiro,
        ' wc_hsegurado and wc_hterceiro compiles.
        Return MyBase.Channel.frmSinistro_GravarOpcoesImpressao(wc_registro, wc_coberturas, wc_terceiro, wc_hsegurado, wc_hterceiro)
    End Function

    Public Function frmSinistroHistoricoTerceiro_Incluir(ByVal wc_registro As String, ByVal wn_codigosinistro As Integer, ByVal wc_descricao As String, ByVal wn_usuariocadastro As Integer, ByVal wd_data As Date, ByVal wn_codigohistorico As Integer, ByVal wn_codterceiro As Integer) As System.Data.DataTable Implements ServiceSoap.frmSinistroHistoricoTerceiro_Incluir
        ' Ends with wn_codigohistorico and wn_codterceiro, two adjacent Integers after the Date.
        Return MyBase.Channel.frmSinistroHistoricoTerceiro_Incluir(wc_registro, wn_codigosinistro, wc_descricao, wn_usuariocadastro, wd_data, wn_codigohistorico, wn_codterceiro)
    End Function

    Public Function frmSinistroTerceiro_Excluir(ByVal wc_registro As String, ByVal wn_codigoterceiro As Integer) As System.Data.DataTable Implements ServiceSoap.frmSinistroTerceiro_Excluir
        ' Takes wn_codigoterceiro alone.
        Return MyBase.Channel.frmSinistroTerceiro_Excluir(wc_registro, wn_codigoterceiro)
    End Function

    Public Function dsAvisoSinistroAutoImpressao(ByVal wc_registro As String, ByVal wn_codigosinistro As Integer) As System.Data.DataSet Implements ServiceSoap.dsAvisoSinistroAutoImpressao
        ' Same arguments as dsAvisoSinistroOutrosImpressao; both return a DataSet for
        ' wn_codigosinistro.
        Return MyBase.Channel.dsAvisoSinistroAutoImpressao(wc_registro, wn_codigosinistro)
    End Function

    Public Function dsAvisoSinistroOutrosImpressao(ByVal wc_registro As String, ByVal wn_codigosinistro As Integer) As System.Data.DataSet Implements ServiceSoap.dsAvisoSinistroOutrosImpressao
        ' Counterpart of dsAvisoSinistroAutoImpressao with the same arguments.
        Return MyBase.Channel.dsAvisoSinistroOutrosImpressao(wc_registro, wn_codigosinistro)
    End Function

    Public Function testedata_periodo(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date) As System.Data.DataTable Implements ServiceSoap.testedata_periodo
        ' Only wc_registro and the two Dates travel, which isolates the Date serialization
        ' described at frmProspect_Incluir.
        Return MyBase.Channel.testedata_periodo(wc_registro, wd_dtinicio, wd_dtfinal)
    End Function

    ''' <summary>
    ''' The three tables share a type and are told apart only by position. Each one needs a
    ''' TableName to be serialized.
    ''' </summary>
    Public Function frmParametros_Salvar(ByVal wc_registro As String, ByVal tbParametros As System.Data.DataTable, ByVal tbParametrosEmail As System.Data.DataTable, ByVal tbParametrosOpcoes As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmParametros_Salvar
        ' Apart from wc_registro, no scalar value accompanies the three tables.
        Return MyBase.Channel.frmParametros_Salvar(wc_registro, tbParametros, tbParametrosEmail, tbParametrosOpcoes)
    End Function

    Public Function frmConverterRegiao(ByVal wc_registro As String, ByVal wn_codigoregiao As Integer) As System.Data.DataTable Implements ServiceSoap.frmConverterRegiao
        ' One Integer, wn_codigoregiao, and a DataTable reply.
        Return MyBase.Channel.frmConverterRegiao(wc_registro, wn_codigoregiao)
    End Function

    ''' <summary>
    ''' Four tables of the same type; their position alone decides which one the service reads as
    ''' the header, commission, split and instalment data.
    ''' </summary>
    Public Function frmBaixaComissaoAjusteFatura_Salvar(ByVal wc_registro As String, ByVal tbCabec As System.Data.DataTable, ByVal tbComissao As System.Data.DataTable, ByVal tbRateio As System.Data.DataTable, ByVal tbParcela As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmBaixaComissaoAjusteFatura_Salvar
        ' dsDadosAjusteComissaoFatura, at the end of the class, returns a DataSet for a
        ' wn_codcabec. No key argument is sent alongside these four tables.
        Return MyBase.Channel.frmBaixaComissaoAjusteFatura_Salvar(wc_registro, tbCabec, tbComissao, tbRateio, tbParcela)
    End Function

    Public Function frmPagamentosProdutores_Editar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wd_data As Date) As System.Data.DataTable Implements ServiceSoap.frmPagamentosProdutores_Editar
        ' wn_codigo, wc_descricao, wd_data; the Date carries any time of day it holds.
        Return MyBase.Channel.frmPagamentosProdutores_Editar(wc_registro, wn_codigo, wc_descricao, wd_data)
    End Function

    Public Function frmExtratoProdutor_AlterarData(ByVal wc_registro As String, ByVal wn_codprodutor As Integer, ByVal wn_codigo As Integer, ByVal wd_data As Date) As System.Data.DataTable Implements ServiceSoap.frmExtratoProdutor_AlterarData
        ' wn_codprodutor comes before wn_codigo, the same order as frmExtratoProdutor_Excluir.
        ' Both are Integers.
        Return MyBase.Channel.frmExtratoProdutor_AlterarData(wc_registro, wn_codprodutor, wn_codigo, wd_data)
    End Function

    Public Function dsSaldoProdutores(ByVal wc_registro As String, ByVal wn_status As Integer, ByVal wn_codprodutor As Integer) As System.Data.DataTable Implements ServiceSoap.dsSaldoProdutores
        ' wn_status then wn_codprodutor, adjacent Integers.
        Return MyBase.Channel.dsSaldoProdutores(wc_registro, wn_status, wn_codprodutor)
    End Function

    Public Function frmComissoesProdutorExibirDadosBancarios(ByVal wc_registro As String, ByVal wn_codprod As Integer) As System.Data.DataTable Implements ServiceSoap.frmComissoesProdutorExibirDadosBancarios
        ' Its Integer is named wn_codprod, so named-argument callers must use that spelling.
        Return MyBase.Channel.frmComissoesProdutorExibirDadosBancarios(wc_registro, wn_codprod)
    End Function

    ''' <summary>
    ''' The filters come as repeated groups of two Integers followed by two Dates: vigencia,
    ''' emissao, inicio, cadastro. Then come nine single Integers. All 25 arguments after
    ''' wc_registro are sent on every call; none is optional, so unused Date slots still travel, as
    ''' DateTime.MinValue if unset.
    ''' </summary>
    Public Function dsPropostasGeral(ByVal wc_registro As String, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovig As Date, ByVal wd_finalvig As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_inicio1 As Integer, ByVal wn_inicio2 As Integer, ByVal wd_inicio1 As Date, ByVal wd_inicio2 As Date, ByVal wn_cadastro1 As Integer, ByVal wn_cadastro2 As Integer, ByVal wd_cadastro1 As Date, ByVal wd_cadastro2 As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wn_cliente As Integer, ByVal wn_renovacao As Integer, ByVal wn_ultimaproposta As Integer) As System.Data.DataTable Implements ServiceSoap.dsPropostasGeral
        ' dsPropostasLocalRisco repeats the first 16 values after wc_registro exactly, through
        ' wd_cadastro2, then takes only wn_status and wn_ultimaproposta. This member instead has
        ' wn_ramo through wn_grupo before wn_status and wn_pessoa through wn_renovacao after it.
        Return MyBase.Channel.dsPropostasGeral(wc_registro, wn_vigencia1, wn_vigencia2, wd_iniciovig, wd_finalvig, wn_emissao1, wn_emissao2, wd_inicioemissao, wd_finalemissao, wn_inicio1, wn_inicio2, wd_inicio1, wd_inicio2, wn_cadastro1, wn_cadastro2, wd_cadastro1, wd_cadastro2, wn_ramo, wn_seguradora, wn_produtor, wn_grupo, wn_status, wn_pessoa, wn_cliente, wn_renovacao, wn_ultimaproposta)
    End Function

    Public Function dsPropostasGeralAlterada(ByVal wc_registro As String, ByVal wn_chaveproposta As Integer) As System.Data.DataTable Implements ServiceSoap.dsPropostasGeralAlterada
        ' Counterpart keyed by wn_chaveproposta only.
        Return MyBase.Channel.dsPropostasGeralAlterada(wc_registro, wn_chaveproposta)
    End Function

    ''' <summary>
    ''' Same layout as dsComissoesProdutor, except wn_produtorsepara sits between wn_aberto and
    ''' wn_pessoa and wl_extra sits before wl_canceladas. Those two extra arguments shift every
    ''' later position, so an argument list cannot be copied between the two calls. Counted after
    ''' wc_registro, this call takes 27 values and dsComissoesProdutor takes 25.
    ''' </summary>
    Public Function dsComissoesGeral(ByVal wc_registro As String, ByVal wn_prevista1 As Integer, ByVal wn_prevista2 As Integer, ByVal wd_inicioprevista As Date, ByVal wd_finalprevista As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_cliente As Integer, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovigencia As Date, ByVal wd_finalvigencia As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_aberto As Integer, ByVal wn_produtorsepara As Integer, ByVal wn_pessoa As Integer, ByVal wn_status As Integer, ByVal wl_extra As Boolean, ByVal wl_canceladas As Boolean, ByVal wn_movimento1 As Integer, ByVal wn_movimento2 As Integer, ByVal wd_dtMovimento1 As Date, ByVal wd_dtMovimento2 As Date) As System.Data.DataTable Implements ServiceSoap.dsComissoesGeral
        ' Counting wc_registro as the first value, wd_dtMovimento2 is the 28th. The Boolean pair
        ' wl_extra and wl_canceladas sits between two Integer runs.
        Return MyBase.Channel.dsComissoesGeral(wc_registro, wn_prevista1, wn_prevista2, wd_inicioprevista, wd_finalprevista, wn_ramo, wn_seguradora, wn_produtor, wn_grupo, wn_cliente, wn_vigencia1, wn_vigencia2, wd_iniciovigencia, wd_finalvigencia, wn_emissao1, wn_emissao2, wd_inicioemissao, wd_finalemissao, wn_aberto, wn_produtorsepara, wn_pessoa, wn_status, wl_extra, wl_canceladas, wn_movimento1, wn_movimento2, wd_dtMovimento1, wd_dtMovimento2)
    End Function

    ''' <summary>
    ''' The first 18 values after wc_registro, through wn_aberto, match dsComissoesGeral exactly.
    ''' After that, wn_pessoa here stands where wn_produtorsepara stands there.
    ''' </summary>
    Public Function dsComissoesProdutor(ByVal wc_registro As String, ByVal wn_prevista1 As Integer, ByVal wn_prevista2 As Integer, ByVal wd_inicioprevista As Date, ByVal wd_finalprevista As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_cliente As Integer, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovigencia As Date, ByVal wd_finalvigencia As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_aberto As Integer, ByVal wn_pessoa As Integer, ByVal wn_status As Integer, ByVal wl_canceladas As Boolean, ByVal wn_movimento1 As Integer, ByVal wn_movimento2 As Integer, ByVal wd_dtMovimento1 As Date, ByVal wd_dtMovimento2 As Date) As System.Data.DataTable Implements ServiceSoap.dsComissoesProdutor
        Return MyBase.Channel.dsComissoesProdutor(wc_registro, wn_prevista1, wn_prevista2, wd_inicioprevista, wd_finalprevista, wn_ramo, wn_seguradora, wn_produtor, wn_grupo, wn_cliente, wn_vigencia1, wn_vigencia2, wd_iniciovigencia, wd_finalvigencia, wn_emissao1, wn_emissao2, wd_inicioemissao, wd_finalemissao, wn_aberto, wn_pessoa, wn_status, wl_canceladas, wn_movimento1, wn_movimento2, wd_dtMovimento1, wd_dtMovimento2)
    End Function

    ''' <summary>
    ''' The Integer pair wn_dtinicio/wn_dtfinal comes before the Date pair with similar names. The
    ''' two Integers can be swapped silently. dsGraficosComissaoProdutor has the identical
    ''' signature.
    ''' </summary>
    Public Function dsGraficosComissao(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wl_aberto As Boolean, ByVal wn_tipo As Integer) As System.Data.DataTable Implements ServiceSoap.dsGraficosComissao
        Return MyBase.Channel.dsGraficosComissao(wc_registro, wn_dtinicio, wn_dtfinal, wd_dtinicio, wd_dtfinal, wl_aberto, wn_tipo)
    End Function

    ''' <summary>
    ''' Compare dsProducaoDetalhadaOpcoesFatura, which inserts three more arguments after
    ''' wd_finalemissao. The two lists agree only up to that point.
    ''' </summary>
    Public Function dsProducaoDetalhada(ByVal wc_registro As String, ByVal wn_prevista1 As Integer, ByVal wn_prevista2 As Integer, ByVal wd_inicioprevista As Date, ByVal wd_finalprevista As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_status As Integer, ByVal wn_emitido As Integer, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovigencia As Date, ByVal wd_finalvigencia As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_ultimaproposta As Integer, ByVal wn_finalvig1 As Integer, ByVal wn_finalvig2 As Integer, ByVal wd_finalvig1 As Date, ByVal wd_finalvig2 As Date, ByVal wn_enderecotelefone As Integer) As System.Data.DataTable Implements ServiceSoap.dsProducaoDetalhada
        ' The last Date pair wd_finalvig1/wd_finalvig2 and the final Integer wn_enderecotelefone
        ' travel even when unused: the Dates as MinValue if unset, the Integer as whatever number
        ' the caller passes.
        Return MyBase.Channel.dsProducaoDetalhada(wc_registro, wn_prevista1, wn_prevista2, wd_inicioprevista, wd_finalprevista, wn_ramo, wn_seguradora, wn_produtor, wn_grupo, wn_status, wn_emitido, wn_vigencia1, wn_vigencia2, wd_iniciovigencia, wd_finalvigencia, wn_emissao1, wn_emissao2, wd_inicioemissao, wd_finalemissao, wn_ultimaproposta, wn_finalvig1, wn_finalvig2, wd_finalvig1, wd_finalvig2, wn_enderecotelefone)
    End Function

    ''' <summary>
    ''' Starts with the same five-value prefix as dsGraficosComissao (wc_registro, two Integers, two
    ''' Dates), then nine Integers. dsGraficosProducaoOpcoesFatura inserts two Booleans into that
    ''' run.
    ''' </summary>
    Public Function dsGraficosProducao(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_data As Integer, ByVal wn_tipo As Integer, ByVal wn_status As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_documentos As Integer, ByVal wn_tipoproposta As Integer) As System.Data.DataTable Implements ServiceSoap.dsGraficosProducao
        Return MyBase.Channel.dsGraficosProducao(wc_registro, wn_dtinicio, wn_dtfinal, wd_dtinicio, wd_dtfinal, wn_data, wn_tipo, wn_status, wn_ramo, wn_seguradora, wn_produtor, wn_grupo, wn_documentos, wn_tipoproposta)
    End Function

    ''' <summary>
    ''' The Date pair directly follows wc_registro, with no Integer pair before it. Seven Integers
    ''' then follow, ending in wn_ultimaproposta. The reply is a DataSet.
    ''' </summary>
    Public Function dsGraficoEvolucaoProducao(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_data As Integer, ByVal wn_tipo As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_ultimaproposta As Integer) As System.Data.DataSet Implements ServiceSoap.dsGraficoEvolucaoProducao
        Return MyBase.Channel.dsGraficoEvolucaoProducao(wc_registro, wd_dtinicio, wd_dtfinal, wn_data, wn_tipo, wn_ramo, wn_seguradora, wn_produtor, wn_status, wn_ultimaproposta)
    End Function

    ''' <summary>
    ''' Four adjacent Integers and no Date. dsProducaoNegociosAtivos takes wn_ramo, wn_seguradora
    ''' and wn_produtor and then wn_grupo, where this member has wn_tipo.
    ''' </summary>
    Public Function dsGrafico_seguros_ativos(ByVal wc_registro As String, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_tipo As Integer) As System.Data.DataSet Implements ServiceSoap.dsGrafico_seguros_ativos
        Return MyBase.Channel.dsGrafico_seguros_ativos(wc_registro, wn_ramo, wn_seguradora, wn_produtor, wn_tipo)
    End Function

    ''' <summary>
    ''' Date pair, three Integers, then wl_comparacorretora; DataSet reply.
    ''' </summary>
    Public Function dsGraficoComparativoProdutores(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_data As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wl_comparacorretora As Boolean) As System.Data.DataSet Implements ServiceSoap.dsGraficoComparativoProdutores
        Return MyBase.Channel.dsGraficoComparativoProdutores(wc_registro, wd_dtinicio, wd_dtfinal, wn_data, wn_ramo, wn_seguradora, wl_comparacorretora)
    End Function

    ''' <summary>
    ''' Only one Date, wd_datainicio, followed by wn_tipodata. A Date taken from Today carries
    ''' midnight.
    ''' </summary>
    Public Function dsScoreCliente(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wd_datainicio As Date, ByVal wn_tipodata As Integer, ByVal wl_relacionamentos As Boolean) As System.Data.DataSet Implements ServiceSoap.dsScoreCliente
        Return MyBase.Channel.dsScoreCliente(wc_registro, wn_codcli, wd_datainicio, wn_tipodata, wl_relacionamentos)
    End Function

    ''' <summary>
    ''' frmImpParcela_carregar and frmMailParcela_carregar start with wn_tipocliente and then the
    ''' Date pair, while here the Integer pair wn_data1/wn_data2 precedes the Dates. From wn_ramo
    ''' through wn_formapag, all three lists agree.
    ''' </summary>
    Public Function dsParcelas_cliente(ByVal wc_registro As String, ByVal wn_data1 As Integer, ByVal wn_data2 As Integer, ByVal wd_iniciovenc As Date, ByVal wd_finalvenc As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wn_parcela As Integer, ByVal wn_formapag As Integer) As System.Data.DataTable Implements ServiceSoap.dsParcelas_cliente
        Return MyBase.Channel.dsParcelas_cliente(wc_registro, wn_data1, wn_data2, wd_iniciovenc, wd_finalvenc, wn_ramo, wn_seguradora, wn_produtor, wn_status, wn_pessoa, wn_parcela, wn_formapag)
    End Function

    ''' <summary>
    ''' wn_status and wn_tipodata are adjacent Integers, then wd_data, then tbParcelas.
    ''' </summary>
    Public Function frmParcelasCliente_Status(ByVal wc_registro As String, ByVal wn_status As Integer, ByVal wn_tipodata As Integer, ByVal wd_data As Date, ByVal tbParcelas As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmParcelasCliente_Status
        Return MyBase.Channel.frmParcelasCliente_Status(wc_registro, wn_status, wn_tipodata, wd_data, tbParcelas)
    End Function

    ''' <summary>
    ''' Unlike dsComissoesProdutor, there is no wn_produtor here: wn_grupo follows wn_seguradora
    ''' directly.
    ''' </summary>
    Public Function dsComissoesProdutorAgrupado(ByVal wc_registro As String, ByVal wn_prevista1 As Integer, ByVal wn_prevista2 As Integer, ByVal wd_inicioprevista As Date, ByVal wd_finalprevista As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_grupo As Integer, ByVal wn_cliente As Integer, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovigencia As Date, ByVal wd_finalvigencia As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_aberto As Integer, ByVal wn_status As Integer) As System.Data.DataTable Implements ServiceSoap.dsComissoesProdutorAgrupado
        ' The list also stops after wn_status, with no wn_pessoa, Boolean or movimento values.
        ' That makes 18 values after wc_registro, against 25 in dsComissoesProdutor.
        Return MyBase.Channel.dsComissoesProdutorAgrupado(wc_registro, wn_prevista1, wn_prevista2, wd_inicioprevista, wd_finalprevista, wn_ramo, wn_seguradora, wn_grupo, wn_cliente, wn_vigencia1, wn_vigencia2, wd_iniciovigencia, wd_finalvigencia, wn_emissao1, wn_emissao2, wd_inicioemissao, wd_finalemissao, wn_aberto, wn_status)
    End Function

    ''' <summary>
    ''' wn_tipo comes before the usual prevista group, so every value after it sits one place later
    ''' than in dsProducaoDetalhada, up to wd_finalemissao. The list then ends with wn_top.
    ''' </summary>
    Public Function dsProducaoMelhoresClientes(ByVal wc_registro As String, ByVal wn_tipo As Integer, ByVal wn_prevista1 As Integer, ByVal wn_prevista2 As Integer, ByVal wd_inicioprevista As Date, ByVal wd_finalprevista As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_status As Integer, ByVal wn_emitido As Integer, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovigencia As Date, ByVal wd_finalvigencia As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_top As Integer) As System.Data.DataTable Implements ServiceSoap.dsProducaoMelhoresClientes
        Return MyBase.Channel.dsProducaoMelhoresClientes(wc_registro, wn_tipo, wn_prevista1, wn_prevista2, wd_inicioprevista, wd_finalprevista, wn_ramo, wn_seguradora, wn_produtor, wn_grupo, wn_status, wn_emitido, wn_vigencia1, wn_vigencia2, wd_iniciovigencia, wd_finalvigencia, wn_emissao1, wn_emissao2, wd_inicioemissao, wd_finalemissao, wn_top)
    End Function

    ''' <summary>
    ''' Four Integer filters and no Dates.
    ''' </summary>
    Public Function dsProducaoNegociosAtivos(ByVal wc_registro As String, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer) As System.Data.DataTable Implements ServiceSoap.dsProducaoNegociosAtivos
        Return MyBase.Channel.dsProducaoNegociosAtivos(wc_registro, wn_ramo, wn_seguradora, wn_produtor, wn_grupo)
    End Function

    ''' <summary>
    ''' wl_datapessoas, wl_primeiraparcela and wn_dataconsiderar come right after wd_finalemissao.
    ''' From wn_ultimaproposta onward, every argument sits three places later than in
    ''' dsProducaoDetalhada.
    ''' </summary>
    Public Function dsProducaoDetalhadaOpcoesFatura(ByVal wc_registro As String, ByVal wn_prevista1 As Integer, ByVal wn_prevista2 As Integer, ByVal wd_inicioprevista As Date, ByVal wd_finalprevista As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_status As Integer, ByVal wn_emitido As Integer, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovigencia As Date, ByVal wd_finalvigencia As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wl_datapessoas As Boolean, ByVal wl_primeiraparcela As Boolean, ByVal wn_dataconsiderar As Integer, ByVal wn_ultimaproposta As Integer, ByVal wn_finalvig1 As Integer, ByVal wn_finalvig2 As Integer, ByVal wd_finalvig1 As Date, ByVal wd_finalvig2 As Date, ByVal wn_enderecotelefone As Integer) As System.Data.DataTable Implements ServiceSoap.dsProducaoDetalhadaOpcoesFatura
        ' wn_dataconsiderar is an Integer directly before wn_ultimaproposta, another Integer, so
        ' misplacing the inserted values can shift them into each other without a compile error.
        Return MyBase.Channel.dsProducaoDetalhadaOpcoesFatura(wc_registro, wn_prevista1, wn_prevista2, wd_inicioprevista, wd_finalprevista, wn_ramo, wn_seguradora, wn_produtor, wn_grupo, wn_status, wn_emitido, wn_vigencia1, wn_vigencia2, wd_iniciovigencia, wd_finalvigencia, wn_emissao1, wn_emissao2, wd_inicioemissao, wd_finalemissao, wl_datapessoas, wl_primeiraparcela, wn_dataconsiderar, wn_ultimaproposta, wn_finalvig1, wn_finalvig2, wd_finalvig1, wd_finalvig2, wn_enderecotelefone)
    End Function

    ''' <summary>
    ''' wl_datapessoas and wl_primeiraparcela sit between wn_status and wn_ramo. From wn_ramo
    ''' onward, every argument is two places later than in dsGraficosProducao.
    ''' </summary>
    Public Function dsGraficosProducaoOpcoesFatura(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_data As Integer, ByVal wn_tipo As Integer, ByVal wn_status As Integer, ByVal wl_datapessoas As Boolean, ByVal wl_primeiraparcela As Boolean, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_documentos As Integer, ByVal wn_tipoproposta As Integer) As System.Data.DataTable Implements ServiceSoap.dsGraficosProducaoOpcoesFatura
        ' The first eight values, wc_registro through wn_status, match dsGraficosProducao exactly.
        Return MyBase.Channel.dsGraficosProducaoOpcoesFatura(wc_registro, wn_dtinicio, wn_dtfinal, wd_dtinicio, wd_dtfinal, wn_data, wn_tipo, wn_status, wl_datapessoas, wl_primeiraparcela, wn_ramo, wn_seguradora, wn_produtor, wn_grupo, wn_documentos, wn_tipoproposta)
    End Function

    ''' <summary>
    ''' Date pair, then three Integer filters; DataSet reply.
    ''' </summary>
    Public Function dsGraficoEvolucaoParcelas(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer) As System.Data.DataSet Implements ServiceSoap.dsGraficoEvolucaoParcelas
        Return MyBase.Channel.dsGraficoEvolucaoParcelas(wc_registro, wd_dtinicio, wd_dtfinal, wn_ramo, wn_seguradora, wn_produtor)
    End Function

    ''' <summary>
    ''' Same five-value prefix as dsGraficosComissao, but ends with a String wc_tipo instead of a
    ''' Boolean and an Integer.
    ''' </summary>
    Public Function dsGraficosExtrato(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wc_tipo As String) As System.Data.DataTable Implements ServiceSoap.dsGraficosExtrato
        Return MyBase.Channel.dsGraficosExtrato(wc_registro, wn_dtinicio, wn_dtfinal, wd_dtinicio, wd_dtfinal, wc_tipo)
    End Function

    ''' <summary>
    ''' Identical signature to dsGraficosComissao; only the operation invoked differs.
    ''' </summary>
    Public Function dsGraficosComissaoProdutor(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wl_aberto As Boolean, ByVal wn_tipo As Integer) As System.Data.DataTable Implements ServiceSoap.dsGraficosComissaoProdutor
        Return MyBase.Channel.dsGraficosComissaoProdutor(wc_registro, wn_dtinicio, wn_dtfinal, wd_dtinicio, wd_dtfinal, wl_aberto, wn_tipo)
    End Function

    ''' <summary>
    ''' Five Integers follow the Date pair: wn_seguradora, wn_produtor, wn_status, wn_tipo and
    ''' wn_codpessoa. The reply is a DataSet.
    ''' </summary>
    Public Function dsGraficosSinistro(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_tipo As Integer, ByVal wn_codpessoa As Integer) As System.Data.DataSet Implements ServiceSoap.dsGraficosSinistro
        Return MyBase.Channel.dsGraficosSinistro(wc_registro, wn_dtinicio, wn_dtfinal, wd_dtinicio, wd_dtfinal, wn_seguradora, wn_produtor, wn_status, wn_tipo, wn_codpessoa)
    End Function

    ''' <summary>
    ''' wl_dataemissao sits just before the Date pair, and four Integer filters come first.
    ''' </summary>
    Public Function dsConsultaVidas(ByVal wc_registro As String, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_cliente As Integer, ByVal wl_dataemissao As Boolean, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataSet Implements ServiceSoap.dsConsultaVidas
        Return MyBase.Channel.dsConsultaVidas(wc_registro, wn_ramo, wn_seguradora, wn_produtor, wn_cliente, wl_dataemissao, wd_inicio, wd_final)
    End Function

    ''' <summary>
    ''' Same prefix, then six Integers: wn_tipo, wn_ramo, wn_seguradora, wn_produtor, wn_grupo and
    ''' wn_tipoproposta.
    ''' </summary>
    Public Function dsGraficosProducaoSinistros(ByVal wc_registro As String, ByVal wn_dtinicio As Integer, ByVal wn_dtfinal As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_grupo As Integer, ByVal wn_tipoproposta As Integer) As System.Data.DataTable Implements ServiceSoap.dsGraficosProducaoSinistros
        Return MyBase.Channel.dsGraficosProducaoSinistros(wc_registro, wn_dtinicio, wn_dtfinal, wd_dtinicio, wd_dtfinal, wn_tipo, wn_ramo, wn_seguradora, wn_produtor, wn_grupo, wn_tipoproposta)
    End Function

    ''' <summary>
    ''' Eighteen values after wc_registro; see dsPropostasGeral for how the two lists line up.
    ''' </summary>
    Public Function dsPropostasLocalRisco(ByVal wc_registro As String, ByVal wn_vigencia1 As Integer, ByVal wn_vigencia2 As Integer, ByVal wd_iniciovig As Date, ByVal wd_finalvig As Date, ByVal wn_emissao1 As Integer, ByVal wn_emissao2 As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_inicio1 As Integer, ByVal wn_inicio2 As Integer, ByVal wd_inicio1 As Date, ByVal wd_inicio2 As Date, ByVal wn_cadastro1 As Integer, ByVal wn_cadastro2 As Integer, ByVal wd_cadastro1 As Date, ByVal wd_cadastro2 As Date, ByVal wn_status As Integer, ByVal wn_ultimaproposta As Integer) As System.Data.DataTable Implements ServiceSoap.dsPropostasLocalRisco
        Return MyBase.Channel.dsPropostasLocalRisco(wc_registro, wn_vigencia1, wn_vigencia2, wd_iniciovig, wd_finalvig, wn_emissao1, wn_emissao2, wd_inicioemissao, wd_finalemissao, wn_inicio1, wn_inicio2, wd_inicio1, wd_inicio2, wn_cadastro1, wn_cadastro2, wd_cadastro1, wd_cadastro2, wn_status, wn_ultimaproposta)
    End Function

    ''' <summary>
    ''' wn_status then wc_nome; wc_nome is sent as text exactly as given.
    ''' </summary>
    Public Function frmFuncLista(ByVal wc_registro As String, ByVal wn_status As Integer, ByVal wc_nome As String) As System.Data.DataTable Implements ServiceSoap.frmFuncLista
        Return MyBase.Channel.frmFuncLista(wc_registro, wn_status, wc_nome)
    End Function

    ''' <summary>
    ''' Returns a DataSet for wn_codigo. frmFichaFuncionario_Salvar takes the same wn_codigo along
    ''' with one table.
    ''' </summary>
    Public Function frmFichaFuncionario_carregarficha(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataSet Implements ServiceSoap.frmFichaFuncionario_carregarficha
        Return MyBase.Channel.frmFichaFuncionario_carregarficha(wc_registro, wn_codigo)
    End Function

    ''' <summary>
    ''' wn_codigo is the same key frmFichaFuncionario_carregarficha takes. tbFuncionario needs a
    ''' TableName.
    ''' </summary>
    Public Function frmFichaFuncionario_Salvar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal tbFuncionario As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmFichaFuncionario_Salvar
        Return MyBase.Channel.frmFichaFuncionario_Salvar(wc_registro, wn_codigo, tbFuncionario)
    End Function

    ''' <summary>
    ''' Only wc_registro and tbEmail. CadastrarCentralEmail adds two Integers before a table of the
    ''' same name.
    ''' </summary>
    Public Function CadastrarCentralImpressao(ByVal wc_registro As String, ByVal tbEmail As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.CadastrarCentralImpressao
        Return MyBase.Channel.CadastrarCentralImpressao(wc_registro, tbEmail)
    End Function

    ''' <summary>
    ''' Parallels frmMailCliente_carregar, but has wl_enderecocadastrado in the slot where that call
    ''' has wl_emailcadastrado, and adds wl_sememailcadastrado at the end. A shared caller must not
    ''' reuse one argument list for both.
    ''' </summary>
    Public Function frmImpCliente_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wn_cnh As Integer, ByVal wd_iniciocnh As Date, ByVal wd_finalcnh As Date, ByVal wn_mes As Integer, ByVal wn_dia As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_naoramo As Integer, ByVal wn_pessoa As Integer, ByVal wn_sexo As Integer, ByVal wn_extra As Integer, ByVal wc_extratexto As String, ByVal wd_dtinicioextra As Date, ByVal wd_dtfinalextra As Date, ByVal wl_enderecocadastrado As Boolean, ByVal wn_statuscliente As Integer, ByVal wn_profissao As Integer, ByVal wn_intermedio As Integer, ByVal wn_cadastro As Integer, ByVal wd_iniciocadastro As Date, ByVal wd_finalcadastro As Date, ByVal wl_sememailcadastrado As Boolean) As System.Data.DataTable Implements ServiceSoap.frmImpCliente_carregar
        ' Twenty-five values in all, counting wc_registro. wc_extratexto is the only other String.
        Return MyBase.Channel.frmImpCliente_carregar(wc_registro, wn_tipocliente, wn_cnh, wd_iniciocnh, wd_finalcnh, wn_mes, wn_dia, wn_ramo, wn_seguradora, wn_produtor, wn_naoramo, wn_pessoa, wn_sexo, wn_extra, wc_extratexto, wd_dtinicioextra, wd_dtfinalextra, wl_enderecocadastrado, wn_statuscliente, wn_profissao, wn_intermedio, wn_cadastro, wd_iniciocadastro, wd_finalcadastro, wl_sememailcadastrado)
    End Function

    ''' <summary>
    ''' After wn_statuscliente this call adds wl_sememailcadastrado, wn_inciovigencia,
    ''' wd_inicioiniciovig, wd_iniciofinalvig and wn_temramo, which frmMailCapaProposta_carregar
    ''' does not take.
    ''' </summary>
    Public Function frmImpCapaProposta_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wn_vigencia As Integer, ByVal wd_iniciovig As Date, ByVal wd_finalvig As Date, ByVal wn_emissao As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wn_extra As Integer, ByVal wc_extratexto As String, ByVal wd_dtinicioextra As Date, ByVal wd_dtfinalextra As Date, ByVal wl_enderecocadastrado As Boolean, ByVal wn_emitido As Integer, ByVal wn_statuscliente As Integer, ByVal wl_sememailcadastrado As Boolean, ByVal wn_inciovigencia As Integer, ByVal wd_inicioiniciovig As Date, ByVal wd_iniciofinalvig As Date, ByVal wn_temramo As Integer) As System.Data.DataTable Implements ServiceSoap.frmImpCapaProposta_carregar
        ' Four Date pairs, eight Dates in total, are sent on every call, whatever their leading
        ' Integers hold.
        Return MyBase.Channel.frmImpCapaProposta_carregar(wc_registro, wn_tipocliente, wn_vigencia, wd_iniciovig, wd_finalvig, wn_emissao, wd_inicioemissao, wd_finalemissao, wn_ramo, wn_seguradora, wn_produtor, wn_status, wn_pessoa, wn_extra, wc_extratexto, wd_dtinicioextra, wd_dtfinalextra, wl_enderecocadastrado, wn_emitido, wn_statuscliente, wl_sememailcadastrado, wn_inciovigencia, wd_inicioiniciovig, wd_iniciofinalvig, wn_temramo)
    End Function

    ''' <summary>
    ''' wl_sememailcadastrado sits between wn_statuscliente and wn_vigencia;
    ''' frmMailItemAuto_carregar has nothing in that slot. tbPlacas needs a TableName even when it
    ''' holds no rows.
    ''' </summary>
    Public Function frmImpItemAuto_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wl_enderecocadastrado As Boolean, ByVal wn_rastreador As Integer, ByVal tbPlacas As System.Data.DataTable, ByVal wc_modelo As String, ByVal wn_anofabricacao As Integer, ByVal wn_anomodelo As Integer, ByVal wn_statuscliente As Integer, ByVal wl_sememailcadastrado As Boolean, ByVal wn_vigencia As Integer, ByVal wd_iniciovig As Date, ByVal wd_finalvig As Date, ByVal wn_emissao As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date) As System.Data.DataTable Implements ServiceSoap.frmImpItemAuto_carregar
        ' wn_anofabricacao and wn_anomodelo are adjacent Integers after the String wc_modelo.
        Return MyBase.Channel.frmImpItemAuto_carregar(wc_registro, wn_tipocliente, wn_seguradora, wn_produtor, wn_status, wn_pessoa, wl_enderecocadastrado, wn_rastreador, tbPlacas, wc_modelo, wn_anofabricacao, wn_anomodelo, wn_statuscliente, wl_sememailcadastrado, wn_vigencia, wd_iniciovig, wd_finalvig, wn_emissao, wd_inicioemissao, wd_finalemissao)
    End Function

    ''' <summary>
    ''' Differs from frmMailParcela_carregar only by the trailing wl_sememailcadastrado, and by the
    ''' address flag standing where that call has the e-mail flag.
    ''' </summary>
    Public Function frmImpParcela_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wd_iniciovenc As Date, ByVal wd_finalvenc As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wn_parcela As Integer, ByVal wn_formapag As Integer, ByVal wl_enderecocadastrado As Boolean, ByVal wn_statuscliente As Integer, ByVal wl_sememailcadastrado As Boolean) As System.Data.DataTable Implements ServiceSoap.frmImpParcela_carregar
        ' wn_parcela and wn_formapag are adjacent Integers just before the address flag.
        Return MyBase.Channel.frmImpParcela_carregar(wc_registro, wn_tipocliente, wd_iniciovenc, wd_finalvenc, wn_ramo, wn_seguradora, wn_produtor, wn_status, wn_pessoa, wn_parcela, wn_formapag, wl_enderecocadastrado, wn_statuscliente, wl_sememailcadastrado)
    End Function

    ''' <summary>
    ''' Only wc_registro. The reply reflects the service's data at call time, so two calls may
    ''' return different rows.
    ''' </summary>
    Public Function frmPainelImpressao_carregar(ByVal wc_registro As String) As System.Data.DataTable Implements ServiceSoap.frmPainelImpressao_carregar
        Return MyBase.Channel.frmPainelImpressao_carregar(wc_registro)
    End Function

    ''' <summary>
    ''' If tbRegistros is a filtered copy of the table from frmPainelImpressao_carregar,
    ''' DataTable.Copy keeps its TableName.
    ''' </summary>
    Public Function frmPainelImpressao_Excluir(ByVal wc_registro As String, ByVal tbRegistros As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmPainelImpressao_Excluir
        Return MyBase.Channel.frmPainelImpressao_Excluir(wc_registro, tbRegistros)
    End Function

    ''' <summary>
    ''' wn_codcli then wl_reciboparcela; DataSet reply.
    ''' </summary>
    Public Function frmImprimeRecibo_CarregaTabelas(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wl_reciboparcela As Boolean) As System.Data.DataSet Implements ServiceSoap.frmImprimeRecibo_CarregaTabelas
        Return MyBase.Channel.frmImprimeRecibo_CarregaTabelas(wc_registro, wn_codcli, wl_reciboparcela)
    End Function

    ''' <summary>
    ''' One of three frmImportaR* members that each take a single DataTable. Passing tbFormas here
    ''' compiles, because the parameter type is the same.
    ''' </summary>
    Public Function frmImportaRCoberturas_salvar(ByVal wc_registro As String, ByVal tbCoberturas As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmImportaRCoberturas_salvar
        Return MyBase.Channel.frmImportaRCoberturas_salvar(wc_registro, tbCoberturas)
    End Function

    ''' <summary>
    ''' Same shape as frmImportaRCoberturas_salvar.
    ''' </summary>
    Public Function frmImportaRFormas_salvar(ByVal wc_registro As String, ByVal tbFormas As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmImportaRFormas_salvar
        Return MyBase.Channel.frmImportaRFormas_salvar(wc_registro, tbFormas)
    End Function

    ''' <summary>
    ''' Same shape as frmImportaRCoberturas_salvar.
    ''' </summary>
    Public Function frmImportaRSeguradoras_salvar(ByVal wc_registro As String, ByVal tbSeguradoras As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmImportaRSeguradoras_salvar
        Return MyBase.Channel.frmImportaRSeguradoras_salvar(wc_registro, tbSeguradoras)
    End Function

    ''' <summary>
    ''' Boolean first, then wn_codigo. frmMailTexto_status takes the same two types in the opposite
    ''' order.
    ''' </summary>
    Public Function frmComputadores_AlterarStatus(ByVal wc_registro As String, ByVal wl_autorizado As Boolean, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.frmComputadores_AlterarStatus
        Return MyBase.Channel.frmComputadores_AlterarStatus(wc_registro, wl_autorizado, wn_codigo)
    End Function

    ''' <summary>
    ''' Takes wn_codigo alone.
    ''' </summary>
    Public Function frmComputadores_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.frmComputadores_Excluir
        Return MyBase.Channel.frmComputadores_Excluir(wc_registro, wn_codigo)
    End Function

    ''' <summary>
    ''' wc_nome and wc_serie are adjacent Strings, followed by wl_liberardireto.
    ''' </summary>
    Public Function frmComputadoresManutencao_Confirma(ByVal wc_registro As String, ByVal wc_nome As String, ByVal wc_serie As String, ByVal wl_liberardireto As Boolean) As System.Data.DataTable Implements ServiceSoap.frmComputadoresManutencao_Confirma
        Return MyBase.Channel.frmComputadoresManutencao_Confirma(wc_registro, wc_nome, wc_serie, wl_liberardireto)
    End Function

    ''' <summary>
    ''' Same Boolean-then-Integer order as frmComputadores_AlterarStatus.
    ''' frmUsuarios_AlterarStatusWEB, further down, has the identical signature.
    ''' </summary>
    Public Function frmUsuarios_AlterarStatus(ByVal wc_registro As String, ByVal wl_ativo As Boolean, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.frmUsuarios_AlterarStatus
        Return MyBase.Channel.frmUsuarios_AlterarStatus(wc_registro, wl_ativo, wn_codigo)
    End Function

    ''' <summary>
    ''' frmUsuarioNovo_Gravar_U takes the same arguments, with wn_codigousuario inserted after
    ''' wn_codprodutor. That creates three adjacent Integers and shifts every Boolean one place.
    ''' </summary>
    Public Function frmUsuarioNovo_Gravar_I(ByVal wc_registro As String, ByVal wc_nomeusuario As String, ByVal wn_codtipo As Integer, ByVal wn_codprodutor As Integer, ByVal wl_vercomissao As Boolean, ByVal wl_confirmaduplica As Boolean, ByVal wl_verchamadoscliente As Boolean, ByVal wl_veroutroschamados As Boolean, ByVal wl_verrateio As Boolean, ByVal wl_webcomissao As Boolean, ByVal wl_horariorestrito As Boolean, ByVal wc_horainicio As String, ByVal wc_horafinal As String) As System.Data.DataTable Implements ServiceSoap.frmUsuarioNovo_Gravar_I
        ' Seven Booleans run in a row, wl_vercomissao to wl_horariorestrito. A list of True/False
        ' literals gives no hint of which is which, so named arguments help here most.
        Return MyBase.Channel.frmUsuarioNovo_Gravar_I(wc_registro, wc_nomeusuario, wn_codtipo, wn_codprodutor, wl_vercomissao, wl_confirmaduplica, wl_verchamadoscliente, wl_veroutroschamados, wl_verrateio, wl_webcomissao, wl_horariorestrito, wc_horainicio, wc_horafinal)
    End Function

    ''' <summary>
    ''' wn_codtipo, wn_codprodutor and wn_codigousuario are adjacent Integers. wc_horainicio and
    ''' wc_horafinal are sent as text, in that order.
    ''' </summary>
    Public Function frmUsuarioNovo_Gravar_U(ByVal wc_registro As String, ByVal wc_nomeusuario As String, ByVal wn_codtipo As Integer, ByVal wn_codprodutor As Integer, ByVal wn_codigousuario As Integer, ByVal wl_vercomissao As Boolean, ByVal wl_confirmaduplica As Boolean, ByVal wl_verchamadoscliente As Boolean, ByVal wl_veroutroschamados As Boolean, ByVal wl_verrateio As Boolean, ByVal wl_webcomissao As Boolean, ByVal wl_horariorestrito As Boolean, ByVal wc_horainicio As String, ByVal wc_horafinal As String) As System.Data.DataTable Implements ServiceSoap.frmUsuarioNovo_Gravar_U
        ' Apart from wn_codigousuario, the call sends the same values as frmUsuarioNovo_Gravar_I.
        ' A shared caller can build the Boolean values once and pass them to either member by
        ' name.
        Return MyBase.Channel.frmUsuarioNovo_Gravar_U(wc_registro, wc_nomeusuario, wn_codtipo, wn_codprodutor, wn_codigousuario, wl_vercomissao, wl_confirmaduplica, wl_verchamadoscliente, wl_veroutroschamados, wl_verrateio, wl_webcomissao, wl_horariorestrito, wc_horainicio, wc_horafinal)
    End Function

    ''' <summary>
    ''' wc_senha goes into the message as the String given, and its protection in transit depends on
    ''' the security mode of the binding in use. The String comes before the Integer, as in
    ''' frmUsuarioSenhaWEB_Gravar_U.
    ''' </summary>
    Public Function frmUsuarioSenha_Gravar_U(ByVal wc_registro As String, ByVal wc_senha As String, ByVal wn_codigousuario As Integer) As System.Data.DataTable Implements ServiceSoap.frmUsuarioSenha_Gravar_U
        Return MyBase.Channel.frmUsuarioSenha_Gravar_U(wc_registro, wc_senha, wn_codigousuario)
    End Function

    ''' <summary>
    ''' Only wc_registro.
    ''' </summary>
    Public Function dsLogin_usuario_resumo(ByVal wc_registro As String) As System.Data.DataTable Implements ServiceSoap.dsLogin_usuario_resumo
        Return MyBase.Channel.dsLogin_usuario_resumo(wc_registro)
    End Function

    ''' <summary>
    ''' Only wc_registro.
    ''' </summary>
    Public Function dsLogin_usuario_acesso(ByVal wc_registro As String) As System.Data.DataTable Implements ServiceSoap.dsLogin_usuario_acesso
        Return MyBase.Channel.dsLogin_usuario_acesso(wc_registro)
    End Function

    ''' <summary>
    ''' Takes wn_codusuario. dsLogin_usuario_acesso_configurar_opcao adds wn_codprincipal after it.
    ''' </summary>
    Public Function dsLogin_usuario_acesso_configurar_principal(ByVal wc_registro As String, ByVal wn_codusuario As Integer) As System.Data.DataTable Implements ServiceSoap.dsLogin_usuario_acesso_configurar_principal
        Return MyBase.Channel.dsLogin_usuario_acesso_configurar_principal(wc_registro, wn_codusuario)
    End Function

    ''' <summary>
    ''' wn_codusuario and wn_codprincipal are adjacent Integers.
    ''' </summary>
    Public Function dsLogin_usuario_acesso_configurar_opcao(ByVal wc_registro As String, ByVal wn_codusuario As Integer, ByVal wn_codprincipal As Integer) As System.Data.DataTable Implements ServiceSoap.dsLogin_usuario_acesso_configurar_opcao
        Return MyBase.Channel.dsLogin_usuario_acesso_configurar_opcao(wc_registro, wn_codusuario, wn_codprincipal)
    End Function

    ''' <summary>
    ''' Takes its user Integer in the same position as dsLogin_usuario_acesso_configurar_principal,
    ''' plus tbAcesso.
    ''' </summary>
    Public Function frmControleAcessoPrincipal_salvar(ByVal wc_registro As String, ByVal wn_codigousuario As Integer, ByVal tbAcesso As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmControleAcessoPrincipal_salvar
        Return MyBase.Channel.frmControleAcessoPrincipal_salvar(wc_registro, wn_codigousuario, tbAcesso)
    End Function

    ''' <summary>
    ''' Origin comes before destination, and both are Integers. Swapping them copies the access
    ''' rights the other way.
    ''' </summary>
    Public Function frmControleAcessoCopiar_salvar(ByVal wc_registro As String, ByVal wn_codigousuarioorigem As Integer, ByVal wn_codigousuariodestino As Integer) As System.Data.DataTable Implements ServiceSoap.frmControleAcessoCopiar_salvar
        ' Equal origin and destination values are sent as given; this client does not compare
        ' them.
        Return MyBase.Channel.frmControleAcessoCopiar_salvar(wc_registro, wn_codigousuarioorigem, wn_codigousuariodestino)
    End Function

    ''' <summary>
    ''' wn_codigousuario and wn_codprincipal are adjacent, in the same order as
    ''' dsLogin_usuario_acesso_configurar_opcao.
    ''' </summary>
    Public Function frmControleAcessoOpcao_salvar(ByVal wc_registro As String, ByVal wn_codigousuario As Integer, ByVal wn_codprincipal As Integer, ByVal tbAcesso As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmControleAcessoOpcao_salvar
        Return MyBase.Channel.frmControleAcessoOpcao_salvar(wc_registro, wn_codigousuario, wn_codprincipal, tbAcesso)
    End Function

    ''' <summary>
    ''' Identical signature to frmUsuarios_AlterarStatus.
    ''' </summary>
    Public Function frmUsuarios_AlterarStatusWEB(ByVal wc_registro As String, ByVal wl_ativo As Boolean, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.frmUsuarios_AlterarStatusWEB
        Return MyBase.Channel.frmUsuarios_AlterarStatusWEB(wc_registro, wl_ativo, wn_codigo)
    End Function

    ''' <summary>
    ''' Identical signature to frmUsuarioSenha_Gravar_U.
    ''' </summary>
    Public Function frmUsuarioSenhaWEB_Gravar_U(ByVal wc_registro As String, ByVal wc_senha As String, ByVal wn_codigousuario As Integer) As System.Data.DataTable Implements ServiceSoap.frmUsuarioSenhaWEB_Gravar_U
        Return MyBase.Channel.frmUsuarioSenhaWEB_Gravar_U(wc_registro, wc_senha, wn_codigousuario)
    End Function

    ''' <summary>
    ''' Only wc_registro. A repeated call sends the same message again, and whether that repeats any
    ''' effect is decided by the service.
    ''' </summary>
    Public Function frmAcertoVersao_Gravar_U(ByVal wc_registro As String) As System.Data.DataTable Implements ServiceSoap.frmAcertoVersao_Gravar_U
        Return MyBase.Channel.frmAcertoVersao_Gravar_U(wc_registro)
    End Function

    ''' <summary>
    ''' wn_codigo, wc_descricao, then tbOpcoes.
    ''' </summary>
    Public Function frmMenuPersonalizado_Salvar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal tbOpcoes As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmMenuPersonalizado_Salvar
        Return MyBase.Channel.frmMenuPersonalizado_Salvar(wc_registro, wn_codigo, wc_descricao, tbOpcoes)
    End Function

    ''' <summary>
    ''' Takes wn_codigo alone.
    ''' </summary>
    Public Function frmMenuPersonalizado_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.frmMenuPersonalizado_Excluir
        Return MyBase.Channel.frmMenuPersonalizado_Excluir(wc_registro, wn_codigo)
    End Function

    ''' <summary>
    ''' wn_codusuario and wn_codmenu are adjacent Integers, then comes wl_restrito.
    ''' </summary>
    Public Function frmMenuPersonalizado_Atribuir(ByVal wc_registro As String, ByVal wn_codusuario As Integer, ByVal wn_codmenu As Integer, ByVal wl_restrito As Boolean) As System.Data.DataTable Implements ServiceSoap.frmMenuPersonalizado_Atribuir
        Return MyBase.Channel.frmMenuPersonalizado_Atribuir(wc_registro, wn_codusuario, wn_codmenu, wl_restrito)
    End Function

    ''' <summary>
    ''' wn_tipoperiodo precedes the Date pair, and wn_status and wn_codcli follow it.
    ''' </summary>
    Public Function frmPainelEnvio_carregar(ByVal wc_registro As String, ByVal wn_tipoperiodo As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_status As Integer, ByVal wn_codcli As Integer) As System.Data.DataTable Implements ServiceSoap.frmPainelEnvio_carregar
        Return MyBase.Channel.frmPainelEnvio_carregar(wc_registro, wn_tipoperiodo, wd_dtinicio, wd_dtfinal, wn_status, wn_codcli)
    End Function

    ''' <summary>
    ''' frmPainelEnvio_cancelar and frmPainelEnvio_excluir have identical signatures, so the same
    ''' tbLista sent to the wrong one compiles.
    ''' </summary>
    Public Function frmPainelEnvio_cancelar(ByVal wc_registro As String, ByVal tbLista As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmPainelEnvio_cancelar
        Return MyBase.Channel.frmPainelEnvio_cancelar(wc_registro, tbLista)
    End Function

    ''' <summary>
    ''' See frmPainelEnvio_cancelar.
    ''' </summary>
    Public Function frmPainelEnvio_excluir(ByVal wc_registro As String, ByVal tbLista As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmPainelEnvio_excluir
        Return MyBase.Channel.frmPainelEnvio_excluir(wc_registro, tbLista)
    End Function

    ''' <summary>
    ''' wn_usuario comes before tbAtualiza.
    ''' </summary>
    Public Function frmPainelEnvio_atualiza_status(ByVal wc_registro As String, ByVal wn_usuario As Integer, ByVal tbAtualiza As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmPainelEnvio_atualiza_status
        Return MyBase.Channel.frmPainelEnvio_atualiza_status(wc_registro, wn_usuario, tbAtualiza)
    End Function

    ''' <summary>
    ''' Integer then Boolean, the reverse of frmUsuarios_AlterarStatus.
    ''' </summary>
    Public Function frmMailTexto_status(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wl_ativo As Boolean) As System.Data.DataTable Implements ServiceSoap.frmMailTexto_status
        Return MyBase.Channel.frmMailTexto_status(wc_registro, wn_codigo, wl_ativo)
    End Function

    ''' <summary>
    ''' Takes wn_codigo alone.
    ''' </summary>
    Public Function frmMailTexto_excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.frmMailTexto_excluir
        Return MyBase.Channel.frmMailTexto_excluir(wc_registro, wn_codigo)
    End Function

    ''' <summary>
    ''' wc_assunto, wc_titulo, wc_texto and wc_alinhamento are four adjacent Strings after two
    ''' Integers. wc_texto can be long, and the request grows with it.
    ''' </summary>
    Public Function frmMailTexto_salvar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_tipo As Integer, ByVal wc_assunto As String, ByVal wc_titulo As String, ByVal wc_texto As String, ByVal wc_alinhamento As String) As System.Data.DataTable Implements ServiceSoap.frmMailTexto_salvar
        Return MyBase.Channel.frmMailTexto_salvar(wc_registro, wn_codigo, wn_tipo, wc_assunto, wc_titulo, wc_texto, wc_alinhamento)
    End Function

    ''' <summary>
    ''' See frmImpCliente_carregar for how the two argument lists differ.
    ''' </summary>
    Public Function frmMailCliente_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wn_cnh As Integer, ByVal wd_iniciocnh As Date, ByVal wd_finalcnh As Date, ByVal wn_mes As Integer, ByVal wn_dia As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_naoramo As Integer, ByVal wn_pessoa As Integer, ByVal wn_sexo As Integer, ByVal wn_extra As Integer, ByVal wc_extratexto As String, ByVal wd_dtinicioextra As Date, ByVal wd_dtfinalextra As Date, ByVal wl_emailcadastrado As Boolean, ByVal wn_statuscliente As Integer, ByVal wn_profissao As Integer, ByVal wn_intermedio As Integer, ByVal wn_cadastro As Integer, ByVal wd_iniciocadastro As Date, ByVal wd_finalcadastro As Date) As System.Data.DataTable Implements ServiceSoap.frmMailCliente_carregar
        ' Twenty-four values in all, counting wc_registro.
        Return MyBase.Channel.frmMailCliente_carregar(wc_registro, wn_tipocliente, wn_cnh, wd_iniciocnh, wd_finalcnh, wn_mes, wn_dia, wn_ramo, wn_seguradora, wn_produtor, wn_naoramo, wn_pessoa, wn_sexo, wn_extra, wc_extratexto, wd_dtinicioextra, wd_dtfinalextra, wl_emailcadastrado, wn_statuscliente, wn_profissao, wn_intermedio, wn_cadastro, wd_iniciocadastro, wd_finalcadastro)
    End Function

    ''' <summary>
    ''' Twenty values including wc_registro. frmImpCapaProposta_carregar repeats them, with its
    ''' address flag in the e-mail flag's slot, and adds five more.
    ''' </summary>
    Public Function frmMailCapaProposta_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wn_vigencia As Integer, ByVal wd_iniciovig As Date, ByVal wd_finalvig As Date, ByVal wn_emissao As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wn_extra As Integer, ByVal wc_extratexto As String, ByVal wd_dtinicioextra As Date, ByVal wd_dtfinalextra As Date, ByVal wl_emailcadastrado As Boolean, ByVal wn_emitido As Integer, ByVal wn_statuscliente As Integer) As System.Data.DataTable Implements ServiceSoap.frmMailCapaProposta_carregar
        Return MyBase.Channel.frmMailCapaProposta_carregar(wc_registro, wn_tipocliente, wn_vigencia, wd_iniciovig, wd_finalvig, wn_emissao, wd_inicioemissao, wd_finalemissao, wn_ramo, wn_seguradora, wn_produtor, wn_status, wn_pessoa, wn_extra, wc_extratexto, wd_dtinicioextra, wd_dtfinalextra, wl_emailcadastrado, wn_emitido, wn_statuscliente)
    End Function

    ''' <summary>
    ''' Nineteen values including wc_registro; tbPlacas is the ninth.
    ''' </summary>
    Public Function frmMailItemAuto_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wl_emailcadastrado As Boolean, ByVal wn_rastreador As Integer, ByVal tbPlacas As System.Data.DataTable, ByVal wc_modelo As String, ByVal wn_anofabricacao As Integer, ByVal wn_anomodelo As Integer, ByVal wn_statuscliente As Integer, ByVal wn_vigencia As Integer, ByVal wd_iniciovig As Date, ByVal wd_finalvig As Date, ByVal wn_emissao As Integer, ByVal wd_inicioemissao As Date, ByVal wd_finalemissao As Date) As System.Data.DataTable Implements ServiceSoap.frmMailItemAuto_carregar
        Return MyBase.Channel.frmMailItemAuto_carregar(wc_registro, wn_tipocliente, wn_seguradora, wn_produtor, wn_status, wn_pessoa, wl_emailcadastrado, wn_rastreador, tbPlacas, wc_modelo, wn_anofabricacao, wn_anomodelo, wn_statuscliente, wn_vigencia, wd_iniciovig, wd_finalvig, wn_emissao, wd_inicioemissao, wd_finalemissao)
    End Function

    ''' <summary>
    ''' Thirteen values including wc_registro.
    ''' </summary>
    Public Function frmMailParcela_carregar(ByVal wc_registro As String, ByVal wn_tipocliente As Integer, ByVal wd_iniciovenc As Date, ByVal wd_finalvenc As Date, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wn_produtor As Integer, ByVal wn_status As Integer, ByVal wn_pessoa As Integer, ByVal wn_parcela As Integer, ByVal wn_formapag As Integer, ByVal wl_emailcadastrado As Boolean, ByVal wn_statuscliente As Integer) As System.Data.DataTable Implements ServiceSoap.frmMailParcela_carregar
        Return MyBase.Channel.frmMailParcela_carregar(wc_registro, wn_tipocliente, wd_iniciovenc, wd_finalvenc, wn_ramo, wn_seguradora, wn_produtor, wn_status, wn_pessoa, wn_parcela, wn_formapag, wl_emailcadastrado, wn_statuscliente)
    End Function

    ''' <summary>
    ''' wn_localseleciona then wl_carregartexto. dsCarregaCamposSeleciona takes the same Integer
    ''' without the Boolean.
    ''' </summary>
    Public Function dsCarregaTextoSeleciona(ByVal wc_registro As String, ByVal wn_localseleciona As Integer, ByVal wl_carregartexto As Boolean) As System.Data.DataTable Implements ServiceSoap.dsCarregaTextoSeleciona
        Return MyBase.Channel.dsCarregaTextoSeleciona(wc_registro, wn_localseleciona, wl_carregartexto)
    End Function

    ''' <summary>
    ''' wn_usuario and wn_usuarioevento are adjacent Integers before tbEmail.
    ''' </summary>
    Public Function CadastrarCentralEmail(ByVal wc_registro As String, ByVal wn_usuario As Integer, ByVal wn_usuarioevento As Integer, ByVal tbEmail As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.CadastrarCentralEmail
        Return MyBase.Channel.CadastrarCentralEmail(wc_registro, wn_usuario, wn_usuarioevento, tbEmail)
    End Function

    ''' <summary>
    ''' Takes wn_localseleciona alone.
    ''' </summary>
    Public Function dsCarregaCamposSeleciona(ByVal wc_registro As String, ByVal wn_localseleciona As Integer) As System.Data.DataTable Implements ServiceSoap.dsCarregaCamposSeleciona
        Return MyBase.Channel.dsCarregaCamposSeleciona(wc_registro, wn_localseleciona)
    End Function

    ''' <summary>
    ''' One Date, then four Booleans: wl_pendente, wl_falha, wl_enviado and wl_cancelado. Any
    ''' True/False pattern compiles, so named arguments keep them straight.
    ''' </summary>
    Public Function frmMailLimpeza(ByVal wc_registro As String, ByVal wd_data As Date, ByVal wl_pendente As Boolean, ByVal wl_falha As Boolean, ByVal wl_enviado As Boolean, ByVal wl_cancelado As Boolean) As System.Data.DataTable Implements ServiceSoap.frmMailLimpeza
        Return MyBase.Channel.frmMailLimpeza(wc_registro, wd_data, wl_pendente, wl_falha, wl_enviado, wl_cancelado)
    End Function

    ''' <summary>
    ''' wn_chave then tbEnvio.
    ''' </summary>
    Public Function PrestadorTomador_Manutencao(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal tbEnvio As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.PrestadorTomador_Manutencao
        Return MyBase.Channel.PrestadorTomador_Manutencao(wc_registro, wn_chave, tbEnvio)
    End Function

    ''' <summary>
    ''' wc_topo and wc_rodape are adjacent Strings.
    ''' </summary>
    Public Function frmNFE_Preferencias_Salvar(ByVal wc_registro As String, ByVal wc_topo As String, ByVal wc_rodape As String) As System.Data.DataTable Implements ServiceSoap.frmNFE_Preferencias_Salvar
        Return MyBase.Channel.frmNFE_Preferencias_Salvar(wc_registro, wc_topo, wc_rodape)
    End Function

    ''' <summary>
    ''' Only wc_registro goes out; the DataSet reply is subject to the receive quota noted at
    ''' dsSeguros_capacompleta.
    ''' </summary>
    Public Function frmRPS_CarregaTabelas(ByVal wc_registro As String) As System.Data.DataSet Implements ServiceSoap.frmRPS_CarregaTabelas
        Return MyBase.Channel.frmRPS_CarregaTabelas(wc_registro)
    End Function

    ''' <summary>
    ''' wn_nrps, wn_mesref and wn_anoref are Integers, and wn_mesref and wn_anoref sit next to each
    ''' other. The last three Integers, wn_cod_prestador, wn_cod_tomador and wn_cod_servico, are
    ''' likewise adjacent.
    ''' </summary>
    Public Function frmNFE_RPS_Salvar(ByVal wc_registro As String, ByVal wn_codigorps As Integer, ByVal wn_nrps As Integer, ByVal wc_serie As String, ByVal wd_dtemissao As Date, ByVal wn_mesref As Integer, ByVal wn_anoref As Integer, ByVal wn_valor As Decimal, ByVal wn_cod_prestador As Integer, ByVal wn_cod_tomador As Integer, ByVal wn_cod_servico As Integer) As System.Data.DataTable Implements ServiceSoap.frmNFE_RPS_Salvar
        ' wn_valor is a Decimal, not a Single, so a value such as 1234567.89 is kept exactly,
        ' unlike the Single amounts elsewhere in this class.
        Return MyBase.Channel.frmNFE_RPS_Salvar(wc_registro, wn_codigorps, wn_nrps, wc_serie, wd_dtemissao, wn_mesref, wn_anoref, wn_valor, wn_cod_prestador, wn_cod_tomador, wn_cod_servico)
    End Function

    ''' <summary>
    ''' Date pair, then wn_seguradora.
    ''' </summary>
    Public Function frmImpostos_filtrar(ByVal wc_registro As String, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_seguradora As Integer) As System.Data.DataTable Implements ServiceSoap.frmImpostos_filtrar
        Return MyBase.Channel.frmImpostos_filtrar(wc_registro, wd_inicio, wd_final, wn_seguradora)
    End Function

    ''' <summary>
    ''' wn_bruto through wn_credito are six adjacent Decimals, told apart only by position.
    ''' </summary>
    Public Function frmImpostos_Salvar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wd_data As Date, ByVal wn_seguradora As Integer, ByVal wn_bruto As Decimal, ByVal wn_ir As Decimal, ByVal wn_iss As Decimal, ByVal wn_inss As Decimal, ByVal wn_debito As Decimal, ByVal wn_credito As Decimal) As System.Data.DataTable Implements ServiceSoap.frmImpostos_Salvar
        ' wn_codigo, wd_data and wn_seguradora come before the Decimals; being Decimal, the
        ' amounts keep cents exactly.
        Return MyBase.Channel.frmImpostos_Salvar(wc_registro, wn_codigo, wd_data, wn_seguradora, wn_bruto, wn_ir, wn_iss, wn_inss, wn_debito, wn_credito)
    End Function

    ''' <summary>
    ''' wl_alterougrupo is sent as given, separately from wn_codgrupo, and nothing here compares the
    ''' group with an earlier value.
    ''' </summary>
    Public Function frmCP_SubgrupoManutencao_UI(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codgrupo As Integer, ByVal wl_alterougrupo As Boolean) As System.Data.DataTable Implements ServiceSoap.frmCP_SubgrupoManutencao_UI
        Return MyBase.Channel.frmCP_SubgrupoManutencao_UI(wc_registro, wn_codigo, wc_descricao, wn_codgrupo, wl_alterougrupo)
    End Function

    ''' <summary>
    ''' wn_codigo and wc_descricao only.
    ''' </summary>
    Public Function frmCP_LocalTituloManutencao_UI(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As System.Data.DataTable Implements ServiceSoap.frmCP_LocalTituloManutencao_UI
        Return MyBase.Channel.frmCP_LocalTituloManutencao_UI(wc_registro, wn_codigo, wc_descricao)
    End Function

    ''' <summary>
    ''' One wn_codigolocal travels with the whole tbTitulos table.
    ''' </summary>
    Public Function frmCP_TituloAlterarLocalMarcados(ByVal wc_registro As String, ByVal wn_codigolocal As Integer, ByVal tbTitulos As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmCP_TituloAlterarLocalMarcados
        Return MyBase.Channel.frmCP_TituloAlterarLocalMarcados(wc_registro, wn_codigolocal, tbTitulos)
    End Function

    ''' <summary>
    ''' wc_Nome is sent as typed, including case; any matching rule is the service's.
    ''' </summary>
    Public Function dsFornecedor_fornecedor_partenome(ByVal wc_registro As String, ByVal wc_Nome As String) As System.Data.DataTable Implements ServiceSoap.dsFornecedor_fornecedor_partenome
        Return MyBase.Channel.dsFornecedor_fornecedor_partenome(wc_registro, wc_Nome)
    End Function

    ''' <summary>
    ''' Five tables of one type, matched by position. Each needs a TableName, and each row's
    ''' RowState travels with it.
    ''' </summary>
    Public Function frmFornecedorManutencao_Salvar(ByVal wc_registro As String, ByVal tbFornecedor As System.Data.DataTable, ByVal tbEndereco As System.Data.DataTable, ByVal tbFones As System.Data.DataTable, ByVal tbInternet As System.Data.DataTable, ByVal tbContas As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmFornecedorManutencao_Salvar
        ' A table whose changes were all accepted travels with every RowState Unchanged.
        Return MyBase.Channel.frmFornecedorManutencao_Salvar(wc_registro, tbFornecedor, tbEndereco, tbFones, tbInternet, tbContas)
    End Function

    ''' <summary>
    ''' wn_codfornecedor1 and wn_codfornecedor2 are adjacent Integers, and the Date pair before them
    ''' is sent on every call.
    ''' </summary>
    Public Function dsPagar_titulos_aberto(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codfornecedor1 As Integer, ByVal wn_codfornecedor2 As Integer) As System.Data.DataTable Implements ServiceSoap.dsPagar_titulos_aberto
        ' dsPagar_titulos_pagos_datas takes the same values with wn_tipodata inserted first, so
        ' every argument there sits one place later.
        Return MyBase.Channel.dsPagar_titulos_aberto(wc_registro, wd_dtinicio, wd_dtfinal, wn_codfornecedor1, wn_codfornecedor2)
    End Function

    ''' <summary>
    ''' Counterpart of dsPagar_titulos_aberto with wn_tipodata leading.
    ''' </summary>
    Public Function dsPagar_titulos_pagos_datas(ByVal wc_registro As String, ByVal wn_tipodata As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codfornecedor1 As Integer, ByVal wn_codfornecedor2 As Integer) As System.Data.DataTable Implements ServiceSoap.dsPagar_titulos_pagos_datas
        Return MyBase.Channel.dsPagar_titulos_pagos_datas(wc_registro, wn_tipodata, wd_dtinicio, wd_dtfinal, wn_codfornecedor1, wn_codfornecedor2)
    End Function

    ''' <summary>
    ''' All input is in tbBaixa. frmBaixaComissao_Baixar also takes a tbBaixa, but adds wn_usuario
    ''' and wn_impostoretido.
    ''' </summary>
    Public Function frmTitulo_Pagar_Multiplo_Confirma(ByVal wc_registro As String, ByVal tbBaixa As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmTitulo_Pagar_Multiplo_Confirma
        Return MyBase.Channel.frmTitulo_Pagar_Multiplo_Confirma(wc_registro, tbBaixa)
    End Function

    ''' <summary>
    ''' wn_vloriginal and wn_vldesconto are adjacent Decimals.
    ''' </summary>
    Public Function frmCP_TituloEditar(ByVal wc_registro As String, ByVal wn_codigotitulo As Integer, ByVal wn_nparcela As Integer, ByVal wc_titulo As String, ByVal wd_dtvencimento As Date, ByVal wn_vloriginal As Decimal, ByVal wn_vldesconto As Decimal, ByVal wn_codlocal As Integer, ByVal wc_documento As String) As System.Data.DataTable Implements ServiceSoap.frmCP_TituloEditar
        ' wn_codigotitulo and wn_nparcela are adjacent Integers too, and wc_documento comes last,
        ' after wn_codlocal.
        Return MyBase.Channel.frmCP_TituloEditar(wc_registro, wn_codigotitulo, wn_nparcela, wc_titulo, wd_dtvencimento, wn_vloriginal, wn_vldesconto, wn_codlocal, wc_documento)
    End Function

    ''' <summary>
    ''' Identical signature to frmTitulo_Pagar_Cancelar_em_Aberto.
    ''' </summary>
    Public Function frmTitulo_Pagar_Cancelar(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.frmTitulo_Pagar_Cancelar
        Return MyBase.Channel.frmTitulo_Pagar_Cancelar(wc_registro, wn_codigo)
    End Function

    ''' <summary>
    ''' Same signature as dsPagar_consulta_cnota_codigo.
    ''' </summary>
    Public Function dsPagar_editar_cnota_codigo(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.dsPagar_editar_cnota_codigo
        Return MyBase.Channel.dsPagar_editar_cnota_codigo(wc_registro, wn_codigo)
    End Function

    ''' <summary>
    ''' Only wc_registro.
    ''' </summary>
    Public Function dsPagar_selecionagrupo(ByVal wc_registro As String) As System.Data.DataTable Implements ServiceSoap.dsPagar_selecionagrupo
        Return MyBase.Channel.dsPagar_selecionagrupo(wc_registro)
    End Function

    ''' <summary>
    ''' tbTituloIncluir, tbTituloAlterar and tbTituloExcluir share a type and are told apart only by
    ''' position. wl_alteroucabecalho and wl_alteroutitulo are sent as given; nothing here derives
    ''' them from the tables' contents.
    ''' </summary>
    Public Function frmNotasLancar_Salvar(ByVal wc_registro As String, ByVal wn_codigonota As Integer, ByVal wl_alteroucabecalho As Boolean, ByVal wl_alteroutitulo As Boolean, ByVal tbCabecalho As System.Data.DataTable, ByVal tbTituloIncluir As System.Data.DataTable, ByVal tbTituloAlterar As System.Data.DataTable, ByVal tbTituloExcluir As System.Data.DataTable, ByVal wl_baixar As Boolean) As System.Data.DataTable Implements ServiceSoap.frmNotasLancar_Salvar
        ' wl_baixar is a third Boolean at the very end, after the four tables, so the Booleans do
        ' not sit together.
        Return MyBase.Channel.frmNotasLancar_Salvar(wc_registro, wn_codigonota, wl_alteroucabecalho, wl_alteroutitulo, tbCabecalho, tbTituloIncluir, tbTituloAlterar, tbTituloExcluir, wl_baixar)
    End Function

    ''' <summary>
    ''' Same signature as dsPagar_editar_cnota_codigo.
    ''' </summary>
    Public Function dsPagar_consulta_cnota_codigo(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.dsPagar_consulta_cnota_codigo
        Return MyBase.Channel.dsPagar_consulta_cnota_codigo(wc_registro, wn_codigo)
    End Function

    ''' <summary>
    ''' Returns a DataTable rather than a Boolean, unlike dsDigital_verifica_existe.
    ''' </summary>
    Public Function dsPagar_verifica_titulos_pagos(ByVal wc_registro As String, ByVal wn_codnota As Integer) As System.Data.DataTable Implements ServiceSoap.dsPagar_verifica_titulos_pagos
        Return MyBase.Channel.dsPagar_verifica_titulos_pagos(wc_registro, wn_codnota)
    End Function

    ''' <summary>
    ''' Takes wn_codnota, the name dsPagar_verifica_titulos_pagos also uses.
    ''' </summary>
    Public Function frmNotas_Excluir(ByVal wc_registro As String, ByVal wn_codnota As Integer) As System.Data.DataTable Implements ServiceSoap.frmNotas_Excluir
        Return MyBase.Channel.frmNotas_Excluir(wc_registro, wn_codnota)
    End Function

    ''' <summary>
    ''' wc_nota, then the Integer pairs wn_codfor1/wn_codfor2 and wn_codgrupo1/wn_codgrupo2, then
    ''' the Date pair at the end, unlike most queries here, where the Dates come early.
    ''' </summary>
    Public Function dsPagar_consulta_cnota_filtros(ByVal wc_registro As String, ByVal wc_nota As String, ByVal wn_codfor1 As Integer, ByVal wn_codfor2 As Integer, ByVal wn_codgrupo1 As Integer, ByVal wn_codgrupo2 As Integer, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date) As System.Data.DataTable Implements ServiceSoap.dsPagar_consulta_cnota_filtros
        Return MyBase.Channel.dsPagar_consulta_cnota_filtros(wc_registro, wc_nota, wn_codfor1, wn_codfor2, wn_codgrupo1, wn_codgrupo2, wd_dtinicio, wd_dtfinal)
    End Function

    ''' <summary>
    ''' wn_codigo and wn_codcc are adjacent Integers; wn_valor is a Decimal.
    ''' </summary>
    Public Function frmTitulo_Pagos_Estorno(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_codcc As Integer, ByVal wc_descricao As String, ByVal wn_valor As Decimal, ByVal wn_codusuario As Integer) As System.Data.DataTable Implements ServiceSoap.frmTitulo_Pagos_Estorno
        Return MyBase.Channel.frmTitulo_Pagos_Estorno(wc_registro, wn_codigo, wn_codcc, wc_descricao, wn_valor, wn_codusuario)
    End Function

    ''' <summary>
    ''' Identical signature to dsPagar_grafico_grupo.
    ''' </summary>
    Public Function dsPagar_acumulado_dia(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer, ByVal wn_centro1 As Integer, ByVal wn_centro2 As Integer) As System.Data.DataTable Implements ServiceSoap.dsPagar_acumulado_dia
        Return MyBase.Channel.dsPagar_acumulado_dia(wc_registro, wd_dtinicio, wd_dtfinal, wn_tipo, wn_centro1, wn_centro2)
    End Function

    ''' <summary>
    ''' Identical signature to dsPagar_acumulado_dia.
    ''' </summary>
    Public Function dsPagar_grafico_grupo(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer, ByVal wn_centro1 As Integer, ByVal wn_centro2 As Integer) As System.Data.DataTable Implements ServiceSoap.dsPagar_grafico_grupo
        Return MyBase.Channel.dsPagar_grafico_grupo(wc_registro, wd_dtinicio, wd_dtfinal, wn_tipo, wn_centro1, wn_centro2)
    End Function

    ''' <summary>
    ''' wn_codgrupo is inserted before wn_tipo, so the later values sit one place after those of
    ''' dsPagar_grafico_grupo.
    ''' </summary>
    Public Function dsPagar_grafico_subgrupo(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codgrupo As Integer, ByVal wn_tipo As Integer, ByVal wn_centro1 As Integer, ByVal wn_centro2 As Integer) As System.Data.DataTable Implements ServiceSoap.dsPagar_grafico_subgrupo
        Return MyBase.Channel.dsPagar_grafico_subgrupo(wc_registro, wd_dtinicio, wd_dtfinal, wn_codgrupo, wn_tipo, wn_centro1, wn_centro2)
    End Function

    ''' <summary>
    ''' Date pair and wn_tipo only.
    ''' </summary>
    Public Function dsPagar_grafico_centrocusto(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_tipo As Integer) As System.Data.DataTable Implements ServiceSoap.dsPagar_grafico_centrocusto
        Return MyBase.Channel.dsPagar_grafico_centrocusto(wc_registro, wd_dtinicio, wd_dtfinal, wn_tipo)
    End Function

    ''' <summary>
    ''' Date pair then wn_codcc.
    ''' </summary>
    Public Function dsPagar_extrato_cc(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codcc As Integer) As System.Data.DataTable Implements ServiceSoap.dsPagar_extrato_cc
        Return MyBase.Channel.dsPagar_extrato_cc(wc_registro, wd_dtinicio, wd_dtfinal, wn_codcc)
    End Function

    ''' <summary>
    ''' The Boolean comes before the Integer key.
    ''' </summary>
    Public Function dsPagar_consulta_titulo_aberto_pago(ByVal wc_registro As String, ByVal wl_pago As Boolean, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.dsPagar_consulta_titulo_aberto_pago
        Return MyBase.Channel.dsPagar_consulta_titulo_aberto_pago(wc_registro, wl_pago, wn_codigo)
    End Function

    ''' <summary>
    ''' wn_codigocc then wn_codigo, adjacent Integers.
    ''' </summary>
    Public Function frmContaCorrente_Excluir(ByVal wc_registro As String, ByVal wn_codigocc As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.frmContaCorrente_Excluir
        Return MyBase.Channel.frmContaCorrente_Excluir(wc_registro, wn_codigocc, wn_codigo)
    End Function

    ''' <summary>
    ''' wc_descricao and wc_tipodc are adjacent Strings, and wn_valor is a Decimal.
    ''' frmContaCorrenteProdutor_Lancar has the same shape, but its wn_valor is a Single.
    ''' </summary>
    Public Function frmContaCorrente_Lancar(ByVal wc_registro As String, ByVal wn_codcc As Integer, ByVal wc_descricao As String, ByVal wc_tipodc As String, ByVal wn_valor As Decimal, ByVal wn_codusuario As Integer) As System.Data.DataTable Implements ServiceSoap.frmContaCorrente_Lancar
        Return MyBase.Channel.frmContaCorrente_Lancar(wc_registro, wn_codcc, wc_descricao, wc_tipodc, wn_valor, wn_codusuario)
    End Function

    ''' <summary>
    ''' Date pair then one Boolean.
    ''' </summary>
    Public Function dsPagar_Receber(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wl_recebidospagos As Boolean) As System.Data.DataTable Implements ServiceSoap.dsPagar_Receber
        Return MyBase.Channel.dsPagar_Receber(wc_registro, wd_dtinicio, wd_dtfinal, wl_recebidospagos)
    End Function

    ''' <summary>
    ''' DataSet reply for wn_codfornecedor.
    ''' </summary>
    Public Function dsFornecedor_fichacompleta(ByVal wc_registro As String, ByVal wn_codfornecedor As Integer) As System.Data.DataSet Implements ServiceSoap.dsFornecedor_fichacompleta
        Return MyBase.Channel.dsFornecedor_fichacompleta(wc_registro, wn_codfornecedor)
    End Function

    ''' <summary>
    ''' Four Integers: wn_tipo, wn_ano, wn_centro and wn_grupo.
    ''' </summary>
    Public Function dsPagar_grafico_anual(ByVal wc_registro As String, ByVal wn_tipo As Integer, ByVal wn_ano As Integer, ByVal wn_centro As Integer, ByVal wn_grupo As Integer) As System.Data.DataTable Implements ServiceSoap.dsPagar_grafico_anual
        Return MyBase.Channel.dsPagar_grafico_anual(wc_registro, wn_tipo, wn_ano, wn_centro, wn_grupo)
    End Function

    ''' <summary>
    ''' Same first six values as frmContaCorrente_Lancar, plus wd_datalanca.
    ''' </summary>
    Public Function frmContaCorrente_LancarADM(ByVal wc_registro As String, ByVal wn_codcc As Integer, ByVal wc_descricao As String, ByVal wc_tipodc As String, ByVal wn_valor As Decimal, ByVal wn_codusuario As Integer, ByVal wd_datalanca As Date) As System.Data.DataTable Implements ServiceSoap.frmContaCorrente_LancarADM
        Return MyBase.Channel.frmContaCorrente_LancarADM(wc_registro, wn_codcc, wc_descricao, wc_tipodc, wn_valor, wn_codusuario, wd_datalanca)
    End Function

    ''' <summary>
    ''' wn_tipodc is a String here, matching wc_tipodc in frmContaCorrente_LancarADM.
    ''' </summary>
    Public Function frmContaCorrente_EditarADM(ByVal wc_registro As String, ByVal wn_codigoextrato As Integer, ByVal wn_codcc As Integer, ByVal wc_descricao As String, ByVal wn_tipodc As String, ByVal wn_valor As Decimal, ByVal wn_codusuario As Integer, ByVal wd_datalanca As Date, ByVal wl_alteradatavalor As Boolean) As System.Data.DataTable Implements ServiceSoap.frmContaCorrente_EditarADM
        ' wn_codigoextrato and wn_codcc lead as adjacent Integers, and wl_alteradatavalor is last.
        Return MyBase.Channel.frmContaCorrente_EditarADM(wc_registro, wn_codigoextrato, wn_codcc, wc_descricao, wn_tipodc, wn_valor, wn_codusuario, wd_datalanca, wl_alteradatavalor)
    End Function

    ''' <summary>
    ''' wn_codfor, wn_ccusto and wn_ano are three adjacent Integers.
    ''' </summary>
    Public Function dsPagar_consulta_anual(ByVal wc_registro As String, ByVal wn_codfor As Integer, ByVal wn_ccusto As Integer, ByVal wn_ano As Integer) As System.Data.DataTable Implements ServiceSoap.dsPagar_consulta_anual
        Return MyBase.Channel.dsPagar_consulta_anual(wc_registro, wn_codfor, wn_ccusto, wn_ano)
    End Function

    ''' <summary>
    ''' Identical signature to frmTitulo_Pagar_Cancelar.
    ''' </summary>
    Public Function frmTitulo_Pagar_Cancelar_em_Aberto(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.frmTitulo_Pagar_Cancelar_em_Aberto
        Return MyBase.Channel.frmTitulo_Pagar_Cancelar_em_Aberto(wc_registro, wn_codigo)
    End Function

    ''' <summary>
    ''' The String wc_tabela follows the Boolean.
    ''' </summary>
    Public Function frmCP_LocalTitulo_CCusto_Padrao(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wl_padrao As Boolean, ByVal wc_tabela As String) As System.Data.DataTable Implements ServiceSoap.frmCP_LocalTitulo_CCusto_Padrao
        Return MyBase.Channel.frmCP_LocalTitulo_CCusto_Padrao(wc_registro, wn_codigo, wl_padrao, wc_tabela)
    End Function

    ''' <summary>
    ''' wn_codigo and wc_descricao only.
    ''' </summary>
    Public Function frmCP_Ccusto_UI(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As System.Data.DataTable Implements ServiceSoap.frmCP_Ccusto_UI
        Return MyBase.Channel.frmCP_Ccusto_UI(wc_registro, wn_codigo, wc_descricao)
    End Function

    ''' <summary>
    ''' Four adjacent Integers: origin group, origin subgroup, destination group, destination
    ''' subgroup. Swapping origin and destination reverses the transfer, and the compiler cannot
    ''' catch it.
    ''' </summary>
    Public Function frmCP_TransferenciaSubgrupo(ByVal wc_registro As String, ByVal wn_GrupoOrigem As Integer, ByVal wn_SubgrupoOrigem As Integer, ByVal wn_GrupoDestino As Integer, ByVal wn_SubgrupoDestino As Integer) As System.Data.DataTable Implements ServiceSoap.frmCP_TransferenciaSubgrupo
        ' Named arguments such as wn_GrupoDestino:=g let a caller write the four values in any
        ' order without changing what is sent.
        Return MyBase.Channel.frmCP_TransferenciaSubgrupo(wc_registro, wn_GrupoOrigem, wn_SubgrupoOrigem, wn_GrupoDestino, wn_SubgrupoDestino)
    End Function

    ''' <summary>
    ''' Only wc_registro; DataSet reply.
    ''' </summary>
    Public Function dsPerfil_perguntasrespostas(ByVal wc_registro As String) As System.Data.DataSet Implements ServiceSoap.dsPerfil_perguntasrespostas
        Return MyBase.Channel.dsPerfil_perguntasrespostas(wc_registro)
    End Function

    ''' <summary>
    ''' wn_tipo, wc_pergunta, then tbRespostas.
    ''' </summary>
    Public Function frmPerfilIncluirPergunta_Salvar(ByVal wc_registro As String, ByVal wn_tipo As Integer, ByVal wc_pergunta As String, ByVal tbRespostas As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmPerfilIncluirPergunta_Salvar
        Return MyBase.Channel.frmPerfilIncluirPergunta_Salvar(wc_registro, wn_tipo, wc_pergunta, tbRespostas)
    End Function

    ''' <summary>
    ''' Same String, Integer, String shape as frmPerfilIncluirResposta_Salvar.
    ''' </summary>
    Public Function frmPerfilAlterarPergunta_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wc_pergunta As String) As System.Data.DataTable Implements ServiceSoap.frmPerfilAlterarPergunta_Salvar
        Return MyBase.Channel.frmPerfilAlterarPergunta_Salvar(wc_registro, wn_chave, wc_pergunta)
    End Function

    ''' <summary>
    ''' Boolean reply. wc_tipo comes before wn_chave here.
    ''' </summary>
    Public Function dsPerfil_PerguntaRespostaemuso(ByVal wc_registro As String, ByVal wc_tipo As String, ByVal wn_chave As Integer) As Boolean Implements ServiceSoap.dsPerfil_PerguntaRespostaemuso
        Return MyBase.Channel.dsPerfil_PerguntaRespostaemuso(wc_registro, wc_tipo, wn_chave)
    End Function

    ''' <summary>
    ''' Takes wn_chave alone.
    ''' </summary>
    Public Function frmPerfilExcluirPergunta_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer) As System.Data.DataTable Implements ServiceSoap.frmPerfilExcluirPergunta_Salvar
        Return MyBase.Channel.frmPerfilExcluirPergunta_Salvar(wc_registro, wn_chave)
    End Function

    ''' <summary>
    ''' wn_chave then wn_chavestatus. frmProdutores_AlterarStatus puts its status first.
    ''' </summary>
    Public Function frmPerfilAlterarStatus_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wn_chavestatus As Integer) As System.Data.DataTable Implements ServiceSoap.frmPerfilAlterarStatus_Salvar
        Return MyBase.Channel.frmPerfilAlterarStatus_Salvar(wc_registro, wn_chave, wn_chavestatus)
    End Function

    ''' <summary>
    ''' Same shape as frmPerfilAlterarResposta_Salvar.
    ''' </summary>
    Public Function frmPerfilIncluirResposta_Salvar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wc_resposta As String) As System.Data.DataTable Implements ServiceSoap.frmPerfilIncluirResposta_Salvar
        Return MyBase.Channel.frmPerfilIncluirResposta_Salvar(wc_registro, wn_chave, wc_resposta)
    End Function

    ''' <summary>
    ''' Only a Decimal travels, which isolates how Decimal values are written.
    ''' </summary>
    Public Function testevalor_salvar(ByVal wc_registro As String, ByVal wn_valor As Decimal) As System.Data.DataTable Implements ServiceSoap.testevalor_salvar
        Return MyBase.Channel.testevalor_salvar(wc_registro, wn_valor)
    End Function

    ''' <summary>
    ''' wn_versaoexe and wn_versaosql are adjacent Integers, then come two Strings.
    ''' </summary>
    Public Function atualiza_versao_sistema(ByVal wc_registro As String, ByVal wn_versaoexe As Integer, ByVal wn_versaosql As Integer, ByVal wc_versaoexe As String, ByVal wc_nomebanco As String) As System.Data.DataTable Implements ServiceSoap.atualiza_versao_sistema
        Return MyBase.Channel.atualiza_versao_sistema(wc_registro, wn_versaoexe, wn_versaosql, wc_versaoexe, wc_nomebanco)
    End Function

    ''' <summary>
    ''' The only member whose first argument is an Integer (wn_registo) rather than the wc_registro
    ''' String. It still opens the client on first use, so it goes through the same endpoint,
    ''' binding and timeouts as every other call.
    ''' </summary>
    Public Function testar_conexao(ByVal wn_registo As Integer) As Boolean Implements ServiceSoap.testar_conexao
        ' The Boolean reply arrives only if the call completes. An unreachable endpoint raises an
        ' exception instead of returning False, so a caller using this as a probe needs a Try
        ' block.
        Return MyBase.Channel.testar_conexao(wn_registo)
    End Function

    ''' <summary>
    ''' Four Strings run in a row after wn_codigocliente: wc_registrocliente, wc_licenca, wc_maquina
    ''' and wc_serie.
    ''' </summary>
    Public Function frmControleLicenca_GravaLocal(ByVal wc_registro As String, ByVal wn_codigocliente As Integer, ByVal wc_registrocliente As String, ByVal wc_licenca As String, ByVal wc_maquina As String, ByVal wc_serie As String, ByVal wl_incluircomputador As Boolean) As System.Data.DataTable Implements ServiceSoap.frmControleLicenca_GravaLocal
        Return MyBase.Channel.frmControleLicenca_GravaLocal(wc_registro, wn_codigocliente, wc_registrocliente, wc_licenca, wc_maquina, wc_serie, wl_incluircomputador)
    End Function

    ''' <summary>
    ''' Only wc_registro.
    ''' </summary>
    Public Function dsLogin_controle(ByVal wc_registro As String) As System.Data.DataTable Implements ServiceSoap.dsLogin_controle
        Return MyBase.Channel.dsLogin_controle(wc_registro)
    End Function

    ''' <summary>
    ''' Only wc_registro.
    ''' </summary>
    Public Function dsCadastros_parametros_sistema(ByVal wc_registro As String) As System.Data.DataTable Implements ServiceSoap.dsCadastros_parametros_sistema
        Return MyBase.Channel.dsCadastros_parametros_sistema(wc_registro)
    End Function

    ''' <summary>
    ''' wc_usuario and wc_maquina are adjacent Strings, and the reply is a DataSet.
    ''' wl_avisochamadoinicial also appears in frmCoresChamados.
    ''' </summary>
    Public Function frmPrincipal_validar_usuario_acesso(ByVal wc_registro As String, ByVal wc_usuario As String, ByVal wc_maquina As String, ByVal wl_avisochamadoinicial As Boolean) As System.Data.DataSet Implements ServiceSoap.frmPrincipal_validar_usuario_acesso
        Return MyBase.Channel.frmPrincipal_validar_usuario_acesso(wc_registro, wc_usuario, wc_maquina, wl_avisochamadoinicial)
    End Function

    ''' <summary>
    ''' Three Strings, then wn_limitemaquinas, which frmPrincipal_atualiza_limite_computadores also
    ''' takes alone.
    ''' </summary>
    Public Function frmPrincipal_atualiza_data_webservice(ByVal wc_registro As String, ByVal wc_chave As String, ByVal wc_versaocorreta As String, ByVal wc_link As String, ByVal wn_limitemaquinas As Integer) As System.Data.DataTable Implements ServiceSoap.frmPrincipal_atualiza_data_webservice
        Return MyBase.Channel.frmPrincipal_atualiza_data_webservice(wc_registro, wc_chave, wc_versaocorreta, wc_link, wn_limitemaquinas)
    End Function

    ''' <summary>
    ''' Returns one DataSet in a single reply, under the receive quota noted at
    ''' dsSeguros_capacompleta.
    ''' </summary>
    Public Function frmPrincipal_Dataset_Inicial(ByVal wc_registro As String) As System.Data.DataSet Implements ServiceSoap.frmPrincipal_Dataset_Inicial
        ' The request carries only wc_registro; the reply size is set entirely by the service.
        Return MyBase.Channel.frmPrincipal_Dataset_Inicial(wc_registro)
    End Function

    ''' <summary>
    ''' Takes wn_limitemaquinas alone.
    ''' </summary>
    Public Function frmPrincipal_atualiza_limite_computadores(ByVal wc_registro As String, ByVal wn_limitemaquinas As Integer) As System.Data.DataTable Implements ServiceSoap.frmPrincipal_atualiza_limite_computadores
        Return MyBase.Channel.frmPrincipal_atualiza_limite_computadores(wc_registro, wn_limitemaquinas)
    End Function

    ''' <summary>
    ''' wc_tabela text, then tbCampos.
    ''' </summary>
    Public Function insert_padrao(ByVal wc_registro As String, ByVal wc_tabela As String, ByVal tbCampos As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.insert_padrao
        Return MyBase.Channel.insert_padrao(wc_registro, wc_tabela, tbCampos)
    End Function

    ''' <summary>
    ''' tbTabelas and tbCampos come in the order select_tabelas_padrao uses. They are followed by
    ''' wc_tabelacodigo and wc_campocodigo as adjacent Strings, and then wn_voltarchave.
    ''' </summary>
    Public Function atualizar_tabelas_padrao(ByVal wc_registro As String, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, ByVal wc_tabelacodigo As String, ByVal wc_campocodigo As String, ByVal wn_voltarchave As Integer) As System.Data.DataTable Implements ServiceSoap.atualizar_tabelas_padrao
        Return MyBase.Channel.atualizar_tabelas_padrao(wc_registro, tbTabelas, tbCampos, wc_tabelacodigo, wc_campocodigo, wn_voltarchave)
    End Function

    ''' <summary>
    ''' Six tables of the same type, told apart only by position. select_tabelas_padrao_unica takes
    ''' the identical list but returns a single DataTable instead of a DataSet.
    ''' </summary>
    Public Function select_tabelas_padrao(ByVal wc_registro As String, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, ByVal tbWhere As System.Data.DataTable, ByVal tbJoin As System.Data.DataTable, ByVal tbOrder As System.Data.DataTable, ByVal tbGroup As System.Data.DataTable) As System.Data.DataSet Implements ServiceSoap.select_tabelas_padrao
        ' tbWhere, tbJoin, tbOrder and tbGroup travel even when they are empty, and each still
        ' needs a TableName.
        Return MyBase.Channel.select_tabelas_padrao(wc_registro, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
    End Function

    ''' <summary>
    ''' Same arguments as select_tabelas_padrao, but a DataTable reply.
    ''' </summary>
    Public Function select_tabelas_padrao_unica(ByVal wc_registro As String, ByVal tbTabelas As System.Data.DataTable, ByVal tbCampos As System.Data.DataTable, ByVal tbWhere As System.Data.DataTable, ByVal tbJoin As System.Data.DataTable, ByVal tbOrder As System.Data.DataTable, ByVal tbGroup As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.select_tabelas_padrao_unica
        Return MyBase.Channel.select_tabelas_padrao_unica(wc_registro, tbTabelas, tbCampos, tbWhere, tbJoin, tbOrder, tbGroup)
    End Function

    ''' <summary>
    ''' wc_nometabela, wc_ordem1 and wc_ordem2 are three adjacent Strings.
    ''' </summary>
    Public Function carrega_cadastro_padrao(ByVal wc_registro As String, ByVal wc_nometabela As String, ByVal wc_ordem1 As String, ByVal wc_ordem2 As String) As System.Data.DataTable Implements ServiceSoap.carrega_cadastro_padrao
        Return MyBase.Channel.carrega_cadastro_padrao(wc_registro, wc_nometabela, wc_ordem1, wc_ordem2)
    End Function

    ''' <summary>
    ''' wc_campos is inserted after wc_nometabela, so the ordem Strings sit one place later than in
    ''' carrega_cadastro_padrao.
    ''' </summary>
    Public Function carrega_cadastro_padrao_campos(ByVal wc_registro As String, ByVal wc_nometabela As String, ByVal wc_campos As String, ByVal wc_ordem1 As String, ByVal wc_ordem2 As String) As System.Data.DataTable Implements ServiceSoap.carrega_cadastro_padrao_campos
        Return MyBase.Channel.carrega_cadastro_padrao_campos(wc_registro, wc_nometabela, wc_campos, wc_ordem1, wc_ordem2)
    End Function

    ''' <summary>
    ''' carrega_cadastro_padrao_int and _bit share this layout except for the type of the last
    ''' argument.
    ''' </summary>
    Public Function carrega_cadastro_padrao_int(ByVal wc_registro As String, ByVal wc_nometabela As String, ByVal wc_ordem As String, ByVal wc_campo As String, ByVal wn_valor As Integer) As System.Data.DataTable Implements ServiceSoap.carrega_cadastro_padrao_int
        Return MyBase.Channel.carrega_cadastro_padrao_int(wc_registro, wc_nometabela, wc_ordem, wc_campo, wn_valor)
    End Function

    ''' <summary>
    ''' Counterpart of carrega_cadastro_padrao_int, with a Boolean last.
    ''' </summary>
    Public Function carrega_cadastro_padrao_bit(ByVal wc_registro As String, ByVal wc_nometabela As String, ByVal wc_ordem As String, ByVal wc_campo As String, ByVal wl_valor As Boolean) As System.Data.DataTable Implements ServiceSoap.carrega_cadastro_padrao_bit
        Return MyBase.Channel.carrega_cadastro_padrao_bit(wc_registro, wc_nometabela, wc_ordem, wc_campo, wl_valor)
    End Function

    ''' <summary>
    ''' Two Strings, wc_query1 and wc_query2, sent as given.
    ''' </summary>
    Public Function carrega_cadastro_query(ByVal wc_registro As String, ByVal wc_query1 As String, ByVal wc_query2 As String) As System.Data.DataTable Implements ServiceSoap.carrega_cadastro_query
        Return MyBase.Channel.carrega_cadastro_query(wc_registro, wc_query1, wc_query2)
    End Function

    ''' <summary>
    ''' One table in, a DataSet out.
    ''' </summary>
    Public Function carrega_lista_tabelas(ByVal wc_registro As String, ByVal tbTabelas As System.Data.DataTable) As System.Data.DataSet Implements ServiceSoap.carrega_lista_tabelas
        Return MyBase.Channel.carrega_lista_tabelas(wc_registro, tbTabelas)
    End Function

    ''' <summary>
    ''' wc_texto, wc_tabelasql and wc_campodescricao are three adjacent Strings, followed by
    ''' wl_temordem.
    ''' </summary>
    Public Function web_incluir_registro(ByVal wc_registro As String, ByVal wc_texto As String, ByVal wc_tabelasql As String, ByVal wc_campodescricao As String, ByVal wl_temordem As Boolean) As System.Data.DataTable Implements ServiceSoap.web_incluir_registro
        Return MyBase.Channel.web_incluir_registro(wc_registro, wc_texto, wc_tabelasql, wc_campodescricao, wl_temordem)
    End Function

    ''' <summary>
    ''' Four Strings, then wn_campochave. wc_campochave and wn_campochave share a suffix but differ
    ''' in type.
    ''' </summary>
    Public Function web_alterar_registro(ByVal wc_registro As String, ByVal wc_texto As String, ByVal wc_tabelasql As String, ByVal wc_campochave As String, ByVal wc_campodescricao As String, ByVal wn_campochave As Integer) As System.Data.DataTable Implements ServiceSoap.web_alterar_registro
        Return MyBase.Channel.web_alterar_registro(wc_registro, wc_texto, wc_tabelasql, wc_campochave, wc_campodescricao, wn_campochave)
    End Function

    ''' <summary>
    ''' Drops wc_texto and wc_campodescricao from the web_alterar_registro list and keeps
    ''' wc_tabelasql, wc_campochave and wn_campochave in the same relative order.
    ''' </summary>
    Public Function web_excluir_registro(ByVal wc_registro As String, ByVal wc_tabelasql As String, ByVal wc_campochave As String, ByVal wn_campochave As Integer) As System.Data.DataTable Implements ServiceSoap.web_excluir_registro
        Return MyBase.Channel.web_excluir_registro(wc_registro, wc_tabelasql, wc_campochave, wn_campochave)
    End Function

    ''' <summary>
    ''' The four Integers arrive as wn_ordem1, wn_ordem2, wn_codigo1, wn_codigo2: grouped by kind,
    ''' not by row. Nothing here checks how the caller paired them.
    ''' </summary>
    Public Function web_move_cima_baixo_dev(ByVal wc_registro As String, ByVal wc_nometabela As String, ByVal wc_campocodigo As String, ByVal wc_campoordem As String, ByVal wn_ordem1 As Integer, ByVal wn_ordem2 As Integer, ByVal wn_codigo1 As Integer, ByVal wn_codigo2 As Integer) As Boolean Implements ServiceSoap.web_move_cima_baixo_dev
        ' A Boolean reply; a communication failure throws instead of returning False.
        Return MyBase.Channel.web_move_cima_baixo_dev(wc_registro, wc_nometabela, wc_campocodigo, wc_campoordem, wn_ordem1, wn_ordem2, wn_codigo1, wn_codigo2)
    End Function

    ''' <summary>
    ''' frmAgenda_incluir, _alterar and _excluir have identical signatures, so the member chosen is
    ''' the only thing that selects the operation for tbAgenda.
    ''' </summary>
    Public Function frmAgenda_incluir(ByVal wc_registro As String, ByVal tbAgenda As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmAgenda_incluir
        Return MyBase.Channel.frmAgenda_incluir(wc_registro, tbAgenda)
    End Function

    ''' <summary>
    ''' See frmAgenda_incluir.
    ''' </summary>
    Public Function frmAgenda_alterar(ByVal wc_registro As String, ByVal tbAgenda As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmAgenda_alterar
        Return MyBase.Channel.frmAgenda_alterar(wc_registro, tbAgenda)
    End Function

    ''' <summary>
    ''' See frmAgenda_incluir.
    ''' </summary>
    Public Function frmAgenda_excluir(ByVal wc_registro As String, ByVal tbAgenda As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmAgenda_excluir
        Return MyBase.Channel.frmAgenda_excluir(wc_registro, tbAgenda)
    End Function

    ''' <summary>
    ''' Same shape as frmAgenda_definirhorario.
    ''' </summary>
    Public Function frmAgenda_definirvisual(ByVal wc_registro As String, ByVal wn_codusuario As Integer, ByVal wn_visual As Integer) As System.Data.DataTable Implements ServiceSoap.frmAgenda_definirvisual
        Return MyBase.Channel.frmAgenda_definirvisual(wc_registro, wn_codusuario, wn_visual)
    End Function

    ''' <summary>
    ''' Same shape as frmAgenda_definirvisual.
    ''' </summary>
    Public Function frmAgenda_definirhorario(ByVal wc_registro As String, ByVal wn_codusuario As Integer, ByVal wn_horario As Integer) As System.Data.DataTable Implements ServiceSoap.frmAgenda_definirhorario
        Return MyBase.Channel.frmAgenda_definirhorario(wc_registro, wn_codusuario, wn_horario)
    End Function

    ''' <summary>
    ''' wn_usuario, then the Date pair; DataSet reply.
    ''' </summary>
    Public Function frmAgenda_carregar_usuario_data(ByVal wc_registro As String, ByVal wn_usuario As Integer, ByVal wd_inicio As Date, ByVal wd_final As Date) As System.Data.DataSet Implements ServiceSoap.frmAgenda_carregar_usuario_data
        Return MyBase.Channel.frmAgenda_carregar_usuario_data(wc_registro, wn_usuario, wd_inicio, wd_final)
    End Function

    ''' <summary>
    ''' Takes wn_usuario alone.
    ''' </summary>
    Public Function frmAgenda_carregar_usuario_liberados(ByVal wc_registro As String, ByVal wn_usuario As Integer) As System.Data.DataTable Implements ServiceSoap.frmAgenda_carregar_usuario_liberados
        Return MyBase.Channel.frmAgenda_carregar_usuario_liberados(wc_registro, wn_usuario)
    End Function

    ''' <summary>
    ''' wn_codpai, then tbUsuarios.
    ''' </summary>
    Public Function frmAgenda_liberaracesso(ByVal wc_registro As String, ByVal wn_codpai As Integer, ByVal tbUsuarios As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmAgenda_liberaracesso
        Return MyBase.Channel.frmAgenda_liberaracesso(wc_registro, wn_codpai, tbUsuarios)
    End Function

    ''' <summary>
    ''' wc_nome, wc_contato, wc_fones and wc_obs are four adjacent Strings.
    ''' </summary>
    Public Function frmAgendaFoneSalvar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_nome As String, ByVal wc_contato As String, ByVal wc_fones As String, ByVal wc_obs As String) As System.Data.DataTable Implements ServiceSoap.frmAgendaFoneSalvar
        Return MyBase.Channel.frmAgendaFoneSalvar(wc_registro, wn_codigo, wc_nome, wc_contato, wc_fones, wc_obs)
    End Function

    ''' <summary>
    ''' wn_origem then wn_codorigem, the same order dsDigital_verifica_existe and frmDigital_incluir
    ''' use.
    ''' </summary>
    Public Function dsDigital_digital_por_origem(ByVal wc_registro As String, ByVal wn_origem As Integer, ByVal wn_codorigem As Integer) As System.Data.DataTable Implements ServiceSoap.dsDigital_digital_por_origem
        Return MyBase.Channel.dsDigital_digital_por_origem(wc_registro, wn_origem, wn_codorigem)
    End Function

    ''' <summary>
    ''' Takes wn_codorigem alone.
    ''' </summary>
    Public Function dsDigital_digital_geral_cliente(ByVal wc_registro As String, ByVal wn_codorigem As Integer) As System.Data.DataTable Implements ServiceSoap.dsDigital_digital_geral_cliente
        Return MyBase.Channel.dsDigital_digital_geral_cliente(wc_registro, wn_codorigem)
    End Function

    ''' <summary>
    ''' Takes wn_chaveorigem alone.
    ''' </summary>
    Public Function dsDigital_digital_doc_chaveorigem(ByVal wc_registro As String, ByVal wn_chaveorigem As Integer) As System.Data.DataTable Implements ServiceSoap.dsDigital_digital_doc_chaveorigem
        Return MyBase.Channel.dsDigital_digital_doc_chaveorigem(wc_registro, wn_chaveorigem)
    End Function

    ''' <summary>
    ''' Only wc_registro.
    ''' </summary>
    Public Function dsDigital_digital_origem(ByVal wc_registro As String) As System.Data.DataTable Implements ServiceSoap.dsDigital_digital_origem
        Return MyBase.Channel.dsDigital_digital_origem(wc_registro)
    End Function

    ''' <summary>
    ''' Only wc_registro.
    ''' </summary>
    Public Function dsDigital_digital_extensao(ByVal wc_registro As String) As System.Data.DataTable Implements ServiceSoap.dsDigital_digital_extensao
        Return MyBase.Channel.dsDigital_digital_extensao(wc_registro)
    End Function

    ''' <summary>
    ''' wn_origem, wn_codorigem, wn_coddoc and wn_chaveextensao are four adjacent Integers, and the
    ''' three Strings after them are also adjacent.
    ''' </summary>
    Public Function frmDigital_incluir(ByVal wc_registro As String, ByVal wn_origem As Integer, ByVal wn_codorigem As Integer, ByVal wn_coddoc As Integer, ByVal wn_chaveextensao As Integer, ByVal wc_prefixoarqinclusao As String, ByVal wc_extensaoarquivo As String, ByVal wc_obs As String) As System.Data.DataTable Implements ServiceSoap.frmDigital_incluir
        ' wc_prefixoarqinclusao and wc_extensaoarquivo are text; no file contents are among the
        ' arguments.
        Return MyBase.Channel.frmDigital_incluir(wc_registro, wn_origem, wn_codorigem, wn_coddoc, wn_chaveextensao, wc_prefixoarqinclusao, wc_extensaoarquivo, wc_obs)
    End Function

    ''' <summary>
    ''' wn_chave and wn_coddoc are adjacent Integers, then comes wc_obs.
    ''' </summary>
    Public Function frmDigital_alterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wn_coddoc As Integer, ByVal wc_obs As String) As System.Data.DataTable Implements ServiceSoap.frmDigital_alterar
        Return MyBase.Channel.frmDigital_alterar(wc_registro, wn_chave, wn_coddoc, wc_obs)
    End Function

    ''' <summary>
    ''' Boolean reply for the same wn_origem/wn_codorigem pair as dsDigital_digital_por_origem.
    ''' </summary>
    Public Function dsDigital_verifica_existe(ByVal wc_registro As String, ByVal wn_origem As Integer, ByVal wn_codorigem As Integer) As Boolean Implements ServiceSoap.dsDigital_verifica_existe
        Return MyBase.Channel.dsDigital_verifica_existe(wc_registro, wn_origem, wn_codorigem)
    End Function

    ''' <summary>
    ''' wn_chave and wn_chaveorigem are adjacent Integers.
    ''' </summary>
    Public Function frmDigitalTipoDocumento_IncluirAlterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wn_chaveorigem As Integer, ByVal wc_descricao As String) As System.Data.DataTable Implements ServiceSoap.frmDigitalTipoDocumento_IncluirAlterar
        Return MyBase.Channel.frmDigitalTipoDocumento_IncluirAlterar(wc_registro, wn_chave, wn_chaveorigem, wc_descricao)
    End Function

    ''' <summary>
    ''' Takes wn_codcli alone.
    ''' </summary>
    Public Function dsDigital_CarregaEmails(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable Implements ServiceSoap.dsDigital_CarregaEmails
        Return MyBase.Channel.dsDigital_CarregaEmails(wc_registro, wn_codcli)
    End Function

    ''' <summary>
    ''' wd_data comes before wn_codorigem.
    ''' </summary>
    Public Function dsDigital_lote_exclusao(ByVal wc_registro As String, ByVal wd_data As Date, ByVal wn_codorigem As Integer) As System.Data.DataTable Implements ServiceSoap.dsDigital_lote_exclusao
        Return MyBase.Channel.dsDigital_lote_exclusao(wc_registro, wd_data, wn_codorigem)
    End Function

    ''' <summary>
    ''' Only wc_registro.
    ''' </summary>
    Public Function dsCadastros_ramos(ByVal wc_registro As String) As System.Data.DataTable Implements ServiceSoap.dsCadastros_ramos
        Return MyBase.Channel.dsCadastros_ramos(wc_registro)
    End Function

    ''' <summary>
    ''' Only wc_registro.
    ''' </summary>
    Public Function dsCadastros_ramos_tipo(ByVal wc_registro As String) As System.Data.DataTable Implements ServiceSoap.dsCadastros_ramos_tipo
        Return MyBase.Channel.dsCadastros_ramos_tipo(wc_registro)
    End Function

    ''' <summary>
    ''' Same shape as dsCadastros_ramos_compativel.
    ''' </summary>
    Public Function dsCadastros_ramos_codigo(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.dsCadastros_ramos_codigo
        Return MyBase.Channel.dsCadastros_ramos_codigo(wc_registro, wn_codigo)
    End Function

    ''' <summary>
    ''' Same shape as dsCadastros_ramos_codigo.
    ''' </summary>
    Public Function dsCadastros_ramos_compativel(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.dsCadastros_ramos_compativel
        Return MyBase.Channel.dsCadastros_ramos_compativel(wc_registro, wn_codigo)
    End Function

    ''' <summary>
    ''' wn_iof and wn_iss are adjacent Singles; a rate of 0.2, for example, is stored as about
    ''' 0.200000003.
    ''' </summary>
    Public Function frmRamos_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_tipo As Integer, ByVal wn_iof As Single, ByVal wn_iss As Single, ByVal wl_renovar As Boolean) As System.Data.DataTable Implements ServiceSoap.frmRamos_IncluirAlterar
        Return MyBase.Channel.frmRamos_IncluirAlterar(wc_registro, wn_codigo, wc_descricao, wn_tipo, wn_iof, wn_iss, wl_renovar)
    End Function

    ''' <summary>
    ''' Takes wn_codigo alone.
    ''' </summary>
    Public Function frmRamos_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.frmRamos_Excluir
        Return MyBase.Channel.frmRamos_Excluir(wc_registro, wn_codigo)
    End Function

    ''' <summary>
    ''' Only wc_registro.
    ''' </summary>
    Public Function dsCadastros_produtores_resumo(ByVal wc_registro As String) As System.Data.DataTable Implements ServiceSoap.dsCadastros_produtores_resumo
        Return MyBase.Channel.dsCadastros_produtores_resumo(wc_registro)
    End Function

    ''' <summary>
    ''' wn_chave, wc_descricao, wn_tipo.
    ''' </summary>
    Public Function frmAcessorios_IncluirAlterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wc_descricao As String, ByVal wn_tipo As Integer) As System.Data.DataTable Implements ServiceSoap.frmAcessorios_IncluirAlterar
        Return MyBase.Channel.frmAcessorios_IncluirAlterar(wc_registro, wn_chave, wc_descricao, wn_tipo)
    End Function

    ''' <summary>
    ''' wc_descricao, wc_obs and wc_fone24horas are three adjacent Strings, then four Booleans, then
    ''' ds.
    ''' </summary>
    Public Function frmSeguradoras_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_obs As String, ByVal wc_fone24horas As String, ByVal wl_endereco As Boolean, ByVal wl_fone As Boolean, ByVal wl_internet As Boolean, ByVal wl_contato As Boolean, ByVal ds As System.Data.DataSet) As System.Data.DataTable Implements ServiceSoap.frmSeguradoras_IncluirAlterar
        Return MyBase.Channel.frmSeguradoras_IncluirAlterar(wc_registro, wn_codigo, wc_descricao, wc_obs, wc_fone24horas, wl_endereco, wl_fone, wl_internet, wl_contato, ds)
    End Function

    ''' <summary>
    ''' Takes wn_codigo alone.
    ''' </summary>
    Public Function frmSeguradoras_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.frmSeguradoras_Excluir
        Return MyBase.Channel.frmSeguradoras_Excluir(wc_registro, wn_codigo)
    End Function

    ''' <summary>
    ''' wn_codigo, wn_codramo and wn_codseguradora are three adjacent Integers.
    ''' frmGrade_IncluirAlterar lists its Integers in the same order, also before wc_descricao.
    ''' </summary>
    Public Function frmProdutos_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_codramo As Integer, ByVal wn_codseguradora As Integer, ByVal wc_descricao As String, ByVal wl_produtoitem As Boolean) As System.Data.DataTable Implements ServiceSoap.frmProdutos_IncluirAlterar
        Return MyBase.Channel.frmProdutos_IncluirAlterar(wc_registro, wn_codigo, wn_codramo, wn_codseguradora, wc_descricao, wl_produtoitem)
    End Function

    ''' <summary>
    ''' wl_cancela comes before wc_descricao.
    ''' </summary>
    Public Function frmTipoEndosso_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_codramo As Integer, ByVal wl_cancela As Boolean, ByVal wc_descricao As String) As System.Data.DataTable Implements ServiceSoap.frmTipoEndosso_IncluirAlterar
        Return MyBase.Channel.frmTipoEndosso_IncluirAlterar(wc_registro, wn_codigo, wn_codramo, wl_cancela, wc_descricao)
    End Function

    ''' <summary>
    ''' wc_nome, wc_nomecompleto, wc_email, wc_fones and wc_obs are five adjacent Strings. Further
    ''' on, wc_favorecido, wc_cpfcnpj, wc_agencia and wc_conta are separated only by single
    ''' Integers. With 24 arguments, all passed by position, a shifted String in a caller still
    ''' compiles.
    ''' </summary>
    Public Function frmProdutores_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_nome As String, ByVal wc_nomecompleto As String, ByVal wc_email As String, ByVal wc_fones As String, ByVal wc_obs As String, ByVal wn_rateiopadrao As Single, ByVal wc_nomemail As String, ByVal wc_doc As String, ByVal wc_smtp As String, ByVal wn_porta As Integer, ByVal wc_senha As String, ByVal wl_ssl As Boolean, ByVal wl_rateiopl As Boolean, ByVal wc_usuarioalternativo As String, ByVal wc_favorecido As String, ByVal wn_pessoa As Integer, ByVal wc_cpfcnpj As String, ByVal wn_codbanco As Integer, ByVal wc_agencia As String, ByVal wc_conta As String, ByVal wn_codchavepix As Integer, ByVal wc_chavepix As String) As System.Data.DataTable Implements ServiceSoap.frmProdutores_IncluirAlterar
        ' wc_senha travels beside wc_smtp and wn_porta as an ordinary argument, and
        ' wn_rateiopadrao is a Single.
        Return MyBase.Channel.frmProdutores_IncluirAlterar(wc_registro, wn_codigo, wc_nome, wc_nomecompleto, wc_email, wc_fones, wc_obs, wn_rateiopadrao, wc_nomemail, wc_doc, wc_smtp, wn_porta, wc_senha, wl_ssl, wl_rateiopl, wc_usuarioalternativo, wc_favorecido, wn_pessoa, wc_cpfcnpj, wn_codbanco, wc_agencia, wc_conta, wn_codchavepix, wc_chavepix)
    End Function

    ''' <summary>
    ''' Only tbLicenciamento besides wc_registro.
    ''' </summary>
    Public Function frmConfiguraLicenciamento_salvar(ByVal wc_registro As String, ByVal tbLicenciamento As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmConfiguraLicenciamento_salvar
        Return MyBase.Channel.frmConfiguraLicenciamento_salvar(wc_registro, tbLicenciamento)
    End Function

    ''' <summary>
    ''' wn_largura and wn_altura are adjacent Integers, and wc_imprimelogo, wc_imprimerodape and
    ''' wc_usacorretora are adjacent Strings.
    ''' </summary>
    Public Function frmEnvelopes_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_largura As Integer, ByVal wn_altura As Integer, ByVal wc_imprimelogo As String, ByVal wc_imprimerodape As String, ByVal wc_usacorretora As String, ByVal wc_corretora As String, ByVal wc_endereco As String, ByVal wn_orientacao As Integer, ByVal wn_subir As Integer) As System.Data.DataTable Implements ServiceSoap.frmEnvelopes_IncluirAlterar
        ' wn_orientacao and wn_subir are adjacent Integers at the end.
        Return MyBase.Channel.frmEnvelopes_IncluirAlterar(wc_registro, wn_codigo, wc_descricao, wn_largura, wn_altura, wc_imprimelogo, wc_imprimerodape, wc_usacorretora, wc_corretora, wc_endereco, wn_orientacao, wn_subir)
    End Function

    ''' <summary>
    ''' Same shape as frmProdutores_DefinirPadrao.
    ''' </summary>
    Public Function frmEnvelopes_DefinirPadrao(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.frmEnvelopes_DefinirPadrao
        Return MyBase.Channel.frmEnvelopes_DefinirPadrao(wc_registro, wn_codigo)
    End Function

    ''' <summary>
    ''' wc_linha1 to wc_linha5 are sent in the order given.
    ''' </summary>
    Public Function frmEnvelopeOutros_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_linha1 As String, ByVal wc_linha2 As String, ByVal wc_linha3 As String, ByVal wc_linha4 As String, ByVal wc_linha5 As String) As System.Data.DataTable Implements ServiceSoap.frmEnvelopeOutros_IncluirAlterar
        ' An unused line is still sent in its own slot.
        Return MyBase.Channel.frmEnvelopeOutros_IncluirAlterar(wc_registro, wn_codigo, wc_linha1, wc_linha2, wc_linha3, wc_linha4, wc_linha5)
    End Function

    ''' <summary>
    ''' frmBancos, frmStatusCliente, frmFaixaRenda, frmTipoFranquia and frmChamadoTipo
    ''' *_IncluirAlterar share this (wn_codigo, wc_descricao, wc_operacao) shape.
    ''' </summary>
    Public Function frmBancos_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_operacao As String) As System.Data.DataTable Implements ServiceSoap.frmBancos_IncluirAlterar
        Return MyBase.Channel.frmBancos_IncluirAlterar(wc_registro, wn_codigo, wc_descricao, wc_operacao)
    End Function

    ''' <summary>
    ''' DataSet reply for wn_codseguradora.
    ''' </summary>
    Public Function dsSeguradora_fichacompleta(ByVal wc_registro As String, ByVal wn_codseguradora As Integer) As System.Data.DataSet Implements ServiceSoap.dsSeguradora_fichacompleta
        Return MyBase.Channel.dsSeguradora_fichacompleta(wc_registro, wn_codseguradora)
    End Function

    ''' <summary>
    ''' Has no wc_operacao, unlike frmStatusCliente_IncluirAlterar.
    ''' </summary>
    Public Function frmStatusProspect_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As System.Data.DataTable Implements ServiceSoap.frmStatusProspect_IncluirAlterar
        Return MyBase.Channel.frmStatusProspect_IncluirAlterar(wc_registro, wn_codigo, wc_descricao)
    End Function

    ''' <summary>
    ''' wn_codigo, wn_ramo, wn_seguradora, then wc_descricao.
    ''' </summary>
    Public Function frmGrade_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wn_ramo As Integer, ByVal wn_seguradora As Integer, ByVal wc_descricao As String) As System.Data.DataTable Implements ServiceSoap.frmGrade_IncluirAlterar
        Return MyBase.Channel.frmGrade_IncluirAlterar(wc_registro, wn_codigo, wn_ramo, wn_seguradora, wc_descricao)
    End Function

    ''' <summary>
    ''' Takes wn_codigo alone.
    ''' </summary>
    Public Function frmGrade_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.frmGrade_Excluir
        Return MyBase.Channel.frmGrade_Excluir(wc_registro, wn_codigo)
    End Function

    ''' <summary>
    ''' wn_codigo, then tbcomissao.
    ''' </summary>
    Public Function frmGradeComissao_Manutencao(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal tbcomissao As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmGradeComissao_Manutencao
        Return MyBase.Channel.frmGradeComissao_Manutencao(wc_registro, wn_codigo, tbcomissao)
    End Function

    ''' <summary>
    ''' wc_nome, wc_titulo and wc_obs are three adjacent Strings.
    ''' </summary>
    Public Function frmRecibos_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_nome As String, ByVal wc_titulo As String, ByVal wc_obs As String) As System.Data.DataTable Implements ServiceSoap.frmRecibos_IncluirAlterar
        Return MyBase.Channel.frmRecibos_IncluirAlterar(wc_registro, wn_codigo, wc_nome, wc_titulo, wc_obs)
    End Function

    ''' <summary>
    ''' wc_descricao and wc_tipodado are adjacent Strings, with wc_tipodado last.
    ''' </summary>
    Public Function frmFormaPagamentoSeguro_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_tipodado As String) As System.Data.DataTable Implements ServiceSoap.frmFormaPagamentoSeguro_IncluirAlterar
        Return MyBase.Channel.frmFormaPagamentoSeguro_IncluirAlterar(wc_registro, wn_codigo, wc_descricao, wc_tipodado)
    End Function

    ''' <summary>
    ''' wn_novostatus then wn_codigo, both Integers, so a swap compiles.
    ''' </summary>
    Public Function frmProdutores_AlterarStatus(ByVal wc_registro As String, ByVal wn_novostatus As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.frmProdutores_AlterarStatus
        Return MyBase.Channel.frmProdutores_AlterarStatus(wc_registro, wn_novostatus, wn_codigo)
    End Function

    ''' <summary>
    ''' Origin producer comes before destination producer. wc_clientes and wc_seguros follow as
    ''' text, in that order.
    ''' </summary>
    Public Function frmProdutores_Transferencia(ByVal wc_registro As String, ByVal wn_codprodorigem As Integer, ByVal wn_codproddestino As Integer, ByVal wc_clientes As String, ByVal wc_seguros As String) As System.Data.DataTable Implements ServiceSoap.frmProdutores_Transferencia
        ' Both Strings are sent as whatever text the caller composed; no format is imposed here.
        Return MyBase.Channel.frmProdutores_Transferencia(wc_registro, wn_codprodorigem, wn_codproddestino, wc_clientes, wc_seguros)
    End Function

    ''' <summary>
    ''' Same shape as frmBancos_IncluirAlterar.
    ''' </summary>
    Public Function frmStatusCliente_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_operacao As String) As System.Data.DataTable Implements ServiceSoap.frmStatusCliente_IncluirAlterar
        Return MyBase.Channel.frmStatusCliente_IncluirAlterar(wc_registro, wn_codigo, wc_descricao, wc_operacao)
    End Function

    ''' <summary>
    ''' wc_imagem is typed Object, so its runtime type must be one the contract's serializer knows.
    ''' Any other type fails while the request is serialized, before anything is sent.
    ''' </summary>
    Public Function frmProdutores_AssinaturaIncluir(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_imagem As Object) As System.Data.DataTable Implements ServiceSoap.frmProdutores_AssinaturaIncluir
        ' frmProdutores_AssinaturaLimpar is the separate member that takes only wc_registro and
        ' wn_codigo.
        Return MyBase.Channel.frmProdutores_AssinaturaIncluir(wc_registro, wn_codigo, wc_imagem)
    End Function

    ''' <summary>
    ''' Takes wn_codigo alone.
    ''' </summary>
    Public Function frmProdutores_AssinaturaLimpar(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.frmProdutores_AssinaturaLimpar
        Return MyBase.Channel.frmProdutores_AssinaturaLimpar(wc_registro, wn_codigo)
    End Function

    ''' <summary>
    ''' Same shape as frmBancos_IncluirAlterar.
    ''' </summary>
    Public Function frmFaixaRenda_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_operacao As String) As System.Data.DataTable Implements ServiceSoap.frmFaixaRenda_IncluirAlterar
        Return MyBase.Channel.frmFaixaRenda_IncluirAlterar(wc_registro, wn_codigo, wc_descricao, wc_operacao)
    End Function

    ''' <summary>
    ''' Same shape as frmBancos_IncluirAlterar.
    ''' </summary>
    Public Function frmTipoFranquia_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_operacao As String) As System.Data.DataTable Implements ServiceSoap.frmTipoFranquia_IncluirAlterar
        Return MyBase.Channel.frmTipoFranquia_IncluirAlterar(wc_registro, wn_codigo, wc_descricao, wc_operacao)
    End Function

    ''' <summary>
    ''' Same shape as frmEnvelopes_DefinirPadrao.
    ''' </summary>
    Public Function frmProdutores_DefinirPadrao(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.frmProdutores_DefinirPadrao
        Return MyBase.Channel.frmProdutores_DefinirPadrao(wc_registro, wn_codigo)
    End Function

    ''' <summary>
    ''' wn_tipo comes last, after wc_descricao.
    ''' </summary>
    Public Function frmSubtipoChamado_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_tipo As Integer) As System.Data.DataTable Implements ServiceSoap.frmSubtipoChamado_IncluirAlterar
        Return MyBase.Channel.frmSubtipoChamado_IncluirAlterar(wc_registro, wn_codigo, wc_descricao, wn_tipo)
    End Function

    ''' <summary>
    ''' The users, statuses and dates each come as a pair of the same type, all adjacent. The Date
    ''' pair is sent on every call.
    ''' </summary>
    Public Function dsChamados_chamados(ByVal wc_registro As String, ByVal wn_usuario1 As Integer, ByVal wn_usuario2 As Integer, ByVal wn_status1 As Integer, ByVal wn_status2 As Integer, ByVal wd_data1 As Date, ByVal wd_data2 As Date, ByVal wn_codcliente As Integer, ByVal wn_codfornecedor As Integer) As System.Data.DataTable Implements ServiceSoap.dsChamados_chamados
        ' wn_codcliente and wn_codfornecedor are adjacent Integers at the end.
        Return MyBase.Channel.dsChamados_chamados(wc_registro, wn_usuario1, wn_usuario2, wn_status1, wn_status2, wd_data1, wd_data2, wn_codcliente, wn_codfornecedor)
    End Function

    ''' <summary>
    ''' wn_usuario, wn_tipo, wn_subtipo and wn_fecha are four adjacent Integers. Then come
    ''' wd_dataresolve, wn_usuarioresolve, wc_descricao, and the two adjacent Integers wn_codcliente
    ''' and wn_status.
    ''' </summary>
    Public Function frmChamado_Incluir(ByVal wc_registro As String, ByVal wn_usuario As Integer, ByVal wn_tipo As Integer, ByVal wn_subtipo As Integer, ByVal wn_fecha As Integer, ByVal wd_dataresolve As Date, ByVal wn_usuarioresolve As Integer, ByVal wc_descricao As String, ByVal wn_codcliente As Integer, ByVal wn_status As Integer) As System.Data.DataTable Implements ServiceSoap.frmChamado_Incluir
        Return MyBase.Channel.frmChamado_Incluir(wc_registro, wn_usuario, wn_tipo, wn_subtipo, wn_fecha, wd_dataresolve, wn_usuarioresolve, wc_descricao, wn_codcliente, wn_status)
    End Function

    ''' <summary>
    ''' wn_codigo and wc_descricao only.
    ''' </summary>
    Public Function frmChamado_Alterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String) As System.Data.DataTable Implements ServiceSoap.frmChamado_Alterar
        Return MyBase.Channel.frmChamado_Alterar(wc_registro, wn_codigo, wc_descricao)
    End Function

    ''' <summary>
    ''' Takes wn_codigo alone.
    ''' </summary>
    Public Function frmChamado_Excluir(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.frmChamado_Excluir
        Return MyBase.Channel.frmChamado_Excluir(wc_registro, wn_codigo)
    End Function

    ''' <summary>
    ''' wn_usuariocadastro, wn_usuarioatual and wn_usuarioantes are three adjacent Integers, and
    ''' wd_dtatual and wd_dtantes are two adjacent Dates.
    ''' </summary>
    Public Function frmChamadoMovimento_Incluir(ByVal wc_registro As String, ByVal wn_codigochamado As Integer, ByVal wc_descricao As String, ByVal wn_usuariocadastro As Integer, ByVal wn_usuarioatual As Integer, ByVal wn_usuarioantes As Integer, ByVal wd_dtatual As Date, ByVal wd_dtantes As Date, ByVal wn_codstatus As Integer, ByVal wl_atualizarcabec As Boolean, ByVal wn_codsubtipo As Integer) As System.Data.DataTable Implements ServiceSoap.frmChamadoMovimento_Incluir
        ' wn_codstatus, wl_atualizarcabec and wn_codsubtipo follow the Dates.
        ' frmChamado_AlterarSubTipo takes only wn_codigochamado and wn_codigosubtipo.
        Return MyBase.Channel.frmChamadoMovimento_Incluir(wc_registro, wn_codigochamado, wc_descricao, wn_usuariocadastro, wn_usuarioatual, wn_usuarioantes, wd_dtatual, wd_dtantes, wn_codstatus, wl_atualizarcabec, wn_codsubtipo)
    End Function

    ''' <summary>
    ''' wn_codigomovimento, wn_codigochamado and wn_usuarioresolve are three adjacent Integers, then
    ''' comes wd_dtresolve.
    ''' </summary>
    Public Function frmChamado_ExcluirMovimento(ByVal wc_registro As String, ByVal wn_codigomovimento As Integer, ByVal wn_codigochamado As Integer, ByVal wn_usuarioresolve As Integer, ByVal wd_dtresolve As Date) As System.Data.DataTable Implements ServiceSoap.frmChamado_ExcluirMovimento
        Return MyBase.Channel.frmChamado_ExcluirMovimento(wc_registro, wn_codigomovimento, wn_codigochamado, wn_usuarioresolve, wd_dtresolve)
    End Function

    ''' <summary>
    ''' Returns a plain Integer rather than a table.
    ''' </summary>
    Public Function frmCoresChamados(ByVal wc_registro As String, ByVal wn_codusuario As Integer, ByVal wl_avisochamadoinicial As Boolean) As Integer Implements ServiceSoap.frmCoresChamados
        ' An Integer reply has no Nothing, so a 0 from the service looks like any other number
        ' here.
        Return MyBase.Channel.frmCoresChamados(wc_registro, wn_codusuario, wl_avisochamadoinicial)
    End Function

    ''' <summary>
    ''' wn_codigo, wc_descricao, wn_codigocabec, then wl_aterarcabec.
    ''' </summary>
    Public Function frmChamadoMovimento_Alterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wn_codigocabec As Integer, ByVal wl_aterarcabec As Boolean) As System.Data.DataTable Implements ServiceSoap.frmChamadoMovimento_Alterar
        Return MyBase.Channel.frmChamadoMovimento_Alterar(wc_registro, wn_codigo, wc_descricao, wn_codigocabec, wl_aterarcabec)
    End Function

    ''' <summary>
    ''' Same shape as frmBancos_IncluirAlterar.
    ''' </summary>
    Public Function frmChamadoTipo_IncluirAlterar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_descricao As String, ByVal wc_operacao As String) As System.Data.DataTable Implements ServiceSoap.frmChamadoTipo_IncluirAlterar
        Return MyBase.Channel.frmChamadoTipo_IncluirAlterar(wc_registro, wn_codigo, wc_descricao, wc_operacao)
    End Function

    ''' <summary>
    ''' Takes wn_codigotipo alone.
    ''' </summary>
    Public Function frmChamadoTipo_Excluir(ByVal wc_registro As String, ByVal wn_codigotipo As Integer) As System.Data.DataTable Implements ServiceSoap.frmChamadoTipo_Excluir
        Return MyBase.Channel.frmChamadoTipo_Excluir(wc_registro, wn_codigotipo)
    End Function

    ''' <summary>
    ''' wn_codigochamado and wn_codigosubtipo are adjacent Integers.
    ''' </summary>
    Public Function frmChamado_AlterarSubTipo(ByVal wc_registro As String, ByVal wn_codigochamado As Integer, ByVal wn_codigosubtipo As Integer) As System.Data.DataTable Implements ServiceSoap.frmChamado_AlterarSubTipo
        Return MyBase.Channel.frmChamado_AlterarSubTipo(wc_registro, wn_codigochamado, wn_codigosubtipo)
    End Function

    ''' <summary>
    ''' Only wc_registro.
    ''' </summary>
    Public Function dsCliente_clientes(ByVal wc_registro As String) As System.Data.DataTable Implements ServiceSoap.dsCliente_clientes
        Return MyBase.Channel.dsCliente_clientes(wc_registro)
    End Function

    ''' <summary>
    ''' wn_codtipo1 to wn_codtipo7 are seven adjacent Integers; only their order tells them apart.
    ''' </summary>
    Public Function dsCliente_clientes_busca_detalhada(ByVal wc_registro As String, ByVal wn_tipo As Integer, ByVal wc_descricao As String, ByVal wn_codigo As Integer, ByVal wd_data1 As Date, ByVal wd_data2 As Date, ByVal wn_codtipo1 As Integer, ByVal wn_codtipo2 As Integer, ByVal wn_codtipo3 As Integer, ByVal wn_codtipo4 As Integer, ByVal wn_codtipo5 As Integer, ByVal wn_codtipo6 As Integer, ByVal wn_codtipo7 As Integer, ByVal wn_soclientesdoprodutor As Integer) As System.Data.DataTable Implements ServiceSoap.dsCliente_clientes_busca_detalhada
        ' wn_tipo, wc_descricao and wn_codigo lead, and the Date pair follows.
        ' wn_soclientesdoprodutor comes right after wn_codtipo7, making eight adjacent Integers in
        ' all.
        Return MyBase.Channel.dsCliente_clientes_busca_detalhada(wc_registro, wn_tipo, wc_descricao, wn_codigo, wd_data1, wd_data2, wn_codtipo1, wn_codtipo2, wn_codtipo3, wn_codtipo4, wn_codtipo5, wn_codtipo6, wn_codtipo7, wn_soclientesdoprodutor)
    End Function

    ''' <summary>
    ''' Only wc_registro.
    ''' </summary>
    Public Function dsCliente_atipocliente(ByVal wc_registro As String) As System.Data.DataTable Implements ServiceSoap.dsCliente_atipocliente
        Return MyBase.Channel.dsCliente_atipocliente(wc_registro)
    End Function

    ''' <summary>
    ''' wn_codcli and wn_seguros. dsCliente_ficharesumo takes wn_codcli alone.
    ''' </summary>
    Public Function dsCliente_fichacompleta(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wn_seguros As Integer) As System.Data.DataSet Implements ServiceSoap.dsCliente_fichacompleta
        Return MyBase.Channel.dsCliente_fichacompleta(wc_registro, wn_codcli, wn_seguros)
    End Function

    ''' <summary>
    ''' Takes wn_codcli alone; DataSet reply.
    ''' </summary>
    Public Function dsCliente_ficharesumo(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataSet Implements ServiceSoap.dsCliente_ficharesumo
        Return MyBase.Channel.dsCliente_ficharesumo(wc_registro, wn_codcli)
    End Function

    ''' <summary>
    ''' Same shape as dsCliente_verifica_cnpj_cadastrado; Boolean reply.
    ''' </summary>
    Public Function dsCliente_verifica_cpf_cadastrado(ByVal wc_registro As String, ByVal wc_cpf As String, ByVal wn_codcli As Integer) As Boolean Implements ServiceSoap.dsCliente_verifica_cpf_cadastrado
        Return MyBase.Channel.dsCliente_verifica_cpf_cadastrado(wc_registro, wc_cpf, wn_codcli)
    End Function

    ''' <summary>
    ''' Same shape as dsCliente_verifica_cpf_cadastrado.
    ''' </summary>
    Public Function dsCliente_verifica_cnpj_cadastrado(ByVal wc_registro As String, ByVal wc_cnpj As String, ByVal wn_codcli As Integer) As Boolean Implements ServiceSoap.dsCliente_verifica_cnpj_cadastrado
        Return MyBase.Channel.dsCliente_verifica_cnpj_cadastrado(wc_registro, wc_cnpj, wn_codcli)
    End Function

    ''' <summary>
    ''' Six adjacent Booleans come before ds, and ds travels with each row's RowState, as described
    ''' at frmFinanceiroSeguroPL_Salvar.
    ''' </summary>
    Public Function frmClientes_Salvar(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wl_cliente As Boolean, ByVal wl_endereco As Boolean, ByVal wl_fone As Boolean, ByVal wl_internet As Boolean, ByVal wl_conta As Boolean, ByVal wl_cartao As Boolean, ByVal ds As System.Data.DataSet) As System.Data.DataTable Implements ServiceSoap.frmClientes_Salvar
        ' wn_codcli is the only key sent.
        Return MyBase.Channel.frmClientes_Salvar(wc_registro, wn_codcli, wl_cliente, wl_endereco, wl_fone, wl_internet, wl_conta, wl_cartao, ds)
    End Function

    ''' <summary>
    ''' Takes wn_codcli alone.
    ''' </summary>
    Public Function dsCliente_relacionamentos(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable Implements ServiceSoap.dsCliente_relacionamentos
        Return MyBase.Channel.dsCliente_relacionamentos(wc_registro, wn_codcli)
    End Function

    ''' <summary>
    ''' wn_codclirelaciona, wn_codcli and wn_codtiporelacao are three adjacent Integers.
    ''' </summary>
    Public Function frmRelacionamentos_Incluir(ByVal wc_registro As String, ByVal wn_codclirelaciona As Integer, ByVal wn_codcli As Integer, ByVal wn_codtiporelacao As Integer) As System.Data.DataTable Implements ServiceSoap.frmRelacionamentos_Incluir
        Return MyBase.Channel.frmRelacionamentos_Incluir(wc_registro, wn_codclirelaciona, wn_codcli, wn_codtiporelacao)
    End Function

    ''' <summary>
    ''' wn_chave then wn_codtiporelacao.
    ''' </summary>
    Public Function frmRelacionamentos_Alterar(ByVal wc_registro As String, ByVal wn_chave As Integer, ByVal wn_codtiporelacao As Integer) As System.Data.DataTable Implements ServiceSoap.frmRelacionamentos_Alterar
        Return MyBase.Channel.frmRelacionamentos_Alterar(wc_registro, wn_chave, wn_codtiporelacao)
    End Function

    ''' <summary>
    ''' Same shape as web_acesso_produtor_seguros.
    ''' </summary>
    Public Function web_acesso_produtor_cliente(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wn_codprod As Integer) As System.Data.DataTable Implements ServiceSoap.web_acesso_produtor_cliente
        Return MyBase.Channel.web_acesso_produtor_cliente(wc_registro, wn_codcli, wn_codprod)
    End Function

    ''' <summary>
    ''' Same shape as web_acesso_produtor_cliente.
    ''' </summary>
    Public Function web_acesso_produtor_seguros(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wn_codprod As Integer) As System.Data.DataTable Implements ServiceSoap.web_acesso_produtor_seguros
        Return MyBase.Channel.web_acesso_produtor_seguros(wc_registro, wn_codcli, wn_codprod)
    End Function

    ''' <summary>
    ''' Takes wn_codcli alone.
    ''' </summary>
    Public Function frmCliente_Excluir(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable Implements ServiceSoap.frmCliente_Excluir
        Return MyBase.Channel.frmCliente_Excluir(wc_registro, wn_codcli)
    End Function

    ''' <summary>
    ''' Same shape as dsCliente_camposimpficha.
    ''' </summary>
    Public Function dsCliente_relacaoimpficha(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable Implements ServiceSoap.dsCliente_relacaoimpficha
        Return MyBase.Channel.dsCliente_relacaoimpficha(wc_registro, wn_codcli)
    End Function

    ''' <summary>
    ''' Same shape as dsCliente_relacaoimpficha.
    ''' </summary>
    Public Function dsCliente_camposimpficha(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable Implements ServiceSoap.dsCliente_camposimpficha
        Return MyBase.Channel.dsCliente_camposimpficha(wc_registro, wn_codcli)
    End Function

    ''' <summary>
    ''' Takes wn_codcli alone.
    ''' </summary>
    Public Function dsCliente_vinculos(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable Implements ServiceSoap.dsCliente_vinculos
        Return MyBase.Channel.dsCliente_vinculos(wc_registro, wn_codcli)
    End Function

    ''' <summary>
    ''' Takes wn_codcli alone.
    ''' </summary>
    Public Function dsCliente_relacionamentos_dados_completos(ByVal wc_registro As String, ByVal wn_codcli As Integer) As System.Data.DataTable Implements ServiceSoap.dsCliente_relacionamentos_dados_completos
        Return MyBase.Channel.dsCliente_relacionamentos_dados_completos(wc_registro, wn_codcli)
    End Function

    ''' <summary>
    ''' wc_codigo is a String here, unlike the Integer codes elsewhere; Boolean reply.
    ''' </summary>
    Public Function dsCliente_verifica_codigo_cadastrado(ByVal wc_registro As String, ByVal wc_codigo As String, ByVal wn_codcli As Integer) As Boolean Implements ServiceSoap.dsCliente_verifica_codigo_cadastrado
        Return MyBase.Channel.dsCliente_verifica_codigo_cadastrado(wc_registro, wc_codigo, wn_codcli)
    End Function

    ''' <summary>
    ''' wn_codcli then wd_data.
    ''' </summary>
    Public Function frmAlteraDataCadastroCliente_Salvar(ByVal wc_registro As String, ByVal wn_codcli As Integer, ByVal wd_data As Date) As System.Data.DataTable Implements ServiceSoap.frmAlteraDataCadastroCliente_Salvar
        Return MyBase.Channel.frmAlteraDataCadastroCliente_Salvar(wc_registro, wn_codcli, wd_data)
    End Function

    ''' <summary>
    ''' Identical signature to dsEstornaBaixaComissao.
    ''' </summary>
    Public Function dsBaixaComissao(ByVal wc_registro As String, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_seguradora As Integer, ByVal wc_cliente As String) As System.Data.DataTable Implements ServiceSoap.dsBaixaComissao
        Return MyBase.Channel.dsBaixaComissao(wc_registro, wd_inicio, wd_final, wn_seguradora, wc_cliente)
    End Function

    ''' <summary>
    ''' Identical signature to dsBaixaComissao.
    ''' </summary>
    Public Function dsEstornaBaixaComissao(ByVal wc_registro As String, ByVal wd_inicio As Date, ByVal wd_final As Date, ByVal wn_seguradora As Integer, ByVal wc_cliente As String) As System.Data.DataTable Implements ServiceSoap.dsEstornaBaixaComissao
        Return MyBase.Channel.dsEstornaBaixaComissao(wc_registro, wd_inicio, wd_final, wn_seguradora, wc_cliente)
    End Function

    ''' <summary>
    ''' wn_valor is a Single and wl_baixado a Boolean.
    ''' </summary>
    Public Function frmLancaComissaoLivre_Salvar(ByVal wc_registro As String, ByVal wn_codprod As Integer, ByVal wd_vencimento As Date, ByVal wn_valor As Single, ByVal wc_descricao As String, ByVal wl_baixado As Boolean, ByVal wn_usuario As Integer) As System.Data.DataTable Implements ServiceSoap.frmLancaComissaoLivre_Salvar
        Return MyBase.Channel.frmLancaComissaoLivre_Salvar(wc_registro, wn_codprod, wd_vencimento, wn_valor, wc_descricao, wl_baixado, wn_usuario)
    End Function

    ''' <summary>
    ''' tbBaixa needs a TableName. wn_impostoretido is sent as a single Single value beside it.
    ''' </summary>
    Public Function frmBaixaComissao_Baixar(ByVal wc_registro As String, ByVal wn_usuario As Integer, ByVal wn_impostoretido As Single, ByVal tbBaixa As System.Data.DataTable) As System.Data.DataTable Implements ServiceSoap.frmBaixaComissao_Baixar
        ' wn_usuario comes before wn_impostoretido.
        Return MyBase.Channel.frmBaixaComissao_Baixar(wc_registro, wn_usuario, wn_impostoretido, tbBaixa)
    End Function

    ''' <summary>
    ''' wn_codigo then wd_dataprevista.
    ''' </summary>
    Public Function frmBaixaComissaoAlteraDataPrevista(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wd_dataprevista As Date) As System.Data.DataTable Implements ServiceSoap.frmBaixaComissaoAlteraDataPrevista
        Return MyBase.Channel.frmBaixaComissaoAlteraDataPrevista(wc_registro, wn_codigo, wd_dataprevista)
    End Function

    ''' <summary>
    ''' wn_codigo then wc_motivo.
    ''' </summary>
    Public Function frmBaixaComissaoCancelar(ByVal wc_registro As String, ByVal wn_codigo As Integer, ByVal wc_motivo As String) As System.Data.DataTable Implements ServiceSoap.frmBaixaComissaoCancelar
        Return MyBase.Channel.frmBaixaComissaoCancelar(wc_registro, wn_codigo, wc_motivo)
    End Function

    ''' <summary>
    ''' wn_usuario comes before wn_codigo.
    ''' </summary>
    Public Function frmEstonarComissao_Confirma(ByVal wc_registro As String, ByVal wn_usuario As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.frmEstonarComissao_Confirma
        Return MyBase.Channel.frmEstonarComissao_Confirma(wc_registro, wn_usuario, wn_codigo)
    End Function

    ''' <summary>
    ''' Date pair then wn_codprod.
    ''' </summary>
    Public Function dsExtratoProdutor(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codprod As Integer) As System.Data.DataTable Implements ServiceSoap.dsExtratoProdutor
        Return MyBase.Channel.dsExtratoProdutor(wc_registro, wd_dtinicio, wd_dtfinal, wn_codprod)
    End Function

    ''' <summary>
    ''' wn_codprodutor then wn_codigo.
    ''' </summary>
    Public Function frmExtratoProdutor_Excluir(ByVal wc_registro As String, ByVal wn_codprodutor As Integer, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.frmExtratoProdutor_Excluir
        Return MyBase.Channel.frmExtratoProdutor_Excluir(wc_registro, wn_codprodutor, wn_codigo)
    End Function

    ''' <summary>
    ''' Same shape as frmContaCorrente_Lancar, except that wn_valor is a Single.
    ''' </summary>
    Public Function frmContaCorrenteProdutor_Lancar(ByVal wc_registro As String, ByVal wn_codprod As Integer, ByVal wc_descricao As String, ByVal wc_tipodc As String, ByVal wn_valor As Single, ByVal wn_codusuario As Integer) As System.Data.DataTable Implements ServiceSoap.frmContaCorrenteProdutor_Lancar
        Return MyBase.Channel.frmContaCorrenteProdutor_Lancar(wc_registro, wn_codprod, wc_descricao, wc_tipodc, wn_valor, wn_codusuario)
    End Function

    ''' <summary>
    ''' Date pair then wn_codprod; DataSet reply.
    ''' </summary>
    Public Function dsPagamentosProdutores(ByVal wc_registro As String, ByVal wd_dtinicio As Date, ByVal wd_dtfinal As Date, ByVal wn_codprod As Integer) As System.Data.DataSet Implements ServiceSoap.dsPagamentosProdutores
        Return MyBase.Channel.dsPagamentosProdutores(wc_registro, wd_dtinicio, wd_dtfinal, wn_codprod)
    End Function

    ''' <summary>
    ''' wn_valor is a Single between wc_descricao and wn_codusuario.
    ''' </summary>
    Public Function frmPagarProdutor_Confirma(ByVal wc_registro As String, ByVal wn_codprod As Integer, ByVal wc_descricao As String, ByVal wn_valor As Single, ByVal wn_codusuario As Integer) As System.Data.DataTable Implements ServiceSoap.frmPagarProdutor_Confirma
        Return MyBase.Channel.frmPagarProdutor_Confirma(wc_registro, wn_codprod, wc_descricao, wn_valor, wn_codusuario)
    End Function

    ''' <summary>
    ''' wn_codprod and wn_codigo are adjacent Integers, and wn_valor is sent as given.
    ''' </summary>
    Public Function frmPagamentosProdutores_Cancelar(ByVal wc_registro As String, ByVal wn_codprod As Integer, ByVal wn_codigo As Integer, ByVal wn_valor As Single, ByVal wn_codusuario As Integer) As System.Data.DataTable Implements ServiceSoap.frmPagamentosProdutores_Cancelar
        ' wn_codusuario is the last Integer, after the Single.
        Return MyBase.Channel.frmPagamentosProdutores_Cancelar(wc_registro, wn_codprod, wn_codigo, wn_valor, wn_codusuario)
    End Function

    ''' <summary>
    ''' Takes wn_codigo alone.
    ''' </summary>
    Public Function frmEstonarComissaoCancelada_Confirma(ByVal wc_registro As String, ByVal wn_codigo As Integer) As System.Data.DataTable Implements ServiceSoap.frmEstonarComissaoCancelada_Confirma
        Return MyBase.Channel.frmEstonarComissaoCancelada_Confirma(wc_registro, wn_codigo)
    End Function

    ''' <summary>
    ''' Takes wn_codcabec alone.
    ''' </summary>
    Public Function frmBaixaComissao_ExcluirExtra(ByVal wc_registro As String, ByVal wn_codcabec As Integer) As System.Data.DataTable Implements ServiceSoap.frmBaixaComissao_ExcluirExtra
        Return MyBase.Channel.frmBaixaComissao_ExcluirExtra(wc_registro, wn_codcabec)
    End Function

    ''' <summary>
    ''' DataSet reply for wn_codcabec.
    ''' </summary>
    Public Function dsDadosAjusteComissaoFatura(ByVal wc_registro As String, ByVal wn_codcabec As Integer) As System.Data.DataSet Implements ServiceSoap.dsDadosAjusteComissaoFatura
        Return MyBase.Channel.dsDadosAjusteComissaoFatura(wc_registro, wn_codcabec)
    End Function

End Class

End Namespace
