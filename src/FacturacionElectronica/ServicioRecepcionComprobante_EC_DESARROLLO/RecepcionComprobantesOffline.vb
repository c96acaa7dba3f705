' Defines the WCF contract a client channel uses to send a comprobante to the recepcion service
' and receive its validation response, either blocking or awaitable.
Namespace FacturacionElectronica.ServicioRecepcionComprobante_EC_DESARROLLO
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://ec.gob.sri.ws.recepcion", ConfigurationName:="ServicioRecepcionComprobante_EC_DESARROLLO.RecepcionComprobantesOffline")>  _
    Public Interface RecepcionComprobantesOffline
        
        ''' <summary>
        ''' SupportFaults lets SOAP faults reach callers as FaultException, and the known types let
        ''' the response's comprobante and mensaje arrays deserialize.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(comprobante())),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(mensaje()))>  _
        Function validarComprobante(ByVal request As validarComprobante) As <System.ServiceModel.MessageParameterAttribute(Name:="RespuestaRecepcionComprobante")> validarComprobanteResponse
        
        ''' <summary>
        ''' WCF pairs this with validarComprobante through the Async suffix, so both map to one
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function validarComprobanteAsync(ByVal request As validarComprobante) As System.Threading.Tasks.Task(Of validarComprobanteResponse)
    End Interface
    
End Namespace
