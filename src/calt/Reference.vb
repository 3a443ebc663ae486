' Calls a SOAP web service with four document-literal operations through the CALT class, which
' derives from SoapHttpClientProtocol, and defines the XML-serializable request and response types
' plus the event plumbing for asynchronous calls. A caller creates CALT, whose constructor reads
' the endpoint from application settings, and then either calls an operation directly or calls its
' Async variant and handles the matching Completed event. A direct call serializes the request
' object tree into a SOAP body, posts it, and casts the first deserialized result to the response
' type. An async call completes in a private callback that wraps the outcome in a typed event args
' object, whose Result property rethrows errors before returning the response. Each CALT instance
' keeps its URL, a flag saying whether the caller chose the credential mode, and four completion
' callbacks that are created on first use.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace calt
    
    ''' <summary>
    ''' Proxy for the service binding named CALTSoap. Each of the four operations has the same three
    ''' parts: a blocking method, a pair of Async overloads, and a private completion callback that
    ''' raises a typed event. The binding attribute ties every SOAP action and message to the
    ''' service's XML namespace, so that namespace must match the service's contract exactly or the
    ''' server will not recognize the requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="CALTSoap", [Namespace]:="http://terminal-services.example/caltveracruz/")>  _
    Public Class CALT
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the delegate passed to InvokeAsync for this operation. It stays Nothing until the
        ''' first async call creates it, and later calls reuse it. The three fields below follow the
        ''' same rule for the other operations.
        ''' </summary>
        Private EnvioDeFolioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NotificacionEstadoTransporteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private NotificacionEstadoFolioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ConsultaTransPortesEnCALTOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Tells the Url setter whether the current UseDefaultCredentials value was chosen by a
        ''' caller (True) or was granted automatically for a localhost endpoint (False). Only
        ''' automatic grants are withdrawn when the URL moves to another host.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Builds a proxy that points at the endpoint stored in application settings. It decides
        ''' the credential mode from that endpoint: default Windows credentials are used only for a
        ''' local endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url runs the shadowing setter below rather than the base
            ' property. For that reason the credential check in the setter also runs during
            ' construction.
            Me.Url = Global.democalt.My.MySettings.Default.democalt_calt_CALT
            ' A local endpoint means host localhost on port 1024 or above, as decided by
            ' IsLocalFileSystemWebService. For example, a localhost URL on port 8080 takes this
            ' branch, while the same host on the default HTTP port 80 does not.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' This line must come after the assignment above. Setting UseDefaultCredentials
                ' through the shadowing property sets the flag to True, and only this reset
                ' records the grant as automatic so that the Url setter can withdraw it later.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the flag is treated as caller-chosen. Later URL changes
                ' then leave UseDefaultCredentials alone, whatever value it has.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that a change of endpoint can also withdraw automatically
        ''' granted default credentials. Code that holds the proxy through a SoapHttpClientProtocol
        ''' reference calls the base property instead and skips this logic.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Withdraws credentials only when all three conditions hold. The current URL must
                ' be local, the credential mode must not have been set by a caller, and the new
                ' URL must not be local. Example: with an automatic grant, moving from localhost
                ' port 8080 to a remote host turns credentials off. Moving from localhost port
                ' 8080 to localhost port 9000 leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes to MyBase directly so that the flag stays False. Going through
                    ' the shadowing property would mark the change as caller-chosen.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The URL is assigned only after the check, because the condition has to inspect
                ' the old value in MyBase.Url before it is overwritten.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that any explicit assignment, True or False, marks the
        ''' credential mode as caller-chosen. After that, the Url setter no longer changes it.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each event is raised from its private completion callback. Visual Basic keeps its
        ''' handler list in a hidden field named after the event with the suffix Event, and the
        ''' callbacks test that field.
        ''' </summary>
        Public Event EnvioDeFolioCompleted As EnvioDeFolioCompletedEventHandler
        
        Public Event NotificacionEstadoTransporteCompleted As NotificacionEstadoTransporteCompletedEventHandler
        
        Public Event NotificacionEstadoFolioCompleted As NotificacionEstadoFolioCompletedEventHandler
        
        Public Event ConsultaTransPortesEnCALTCompleted As ConsultaTransPortesEnCALTCompletedEventHandler
        
        ''' <summary>
        ''' Maps the method to a SOAP action URI and sends the parameter as a literal document
        ''' wrapped in an element named after the operation. Inside the wrapper, the element name
        ''' comes from the parameter name Folio. Renaming the parameter changes the XML the server
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://terminal-services.example/caltveracruz/EnvioDeFolio", RequestNamespace:="http://terminal-services.example/caltveracruz/", ResponseNamespace:="http://terminal-services.example/caltveracruz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EnvioDeFolio(ByVal Folio As RequestEnviodeFolioRecintoTerminal) As ResponseMensajesConfirmacion
            ' Invoke looks up the method named by the string, serializes the argument array in
            ' order, sends the request synchronously, and returns the deserialized response parts.
            ' A SOAP fault or an HTTP failure surfaces as an exception thrown from this call.
            Dim results() As Object = Me.Invoke("EnvioDeFolio", New Object() {Folio})
            ' The wrapped response holds a single return value, so element 0 is the whole response
            ' object. It is Nothing if the service sent an empty return element.
            Return CType(results(0),ResponseMensajesConfirmacion)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as the user state. Cancelling a call started
        ''' this way means calling CancelAsync with Nothing.
        ''' </summary>
        Public Overloads Sub EnvioDeFolioAsync(ByVal Folio As RequestEnviodeFolioRecintoTerminal)
            Me.EnvioDeFolioAsync(Folio, Nothing)
        End Sub
        
        Public Overloads Sub EnvioDeFolioAsync(ByVal Folio As RequestEnviodeFolioRecintoTerminal, ByVal userState As Object)
            ' The delegate is created only once per proxy instance. Later async calls pass the
            ' same delegate, so no new one is allocated per request.
            If (Me.EnvioDeFolioOperationCompleted Is Nothing) Then
                Me.EnvioDeFolioOperationCompleted = AddressOf Me.OnEnvioDeFolioOperationCompleted
            End If
            ' Starts the call and returns at once. The completion delegate runs later through the
            ' synchronization context that was current when the call began; in a Windows Forms or
            ' WPF app started on the UI thread, that is the UI thread. userState travels unchanged
            ' to the event args and also identifies the call for CancelAsync.
            Me.InvokeAsync("EnvioDeFolio", New Object() {Folio}, Me.EnvioDeFolioOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the InvokeCompletedEventArgs built by the base class. It copies the results,
        ''' error, cancellation flag and user state into the operation-specific event args type.
        ''' </summary>
        Private Sub OnEnvioDeFolioOperationCompleted(ByVal arg As Object)
            ' If nothing has subscribed to EnvioDeFolioCompleted, the hidden handler field is
            ' Nothing and the result is dropped silently. This includes any error, so subscribe
            ' before starting the call.
            If (Not (Me.EnvioDeFolioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args are built even when the call failed or was cancelled. In that
                ' case, reading Result throws instead of returning a response.
                RaiseEvent EnvioDeFolioCompleted(Me, New EnvioDeFolioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped-literal mapping as EnvioDeFolio, but for this operation's action. Here the
        ''' request element is named Notificacion after the parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://terminal-services.example/caltveracruz/NotificacionEstadoTransporte", RequestNamespace:="http://terminal-services.example/caltveracruz/", ResponseNamespace:="http://terminal-services.example/caltveracruz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NotificacionEstadoTransporte(ByVal Notificacion As RequestNotificaEstadodeTransporteRecintoCalt) As ResponseNotificaEstadoTransporte
            ' The request type carries only identifying fields and a state value, while the
            ' response returns the two state strings.
            Dim results() As Object = Me.Invoke("NotificacionEstadoTransporte", New Object() {Notificacion})
            Return CType(results(0),ResponseNotificaEstadoTransporte)
        End Function
        
        Public Overloads Sub NotificacionEstadoTransporteAsync(ByVal Notificacion As RequestNotificaEstadodeTransporteRecintoCalt)
            Me.NotificacionEstadoTransporteAsync(Notificacion, Nothing)
        End Sub
        
        Public Overloads Sub NotificacionEstadoTransporteAsync(ByVal Notificacion As RequestNotificaEstadodeTransporteRecintoCalt, ByVal userState As Object)
            If (Me.NotificacionEstadoTransporteOperationCompleted Is Nothing) Then
                Me.NotificacionEstadoTransporteOperationCompleted = AddressOf Me.OnNotificacionEstadoTransporteOperationCompleted
            End If
            Me.InvokeAsync("NotificacionEstadoTransporte", New Object() {Notificacion}, Me.NotificacionEstadoTransporteOperationCompleted, userState)
        End Sub
        
        Private Sub OnNotificacionEstadoTransporteOperationCompleted(ByVal arg As Object)
            If (Not (Me.NotificacionEstadoTransporteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NotificacionEstadoTransporteCompleted(Me, New NotificacionEstadoTransporteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation also uses a parameter named Notificacion, but its request type is
        ''' RequestNotificaEstadodeFolioRecintoCalt. The two notification operations are told apart
        ''' by action and type, not by parameter name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://terminal-services.example/caltveracruz/NotificacionEstadoFolio", RequestNamespace:="http://terminal-services.example/caltveracruz/", ResponseNamespace:="http://terminal-services.example/caltveracruz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NotificacionEstadoFolio(ByVal Notificacion As RequestNotificaEstadodeFolioRecintoCalt) As ResponseNotificaEstadoFolio
            ' The response has the same two properties as the transport notification response, but
            ' it is a separate class. Casting one to the other fails at run time.
            Dim results() As Object = Me.Invoke("NotificacionEstadoFolio", New Object() {Notificacion})
            Return CType(results(0),ResponseNotificaEstadoFolio)
        End Function
        
        Public Overloads Sub NotificacionEstadoFolioAsync(ByVal Notificacion As RequestNotificaEstadodeFolioRecintoCalt)
            Me.NotificacionEstadoFolioAsync(Notificacion, Nothing)
        End Sub
        
        Public Overloads Sub NotificacionEstadoFolioAsync(ByVal Notificacion As RequestNotificaEstadodeFolioRecintoCalt, ByVal userState As Object)
            If (Me.NotificacionEstadoFolioOperationCompleted Is Nothing) Then
                Me.NotificacionEstadoFolioOperationCompleted = AddressOf Me.OnNotificacionEstadoFolioOperationCompleted
            End If
            Me.InvokeAsync("NotificacionEstadoFolio", New Object() {Notificacion}, Me.NotificacionEstadoFolioOperationCompleted, userState)
        End Sub
        
        Private Sub OnNotificacionEstadoFolioOperationCompleted(ByVal arg As Object)
            If (Not (Me.NotificacionEstadoFolioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent NotificacionEstadoFolioCompleted(Me, New NotificacionEstadoFolioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Query operation whose request element is named Recinto. It returns an array of Folios in
        ''' a response wrapper rather than a status message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://terminal-services.example/caltveracruz/ConsultaTransPortesEnCALT", RequestNamespace:="http://terminal-services.example/caltveracruz/", ResponseNamespace:="http://terminal-services.example/caltveracruz/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConsultaTransPortesEnCALT(ByVal Recinto As RequestSolicitudTransportesenRecintoCALT) As ResponseConsultaTransportesenCaltRecinto
            Dim results() As Object = Me.Invoke("ConsultaTransPortesEnCALT", New Object() {Recinto})
            ' The response's Folios array is Nothing when the service returns no matching element,
            ' so check it before looping over it.
            Return CType(results(0),ResponseConsultaTransportesenCaltRecinto)
        End Function
        
        Public Overloads Sub ConsultaTransPortesEnCALTAsync(ByVal Recinto As RequestSolicitudTransportesenRecintoCALT)
            Me.ConsultaTransPortesEnCALTAsync(Recinto, Nothing)
        End Sub
        
        Public Overloads Sub ConsultaTransPortesEnCALTAsync(ByVal Recinto As RequestSolicitudTransportesenRecintoCALT, ByVal userState As Object)
            If (Me.ConsultaTransPortesEnCALTOperationCompleted Is Nothing) Then
                Me.ConsultaTransPortesEnCALTOperationCompleted = AddressOf Me.OnConsultaTransPortesEnCALTOperationCompleted
            End If
            Me.InvokeAsync("ConsultaTransPortesEnCALT", New Object() {Recinto}, Me.ConsultaTransPortesEnCALTOperationCompleted, userState)
        End Sub
        
        Private Sub OnConsultaTransPortesEnCALTOperationCompleted(ByVal arg As Object)
            If (Not (Me.ConsultaTransPortesEnCALTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ConsultaTransPortesEnCALTCompleted(Me, New ConsultaTransPortesEnCALTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending async call whose userState matches the argument. Giving each
        ''' concurrent call its own userState object lets the calls be cancelled one at a time. A
        ''' cancelled call still raises its Completed event, with Cancelled set.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an endpoint counts as local for the credential rules. It checks only the
        ''' host name and the port; the path and scheme play no part.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A null URL, or one that is the String.Empty instance, counts as not local and never
            ' reaches the Uri parser.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' System.Uri throws UriFormatException for text it cannot parse as an absolute URI.
            ' That exception reaches the caller of the constructor or of the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' When a URL omits the port, Uri reports the scheme's default, so a bare localhost
            ' HTTP URL gives port 80 and is not local. The host comparison ignores case but does
            ' not match an IP address such as the loopback address, so a loopback URL written with
            ' an IP address is not treated as local.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Request body for EnvioDeFolio. It holds one Folios object, which is serialized as a Folio
    ''' element inside the request. If the property is left Nothing, the element is omitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://terminal-services.example/caltveracruz/")>  _
    Public Class RequestEnviodeFolioRecintoTerminal
        
        Private folioField As Folios
        
        Public Property Folio() As Folios
            Get
                Return Me.folioField
            End Get
            Set
                Me.folioField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Record for one folio that the EnvioDeFolio operation sends and the ConsultaTransPortesEnCALT
    ''' operation returns in an array. XmlSerializer writes each public property as a child element
    ''' in declaration order and reads it back by element name. Renaming or reordering the
    ''' properties therefore changes what is exchanged with the service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://terminal-services.example/caltveracruz/")>  _
    Public Class Folios
        
        Private numFolioField As String
        
        Private estadoCALTField As String
        
        Private estadoRecintoField As String
        
        Private recintoField As String
        
        Private regimenField As String
        
        ''' <summary>
        ''' Value-type fields such as this Integer are always written. An unset value goes out as 0
        ''' and cannot be told apart from a real 0.
        ''' </summary>
        Private circuitosField As Integer
        
        Private tipoTraficoField As String
        
        ''' <summary>
        ''' Typed as Date, so it is serialized in XML dateTime format. An unset value is sent as
        ''' Date.MinValue rather than omitted.
        ''' </summary>
        Private fechaCreacionField As Date
        
        Private buqueField As String
        
        Private conocimientoField As String
        
        Private pedimentoField As String
        
        ''' <summary>
        ''' Unlike FechaCreacion, this and FechaHoraProgramada are plain strings. Their text is sent
        ''' and received exactly as given, with no parsing or format check on this side.
        ''' </summary>
        Private fechaArt23Field As String
        
        Private fechaHoraProgramadaField As String
        
        Private destinoOrigenField As String
        
        Private observacionesField As String
        
        Private servicioExtraordinarioField As String
        
        Private numTarjaField As String
        
        Private patenteAduanalField As String
        
        ''' <summary>
        ''' The four array fields below become wrapper elements that contain one child element per
        ''' item, named after the item type. A Nothing array is omitted from the XML, and a missing
        ''' element on input leaves the field Nothing.
        ''' </summary>
        Private operacionesField() As Operacion
        
        Private foliosRFCField() As FoliosRFC
        
        Private contenedoresField() As ContenedorDetalle
        
        Private cargaField() As CargaDetalle
        
        Public Property NumFolio() As String
            Get
                Return Me.numFolioField
            End Get
            Set
                Me.numFolioField = value
            End Set
        End Property
        
        Public Property EstadoCALT() As String
            Get
                Return Me.estadoCALTField
            End Get
            Set
                Me.estadoCALTField = value
            End Set
        End Property
        
        Public Property EstadoRecinto() As String
            Get
                Return Me.estadoRecintoField
            End Get
            Set
                Me.estadoRecintoField = value
            End Set
        End Property
        
        Public Property Recinto() As String
            Get
                Return Me.recintoField
            End Get
            Set
                Me.recintoField = value
            End Set
        End Property
        
        Public Property Regimen() As String
            Get
                Return Me.regimenField
            End Get
            Set
                Me.regimenField = value
            End Set
        End Property
        
        Public Property Circuitos() As Integer
            Get
                Return Me.circuitosField
            End Get
            Set
                Me.circuitosField = value
            End Set
        End Property
        
        Public Property TipoTrafico() As String
            Get
                Return Me.tipoTraficoField
            End Get
            Set
                Me.tipoTraficoField = value
            End Set
        End Property
        
        Public Property FechaCreacion() As Date
            Get
                Return Me.fechaCreacionField
            End Get
            Set
                Me.fechaCreacionField = value
            End Set
        End Property
        
        Public Property Buque() As String
            Get
                Return Me.buqueField
            End Get
            Set
                Me.buqueField = value
            End Set
        End Property
        
        Public Property Conocimiento() As String
            Get
                Return Me.conocimientoField
            End Get
            Set
                Me.conocimientoField = value
            End Set
        End Property
        
        Public Property Pedimento() As String
            Get
                Return Me.pedimentoField
            End Get
            Set
                Me.pedimentoField = value
            End Set
        End Property
        
        Public Property FechaArt23() As String
            Get
                Return Me.fechaArt23Field
            End Get
            Set
                Me.fechaArt23Field = value
            End Set
        End Property
        
        Public Property FechaHoraProgramada() As String
            Get
                Return Me.fechaHoraProgramadaField
            End Get
            Set
                Me.fechaHoraProgramadaField = value
            End Set
        End Property
        
        Public Property DestinoOrigen() As String
            Get
                Return Me.destinoOrigenField
            End Get
            Set
                Me.destinoOrigenField = value
            End Set
        End Property
        
        Public Property Observaciones() As String
            Get
                Return Me.observacionesField
            End Get
            Set
                Me.observacionesField = value
            End Set
        End Property
        
        Public Property ServicioExtraordinario() As String
            Get
                Return Me.servicioExtraordinarioField
            End Get
            Set
                Me.servicioExtraordinarioField = value
            End Set
        End Property
        
        Public Property NumTarja() As String
            Get
                Return Me.numTarjaField
            End Get
            Set
                Me.numTarjaField = value
            End Set
        End Property
        
        Public Property PatenteAduanal() As String
            Get
                Return Me.patenteAduanalField
            End Get
            Set
                Me.patenteAduanalField = value
            End Set
        End Property
        
        Public Property Operaciones() As Operacion()
            Get
                Return Me.operacionesField
            End Get
            Set
                Me.operacionesField = value
            End Set
        End Property
        
        Public Property FoliosRFC() As FoliosRFC()
            Get
                Return Me.foliosRFCField
            End Get
            Set
                Me.foliosRFCField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The lowercase names of this property and of carga become the XML element names as they
        ''' are. Renaming them to match the Pascal case of the other properties would change the
        ''' wire format.
        ''' </summary>
        Public Property contenedores() As ContenedorDetalle()
            Get
                Return Me.contenedoresField
            End Get
            Set
                Me.contenedoresField = value
            End Set
        End Property
        
        Public Property carga() As CargaDetalle()
            Get
                Return Me.cargaField
            End Get
            Set
                Me.cargaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One access or operation entry inside a folio's Operaciones array. It combines vehicle
    ''' fields, operator fields and two state strings, and it is serialized with the same
    ''' property-to-element rules as Folios.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://terminal-services.example/caltveracruz/")>  _
    Public Class Operacion
        
        ''' <summary>
        ''' Typed as Date, so an unset access time is sent as Date.MinValue instead of being left
        ''' out.
        ''' </summary>
        Private fechaHoraAccesoField As Date
        
        Private puertaAccesoField As String
        
        Private idOperacionField As String
        
        Private estadoCALTField As String
        
        Private estadoRecintoField As String
        
        Private numEconomicoField As String
        
        Private placaCamionField As String
        
        Private tagRFIDField As String
        
        Private numPolizaField As String
        
        ''' <summary>
        ''' FecVenPol is a Date while FecVenLicOperador further down is a String. The first goes
        ''' through dateTime formatting, and the second passes its text through unchanged.
        ''' </summary>
        Private fecVenPolField As Date
        
        Private propietarioField As String
        
        Private badgeIdOperadorField As String
        
        Private nombreOperadorField As String
        
        Private tagRFIDOperadorField As String
        
        Private apaternoOperadorField As String
        
        Private amaternoOperadorField As String
        
        Private numLicOperadorField As String
        
        Private tipoLicOperadorField As String
        
        Private fecVenLicOperadorField As String
        
        Public Property FechaHoraAcceso() As Date
            Get
                Return Me.fechaHoraAccesoField
            End Get
            Set
                Me.fechaHoraAccesoField = value
            End Set
        End Property
        
        Public Property PuertaAcceso() As String
            Get
                Return Me.puertaAccesoField
            End Get
            Set
                Me.puertaAccesoField = value
            End Set
        End Property
        
        Public Property IdOperacion() As String
            Get
                Return Me.idOperacionField
            End Get
            Set
                Me.idOperacionField = value
            End Set
        End Property
        
        Public Property EstadoCALT() As String
            Get
                Return Me.estadoCALTField
            End Get
            Set
                Me.estadoCALTField = value
            End Set
        End Property
        
        Public Property EstadoRecinto() As String
            Get
                Return Me.estadoRecintoField
            End Get
            Set
                Me.estadoRecintoField = value
            End Set
        End Property
        
        Public Property NumEconomico() As String
            Get
                Return Me.numEconomicoField
            End Get
            Set
                Me.numEconomicoField = value
            End Set
        End Property
        
        Public Property PlacaCamion() As String
            Get
                Return Me.placaCamionField
            End Get
            Set
                Me.placaCamionField = value
            End Set
        End Property
        
        Public Property TagRFID() As String
            Get
                Return Me.tagRFIDField
            End Get
            Set
                Me.tagRFIDField = value
            End Set
        End Property
        
        Public Property NumPoliza() As String
            Get
                Return Me.numPolizaField
            End Get
            Set
                Me.numPolizaField = value
            End Set
        End Property
        
        Public Property FecVenPol() As Date
            Get
                Return Me.fecVenPolField
            End Get
            Set
                Me.fecVenPolField = value
            End Set
        End Property
        
        Public Property Propietario() As String
            Get
                Return Me.propietarioField
            End Get
            Set
                Me.propietarioField = value
            End Set
        End Property
        
        Public Property BadgeIdOperador() As String
            Get
                Return Me.badgeIdOperadorField
            End Get
            Set
                Me.badgeIdOperadorField = value
            End Set
        End Property
        
        Public Property NombreOperador() As String
            Get
                Return Me.nombreOperadorField
            End Get
            Set
                Me.nombreOperadorField = value
            End Set
        End Property
        
        Public Property TagRFIDOperador() As String
            Get
                Return Me.tagRFIDOperadorField
            End Get
            Set
                Me.tagRFIDOperadorField = value
            End Set
        End Property
        
        Public Property ApaternoOperador() As String
            Get
                Return Me.apaternoOperadorField
            End Get
            Set
                Me.apaternoOperadorField = value
            End Set
        End Property
        
        Public Property AmaternoOperador() As String
            Get
                Return Me.amaternoOperadorField
            End Get
            Set
                Me.amaternoOperadorField = value
            End Set
        End Property
        
        Public Property NumLicOperador() As String
            Get
                Return Me.numLicOperadorField
            End Get
            Set
                Me.numLicOperadorField = value
            End Set
        End Property
        
        Public Property TipoLicOperador() As String
            Get
                Return Me.tipoLicOperadorField
            End Get
            Set
                Me.tipoLicOperadorField = value
            End Set
        End Property
        
        Public Property FecVenLicOperador() As String
            Get
                Return Me.fecVenLicOperadorField
            End Get
            Set
                Me.fecVenLicOperadorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response of ConsultaTransPortesEnCALT. Its only content is an array of Folios, each of which
    ''' may carry nested operations, seals, cargo and container detail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://terminal-services.example/caltveracruz/")>  _
    Public Class ResponseConsultaTransportesenCaltRecinto
        
        Private foliosField() As Folios
        
        ''' <summary>
        ''' The array arrives as a Folios wrapper element with one Folios child per entry. It is
        ''' Nothing if the service omits the wrapper.
        ''' </summary>
        Public Property Folios() As Folios()
            Get
                Return Me.foliosField
            End Get
            Set
                Me.foliosField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request for ConsultaTransPortesEnCALT. It carries the Recinto value and a Token string, both
    ''' sent as plain elements in the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://terminal-services.example/caltveracruz/")>  _
    Public Class RequestSolicitudTransportesenRecintoCALT
        
        Private recintoField As String
        
        ''' <summary>
        ''' The token travels in the message body, not in SOAP or HTTP headers. Whatever the caller
        ''' puts here is sent exactly as given.
        ''' </summary>
        Private tokenField As String
        
        Public Property Recinto() As String
            Get
                Return Me.recintoField
            End Get
            Set
                Me.recintoField = value
            End Set
        End Property
        
        Public Property Token() As String
            Get
                Return Me.tokenField
            End Get
            Set
                Me.tokenField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response of NotificacionEstadoFolio, holding the two state strings returned by the service.
    ''' It has the same shape as ResponseNotificaEstadoTransporte, but the two classes are separate
    ''' types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://terminal-services.example/caltveracruz/")>  _
    Public Class ResponseNotificaEstadoFolio
        
        Private estadoRecintoField As String
        
        Private estadoCALTField As String
        
        Public Property EstadoRecinto() As String
            Get
                Return Me.estadoRecintoField
            End Get
            Set
                Me.estadoRecintoField = value
            End Set
        End Property
        
        Public Property EstadoCALT() As String
            Get
                Return Me.estadoCALTField
            End Get
            Set
                Me.estadoCALTField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request for NotificacionEstadoFolio. Unlike the transport notification request, it carries a
    ''' Token and a Recinto besides the folio number and state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://terminal-services.example/caltveracruz/")>  _
    Public Class RequestNotificaEstadodeFolioRecintoCalt
        
        Private numFolioField As String
        
        Private estadoRecintoField As String
        
        Private tokenField As String
        
        Private recintoField As String
        
        Public Property NumFolio() As String
            Get
                Return Me.numFolioField
            End Get
            Set
                Me.numFolioField = value
            End Set
        End Property
        
        Public Property EstadoRecinto() As String
            Get
                Return Me.estadoRecintoField
            End Get
            Set
                Me.estadoRecintoField = value
            End Set
        End Property
        
        Public Property Token() As String
            Get
                Return Me.tokenField
            End Get
            Set
                Me.tokenField = value
            End Set
        End Property
        
        Public Property Recinto() As String
            Get
                Return Me.recintoField
            End Get
            Set
                Me.recintoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Response of NotificacionEstadoTransporte. It mirrors ResponseNotificaEstadoFolio property
    ''' for property but must stay a separate type, because the proxy casts to this exact class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://terminal-services.example/caltveracruz/")>  _
    Public Class ResponseNotificaEstadoTransporte
        
        Private estadoRecintoField As String
        
        Private estadoCALTField As String
        
        Public Property EstadoRecinto() As String
            Get
                Return Me.estadoRecintoField
            End Get
            Set
                Me.estadoRecintoField = value
            End Set
        End Property
        
        Public Property EstadoCALT() As String
            Get
                Return Me.estadoCALTField
            End Get
            Set
                Me.estadoCALTField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Item type of Folios.FoliosRFC, pairing a folio number with an RFC_Empresa string. Element
    ''' names keep the underscore as written, such as Num_Folio.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://terminal-services.example/caltveracruz/")>  _
    Public Class FoliosRFC

        Private num_FolioField As String

        Private rFC_EmpresaField As String

        Public Property Num_Folio() As String
            Get
                Return Me.num_FolioField
            End Get
            Set
                Me.num_FolioField = value
            End Set
        End Property

        Public Property RFC_Empresa() As String
            Get
                Return Me.rFC_EmpresaField
            End Get
            Set
                Me.rFC_EmpresaField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Handler signature for ConsultaTransPortesEnCALTCompleted. The sender is the CALT instance
    ''' that started the call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub ConsultaTransPortesEnCALTCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaTransPortesEnCALTCompletedEventArgs)

    ''' <summary>
    ''' Completion data for an async ConsultaTransPortesEnCALT call. It extends
    ''' AsyncCompletedEventArgs with the raw result array, which is read through Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ConsultaTransPortesEnCALTCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in this assembly, in practice the proxy's completion callback, can
        ''' build these args. The base constructor stores the error, cancellation flag and user
        ''' state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Checks for failure before returning the typed response, so a caller cannot read a result
        ''' from a failed or cancelled call by accident.
        ''' </summary>
        Public ReadOnly Property Result() As ResponseConsultaTransportesenCaltRecinto
            Get
                ' Throws a TargetInvocationException that wraps Error when the call failed, or an
                ' InvalidOperationException when it was cancelled. Only a call that succeeded gets
                ' past this line.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ResponseConsultaTransportesenCaltRecinto)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Item type of Folios.carga, describing one cargo line. Its Uns array nests UnCarga items, and
    ''' all numeric quantities are Long values that are always serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://terminal-services.example/caltveracruz/")>  _
    Public Class CargaDetalle

        Private num_FolioField As String

        Private partidaCargaField As Integer

        Private descripcionCargaField As String

        Private marcasField As String

        ''' <summary>
        ''' Cantidad, PesoCarga, Embalaje and ClaveIMOCarga are Long, so an unset value is written
        ''' as 0. PartidaCarga is an Integer with the same rule.
        ''' </summary>
        Private cantidadField As Long

        Private unMedidaField As String

        Private pesoCargaField As Long

        Private embalajeField As Long

        Private claveIMOCargaField As Long

        Private idMercanciaField As String

        Private rFCImportadorExportadorField As String

        ''' <summary>
        ''' Serialized as a Uns wrapper element with one UnCarga child per item. The casing differs
        ''' from ContenedorDetalle.UNs, and each name must stay as written.
        ''' </summary>
        Private unsField() As UnCarga

        Public Property Num_Folio() As String
            Get
                Return Me.num_FolioField
            End Get
            Set
                Me.num_FolioField = value
            End Set
        End Property

        Public Property PartidaCarga() As Integer
            Get
                Return Me.partidaCargaField
            End Get
            Set
                Me.partidaCargaField = value
            End Set
        End Property

        Public Property DescripcionCarga() As String
            Get
                Return Me.descripcionCargaField
            End Get
            Set
                Me.descripcionCargaField = value
            End Set
        End Property

        Public Property Marcas() As String
            Get
                Return Me.marcasField
            End Get
            Set
                Me.marcasField = value
            End Set
        End Property

        Public Property Cantidad() As Long
            Get
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
            End Set
        End Property

        Public Property UnMedida() As String
            Get
                Return Me.unMedidaField
            End Get
            Set
                Me.unMedidaField = value
            End Set
        End Property

        Public Property PesoCarga() As Long
            Get
                Return Me.pesoCargaField
            End Get
            Set
                Me.pesoCargaField = value
            End Set
        End Property

        Public Property Embalaje() As Long
            Get
                Return Me.embalajeField
            End Get
            Set
                Me.embalajeField = value
            End Set
        End Property

        Public Property ClaveIMOCarga() As Long
            Get
                Return Me.claveIMOCargaField
            End Get
            Set
                Me.claveIMOCargaField = value
            End Set
        End Property

        Public Property IdMercancia() As String
            Get
                Return Me.idMercanciaField
            End Get
            Set
                Me.idMercanciaField = value
            End Set
        End Property

        Public Property RFCImportadorExportador() As String
            Get
                Return Me.rFCImportadorExportadorField
            End Get
            Set
                Me.rFCImportadorExportadorField = value
            End Set
        End Property

        Public Property Uns() As UnCarga()
            Get
                Return Me.unsField
            End Get
            Set
                Me.unsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Response of EnvioDeFolio, holding a numeric code, a message and a date. The proxy code does
    ''' not interpret the code value; the caller decides what counts as success.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://terminal-services.example/caltveracruz/")>  _
    Public Class ResponseMensajesConfirmacion

        ''' <summary>
        ''' Always present after deserialization. A response that omits the element leaves it at 0.
        ''' </summary>
        Private codigoField As Integer

        Private mensajeField As String

        Private fechaField As Date

        Public Property Codigo() As Integer
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
            End Set
        End Property

        Public Property Mensaje() As String
            Get
                Return Me.mensajeField
            End Get
            Set
                Me.mensajeField = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Item type of CargaDetalle.Uns, linking a folio number and a merchandise id to a UN string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://terminal-services.example/caltveracruz/")>  _
    Public Class UnCarga

        Private num_FolioField As String

        Private id_MercanciaField As String

        Private unField As String

        Public Property Num_Folio() As String
            Get
                Return Me.num_FolioField
            End Get
            Set
                Me.num_FolioField = value
            End Set
        End Property

        Public Property Id_Mercancia() As String
            Get
                Return Me.id_MercanciaField
            End Get
            Set
                Me.id_MercanciaField = value
            End Set
        End Property

        Public Property UN() As String
            Get
                Return Me.unField
            End Get
            Set
                Me.unField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Item type of ContenedorDetalle.UNs. It is keyed by Marcas instead of Id_Mercancia, which is
    ''' what sets it apart from UnCarga.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://terminal-services.example/caltveracruz/")>  _
    Public Class UnContenedor

        Private num_FolioField As String

        Private marcasField As String

        Private unField As String

        Public Property Num_Folio() As String
            Get
                Return Me.num_FolioField
            End Get
            Set
                Me.num_FolioField = value
            End Set
        End Property

        Public Property Marcas() As String
            Get
                Return Me.marcasField
            End Get
            Set
                Me.marcasField = value
            End Set
        End Property

        Public Property UN() As String
            Get
                Return Me.unField
            End Get
            Set
                Me.unField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Item type of Folios.contenedores, describing one container. It nests Sellos
    ''' (ContenedorSello) and UNs (UnContenedor) arrays that follow the same wrapper-and-item
    ''' serialization as the arrays in Folios.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://terminal-services.example/caltveracruz/")>  _
    Public Class ContenedorDetalle

        Private num_FolioField As String

        Private id_MercanciaField As String

        Private marcasField As String

        ''' <summary>
        ''' Peso, Tara, Capacidad, TipoContenedor and ClaveIMO are Long values with no range check
        ''' here. Unset values are sent as 0.
        ''' </summary>
        Private pesoField As Long

        Private taraField As Long

        Private capacidadField As Long

        Private tipoContenedorField As Long

        Private estadoContenedorField As String

        Private claveIMOField As Long

        Private descripcionCargaField As String

        Private partidaField As Integer

        Private importadorExportadorField As String

        Private selloGammaField As String

        ''' <summary>
        ''' Seal list for this container, serialized as a Sellos wrapper with ContenedorSello
        ''' children. A Nothing array is omitted from the XML.
        ''' </summary>
        Private sellosField() As ContenedorSello

        Private uNsField() As UnContenedor

        Public Property Num_Folio() As String
            Get
                Return Me.num_FolioField
            End Get
            Set
                Me.num_FolioField = value
            End Set
        End Property

        Public Property Id_Mercancia() As String
            Get
                Return Me.id_MercanciaField
            End Get
            Set
                Me.id_MercanciaField = value
            End Set
        End Property

        Public Property Marcas() As String
            Get
                Return Me.marcasField
            End Get
            Set
                Me.marcasField = value
            End Set
        End Property

        Public Property Peso() As Long
            Get
                Return Me.pesoField
            End Get
            Set
                Me.pesoField = value
            End Set
        End Property

        Public Property Tara() As Long
            Get
                Return Me.taraField
            End Get
            Set
                Me.taraField = value
            End Set
        End Property

        Public Property Capacidad() As Long
            Get
                Return Me.capacidadField
            End Get
            Set
                Me.capacidadField = value
            End Set
        End Property

        Public Property TipoContenedor() As Long
            Get
                Return Me.tipoContenedorField
            End Get
            Set
                Me.tipoContenedorField = value
            End Set
        End Property

        Public Property EstadoContenedor() As String
            Get
                Return Me.estadoContenedorField
            End Get
            Set
                Me.estadoContenedorField = value
            End Set
        End Property

        Public Property ClaveIMO() As Long
            Get
                Return Me.claveIMOField
            End Get
            Set
                Me.claveIMOField = value
            End Set
        End Property

        Public Property DescripcionCarga() As String
            Get
                Return Me.descripcionCargaField
            End Get
            Set
                Me.descripcionCargaField = value
            End Set
        End Property

        Public Property Partida() As Integer
            Get
                Return Me.partidaField
            End Get
            Set
                Me.partidaField = value
            End Set
        End Property

        Public Property ImportadorExportador() As String
            Get
                Return Me.importadorExportadorField
            End Get
            Set
                Me.importadorExportadorField = value
            End Set
        End Property

        Public Property SelloGamma() As String
            Get
                Return Me.selloGammaField
            End Get
            Set
                Me.selloGammaField = value
            End Set
        End Property

        Public Property Sellos() As ContenedorSello()
            Get
                Return Me.sellosField
            End Get
            Set
                Me.sellosField = value
            End Set
        End Property

        ''' <summary>
        ''' The element name UNs keeps this capitalization. It is distinct from the Uns element in
        ''' CargaDetalle, and the two are not interchangeable on the wire.
        ''' </summary>
        Public Property UNs() As UnContenedor()
            Get
                Return Me.uNsField
            End Get
            Set
                Me.uNsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request for NotificacionEstadoTransporte. It identifies a vehicle movement by folio number,
    ''' plate and operation id, and sends its new EstadoRecinto value. Unlike the folio
    ''' notification, it has no Token.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://terminal-services.example/caltveracruz/")>  _
    Public Class RequestNotificaEstadodeTransporteRecintoCalt

        Private numFolioField As String

        Private placaField As String

        Private idOperacionField As String

        Private estadoRecintoField As String

        Public Property NumFolio() As String
            Get
                Return Me.numFolioField
            End Get
            Set
                Me.numFolioField = value
            End Set
        End Property

        Public Property Placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
            End Set
        End Property

        Public Property IdOperacion() As String
            Get
                Return Me.idOperacionField
            End Get
            Set
                Me.idOperacionField = value
            End Set
        End Property

        Public Property EstadoRecinto() As String
            Get
                Return Me.estadoRecintoField
            End Get
            Set
                Me.estadoRecintoField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Completion data for an async EnvioDeFolio call. Result applies the same failure check as the
    ''' other args classes before returning ResponseMensajesConfirmacion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EnvioDeFolioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Casts element 0 of the stored results. Nothing is returned if the service sent an empty
        ''' return element.
        ''' </summary>
        Public ReadOnly Property Result() As ResponseMensajesConfirmacion
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ResponseMensajesConfirmacion)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handler signature for EnvioDeFolioCompleted, the event raised from
    ''' OnEnvioDeFolioOperationCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub EnvioDeFolioCompletedEventHandler(ByVal sender As Object, ByVal e As EnvioDeFolioCompletedEventArgs)

    ''' <summary>
    ''' Completion data for an async NotificacionEstadoTransporte call. Reading Result after a
    ''' failure or cancellation throws instead of returning.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NotificacionEstadoTransporteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ResponseNotificaEstadoTransporte
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ResponseNotificaEstadoTransporte)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handler signature for NotificacionEstadoTransporteCompleted. Handlers receive the proxy as
    ''' sender and the typed args as e.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub NotificacionEstadoTransporteCompletedEventHandler(ByVal sender As Object, ByVal e As NotificacionEstadoTransporteCompletedEventArgs)

    ''' <summary>
    ''' Completion data for an async NotificacionEstadoFolio call. It follows the same
    ''' store-then-check pattern as the other completion args classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NotificacionEstadoFolioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As ResponseNotificaEstadoFolio
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ResponseNotificaEstadoFolio)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handler signature for NotificacionEstadoFolioCompleted. Handlers run on the synchronization
    ''' context that was captured when the async call started.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub NotificacionEstadoFolioCompletedEventHandler(ByVal sender As Object, ByVal e As NotificacionEstadoFolioCompletedEventArgs)

    ''' <summary>
    ''' Item type of ContenedorDetalle.Sellos. It records a seal string for a container identified
    ''' by folio number and Marcas, plus the date the seal was registered.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://terminal-services.example/caltveracruz/")>  _
    Public Class ContenedorSello

        Private num_FolioField As String

        Private marcasField As String

        Private selloField As String

        ''' <summary>
        ''' A Date field, so it is always serialized. An unset value goes out as Date.MinValue
        ''' rather than being omitted.
        ''' </summary>
        Private fechaAltaField As Date

        Public Property Num_Folio() As String
            Get
                Return Me.num_FolioField
            End Get
            Set
                Me.num_FolioField = value
            End Set
        End Property

        Public Property Marcas() As String
            Get
                Return Me.marcasField
            End Get
            Set
                Me.marcasField = value
            End Set
        End Property

        Public Property Sello() As String
            Get
                Return Me.selloField
            End Get
            Set
                Me.selloField = value
            End Set
        End Property

        Public Property FechaAlta() As Date
            Get
                Return Me.fechaAltaField
            End Get
            Set
                Me.fechaAltaField = value
            End Set
        End Property
    End Class
End Namespace
