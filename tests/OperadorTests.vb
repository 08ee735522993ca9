Imports FilaVirtual_Operador

''' <summary>Pause and continue, the configuration tab and the audio test.</summary>
Public Class OperadorTests

    <Fact>
    Public Sub Pausar_registra_el_motivo_y_continuar_la_finaliza()
        Preparar()
        Dim f = Abrir()
        ' The first pause reason: its descripcion is what the list shows, and its valor is what
        ' gets stored as the motivo.
        Dim motivo = Sql("SELECT descripcion, valor FROM parametros WHERE tabla = 'ATENCION' AND campo = 'PAUSAS'").Rows(0)
        ' The menu opens frmMotivoPausa modally, so the click runs through Comenzar until the
        ' dialog is answered.
        Dim clic = Comenzar(Sub() f.MenupausarAtención.PerformClick())
        Dim lista = Esperar(Of frmMotivoPausa)()
        ClicEnLista(lista.listParametros, CStr(motivo("descripcion")))
        EnUI(Sub() lista.btnAceptar.PerformClick())
        Terminar(clic)
        Dim pausa = Sql("SELECT idpausa, motivo, idpuesto, finalizado FROM pausasoperador WHERE idusuario = 1").Rows(0)
        Assert.Equal(motivo("valor"), pausa("motivo"))
        Assert.Equal(1, pausa("idpuesto"))
        Assert.True(IsDBNull(pausa("finalizado")))
        ' The id the form keeps in its private field must be the one just inserted.
        Assert.Equal(CInt(pausa("idpausa")), Miembro(Of Integer)(f, "xidpausaoperador"))
        ' While paused, the disconnected label and the continue item replace their counterparts;
        ' continuing swaps them back and stamps finalizado.
        Assert.True(EnUI(Function() f.desconectadoStatusLabel.Available AndAlso Not f.conectadoStatuslabel.Available))
        Assert.True(EnUI(Function() f.MenuContinuarAtencion.Available AndAlso Not f.MenupausarAtención.Available))

        EnUI(Sub() f.MenuContinuarAtencion.PerformClick())
        Assert.False(IsDBNull(Valor("SELECT finalizado FROM pausasoperador WHERE idusuario = 1")))
        Assert.True(EnUI(Function() f.conectadoStatuslabel.Available AndAlso f.MenupausarAtención.Available))
    End Sub

    <Fact>
    Public Sub Cancelar_el_motivo_no_pausa()
        Preparar()
        Dim f = Abrir()
        Dim clic = Comenzar(Sub() f.MenupausarAtención.PerformClick())
        Dim lista = Esperar(Of frmMotivoPausa)()
        EnUI(Sub() lista.btnCancelar.PerformClick())
        Terminar(clic)
        ' Cancelling the reason list inserts no pause and leaves the operator shown as connected.
        Assert.Equal(0, CInt(Valor("SELECT COUNT(*) FROM pausasoperador")))
        Assert.True(EnUI(Function() f.conectadoStatuslabel.Available))
    End Sub

    <Fact>
    Public Sub Guardar_la_configuracion_la_deja_en_los_settings_y_la_lista_la_sigue()
        Preparar()
        NuevoTicket("A001")
        Dim f = Abrir()
        EnUI(Sub() f.tabPrincipal.SelectedTab = f.tabConfig)
        Assert.True(EnUI(Function() f.mostrarTelefonoEnListaTickets.Checked))
        EnUI(Sub()
                 f.mostrarTelefonoEnListaTickets.Checked = False
                 f.mostrarNombreEnListaTickets.Checked = True
                 f.numSegundosLlamarAutomaticam.Value = 7
                 f.txtgrabarAudiosRutaArchivos.Text = "/tmp/grabaciones"
             End Sub)
        ' Button4 drops the unsaved edits, so the phone checkbox returns to its saved true value;
        ' the same edits are then made again before Button2 saves them.
        EnUI(Sub() f.Button4.PerformClick())
        Assert.True(EnUI(Function() f.mostrarTelefonoEnListaTickets.Checked))

        EnUI(Sub()
                 f.mostrarTelefonoEnListaTickets.Checked = False
                 f.mostrarNombreEnListaTickets.Checked = True
                 f.numSegundosLlamarAutomaticam.Value = 7
                 f.txtgrabarAudiosRutaArchivos.Text = "/tmp/grabaciones"
             End Sub)
        EnUI(Sub() f.Button2.PerformClick())
        Assert.False(Settings.mostrartelefono)
        Assert.True(Settings.mostrarnombre)
        Assert.Equal(7, Settings.llamadoAutomaticoTimer)
        Assert.Equal("/tmp/grabaciones", Settings.grabarAudioRutaArchivos)
        ' With the phone hidden and the name shown, the refreshed list has an empty phone column
        ' and the client's name in the next one.
        Dim fila = EnUI(Function() f.listTickets.Items(0).SubItems(2).Text & "|" & f.listTickets.Items(0).SubItems(3).Text)
        Assert.Equal("|Cliente A001", fila)
        ' A new MySettings instance reads 7, so the value was saved and not only changed in
        ' memory.
        Assert.Equal(7, New Global.FilaVirtual_Operador.My.MySettings().llamadoAutomaticoTimer)
    End Sub

    <Fact>
    Public Sub Grabar_y_detener_deja_un_wav_en_la_carpeta_con_su_duracion_y_tamano()
        Preparar()
        ' A folder unique to this run; recordings go in its grabarAudioCarpeta subfolder.
        Dim carpeta = IO.Path.Combine(IO.Path.GetTempPath(), "audios_" & Guid.NewGuid().ToString("N"))
        Settings.grabarAudioRutaArchivos = carpeta
        Dim f = Abrir()
        EnUI(Sub() f.tabPrincipal.SelectedTab = f.tabConfig)
        Assert.NotEmpty(EnUI(Function() Miembro(Of ComboBox)(f, "cboAudioSource").Items.Cast(Of Object)().ToList()))
        Clic(f, "cmdRecord")
        ' About 1.2 seconds of recording, which the time label shows as 00:00:01.
        Threading.Thread.Sleep(1200)
        Clic(f, "cmdStop")
        Dim archivo = IO.Directory.GetFiles(IO.Path.Combine(carpeta, Settings.grabarAudioCarpeta), "*.wav").Single()
        Dim bytes = IO.File.ReadAllBytes(archivo)
        Assert.Equal("RIFF", Text.Encoding.ASCII.GetString(bytes, 0, 4))
        Assert.Equal("WAVE", Text.Encoding.ASCII.GetString(bytes, 8, 4))
        ' In a canonical 44-byte WAV header, the Int32 at offset 40 is the data chunk size, and
        ' about one second of audio must fall in this range.
        Assert.InRange(BitConverter.ToInt32(bytes, 40), 16000, 40000)
        Assert.Equal("00:00:01", Miembro(Of Label)(f, "lblTime").Text)
        ' The size label shows whole kilobytes by integer division, so 20,600 bytes gives "20 KB".
        Assert.Equal((bytes.Length \ 1024) & " KB", Miembro(Of Label)(f, "lblSize").Text)
        Assert.True(Miembro(Of Button)(f, "cmdPlayWithDefaultPlayer").Enabled)

        ' Reproducir hands the WAV to the desktop's opener: an xdg-open first on PATH writes down what it was asked to open.
        Dim abridor = IO.Path.Combine(carpeta, "xdg-open")
        ' The fake opener writes its first argument, the file it was asked to open, to a file
        ' named after itself with .abierto added.
        IO.File.WriteAllText(abridor, "#!/bin/sh" & vbLf & "printf '%s' ""$1"" > ""$0.abierto""" & vbLf)
        Process.Start("chmod", "+x " & abridor).WaitForExit()
        ' Putting the folder first on PATH makes this script the opener that is found before any
        ' other.
        Environment.SetEnvironmentVariable("PATH", carpeta & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Clic(f, "cmdPlayWithDefaultPlayer")
        ' The opener runs in another process, so the file is polled every 50 ms for up to 5
        ' seconds; only a non-empty file counts, because it may exist before printf has finished
        ' writing.
        For i = 1 To 100
            If IO.File.Exists(abridor & ".abierto") AndAlso IO.File.ReadAllText(abridor & ".abierto") <> "" Then Exit For
            Threading.Thread.Sleep(50)
        Next
        Assert.Equal(archivo, IO.File.ReadAllText(abridor & ".abierto"))
    End Sub
End Class
