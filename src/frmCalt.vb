''' <summary>
''' Windows form for working with the remote calt.CALT service: each button fills a request object
''' from text boxes, calls the service and shows the reply in a message box or a grid, with call
''' errors shown by message. State is shared across handlers. res holds the last transport query, so
''' selecting a row in the second grid can list that folio's operations in the third grid; a query
''' must run first. data holds the RFC list built by cmdAdd, which cmdGuardar reads when sending a
''' folio, so RFCs must be added before saving to be included.
''' </summary>
Public Class frmCalt

    Public Structure DetalleEmpresa
        Public RFCEmpresaTransp As String
    End Structure
    ''' <summary>
    ''' Created on the first RFC added, with one RFC column under a unique constraint; while it is
    ''' Nothing, cmdGuardar sends no FoliosRFC.
    ''' </summary>
    Private data As System.Data.DataTable
    Dim arrRFCEmpresa As New ArrayList
    ''' <summary>
    ''' Kept at form level so the row-enter handler can index into the Folios of the last query
    ''' result.
    ''' </summary>
    Dim res As New calt.ResponseConsultaTransportesenCaltRecinto
    Dim resfe As New calt.ResponseNotificaEstadoFolio
    Private Sub frmDemoCalt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts at 1 so the circuit count already passes the required and greater-than-zero
        ' checks in cmdGuardar.
        txtCircuitos.Text = 1
    End Sub


    Private Sub cmdNotifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNotifica.Click
        Dim Remoto As New calt.CALT
        Dim NotificaTR As New calt.RequestNotificaEstadodeTransporteRecintoCalt
        NotificaTR.EstadoRecinto = txtEstadoN.Text
        NotificaTR.IdOperacion = txtIdOperacionN.Text
        NotificaTR.NumFolio = txtNumFolioN.Text
        NotificaTR.Placa = txtPlacaN.Text

        Dim resNot As New calt.ResponseNotificaEstadoTransporte
        Try
            ' Any exception from the call replaces the reply display with its message.
            resNot = Remoto.NotificacionEstadoTransporte(NotificaTR)
            MsgBox(resNot.EstadoRecinto)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub cmdSolicitudER_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSolicitudER.Click
        Dim Remoto As New calt.CALT
        Dim soli As New calt.RequestSolicitudTransportesenRecintoCALT
        soli.Recinto = txtTerminalS.Text
        soli.Token = txtTokenS.Text
        Try
            ' Replaces res, so later row entries in the second grid refer to this result.
            res = Remoto.ConsultaTransPortesEnCALT(soli)
            Dim bs As New BindingSource()
            bs.DataSource = res.Folios
            Me.DataGridView2.DataSource = bs
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub DataGridView2_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellContentClick

    End Sub

    ''' <summary>
    ''' The entered row's index picks the matching element of res.Folios. Any exception is swallowed
    ''' and the third grid is left as it was, such as an index past the array or Folios still
    ''' Nothing before any query.
    ''' </summary>
    Private Sub DataGridView2_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.RowEnter
        Try
            Dim bs As New BindingSource()
            bs.DataSource = res.Folios(e.RowIndex).Operaciones
            Me.DataGridView3.DataSource = bs
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmdNotificarFe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNotificarFe.Click
        Dim Remoto As New calt.CALT
        Dim notiFe As New calt.RequestNotificaEstadodeFolioRecintoCalt
        notiFe.NumFolio = txtNumFolioFE.Text
        notiFe.EstadoRecinto = txtEstadoRecFE.Text
        notiFe.Recinto = txtRecintoFE.Text
        notiFe.Token = txtTokenFE.Text
        Try
            ' The reply stays in resfe after the handler ends. Only its EstadoCALT is shown.
            resfe = Remoto.NotificacionEstadoFolio(notiFe)
            MsgBox(resfe.EstadoCALT)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGuardar.Click
        ' All four checks are always evaluated. An empty value in any of them stops the save. The
        ' patente box is not required.
        If txtNumFolio.Text = "" Or txtCircuitos.Text = "" Or txtTrafico.Text = "" Or _
            txtFecHoraProg.Text = "" Then
            MsgBox("Los campos con asterisco son obligatorios, favor de verificar.")
            Exit Sub
        End If
        ' The text is converted to a number for the comparison, so it is checked to be numeric first.
        If Not IsNumeric(txtCircuitos.Text) Then
            MsgBox("El número de circuitos debe ser numérico.")
        ElseIf (txtCircuitos.Text <= 0) Then
            MsgBox("El número de circuitos no puede ser igual o menor a cero.")
        ElseIf txtNumFolio.Text.Length < 3 Then
            MsgBox("El número de folio debe tener al menos tres caracteres.")
        Else
            Dim claseCalt As New calt.CALT
            Dim requestEF As New calt.RequestEnviodeFolioRecintoTerminal
            requestEF.Folio = New calt.Folios
            requestEF.Folio.NumFolio = txtNumFolio.Text

            ' The recinto is the first three characters of the folio number, e.g. "ABC0001" gives
            ' "ABC"; a shorter folio number was turned away above.
            Dim strRecinto As String = txtNumFolio.Text.Substring(0, 3)

            requestEF.Folio.Recinto = strRecinto
            requestEF.Folio.PatenteAduanal = txtPatente.Text
            ' The text passed the numeric and positive checks above. A fractional entry such as
            ' "2.7" is rounded to a whole number here.
            requestEF.Folio.Circuitos = CType(txtCircuitos.Text, Int32)
            requestEF.Folio.TipoTrafico = txtTrafico.Text
            requestEF.Folio.FechaHoraProgramada = txtFecHoraProg.Text

            If Not data Is Nothing AndAlso data.Rows.Count > 0 Then
                ' The array is sized by the table behind the grid, so rows deleted in the grid are
                ' not sent and the row for new entries is never read.
                ReDim requestEF.Folio.FoliosRFC(data.Rows.Count - 1)
                For ll As Int32 = 0 To data.Rows.Count - 1
                    requestEF.Folio.FoliosRFC(ll) = New calt.FoliosRFC
                    requestEF.Folio.FoliosRFC(ll).Num_Folio = txtNumFolio.Text
                    ' The grid row at the same index as the table row supplies the RFC. Every
                    ' entry carries the same folio number.
                    requestEF.Folio.FoliosRFC(ll).RFC_Empresa = DataGridView1.Rows(ll).Cells(0).Value
                Next
            End If
            Dim responseEF As New calt.ResponseMensajesConfirmacion
            Try
                responseEF = claseCalt.EnvioDeFolio(requestEF)
                MsgBox(responseEF.Mensaje)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        If txtRFC.Text = "" Then
            Exit Sub
        End If
        ' The column is named "RFC" but is looked up as "rfc". Column names in a DataTable match
        ' regardless of case, so both refer to the same column.
        If data Is Nothing Then
            data = New DataTable
            data.Columns.Add("RFC")
            data.Constraints.Add("constrait", data.Columns("rfc"), True)
        End If
        ' A repeated RFC breaks the unique constraint and throws. The empty catch drops it, so the
        ' row is not added and arrRFCEmpresa does not grow.
        Try
            Dim row As DataRow = data.NewRow
            row("rfc") = txtRFC.Text
            data.Rows.Add(row)
            arrRFCEmpresa.Add(New DetalleEmpresa)
        Catch ex As Exception

        End Try
        ' Rebound after every add, including a rejected duplicate, so the grid shows the whole
        ' table.
        DataGridView1.DataSource = data
    End Sub

    ''' <summary>
    ''' Sends the same folio-state notification as cmdNotificarFe from a second set of text boxes.
    ''' It shows the reply's EstadoRecinto rather than its EstadoCALT.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim claseCalt As New calt.CALT
        Dim requestEF As New calt.RequestNotificaEstadodeFolioRecintoCalt
        requestEF.EstadoRecinto = TextBox1.Text
        requestEF.NumFolio = TextBox2.Text
        requestEF.Token = TextBox3.Text
        requestEF.Recinto = TextBox4.Text
        Dim responseEF As New calt.ResponseNotificaEstadoFolio
        Try
            responseEF = claseCalt.NotificacionEstadoFolio(requestEF)
            MsgBox(responseEF.EstadoRecinto)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
