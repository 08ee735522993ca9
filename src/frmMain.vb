Imports System.Data.SqlClient
Imports t2tWinFormAppBarLib
Imports Microsoft.Win32
Imports Syncfusion.Windows.Forms.Tools
Imports Syncfusion.WinForms.DataGrid
Imports CSAudioRecorder
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PuestosOperadoresConectadosTableAdapter As ds_cajeroTableAdapters.puestosOperadoresConectadosTableAdapter
    Friend WithEvents timerActualizarConectado As Timer
    Friend WithEvents MenuVentana As ToolStripMenuItem
    Friend WithEvents menucVentana As ContextMenuStrip
    Friend WithEvents menucInicio As ContextMenuStrip
    Friend WithEvents VerFilaEnEsperaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TicketActualToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HistorialDeTicketsDeHoyToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ConfigToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents SalirToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents menuIzquierda1 As ToolStripMenuItem
    Friend WithEvents menuDerecha1 As ToolStripMenuItem
    Friend WithEvents menuFlotante1 As ToolStripMenuItem
    Friend WithEvents Label7 As Label
    Friend WithEvents LinkLabel4 As LinkLabel
    Friend WithEvents LinkLabel3 As LinkLabel
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents MenuSalir As ToolStripMenuItem
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents FlowLayoutPanel2 As FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents SfDataGrid2 As Syncfusion.WinForms.DataGrid.SfDataGrid
    Friend WithEvents TicketsdeHoyBindingSource As BindingSource
    Friend WithEvents Label15 As Label
    Friend WithEvents ActualizarconfigToolStripMenuItem As ToolStripMenuItem

    ''' <summary>
    ''' Class-level Dim is Private. Until assigned, these hold their type defaults: Date.MinValue
    ''' for Date, 0 for Integer and Short, False for Boolean, and Nothing for String and object
    ''' references.
    ''' </summary>
    Dim v_hora As Date
    Dim da As ds_loginTableAdapters.a
    Dim daConsultas As ds_cajeroTableAdapters.consultas
    Dim daConfiguracion As ds_cajeroTableAdapters.configuracionTableAdapter
    Dim dtConfiguracion As ds_cajero.configuracionDataTable
    Dim drConfiguracion As ds_cajero.configuracionRow
    Dim dsCajeros As ds_cajero
    Dim datickets As ds_cajeroTableAdapters.ticketsTableAdapter
    Dim dttickets As ds_cajero.ticketsDataTable
    Dim dttickets_pref As ds_cajero.ticketsDataTable
    Dim drticket As ds_cajero.ticketsRow
    Dim datimbre As ds_cajeroTableAdapters.timbreTableAdapter
    Dim dahistorica As ds_cajeroTableAdapters.historicoTableAdapter
    Dim daboton As ds_cajeroTableAdapters.botonesTableAdapter
    Dim dtboton As ds_cajero.botonesDataTable
    Dim drboton As ds_cajero.botonesRow
    Dim daPersonas As ds_cajeroTableAdapters.personasTableAdapter
    Dim daServicios As ds_cajeroTableAdapters.listaServiciosDisponiblesTableAdapter
    Dim dtServicios As ds_cajero.listaServiciosDisponiblesDataTable
    Dim drServicio As ds_cajero.listaServiciosDisponiblesRow
    Dim dapuestos As ds_cajeroTableAdapters.puestosTableAdapter
    Dim dapausaoperador As ds_cajeroTableAdapters.pausasoperadorTableAdapter
    Dim daParametros As ds_cajeroTableAdapters.parametrosTableAdapter
    Dim drParametros As ds_cajero.parametrosRow
    Dim daAudios As ds_cajeroTableAdapters.ticketaudiosTableAdapter
    Dim daTicketOperaciones As ds_cajeroTableAdapters.ticketoperacionesTableAdapter

    ''' <summary>
    ''' This starts as False and stays False unless some code sets it.
    ''' </summary>
    Dim m_CloseOk As Boolean
    Dim cajero As String
    Dim AtenderPrioridad As Boolean
    Dim ticketUltimoAtendido As Integer
    Dim vidTicket As Integer
    Dim vNroTicket As String
    Dim vTextoTicket As String
    Dim vidpantalla As Integer
    Dim vprioridad As Integer
    ''' <summary>
    ''' This is a String, so it compares as text. "10" and "010" are unequal, and "10" sorts before
    ''' "9".
    ''' </summary>
    Dim xidServicio As String
    Dim xusuarioconectado As Boolean
    Dim xContadorTicketsEnLimite As Integer
    ''' <summary>
    ''' Until assigned, this is TimeSpan.Zero and xticketAtendido is Date.MinValue. A duration taken
    ''' as Now minus an unassigned xticketAtendido therefore spans roughly two thousand years.
    ''' </summary>
    Dim xtiempoticket As TimeSpan
    Dim xticketAtendido As Date
    Dim xArchivoAudio As String
    Dim xaudiopath As String
    Dim xidpausaoperador As Integer
    Dim xConectado As Boolean
    Dim xidTicketSeleccionado As Integer
    Dim xNroTicketSeleccionado As String


    ''' <summary>
    ''' These Public fields can be written by any other form. Nothing is raised when they change, so
    ''' a form that reads them sees only the values current at that moment.
    ''' </summary>
    Public idusuario As Integer
    ''' <summary>
    ''' Short holds only -32768 to 32767. With overflow checks on, which is the VB default, copying
    ''' a larger Integer here (for example from IdPuesto) throws OverflowException rather than
    ''' wrapping.
    ''' </summary>
    Public IdOperacionSeleccinado As Short
    Public textoOperacionSeleccionada As String
    ''' <summary>
    ''' The same Short range applies here, while IdPuesto below is Integer. A station id of 40000
    ''' fits in IdPuesto but fails when copied into this field.
    ''' </summary>
    Public idPuestoSeleccionado As Short
    Public idOperadorSeleccionado As Short
    ''' <summary>
    ''' Also a String, so it is matched as text against xidServicio in the same way.
    ''' </summary>
    Public idServicioSeleccionado As String
    ''' <summary>
    ''' In VB, DateTime and Date are the same type, so xhorainicio and v_hora can be compared or
    ''' subtracted directly.
    ''' </summary>
    Dim xhorainicio As DateTime
    Public IdPuesto As Integer
    Public PuestoNombre As String

    ''' <summary>
    ''' This WithEvents field follows the same rule: its recorder event handlers attach only to the
    ''' instance currently assigned.
    ''' </summary>
    Friend WithEvents AudioRecorder1 As CSAudioRecorder.AudioRecorder

End Class
