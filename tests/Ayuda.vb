<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: the stand-in for the CALT service, folios sent to it, its answers read
''' through calt.CALT, and clicks whose MsgBox is closed for them.
''' </summary>
Friend Module Ayuda

    Private servicio As ServicioCalt.Servicio

    ''' <summary>
    ''' Shows a new frmCalt, once the stand-in serves at the address that app.config gives it.
    ''' </summary>
    Friend Function Abrir() As frmCalt
        IniciarServicio()
        Dim forma As New frmCalt
        forma.Show()
        Return forma
    End Function

    Friend Sub IniciarServicio()
        If servicio IsNot Nothing Then Return
        ' Mono's settings provider reads the config of the entry assembly, and the test host has none,
        ' so the address that app.config gives democalt_calt_CALT is handed to the settings here.
        Dim seccion As ClientSettingsSection = ConfigurationManager.GetSection("applicationSettings/democalt.My.MySettings")
        Dim direccion As String = seccion.Settings.Get("democalt_calt_CALT").Value.ValueXml.InnerText
        Global.democalt.My.MySettings.Default("democalt_calt_CALT") = direccion
        servicio = New ServicioCalt.Servicio(direccion)
        Dim hilo As New Threading.Thread(AddressOf servicio.Atender) With {.IsBackground = True}
        hilo.Start()
    End Sub

    ''' <summary>
    ''' Clicks the button; a timer closes each MsgBox that its handler opens.
    ''' </summary>
    Friend Sub Pulsar(ByVal boton As Button)
        Using cierre As New Timer With {.Interval = 100}
            AddHandler cierre.Tick, Sub()
                                        For Each abierta As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                            If Not TypeOf abierta Is frmCalt Then abierta.Close()
                                        Next
                                    End Sub
            cierre.Start()
            boton.PerformClick()
        End Using
    End Sub

    Friend Function Folio(ByVal numFolio As String) As calt.RequestEnviodeFolioRecintoTerminal
        Return New calt.RequestEnviodeFolioRecintoTerminal With {
            .Folio = New calt.Folios With {.NumFolio = numFolio, .Recinto = numFolio.Substring(0, 3), .Circuitos = 1}}
    End Function

    Friend Sub Enviar(ByVal numFolio As String)
        IniciarServicio()
        Call New calt.CALT().EnvioDeFolio(Folio(numFolio))
    End Sub

    Friend Function Consultar(ByVal recinto As String) As calt.Folios()
        Return New calt.CALT().ConsultaTransPortesEnCALT(New calt.RequestSolicitudTransportesenRecintoCALT With {.Recinto = recinto}).Folios
    End Function

    ''' <summary>
    ''' The values of a grid's column, without the row for new entries.
    ''' </summary>
    Friend Function Columna(ByVal grid As DataGridView, ByVal nombre As String) As String()
        Return (From fila In grid.Rows.Cast(Of DataGridViewRow)() Where Not fila.IsNewRow Select CStr(fila.Cells(nombre).Value)).ToArray()
    End Function
End Module
