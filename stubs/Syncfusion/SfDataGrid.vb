' Stand-in for Syncfusion's SfDataGrid (Syncfusion.WinForms.DataGrid), which is not available here:
' a read-only grid on a plain Windows Forms DataGridView, with the members the program calls.
Imports System.Windows.Forms

Namespace Syncfusion.WinForms.DataGrid

    Public Class SfDataGrid
        Inherits UserControl

        Private ReadOnly grid As New DataGridView With {
            .Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
            .AllowUserToDeleteRows = False, .RowHeadersVisible = False, .MultiSelect = False,
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect,
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}

        ''' <summary>Raised when a row is double-clicked.</summary>
        Public Event CellDoubleClick As EventHandler

        Public Sub New()
            Controls.Add(grid)
            AddHandler grid.CellDoubleClick, Sub(s, e) If e.RowIndex >= 0 Then RaiseEvent CellDoubleClick(Me, EventArgs.Empty)
        End Sub

        Public Property DataSource As Object
            Get
                Return grid.DataSource
            End Get
            Set(value As Object)
                grid.DataSource = value
            End Set
        End Property

        ''' <summary>The data item of the selected row, Nothing when none is selected.</summary>
        Public Property SelectedItem As Object
            Get
                Return grid.CurrentRow?.DataBoundItem
            End Get
            Set(value As Object)
                For Each row As DataGridViewRow In grid.Rows
                    If row.DataBoundItem Is value Then grid.CurrentCell = row.Cells(0)
                Next
            End Set
        End Property
    End Class

End Namespace
