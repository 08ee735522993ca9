Imports FilaVirtual_Operador

''' <summary>Transfer to a service, to a counter, and operations on the ticket.</summary>
Public Class TransferenciaTests

    ''' <summary>
    ''' Reads back the columns the tests check for one ticket; Rows(0) throws if no ticket has that
    ''' id, so a deleted ticket fails here.
    ''' </summary>
    Private Shared Function Ticket(id As Integer) As DataRow
        Return Sql("SELECT estado, servicio, idpuesto, idpersona, derivado, idpantalla FROM tickets WHERE id = @p0", id).Rows(0)
    End Function

    <Fact>
    Public Sub Transferir_a_otro_servicio_lo_devuelve_a_la_espera_de_ese_servicio()
        Preparar()
        Dim id = NuevoTicket("A001", servicio:="CAJA")
        Dim f = Abrir()
        EnUI(Sub() f.btn_llamar.PerformClick())
        ' The menu item opens a modal dialog, so it is started with Comenzar instead of EnUI,
        ' which would block until the dialog closed; Terminar(clic) later waits for the click to
        ' end.
        Dim clic = Comenzar(Sub() f.menuOpcionServicio.PerformClick())
        Dim lista = Esperar(Of frmListaServicios)()
        ' The list shows service descriptions, not ids, so the item is found by the description
        ' stored for service PLAT.
        ClicEnLista(lista.listServicios, CStr(Valor("SELECT descripcion FROM servicios WHERE id = 'PLAT'")))
        EnUI(Sub() lista.btnAceptar.PerformClick())
        ' The ticket row is read only after the menu handler has returned, so its changes are
        ' already written.
        Terminar(clic)
        Dim t = Ticket(id)
        Assert.Equal("EN ESPERA", t("estado"))
        Assert.Equal("PLAT", t("servicio"))
        Assert.True(CBool(t("derivado")))
        ' The transferred ticket takes the screen configured for PLAT instead of the 1 that
        ' NuevoTicket wrote.
        Assert.Equal(CInt(Valor("SELECT idpantalla FROM servicios WHERE id = 'PLAT'")), CInt(t("idpantalla")))
        Assert.Same(f.tabFila, EnUI(Function() f.tabPrincipal.SelectedTab))
    End Sub

    <Fact>
    Public Sub Cancelar_la_lista_de_servicios_no_cambia_nada()
        Preparar()
        Dim id = NuevoTicket("A001", servicio:="CAJA")
        Dim f = Abrir()
        EnUI(Sub() f.btn_llamar.PerformClick())
        Dim clic = Comenzar(Sub() f.menuOpcionServicio.PerformClick())
        Dim lista = Esperar(Of frmListaServicios)()
        EnUI(Sub() lista.btnCancelar.PerformClick())
        Terminar(clic)
        ' Cancelling leaves the called ticket in ATENDIENDO under its first service, with the
        ' ticket tab still selected.
        Assert.Equal("ATENDIENDO", Ticket(id)("estado"))
        Assert.Equal("CAJA", Ticket(id)("servicio"))
        Assert.Same(f.tabTicket, EnUI(Function() f.tabPrincipal.SelectedTab))
    End Sub

    <Fact>
    Public Sub Transferir_a_otro_puesto_conectado_lo_pone_en_su_espera()
        Preparar()
        ' Marks counter 2 and person 2 as connected, so counter 2 appears among the transfer
        ' targets.
        Sql("UPDATE puestos SET conectado = 1, idpersona = 2 WHERE id = 2; UPDATE personas SET conectado = 1 WHERE id = 2")
        Dim id = NuevoTicket("A001")
        Dim f = Abrir()
        EnUI(Sub() f.btn_llamar.PerformClick())
        EnUI(Sub() f.menuOpcionVentanilla.PerformClick())
        Assert.Same(f.tabPuestos, EnUI(Function() f.tabPrincipal.SelectedTab))
        ' The operator's own counter 1 must not be offered as a target.
        Assert.DoesNotContain(1, EnUI(Function() Miembro(Of ds_cajero)(f, "Ds_cajero").puestosOperadoresConectados.Select(Function(p) p.idpuesto).ToList()))
        ' Selects the row for counter 2 through its bound DataRowView; the double-click handler is
        ' then run directly, since no real mouse event reaches the grid.
        EnUI(Sub() f.SfDataGrid1.SelectedItem = f.PuestosOperadoresConectadosBindingSource.List.Cast(Of DataRowView)().First(Function(r) CInt(r("idpuesto")) = 2))
        Manejar(f, "SfDataGrid1_CellDoubleClick")
        Dim t = Ticket(id)
        Assert.Equal("EN ESPERA", t("estado"))
        Assert.Equal(2, t("idpuesto"))
        Assert.Equal(2, t("idpersona"))
        ' The form keeps its own counter, and the transferred ticket leaves its list.
        Assert.Equal(1, f.IdPuesto)
        Assert.Equal(0, EnUI(Function() f.listTickets.Items.Count))
        ' Reopening frmMain with idpuesto 2 shows that counter's queue, where the ticket must be
        ' the only one.
        Settings.idpuesto = 2
        Dim otro = Abrir()
        Assert.Equal({"A001"}, EnUI(Function() otro.listTickets.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray()))
    End Sub

    <Fact>
    Public Sub Las_operaciones_elegidas_se_registran_y_se_listan()
        Preparar()
        Dim id = NuevoTicket("A001")
        Dim f = Abrir()
        EnUI(Sub() f.btn_llamar.PerformClick())
        ' Takes the first two enabled operations assigned to operator 1, in alphabetical order;
        ' nombres(1) below needs at least two.
        Dim nombres = Sql("SELECT TOP (2) operaciones.operacion FROM operaciones INNER JOIN operacionesoperador ON operacionesoperador.idoperacion = operaciones.id WHERE operacionesoperador.idoperador = 1 AND operaciones.habilitado = 1 ORDER BY operaciones.operacion").
            Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToList()
        For Each nombre In nombres
            ' Each pass opens the dialog modally, picks one operation and accepts, waiting for the
            ' click before the next pass.
            Dim clic = Comenzar(Sub() f.btnOperacion.PerformClick())
            Dim lista = Esperar(Of frmListaOperaciones)()
            ClicEnLista(lista.listOperaciones, nombre)
            EnUI(Sub() lista.btnAceptar.PerformClick())
            Terminar(clic)
        Next
        ' Records follow the order chosen, by id, and column 1 of the grid lists them the same
        ' way.
        Assert.Equal(nombres, Sql("SELECT textoOperacion FROM ticketoperaciones WHERE idticket = @p0 AND idoperador = 1 ORDER BY id", id).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToList())
        Assert.Equal(nombres, EnUI(Function() f.gridOperaciones.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToList()))
        Assert.Equal(nombres(1), f.textoOperacionSeleccionada)

        Dim cancelar = Comenzar(Sub() f.btnOperacion.PerformClick())
        Dim otra = Esperar(Of frmListaOperaciones)()
        EnUI(Sub() otra.btnCancelar.PerformClick())
        Terminar(cancelar)
        ' Cancelling the dialog adds no third record.
        Assert.Equal(2, CInt(Valor("SELECT COUNT(*) FROM ticketoperaciones WHERE idticket = @p0", id)))
    End Sub
End Class
