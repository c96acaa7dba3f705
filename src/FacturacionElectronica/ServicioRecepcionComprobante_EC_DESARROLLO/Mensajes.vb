Namespace FacturacionElectronica.ServicioRecepcionComprobante_EC_DESARROLLO
''' <summary>
''' Raw voucher XML travels as bytes, which XmlSerializer writes base64-encoded.
''' </summary>
<MessageContract>
Public Class validarComprobante
    <MessageBodyMember, XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public xml As Byte()
End Class

<MessageContract>
Public Class validarComprobanteResponse
    <MessageBodyMember, XmlElement(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public RespuestaRecepcionComprobante As respuestaSolicitud
End Class

''' <summary>
''' Empty namespace keeps nested response elements unqualified.
''' </summary>
<XmlType(Namespace:="")>
Public Class respuestaSolicitud
    Public estado As String
    ''' <summary>
    ''' Nothing when the stub accepts; on a parse error it holds one comprobante with one mensaje.
    ''' </summary>
    Public comprobantes As comprobante()
End Class

<XmlType(Namespace:="")>
Public Class comprobante
    Public claveAcceso As String
    Public mensajes As mensaje()
End Class

<XmlType(Namespace:="")>
Public Class mensaje
    ''' <summary>
    ''' Error code, such as "35" for malformed XML in the stub.
    ''' </summary>
    Public identificador As String
    Public mensaje As String
    Public informacionAdicional As String
    Public tipo As String
End Class
End Namespace
