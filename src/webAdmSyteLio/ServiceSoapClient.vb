' Wraps the remote administration service so the program can call its operations as plain methods.
' A constructor fixes the binding and address, which come from configuration, from the arguments
' or from both. ClientBase builds the channel from them when Channel is first used. Every
' operation then forwards to that one shared channel, so endpoint changes must be made before the
' first call, because an opened channel factory's endpoint can no longer be changed. If a call
' faults the channel, later calls on the same instance fail too, so a new client is needed.
Namespace webAdmSyteLio
''' <summary>
''' Client for the administration server's ServiceSoap contract. Every member hands its arguments
''' unchanged to the channel and returns the service's reply. The callers replace the configured
''' address with wc_cnWebAutorun before the first call.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class ServiceSoapClient
    Inherits System.ServiceModel.ClientBase(Of ServiceSoap)
    Implements ServiceSoap

    ''' <summary>
    ''' Reads the binding and address from the single ServiceSoap endpoint in the application
    ''' configuration. With none, or with several and no name given, ClientBase throws.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    ''' <summary>
    ''' The string address replaces only the configured address; the binding and behaviours still
    ''' come from the named endpoint.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    ''' <summary>
    ''' Needs no configuration at all, because the caller supplies both the binding and the address.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub

    ''' <summary>
    ''' A failure to reach the server surfaces as an exception from the channel, not as a False
    ''' result.
    ''' </summary>
    Public Function testar_conexao() As Boolean Implements ServiceSoap.testar_conexao
        Return MyBase.Channel.testar_conexao()
    End Function

    ''' <summary>
    ''' The DataTable comes back as the server serialized it, and its columns are not checked on
    ''' this side.
    ''' </summary>
    Public Function webautorun_verifica_licenca_disponivel(ByVal wc_licenca As String) As System.Data.DataTable Implements ServiceSoap.webautorun_verifica_licenca_disponivel
        Return MyBase.Channel.webautorun_verifica_licenca_disponivel(wc_licenca)
    End Function

    Public Function webautorun_validacao_cliente(ByVal wn_codigocliente As Integer, ByVal wn_qtdclientes As Integer, ByVal wn_qtdpropostas As Integer, ByVal wc_nomecadastrado As String, ByVal wm_qtdcomputadores As Integer) As System.Data.DataTable Implements ServiceSoap.webautorun_validacao_cliente
        Return MyBase.Channel.webautorun_validacao_cliente(wn_codigocliente, wn_qtdclientes, wn_qtdpropostas, wc_nomecadastrado, wm_qtdcomputadores)
    End Function

    Public Function webautorun_validacao_cliente_versao(ByVal wn_codigocliente As Integer, ByVal wn_qtdclientes As Integer, ByVal wn_qtdpropostas As Integer, ByVal wc_nomecadastrado As String, ByVal wm_qtdcomputadores As Integer, ByVal wc_versaocliente As String) As System.Data.DataTable Implements ServiceSoap.webautorun_validacao_cliente_versao
        Return MyBase.Channel.webautorun_validacao_cliente_versao(wn_codigocliente, wn_qtdclientes, wn_qtdpropostas, wc_nomecadastrado, wm_qtdcomputadores, wc_versaocliente)
    End Function

    ''' <summary>
    ''' Takes the same arguments as webautorun_validacao_cliente_versao plus wc_tipoacesso. The two
    ''' are separate service operations, so the server decides how each one is handled.
    ''' </summary>
    Public Function webautorun_validacao_cliente_versao_2017(ByVal wn_codigocliente As Integer, ByVal wn_qtdclientes As Integer, ByVal wn_qtdpropostas As Integer, ByVal wc_nomecadastrado As String, ByVal wm_qtdcomputadores As Integer, ByVal wc_versaocliente As String, ByVal wc_tipoacesso As String) As System.Data.DataTable Implements ServiceSoap.webautorun_validacao_cliente_versao_2017
        Return MyBase.Channel.webautorun_validacao_cliente_versao_2017(wn_codigocliente, wn_qtdclientes, wn_qtdpropostas, wc_nomecadastrado, wm_qtdcomputadores, wc_versaocliente, wc_tipoacesso)
    End Function

    Public Function webautorun_ativacao_retaguarda(ByVal wn_codigocliente As Integer, ByVal wc_nlicenca As String) As System.Data.DataTable Implements ServiceSoap.webautorun_ativacao_retaguarda
        Return MyBase.Channel.webautorun_ativacao_retaguarda(wn_codigocliente, wc_nlicenca)
    End Function

    Public Function webautorun_limite_maquinas(ByVal wn_codigocliente As Integer) As System.Data.DataTable Implements ServiceSoap.webautorun_limite_maquinas
        Return MyBase.Channel.webautorun_limite_maquinas(wn_codigocliente)
    End Function

    Public Function webautorun_ip_datacenter(ByVal wc_registro As String) As System.Data.DataTable Implements ServiceSoap.webautorun_ip_datacenter
        Return MyBase.Channel.webautorun_ip_datacenter(wc_registro)
    End Function

    Public Function busca_veiculo(ByVal wc_senhafipe As String, ByVal wc_veiculo As String) As System.Data.DataTable Implements ServiceSoap.busca_veiculo
        Return MyBase.Channel.busca_veiculo(wc_senhafipe, wc_veiculo)
    End Function

End Class

End Namespace
