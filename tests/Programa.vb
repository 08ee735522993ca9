Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Threading
Imports FilaVirtual_Operador

''' <summary>
''' Runs the program's forms on one UI thread, as the program does (frmMain is its default instance),
''' answers the dialogs they open, and reads the database through the SQL Server stand-in.
''' </summary>
Friend Module Programa
    Private contexto As Control
    Private ReadOnly cadena As String = ConfigurationManager.ConnectionStrings("FilaVirtual_Operador.My.MySettings.colavirtualConnectionString").ConnectionString

    ''' <summary>Under the test runner Mono reads no applicationSettings: the program gets the same connection string from them.</summary>
    Sub New()
        Settings("colavirtualConnectionString") = cadena
    End Sub

    Private Sub IniciarHilo()
        If contexto IsNot Nothing Then Return
        Dim listo As New ManualResetEvent(False)
        Dim hilo As New Thread(Sub()
                                   contexto = New Control
                                   contexto.CreateControl()
                                   listo.Set()
                                   Application.Run()
                               End Sub)
        hilo.SetApartmentState(ApartmentState.STA)
        hilo.IsBackground = True
        hilo.Start()
        listo.WaitOne()
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() Detener(hilo)
    End Sub

    ''' <summary>Before the runner unloads the tests, disposes the forms and ends the UI thread, so that no window is left painting.</summary>
    Private Sub Detener(hilo As Thread)
        EnUI(Sub()
                 For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                     f.Dispose()
                 Next
                 Application.ExitThread()
             End Sub)
        hilo.Join()
    End Sub

    Public Function EnUI(Of T)(f As Func(Of T)) As T
        IniciarHilo()
        Return contexto.Invoke(f)
    End Function

    Public Sub EnUI(a As Action)
        IniciarHilo()
        contexto.Invoke(a)
    End Sub

    ''' <summary>Starts on the UI thread an action that opens a modal dialog; Terminar waits for it.</summary>
    Public Function Comenzar(a As Action) As IAsyncResult
        IniciarHilo()
        Return contexto.BeginInvoke(a)
    End Function

    Public Sub Terminar(r As IAsyncResult)
        contexto.EndInvoke(r)
    End Sub

    Public ReadOnly Property Principal As frmMain
        Get
            Return EnUI(Function() Global.FilaVirtual_Operador.My.MyProject.Forms.frmMain)
        End Get
    End Property

    Public ReadOnly Property Settings As Global.FilaVirtual_Operador.My.MySettings
        Get
            Return Global.FilaVirtual_Operador.My.MySettings.Default
        End Get
    End Property

    ''' <summary>Waits for a shown form that matches and returns it.</summary>
    Public Function Esperar(Of T As Form)(Optional condicion As Func(Of T, Boolean) = Nothing) As T
        For i = 1 To 200
            Dim f As T = EnUI(Function() Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible AndAlso (condicion Is Nothing OrElse condicion(x))))
            If f IsNot Nothing Then Return f
            Thread.Sleep(50)
        Next
        Throw New TimeoutException("No se abrió " & GetType(T).Name)
    End Function

    ''' <summary>Waits for a message box, closes it and returns its caption and text.</summary>
    Public Function CerrarMensaje() As String
        Dim caja As Form = Esperar(Of Form)(Function(f) f.GetType().Name = "MessageBoxForm")
        Return EnUI(Function()
                        Dim texto As String = caja.Text
                        For Each campo In caja.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance)
                            If campo.FieldType Is GetType(String) Then texto &= " | " & CStr(campo.GetValue(caja))
                        Next
                        caja.Close()
                        Return texto
                    End Function)
    End Function

    ''' <summary>Opens frmMain as the program does, from the current settings, after closing the open one.</summary>
    Public Function Abrir() As frmMain
        Cerrar()
        Terminar(Comenzar(Sub() Principal.Show()))
        Return Principal
    End Function

    Public Sub Cerrar()
        EnUI(Sub()
                 For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                     f.Close()
                 Next
             End Sub)
    End Sub

    ''' <summary>A private member of the form (a field, or a control held by a WithEvents property).</summary>
    Public Function Miembro(Of T)(objeto As Object, nombre As String) As T
        Const todos = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance
        Dim p = objeto.GetType().GetProperty(nombre, todos)
        Return EnUI(Function() If(p IsNot Nothing, p.GetValue(objeto), objeto.GetType().GetField(nombre, todos).GetValue(objeto)))
    End Function

    ''' <summary>Runs a handler of the form on the UI thread, as its event does.</summary>
    Public Sub Manejar(objeto As Object, nombre As String)
        Dim metodo = objeto.GetType().GetMethod(nombre, BindingFlags.NonPublic Or BindingFlags.Instance)
        EnUI(Sub() metodo.Invoke(objeto, {objeto, EventArgs.Empty}))
    End Sub

    ''' <summary>Clicks a control or menu item of the form on the UI thread.</summary>
    Public Sub Clic(objeto As Object, nombre As String)
        Dim control As Object = Miembro(Of Object)(objeto, nombre)
        EnUI(Sub() control.PerformClick())
    End Sub

    ''' <summary>Selects an item of a ListView and releases the mouse over it, as a click does.</summary>
    Public Sub ClicEnLista(lista As ListView, texto As String, Optional boton As MouseButtons = MouseButtons.Left)
        EnUI(Sub()
                 Dim item = lista.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = texto)
                 item.Selected = True
                 Dim b = item.Bounds
                 GetType(Control).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).
                     Invoke(lista, {New MouseEventArgs(boton, 1, b.X + 5, b.Y + b.Height \ 2, 0)})
             End Sub)
    End Sub

    ''' <summary>Runs T-SQL with @p0, @p1… through the stand-in and returns its first result.</summary>
    Public Function Sql(texto As String, ParamArray valores() As Object) As DataTable
        Using cn As New SqlConnection(cadena), cmd As New SqlCommand(texto, cn)
            For i = 0 To valores.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(valores(i), DBNull.Value))
            Next
            Dim tabla As New DataTable
            cn.Open()
            tabla.Load(cmd.ExecuteReader())
            Return tabla
        End Using
    End Function

    Public Function Valor(texto As String, ParamArray valores() As Object) As Object
        Dim tabla = Sql(texto, valores)
        Return If(tabla.Rows.Count = 0, Nothing, tabla.Rows(0)(0))
    End Function

    ''' <summary>Issues a waiting ticket, as the kiosk does, emitted some minutes ago; returns its id.</summary>
    Public Function NuevoTicket(nro As String, Optional minutos As Integer = 5, Optional prioridad As Boolean = False,
                                Optional idpuesto As Integer = 0, Optional servicio As String = "CAJA") As Integer
        Return CInt(Valor("INSERT INTO tickets (nroticket, servicio, prioridad, emitido, estado, idpuesto, idpantalla, numerocliente, textocliente) " &
                          "VALUES (@p0, @p1, @p2, DATEADD(minute, -@p3, GETDATE()), 'EN ESPERA', @p4, 1, @p5, @p6); SELECT SCOPE_IDENTITY()",
                          nro, servicio, prioridad, minutos, idpuesto, "099" & nro, "Cliente " & nro))
    End Function

    ''' <summary>An empty queue and the operator 1 at counter 1, as the tests start.</summary>
    Public Sub Preparar()
        Cerrar()
        Sql("DELETE FROM tickets; DELETE FROM temp_tickets_atendidos; DELETE FROM ticketoperaciones; DELETE FROM pausasoperador")
        Settings.idusuario = 1
        Settings.usuario = "operador1"
        Settings.idpuesto = 1
        Settings.solicitarInfoCliente = False
        Settings.mostrartelefono = True
        Settings.mostrarnombre = False
    End Sub
End Module
