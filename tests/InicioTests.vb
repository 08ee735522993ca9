Imports FilaVirtual_Operador

''' <summary>The start, the waiting list, the tray icon and the version.</summary>
Public Class InicioTests

    <Fact>
    Public Sub Sin_puesto_pide_uno_lo_guarda_conecta_y_registra_la_sesion()
        Preparar()
        ' A saved puesto of 0 means none is chosen, so showing the main form first opens
        ' frmListaPuestos modally, which is why Show runs through Comenzar.
        Settings.idpuesto = 0
        ' Both connection flags are cleared so the asserts below can only pass if startup sets
        ' them again.
        Sql("UPDATE personas SET conectado = 0 WHERE id = 1; UPDATE puestos SET conectado = 0, idpersona = 0 WHERE id = 2")
        ' The session count before start; startup must add exactly one.
        Dim sesiones = CInt(Valor("SELECT COUNT(*) FROM sesionesoperador WHERE idusuario = 1"))
        Dim inicio = Comenzar(Sub() Principal.Show())
        Dim lista = Esperar(Of frmListaPuestos)()
        ' Aceptar with nothing chosen keeps asking.
        Dim clic = Comenzar(Sub() lista.btnAceptar.PerformClick())
        Assert.Contains("Elija un valor", CerrarMensaje())
        Terminar(clic)
        Dim nombre = CStr(Valor("SELECT nombre FROM puestos WHERE id = 2"))
        ClicEnLista(lista.listPuestos, nombre)
        EnUI(Sub() lista.btnAceptar.PerformClick())
        Terminar(inicio)

        Dim f = Principal
        Assert.Equal(2, f.IdPuesto)
        Assert.Equal(2, Settings.idpuesto)
        Assert.True(CBool(Valor("SELECT conectado FROM personas WHERE id = 1")))
        Assert.Equal(1, CInt(Valor("SELECT idpersona FROM puestos WHERE id = 2 AND conectado = 1")))
        Assert.Equal(sesiones + 1, CInt(Valor("SELECT COUNT(*) FROM sesionesoperador WHERE idusuario = 1")))
        Assert.Equal("operador1", EnUI(Function() f.usuarioStatusLabel.Text))
        Assert.Equal(nombre, EnUI(Function() f.puestoStatusLabel.Text))
        ' The version label is private and is read through Miembro; its text starts with v and the
        ' program version.
        Assert.StartsWith("v1.0.0", Miembro(Of ToolStripStatusLabel)(f, "versionStatLabel").Text)
    End Sub

    <Fact>
    Public Sub Sin_puesto_elegido_el_programa_lo_dice_y_termina()
        Preparar()
        Settings.idpuesto = 0
        Dim inicio = Comenzar(Sub() Principal.Show())
        Dim lista = Esperar(Of frmListaPuestos)()
        ' Cancelling the puesto list shows a message, leaves no main form visible and keeps the
        ' saved puesto at 0.
        EnUI(Sub() lista.btnCancelar.PerformClick())
        Assert.Contains("No se eligió un puesto", CerrarMensaje())
        Terminar(inicio)
        Assert.True(EnUI(Function() Application.OpenForms.OfType(Of frmMain)().All(Function(x) Not x.Visible)))
        Assert.Equal(0, Settings.idpuesto)
    End Sub

    <Fact>
    Public Sub Un_puesto_que_no_existe_se_vuelve_a_pedir()
        Preparar()
        ' 999 names no existing puesto, so startup asks again, and the choice replaces the bad
        ' value.
        Settings.idpuesto = 999
        Dim inicio = Comenzar(Sub() Principal.Show())
        Dim lista = Esperar(Of frmListaPuestos)()
        ClicEnLista(lista.listPuestos, CStr(Valor("SELECT nombre FROM puestos WHERE id = 1")))
        EnUI(Sub() lista.btnAceptar.PerformClick())
        Terminar(inicio)
        Assert.Equal(1, Settings.idpuesto)
    End Sub

    <Fact>
    Public Sub Un_ticket_dejado_en_atencion_hoy_se_retoma()
        Preparar()
        Dim id = NuevoTicket("A007")
        ' A ticket attended today by person 1 at puesto 1 and never finished is reopened on
        ' tabTicket when the form opens.
        Sql("UPDATE tickets SET estado = 'ATENDIENDO', atendido = GETDATE(), idpersona = 1, idpuesto = 1 WHERE id = @p0", id)
        Dim f = Abrir()
        Assert.Same(f.tabTicket, EnUI(Function() f.tabPrincipal.SelectedTab))
        Assert.Equal("A007", EnUI(Function() f.lbl_ticket.Text))
        Assert.Equal("ATENDIENDO", EnUI(Function() f.lbl_estado.Text))
    End Sub

    <Fact>
    Public Sub La_lista_muestra_la_espera_de_este_puesto_en_orden_con_su_cantidad()
        Preparar()
        NuevoTicket("A002", minutos:=3)
        NuevoTicket("A001", minutos:=12)
        NuevoTicket("B001", minutos:=7, idpuesto:=1)
        NuevoTicket("C001", minutos:=8, idpuesto:=2)
        ' Moving A002 to yesterday drops it from the list; C001 belongs to puesto 2 and is left
        ' out, while B001, assigned to puesto 1, appears alongside the unassigned tickets.
        Sql("UPDATE tickets SET emitido = DATEADD(day, -1, emitido) WHERE nroticket = 'A002'")
        NuevoTicket("A003", minutos:=1)
        Dim f = Abrir()
        ' Each row is joined as number, wait and third column, which the configuration test shows
        ' to be the phone column.
        Dim filas = EnUI(Function() f.listTickets.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & "|" & i.SubItems(1).Text & "|" & i.SubItems(2).Text).ToList())
        ' Oldest first: 12 minutes, then 7, then 1.
        Assert.Equal({"A001|12 min|099A001", "B001|7 min|099B001", "A003|1 min|099A003"}, filas)
        Assert.Equal("3", EnUI(Function() f.cantidadTicketsLbl.Text))
    End Sub

    <Fact>
    Public Sub Un_clic_selecciona_el_ticket_y_el_derecho_abre_el_menu()
        Preparar()
        NuevoTicket("A001", minutos:=9)
        Dim id = NuevoTicket("A002", minutos:=4)
        Dim f = Abrir()
        ClicEnLista(f.listTickets, "A002", MouseButtons.Right)
        ' A right click both selects the ticket, storing its id and number in private fields, and
        ' opens the two-item menu, which is closed at the end so it does not linger.
        Assert.Equal(id, Miembro(Of Integer)(f, "xidTicketSeleccionado"))
        Assert.Equal("A002", Miembro(Of String)(f, "xNroTicketSeleccionado"))
        Assert.True(EnUI(Function() f.menuEmergente.Visible))
        Assert.Equal({"Llamar este ticket", "Descartar ticket"}, EnUI(Function() f.menuEmergente.Items.Cast(Of ToolStripItem)().Select(Function(i) i.Text).ToArray()))
        EnUI(Sub() f.menuEmergente.Close())
    End Sub

    <Fact>
    Public Sub El_icono_de_la_bandeja_trae_la_ventana_restaurada()
        Preparar()
        Dim f = Abrir()
        EnUI(Sub() f.WindowState = FormWindowState.Minimized)
        ' The tray icon's Click handler is invoked by name; it must restore a minimized window to
        ' Normal and show it.
        Manejar(f, "NotifyIcon1_Click")
        Assert.Equal(FormWindowState.Normal, EnUI(Function() f.WindowState))
        Assert.True(EnUI(Function() f.Visible))
    End Sub

    <Fact>
    Public Sub La_version_muestra_el_nombre_y_la_version_del_programa()
        Preparar()
        Dim f = Abrir()
        ' The click shows a message box, so it runs through Comenzar until CerrarMensaje reads and
        ' closes the box.
        Dim clic = Comenzar(Sub() Miembro(Of ToolStripStatusLabel)(f, "versionStatLabel").PerformClick())
        Dim mensaje = CerrarMensaje()
        Terminar(clic)
        Assert.Contains("Fila Virtual - Operador 1.0.0", mensaje)
    End Sub
End Class
