' Stand-in for SRI's offline reception service; Abrir serves it here.
<ServiceContract(Namespace:="http://ec.gob.sri.ws.recepcion")>
Public Class Recepcion
    <OperationContract(Action:=""), XmlSerializerFormat>
    Public Function validarComprobante(request As validarComprobante) As validarComprobanteResponse
        Dim respuesta As New respuestaSolicitud With {.estado = "RECIBIDA"}
        Try
            ' Only well-formedness is checked: any parseable XML is RECIBIDA, while SRI also
            ' validates the schema.
            Call New Xml.XmlDocument().Load(New IO.MemoryStream(request.xml))
        Catch ex As Xml.XmlException
            respuesta.estado = "DEVUELTA"
            respuesta.comprobantes = {New comprobante With {.mensajes = {New mensaje With {.identificador = "35", .mensaje = "ARCHIVO NO CUMPLE ESTRUCTURA XML", .informacionAdicional = ex.Message}}}}
        End Try
        Return New validarComprobanteResponse With {.RespuestaRecepcionComprobante = respuesta}
    End Function

    Public Shared Function Abrir(url As String) As ServiceHost
        Abrir = New ServiceHost(GetType(Recepcion))
        Abrir.AddServiceEndpoint(GetType(Recepcion), New BasicHttpBinding(), url)
        Abrir.Open()
    End Function
End Class
