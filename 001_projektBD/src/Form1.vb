Public Class Form1

    Private Sub NxenesitBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles NxenesitBindingNavigatorSaveItem.Click
        ' Commit the focused field and current row first, or UpdateAll misses the last edit.
        Me.Validate()
        Me.NxenesitBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ShkollaDataSet)

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.NxenesitTableAdapter.Fill(Me.ShkollaDataSet.nxenesit)

    End Sub
End Class
