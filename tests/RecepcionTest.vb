Imports Xunit

Public Class RecepcionTest
    <Fact>
    Public Sub EnviaComprobanteYLeeRespuesta()
        Dim url = "http://localhost:8731/"
        Dim host = Recepcion.Abrir(url)
        ' The client uses the same BasicHttpBinding and url as the host that Abrir opened.
        Dim canal = New ChannelFactory(Of RecepcionComprobantesOffline)(New BasicHttpBinding(), url).CreateChannel()
        Dim enviar = Function(xml As String) canal.validarComprobante(New validarComprobante With {.xml = Text.Encoding.UTF8.GetBytes(xml)}).RespuestaRecepcionComprobante
        Assert.Equal("RECIBIDA", enviar("<factura/>").estado)
        ' The unclosed tag fails XmlDocument.Load, so the reply is DEVUELTA with code 35.
        Assert.Equal("35", enviar("<factura>").comprobantes(0).mensajes(0).identificador)
        host.Close()
    End Sub
End Class
