Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MenuInicio = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenupausarAtención = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuContinuarAtencion = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn_llamar = New System.Windows.Forms.Button()
        Me.btn_descartar = New System.Windows.Forms.Button()
        Me.btnTransferir = New Syncfusion.Windows.Forms.Tools.SplitButton()
        Me.menuOpcionServicio = New Syncfusion.Windows.Forms.Tools.toolstripitem()
        Me.menuOpcionVentanilla = New Syncfusion.Windows.Forms.Tools.toolstripitem()
        Me.btnOperacion = New System.Windows.Forms.Button()
        Me.tabPrincipal = New System.Windows.Forms.TabControl()
        Me.tabFila = New System.Windows.Forms.TabPage()
        Me.listTickets = New System.Windows.Forms.ListView()
        Me.nroticket = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.espera = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.numerocliente = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.textocliente = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cantidadTicketsLbl = New System.Windows.Forms.Label()
        Me.tabTicket = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_ticket = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_estado = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblPuesto = New System.Windows.Forms.Label()
        Me.lblCajero = New System.Windows.Forms.Label()
        Me.btn_llamar_otravez = New System.Windows.Forms.Button()
        Me.btn_finalizar = New System.Windows.Forms.Button()
        Me.gridOperaciones = New System.Windows.Forms.DataGridView()
        Me.HorainicioDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextoOperacionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TicketoperacionesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ds_cajero = New FilaVirtual_Operador.ds_cajero()
        Me.tabConfig = New System.Windows.Forms.TabPage()
        Me.configLlamarTicketAuto = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.numSegundosLlamarAutomaticam = New System.Windows.Forms.NumericUpDown()
        Me.mostrarTelefonoEnListaTickets = New System.Windows.Forms.CheckBox()
        Me.mostrarNombreEnListaTickets = New System.Windows.Forms.CheckBox()
        Me.configSiempreVisible = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.config_emergente = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.solicitarCodigoAB = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkGrabarAudio = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtgrabarAudiosRutaArchivos = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboAudioSource = New System.Windows.Forms.ComboBox()
        Me.cmdRecord = New System.Windows.Forms.Button()
        Me.cmdStop = New System.Windows.Forms.Button()
        Me.cmdPlayWithDefaultPlayer = New System.Windows.Forms.Button()
        Me.lblTimeIn = New System.Windows.Forms.Label()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.lblSizeIn = New System.Windows.Forms.Label()
        Me.lblSize = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.tabPuestos = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SfDataGrid1 = New Syncfusion.WinForms.DataGrid.SfDataGrid()
        Me.PuestosOperadoresConectadosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.menuEmergente = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LlamarEsteTicketToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DescartarTicketToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.statusbar1 = New System.Windows.Forms.StatusStrip()
        Me.usuarioStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.puestoStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.conectadoStatuslabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.desconectadoStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.versionStatLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.AudioRecorder1 = New CSAudioRecorder.AudioRecorder(Me.components)
        Me.TicketoperacionesTableAdapter = New FilaVirtual_Operador.ds_cajeroTableAdapters.ticketoperacionesTableAdapter()
        Me.PuestosOperadoresConectadosTableAdapter = New FilaVirtual_Operador.ds_cajeroTableAdapters.puestosOperadoresConectadosTableAdapter()
        Me.MenuStrip1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.tabPrincipal.SuspendLayout()
        Me.tabFila.SuspendLayout()
        Me.tabTicket.SuspendLayout()
        CType(Me.gridOperaciones, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TicketoperacionesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_cajero, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabConfig.SuspendLayout()
        CType(Me.numSegundosLlamarAutomaticam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.config_emergente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.tabPuestos.SuspendLayout()
        CType(Me.PuestosOperadoresConectadosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.menuEmergente.SuspendLayout()
        Me.statusbar1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuInicio})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(424, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'MenuInicio
        '
        Me.MenuInicio.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenupausarAtención, Me.MenuContinuarAtencion})
        Me.MenuInicio.Name = "MenuInicio"
        Me.MenuInicio.Size = New System.Drawing.Size(60, 20)
        Me.MenuInicio.Text = "Atención"
        '
        'MenupausarAtención
        '
        Me.MenupausarAtención.Name = "MenupausarAtención"
        Me.MenupausarAtención.Size = New System.Drawing.Size(180, 22)
        Me.MenupausarAtención.Text = "Pausar atención"
        '
        'MenuContinuarAtencion
        '
        Me.MenuContinuarAtencion.Name = "MenuContinuarAtencion"
        Me.MenuContinuarAtencion.Size = New System.Drawing.Size(180, 22)
        Me.MenuContinuarAtencion.Text = "Continuar atención"
        Me.MenuContinuarAtencion.Visible = False
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.btn_llamar)
        Me.FlowLayoutPanel1.Controls.Add(Me.btn_descartar)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnTransferir)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnOperacion)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 24)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(424, 44)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'btn_llamar
        '
        Me.btn_llamar.Name = "btn_llamar"
        Me.btn_llamar.Size = New System.Drawing.Size(96, 34)
        Me.btn_llamar.TabIndex = 0
        Me.btn_llamar.Text = "Llamar"
        Me.btn_llamar.UseVisualStyleBackColor = True
        '
        'btn_descartar
        '
        Me.btn_descartar.Enabled = False
        Me.btn_descartar.Name = "btn_descartar"
        Me.btn_descartar.Size = New System.Drawing.Size(96, 34)
        Me.btn_descartar.TabIndex = 1
        Me.btn_descartar.Text = "Descartar"
        Me.btn_descartar.UseVisualStyleBackColor = True
        '
        'btnTransferir
        '
        Me.btnTransferir.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuOpcionServicio, Me.menuOpcionVentanilla})
        Me.btnTransferir.Enabled = False
        Me.btnTransferir.Name = "btnTransferir"
        Me.btnTransferir.Size = New System.Drawing.Size(96, 34)
        Me.btnTransferir.TabIndex = 2
        Me.btnTransferir.Text = "Transferir"
        '
        'menuOpcionServicio
        '
        Me.menuOpcionServicio.Name = "menuOpcionServicio"
        Me.menuOpcionServicio.Text = "A otro servicio"
        '
        'menuOpcionVentanilla
        '
        Me.menuOpcionVentanilla.Name = "menuOpcionVentanilla"
        Me.menuOpcionVentanilla.Text = "A otra ventanilla"
        '
        'btnOperacion
        '
        Me.btnOperacion.Enabled = False
        Me.btnOperacion.Name = "btnOperacion"
        Me.btnOperacion.Size = New System.Drawing.Size(96, 34)
        Me.btnOperacion.TabIndex = 3
        Me.btnOperacion.Text = "Operación"
        Me.btnOperacion.UseVisualStyleBackColor = True
        '
        'tabPrincipal
        '
        Me.tabPrincipal.Controls.Add(Me.tabFila)
        Me.tabPrincipal.Controls.Add(Me.tabTicket)
        Me.tabPrincipal.Controls.Add(Me.tabPuestos)
        Me.tabPrincipal.Controls.Add(Me.tabConfig)
        Me.tabPrincipal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabPrincipal.Location = New System.Drawing.Point(0, 68)
        Me.tabPrincipal.Name = "tabPrincipal"
        Me.tabPrincipal.SelectedIndex = 0
        Me.tabPrincipal.Size = New System.Drawing.Size(424, 470)
        Me.tabPrincipal.TabIndex = 2
        '
        'tabFila
        '
        Me.tabFila.Controls.Add(Me.listTickets)
        Me.tabFila.Controls.Add(Me.Label4)
        Me.tabFila.Controls.Add(Me.cantidadTicketsLbl)
        Me.tabFila.Location = New System.Drawing.Point(4, 22)
        Me.tabFila.Name = "tabFila"
        Me.tabFila.Size = New System.Drawing.Size(416, 444)
        Me.tabFila.TabIndex = 0
        Me.tabFila.Text = "Fila"
        Me.tabFila.UseVisualStyleBackColor = True
        '
        'listTickets
        '
        Me.listTickets.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.listTickets.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.nroticket, Me.espera, Me.numerocliente, Me.textocliente})
        Me.listTickets.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listTickets.FullRowSelect = True
        Me.listTickets.GridLines = True
        Me.listTickets.HideSelection = False
        Me.listTickets.Location = New System.Drawing.Point(3, 30)
        Me.listTickets.MultiSelect = False
        Me.listTickets.Name = "listTickets"
        Me.listTickets.Size = New System.Drawing.Size(410, 411)
        Me.listTickets.TabIndex = 0
        Me.listTickets.UseCompatibleStateImageBehavior = False
        Me.listTickets.View = System.Windows.Forms.View.Details
        '
        'nroticket
        '
        Me.nroticket.Text = "Ticket"
        Me.nroticket.Width = 90
        '
        'espera
        '
        Me.espera.Text = "Espera"
        Me.espera.Width = 80
        '
        'numerocliente
        '
        Me.numerocliente.Text = "Teléfono"
        Me.numerocliente.Width = 110
        '
        'textocliente
        '
        Me.textocliente.Text = "Nombre"
        Me.textocliente.Width = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Tickets en espera:"
        '
        'cantidadTicketsLbl
        '
        Me.cantidadTicketsLbl.AutoSize = True
        Me.cantidadTicketsLbl.Location = New System.Drawing.Point(112, 8)
        Me.cantidadTicketsLbl.Name = "cantidadTicketsLbl"
        Me.cantidadTicketsLbl.Size = New System.Drawing.Size(13, 13)
        Me.cantidadTicketsLbl.TabIndex = 2
        Me.cantidadTicketsLbl.Text = "0"
        '
        'tabTicket
        '
        Me.tabTicket.Controls.Add(Me.Label1)
        Me.tabTicket.Controls.Add(Me.lbl_ticket)
        Me.tabTicket.Controls.Add(Me.Label3)
        Me.tabTicket.Controls.Add(Me.lbl_estado)
        Me.tabTicket.Controls.Add(Me.Label6)
        Me.tabTicket.Controls.Add(Me.lblPuesto)
        Me.tabTicket.Controls.Add(Me.lblCajero)
        Me.tabTicket.Controls.Add(Me.btn_llamar_otravez)
        Me.tabTicket.Controls.Add(Me.btn_finalizar)
        Me.tabTicket.Controls.Add(Me.gridOperaciones)
        Me.tabTicket.Location = New System.Drawing.Point(4, 22)
        Me.tabTicket.Name = "tabTicket"
        Me.tabTicket.Size = New System.Drawing.Size(416, 444)
        Me.tabTicket.TabIndex = 1
        Me.tabTicket.Text = "Ticket"
        Me.tabTicket.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Ticket:"
        '
        'lbl_ticket
        '
        Me.lbl_ticket.AutoSize = True
        Me.lbl_ticket.Font = New System.Drawing.Font("Century Gothic", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_ticket.Location = New System.Drawing.Point(70, 0)
        Me.lbl_ticket.Name = "lbl_ticket"
        Me.lbl_ticket.Size = New System.Drawing.Size(0, 42)
        Me.lbl_ticket.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(43, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Estado:"
        '
        'lbl_estado
        '
        Me.lbl_estado.AutoSize = True
        Me.lbl_estado.Location = New System.Drawing.Point(70, 52)
        Me.lbl_estado.Name = "lbl_estado"
        Me.lbl_estado.Size = New System.Drawing.Size(0, 13)
        Me.lbl_estado.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(8, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Puesto:"
        '
        'lblPuesto
        '
        Me.lblPuesto.AutoSize = True
        Me.lblPuesto.Location = New System.Drawing.Point(70, 74)
        Me.lblPuesto.Name = "lblPuesto"
        Me.lblPuesto.Size = New System.Drawing.Size(0, 13)
        Me.lblPuesto.TabIndex = 5
        '
        'lblCajero
        '
        Me.lblCajero.AutoSize = True
        Me.lblCajero.Location = New System.Drawing.Point(70, 96)
        Me.lblCajero.Name = "lblCajero"
        Me.lblCajero.Size = New System.Drawing.Size(0, 13)
        Me.lblCajero.TabIndex = 6
        '
        'btn_llamar_otravez
        '
        Me.btn_llamar_otravez.Location = New System.Drawing.Point(8, 120)
        Me.btn_llamar_otravez.Name = "btn_llamar_otravez"
        Me.btn_llamar_otravez.Size = New System.Drawing.Size(120, 34)
        Me.btn_llamar_otravez.TabIndex = 7
        Me.btn_llamar_otravez.Text = "Llamar otra vez"
        Me.btn_llamar_otravez.UseVisualStyleBackColor = True
        '
        'btn_finalizar
        '
        Me.btn_finalizar.Location = New System.Drawing.Point(140, 120)
        Me.btn_finalizar.Name = "btn_finalizar"
        Me.btn_finalizar.Size = New System.Drawing.Size(120, 34)
        Me.btn_finalizar.TabIndex = 8
        Me.btn_finalizar.Text = "Finalizar"
        Me.btn_finalizar.UseVisualStyleBackColor = True
        '
        'gridOperaciones
        '
        Me.gridOperaciones.AllowUserToAddRows = False
        Me.gridOperaciones.AllowUserToDeleteRows = False
        Me.gridOperaciones.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridOperaciones.AutoGenerateColumns = False
        Me.gridOperaciones.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HorainicioDataGridViewTextBoxColumn, Me.TextoOperacionDataGridViewTextBoxColumn})
        Me.gridOperaciones.DataSource = Me.TicketoperacionesBindingSource
        Me.gridOperaciones.Location = New System.Drawing.Point(8, 166)
        Me.gridOperaciones.Name = "gridOperaciones"
        Me.gridOperaciones.ReadOnly = True
        Me.gridOperaciones.RowHeadersVisible = False
        Me.gridOperaciones.Size = New System.Drawing.Size(400, 270)
        Me.gridOperaciones.TabIndex = 9
        '
        'HorainicioDataGridViewTextBoxColumn
        '
        Me.HorainicioDataGridViewTextBoxColumn.DataPropertyName = "horainicio"
        Me.HorainicioDataGridViewTextBoxColumn.HeaderText = "Hora"
        Me.HorainicioDataGridViewTextBoxColumn.Name = "HorainicioDataGridViewTextBoxColumn"
        Me.HorainicioDataGridViewTextBoxColumn.ReadOnly = True
        '
        'TextoOperacionDataGridViewTextBoxColumn
        '
        Me.TextoOperacionDataGridViewTextBoxColumn.DataPropertyName = "textoOperacion"
        Me.TextoOperacionDataGridViewTextBoxColumn.HeaderText = "Operación"
        Me.TextoOperacionDataGridViewTextBoxColumn.Name = "TextoOperacionDataGridViewTextBoxColumn"
        Me.TextoOperacionDataGridViewTextBoxColumn.ReadOnly = True
        Me.TextoOperacionDataGridViewTextBoxColumn.Width = 280
        '
        'TicketoperacionesBindingSource
        '
        Me.TicketoperacionesBindingSource.DataMember = "ticketoperaciones"
        Me.TicketoperacionesBindingSource.DataSource = Me.Ds_cajero
        '
        'Ds_cajero
        '
        Me.Ds_cajero.DataSetName = "ds_cajero"
        Me.Ds_cajero.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tabConfig
        '
        Me.tabConfig.Controls.Add(Me.configLlamarTicketAuto)
        Me.tabConfig.Controls.Add(Me.Label11)
        Me.tabConfig.Controls.Add(Me.numSegundosLlamarAutomaticam)
        Me.tabConfig.Controls.Add(Me.mostrarTelefonoEnListaTickets)
        Me.tabConfig.Controls.Add(Me.mostrarNombreEnListaTickets)
        Me.tabConfig.Controls.Add(Me.configSiempreVisible)
        Me.tabConfig.Controls.Add(Me.Label8)
        Me.tabConfig.Controls.Add(Me.config_emergente)
        Me.tabConfig.Controls.Add(Me.Label9)
        Me.tabConfig.Controls.Add(Me.solicitarCodigoAB)
        Me.tabConfig.Controls.Add(Me.GroupBox1)
        Me.tabConfig.Controls.Add(Me.Button2)
        Me.tabConfig.Controls.Add(Me.Button4)
        Me.tabConfig.Location = New System.Drawing.Point(4, 22)
        Me.tabConfig.Name = "tabConfig"
        Me.tabConfig.Size = New System.Drawing.Size(416, 444)
        Me.tabConfig.TabIndex = 3
        Me.tabConfig.Text = "Configuración"
        Me.tabConfig.UseVisualStyleBackColor = True
        '
        'configLlamarTicketAuto
        '
        Me.configLlamarTicketAuto.AutoSize = True
        Me.configLlamarTicketAuto.Location = New System.Drawing.Point(8, 8)
        Me.configLlamarTicketAuto.Name = "configLlamarTicketAuto"
        Me.configLlamarTicketAuto.Size = New System.Drawing.Size(170, 17)
        Me.configLlamarTicketAuto.TabIndex = 0
        Me.configLlamarTicketAuto.Text = "Llamar tickets automáticamente"
        Me.configLlamarTicketAuto.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(26, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Segundos:"
        '
        'numSegundosLlamarAutomaticam
        '
        Me.numSegundosLlamarAutomaticam.Location = New System.Drawing.Point(210, 30)
        Me.numSegundosLlamarAutomaticam.Name = "numSegundosLlamarAutomaticam"
        Me.numSegundosLlamarAutomaticam.Size = New System.Drawing.Size(60, 20)
        Me.numSegundosLlamarAutomaticam.TabIndex = 2
        '
        'mostrarTelefonoEnListaTickets
        '
        Me.mostrarTelefonoEnListaTickets.AutoSize = True
        Me.mostrarTelefonoEnListaTickets.Location = New System.Drawing.Point(8, 56)
        Me.mostrarTelefonoEnListaTickets.Name = "mostrarTelefonoEnListaTickets"
        Me.mostrarTelefonoEnListaTickets.Size = New System.Drawing.Size(180, 17)
        Me.mostrarTelefonoEnListaTickets.TabIndex = 3
        Me.mostrarTelefonoEnListaTickets.Text = "Mostrar teléfono en la lista"
        Me.mostrarTelefonoEnListaTickets.UseVisualStyleBackColor = True
        '
        'mostrarNombreEnListaTickets
        '
        Me.mostrarNombreEnListaTickets.AutoSize = True
        Me.mostrarNombreEnListaTickets.Location = New System.Drawing.Point(8, 78)
        Me.mostrarNombreEnListaTickets.Name = "mostrarNombreEnListaTickets"
        Me.mostrarNombreEnListaTickets.Size = New System.Drawing.Size(180, 17)
        Me.mostrarNombreEnListaTickets.TabIndex = 4
        Me.mostrarNombreEnListaTickets.Text = "Mostrar nombre en la lista"
        Me.mostrarNombreEnListaTickets.UseVisualStyleBackColor = True
        '
        'configSiempreVisible
        '
        Me.configSiempreVisible.AutoSize = True
        Me.configSiempreVisible.Location = New System.Drawing.Point(8, 100)
        Me.configSiempreVisible.Name = "configSiempreVisible"
        Me.configSiempreVisible.Size = New System.Drawing.Size(100, 17)
        Me.configSiempreVisible.TabIndex = 5
        Me.configSiempreVisible.Text = "Siempre visible"
        Me.configSiempreVisible.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 124)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(150, 13)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Ventana emergente durante:"
        '
        'config_emergente
        '
        Me.config_emergente.Location = New System.Drawing.Point(210, 122)
        Me.config_emergente.Name = "config_emergente"
        Me.config_emergente.Size = New System.Drawing.Size(60, 20)
        Me.config_emergente.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(276, 124)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "segundos"
        '
        'solicitarCodigoAB
        '
        Me.solicitarCodigoAB.AutoSize = True
        Me.solicitarCodigoAB.Location = New System.Drawing.Point(8, 148)
        Me.solicitarCodigoAB.Name = "solicitarCodigoAB"
        Me.solicitarCodigoAB.Size = New System.Drawing.Size(200, 17)
        Me.solicitarCodigoAB.TabIndex = 9
        Me.solicitarCodigoAB.Text = "Solicitar código del cliente al finalizar"
        Me.solicitarCodigoAB.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkGrabarAudio)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txtgrabarAudiosRutaArchivos)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.cboAudioSource)
        Me.GroupBox1.Controls.Add(Me.cmdRecord)
        Me.GroupBox1.Controls.Add(Me.cmdStop)
        Me.GroupBox1.Controls.Add(Me.cmdPlayWithDefaultPlayer)
        Me.GroupBox1.Controls.Add(Me.lblTimeIn)
        Me.GroupBox1.Controls.Add(Me.lblTime)
        Me.GroupBox1.Controls.Add(Me.lblSizeIn)
        Me.GroupBox1.Controls.Add(Me.lblSize)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 172)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 200)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Grabación de audio"
        '
        'chkGrabarAudio
        '
        Me.chkGrabarAudio.AutoSize = True
        Me.chkGrabarAudio.Location = New System.Drawing.Point(10, 20)
        Me.chkGrabarAudio.Name = "chkGrabarAudio"
        Me.chkGrabarAudio.Size = New System.Drawing.Size(160, 17)
        Me.chkGrabarAudio.TabIndex = 0
        Me.chkGrabarAudio.Text = "Grabar el audio de la atención"
        Me.chkGrabarAudio.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(10, 46)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(50, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Carpeta:"
        '
        'txtgrabarAudiosRutaArchivos
        '
        Me.txtgrabarAudiosRutaArchivos.Location = New System.Drawing.Point(66, 43)
        Me.txtgrabarAudiosRutaArchivos.Name = "txtgrabarAudiosRutaArchivos"
        Me.txtgrabarAudiosRutaArchivos.Size = New System.Drawing.Size(286, 20)
        Me.txtgrabarAudiosRutaArchivos.TabIndex = 2
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(358, 41)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(32, 23)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "..."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 76)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(42, 13)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Fuente:"
        '
        'cboAudioSource
        '
        Me.cboAudioSource.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAudioSource.Location = New System.Drawing.Point(66, 73)
        Me.cboAudioSource.Name = "cboAudioSource"
        Me.cboAudioSource.Size = New System.Drawing.Size(324, 21)
        Me.cboAudioSource.TabIndex = 5
        '
        'cmdRecord
        '
        Me.cmdRecord.Location = New System.Drawing.Point(10, 106)
        Me.cmdRecord.Name = "cmdRecord"
        Me.cmdRecord.Size = New System.Drawing.Size(80, 28)
        Me.cmdRecord.TabIndex = 6
        Me.cmdRecord.Text = "Grabar"
        Me.cmdRecord.UseVisualStyleBackColor = True
        '
        'cmdStop
        '
        Me.cmdStop.Enabled = False
        Me.cmdStop.Location = New System.Drawing.Point(96, 106)
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.Size = New System.Drawing.Size(80, 28)
        Me.cmdStop.TabIndex = 7
        Me.cmdStop.Text = "Detener"
        Me.cmdStop.UseVisualStyleBackColor = True
        '
        'cmdPlayWithDefaultPlayer
        '
        Me.cmdPlayWithDefaultPlayer.Enabled = False
        Me.cmdPlayWithDefaultPlayer.Location = New System.Drawing.Point(182, 106)
        Me.cmdPlayWithDefaultPlayer.Name = "cmdPlayWithDefaultPlayer"
        Me.cmdPlayWithDefaultPlayer.Size = New System.Drawing.Size(80, 28)
        Me.cmdPlayWithDefaultPlayer.TabIndex = 8
        Me.cmdPlayWithDefaultPlayer.Text = "Reproducir"
        Me.cmdPlayWithDefaultPlayer.UseVisualStyleBackColor = True
        '
        'lblTimeIn
        '
        Me.lblTimeIn.AutoSize = True
        Me.lblTimeIn.Location = New System.Drawing.Point(10, 146)
        Me.lblTimeIn.Name = "lblTimeIn"
        Me.lblTimeIn.Size = New System.Drawing.Size(50, 13)
        Me.lblTimeIn.TabIndex = 9
        Me.lblTimeIn.Text = "Duración:"
        '
        'lblTime
        '
        Me.lblTime.AutoSize = True
        Me.lblTime.Location = New System.Drawing.Point(80, 146)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(49, 13)
        Me.lblTime.TabIndex = 10
        Me.lblTime.Text = "00:00:00"
        '
        'lblSizeIn
        '
        Me.lblSizeIn.AutoSize = True
        Me.lblSizeIn.Location = New System.Drawing.Point(10, 168)
        Me.lblSizeIn.Name = "lblSizeIn"
        Me.lblSizeIn.Size = New System.Drawing.Size(50, 13)
        Me.lblSizeIn.TabIndex = 11
        Me.lblSizeIn.Text = "Tamaño:"
        '
        'lblSize
        '
        Me.lblSize.AutoSize = True
        Me.lblSize.Location = New System.Drawing.Point(80, 168)
        Me.lblSize.Name = "lblSize"
        Me.lblSize.Size = New System.Drawing.Size(30, 13)
        Me.lblSize.TabIndex = 12
        Me.lblSize.Text = "0 KB"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(8, 384)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(100, 30)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "Guardar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(114, 384)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 30)
        Me.Button4.TabIndex = 12
        Me.Button4.Text = "Deshacer"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'tabPuestos
        '
        Me.tabPuestos.Controls.Add(Me.Label2)
        Me.tabPuestos.Controls.Add(Me.SfDataGrid1)
        Me.tabPuestos.Location = New System.Drawing.Point(4, 22)
        Me.tabPuestos.Name = "tabPuestos"
        Me.tabPuestos.Size = New System.Drawing.Size(416, 444)
        Me.tabPuestos.TabIndex = 2
        Me.tabPuestos.Text = "Puestos"
        Me.tabPuestos.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(260, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Doble clic en el puesto al que se transfiere el ticket"
        '
        'SfDataGrid1
        '
        Me.SfDataGrid1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SfDataGrid1.DataSource = Me.PuestosOperadoresConectadosBindingSource
        Me.SfDataGrid1.Location = New System.Drawing.Point(3, 30)
        Me.SfDataGrid1.Name = "SfDataGrid1"
        Me.SfDataGrid1.Size = New System.Drawing.Size(410, 411)
        Me.SfDataGrid1.TabIndex = 1
        '
        'PuestosOperadoresConectadosBindingSource
        '
        Me.PuestosOperadoresConectadosBindingSource.DataMember = "puestosOperadoresConectados"
        Me.PuestosOperadoresConectadosBindingSource.DataSource = Me.Ds_cajero
        '
        'menuEmergente
        '
        Me.menuEmergente.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LlamarEsteTicketToolStripMenuItem, Me.DescartarTicketToolStripMenuItem})
        Me.menuEmergente.Name = "menuEmergente"
        Me.menuEmergente.Size = New System.Drawing.Size(170, 48)
        '
        'LlamarEsteTicketToolStripMenuItem
        '
        Me.LlamarEsteTicketToolStripMenuItem.Name = "LlamarEsteTicketToolStripMenuItem"
        Me.LlamarEsteTicketToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.LlamarEsteTicketToolStripMenuItem.Text = "Llamar este ticket"
        '
        'DescartarTicketToolStripMenuItem
        '
        Me.DescartarTicketToolStripMenuItem.Name = "DescartarTicketToolStripMenuItem"
        Me.DescartarTicketToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.DescartarTicketToolStripMenuItem.Text = "Descartar ticket"
        '
        'statusbar1
        '
        Me.statusbar1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.usuarioStatusLabel, Me.puestoStatusLabel, Me.conectadoStatuslabel, Me.desconectadoStatusLabel, Me.versionStatLabel})
        Me.statusbar1.Location = New System.Drawing.Point(0, 538)
        Me.statusbar1.Name = "statusbar1"
        Me.statusbar1.Size = New System.Drawing.Size(424, 22)
        Me.statusbar1.TabIndex = 3
        '
        'usuarioStatusLabel
        '
        Me.usuarioStatusLabel.Name = "usuarioStatusLabel"
        Me.usuarioStatusLabel.Size = New System.Drawing.Size(0, 17)
        '
        'puestoStatusLabel
        '
        Me.puestoStatusLabel.Name = "puestoStatusLabel"
        Me.puestoStatusLabel.Size = New System.Drawing.Size(0, 17)
        '
        'conectadoStatuslabel
        '
        Me.conectadoStatuslabel.ForeColor = System.Drawing.Color.DarkGreen
        Me.conectadoStatuslabel.Name = "conectadoStatuslabel"
        Me.conectadoStatuslabel.Size = New System.Drawing.Size(64, 17)
        Me.conectadoStatuslabel.Text = "Conectado"
        '
        'desconectadoStatusLabel
        '
        Me.desconectadoStatusLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.desconectadoStatusLabel.Name = "desconectadoStatusLabel"
        Me.desconectadoStatusLabel.Size = New System.Drawing.Size(54, 17)
        Me.desconectadoStatusLabel.Text = "En pausa"
        Me.desconectadoStatusLabel.Visible = False
        '
        'versionStatLabel
        '
        Me.versionStatLabel.IsLink = True
        Me.versionStatLabel.Name = "versionStatLabel"
        Me.versionStatLabel.Size = New System.Drawing.Size(0, 17)
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Text = "Fila virtual - Operador"
        Me.NotifyIcon1.Visible = True
        '
        'AudioRecorder1
        '
        '
        'TicketoperacionesTableAdapter
        '
        Me.TicketoperacionesTableAdapter.ClearBeforeFill = True
        '
        'PuestosOperadoresConectadosTableAdapter
        '
        Me.PuestosOperadoresConectadosTableAdapter.ClearBeforeFill = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 560)
        Me.Controls.Add(Me.tabPrincipal)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.statusbar1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Fila virtual - Operador"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.tabPrincipal.ResumeLayout(False)
        Me.tabFila.ResumeLayout(False)
        Me.tabFila.PerformLayout()
        Me.tabTicket.ResumeLayout(False)
        Me.tabTicket.PerformLayout()
        CType(Me.gridOperaciones, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TicketoperacionesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_cajero, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabConfig.ResumeLayout(False)
        Me.tabConfig.PerformLayout()
        CType(Me.numSegundosLlamarAutomaticam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.config_emergente, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tabPuestos.ResumeLayout(False)
        Me.tabPuestos.PerformLayout()
        CType(Me.PuestosOperadoresConectadosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.menuEmergente.ResumeLayout(False)
        Me.statusbar1.ResumeLayout(False)
        Me.statusbar1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TicketsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OperacionesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BotonesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents menuEmergente As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ListaServiciosDisponiblesTableAdapter1 As FilaVirtual_Operador.ds_cajeroTableAdapters.listaServiciosDisponiblesTableAdapter
    Friend WithEvents ListaServiciosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ds_cajero1 As FilaVirtual_Operador.ds_cajero
    Friend WithEvents PuestosTableAdapter As FilaVirtual_Operador.ds_cajeroTableAdapters.puestosTableAdapter
    Friend WithEvents statusbar1 As System.Windows.Forms.StatusStrip
    Friend WithEvents timerLlamarAutomatico As System.Windows.Forms.Timer
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Private WithEvents timerContadorAtencion As System.Windows.Forms.Timer
    Private WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Private WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Private WithEvents Ds_cajero As FilaVirtual_Operador.ds_cajero
    Private WithEvents TicketsTableAdapter As FilaVirtual_Operador.ds_cajeroTableAdapters.ticketsTableAdapter
    Private WithEvents tmrActualizarPendientes As Timer
    Private WithEvents OperacionesTableAdapter As FilaVirtual_Operador.ds_cajeroTableAdapters.operacionesTableAdapter
    Private WithEvents BotonesTableAdapter As FilaVirtual_Operador.ds_cajeroTableAdapters.botonesTableAdapter
    Private WithEvents ErrorProvider1 As ErrorProvider
    Private WithEvents tmrTicketsEnLimite As Timer
    Private WithEvents BindingSource1 As BindingSource
    Private WithEvents ListacajerosdisponiblesBindingSource As BindingSource
    Private WithEvents ListacajerosdisponiblesTableAdapter As ds_cajeroTableAdapters.listacajerosdisponiblesTableAdapter
    Private WithEvents ListacajasdisponiblesBindingSource As BindingSource
    Private WithEvents ListacajasdisponiblesTableAdapter As ds_cajeroTableAdapters.listacajasdisponiblesTableAdapter
    Private WithEvents MenuInicio As ToolStripMenuItem
    Private WithEvents LlamarEsteTicketToolStripMenuItem As ToolStripMenuItem
    Private WithEvents DescartarTicketToolStripMenuItem As ToolStripMenuItem
    Private WithEvents PuestosBindingSource As BindingSource
    Private WithEvents versionStatLabel As ToolStripStatusLabel
    Friend WithEvents tmrMeterIn As Timer
    Friend WithEvents conectadoStatuslabel As ToolStripStatusLabel
    Friend WithEvents desconectadoStripButton As Syncfusion.Windows.Forms.Tools.StatusStripButton
    Friend WithEvents MenupausarAtención As ToolStripMenuItem
    Friend WithEvents MenuContinuarAtencion As ToolStripMenuItem
    Friend WithEvents conectadoStripButton As Syncfusion.Windows.Forms.Tools.StatusStripButton
    Friend WithEvents desconectadoStatusLabel As ToolStripStatusLabel
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents btn_llamar As Button
    Friend WithEvents btn_descartar As Button
    Friend WithEvents tabPrincipal As TabControl
    Friend WithEvents tabFila As TabPage
    Friend WithEvents listTickets As ListView
    Private WithEvents nroticket As ColumnHeader
    Private WithEvents espera As ColumnHeader
    Friend WithEvents Label4 As Label
    Friend WithEvents tabTicket As TabPage
    Friend WithEvents lbl_reloj As Label
    Friend WithEvents btn_finalizar As Button
    Friend WithEvents lblPuesto As Label
    Friend WithEvents btn_llamar_otravez As Button
    Friend WithEvents lbl_ticket As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents lbl_estado As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents lblCajero As Label
End Class
