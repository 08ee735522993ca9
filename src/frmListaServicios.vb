' Lets the user pick one available service from a list and passes its id to
' frmMain.idServicioSeleccionado. Load fills listaServiciosDisponibles and adds one item per row,
' with the description as both text and tooltip and the id as subitem 1. Clicking an item stores
' that id as a string in xvalorseleccionado. Accept forwards it only when it is non-empty, and
' Cancel clears it. The user therefore has to click an item before Accept succeeds.
Imports System.Windows.Forms

Public Class frmListaServicios
    Dim dsOperador As New ds_cajero
    Dim daServicios As New ds_cajeroTableAdapters.listaServiciosDisponiblesTableAdapter
    Dim drServicios As ds_cajero.listaServiciosDisponiblesRow
    Public xvalorseleccionado As String = String.Empty
    Private Sub frmListaServicios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        xvalorseleccionado = String.Empty
        daServicios.Fill(dsOperador.listaServiciosDisponibles)
        Dim lstItems As New List(Of ListViewItem)
        For Each dr As ds_cajero.listaServiciosDisponiblesRow In dsOperador.listaServiciosDisponibles
            Dim _Item As New ListViewItem
            _Item.Text = dr.descripcion
            ' The tooltip repeats the description, so a long description stays readable when it
            ' does not fit the column.
            _Item.ToolTipText = dr.descripcion
            _Item.UseItemStyleForSubItems = False
            ' Subitem index 1 carries the id that the mouse-up handler copies into
            ' xvalorseleccionado as text.
            _Item.SubItems.Add(dr.id)
            lstItems.Add(_Item)
        Next
        listServicios.Items.Clear()
        listServicios.Items.AddRange(lstItems.ToArray)
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        ' String.Empty is the "no selection" marker, set by both Load and Cancel. Any clicked id,
        ' even "0", counts as chosen here.
        If xvalorseleccionado <> String.Empty Then
            frmMain.idServicioSeleccionado = xvalorseleccionado
            Me.Close()
        Else
            MessageBox.Show("Elija un valor de la lista para continuar", "", MessageBoxButtons.OK)
        End If
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        xvalorseleccionado = String.Empty
        Me.Close()
    End Sub

    Private Sub listServicios_MouseUp(sender As Object, e As MouseEventArgs) Handles listServicios.MouseUp
        Try
            If listServicios.SelectedItems.Count > 0 Then
                Dim itemSeleccionado As ListViewItem = listServicios.GetItemAt(e.X, e.Y)
                ' The id stays a string with no numeric conversion, unlike the integer field in
                ' the positions list.
                xvalorseleccionado = itemSeleccionado.SubItems.Item(1).Text
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error al seleccionar")
        End Try
    End Sub
End Class
