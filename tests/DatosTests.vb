Imports System.Data.SqlClient
Imports FilaVirtual_Operador
Imports FilaVirtual_Operador.ds_cajeroTableAdapters

''' <summary>The program's TableAdapters against the SQL Server stand-in, as the program calls them.</summary>
Public Class DatosTests

    <Fact>
    Public Sub Un_procedimiento_con_parametros_acepta_el_ticket()
        Preparar()
        Dim id = NuevoTicket("A001")
        ' The arguments are the puesto (2), the person (1) and the ticket; the procedure is
        ' expected to report 2 affected rows.
        Dim filas = New consultas().aceptarTicket(2, 1, id)
        Assert.Equal(2, filas)
        Dim t = Sql("SELECT estado, idpuesto, idpersona FROM tickets WHERE id = @p0", id).Rows(0)
        ' Every column is turned into a string so all three fit one array for the comparison.
        Assert.Equal({"ATENDIENDO", "2", "1"}, {CStr(t(0)), CStr(t(1)), CStr(t(2))})
    End Sub

    <Fact>
    Public Sub El_ultimo_ticket_sin_finalizar_es_el_de_hoy_de_ese_operador()
        Preparar()
        ' A001 was issued a day and 5 minutes ago and marked attended at issue time, so only A002
        ' is person 1's unfinished ticket from today; A003 belongs to person 2.
        Dim ayer = NuevoTicket("A001", minutos:=60 * 24 + 5)
        Dim hoy = NuevoTicket("A002")
        Dim otro = NuevoTicket("A003")
        Sql("UPDATE tickets SET estado = 'ATENDIENDO', idpersona = 1, atendido = emitido WHERE id IN (@p0, @p1); UPDATE tickets SET estado = 'ATENDIENDO', idpersona = 2, atendido = GETDATE() WHERE id = @p2", ayer, hoy, otro)
        Assert.Equal(hoy, New consultas().traerUltimoTicketSinFinalizar(1))
        Sql("UPDATE tickets SET estado = 'FINALIZADO', finalizado = GETDATE() WHERE id = @p0", hoy)
        ' Once A002 is finished, person 1 has no qualifying ticket and the query returns Nothing.
        Assert.Null(New consultas().traerUltimoTicketSinFinalizar(1))
    End Sub

    <Fact>
    Public Sub Iniciar_pausa_devuelve_el_id_nuevo()
        Preparar()
        ' The insert returns the new pause's id, which must match the stored row.
        Dim id = New pausasoperadorTableAdapter().IniciarPausa("1", 1, 1, "operador1", "BAÑO")
        Assert.Equal(id, CInt(Valor("SELECT idpausa FROM pausasoperador WHERE motivo = 'BAÑO'")))
        Dim pausas = New pausasoperadorTableAdapter().GetData()
        Assert.Equal(Date.Today, pausas.Single().iniciado.Date)
        Assert.True(pausas.Single().IsfinalizadoNull())
        Dim adaptador = New pausasoperadorTableAdapter()
        adaptador.IniciarPausa("1", 2, 2, "operador2", "BAÑO")
        ' With person 1's pause finished and person 2's left open, the pending-today lookup is
        ' expected to give 1 for person 2 and 0 for person 1.
        adaptador.FinalizarPausa(1)
        Assert.Equal(1, New consultas().traerPausaOperadorPendienteHoy(2))
        Assert.Equal(0, New consultas().traerPausaOperadorPendienteHoy(1))
    End Sub

    <Fact>
    Public Sub Los_puestos_habilitados_llegan_con_sus_columnas_booleanas()
        ' This test runs without Preparar, so the flag is set only around the read and reset
        ' before any assert can fail.
        Sql("UPDATE puestos SET atender_prioridad = 1 WHERE id = 2")
        Dim puestos = New puestosTableAdapter().GetDataByHabilitados()
        Sql("UPDATE puestos SET atender_prioridad = 0 WHERE id = 2")
        Assert.Equal(CInt(Valor("SELECT COUNT(*) FROM puestos WHERE habilitada = 1")), puestos.Count)
        ' The bit columns come back as Booleans: puesto 2 reads true, and every row returned is
        ' habilitada.
        Assert.True(puestos.FindByid(2).atender_prioridad)
        Assert.True(puestos.All(Function(p) p.habilitada))
    End Sub

    <Fact>
    Public Sub Un_error_de_sql_llega_como_SqlException()
        ' Database errors reach the caller as SqlException, with the server's message naming the
        ' table.
        Dim ex = Assert.Throws(Of SqlException)(Function() Sql("SELECT nada FROM tabla_que_no_existe"))
        Assert.Contains("tabla_que_no_existe", ex.Message)
    End Sub
End Class
