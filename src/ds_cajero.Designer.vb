Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ds_cajero"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class ds_cajero
    Inherits Global.System.Data.DataSet
    
    Private tablelistacajerosdisponibles As listacajerosdisponiblesDataTable
    
    Private tablelistacajasdisponibles As listacajasdisponiblesDataTable
    
    Private tablepersonas As personasDataTable
    
    Private tabletickets As ticketsDataTable
    
    Private tablellamada As llamadaDataTable
    
    Private tabletimbre As timbreDataTable
    
    Private tablehistorico As historicoDataTable
    
    Private tableoperaciones As operacionesDataTable
    
    Private tablebotones As botonesDataTable
    
    Private tablelistaServiciosDisponibles As listaServiciosDisponiblesDataTable
    
    Private tablepuestos As puestosDataTable
    
    Private tableparametros As parametrosDataTable
    
    Private tablepausasoperador As pausasoperadorDataTable
    
    Private tableticketaudios As ticketaudiosDataTable
    
    Private tablepuestosOperadoresConectados As puestosOperadoresConectadosDataTable
    
    Private tableticketoperaciones As ticketoperacionesDataTable
    
    Private tableconfiguracion As configuracionDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("listacajerosdisponibles")) Is Nothing) Then
                MyBase.Tables.Add(New listacajerosdisponiblesDataTable(ds.Tables("listacajerosdisponibles")))
            End If
            If (Not (ds.Tables("listacajasdisponibles")) Is Nothing) Then
                MyBase.Tables.Add(New listacajasdisponiblesDataTable(ds.Tables("listacajasdisponibles")))
            End If
            If (Not (ds.Tables("personas")) Is Nothing) Then
                MyBase.Tables.Add(New personasDataTable(ds.Tables("personas")))
            End If
            If (Not (ds.Tables("tickets")) Is Nothing) Then
                MyBase.Tables.Add(New ticketsDataTable(ds.Tables("tickets")))
            End If
            If (Not (ds.Tables("llamada")) Is Nothing) Then
                MyBase.Tables.Add(New llamadaDataTable(ds.Tables("llamada")))
            End If
            If (Not (ds.Tables("timbre")) Is Nothing) Then
                MyBase.Tables.Add(New timbreDataTable(ds.Tables("timbre")))
            End If
            If (Not (ds.Tables("historico")) Is Nothing) Then
                MyBase.Tables.Add(New historicoDataTable(ds.Tables("historico")))
            End If
            If (Not (ds.Tables("operaciones")) Is Nothing) Then
                MyBase.Tables.Add(New operacionesDataTable(ds.Tables("operaciones")))
            End If
            If (Not (ds.Tables("botones")) Is Nothing) Then
                MyBase.Tables.Add(New botonesDataTable(ds.Tables("botones")))
            End If
            If (Not (ds.Tables("listaServiciosDisponibles")) Is Nothing) Then
                MyBase.Tables.Add(New listaServiciosDisponiblesDataTable(ds.Tables("listaServiciosDisponibles")))
            End If
            If (Not (ds.Tables("puestos")) Is Nothing) Then
                MyBase.Tables.Add(New puestosDataTable(ds.Tables("puestos")))
            End If
            If (Not (ds.Tables("parametros")) Is Nothing) Then
                MyBase.Tables.Add(New parametrosDataTable(ds.Tables("parametros")))
            End If
            If (Not (ds.Tables("pausasoperador")) Is Nothing) Then
                MyBase.Tables.Add(New pausasoperadorDataTable(ds.Tables("pausasoperador")))
            End If
            If (Not (ds.Tables("ticketaudios")) Is Nothing) Then
                MyBase.Tables.Add(New ticketaudiosDataTable(ds.Tables("ticketaudios")))
            End If
            If (Not (ds.Tables("puestosOperadoresConectados")) Is Nothing) Then
                MyBase.Tables.Add(New puestosOperadoresConectadosDataTable(ds.Tables("puestosOperadoresConectados")))
            End If
            If (Not (ds.Tables("ticketoperaciones")) Is Nothing) Then
                MyBase.Tables.Add(New ticketoperacionesDataTable(ds.Tables("ticketoperaciones")))
            End If
            If (Not (ds.Tables("configuracion")) Is Nothing) Then
                MyBase.Tables.Add(New configuracionDataTable(ds.Tables("configuracion")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property listacajerosdisponibles() As listacajerosdisponiblesDataTable
        Get
            Return Me.tablelistacajerosdisponibles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property listacajasdisponibles() As listacajasdisponiblesDataTable
        Get
            Return Me.tablelistacajasdisponibles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property personas() As personasDataTable
        Get
            Return Me.tablepersonas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tickets() As ticketsDataTable
        Get
            Return Me.tabletickets
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property llamada() As llamadaDataTable
        Get
            Return Me.tablellamada
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property timbre() As timbreDataTable
        Get
            Return Me.tabletimbre
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property historico() As historicoDataTable
        Get
            Return Me.tablehistorico
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property operaciones() As operacionesDataTable
        Get
            Return Me.tableoperaciones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property botones() As botonesDataTable
        Get
            Return Me.tablebotones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property listaServiciosDisponibles() As listaServiciosDisponiblesDataTable
        Get
            Return Me.tablelistaServiciosDisponibles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property puestos() As puestosDataTable
        Get
            Return Me.tablepuestos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property parametros() As parametrosDataTable
        Get
            Return Me.tableparametros
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property pausasoperador() As pausasoperadorDataTable
        Get
            Return Me.tablepausasoperador
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ticketaudios() As ticketaudiosDataTable
        Get
            Return Me.tableticketaudios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property puestosOperadoresConectados() As puestosOperadoresConectadosDataTable
        Get
            Return Me.tablepuestosOperadoresConectados
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ticketoperaciones() As ticketoperacionesDataTable
        Get
            Return Me.tableticketoperaciones
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property configuracion() As configuracionDataTable
        Get
            Return Me.tableconfiguracion
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ds_cajero = CType(MyBase.Clone,ds_cajero)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("listacajerosdisponibles")) Is Nothing) Then
                MyBase.Tables.Add(New listacajerosdisponiblesDataTable(ds.Tables("listacajerosdisponibles")))
            End If
            If (Not (ds.Tables("listacajasdisponibles")) Is Nothing) Then
                MyBase.Tables.Add(New listacajasdisponiblesDataTable(ds.Tables("listacajasdisponibles")))
            End If
            If (Not (ds.Tables("personas")) Is Nothing) Then
                MyBase.Tables.Add(New personasDataTable(ds.Tables("personas")))
            End If
            If (Not (ds.Tables("tickets")) Is Nothing) Then
                MyBase.Tables.Add(New ticketsDataTable(ds.Tables("tickets")))
            End If
            If (Not (ds.Tables("llamada")) Is Nothing) Then
                MyBase.Tables.Add(New llamadaDataTable(ds.Tables("llamada")))
            End If
            If (Not (ds.Tables("timbre")) Is Nothing) Then
                MyBase.Tables.Add(New timbreDataTable(ds.Tables("timbre")))
            End If
            If (Not (ds.Tables("historico")) Is Nothing) Then
                MyBase.Tables.Add(New historicoDataTable(ds.Tables("historico")))
            End If
            If (Not (ds.Tables("operaciones")) Is Nothing) Then
                MyBase.Tables.Add(New operacionesDataTable(ds.Tables("operaciones")))
            End If
            If (Not (ds.Tables("botones")) Is Nothing) Then
                MyBase.Tables.Add(New botonesDataTable(ds.Tables("botones")))
            End If
            If (Not (ds.Tables("listaServiciosDisponibles")) Is Nothing) Then
                MyBase.Tables.Add(New listaServiciosDisponiblesDataTable(ds.Tables("listaServiciosDisponibles")))
            End If
            If (Not (ds.Tables("puestos")) Is Nothing) Then
                MyBase.Tables.Add(New puestosDataTable(ds.Tables("puestos")))
            End If
            If (Not (ds.Tables("parametros")) Is Nothing) Then
                MyBase.Tables.Add(New parametrosDataTable(ds.Tables("parametros")))
            End If
            If (Not (ds.Tables("pausasoperador")) Is Nothing) Then
                MyBase.Tables.Add(New pausasoperadorDataTable(ds.Tables("pausasoperador")))
            End If
            If (Not (ds.Tables("ticketaudios")) Is Nothing) Then
                MyBase.Tables.Add(New ticketaudiosDataTable(ds.Tables("ticketaudios")))
            End If
            If (Not (ds.Tables("puestosOperadoresConectados")) Is Nothing) Then
                MyBase.Tables.Add(New puestosOperadoresConectadosDataTable(ds.Tables("puestosOperadoresConectados")))
            End If
            If (Not (ds.Tables("ticketoperaciones")) Is Nothing) Then
                MyBase.Tables.Add(New ticketoperacionesDataTable(ds.Tables("ticketoperaciones")))
            End If
            If (Not (ds.Tables("configuracion")) Is Nothing) Then
                MyBase.Tables.Add(New configuracionDataTable(ds.Tables("configuracion")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablelistacajerosdisponibles = CType(MyBase.Tables("listacajerosdisponibles"),listacajerosdisponiblesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelistacajerosdisponibles) Is Nothing) Then
                Me.tablelistacajerosdisponibles.InitVars
            End If
        End If
        Me.tablelistacajasdisponibles = CType(MyBase.Tables("listacajasdisponibles"),listacajasdisponiblesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelistacajasdisponibles) Is Nothing) Then
                Me.tablelistacajasdisponibles.InitVars
            End If
        End If
        Me.tablepersonas = CType(MyBase.Tables("personas"),personasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepersonas) Is Nothing) Then
                Me.tablepersonas.InitVars
            End If
        End If
        Me.tabletickets = CType(MyBase.Tables("tickets"),ticketsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletickets) Is Nothing) Then
                Me.tabletickets.InitVars
            End If
        End If
        Me.tablellamada = CType(MyBase.Tables("llamada"),llamadaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablellamada) Is Nothing) Then
                Me.tablellamada.InitVars
            End If
        End If
        Me.tabletimbre = CType(MyBase.Tables("timbre"),timbreDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletimbre) Is Nothing) Then
                Me.tabletimbre.InitVars
            End If
        End If
        Me.tablehistorico = CType(MyBase.Tables("historico"),historicoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablehistorico) Is Nothing) Then
                Me.tablehistorico.InitVars
            End If
        End If
        Me.tableoperaciones = CType(MyBase.Tables("operaciones"),operacionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableoperaciones) Is Nothing) Then
                Me.tableoperaciones.InitVars
            End If
        End If
        Me.tablebotones = CType(MyBase.Tables("botones"),botonesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablebotones) Is Nothing) Then
                Me.tablebotones.InitVars
            End If
        End If
        Me.tablelistaServiciosDisponibles = CType(MyBase.Tables("listaServiciosDisponibles"),listaServiciosDisponiblesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelistaServiciosDisponibles) Is Nothing) Then
                Me.tablelistaServiciosDisponibles.InitVars
            End If
        End If
        Me.tablepuestos = CType(MyBase.Tables("puestos"),puestosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepuestos) Is Nothing) Then
                Me.tablepuestos.InitVars
            End If
        End If
        Me.tableparametros = CType(MyBase.Tables("parametros"),parametrosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableparametros) Is Nothing) Then
                Me.tableparametros.InitVars
            End If
        End If
        Me.tablepausasoperador = CType(MyBase.Tables("pausasoperador"),pausasoperadorDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepausasoperador) Is Nothing) Then
                Me.tablepausasoperador.InitVars
            End If
        End If
        Me.tableticketaudios = CType(MyBase.Tables("ticketaudios"),ticketaudiosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableticketaudios) Is Nothing) Then
                Me.tableticketaudios.InitVars
            End If
        End If
        Me.tablepuestosOperadoresConectados = CType(MyBase.Tables("puestosOperadoresConectados"),puestosOperadoresConectadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepuestosOperadoresConectados) Is Nothing) Then
                Me.tablepuestosOperadoresConectados.InitVars
            End If
        End If
        Me.tableticketoperaciones = CType(MyBase.Tables("ticketoperaciones"),ticketoperacionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableticketoperaciones) Is Nothing) Then
                Me.tableticketoperaciones.InitVars
            End If
        End If
        Me.tableconfiguracion = CType(MyBase.Tables("configuracion"),configuracionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableconfiguracion) Is Nothing) Then
                Me.tableconfiguracion.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ds_cajero"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ds_cajero.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablelistacajerosdisponibles = New listacajerosdisponiblesDataTable()
        MyBase.Tables.Add(Me.tablelistacajerosdisponibles)
        Me.tablelistacajasdisponibles = New listacajasdisponiblesDataTable()
        MyBase.Tables.Add(Me.tablelistacajasdisponibles)
        Me.tablepersonas = New personasDataTable()
        MyBase.Tables.Add(Me.tablepersonas)
        Me.tabletickets = New ticketsDataTable()
        MyBase.Tables.Add(Me.tabletickets)
        Me.tablellamada = New llamadaDataTable()
        MyBase.Tables.Add(Me.tablellamada)
        Me.tabletimbre = New timbreDataTable()
        MyBase.Tables.Add(Me.tabletimbre)
        Me.tablehistorico = New historicoDataTable()
        MyBase.Tables.Add(Me.tablehistorico)
        Me.tableoperaciones = New operacionesDataTable()
        MyBase.Tables.Add(Me.tableoperaciones)
        Me.tablebotones = New botonesDataTable()
        MyBase.Tables.Add(Me.tablebotones)
        Me.tablelistaServiciosDisponibles = New listaServiciosDisponiblesDataTable()
        MyBase.Tables.Add(Me.tablelistaServiciosDisponibles)
        Me.tablepuestos = New puestosDataTable()
        MyBase.Tables.Add(Me.tablepuestos)
        Me.tableparametros = New parametrosDataTable()
        MyBase.Tables.Add(Me.tableparametros)
        Me.tablepausasoperador = New pausasoperadorDataTable()
        MyBase.Tables.Add(Me.tablepausasoperador)
        Me.tableticketaudios = New ticketaudiosDataTable()
        MyBase.Tables.Add(Me.tableticketaudios)
        Me.tablepuestosOperadoresConectados = New puestosOperadoresConectadosDataTable()
        MyBase.Tables.Add(Me.tablepuestosOperadoresConectados)
        Me.tableticketoperaciones = New ticketoperacionesDataTable()
        MyBase.Tables.Add(Me.tableticketoperaciones)
        Me.tableconfiguracion = New configuracionDataTable()
        MyBase.Tables.Add(Me.tableconfiguracion)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializelistacajerosdisponibles() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializelistacajasdisponibles() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializepersonas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetickets() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializellamada() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializetimbre() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializehistorico() As Boolean
        Return false
    End Function
    
End Class
