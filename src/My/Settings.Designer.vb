Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "17.13.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "Funcionalidad para autoguardar de My.Settings"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property idusuario() As Integer
            Get
                Return CType(Me("idusuario"),Integer)
            End Get
            Set
                Me("idusuario") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property idticket() As Integer
            Get
                Return CType(Me("idticket"),Integer)
            End Get
            Set
                Me("idticket") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property servicio() As String
            Get
                Return CType(Me("servicio"),String)
            End Get
            Set
                Me("servicio") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property nombre_empresa() As String
            Get
                Return CType(Me("nombre_empresa"),String)
            End Get
            Set
                Me("nombre_empresa") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property texto1() As String
            Get
                Return CType(Me("texto1"),String)
            End Get
            Set
                Me("texto1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property texto2() As String
            Get
                Return CType(Me("texto2"),String)
            End Get
            Set
                Me("texto2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property relacion_prioridad() As Integer
            Get
                Return CType(Me("relacion_prioridad"),Integer)
            End Get
            Set
                Me("relacion_prioridad") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property habilitar_prioridad() As Boolean
            Get
                Return CType(Me("habilitar_prioridad"),Boolean)
            End Get
            Set
                Me("habilitar_prioridad") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property caja_prefijo() As String
            Get
                Return CType(Me("caja_prefijo"),String)
            End Get
            Set
                Me("caja_prefijo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property plataforma_prefijo() As String
            Get
                Return CType(Me("plataforma_prefijo"),String)
            End Get
            Set
                Me("plataforma_prefijo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property cajatarjeta_prefijo() As String
            Get
                Return CType(Me("cajatarjeta_prefijo"),String)
            End Get
            Set
                Me("cajatarjeta_prefijo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property plataformatarjeta_prefijo() As String
            Get
                Return CType(Me("plataformatarjeta_prefijo"),String)
            End Get
            Set
                Me("plataformatarjeta_prefijo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property conexion() As String
            Get
                Return CType(Me("conexion"),String)
            End Get
            Set
                Me("conexion") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property idpuesto() As Integer
            Get
                Return CType(Me("idpuesto"),Integer)
            End Get
            Set
                Me("idpuesto") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property siempreVisible() As String
            Get
                Return CType(Me("siempreVisible"),String)
            End Get
            Set
                Me("siempreVisible") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SELDARIA")>  _
        Public Property empresa() As String
            Get
                Return CType(Me("empresa"),String)
            End Get
            Set
                Me("empresa") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property atender_prioridad() As Boolean
            Get
                Return CType(Me("atender_prioridad"),Boolean)
            End Get
            Set
                Me("atender_prioridad") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property grabarAudio() As Boolean
            Get
                Return CType(Me("grabarAudio"),Boolean)
            End Get
            Set
                Me("grabarAudio") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property emergenteTiempo() As Integer
            Get
                Return CType(Me("emergenteTiempo"),Integer)
            End Get
            Set
                Me("emergenteTiempo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property solicitarInfoCliente() As Boolean
            Get
                Return CType(Me("solicitarInfoCliente"),Boolean)
            End Get
            Set
                Me("solicitarInfoCliente") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property autenticar_windows() As Boolean
            Get
                Return CType(Me("autenticar_windows"),Boolean)
            End Get
            Set
                Me("autenticar_windows") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property solicitar_rol() As Boolean
            Get
                Return CType(Me("solicitar_rol"),Boolean)
            End Get
            Set
                Me("solicitar_rol") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("FILAS")>  _
        Public Property rol() As String
            Get
                Return CType(Me("rol"),String)
            End Get
            Set
                Me("rol") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("30")>  _
        Public Property mostrar_ticket_rojo() As Integer
            Get
                Return CType(Me("mostrar_ticket_rojo"),Integer)
            End Get
            Set
                Me("mostrar_ticket_rojo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("25")>  _
        Public Property mostrar_ticket_amarillo() As Integer
            Get
                Return CType(Me("mostrar_ticket_amarillo"),Integer)
            End Get
            Set
                Me("mostrar_ticket_amarillo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property timer_ticketslimite() As Integer
            Get
                Return CType(Me("timer_ticketslimite"),Integer)
            End Get
            Set
                Me("timer_ticketslimite") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property urladmin() As String
            Get
                Return CType(Me("urladmin"),String)
            End Get
            Set
                Me("urladmin") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property urlreportes() As String
            Get
                Return CType(Me("urlreportes"),String)
            End Get
            Set
                Me("urlreportes") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Puesto:")>  _
        Public Property textopuesto() As String
            Get
                Return CType(Me("textopuesto"),String)
            End Get
            Set
                Me("textopuesto") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("EvteVan_FilaVirtual_Operador_Logs")>  _
        Public Property logs() As String
            Get
                Return CType(Me("logs"),String)
            End Get
            Set
                Me("logs") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Right")>  _
        Public Property appBarEdge() As Global.tip2tail.WinFormAppBarLib.AppBarEdge
            Get
                Return CType(Me("appBarEdge"),Global.tip2tail.WinFormAppBarLib.AppBarEdge)
            End Get
            Set
                Me("appBarEdge") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property llamadoAutomaticoHabilitar() As Boolean
            Get
                Return CType(Me("llamadoAutomaticoHabilitar"),Boolean)
            End Get
            Set
                Me("llamadoAutomaticoHabilitar") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property llamadoAutomaticoTimer() As Integer
            Get
                Return CType(Me("llamadoAutomaticoTimer"),Integer)
            End Get
            Set
                Me("llamadoAutomaticoTimer") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property grabarDeviceIndex() As Integer
            Get
                Return CType(Me("grabarDeviceIndex"),Integer)
            End Get
            Set
                Me("grabarDeviceIndex") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property usuario() As String
            Get
                Return CType(Me("usuario"),String)
            End Get
            Set
                Me("usuario") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("1")>  _
        Public Property idsucursal() As String
            Get
                Return CType(Me("idsucursal"),String)
            End Get
            Set
                Me("idsucursal") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property grabarAudioRutaArchivos() As String
            Get
                Return CType(Me("grabarAudioRutaArchivos"),String)
            End Get
            Set
                Me("grabarAudioRutaArchivos") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Evtevan_Filascontrol_audios")>  _
        Public Property grabarAudioCarpeta() As String
            Get
                Return CType(Me("grabarAudioCarpeta"),String)
            End Get
            Set
                Me("grabarAudioCarpeta") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property mostrartelefono() As Boolean
            Get
                Return CType(Me("mostrartelefono"),Boolean)
            End Get
            Set
                Me("mostrartelefono") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property mostrarnombre() As Boolean
            Get
                Return CType(Me("mostrarnombre"),Boolean)
            End Get
            Set
                Me("mostrarnombre") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("http://localhost/audios/upload.php")>  _
        Public Property urlupload() As String
            Get
                Return CType(Me("urlupload"),String)
            End Get
            Set
                Me("urlupload") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("15000")>  _
        Public Property timerActualizarConectados() As Integer
            Get
                Return CType(Me("timerActualizarConectados"),Integer)
            End Get
            Set
                Me("timerActualizarConectados") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property mostrarTabConfiguracion() As Boolean
            Get
                Return CType(Me("mostrarTabConfiguracion"),Boolean)
            End Get
            Set
                Me("mostrarTabConfiguracion") = value
            End Set
        End Property
        
        <Global.System.Configuration.ApplicationScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.SpecialSettingAttribute(Global.System.Configuration.SpecialSetting.ConnectionString),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Data Source=localhost\sqlexpress;Initial Catalog=colavirtual;Persist Security Info="& _ 
            "True;User ID=sa;Encrypt=False;Trust Server Certificate=True")>  _
        Public ReadOnly Property colavirtualConnectionString() As String
            Get
                Return CType(Me("colavirtualConnectionString"),String)
            End Get
        End Property
        
        Public WriteOnly Property ConnectionString() As String
            Set
                My.Settings("colavirtualConnectionString") = value
                My.Settings.Save()
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.FilaVirtual_Operador.My.MySettings
            Get
                Return Global.FilaVirtual_Operador.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
