Imports FilaVirtual_Operador

''' <summary>Call next, call this ticket, call again, finish and discard.</summary>
Public Class AtencionTests

    Private Shared Function Estado(id As Integer) As DataRow
        ' Reads back the columns these tests check for one ticket; Rows(0) throws when no ticket
        ' has that id, so a missing ticket fails the test here.
        Return Sql("SELECT estado, idpuesto, idpersona, atendido, finalizado, descartado, operacion, datocliente FROM tickets WHERE id = @p0", id).Rows(0)
    End Function

    <Fact>
    Public Sub Llamar_atiende_el_mas_antiguo_y_lo_pone_en_pantalla()
        Preparar()
        ' With atender_prioridad off, the priority flag must not reorder the queue, so the oldest
        ' waiting ticket is the one called.
        Sql("UPDATE puestos SET atender_prioridad = 0 WHERE id = 1")
        NuevoTicket("A002", minutos:=4, prioridad:=True)
        ' A001 was issued 9 minutes ago and the priority A002 only 4, so oldest-first picks A001
        ' even though A002 is priority.
        Dim id = NuevoTicket("A001", minutos:=9)
        Dim f = Abrir()
        EnUI(Sub() f.btn_llamar.PerformClick())
        Dim t = Estado(id)
        Assert.Equal("ATENDIENDO", t("estado"))
        Assert.Equal(1, t("idpuesto"))
        Assert.Equal(1, t("idpersona"))
        Assert.False(IsDBNull(t("atendido")))
        ' The called ticket must also land in temp_tickets_atendidos with its number, and with the
        ' puesto written as "Puesto: " followed by the puesto's name.
        Dim pantalla = Sql("SELECT nroticket, puesto FROM temp_tickets_atendidos WHERE idticket = @p0", id)
        Assert.Equal("A001", pantalla.Rows(0)("nroticket"))
        Assert.Equal("Puesto: " & CStr(Valor("SELECT nombre FROM puestos WHERE id = 1")), pantalla.Rows(0)("puesto"))
        Assert.Same(f.tabTicket, EnUI(Function() f.tabPrincipal.SelectedTab))
        Assert.Equal("A001", EnUI(Function() f.lbl_ticket.Text))
        Assert.Equal("ATENDIENDO", EnUI(Function() f.lbl_estado.Text))
    End Sub

    <Fact>
    Public Sub Llamar_en_un_puesto_que_atiende_prioridad_toma_primero_la_prioritaria()
        Preparar()
        ' With the flag on, P001, issued only 2 minutes ago, is called before A001 at 9 minutes,
        ' because P001 is priority and A001's NULL counts as not priority.
        Sql("UPDATE puestos SET atender_prioridad = 1 WHERE id = 1")
        ' A ticket whose priority the kiosk left NULL counts as not priority.
        Sql("UPDATE tickets SET prioridad = NULL WHERE id = @p0", NuevoTicket("A001", minutos:=9))
        Dim id = NuevoTicket("P001", minutos:=2, prioridad:=True)
        Dim f = Abrir()
        EnUI(Sub() f.btn_llamar.PerformClick())
        ' The flag is reset before the asserts, so a failing assert still leaves puesto 1 the way
        ' the other tests expect it.
        Sql("UPDATE puestos SET atender_prioridad = 0 WHERE id = 1")
        Assert.Equal("ATENDIENDO", Estado(id)("estado"))
        Assert.Equal("P001", EnUI(Function() f.lbl_ticket.Text))
    End Sub

    <Fact>
    Public Sub Llamar_sin_tickets_en_espera_lo_dice_y_no_cambia_nada()
        Preparar()
        ' The only waiting ticket is assigned to puesto 2, so puesto 1 has nothing to call; the
        ' resulting message box is why the click runs through Comenzar and is closed before
        ' Terminar.
        Dim otro = NuevoTicket("C001", idpuesto:=2)
        Dim f = Abrir()
        Dim clic = Comenzar(Sub() f.btn_llamar.PerformClick())
        Assert.Contains("No hay tickets en espera", CerrarMensaje())
        Terminar(clic)
        Assert.Equal("EN ESPERA", Estado(otro)("estado"))
        ' Nothing reaches the screen table and the form stays on the waiting list.
        Assert.Equal(0, CInt(Valor("SELECT COUNT(*) FROM temp_tickets_atendidos")))
        Assert.Same(f.tabFila, EnUI(Function() f.tabPrincipal.SelectedTab))
    End Sub

    <Fact>
    Public Sub Llamar_este_ticket_atiende_el_elegido_en_la_lista()
        Preparar()
        NuevoTicket("A001", minutos:=9)
        Dim id = NuevoTicket("A002", minutos:=3)
        Dim f = Abrir()
        ' A002 is newer than A001, so calling it from the context menu bypasses the oldest-first
        ' order; item 0 is "Llamar este ticket".
        ClicEnLista(f.listTickets, "A002", MouseButtons.Right)
        EnUI(Sub() f.menuEmergente.Items(0).PerformClick())
        Assert.Equal("ATENDIENDO", Estado(id)("estado"))
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM temp_tickets_atendidos WHERE idticket = @p0", id)))
        Assert.Equal("A002", EnUI(Function() f.lbl_ticket.Text))
    End Sub

    <Fact>
    Public Sub Llamar_otra_vez_lo_vuelve_a_poner_en_pantalla()
        Preparar()
        Dim id = NuevoTicket("A001")
        Dim f = Abrir()
        EnUI(Sub() f.btn_llamar.PerformClick())
        ' Clearing the table first means the count below only sees rows written by the repeat
        ' calls; two clicks must still leave a single row.
        Sql("DELETE FROM temp_tickets_atendidos")
        EnUI(Sub() f.btn_llamar_otravez.PerformClick())
        EnUI(Sub() f.btn_llamar_otravez.PerformClick())
        Assert.Equal(1, CInt(Valor("SELECT COUNT(*) FROM temp_tickets_atendidos WHERE idticket = @p0 AND nroticket = 'A001'", id)))
    End Sub

    <Fact>
    Public Sub Finalizar_lo_deja_finalizado_cierra_sus_operaciones_y_vuelve_a_la_lista()
        Preparar()
        Dim id = NuevoTicket("A001")
        ' A002 stays waiting, which is why the count label shows 1 after finishing.
        NuevoTicket("A002", minutos:=1)
        Dim f = Abrir()
        EnUI(Sub() f.btn_llamar.PerformClick())
        ' An operation left open, with no horafinal, that finishing must close.
        Sql("INSERT INTO ticketoperaciones (idticket, idoperador, idservicio, idoperacion, textoOperacion, horainicio) VALUES (@p0, 1, 'CAJA', 1, 'Consulta', GETDATE())", id)
        ' The selected operation text is what finishing copies into tickets.operacion, compared
        ' below after trimming.
        EnUI(Sub() f.textoOperacionSeleccionada = "Consulta")
        EnUI(Sub() f.btn_finalizar.PerformClick())
        Dim t = Estado(id)
        Assert.Equal("FINALIZADO", t("estado"))
        Assert.False(IsDBNull(t("finalizado")))
        Assert.Equal("Consulta", CStr(t("operacion")).Trim())
        Assert.Equal(0, CInt(Valor("SELECT COUNT(*) FROM ticketoperaciones WHERE idticket = @p0 AND horafinal IS NULL", id)))
        Assert.Same(f.tabFila, EnUI(Function() f.tabPrincipal.SelectedTab))
        Assert.Equal("1", EnUI(Function() f.cantidadTicketsLbl.Text))
    End Sub

    <Fact>
    Public Sub Finalizar_pide_el_codigo_del_cliente_cuando_se_solicita()
        Preparar()
        ' With solicitarInfoCliente on, finishing opens a form titled after the ticket that asks
        ' for the client's code, so the click runs through Comenzar until that form is answered.
        Settings.solicitarInfoCliente = True
        Dim id = NuevoTicket("A001")
        Dim f = Abrir()
        EnUI(Sub() f.btn_llamar.PerformClick())
        Dim clic = Comenzar(Sub() f.btn_finalizar.PerformClick())
        Dim pregunta = Esperar(Of Form)(Function(x) x.Text.StartsWith("Finalizar ticket A001"))
        EnUI(Sub()
                 Todos(pregunta).OfType(Of TextBox)().First().Text = "CLI-42"
                 Todos(pregunta).OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
             End Sub)
        Terminar(clic)
        Settings.solicitarInfoCliente = False
        Assert.Equal("CLI-42", CStr(Estado(id)("datocliente")).Trim())
    End Sub

    ''' <summary>
    ''' Depth-first: each control is followed by all its descendants, and a control with no children
    ''' adds nothing after itself, which ends the recursion.
    ''' </summary>
    Private Shared Function Todos(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(Todos(x)))
    End Function

    <Fact>
    Public Sub Descartar_descarta_el_ticket_en_atencion()
        Preparar()
        Dim id = NuevoTicket("A001")
        Dim f = Abrir()
        EnUI(Sub() f.btn_llamar.PerformClick())
        ' Discarding the ticket in attention stamps descartado and returns the form to the waiting
        ' list.
        EnUI(Sub() f.btn_descartar.PerformClick())
        Assert.Equal("DESCARTADO", Estado(id)("estado"))
        Assert.False(IsDBNull(Estado(id)("descartado")))
        Assert.Same(f.tabFila, EnUI(Function() f.tabPrincipal.SelectedTab))
    End Sub

    <Fact>
    Public Sub Descartar_desde_el_menu_descarta_el_elegido_y_actualiza_la_lista()
        Preparar()
        Dim primero = NuevoTicket("A001", minutos:=9)
        Dim id = NuevoTicket("A002", minutos:=3)
        Dim f = Abrir()
        ClicEnLista(f.listTickets, "A002", MouseButtons.Right)
        ' Item 1 is "Descartar ticket"; only the chosen A002 is discarded while A001 stays
        ' waiting, so the count drops to 1.
        EnUI(Sub() f.menuEmergente.Items(1).PerformClick())
        Assert.Equal("DESCARTADO", Estado(id)("estado"))
        Assert.Equal("EN ESPERA", Estado(primero)("estado"))
        Assert.Equal("1", EnUI(Function() f.cantidadTicketsLbl.Text))
    End Sub
End Class
