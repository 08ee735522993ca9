Option Strict Off
Option Explicit On

Partial Public Class ds_cajero
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ticketoperacionesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettextoOperacionNull()
            Me(Me.tableticketoperaciones.textoOperacionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class configuracionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableconfiguracion = CType(Me.Table,configuracionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableconfiguracion.idColumn),Integer)
            End Get
            Set
                Me(Me.tableconfiguracion.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property empresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.empresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'empresa' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.empresaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property sucursal() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.sucursalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sucursal' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.sucursalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property licencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.licenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'licencia' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.licenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property urlAdmin() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.urlAdminColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'urlAdmin' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.urlAdminColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property urlReportes() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.urlReportesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'urlReportes' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.urlReportesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property urlUpload() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.urlUploadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'urlUpload' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.urlUploadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property habilitarprioridad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.habilitarprioridadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'habilitarprioridad' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.habilitarprioridadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property relacionprioridad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.relacionprioridadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'relacionprioridad' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.relacionprioridadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property operador_autenticacion_windows() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.operador_autenticacion_windowsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'operador_autenticacion_windows' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.operador_autenticacion_windowsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property operador_emergente_tiempo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.operador_emergente_tiempoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'operador_emergente_tiempo' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.operador_emergente_tiempoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property operador_grabar_audio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.operador_grabar_audioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'operador_grabar_audio' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.operador_grabar_audioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property operador_grabarAudioCarpeta() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.operador_grabarAudioCarpetaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'operador_grabarAudioCarpeta' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.operador_grabarAudioCarpetaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property operador_llamadoAutomaticoHabilitar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.operador_llamadoAutomaticoHabilitarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'operador_llamadoAutomaticoHabilitar' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.operador_llamadoAutomaticoHabilitarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property operador_llamadoAutomaticoTimer() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.operador_llamadoAutomaticoTimerColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'operador_llamadoAutomaticoTimer' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.operador_llamadoAutomaticoTimerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property operador_logs() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.operador_logsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'operador_logs' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.operador_logsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property operador_mostrar_amarillo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.operador_mostrar_amarilloColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'operador_mostrar_amarillo' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.operador_mostrar_amarilloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property operador_mostrar_rojo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.operador_mostrar_rojoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'operador_mostrar_rojo' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.operador_mostrar_rojoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property operador_mostrarnombre() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.operador_mostrarnombreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'operador_mostrarnombre' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.operador_mostrarnombreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property operador_mostrartelefono() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.operador_mostrartelefonoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'operador_mostrartelefono' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.operador_mostrartelefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property operador_solicitar_rol() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.operador_solicitar_rolColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'operador_solicitar_rol' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.operador_solicitar_rolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property operador_solicitarInfoCliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.operador_solicitarInfoClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'operador_solicitarInfoCliente' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.operador_solicitarInfoClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property operador_textopuesto() As String
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.operador_textopuestoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'operador_textopuesto' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.operador_textopuestoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property operador_timerActualizarConectados() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.operador_timerActualizarConectadosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'operador_timerActualizarConectados' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.operador_timerActualizarConectadosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property operador_timerTicketsLimite() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.operador_timerTicketsLimiteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'operador_timerTicketsLimite' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.operador_timerTicketsLimiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property operador_mostrarTabConfiguracion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableconfiguracion.operador_mostrarTabConfiguracionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'operador_mostrarTabConfiguracion' de la tabla 'configuracion' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableconfiguracion.operador_mostrarTabConfiguracionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsempresaNull() As Boolean
            Return Me.IsNull(Me.tableconfiguracion.empresaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetempresaNull()
            Me(Me.tableconfiguracion.empresaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IssucursalNull() As Boolean
            Return Me.IsNull(Me.tableconfiguracion.sucursalColumn)
        End Function
    End Class
    
End Class
