' Declares the SOAP service contract that a WCF client channel uses to call a remote web service.
' Each operation is matched on the wire by its Action URI, and its messages and faults are
' serialized with XmlSerializer. Every operation except testar_conexao returns a
' System.Data.DataTable, so callers read results by column name from the table rather than from
' typed members.
Option Strict On
Option Explicit On


Namespace webAdmSyteLio
    
    ''' <summary>
    ''' ConfigurationName is the key that a client endpoint's contract setting must name, so
    ''' renaming it without updating configuration breaks endpoint lookup.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="webAdmSyteLio.ServiceSoap")>  _
    Public Interface ServiceSoap
        
        ''' <summary>
        ''' The Action URI must match the server's operation exactly or the call is rejected.
        ''' ReplyAction "*" lets the client accept a reply with any action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/testar_conexao", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function testar_conexao() As Boolean
        
        ''' <summary>
        ''' Parameter names become element names in the request body, so renaming a parameter
        ''' changes the message the server receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/webautorun_verifica_licenca_disponivel", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webautorun_verifica_licenca_disponivel(ByVal wc_licenca As String) As System.Data.DataTable
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/webautorun_validacao_cliente", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webautorun_validacao_cliente(ByVal wn_codigocliente As Integer, ByVal wn_qtdclientes As Integer, ByVal wn_qtdpropostas As Integer, ByVal wc_nomecadastrado As String, ByVal wm_qtdcomputadores As Integer) As System.Data.DataTable
        
        ''' <summary>
        ''' Takes the same arguments as webautorun_validacao_cliente plus wc_versaocliente. It has
        ''' its own Action, so the server handles it as a separate operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/webautorun_validacao_cliente_versao", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webautorun_validacao_cliente_versao(ByVal wn_codigocliente As Integer, ByVal wn_qtdclientes As Integer, ByVal wn_qtdpropostas As Integer, ByVal wc_nomecadastrado As String, ByVal wm_qtdcomputadores As Integer, ByVal wc_versaocliente As String) As System.Data.DataTable
        
        ''' <summary>
        ''' Adds wc_tipoacesso to the previous operation's arguments under another distinct Action,
        ''' so the older operations keep working unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/webautorun_validacao_cliente_versao_2017", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webautorun_validacao_cliente_versao_2017(ByVal wn_codigocliente As Integer, ByVal wn_qtdclientes As Integer, ByVal wn_qtdpropostas As Integer, ByVal wc_nomecadastrado As String, ByVal wm_qtdcomputadores As Integer, ByVal wc_versaocliente As String, ByVal wc_tipoacesso As String) As System.Data.DataTable
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/webautorun_ativacao_retaguarda", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webautorun_ativacao_retaguarda(ByVal wn_codigocliente As Integer, ByVal wc_nlicenca As String) As System.Data.DataTable
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/webautorun_limite_maquinas", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webautorun_limite_maquinas(ByVal wn_codigocliente As Integer) As System.Data.DataTable
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/webautorun_ip_datacenter", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function webautorun_ip_datacenter(ByVal wc_registro As String) As System.Data.DataTable
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/busca_veiculo", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function busca_veiculo(ByVal wc_senhafipe As String, ByVal wc_veiculo As String) As System.Data.DataTable
    End Interface
End Namespace
