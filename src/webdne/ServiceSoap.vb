' Declares a WCF SOAP contract with two operations, a three-integer lookup returning a DataSet and
' a parameterless call returning a Date, both serialized with XmlSerializer.
Option Strict On
Option Explicit On


Namespace webdne
    
    ''' <summary>
    ''' ConfigurationName links this contract to the endpoint configured under "webdne.ServiceSoap".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="webdne.ServiceSoap")>  _
    Public Interface ServiceSoap
        
        ''' <summary>
        ''' The Action URI must match the service's SOAPAction, and ReplyAction "*" accepts any
        ''' reply action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/consulta_cep", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function consulta_cep(ByVal wn_sistema As Integer, ByVal wn_origem As Integer, ByVal wn_cep As Integer) As System.Data.DataSet
        
        ''' <summary>
        ''' Takes no arguments and returns the Date the service sends back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/hora_atual_servidor", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function hora_atual_servidor() As Date
    End Interface
    
End Namespace
