' The typed DataSet of table nxenesit, with only the members that Form1 uses.
' 002_projektAccess1 compiles this file through a link: it lands in each project's root namespace.

Public Class ShkollaDataSet
    Inherits DataSet

    Public Sub New()
        Tables.Add(New nxenesitDataTable())
    End Sub

    Public ReadOnly Property nxenesit As nxenesitDataTable
        Get
            Return CType(Tables("nxenesit"), nxenesitDataTable)
        End Get
    End Property

    Public Class nxenesitDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("nxenesit")
            PrimaryKey = {Columns.Add("Kodi", GetType(Integer))}
            Columns.Add("Emri", GetType(String))
            Columns.Add("Mesatarja Lendeve", GetType(Double))
            ' Mono's DateTimePicker binding throws on DBNull, so a new row starts on today's date.
            Columns.Add("Ditelindja", GetType(Date)).DefaultValue = Date.Today
        End Sub
    End Class
End Class

Namespace ShkollaDataSetTableAdapters

    ' Reads and writes nxenesit through the provider that App.config names for ShkollaConnectionString.
    Public Class nxenesitTableAdapter

        Public Property ClearBeforeFill As Boolean = True

        Private Function NewAdapter() As DbDataAdapter
            Dim setting = ConfigurationManager.ConnectionStrings("ShkollaConnectionString")
            Dim factory = DbProviderFactories.GetFactory(setting.ProviderName)
            Dim adapter = factory.CreateDataAdapter()
            adapter.SelectCommand = factory.CreateCommand()
            adapter.SelectCommand.Connection = factory.CreateConnection()
            adapter.SelectCommand.Connection.ConnectionString = setting.ConnectionString
            adapter.SelectCommand.CommandText = "SELECT Kodi, Emri, `Mesatarja Lendeve`, Ditelindja FROM nxenesit"
            ' The builder writes the insert, update and delete, with the values as parameters.
            Dim builder = factory.CreateCommandBuilder()
            builder.QuotePrefix = "`"
            builder.QuoteSuffix = "`"
            builder.DataAdapter = adapter
            Return adapter
        End Function

        Public Function Fill(dataTable As ShkollaDataSet.nxenesitDataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Using adapter = NewAdapter(), connection = adapter.SelectCommand.Connection
                Return adapter.Fill(dataTable)
            End Using
        End Function

        Friend Function Update(rows As DataRow()) As Integer
            Using adapter = NewAdapter(), connection = adapter.SelectCommand.Connection
                Return adapter.Update(rows)
            End Using
        End Function
    End Class

    ' Saves the changes of the whole DataSet, in the order that UpdateOrder names.
    Public Class TableAdapterManager

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property nxenesitTableAdapter As nxenesitTableAdapter
        Public Property UpdateOrder As UpdateOrderOption

        Public Function UpdateAll(dataSet As ShkollaDataSet) As Integer
            Dim table = dataSet.nxenesit
            Dim states = {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted}
            If UpdateOrder = UpdateOrderOption.UpdateInsertDelete Then states = {DataViewRowState.ModifiedCurrent, DataViewRowState.Added, DataViewRowState.Deleted}
            Dim count = 0
            For Each state In states
                count += nxenesitTableAdapter.Update(table.Select("", "", state))
            Next
            Return count
        End Function
    End Class
End Namespace
