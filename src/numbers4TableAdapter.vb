Option Strict Off
Option Explicit On

Namespace numbers4DataSetTableAdapters

    '''<summary>
    '''numbers4 テーブルを読み書きするテーブル アダプタ。接続は構成ファイルの接続文字列とその
    '''プロバイダ名から DbProviderFactories で作ります (Jet なら System.Data.OleDb)。
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class numbers4TableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' This name is looked up in the configuration's connectionStrings section, and its
        ''' provider name picks the factory used below.
        ''' </summary>
        Private Const ConnectionName As String = "TELVELIX.My.MySettings.numbers4ConnectionString"

        Private Const ColumnList As String = "TIMES, [DATE], [NUMBER], NUM1, NUM2, NUM3, NUM4, NUM_STRAIG, MONEY_STRA, NUM_BOX, MONEY_BOX, NUM_SSTRAI, MONEY_SSTR, NUM_SBOX, MONEY_SBOX, [SUM], ODD"

        ''' <summary>
        ''' When it is False, Fill keeps the rows already in the table.
        ''' </summary>
        Public Property ClearBeforeFill() As Boolean

        Public Overridable Function Fill(ByVal dataTable As numbers4DataSet.numbers4DataTable) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            ' The adapter and its connection are disposed after each call. As DbDataAdapter does,
            ' Fill opens and closes the connection itself when it finds it closed.
            Using adapter As Global.System.Data.Common.DbDataAdapter = Me.CreateAdapter(dataTable), connection As Global.System.Data.Common.DbConnection = adapter.SelectCommand.Connection
                Return adapter.Fill(dataTable)
            End Using
        End Function

        '''<summary>追加された行を INSERT で書き込みます。</summary>
        Public Overridable Function Update(ByVal dataTable As numbers4DataSet.numbers4DataTable) As Integer
            Using adapter As Global.System.Data.Common.DbDataAdapter = Me.CreateAdapter(dataTable), connection As Global.System.Data.Common.DbConnection = adapter.SelectCommand.Connection
                ' Only an insert command is set on the adapter, so the rows written here are those
                ' in the Added state.
                Return adapter.Update(dataTable)
            End Using
        End Function

        Private Function CreateAdapter(ByVal dataTable As numbers4DataSet.numbers4DataTable) As Global.System.Data.Common.DbDataAdapter
            ' A new connection and adapter are built on each call; nothing is kept between Fill
            ' and Update.
            Dim setting As Global.System.Configuration.ConnectionStringSettings = Global.System.Configuration.ConfigurationManager.ConnectionStrings(ConnectionName)
            Dim factory As Global.System.Data.Common.DbProviderFactory = Global.System.Data.Common.DbProviderFactories.GetFactory(setting.ProviderName)
            Dim connection As Global.System.Data.Common.DbConnection = factory.CreateConnection()
            connection.ConnectionString = setting.ConnectionString
            Dim adapter As Global.System.Data.Common.DbDataAdapter = factory.CreateDataAdapter()
            adapter.SelectCommand = connection.CreateCommand()
            adapter.SelectCommand.CommandText = "SELECT " & ColumnList & " FROM numbers4"
            adapter.InsertCommand = connection.CreateCommand()
            Dim marks As New List(Of String)
            ' One positional ? parameter is added per table column, in the table's column order,
            ' and bound by SourceColumn. ColumnList must name the same columns in the same order,
            ' or values land in the wrong fields.
            For Each column As Global.System.Data.DataColumn In dataTable.Columns
                Dim parameter As Global.System.Data.Common.DbParameter = adapter.InsertCommand.CreateParameter()
                parameter.SourceColumn = column.ColumnName
                adapter.InsertCommand.Parameters.Add(parameter)
                marks.Add("?")
            Next
            adapter.InsertCommand.CommandText = "INSERT INTO numbers4 (" & ColumnList & ") VALUES (" & String.Join(", ", marks) & ")"
            Return adapter
        End Function
    End Class
End Namespace
