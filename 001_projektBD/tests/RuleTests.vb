' The rules of ShkollaDataSet's adapters that Form1's jobs rest on.
<Collection("database")>
Public Class RuleTests

    ''' <summary>
    ''' Fresh for each test, then filled from the reset database in the constructor.
    ''' </summary>
    Private ReadOnly dataSet As New ShkollaDataSet()
    Private ReadOnly adapter As New ShkollaDataSetTableAdapters.nxenesitTableAdapter()
    Private ReadOnly manager As New ShkollaDataSetTableAdapters.TableAdapterManager() With {.nxenesitTableAdapter = adapter}

    Public Sub New()
        Db.Reset()
        adapter.Fill(dataSet.nxenesit)
    End Sub

    Private Shared Function StoredKodi() As IEnumerable(Of Integer)
        Return Db.Stored().Select(Function(row) CInt(row("Kodi")))
    End Function

    <Fact>
    Public Sub UpdateAllWritesInTheOrderThatUpdateOrderNames()
        ' Student 2 moves to Kodi 3 and a new student takes Kodi 2: only updating first frees the key.
        dataSet.nxenesit.Rows.Find(2)("Kodi") = 3
        ' Find looks the row up by its primary key; in memory the move frees Kodi 2, but the
        ' database still holds it until the update runs.
        dataSet.nxenesit.Rows.Add(2, "Drita", 7.75, #5/4/2009#)

        manager.UpdateOrder = ShkollaDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        ' Inserting first meets the stored Kodi 2 and throws, so the database keeps 1 and 2, with
        ' Blerim unchanged.
        Assert.ThrowsAny(Of DbException)(Sub() manager.UpdateAll(dataSet))
        Assert.Equal({1, 2}, StoredKodi())
        Assert.Equal("Blerim", Db.Stored()(1)("Emri"))

        manager.UpdateOrder = ShkollaDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.UpdateInsertDelete
        ' The failed rows are still pending; updating first moves Blerim to 3, and the insert of
        ' Kodi 2 then succeeds: 2 rows in all.
        Assert.Equal(2, manager.UpdateAll(dataSet))
        Assert.Equal({"Arta", "Drita", "Blerim"}, Db.Stored().Select(Function(row) CStr(row("Emri"))))
    End Sub

    <Fact>
    Public Sub FillClearsTheTableFirstOnlyWhenClearBeforeFill()
        dataSet.nxenesit.Rows.Add(9, "Unsaved", 5.0, #1/1/2010#)
        adapter.ClearBeforeFill = False
        ' Without clearing, Fill refreshes rows 1 and 2 by key and keeps the unsaved 9, giving 3.
        adapter.Fill(dataSet.nxenesit)
        Assert.Equal(3, dataSet.nxenesit.Rows.Count)

        adapter.ClearBeforeFill = True
        ' Clearing drops the unsaved row, so only the stored 1 and 2 remain.
        adapter.Fill(dataSet.nxenesit)
        Assert.Equal({1, 2}, dataSet.nxenesit.Select().Select(Function(row) CInt(row("Kodi"))))
    End Sub
End Class
