Imports System.Data.SqlClient
Imports t2tWinFormAppBarLib
Imports Microsoft.Win32
Imports Syncfusion.Windows.Forms.Tools
Imports Syncfusion.WinForms.DataGrid
Imports CSAudioRecorder
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Adapter for the other counters that are currently connected; it fills the grid on the
    ''' transfer tab.
    ''' </summary>
    Friend WithEvents PuestosOperadoresConectadosTableAdapter As ds_cajeroTableAdapters.puestosOperadoresConectadosTableAdapter
    Friend WithEvents timerActualizarConectado As Timer
    Friend WithEvents MenuVentana As ToolStripMenuItem
    Friend WithEvents menucVentana As ContextMenuStrip
    Friend WithEvents menucInicio As ContextMenuStrip
    Friend WithEvents VerFilaEnEsperaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TicketActualToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HistorialDeTicketsDeHoyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ConfigToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents SalirToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents menuIzquierda1 As ToolStripMenuItem
    Friend WithEvents menuDerecha1 As ToolStripMenuItem
    Friend WithEvents menuFlotante1 As ToolStripMenuItem
    Friend WithEvents Label7 As Label
    Friend WithEvents LinkLabel4 As LinkLabel
    Friend WithEvents LinkLabel3 As LinkLabel
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents MenuSalir As ToolStripMenuItem
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents FlowLayoutPanel2 As FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents SfDataGrid2 As Syncfusion.WinForms.DataGrid.SfDataGrid
    Friend WithEvents TicketsdeHoyBindingSource As BindingSource
    Friend WithEvents Label15 As Label
    Friend WithEvents ActualizarconfigToolStripMenuItem As ToolStripMenuItem

    Dim v_hora As Date
    ''' <summary>
    ''' Query adapter behind almost every state change of a ticket (accept, finish, discard,
    ''' transfer, screen entries) and the source of the server time. It is created in Load, so
    ''' handlers must not run before Load.
    ''' </summary>
    Dim daConsultas As ds_cajeroTableAdapters.consultas
    Dim daConfiguracion As ds_cajeroTableAdapters.configuracionTableAdapter
    Dim dtConfiguracion As ds_cajero.configuracionDataTable
    Dim drConfiguracion As ds_cajero.configuracionRow
    Dim dsCajeros As ds_cajero
    Dim datickets As ds_cajeroTableAdapters.ticketsTableAdapter
    ''' <summary>
    ''' Shared by the waiting list (FillByEnEspera) and the single-ticket load (FillById). Its rows
    ''' are whatever the last fill put in it.
    ''' </summary>
    Dim dttickets As ds_cajero.ticketsDataTable
    Dim dttickets_pref As ds_cajero.ticketsDataTable
    ''' <summary>
    ''' Row of the ticket being handled. It points into dttickets, so a later fill of dttickets
    ''' replaces the table it came from.
    ''' </summary>
    Dim drticket As ds_cajero.ticketsRow
    Dim datimbre As ds_cajeroTableAdapters.timbreTableAdapter
    Dim dahistorica As ds_cajeroTableAdapters.historicoTableAdapter
    Dim daboton As ds_cajeroTableAdapters.botonesTableAdapter
    Dim dtboton As ds_cajero.botonesDataTable
    Dim drboton As ds_cajero.botonesRow
    Dim daPersonas As ds_cajeroTableAdapters.personasTableAdapter
    Dim daServicios As ds_cajeroTableAdapters.listaServiciosDisponiblesTableAdapter
    Dim dtServicios As ds_cajero.listaServiciosDisponiblesDataTable
    Dim drServicio As ds_cajero.listaServiciosDisponiblesRow
    Dim dapuestos As ds_cajeroTableAdapters.puestosTableAdapter
    Dim dapausaoperador As ds_cajeroTableAdapters.pausasoperadorTableAdapter
    Dim daParametros As ds_cajeroTableAdapters.parametrosTableAdapter
    Dim drParametros As ds_cajero.parametrosRow
    Dim daAudios As ds_cajeroTableAdapters.ticketaudiosTableAdapter
    Dim daTicketOperaciones As ds_cajeroTableAdapters.ticketoperacionesTableAdapter

    Dim m_CloseOk As Boolean
    Dim cajero As String
    ''' <summary>
    ''' Read once at load from the counter's setup. It decides whether btn_llamar jumps ahead to
    ''' priority tickets.
    ''' </summary>
    Dim AtenderPrioridad As Boolean
    Dim ticketUltimoAtendido As Integer
    ''' <summary>
    ''' Id of the ticket in attention; 0 means none. MostrarTicket sets it and VolverALista clears
    ''' it. Finish, discard, transfer, call again and the screen entry all use it.
    ''' </summary>
    Dim vidTicket As Integer
    Dim vNroTicket As String
    Dim vTextoTicket As String
    Dim vidpantalla As Integer
    ''' <summary>
    ''' 1 for a priority ticket, 0 otherwise. EnviarAPantalla turns it back into a Boolean by
    ''' comparing it with 1.
    ''' </summary>
    Dim vprioridad As Integer
    Dim xidServicio As String
    Dim xusuarioconectado As Boolean
    Dim xContadorTicketsEnLimite As Integer
    Dim xtiempoticket As TimeSpan
    Dim xticketAtendido As Date
    Dim xArchivoAudio As String
    Dim xaudiopath As String
    ''' <summary>
    ''' Id returned by IniciarPausa. FinalizarPausa is called with idusuario, so this value is only
    ''' stored.
    ''' </summary>
    Dim xidpausaoperador As Integer
    ''' <summary>
    ''' Mirrors the connected/paused state last shown by MostrarConectado.
    ''' </summary>
    Dim xConectado As Boolean
    ''' <summary>
    ''' Set by listTickets_MouseUp from the clicked item's Tag and used by the context menu actions;
    ''' 0 means nothing picked.
    ''' </summary>
    Dim xidTicketSeleccionado As Integer
    Dim xNroTicketSeleccionado As String


    ''' <summary>
    ''' Public so the modal dialogs can be read after they close. Handlers reset these values before
    ''' opening a dialog, so a value still at its reset value means nothing was chosen.
    ''' </summary>
    Public idusuario As Integer
    Public IdOperacionSeleccionado As Short
    Public textoOperacionSeleccionada As String
    Public idPuestoSeleccionado As Short
    Public idOperadorSeleccionado As Short
    Public idServicioSeleccionado As String
    Dim xhorainicio As DateTime
    Public IdPuesto As Integer
    Public PuestoNombre As String

    Friend WithEvents AudioRecorder1 As CSAudioRecorder.AudioRecorder

    ''' <summary>
    ''' Order matters here: adapters first, then a valid counter, then the user and counter are
    ''' marked connected and the session start is recorded, then settings are loaded, then a pending
    ''' ticket is resumed or the queue is shown.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dsCajeros = New ds_cajero
            dttickets = dsCajeros.tickets
            daConsultas = New ds_cajeroTableAdapters.consultas
            datickets = New ds_cajeroTableAdapters.ticketsTableAdapter
            daPersonas = New ds_cajeroTableAdapters.personasTableAdapter
            dapuestos = New ds_cajeroTableAdapters.puestosTableAdapter
            dapausaoperador = New ds_cajeroTableAdapters.pausasoperadorTableAdapter
            daServicios = New ds_cajeroTableAdapters.listaServiciosDisponiblesTableAdapter

            ' Identity of the user and counter saved from earlier runs in the user settings.
            idusuario = My.Settings.idusuario
            cajero = My.Settings.usuario
            IdPuesto = My.Settings.idpuesto
            ' Without a valid counter one is asked for; frmListaPuestos writes it into IdPuesto/PuestoNombre.
            If IdPuesto = 0 OrElse dapuestos.verificarPuesto(IdPuesto) = 0 Then
                ' Cleared first so that a dialog closed without a choice leaves 0, which the check
                ' below treats as cancelled. Without this, a stale id that failed verification
                ' would pass the check.
                IdPuesto = 0
                frmListaPuestos.ShowDialog()
                If IdPuesto = 0 Then
                    MessageBox.Show("No se eligió un puesto de atención. El programa se cerrará.", "Puesto de atención")
                    ' Closing from Load and returning skips the connect and session calls, so
                    ' nothing is recorded for a session that never started.
                    Me.Close()
                    Return
                End If
                ' Saved only after a valid choice, so the next start skips the dialog.
                My.Settings.idpuesto = IdPuesto
                My.Settings.Save()
            End If
            PuestoNombre = daConsultas.TraerNombrePuesto(IdPuesto)
            AtenderPrioridad = CBool(dapuestos.atenderprioridad(IdPuesto))

            ' The user and counter are written as connected before MostrarConectado shows that
            ' state.
            daPersonas.conectado(idusuario)
            dapuestos.conectado(idusuario, IdPuesto)
            daConsultas.registrarIniciodeSesion(CInt(My.Settings.idsucursal), idusuario, cajero)
            usuarioStatusLabel.Text = cajero
            puestoStatusLabel.Text = PuestoNombre
            versionStatLabel.Text = "v" & My.Application.Info.Version.ToString
            MostrarConectado(True)
            NotifyIcon1.Icon = Me.Icon
            cboAudioSource.Items.AddRange(AudioRecorder1.GetAudioSources())
            ' The saved device index is applied only when it fits the list. For example, index 2
            ' with two sources leaves no selection, and recording then uses the empty combo text.
            If cboAudioSource.Items.Count > My.Settings.grabarDeviceIndex Then cboAudioSource.SelectedIndex = My.Settings.grabarDeviceIndex
            CargarConfiguracion()

            ' A ticket that the operator left in attention today is taken up again.
            Dim idPendiente As Integer? = daConsultas.traerUltimoTicketSinFinalizar(idusuario)
            ' The nullable has no value when the query finds no unfinished ticket for this user.
            If idPendiente.HasValue Then
                MostrarTicket(idPendiente.Value)
            Else
                VolverALista()
            End If
        Catch ex As Exception
            ' Any failure during startup is shown, but the form stays open with whatever had been
            ' set up by then.
            MessageBox.Show(ex.Message, "Error: Al iniciar")
        End Try
    End Sub

    ''' <summary>
    ''' Keeps pause and continue exclusive: only one of the two menu entries is visible at a time,
    ''' matching the status labels.
    ''' </summary>
    Private Sub MostrarConectado(ByVal conectado As Boolean)
        xConectado = conectado
        conectadoStatuslabel.Visible = conectado
        desconectadoStatusLabel.Visible = Not conectado
        MenupausarAtención.Visible = conectado
        MenuContinuarAtencion.Visible = Not conectado
    End Sub

    ''' <summary>
    ''' Rebuilds the waiting list for this counter. Items are built first and added with a single
    ''' AddRange after Clear. Errors are shown and leave the previous list in place.
    ''' </summary>
    Private Sub ActualizarListaTickets()
        Try
            datickets.FillByEnEspera(dttickets, IdPuesto)
            ' Server time, so waiting times do not depend on this machine's clock.
            Dim ahora As Date = daConsultas.traerFechaHora()
            Dim lstItems As New List(Of ListViewItem)
            For Each dr As ds_cajero.ticketsRow In dttickets
                Dim _Item As New ListViewItem
                _Item.Text = dr.nroticket
                ' The ticket id travels in Tag; MouseUp reads it back for the context menu.
                _Item.Tag = dr.id
                _Item.UseItemStyleForSubItems = False
                ' CInt rounds to the nearest whole number. For example, 7 min 40 s gives a
                ' TotalMinutes of 7.67, shown as "8 min".
                _Item.SubItems.Add(CInt((ahora - dr.emitido).TotalMinutes) & " min")
                ' Blank when the setting is off or the field is NULL. The null test comes first
                ' because reading a NULL column of a typed row throws.
                _Item.SubItems.Add(If(My.Settings.mostrartelefono AndAlso Not dr.IsnumeroclienteNull, dr.numerocliente, ""))
                _Item.SubItems.Add(If(My.Settings.mostrarnombre AndAlso Not dr.IstextoclienteNull, dr.textocliente, ""))
                lstItems.Add(_Item)
            Next
            ' A width of 0 hides the column without removing it, so the subitem positions stay the
            ' same.
            numerocliente.Width = If(My.Settings.mostrartelefono, 110, 0)
            textocliente.Width = If(My.Settings.mostrarnombre, 150, 0)
            listTickets.Items.Clear()
            listTickets.Items.AddRange(lstItems.ToArray)
            cantidadTicketsLbl.Text = dttickets.Count
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Al actualizar la lista de tickets")
        End Try
    End Sub

    Private Sub listTickets_MouseUp(sender As Object, e As MouseEventArgs) Handles listTickets.MouseUp
        ' Hit test at the mouse position. A click on empty space returns early and keeps the
        ' previous selection.
        Dim itm As ListViewItem = listTickets.GetItemAt(e.X, e.Y)
        If itm Is Nothing Then Return
        xidTicketSeleccionado = itm.Tag
        xNroTicketSeleccionado = itm.Text
        ' Any button records the selection; only the right button opens the menu.
        If e.Button = MouseButtons.Right Then menuEmergente.Show(listTickets, e.Location)
    End Sub

    ''' <summary>
    ''' Shows the ticket in attention on tabTicket and keeps it in the fields of the current ticket.
    ''' </summary>
    Private Sub MostrarTicket(ByVal idticket As Integer)
        ' Replaces the contents of dttickets with the one ticket. If the id is not found,
        ' dttickets(0) throws and the caller's Try reports it.
        datickets.FillById(dttickets, idticket)
        drticket = dttickets(0)
        vidTicket = drticket.id
        vNroTicket = drticket.nroticket
        xidServicio = drticket.servicio
        ' The ticket fields below feed EnviarAPantalla, the transfers and finalizarTicket, so they
        ' must be set before any of those run.
        vprioridad = If(Prioritario(drticket), 1, 0)
        ' A NULL screen id becomes 0.
        vidpantalla = If(drticket.IsidpantallaNull, 0, drticket.idpantalla)
        xticketAtendido = drticket.atendido
        lbl_ticket.Text = vNroTicket
        lbl_estado.Text = drticket.estado
        lblPuesto.Text = PuestoNombre
        lblCajero.Text = cajero
        ' Loads the operations already recorded for this ticket into its grid.
        TicketoperacionesTableAdapter.FillByIdTicket(Ds_cajero.ticketoperaciones, vidTicket)
        HabilitarAtencion(True)
        tabPrincipal.SelectedTab = tabTicket
    End Sub

    ' A ticket whose priority is NULL is not a priority one.
    Private Function Prioritario(ByVal dr As ds_cajero.ticketsRow) As Boolean
        ' AndAlso skips reading prioridad when it is NULL, which would otherwise throw on the
        ' typed row.
        Return Not dr.IsprioridadNull AndAlso dr.prioridad
    End Function

    Private Sub HabilitarAtencion(ByVal atendiendo As Boolean)
        ' Calling is possible only with no ticket in attention; discard, transfer and operations
        ' only with one.
        btn_llamar.Enabled = Not atendiendo
        btn_descartar.Enabled = atendiendo
        btnTransferir.Enabled = atendiendo
        btnOperacion.Enabled = atendiendo
    End Sub

    Private Sub VolverALista()
        ' Back to the state "no ticket in attention". The transfer grid's double-click checks for
        ' this 0 and does nothing.
        vidTicket = 0
        vNroTicket = String.Empty
        textoOperacionSeleccionada = String.Empty
        HabilitarAtencion(False)
        tabPrincipal.SelectedTab = tabFila
        ActualizarListaTickets()
    End Sub

    Private Sub EnviarAPantalla()
        ' Adds the call to the table the display screens read. The label is textopuesto plus the
        ' counter name; for example, "Caja" and "3" give "Caja 3".
        daConsultas.insertarTemp_tickets_Atendidos(vidTicket, xidServicio, vNroTicket, My.Settings.textopuesto & " " & PuestoNombre, vprioridad = 1, vidpantalla)
    End Sub

    Private Sub LlamarTicket(ByVal idticket As Integer)
        ' Accepting first takes the ticket out of the waiting state before it is shown.
        ' MostrarTicket must run before EnviarAPantalla because it fills the fields the screen
        ' entry sends.
        daConsultas.aceptarTicket(IdPuesto, idusuario, idticket)
        MostrarTicket(idticket)
        EnviarAPantalla()
    End Sub

    Private Sub btn_llamar_Click(sender As Object, e As EventArgs) Handles btn_llamar.Click
        Try
            ' The oldest waiting ticket; a priority one first where the counter attends them.
            datickets.FillByEnEspera(dttickets, IdPuesto)
            drticket = Nothing
            For Each dr As ds_cajero.ticketsRow In dttickets
                ' Takes the first row, then replaces it only when it is not a priority ticket and
                ' a priority one appears. Trace with rows A (normal), B (priority), C (priority)
                ' and AtenderPrioridad on: A, then B, and B stays. With the setting off, the
                ' result is A.
                If drticket Is Nothing OrElse (AtenderPrioridad AndAlso Not Prioritario(drticket) AndAlso Prioritario(dr)) Then drticket = dr
            Next
            ' An empty queue is reported and nothing is called.
            If drticket Is Nothing Then
                MessageBox.Show("No hay tickets en espera", "Llamar ticket")
                Return
            End If
            LlamarTicket(drticket.id)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Al llamar el ticket")
        End Try
    End Sub

    Private Sub LlamarEsteTicketToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LlamarEsteTicketToolStripMenuItem.Click
        Try
            ' Ignored when no row has been picked in the list.
            If xidTicketSeleccionado > 0 Then LlamarTicket(xidTicketSeleccionado)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Al llamar el ticket " & xNroTicketSeleccionado)
        End Try
    End Sub

    Private Sub btn_llamar_otravez_Click(sender As Object, e As EventArgs) Handles btn_llamar_otravez.Click
        Try
            ' Removes the screen entry and inserts it again, so the screen shows the ticket as a
            ' new call.
            daConsultas.eliminarAtendido(vidTicket)
            EnviarAPantalla()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Al llamar otra vez")
        End Try
    End Sub

    Private Sub btn_finalizar_Click(sender As Object, e As EventArgs) Handles btn_finalizar.Click
        Try
            Dim datocliente As String = String.Empty
            ' InputBox returns an empty string on Cancel, so cancelling still finishes the ticket,
            ' with an empty client code.
            If My.Settings.solicitarInfoCliente Then datocliente = InputBox("Código del cliente", "Finalizar ticket " & vNroTicket)
            ' textoOperacionSeleccionada is the text of the last operation chosen for this ticket.
            ' It is empty if none was chosen.
            daConsultas.finalizarTicket(IdPuesto, idusuario, textoOperacionSeleccionada, datocliente, vidTicket)
            ' Stamps the server time as the end of this ticket's operations, after the finish is
            ' recorded.
            TicketoperacionesTableAdapter.UpdateHoraFinal(daConsultas.traerFechaHora(), vidTicket)
            VolverALista()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Al finalizar el ticket")
        End Try
    End Sub

    Private Sub btn_descartar_Click(sender As Object, e As EventArgs) Handles btn_descartar.Click
        Try
            ' Discards the ticket in attention and returns to the queue.
            daConsultas.descartarTicket(IdPuesto, idusuario, vidTicket)
            VolverALista()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Al descartar el ticket")
        End Try
    End Sub

    Private Sub DescartarTicketToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DescartarTicketToolStripMenuItem.Click
        Try
            ' Discards a waiting ticket straight from the list, without calling it.
            If xidTicketSeleccionado = 0 Then Return
            daConsultas.descartarTicket(IdPuesto, idusuario, xidTicketSeleccionado)
            ' Cleared so that a repeated menu click cannot discard the same id again.
            xidTicketSeleccionado = 0
            ActualizarListaTickets()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Al descartar el ticket " & xNroTicketSeleccionado)
        End Try
    End Sub

    Private Sub menuOpcionServicio_Click(sender As Object, e As EventArgs) Handles menuOpcionServicio.Click
        Try
            ' Cleared before the dialog so that a closed dialog reads as "no service chosen".
            idServicioSeleccionado = String.Empty
            frmListaServicios.ShowDialog()
            If idServicioSeleccionado = String.Empty Then Return
            dtServicios = daServicios.GetDataByidservicio(idServicioSeleccionado)
            ' The target service's row supplies the screen id. If the service is not found,
            ' dtServicios(0) throws and the transfer is not made.
            drServicio = dtServicios(0)
            ' Transfer to a service: counter 0, operator 0 and empty text mean no specific
            ' counter. The ticket keeps its number.
            daConsultas.transferirTicket(vidTicket, idServicioSeleccionado, 0, 0, String.Empty, drServicio.idpantalla, vNroTicket, "SERVICIO")
            VolverALista()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Al transferir el ticket")
        End Try
    End Sub

    Private Sub menuOpcionVentanilla_Click(sender As Object, e As EventArgs) Handles menuOpcionVentanilla.Click
        Try
            ' Lists every connected counter except this one and switches to that tab. The transfer
            ' itself happens on a double-click in the grid.
            PuestosOperadoresConectadosTableAdapter.FillSinMiPuesto(Ds_cajero.puestosOperadoresConectados, IdPuesto)
            tabPrincipal.SelectedTab = tabPuestos
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Al listar los puestos conectados")
        End Try
    End Sub

    Private Sub SfDataGrid1_CellDoubleClick(sender As Object, e As EventArgs) Handles SfDataGrid1.CellDoubleClick
        Try
            Dim fila As DataRowView = SfDataGrid1.SelectedItem
            ' Nothing happens without a selected row or without a ticket in attention.
            If fila Is Nothing OrElse vidTicket = 0 Then Return
            Dim drPuesto As ds_cajero.puestosOperadoresConectadosRow = fila.Row
            idPuestoSeleccionado = drPuesto.idpuesto
            idOperadorSeleccionado = drPuesto.idoperador
            ' Transfer to a counter: the ticket keeps its service and screen, and the target's
            ' counter, operator and label are sent.
            daConsultas.transferirTicket(vidTicket, xidServicio, idPuestoSeleccionado, idOperadorSeleccionado, My.Settings.textopuesto & " " & drPuesto.puesto, vidpantalla, vNroTicket, "PUESTO")
            VolverALista()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Al transferir el ticket")
        End Try
    End Sub

    Private Sub btnOperacion_Click(sender As Object, e As EventArgs) Handles btnOperacion.Click
        Try
            ' Reset so that a dialog closed without a choice returns here.
            IdOperacionSeleccionado = 0
            frmListaOperaciones.ShowDialog()
            If IdOperacionSeleccionado = 0 Then Return
            ' The new operation is stamped with server time. The grid is reloaded afterwards so
            ' the new row appears.
            TicketoperacionesTableAdapter.InsertNuevo(vidTicket, idusuario, xidServicio, IdOperacionSeleccionado, textoOperacionSeleccionada, daConsultas.traerFechaHora())
            TicketoperacionesTableAdapter.FillByIdTicket(Ds_cajero.ticketoperaciones, vidTicket)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Al registrar la operación")
        End Try
    End Sub

    Private Sub MenupausarAtención_Click(sender As Object, e As EventArgs) Handles MenupausarAtención.Click
        Try
            frmMotivoPausa.ShowDialog()
            ' An empty reason means the dialog was cancelled.
            If frmMotivoPausa.xmotivopausa = String.Empty Then Return
            ' The display switches to paused only after this call succeeds; an exception leaves
            ' the state as it was.
            xidpausaoperador = dapausaoperador.IniciarPausa(My.Settings.idsucursal, idusuario, IdPuesto, cajero, frmMotivoPausa.xmotivopausa)
            MostrarConectado(False)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Al pausar la atención")
        End Try
    End Sub

    Private Sub MenuContinuarAtencion_Click(sender As Object, e As EventArgs) Handles MenuContinuarAtencion.Click
        Try
            ' The pause is closed by user id, not by the stored xidpausaoperador.
            dapausaoperador.FinalizarPausa(idusuario)
            MostrarConectado(True)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Al continuar la atención")
        End Try
    End Sub

    ''' <summary>
    ''' Copies My.Settings into the configuration tab. siempreVisible is stored as text and turned
    ''' into a Boolean with CBool.
    ''' </summary>
    Private Sub CargarConfiguracion()
        configLlamarTicketAuto.Checked = My.Settings.llamadoAutomaticoHabilitar
        numSegundosLlamarAutomaticam.Value = My.Settings.llamadoAutomaticoTimer
        mostrarTelefonoEnListaTickets.Checked = My.Settings.mostrartelefono
        mostrarNombreEnListaTickets.Checked = My.Settings.mostrarnombre
        configSiempreVisible.Checked = CBool(My.Settings.siempreVisible)
        config_emergente.Value = My.Settings.emergenteTiempo
        chkGrabarAudio.Checked = My.Settings.grabarAudio
        txtgrabarAudiosRutaArchivos.Text = My.Settings.grabarAudioRutaArchivos
        solicitarCodigoAB.Checked = My.Settings.solicitarInfoCliente
        Me.TopMost = configSiempreVisible.Checked
    End Sub

    ' Guardar: the tab's fields into My.Settings.
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        My.Settings.llamadoAutomaticoHabilitar = configLlamarTicketAuto.Checked
        My.Settings.llamadoAutomaticoTimer = numSegundosLlamarAutomaticam.Value
        My.Settings.mostrartelefono = mostrarTelefonoEnListaTickets.Checked
        My.Settings.mostrarnombre = mostrarNombreEnListaTickets.Checked
        ' Stored as "True"/"False", the text that CBool in CargarConfiguracion reads back.
        My.Settings.siempreVisible = configSiempreVisible.Checked.ToString
        My.Settings.emergenteTiempo = config_emergente.Value
        My.Settings.grabarAudio = chkGrabarAudio.Checked
        My.Settings.grabarAudioRutaArchivos = txtgrabarAudiosRutaArchivos.Text
        My.Settings.solicitarInfoCliente = solicitarCodigoAB.Checked
        My.Settings.Save()
        Me.TopMost = configSiempreVisible.Checked
        ' Reloads the list so the column and visibility changes apply at once.
        ActualizarListaTickets()
    End Sub

    ' "...": picks the recordings folder.
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The folder dialog opens at the current path.
        FolderBrowserDialog1.SelectedPath = txtgrabarAudiosRutaArchivos.Text
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then txtgrabarAudiosRutaArchivos.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    ' Deshacer: the fields back to what My.Settings holds.
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        CargarConfiguracion()
    End Sub

    ''' <summary>
    ''' Makes a test recording into the configured folder plus subfolder.
    ''' </summary>
    Private Sub cmdRecord_Click(sender As Object, e As EventArgs) Handles cmdRecord.Click
        Try
            xaudiopath = IO.Path.Combine(My.Settings.grabarAudioRutaArchivos, My.Settings.grabarAudioCarpeta)
            ' CreateDirectory does nothing if the folder already exists.
            IO.Directory.CreateDirectory(xaudiopath)
            ' A timestamp to the second in the name keeps separate recordings from overwriting
            ' each other, for example prueba_yyyyMMdd_HHmmss.wav.
            xArchivoAudio = IO.Path.Combine(xaudiopath, "prueba_" & Now.ToString("yyyyMMdd_HHmmss") & ".wav")
            ' The device is chosen by the combo's visible text.
            AudioRecorder1.AudioSource = cboAudioSource.Text
            AudioRecorder1.FileName = xArchivoAudio
            AudioRecorder1.Start()
            ' Record and stop are toggled so that only one of them is enabled at a time.
            cmdRecord.Enabled = False
            cmdStop.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Al grabar")
        End Try
    End Sub

    Private Sub cmdStop_Click(sender As Object, e As EventArgs) Handles cmdStop.Click
        Try
            AudioRecorder1.Stop()
            ' The colons are escaped because a TimeSpan custom format does not take literal ':'
            ' otherwise.
            lblTime.Text = AudioRecorder1.RecordedTime.ToString("hh\:mm\:ss")
            ' Integer division by 1024 truncates; for example, 1536 bytes shows as "1 KB".
            lblSize.Text = (New IO.FileInfo(xArchivoAudio).Length \ 1024) & " KB"
            cmdRecord.Enabled = True
            cmdStop.Enabled = False
            ' Playback is enabled only once a file has been finished.
            cmdPlayWithDefaultPlayer.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Al detener la grabación")
        End Try
    End Sub

    Private Sub cmdPlayWithDefaultPlayer_Click(sender As Object, e As EventArgs) Handles cmdPlayWithDefaultPlayer.Click
        Try
            ' Mono's shell execute never hands a document to the desktop's opener: on Unix xdg-open is asked directly.
            If Environment.OSVersion.Platform = PlatformID.Unix Then
                ' The path is quoted so that spaces in the folder name survive as one argument.
                Process.Start("xdg-open", """" & xArchivoAudio & """")
            Else
                ' On other systems the shell opens the file with its associated player.
                Process.Start(xArchivoAudio)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Al reproducir")
        End Try
    End Sub

    Private Sub NotifyIcon1_Click(sender As Object, e As EventArgs) Handles NotifyIcon1.Click
        ' Brings the window back from the tray icon, restoring it if minimized and raising it to
        ' the front.
        Me.Show()
        Me.WindowState = FormWindowState.Normal
        Me.Activate()
        Me.BringToFront()
    End Sub

    Private Sub versionStatLabel_Click(sender As Object, e As EventArgs) Handles versionStatLabel.Click
        ' Shows the product name and full assembly version.
        MessageBox.Show(My.Application.Info.ProductName & " " & My.Application.Info.Version.ToString, "Versión")
    End Sub

End Class
