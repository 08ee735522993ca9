' Lists the pause reasons stored as parametros rows under "ATENCION"/"PAUSAS" and lets the user
' pick one. A click stores the row's valor in xmotivopausa, and Aceptar closes only once that is
' set. Cancelar clears it before closing, so an empty value after closing means no reason was
' chosen.
Imports FilaVirtual_Operador.ds_cajeroTableAdapters

Public Class frmMotivoPausa
    Dim dsCajeros As New ds_cajero
    Dim daParametros As New parametrosTableAdapter
    Dim drParametros As ds_cajero.parametrosRow
    Public xmotivopausa As String
    Private Sub frmMotivoPausa_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        xmotivopausa = String.Empty

        daParametros.Fillbytablaycampo(dsCajeros.parametros, "ATENCION", "PAUSAS")

        Dim lstlistaop As New List(Of ListViewItem)
        For Each item As DataRow In dsCajeros.parametros

            Dim listViewItem1 As ListViewItem = New ListViewItem()
            listViewItem1.Text = item.Item("descripcion").ToString

            listViewItem1.UseItemStyleForSubItems = False


            ' The valor becomes SubItems(1), beside the descripcion shown as Text, and MouseUp
            ' reads it back from that index.
            listViewItem1.SubItems.Add(item.Item("valor").ToString)

            lstlistaop.Add(listViewItem1)
        Next

        listParametros.Items.Clear()
        listParametros.Items.AddRange(lstlistaop.ToArray)


    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        ' If nothing has been picked, Aceptar does nothing and the form stays open.
        If xmotivopausa <> String.Empty Then Me.Close()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        xmotivopausa = String.Empty
        Me.Close()
    End Sub

    Private Sub listParametros_MouseUp(sender As Object, e As MouseEventArgs) Handles listParametros.MouseUp
        Dim itm As ListViewItem
        ' Any exception while reading the clicked row is shown in a message box, and xmotivopausa
        ' keeps its previous value.
        Try

            If listParametros.SelectedItems.Count > 0 Then
                itm = listParametros.GetItemAt(e.X, e.Y)
                xmotivopausa = itm.SubItems(1).Text

            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error: Al seleccionar motivo de pausa")
        End Try
    End Sub
End Class
