Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace calt

    ''' <summary>
    ''' Child elements are read and written in this XML namespace. If it differs from the one the
    ''' service uses, incoming elements are not matched and the properties keep their defaults.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dalsaro.com/caltveracruz/")>  _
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
    ''' Signature for handlers of the transport query completion. The sender is the object that
    ''' raised the event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub ConsultaTransPortesEnCALTCompletedEventHandler(ByVal sender As Object, ByVal e As ConsultaTransPortesEnCALTCompletedEventArgs)

    ''' <summary>
    ''' Event data for the asynchronous transport query. It carries a
    ''' ResponseConsultaTransportesenCaltRecinto once the call has finished.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ConsultaTransPortesEnCALTCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in this assembly builds these arguments. Exception, cancelled and
        ''' userState go to the base class, so Error, Cancelled and UserState behave as on any
        ''' AsyncCompletedEventArgs. The results array is kept only here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Reading Result rethrows. If the call failed, RaiseExceptionIfNecessary throws a
        ''' TargetInvocationException wrapping Error, and if it was cancelled it throws
        ''' InvalidOperationException. A completion handler should check Error and Cancelled before
        ''' touching Result.
        ''' </summary>
        Public ReadOnly Property Result() As ResponseConsultaTransportesenCaltRecinto
            Get
                Me.RaiseExceptionIfNecessary
                ' Only the first slot of the results array is read as the service's return value.
                ' The cast throws InvalidCastException if another type sits there, and a Nothing
                ' in that slot comes back as Nothing.
                Return CType(Me.results(0),ResponseConsultaTransportesenCaltRecinto)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Cargo line of a folio. Integer and Long members are always written, so an unset value goes
    ''' out as 0 and cannot be told apart from a real zero. String and array members left as Nothing
    ''' are omitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dalsaro.com/caltveracruz/")>  _
    Public Class CargaDetalle

        Private num_FolioField As String

        Private partidaCargaField As Integer

        Private descripcionCargaField As String

        Private marcasField As String

        ''' <summary>
        ''' Cantidad, PesoCarga, Embalaje and ClaveIMOCarga are whole numbers (xs:long) and cannot
        ''' hold a fractional quantity or weight.
        ''' </summary>
        Private cantidadField As Long

        Private unMedidaField As String

        Private pesoCargaField As Long

        Private embalajeField As Long

        Private claveIMOCargaField As Long

        Private idMercanciaField As String

        Private rFCImportadorExportadorField As String

        ''' <summary>
        ''' Element names follow property names exactly and are case-sensitive. Uns here and UNs on
        ''' ContenedorDetalle are different XML names, so keep each as it stands. A Nothing array is
        ''' left out, while an empty array writes an empty element.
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

        ''' <summary>
        ''' Each UnCarga item is serialized with its own Num_Folio and Id_Mercancia. Nothing here
        ''' copies this line's values into the items.
        ''' </summary>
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
    ''' Confirmation returned by EnvioDeFolio. A member missing from the response keeps its default:
    ''' 0 for Codigo, Nothing for Mensaje, Date.MinValue for Fecha.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dalsaro.com/caltveracruz/")>  _
    Public Class ResponseMensajesConfirmacion

        Private codigoField As Integer

        Private mensajeField As String

        ''' <summary>
        ''' Dates travel as xs:dateTime. The Kind of the value decides whether an offset is written,
        ''' so Local, Utc and Unspecified values with the same clock time serialize differently.
        ''' </summary>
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
    ''' UN code attached to a cargo line, referenced by folio and Id_Mercancia.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dalsaro.com/caltveracruz/")>  _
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
    ''' UN code attached to a container, referenced by folio and Marcas.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dalsaro.com/caltveracruz/")>  _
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
    ''' Container line of a folio. Peso, Tara, Capacidad, TipoContenedor, ClaveIMO and Partida are
    ''' value types and are always sent, as 0 when unset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dalsaro.com/caltveracruz/")>  _
    Public Class ContenedorDetalle

        Private num_FolioField As String

        Private id_MercanciaField As String

        Private marcasField As String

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

        Private sellosField() As ContenedorSello

        ''' <summary>
        ''' UNs is spelled differently from Uns on CargaDetalle. The element name on the wire
        ''' follows this spelling.
        ''' </summary>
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

        ''' <summary>
        ''' Seals and UN codes are separate arrays. Each item carries its own Num_Folio and Marcas,
        ''' and nothing here keeps them equal to this container's values.
        ''' </summary>
        Public Property Sellos() As ContenedorSello()
            Get
                Return Me.sellosField
            End Get
            Set
                Me.sellosField = value
            End Set
        End Property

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
    ''' All four members are strings, so any left as Nothing is omitted from the request rather than
    ''' sent empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dalsaro.com/caltveracruz/")>  _
    Public Class RequestNotificaEstadodeTransporteRecintoCalt

        ''' <summary>
        ''' NumFolio has no underscore, unlike Num_Folio on the other types. The element names
        ''' differ accordingly.
        ''' </summary>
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
    ''' Event data for the asynchronous EnvioDeFolio call.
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
        ''' As with the transport query, this throws on error or cancellation before casting the
        ''' first result.
        ''' </summary>
        Public ReadOnly Property Result() As ResponseMensajesConfirmacion
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ResponseMensajesConfirmacion)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Signature for handlers of the EnvioDeFolio completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub EnvioDeFolioCompletedEventHandler(ByVal sender As Object, ByVal e As EnvioDeFolioCompletedEventArgs)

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

        ''' <summary>
        ''' Throws on error or cancellation before casting the first result to
        ''' ResponseNotificaEstadoTransporte.
        ''' </summary>
        Public ReadOnly Property Result() As ResponseNotificaEstadoTransporte
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ResponseNotificaEstadoTransporte)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Signature for handlers of the transport-state notice completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub NotificacionEstadoTransporteCompletedEventHandler(ByVal sender As Object, ByVal e As NotificacionEstadoTransporteCompletedEventArgs)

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

        ''' <summary>
        ''' Throws on error or cancellation before casting the first result to
        ''' ResponseNotificaEstadoFolio.
        ''' </summary>
        Public ReadOnly Property Result() As ResponseNotificaEstadoFolio
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ResponseNotificaEstadoFolio)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Signature for handlers of the folio-state notice completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
    Public Delegate Sub NotificacionEstadoFolioCompletedEventHandler(ByVal sender As Object, ByVal e As NotificacionEstadoFolioCompletedEventArgs)

    ''' <summary>
    ''' Seal of a container, referenced by folio and Marcas.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dalsaro.com/caltveracruz/")>  _
    Public Class ContenedorSello

        Private num_FolioField As String

        Private marcasField As String

        Private selloField As String

        ''' <summary>
        ''' FechaAlta is a value type and is always serialized. An unset one goes out as
        ''' Date.MinValue.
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
