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
    Public Class EInvoiceInfoTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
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
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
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
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "EInvoiceInfo"
            tableMapping.ColumnMappings.Add("ParkID", "ParkID")
            tableMapping.ColumnMappings.Add("MonthMark", "MonthMark")
            tableMapping.ColumnMappings.Add("IssueMark", "IssueMark")
            tableMapping.ColumnMappings.Add("EI_SN_Start", "EI_SN_Start")
            tableMapping.ColumnMappings.Add("EI_SN_End", "EI_SN_End")
            tableMapping.ColumnMappings.Add("EI_SN_Count", "EI_SN_Count")
            tableMapping.ColumnMappings.Add("IsDisable", "IsDisable")
            tableMapping.ColumnMappings.Add("Reserve1", "Reserve1")
            tableMapping.ColumnMappings.Add("Reserve2", "Reserve2")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [EInvoiceInfo] WHERE (([ParkID] = @Original_ParkID) AND ([MonthMark] "& _ 
                "= @Original_MonthMark) AND ([IssueMark] = @Original_IssueMark) AND ([EI_SN_Start"& _ 
                "] = @Original_EI_SN_Start) AND ([EI_SN_End] = @Original_EI_SN_End) AND ([EI_SN_C"& _ 
                "ount] = @Original_EI_SN_Count) AND ([IsDisable] = @Original_IsDisable) AND ([Res"& _ 
                "erve1] = @Original_Reserve1) AND ([Reserve2] = @Original_Reserve2))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ParkID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParkID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MonthMark", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MonthMark", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IssueMark", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IssueMark", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EI_SN_Start", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EI_SN_Start", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EI_SN_End", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EI_SN_End", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EI_SN_Count", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EI_SN_Count", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsDisable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDisable", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Reserve1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reserve1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Reserve2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reserve2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [EInvoiceInfo] ([ParkID], [MonthMark], [IssueMark], [EI_SN_Start], [E"& _ 
                "I_SN_End], [EI_SN_Count], [IsDisable], [Reserve1], [Reserve2]) VALUES (@ParkID, "& _ 
                "@MonthMark, @IssueMark, @EI_SN_Start, @EI_SN_End, @EI_SN_Count, @IsDisable, @Res"& _ 
                "erve1, @Reserve2);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ParkID, MonthMark, Is"& _ 
                "sueMark, EI_SN_Start, EI_SN_End, EI_SN_Count, IsDisable, Reserve1, Reserve2 FROM "& _ 
                "EInvoiceInfo WHERE (IssueMark = @IssueMark) AND (MonthMark = @MonthMark) ORDER "& _ 
                "BY MonthMark, IssueMark"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParkID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParkID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MonthMark", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MonthMark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IssueMark", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IssueMark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EI_SN_Start", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EI_SN_Start", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EI_SN_End", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EI_SN_End", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EI_SN_Count", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EI_SN_Count", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDisable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDisable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Reserve1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reserve1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Reserve2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reserve2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [EInvoiceInfo] SET [ParkID] = @ParkID, [MonthMark] = @MonthMark, [IssueMar"& _ 
                "k] = @IssueMark, [EI_SN_Start] = @EI_SN_Start, [EI_SN_End] = @EI_SN_End, [EI_SN_"& _ 
                "Count] = @EI_SN_Count, [IsDisable] = @IsDisable, [Reserve1] = @Reserve1, [Reserv"& _ 
                "e2] = @Reserve2 WHERE (([ParkID] = @Original_ParkID) AND ([MonthMark] = @Origina"& _ 
                "l_MonthMark) AND ([IssueMark] = @Original_IssueMark) AND ([EI_SN_Start] = @Origi"& _ 
                "nal_EI_SN_Start) AND ([EI_SN_End] = @Original_EI_SN_End) AND ([EI_SN_Count] = @O"& _ 
                "riginal_EI_SN_Count) AND ([IsDisable] = @Original_IsDisable) AND ([Reserve1] = @"& _ 
                "Original_Reserve1) AND ([Reserve2] = @Original_Reserve2));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SE"& _ 
                "LECT ParkID, MonthMark, IssueMark, EI_SN_Start, EI_SN_End, EI_SN_Count, IsDisab"& _ 
                "le, Reserve1, Reserve2 FROM EInvoiceInfo WHERE (IssueMark = @IssueMark) AND (Mon"& _ 
                "thMark = @MonthMark) ORDER BY MonthMark, IssueMark"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParkID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParkID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MonthMark", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MonthMark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IssueMark", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IssueMark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EI_SN_Start", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EI_SN_Start", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EI_SN_End", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EI_SN_End", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EI_SN_Count", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EI_SN_Count", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsDisable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDisable", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Reserve1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reserve1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Reserve2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reserve2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ParkID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParkID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MonthMark", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MonthMark", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IssueMark", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IssueMark", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EI_SN_Start", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EI_SN_Start", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EI_SN_End", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EI_SN_End", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EI_SN_Count", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EI_SN_Count", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsDisable", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsDisable", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Reserve1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reserve1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Reserve2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reserve2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CDConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT          ParkID, MonthMark, IssueMark, EI_SN_Start, EI_SN_End, EI_SN_Count"& _ 
                ", IsDisable, Reserve1, Reserve2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM              EInvo"& _ 
                "iceInfo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE          (MonthMark >= @D1)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY"& _ 
                "   MonthMark, IssueMark"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D1", Global.System.Data.SqlDbType.VarChar, 5, Global.System.Data.ParameterDirection.Input, 0, 0, "MonthMark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet1.EInvoiceInfoDataTable, ByVal D1 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (D1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("D1")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(D1,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal D1 As String) As DataSet1.EInvoiceInfoDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (D1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("D1")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(D1,String)
            End If
            Dim dataTable As DataSet1.EInvoiceInfoDataTable = New DataSet1.EInvoiceInfoDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet1.EInvoiceInfoDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet1) As Integer
            Return Me.Adapter.Update(dataSet, "EInvoiceInfo")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_ParkID As String, ByVal Original_MonthMark As String, ByVal Original_IssueMark As Byte, ByVal Original_EI_SN_Start As String, ByVal Original_EI_SN_End As String, ByVal Original_EI_SN_Count As Integer, ByVal Original_IsDisable As Boolean, ByVal Original_Reserve1 As String, ByVal Original_Reserve2 As String) As Integer
            If (Original_ParkID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ParkID")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ParkID,String)
            End If
            If (Original_MonthMark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MonthMark")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_MonthMark,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_IssueMark,Byte)
            If (Original_EI_SN_Start Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EI_SN_Start")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_EI_SN_Start,String)
            End If
            If (Original_EI_SN_End Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EI_SN_End")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_EI_SN_End,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_EI_SN_Count,Integer)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_IsDisable,Boolean)
            If (Original_Reserve1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Reserve1")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Reserve1,String)
            End If
            If (Original_Reserve2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Reserve2")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Reserve2,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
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
        Public Overloads Overridable Function Insert(ByVal ParkID As String, ByVal MonthMark As String, ByVal IssueMark As Byte, ByVal EI_SN_Start As String, ByVal EI_SN_End As String, ByVal EI_SN_Count As Integer, ByVal IsDisable As Boolean, ByVal Reserve1 As String, ByVal Reserve2 As String) As Integer
            If (ParkID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ParkID")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ParkID,String)
            End If
            If (MonthMark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MonthMark")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(MonthMark,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(IssueMark,Byte)
            If (EI_SN_Start Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EI_SN_Start")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(EI_SN_Start,String)
            End If
            If (EI_SN_End Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EI_SN_End")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(EI_SN_End,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(EI_SN_Count,Integer)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(IsDisable,Boolean)
            If (Reserve1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Reserve1")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Reserve1,String)
            End If
            If (Reserve2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Reserve2")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Reserve2,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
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
        Public Overloads Overridable Function Update(ByVal ParkID As String, ByVal MonthMark As String, ByVal IssueMark As Byte, ByVal EI_SN_Start As String, ByVal EI_SN_End As String, ByVal EI_SN_Count As Integer, ByVal IsDisable As Boolean, ByVal Reserve1 As String, ByVal Reserve2 As String, ByVal Original_ParkID As String, ByVal Original_MonthMark As String, ByVal Original_IssueMark As Byte, ByVal Original_EI_SN_Start As String, ByVal Original_EI_SN_End As String, ByVal Original_EI_SN_Count As Integer, ByVal Original_IsDisable As Boolean, ByVal Original_Reserve1 As String, ByVal Original_Reserve2 As String) As Integer
            If (ParkID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ParkID")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ParkID,String)
            End If
            If (MonthMark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MonthMark")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(MonthMark,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(IssueMark,Byte)
            If (EI_SN_Start Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EI_SN_Start")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(EI_SN_Start,String)
            End If
            If (EI_SN_End Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EI_SN_End")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(EI_SN_End,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(EI_SN_Count,Integer)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(IsDisable,Boolean)
            If (Reserve1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Reserve1")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Reserve1,String)
            End If
            If (Reserve2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Reserve2")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Reserve2,String)
            End If
            If (Original_ParkID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ParkID")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_ParkID,String)
            End If
            If (Original_MonthMark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MonthMark")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_MonthMark,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_IssueMark,Byte)
            If (Original_EI_SN_Start Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EI_SN_Start")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_EI_SN_Start,String)
            End If
            If (Original_EI_SN_End Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EI_SN_End")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_EI_SN_End,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_EI_SN_Count,Integer)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_IsDisable,Boolean)
            If (Original_Reserve1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Reserve1")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Reserve1,String)
            End If
            If (Original_Reserve2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Reserve2")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Reserve2,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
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
        Public Overloads Overridable Function Update(ByVal ParkID As String, ByVal EI_SN_Start As String, ByVal EI_SN_End As String, ByVal EI_SN_Count As Integer, ByVal IsDisable As Boolean, ByVal Reserve1 As String, ByVal Reserve2 As String, ByVal Original_ParkID As String, ByVal Original_MonthMark As String, ByVal Original_IssueMark As Byte, ByVal Original_EI_SN_Start As String, ByVal Original_EI_SN_End As String, ByVal Original_EI_SN_Count As Integer, ByVal Original_IsDisable As Boolean, ByVal Original_Reserve1 As String, ByVal Original_Reserve2 As String) As Integer
            Return Me.Update(ParkID, Original_MonthMark, Original_IssueMark, EI_SN_Start, EI_SN_End, EI_SN_Count, IsDisable, Reserve1, Reserve2, Original_ParkID, Original_MonthMark, Original_IssueMark, Original_EI_SN_Start, Original_EI_SN_End, Original_EI_SN_Count, Original_IsDisable, Original_Reserve1, Original_Reserve2)
        End Function
    End Class
    
End Namespace
