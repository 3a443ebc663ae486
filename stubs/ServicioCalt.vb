' Stand-in for the CALT web service, which can't be had here; not the real service. A SOAP 1.1
' endpoint (document/literal wrapped) on HttpListener that serves the four operations of calt.CALT
' and keeps the folios it receives in memory. Tokens are not checked: the sign-in behind them is not
' rebuilt.
Public Class Servicio

    Private Shared ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Shared ReadOnly Ns As XNamespace = "http://terminal-services.example/caltveracruz/"

    Private ReadOnly escucha As New HttpListener
    ' The folios sent with EnvioDeFolio, under their NumFolio, as Folios elements in the order that
    ' the Folios type declares.
    Private ReadOnly folios As New Dictionary(Of String, XElement)

    Public Sub New(ByVal prefijo As String)
        escucha.Prefixes.Add(prefijo)
        escucha.Start()
    End Sub

    ''' <summary>
    ''' Answers one request after another, for as long as the process runs.
    ''' </summary>
    Public Sub Atender()
        Do
            Responder(escucha.GetContext())
        Loop
    End Sub

    Private Sub Responder(ByVal contexto As HttpListenerContext)
        Dim cuerpo As XElement
        Try
            Dim sobre As XDocument = XDocument.Load(contexto.Request.InputStream)
            Dim operacion As XElement = sobre.Root.Element(Soap + "Body").Elements().First()
            Dim nombre As String = operacion.Name.LocalName
            cuerpo = New XElement(Ns + (nombre & "Response"),
                New XElement(Ns + (nombre & "Result"), Ejecutar(nombre, operacion.Elements().First())))
        Catch ex As Exception
            cuerpo = New XElement(Soap + "Fault", New XElement("faultcode", "soap:Client"), New XElement("faultstring", ex.Message))
            contexto.Response.StatusCode = 500
        End Try
        Dim sobreRespuesta As New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap), New XElement(Soap + "Body", cuerpo))
        Dim bytes() As Byte = Text.Encoding.UTF8.GetBytes(sobreRespuesta.ToString())
        contexto.Response.ContentType = "text/xml; charset=utf-8"
        contexto.Response.OutputStream.Write(bytes, 0, bytes.Length)
        contexto.Response.Close()
    End Sub

    ''' <summary>
    ''' Runs an operation on its request element and returns what its Result holds.
    ''' </summary>
    Private Function Ejecutar(ByVal nombre As String, ByVal peticion As XElement) As Object
        Select Case nombre
            Case "EnvioDeFolio"
                Return Guardar(peticion.Element(Ns + "Folio"))
            Case "NotificacionEstadoTransporte"
                Dim folio As XElement = Buscar(peticion)
                Dim operaciones As XElement = folio.Element(Ns + "Operaciones")
                Dim id As String = CStr(peticion.Element(Ns + "IdOperacion"))
                Dim operacion As XElement = operaciones.Elements().FirstOrDefault(Function(o) CStr(o.Element(Ns + "IdOperacion")) = id)
                If operacion Is Nothing Then
                    operacion = New XElement(Ns + "Operacion", New XElement(Ns + "IdOperacion", id),
                        folio.Element(Ns + "EstadoCALT"), New XElement(Ns + "EstadoRecinto", ""),
                        New XElement(Ns + "PlacaCamion", CStr(peticion.Element(Ns + "Placa"))))
                    operaciones.Add(operacion)
                End If
                Return Estado(operacion, peticion)
            Case "NotificacionEstadoFolio"
                Return Estado(Buscar(peticion), peticion)
            Case "ConsultaTransPortesEnCALT"
                Dim recinto As String = CStr(peticion.Element(Ns + "Recinto"))
                Return New XElement(Ns + "Folios", From f In folios.Values Where CStr(f.Element(Ns + "Recinto")) = recinto Select New XElement(f))
        End Select
        Throw New ArgumentException("Operación desconocida: " & nombre)
    End Function

    Private Function Guardar(ByVal folio As XElement) As Object
        Dim numero As String = CStr(folio.Element(Ns + "NumFolio"))
        Dim anterior As XElement = Nothing
        folios.TryGetValue(numero, anterior)
        Dim rfcs As XElement() = (From r In folio.Elements(Ns + "FoliosRFC").Elements(Ns + "FoliosRFC")
                                  Select New XElement(Ns + "FoliosRFC", r.Element(Ns + "Num_Folio"), r.Element(Ns + "RFC_Empresa"))).ToArray()
        folios(numero) = New XElement(Ns + "Folios", folio.Element(Ns + "NumFolio"),
            If(anterior?.Element(Ns + "EstadoCALT"), New XElement(Ns + "EstadoCALT", "REGISTRADO")),
            If(anterior?.Element(Ns + "EstadoRecinto"), New XElement(Ns + "EstadoRecinto", "")),
            (From campo In {"Recinto", "Circuitos", "TipoTrafico", "FechaHoraProgramada", "PatenteAduanal"} Select folio.Element(Ns + campo)),
            If(anterior?.Element(Ns + "Operaciones"), New XElement(Ns + "Operaciones")),
            New XElement(Ns + "FoliosRFC", rfcs))
        Return {New XElement(Ns + "Codigo", 0),
            New XElement(Ns + "Mensaje", String.Format("Folio {0} recibido con {1} RFC.", numero, rfcs.Length)),
            New XElement(Ns + "Fecha", Date.Now)}
    End Function

    Private Function Buscar(ByVal peticion As XElement) As XElement
        Dim numero As String = CStr(peticion.Element(Ns + "NumFolio"))
        Dim folio As XElement = Nothing
        If Not folios.TryGetValue(If(numero, ""), folio) Then
            Throw New ArgumentException("El folio " & numero & " no fue enviado a CALT.")
        End If
        Return folio
    End Function

    ''' <summary>
    ''' Sets the EstadoRecinto of a folio or an operation to the request's, and answers it with its
    ''' EstadoCALT.
    ''' </summary>
    Private Function Estado(ByVal destino As XElement, ByVal peticion As XElement) As Object
        destino.Element(Ns + "EstadoRecinto").Value = CStr(peticion.Element(Ns + "EstadoRecinto"))
        Return {destino.Element(Ns + "EstadoRecinto"), destino.Element(Ns + "EstadoCALT")}
    End Function
End Class

Module Programa

    ''' <summary>
    ''' Serves at the address given on the command line, for instance http://localhost:8080/wscalt/
    ''' </summary>
    Sub Main(ByVal args() As String)
        Dim servicio As New Servicio(args(0))
        Console.WriteLine("Stand-in for the CALT web service at " & args(0))
        servicio.Atender()
    End Sub
End Module
