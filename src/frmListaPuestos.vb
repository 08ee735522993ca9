' Lets the user pick one enabled position from a list and hands its id and name to frmMain. Load
' fills the dataset's puestos table and shows each row as a list item: the name is the text and
' the id is subitem 1. A mouse-up on the list records the id and name of the clicked item in the
' public fields. Accept copies those fields to frmMain only once a click has set them. Cancel
' clears them.
Imports System.Windows.Forms

Public Class frmListaPuestos
    Dim dsOperador As New ds_cajero
    Dim daPuestos As New ds_cajeroTableAdapters.puestosTableAdapter
    Public xvalorseleccionado As Integer = 0
    Public xtextoseleccionado As String = String.Empty
    Private Sub frmListaPuestos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        xvalorseleccionado = 0
        daPuestos.FillByHabilitados(dsOperador.puestos)
        Dim lstItems As New List(Of ListViewItem)
        For Each dr As ds_cajero.puestosRow In dsOperador.puestos
            Dim _Item As New ListViewItem
            _Item.Text = dr.nombre
            _Item.UseItemStyleForSubItems = False
            ' The id is kept as the second subitem (index 1), which the mouse-up handler reads
            ' back as text and converts to Integer on assignment.
            _Item.SubItems.Add(dr.id)
            lstItems.Add(_Item)
        Next
        listPuestos.Items.Clear()
        listPuestos.Items.AddRange(lstItems.ToArray)
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        If xvalorseleccionado > 0 Then
            ' Zero means nothing chosen, because both Load and Cancel reset the field to it, so
            ' only a real clicked id reaches frmMain here.
            frmMain.IdPuesto = xvalorseleccionado
            frmMain.PuestoNombre = xtextoseleccionado
            Me.Close()
        Else
            MessageBox.Show("Elija un valor de la lista para continuar", "", MessageBoxButtons.OK)
        End If
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        ' Resetting to 0 lets code reading xvalorseleccionado after the form closes tell a cancel
        ' apart from a choice.
        xvalorseleccionado = 0
        Me.Close()
    End Sub

    Private Sub listPuestos_MouseUp(sender As Object, e As MouseEventArgs) Handles listPuestos.MouseUp
        Try
            If listPuestos.SelectedItems.Count > 0 Then
                ' The item is taken from the pointer position rather than from SelectedItems, so
                ' the recorded values belong to whatever lies under the release point.
                Dim itemSeleccionado As ListViewItem = listPuestos.GetItemAt(e.X, e.Y)
                xvalorseleccionado = itemSeleccionado.SubItems.Item(1).Text
                xtextoseleccionado = itemSeleccionado.Text
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error al seleccionar")
        End Try
    End Sub
End Class
