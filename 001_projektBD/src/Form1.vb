Public Class Form1

    Private Sub NxenesitBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles NxenesitBindingNavigatorSaveItem.Click
        ' Commit the focused field and current row first, or UpdateAll misses the last edit.
        ' ValidateChildren, as Validate is a stub under Mono that pushes nothing.
        Me.ValidateChildren()
        Me.NxenesitBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ShkollaDataSet)

    End Sub

    ' Under Mono, Add new leaves Position on the current row: move to the new one.
    Private Sub NxenesitBindingSource_ListChanged(sender As Object, e As ListChangedEventArgs) Handles NxenesitBindingSource.ListChanged
        If e.ListChangedType = ListChangedType.ItemAdded AndAlso CType(Me.NxenesitBindingSource(e.NewIndex), DataRowView).IsNew Then
            Me.NxenesitBindingSource.Position = e.NewIndex
        End If
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.NxenesitTableAdapter.Fill(Me.ShkollaDataSet.nxenesit)

    End Sub
End Class
