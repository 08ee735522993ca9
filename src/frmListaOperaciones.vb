' Shows the current user's operations in a ListView and lets the user pick one. A click on a row
' stores its id and text in the public fields. Aceptar copies them into frmMain and closes, while
' Cancelar closes without touching frmMain.
Imports FilaVirtual_Operador.ds_cajeroTableAdapters

Public Class frmListaOperaciones
    Dim dsOperador As New ds_cajero
    Dim daoperaciones As New operacionesTableAdapter
    Dim droperaciones As ds_cajero.operacionesRow
    ''' <summary>
    ''' Zero means nothing chosen, and Aceptar refuses to proceed until this is above zero. Load
    ''' resets it on every opening.
    ''' </summary>
    Public xvalorseleccionado As Integer = 0
    Public xtextoseleccionado As String = String.Empty
    Private Sub frmListaOperaciones_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        xvalorseleccionado = 0
        xtextoseleccionado = String.Empty

        ' Filtering by My.Settings.idusuario limits the list to that user's operations.
        daoperaciones.FillByIdOperador(dsOperador.operaciones, My.Settings.idusuario)


        Dim lstlistaop As New List(Of ListViewItem)
        For Each item As ds_cajero.operacionesRow In dsOperador.operaciones

            Dim listViewItem1 As ListViewItem = New ListViewItem()
            listViewItem1.Text = item.operacion

            listViewItem1.UseItemStyleForSubItems = False

            ' The MouseUp handler relies on this layout: SubItems(0) is the Text, the id goes to
            ' index 1 and operacion to index 2. For example, id 7 "Caja" gives "Caja", "7",
            ' "Caja".
            With listViewItem1.SubItems
                .Add(CStr(item.id))
                .Add(item.operacion)
            End With

            lstlistaop.Add(listViewItem1)
        Next

        listOperaciones.Items.Clear()
        listOperaciones.Items.AddRange(lstlistaop.ToArray)


    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        If xvalorseleccionado > 0 Then
            frmMain.IdOperacionSeleccionado = CShort(xvalorseleccionado)
            frmMain.textoOperacionSeleccionada = xtextoseleccionado
            Me.Close()
        Else
            MessageBox.Show("Elija un valor de la lista para continuar", "", MessageBoxButtons.OK)
        End If
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        xvalorseleccionado = 0
        Me.Close()
    End Sub

    Private Sub listOperaciones_MouseUp(sender As Object, e As MouseEventArgs) Handles listOperaciones.MouseUp

        Try
            Dim itm As ListViewItem
            If listOperaciones.SelectedItems.Count > 0 Then
                ' Values come from the row under the pointer, with the id text at index 1
                ' converted back by CInt.
                itm = listOperaciones.GetItemAt(e.X, e.Y)
                xvalorseleccionado = CInt(itm.SubItems(1).Text)
                xtextoseleccionado = itm.SubItems(0).Text
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error al seleccionar")
        End Try



    End Sub
End Class
