' Reads, inserts, updates and deletes rows of the CoinLog3 SQL Server table and moves them into
' the CoinLog31 table of DataSet1 through one SqlDataAdapter. The adapter, its connection and the
' select command are each built on first access. One connection is shared by every command, so
' assigning a new one through Connection re-points them all. Fill and GetData load rows inside a
' date, operator-name and user-id window. The Update overloads that take a table, data set or rows
' replay pending row changes through the adapter's insert, update and delete commands, while
' Insert, Delete and the field-by-field Update run one command directly and open and close the
' connection around it.
Namespace DataSet1TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class CoinLog31TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Single SqlDataAdapter shared by every operation. It holds the table mapping and the
        ''' insert, update and delete commands, and Fill and GetData reassign its SelectCommand from
        ''' the command collection. It stays Nothing until the Adapter property first builds it.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Connection shared by all commands of this adapter. It stays Nothing until first read
        ''' through Connection, which then builds it from application settings. The Connection
        ''' setter replaces it and re-points every existing command.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Select commands used by Fill and GetData. Only index 0 is ever created, and every query
        ''' path reads element 0. The array is built on first access through CommandCollection.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' When True, Fill empties the target table before loading, so the table ends up holding
        ''' only rows of the current query. When False, fetched rows are loaded into a table that
        ''' keeps its earlier rows.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            ' The base Component constructor runs first. The adapter, connection and commands are
            ' not built here but on first use, so constructing an instance opens nothing and reads
            ' no settings.
            MyBase.New
            ' Fill clears the target table by default. Callers who want to gather several queries
            ' into one table must set ClearBeforeFill to False after construction.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The first read builds the adapter with its mapping and its insert, update and
                ' delete commands. InitAdapter itself reads Connection, so the connection is
                ' created or reused at that moment.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' On first read the connection is created from the connection string in
                ' application settings. A connection assigned earlier through the setter is kept
                ' and is not replaced here.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is set before Me.Adapter is touched. If the adapter does not yet
                ' exist, InitAdapter reads Connection and so binds its new commands to this value,
                ' rather than building a second connection from settings.
                Me._connection = value
                ' Each command carries its own Connection reference. Without these assignments, an
                ' existing adapter would keep running insert, delete and update against the old
                ' connection. The checks skip any command that is Nothing.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection here builds the select command if needed, and that
                ' build reads Connection, which already returns the new value. The loop then
                ' points every select command at it; with the single command made by
                ' InitCommandCollection, it runs once.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' Fill, GetData and the Connection setter all go through this property, so the
                ' select command exists before any of them uses it.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                ' The flag has no side effects; the next Fill call reads it. GetData ignores it
                ' because it fills a newly created table on each call.
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitAdapter()
            ' Builds the adapter in three parts: a table mapping from the query result to the
            ' CoinLog31 table, then delete, insert and update commands whose parameters are bound
            ' to row columns. Adapter.Update uses these commands to write back row changes. The
            ' direct Insert, Delete and Update methods reuse the same commands and address
            ' parameters by position, so the order of the Parameters.Add calls below fixes those
            ' positions.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' Fill names the first result set "Table". Mapping it to "CoinLog31" makes the rows
            ' land in the typed CoinLog31 table, and Update(dataSet) finds the same mapping by
            ' that table name.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "CoinLog31"
            ' Columns map one to one by identical names. Renaming a DataSet column requires
            ' changing the second argument here, or Fill and Update will no longer line up
            ' database values with that column.
            tableMapping.ColumnMappings.Add("LogSN", "LogSN")
            tableMapping.ColumnMappings.Add("LogTime", "LogTime")
            tableMapping.ColumnMappings.Add("RemoteIP", "RemoteIP")
            tableMapping.ColumnMappings.Add("OperName", "OperName")
            tableMapping.ColumnMappings.Add("UserID", "UserID")
            tableMapping.ColumnMappings.Add("CheckDone", "CheckDone")
            tableMapping.ColumnMappings.Add("Coin50", "Coin50")
            tableMapping.ColumnMappings.Add("Coin10", "Coin10")
            tableMapping.ColumnMappings.Add("Coin5", "Coin5")
            tableMapping.ColumnMappings.Add("Coin1", "Coin1")
            tableMapping.ColumnMappings.Add("TotalCoin", "TotalCoin")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Delete uses optimistic concurrency: the database row is removed only if it still
            ' holds exactly the values the row had when it was loaded.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Each nullable column needs the clause (@IsNull_X = 1 AND [X] IS NULL) OR ([X] =
            ' @Original_X), because X = NULL is never true in SQL. Example: if the original Coin50
            ' was null, @IsNull_Coin50 is 1 and the first branch matches a null column. If it was
            ' 3, the flag is 0, the first branch fails, and the row matches only if [Coin50] is
            ' still 3. LogSN is compared directly, so a null original LogSN matches nothing.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [CoinLog3] WHERE (([LogSN] = @Original_LogSN) AND ((@IsNull_LogTime "& _ 
                "= 1 AND [LogTime] IS NULL) OR ([LogTime] = @Original_LogTime)) AND ((@IsNull_Coin"& _ 
                "50 = 1 AND [Coin50] IS NULL) OR ([Coin50] = @Original_Coin50)) AND ((@IsNull_Coin"& _ 
                "10 = 1 AND [Coin10] IS NULL) OR ([Coin10] = @Original_Coin10)) AND ((@IsNull_Coin"& _ 
                "5 = 1 AND [Coin5] IS NULL) OR ([Coin5] = @Original_Coin5)) AND ((@IsNull_Coin1 = "& _ 
                "1 AND [Coin1] IS NULL) OR ([Coin1] = @Original_Coin1)) AND ((@IsNull_TotalCoin = "& _ 
                "1 AND [TotalCoin] IS NULL) OR ([TotalCoin] = @Original_TotalCoin)) AND ((@IsNull_"& _ 
                "RemoteIP = 1 AND [RemoteIP] IS NULL) OR ([RemoteIP] = @Original_RemoteIP)) AND (("& _ 
                "@IsNull_OperName = 1 AND [OperName] IS NULL) OR ([OperName] = @Original_OperName"& _ 
                ")) AND ((@IsNull_UserID = 1 AND [UserID] IS NULL) OR ([UserID] = @Original_UserI"& _ 
                "D)) AND ((@IsNull_CheckDone = 1 AND [CheckDone] IS NULL) OR ([CheckDone] = @Orig"& _ 
                "inal_CheckDone)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' This order fixes the indices used by Delete: 0 is @Original_LogSN, then each column
            ' adds an @IsNull_ and @Original_ pair, ending with CheckDone at 19 and 20. Adding or
            ' reordering parameters shifts those indices. All of them read the Original row
            ' version, so a pending edit in the row does not change which database row is matched.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LogSN", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "LogSN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The True SourceColumnNullMapping argument makes Adapter.Update fill this parameter
            ' with 1 when the row's original LogTime is null and with 0 otherwise. The direct
            ' Delete method sets the same flag by hand.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LogTime", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LogTime", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LogTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LogTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Coin50", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin50", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coin50", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin50", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Coin10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin10", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coin10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Coin5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coin5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Coin1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coin1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TotalCoin", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalCoin", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalCoin", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalCoin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RemoteIP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RemoteIP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' RemoteIP and OperName bind as NVarChar while UserID binds as VarChar. The same types
            ' recur in the insert, update and select commands.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RemoteIP", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RemoteIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OperName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OperName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OperName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OperName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_UserID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CheckDone", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CheckDone", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CheckDone", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CheckDone", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Insert writes ten columns and leaves LogSN to the database. A second statement in
            ' the same batch then reads the new row back.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' SCOPE_IDENTITY() returns the identity value produced by the INSERT in this batch, so
            ' the SELECT returns just the inserted row. When Adapter.Update runs this command for
            ' an added DataRow, that returned row refreshes the DataRow and gives it its
            ' database-assigned LogSN. When the direct Insert method runs it through
            ' ExecuteNonQuery, the result set is discarded.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [CoinLog3] ([LogTime], [Coin50], [Coin10], [Coin5], [Coin1], [TotalC"& _ 
                "oin], [RemoteIP], [OperName], [UserID], [CheckDone]) VALUES (@LogTime, @Coin50, "& _ 
                "@Coin10, @Coin5, @Coin1, @TotalCoin, @RemoteIP, @OperName, @UserID, @CheckDone);"& _ 
                vbCrLf &"SELECT LogSN, LogTime, Coin50, Coin10, Coin5, Coin1, TotalCoin, RemoteIP, "& _ 
                "OperName, UserID, CheckDone FROM CoinLog3 WHERE (LogSN = SCOPE_IDENTITY()) ORDER"& _ 
                " BY LogTime"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert parameters read the Current row version, meaning the values as edited.
            ' Indices 0 to 9 follow the column order LogTime, Coin50, Coin10, Coin5, Coin1,
            ' TotalCoin, RemoteIP, OperName, UserID, CheckDone, which the Insert method relies on.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LogTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LogTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coin50", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin50", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coin10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coin5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coin1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalCoin", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalCoin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RemoteIP", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RemoteIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OperName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OperName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CheckDone", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CheckDone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Update combines a SET of the ten current values with the same original-value WHERE
            ' clause as delete, followed by a read-back of the row.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' If another writer changed any column since the row was read, the WHERE matches
            ' nothing and zero rows are affected. Through Adapter.Update that surfaces as a
            ' concurrency exception; through the direct Update method it comes back as 0. The
            ' trailing SELECT uses @LogSN, the current key, to return the row after the update so
            ' the DataRow is refreshed.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [CoinLog3] SET [LogTime] = @LogTime, [Coin50] = @Coin50, [Coin10] = @Coin1"& _ 
                "0, [Coin5] = @Coin5, [Coin1] = @Coin1, [TotalCoin] = @TotalCoin, [RemoteIP] = @R"& _ 
                "emoteIP, [OperName] = @OperName, [UserID] = @UserID, [CheckDone] = @CheckDone WH"& _ 
                "ERE (([LogSN] = @Original_LogSN) AND ((@IsNull_LogTime = 1 AND [LogTime] IS NULL"& _ 
                ") OR ([LogTime] = @Original_LogTime)) AND ((@IsNull_Coin50 = 1 AND [Coin50] IS N"& _ 
                "ULL) OR ([Coin50] = @Original_Coin50)) AND ((@IsNull_Coin10 = 1 AND [Coin10] IS "& _ 
                "NULL) OR ([Coin10] = @Original_Coin10)) AND ((@IsNull_Coin5 = 1 AND [Coin5] IS N"& _ 
                "ULL) OR ([Coin5] = @Original_Coin5)) AND ((@IsNull_Coin1 = 1 AND [Coin1] IS NULL"& _ 
                ") OR ([Coin1] = @Original_Coin1)) AND ((@IsNull_TotalCoin = 1 AND [TotalCoin] IS"& _ 
                " NULL) OR ([TotalCoin] = @Original_TotalCoin)) AND ((@IsNull_RemoteIP = 1 AND [R"& _ 
                "emoteIP] IS NULL) OR ([RemoteIP] = @Original_RemoteIP)) AND ((@IsNull_OperName ="& _ 
                " 1 AND [OperName] IS NULL) OR ([OperName] = @Original_OperName)) AND ((@IsNull_Us"& _ 
                "erID = 1 AND [UserID] IS NULL) OR ([UserID] = @Original_UserID)) AND ((@IsNull_C"& _ 
                "heckDone = 1 AND [CheckDone] IS NULL) OR ([CheckDone] = @Original_CheckDone)));"& _ 
                ""&vbCrLf &"SELECT LogSN, LogTime, Coin50, Coin10, Coin5, Coin1, TotalCoin, RemoteIP, Op"& _ 
                "erName, UserID, CheckDone FROM CoinLog3 WHERE (LogSN = @LogSN) ORDER BY LogTime"& _ 
                ""
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Indices 0 to 9 are the new values for the SET clause, in the same order as the
            ' insert parameters.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LogTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LogTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coin50", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin50", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coin10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coin5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coin1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalCoin", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalCoin", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RemoteIP", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RemoteIP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OperName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OperName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CheckDone", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CheckDone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Indices 10 to 30 repeat the delete command's WHERE parameters in the same order,
            ' shifted by ten. @Original_LogSN is at 10, then come the @IsNull_/@Original_ pairs
            ' from LogTime at 11 and 12 through CheckDone at 29 and 30.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LogSN", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "LogSN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_LogTime", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LogTime", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LogTime", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LogTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Coin50", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin50", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coin50", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin50", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Coin10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin10", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coin10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Coin5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coin5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Coin1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coin1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coin1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TotalCoin", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalCoin", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalCoin", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalCoin", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RemoteIP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RemoteIP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RemoteIP", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RemoteIP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OperName", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OperName", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OperName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OperName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_UserID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UserID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CheckDone", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CheckDone", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CheckDone", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CheckDone", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' @LogSN at index 31 takes the current key and is used only by the read-back SELECT,
            ' not by the UPDATE's WHERE. As the last parameter, it is the one the direct Update
            ' method sets at index 31.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LogSN", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "LogSN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            ' The connection is only created here, not opened. Adapter.Fill opens and closes it
            ' itself when it is closed, and Insert, Delete and Update open it around their single
            ' command.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The connection string is read from the CDConnectionString application setting when
            ' the connection is built. Later changes to that setting do not reach this instance
            ' unless Connection is reassigned.
            Me._connection.ConnectionString = My.MySettings.Default.CDConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' An array with upper bound 0 holds exactly one select command; Fill and GetData both
            ' take element 0.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Rows must pass three filters: LogTime BETWEEN @D1 and @D2 plus one day, OperName
            ' LIKE @PM, and UserID LIKE @UID, returned in LogTime order. BETWEEN is inclusive at
            ' both ends, so with @D2 at midnight of a day the upper bound is midnight of the next
            ' day, and rows stamped exactly then are included. The LIKE filters take wildcard
            ' patterns, so "%" matches any non-null value.
            Me._commandCollection(0).CommandText = "SELECT          LogSN, LogTime, Coin50, Coin10, Coin5, Coin1, TotalCoin, RemoteIP"& _ 
                ", OperName, UserID, CheckDone"&vbCrLf &"FROM              CoinLog3"&vbCrLf &"WHERE          (LogTime"& _ 
                " BETWEEN @D1 AND DATEADD(d, 1, @D2)) AND (OperName LIKE @PM) AND (UserID LIKE @U"& _ 
                "ID)"&vbCrLf &"ORDER BY   LogTime"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' Fill and GetData set these parameters by position: 0 is @D1, 1 is @D2, 2 is @PM and
            ' 3 is @UID. Reordering them here would send each argument to the wrong filter.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D1", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "LogTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D2", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "LogTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PM", Global.System.Data.SqlDbType.NVarChar, 20, Global.System.Data.ParameterDirection.Input, 0, 0, "OperName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UID", Global.System.Data.SqlDbType.VarChar, 24, Global.System.Data.ParameterDirection.Input, 0, 0, "UserID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet1.CoinLog31DataTable, ByVal D1 As Global.System.Nullable(Of Date), ByVal D2 As Global.System.Nullable(Of Date), ByVal PM As String, ByVal UID As String) As Integer
            ' Assigning SelectCommand here makes the adapter's Fill run the filtered query.
            ' Parameter values persist on this shared command between calls, which is why all four
            ' are set on every call.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A missing date is sent as DBNull. BETWEEN with a null bound is never true in SQL, so
            ' leaving D1 or D2 empty returns no rows rather than removing that limit.
            If (D1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(D1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (D2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(D2.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            ' Nothing becomes DBNull, and OperName LIKE NULL is never true, so a Nothing pattern
            ' yields no rows; pass "%" to accept all non-null values. The same holds for UID
            ' below.
            If (PM Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(PM,String)
            End If
            If (UID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(UID,String)
            End If
            ' With ClearBeforeFill left at True, rows from an earlier Fill are dropped first, so
            ' the table then holds only rows from this query.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Adapter.Fill opens the connection if it is closed and closes it again afterwards.
            ' The result is the number of rows it added or refreshed in the table.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal D1 As Global.System.Nullable(Of Date), ByVal D2 As Global.System.Nullable(Of Date), ByVal PM As String, ByVal UID As String) As DataSet1.CoinLog31DataTable
            ' The filter setup matches Fill, but the rows go into a new table. ClearBeforeFill
            ' therefore has no effect here, and tables the caller already holds are untouched.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (D1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(D1.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (D2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(D2.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (PM Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(PM,String)
            End If
            If (UID Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(UID,String)
            End If
            ' The row count returned by Adapter.Fill is discarded; callers can read
            ' dataTable.Rows.Count instead.
            Dim dataTable As DataSet1.CoinLog31DataTable = New DataSet1.CoinLog31DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet1.CoinLog31DataTable) As Integer
            ' Sends every added, modified and deleted row of the table through the insert, update
            ' and delete commands built in InitAdapter and returns the number of rows affected. A
            ' row whose original values no longer match the database stops the batch with a
            ' concurrency exception.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet1) As Integer
            ' Only the table named "CoinLog31" in the data set is processed. The name matches the
            ' DataSetTable of the mapping built in InitAdapter.
            Return Me.Adapter.Update(dataSet, "CoinLog31")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in a one-element array so it takes the same Adapter.Update path
            ' as several rows. The row's RowState decides which command runs; an unchanged row
            ' runs none and returns 0.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Each row's values are read by the source column names bound to each parameter in
            ' InitAdapter. Its RowState picks insert, update or delete.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_LogSN As Decimal, ByVal Original_LogTime As Global.System.Nullable(Of Date), ByVal Original_Coin50 As Global.System.Nullable(Of Integer), ByVal Original_Coin10 As Global.System.Nullable(Of Integer), ByVal Original_Coin5 As Global.System.Nullable(Of Integer), ByVal Original_Coin1 As Global.System.Nullable(Of Integer), ByVal Original_TotalCoin As Global.System.Nullable(Of Integer), ByVal Original_RemoteIP As String, ByVal Original_OperName As String, ByVal Original_UserID As String, ByVal Original_CheckDone As Global.System.Nullable(Of Boolean)) As Integer
            ' Deletes one row directly, without a DataTable. The arguments are the values the
            ' caller expects the row to still have, and the delete happens only if all of them
            ' match. Returns the affected-row count, which is 0 when no row matched, for instance
            ' because it was changed or removed meanwhile.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_LogSN,Decimal)
            ' Each nullable value fills a flag/value pair. With a value, the flag is 0 and the
            ' value is compared. Without one, the flag is 1 and the value is DBNull, so the SQL
            ' tests [LogTime] IS NULL instead. Example: an empty Original_LogTime gives index 1 =
            ' 1 and index 2 = DBNull.
            If (Original_LogTime.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_LogTime.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Original_Coin50.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Coin50.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_Coin10.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Coin10.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_Coin5.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Coin5.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_Coin1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Coin1.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_TotalCoin.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_TotalCoin.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            ' For strings the test is written the other way round, checking Is Nothing first, but
            ' the flag values come out the same. Nothing sends 1 and DBNull; any other string
            ' sends 0 and the string itself.
            If (Original_RemoteIP Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_RemoteIP,String)
            End If
            If (Original_OperName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_OperName,String)
            End If
            If (Original_UserID Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_UserID,String)
            End If
            If (Original_CheckDone.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_CheckDone.Value,Boolean)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            ' The connection's state is captured before opening so the Finally block can restore
            ' it. A connection the caller had already opened stays open afterwards. One that was
            ' Closed is closed again, even if ExecuteNonQuery throws.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' The bitwise test checks only the Open flag of the state; any state without that flag
            ' leads to Open being called.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal LogTime As Global.System.Nullable(Of Date), ByVal Coin50 As Global.System.Nullable(Of Integer), ByVal Coin10 As Global.System.Nullable(Of Integer), ByVal Coin5 As Global.System.Nullable(Of Integer), ByVal Coin1 As Global.System.Nullable(Of Integer), ByVal TotalCoin As Global.System.Nullable(Of Integer), ByVal RemoteIP As String, ByVal OperName As String, ByVal UserID As String, ByVal CheckDone As Global.System.Nullable(Of Boolean)) As Integer
            ' Inserts one row from explicit values. LogSN is not a parameter because the database
            ' assigns it. Each empty Nullable or Nothing string is stored as NULL.
            If (LogTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(LogTime.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Coin50.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Coin50.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Coin10.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Coin10.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Coin5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Coin5.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Coin1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Coin1.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (TotalCoin.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(TotalCoin.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (RemoteIP Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(RemoteIP,String)
            End If
            If (OperName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(OperName,String)
            End If
            If (UserID Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(UserID,String)
            End If
            If (CheckDone.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(CheckDone.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            ' Same open-if-needed and close-only-if-it-was-Closed handling as Delete.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' ExecuteNonQuery runs the INSERT and the read-back SELECT together but returns
                ' only the affected-row count. The new LogSN is not passed back to the caller by
                ' this method.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal LogTime As Global.System.Nullable(Of Date), ByVal Coin50 As Global.System.Nullable(Of Integer), ByVal Coin10 As Global.System.Nullable(Of Integer), ByVal Coin5 As Global.System.Nullable(Of Integer), ByVal Coin1 As Global.System.Nullable(Of Integer), ByVal TotalCoin As Global.System.Nullable(Of Integer), ByVal RemoteIP As String, ByVal OperName As String, ByVal UserID As String, ByVal CheckDone As Global.System.Nullable(Of Boolean), ByVal Original_LogSN As Decimal, ByVal Original_LogTime As Global.System.Nullable(Of Date), ByVal Original_Coin50 As Global.System.Nullable(Of Integer), ByVal Original_Coin10 As Global.System.Nullable(Of Integer), ByVal Original_Coin5 As Global.System.Nullable(Of Integer), ByVal Original_Coin1 As Global.System.Nullable(Of Integer), ByVal Original_TotalCoin As Global.System.Nullable(Of Integer), ByVal Original_RemoteIP As String, ByVal Original_OperName As String, ByVal Original_UserID As String, ByVal Original_CheckDone As Global.System.Nullable(Of Boolean), ByVal LogSN As Decimal) As Integer
            ' Updates one row directly. The first ten arguments are the new values; Original_LogSN
            ' and the other Original_ values must match the row as it is now in the database;
            ' LogSN feeds the read-back SELECT. Returns the affected-row count, which is 0 when
            ' the original values no longer match.
            If (LogTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(LogTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Coin50.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Coin50.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Coin10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Coin10.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Coin5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Coin5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Coin1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Coin1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (TotalCoin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(TotalCoin.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (RemoteIP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(RemoteIP,String)
            End If
            If (OperName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(OperName,String)
            End If
            If (UserID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(UserID,String)
            End If
            If (CheckDone.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(CheckDone.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            ' Original_LogSN at index 10 is the key in the WHERE clause and, unlike the other
            ' columns, has no null flag.
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_LogSN,Decimal)
            If (Original_LogTime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_LogTime.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_Coin50.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Coin50.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_Coin10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Coin10.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_Coin5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Coin5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_Coin1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Coin1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_TotalCoin.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_TotalCoin.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Original_RemoteIP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_RemoteIP,String)
            End If
            If (Original_OperName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_OperName,String)
            End If
            If (Original_UserID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_UserID,String)
            End If
            If (Original_CheckDone.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_CheckDone.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            ' LogSN at index 31 only picks the row for the read-back. The UPDATE statement itself
            ' does not change LogSN.
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(LogSN,Decimal)
            ' Same open-if-needed and close-only-if-it-was-Closed handling as Delete and Insert.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' ExecuteNonQuery discards the read-back result set; the return is the count of
                ' rows the UPDATE changed.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal LogTime As Global.System.Nullable(Of Date), ByVal Coin50 As Global.System.Nullable(Of Integer), ByVal Coin10 As Global.System.Nullable(Of Integer), ByVal Coin5 As Global.System.Nullable(Of Integer), ByVal Coin1 As Global.System.Nullable(Of Integer), ByVal TotalCoin As Global.System.Nullable(Of Integer), ByVal RemoteIP As String, ByVal OperName As String, ByVal UserID As String, ByVal CheckDone As Global.System.Nullable(Of Boolean), ByVal Original_LogSN As Decimal, ByVal Original_LogTime As Global.System.Nullable(Of Date), ByVal Original_Coin50 As Global.System.Nullable(Of Integer), ByVal Original_Coin10 As Global.System.Nullable(Of Integer), ByVal Original_Coin5 As Global.System.Nullable(Of Integer), ByVal Original_Coin1 As Global.System.Nullable(Of Integer), ByVal Original_TotalCoin As Global.System.Nullable(Of Integer), ByVal Original_RemoteIP As String, ByVal Original_OperName As String, ByVal Original_UserID As String, ByVal Original_CheckDone As Global.System.Nullable(Of Boolean)) As Integer
            ' A shorter overload for callers who keep the key. It forwards to the full Update and
            ' passes Original_LogSN a second time as LogSN, so the read-back SELECT looks up the
            ' same key the WHERE clause matched.
            Return Me.Update(LogTime, Coin50, Coin10, Coin5, Coin1, TotalCoin, RemoteIP, OperName, UserID, CheckDone, Original_LogSN, Original_LogTime, Original_Coin50, Original_Coin10, Original_Coin5, Original_Coin1, Original_TotalCoin, Original_RemoteIP, Original_OperName, Original_UserID, Original_CheckDone, Original_LogSN)
        End Function
    End Class
    
End Namespace
