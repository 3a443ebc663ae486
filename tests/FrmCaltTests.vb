''' <summary>
''' The four tabs of frmCalt, clicked as a user clicks them, against the stand-in for the CALT service.
''' </summary>
Public Class FrmCaltTests

    <Fact>
    Public Sub MasAgregaCadaRFCUnaVez()
        Using forma = Abrir()
            forma.txtRFC.Text = "AAA010101AAA"
            forma.cmdAdd.PerformClick()
            Assert.Equal({"AAA010101AAA"}, Columna(forma.DataGridView1, "RFC"))
            ' Clicking again with the same RFC, and then with an empty one, adds nothing, so the
            ' grid still holds the single row.
            forma.cmdAdd.PerformClick()
            forma.txtRFC.Text = ""
            forma.cmdAdd.PerformClick()
            Assert.Equal({"AAA010101AAA"}, Columna(forma.DataGridView1, "RFC"))
        End Using
    End Sub

    <Fact>
    Public Sub GuardarEnviaElFolioConSusRFC()
        Using forma = Abrir()
            forma.txtNumFolio.Text = "ENV0001"
            forma.txtTrafico.Text = "IMPO"
            forma.txtFecHoraProg.Text = "2026-12-16 10:00"
            ' AAA010101AAA is added twice, but the assertion below expects it to be sent once, in
            ' the order it was first typed.
            For Each rfc In {"AAA010101AAA", "BBB020202BBB", "AAA010101AAA"}
                forma.txtRFC.Text = rfc
                forma.cmdAdd.PerformClick()
            Next
            ' Pulsar is used rather than PerformClick because the save handler shows a MsgBox, and
            ' the timer closes it.
            Pulsar(forma.cmdGuardar)
        End Using
        Dim guardado As calt.Folios = Consultar("ENV").Single()
        Assert.Equal("ENV0001", guardado.NumFolio)
        Assert.Equal({"AAA010101AAA", "BBB020202BBB"}, guardado.FoliosRFC.Select(Function(r) r.RFC_Empresa))
    End Sub

    <Fact>
    Public Sub GuardarSinCampoObligatorioOConCircuitosOFolioInvalidosNoEnviaNada()
        Using forma = Abrir()
            forma.txtNumFolio.Text = "VAC0001"
            forma.txtFecHoraProg.Text = "2026-12-16 10:00"
            Pulsar(forma.cmdGuardar)
            forma.txtTrafico.Text = "IMPO"
            forma.txtCircuitos.Text = "0"
            Pulsar(forma.cmdGuardar)
            forma.txtCircuitos.Text = "dos"
            Pulsar(forma.cmdGuardar)
            forma.txtCircuitos.Text = "1"
            forma.txtNumFolio.Text = "VA"
            Pulsar(forma.cmdGuardar)
        End Using
        Assert.Empty(Consultar("VAC"))
        Assert.Empty(Consultar("VA"))
    End Sub

    <Fact>
    Public Sub NotificarAgregaLaOperacionYLuegoCambiaSuEstado()
        Enviar("NOT0001")
        Using forma = Abrir()
            forma.TabControl1.SelectedTab = forma.TabPage2
            forma.txtNumFolioN.Text = "NOT0001"
            forma.txtIdOperacionN.Text = "OP1"
            forma.txtPlacaN.Text = "XYZ123"
            forma.txtEstadoN.Text = "EN PUERTA"
            Pulsar(forma.cmdNotifica)
            forma.txtEstadoN.Text = "DENTRO"
            Pulsar(forma.cmdNotifica)
        End Using
        Dim operacion As calt.Operacion = Consultar("NOT").Single().Operaciones.Single()
        Assert.Equal("XYZ123", operacion.PlacaCamion)
        Assert.Equal("DENTRO", operacion.EstadoRecinto)
    End Sub

    <Fact>
    Public Sub SolicitarEstadoMuestraLosFoliosDelRecintoYSusOperaciones()
        Enviar("SOL0001")
        Enviar("SOL0002")
        Enviar("OTR0001")
        ' Sent through the proxy directly, this creates operation OP7 under SOL0002, taking the
        ' folio's EstadoCALT.
        Call New calt.CALT().NotificacionEstadoTransporte(New calt.RequestNotificaEstadodeTransporteRecintoCalt With {
            .NumFolio = "SOL0002", .IdOperacion = "OP7", .Placa = "XYZ123", .EstadoRecinto = "DENTRO"})
        Using forma = Abrir()
            forma.TabControl1.SelectedTab = forma.TabPage3
            forma.txtTerminalS.Text = "SOL"
            Pulsar(forma.cmdSolicitudER)
            ' OTR0001 is left out because its Recinto differs.
            Assert.Equal({"SOL0001", "SOL0002"}, Columna(forma.DataGridView2, "NumFolio"))
            ' Making SOL0002's row current is expected to fill DataGridView3 with that folio's
            ' operations.
            forma.DataGridView2.CurrentCell = forma.DataGridView2.Rows(1).Cells(0)
            Assert.Equal({"OP7"}, Columna(forma.DataGridView3, "IdOperacion"))
        End Using
    End Sub

    <Fact>
    Public Sub NotificarEstadoCambiaElEstadoDelFolioEnviado()
        Enviar("EFO0001")
        Using forma = Abrir()
            forma.TabControl1.SelectedTab = forma.TabPage5
            ' This point lies just inside the button, in GroupBox13's coordinates; the button must
            ' be the visible child found there, so no other control covers it.
            Dim enBoton As Drawing.Point = forma.cmdNotificarFe.Location + New Drawing.Size(5, 5)
            Assert.Same(forma.cmdNotificarFe, forma.GroupBox13.GetChildAtPoint(enBoton, GetChildAtPointSkip.Invisible))
            forma.txtNumFolioFE.Text = "EFO0001"
            forma.txtEstadoRecFE.Text = "LIBERADO"
            Pulsar(forma.cmdNotificarFe)
            Assert.Equal("LIBERADO", Consultar("EFO").Single().EstadoRecinto)
            forma.txtNumFolioFE.Text = "EFO0002"
            forma.txtEstadoRecFE.Text = "EN PATIO"
            Pulsar(forma.cmdNotificarFe)
            Assert.Equal("LIBERADO", Consultar("EFO").Single().EstadoRecinto)
        End Using
    End Sub
End Class
