''' <summary>
''' The rules of the proxy calt.CALT that the tabs rest on.
''' </summary>
Public Class CaltTests

    <Fact>
    Public Sub EnvioAsincronoEntregaSuResultado()
        IniciarServicio()
        Dim proxy As New calt.CALT
        Dim fin As calt.EnvioDeFolioCompletedEventArgs = Nothing
        AddHandler proxy.EnvioDeFolioCompleted, Sub(s, e) fin = e
        proxy.EnvioDeFolioAsync(Folio("ASY0001"))
        ' DoEvents pumps messages so a completed event posted to this thread can run; after 30
        ' seconds without it, fin stays Nothing and the next line fails.
        Dim limite As Date = Date.Now.AddSeconds(30)
        Do While fin Is Nothing AndAlso Date.Now < limite
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.Null(fin.Error)
        Assert.Contains("ASY0001", fin.Result.Mensaje)
    End Sub

    <Fact>
    Public Sub CredencialesPorDefectoSoloMientrasLaDireccionEsLocal()
        IniciarServicio()
        Dim proxy As New calt.CALT
        ' A new proxy, at the local address from the settings, has default credentials on; a
        ' remote Url turns them off unless they were set on explicitly.
        Assert.True(proxy.UseDefaultCredentials)
        proxy.Url = "http://www.terminal-services.example/wscalt/CALT.asmx"
        Assert.False(proxy.UseDefaultCredentials)
        Dim puesto As New calt.CALT With {.UseDefaultCredentials = True}
        puesto.Url = "http://www.terminal-services.example/wscalt/CALT.asmx"
        Assert.True(puesto.UseDefaultCredentials)
    End Sub
End Class
