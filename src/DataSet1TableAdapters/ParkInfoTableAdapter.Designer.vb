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
    Public Class ParkInfoTableAdapter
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
            tableMapping.DataSetTable = "ParkInfo"
            tableMapping.ColumnMappings.Add("ParkID", "ParkID")
            tableMapping.ColumnMappings.Add("ParkName", "ParkName")
            tableMapping.ColumnMappings.Add("OwnerName", "OwnerName")
            tableMapping.ColumnMappings.Add("AreaName", "AreaName")
            tableMapping.ColumnMappings.Add("Lat", "Lat")
            tableMapping.ColumnMappings.Add("Lng", "Lng")
            tableMapping.ColumnMappings.Add("Location", "Location")
            tableMapping.ColumnMappings.Add("Telephone", "Telephone")
            tableMapping.ColumnMappings.Add("BusinessHours", "BusinessHours")
            tableMapping.ColumnMappings.Add("ChargeWay", "ChargeWay")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [ParkInfo] WHERE (([ParkID] = @Original_ParkID) AND ([ParkName] = @O"& _ 
                "riginal_ParkName) AND ([OwnerName] = @Original_OwnerName) AND ([AreaName] = @Ori"& _ 
                "ginal_AreaName) AND ([Lat] = @Original_Lat) AND ([Lng] = @Original_Lng) AND (["& _ 
                "Location] = @Original_Location) AND ([Telephone] = @Original_Telephone) AND ([Bu"& _ 
                "sinessHours] = @Original_BusinessHours) AND ([ChargeWay] = @Original_ChargeWay))"& _ 
                ""
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ParkID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParkID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ParkName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParkName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OwnerName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OwnerName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AreaName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AreaName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lat", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lat", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lng", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lng", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Location", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Location", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telephone", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telephone", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BusinessHours", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BusinessHours", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ChargeWay", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChargeWay", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [ParkInfo] ([ParkID], [ParkName], [OwnerName], [AreaName], [Lat], [Ln"& _ 
                "g], [Location], [Telephone], [BusinessHours], [ChargeWay]) VALUES (@ParkID, @Par"& _ 
                "kName, @OwnerName, @AreaName, @Lat, @Lng, @Location, @Telephone, @BusinessHours,"& _ 
                " @ChargeWay)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParkID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParkID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParkName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParkName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OwnerName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OwnerName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AreaName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AreaName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lat", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lat", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lng", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lng", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Location", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Location", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telephone", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telephone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BusinessHours", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BusinessHours", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChargeWay", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChargeWay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [ParkInfo] SET [ParkID] = @ParkID, [ParkName] = @ParkName, [OwnerName] = @"& _ 
                "OwnerName, [AreaName] = @AreaName, [Lat] = @Lat, [Lng] = @Lng, [Location] = @Loc"& _ 
                "ation, [Telephone] = @Telephone, [BusinessHours] = @BusinessHours, [ChargeWay] ="& _ 
                " @ChargeWay WHERE (([ParkID] = @Original_ParkID) AND ([ParkName] = @Original_Par"& _ 
                "kName) AND ([OwnerName] = @Original_OwnerName) AND ([AreaName] = @Original_AreaNa"& _ 
                "me) AND ([Lat] = @Original_Lat) AND ([Lng] = @Original_Lng) AND ([Location] = @Or"& _ 
                "iginal_Location) AND ([Telephone] = @Original_Telephone) AND ([BusinessHours] = "& _ 
                "@Original_BusinessHours) AND ([ChargeWay] = @Original_ChargeWay))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParkID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParkID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParkName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParkName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OwnerName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OwnerName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AreaName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AreaName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lat", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lat", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lng", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lng", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Location", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Location", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telephone", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telephone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BusinessHours", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BusinessHours", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChargeWay", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChargeWay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ParkID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParkID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ParkName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParkName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OwnerName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OwnerName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AreaName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AreaName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lat", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lat", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lng", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lng", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Location", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Location", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telephone", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telephone", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BusinessHours", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BusinessHours", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ChargeWay", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChargeWay", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.ZenveNo.My.MySettings.Default.CDConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT          ParkInfo.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM              ParkInfo "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"order"& _ 
                " By ParkID"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet1.ParkInfoDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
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
        Public Overloads Overridable Function GetData() As DataSet1.ParkInfoDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet1.ParkInfoDataTable = New DataSet1.ParkInfoDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet1.ParkInfoDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet1) As Integer
            Return Me.Adapter.Update(dataSet, "ParkInfo")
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
        Public Overloads Overridable Function Delete(ByVal Original_ParkID As String, ByVal Original_ParkName As String, ByVal Original_OwnerName As String, ByVal Original_AreaName As String, ByVal Original_Lat As String, ByVal Original_Lng As String, ByVal Original_Location As String, ByVal Original_Telephone As String, ByVal Original_BusinessHours As String, ByVal Original_ChargeWay As String) As Integer
            If (Original_ParkID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ParkID")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ParkID,String)
            End If
            If (Original_ParkName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ParkName")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_ParkName,String)
            End If
            If (Original_OwnerName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OwnerName")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_OwnerName,String)
            End If
            If (Original_AreaName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AreaName")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_AreaName,String)
            End If
            If (Original_Lat Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lat")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Lat,String)
            End If
            If (Original_Lng Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lng")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Lng,String)
            End If
            If (Original_Location Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Location")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Location,String)
            End If
            If (Original_Telephone Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telephone")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Telephone,String)
            End If
            If (Original_BusinessHours Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BusinessHours")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_BusinessHours,String)
            End If
            If (Original_ChargeWay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ChargeWay")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_ChargeWay,String)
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
        Public Overloads Overridable Function Insert(ByVal ParkID As String, ByVal ParkName As String, ByVal OwnerName As String, ByVal AreaName As String, ByVal Lat As String, ByVal Lng As String, ByVal Location As String, ByVal Telephone As String, ByVal BusinessHours As String, ByVal ChargeWay As String) As Integer
            If (ParkID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ParkID")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ParkID,String)
            End If
            If (ParkName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ParkName")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ParkName,String)
            End If
            If (OwnerName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OwnerName")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(OwnerName,String)
            End If
            If (AreaName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AreaName")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(AreaName,String)
            End If
            If (Lat Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lat")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Lat,String)
            End If
            If (Lng Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lng")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Lng,String)
            End If
            If (Location Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Location")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Location,String)
            End If
            If (Telephone Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telephone")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Telephone,String)
            End If
            If (BusinessHours Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BusinessHours")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(BusinessHours,String)
            End If
            If (ChargeWay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ChargeWay")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(ChargeWay,String)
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
        Public Overloads Overridable Function Update(ByVal ParkID As String, ByVal ParkName As String, ByVal OwnerName As String, ByVal AreaName As String, ByVal Lat As String, ByVal Lng As String, ByVal Location As String, ByVal Telephone As String, ByVal BusinessHours As String, ByVal ChargeWay As String, ByVal Original_ParkID As String, ByVal Original_ParkName As String, ByVal Original_OwnerName As String, ByVal Original_AreaName As String, ByVal Original_Lat As String, ByVal Original_Lng As String, ByVal Original_Location As String, ByVal Original_Telephone As String, ByVal Original_BusinessHours As String, ByVal Original_ChargeWay As String) As Integer
            If (ParkID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ParkID")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ParkID,String)
            End If
            If (ParkName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ParkName")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ParkName,String)
            End If
            If (OwnerName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OwnerName")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(OwnerName,String)
            End If
            If (AreaName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AreaName")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(AreaName,String)
            End If
            If (Lat Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lat")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Lat,String)
            End If
            If (Lng Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lng")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Lng,String)
            End If
            If (Location Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Location")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Location,String)
            End If
            If (Telephone Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telephone")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Telephone,String)
            End If
            If (BusinessHours Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BusinessHours")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(BusinessHours,String)
            End If
            If (ChargeWay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ChargeWay")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ChargeWay,String)
            End If
            If (Original_ParkID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ParkID")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_ParkID,String)
            End If
            If (Original_ParkName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ParkName")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_ParkName,String)
            End If
            If (Original_OwnerName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OwnerName")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_OwnerName,String)
            End If
            If (Original_AreaName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AreaName")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_AreaName,String)
            End If
            If (Original_Lat Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lat")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Lat,String)
            End If
            If (Original_Lng Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lng")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Lng,String)
            End If
            If (Original_Location Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Location")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Location,String)
            End If
            If (Original_Telephone Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telephone")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Telephone,String)
            End If
            If (Original_BusinessHours Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BusinessHours")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_BusinessHours,String)
            End If
            If (Original_ChargeWay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ChargeWay")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_ChargeWay,String)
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
        Public Overloads Overridable Function Update(ByVal ParkName As String, ByVal OwnerName As String, ByVal AreaName As String, ByVal Lat As String, ByVal Lng As String, ByVal Location As String, ByVal Telephone As String, ByVal BusinessHours As String, ByVal ChargeWay As String, ByVal Original_ParkID As String, ByVal Original_ParkName As String, ByVal Original_OwnerName As String, ByVal Original_AreaName As String, ByVal Original_Lat As String, ByVal Original_Lng As String, ByVal Original_Location As String, ByVal Original_Telephone As String, ByVal Original_BusinessHours As String, ByVal Original_ChargeWay As String) As Integer
            Return Me.Update(Original_ParkID, ParkName, OwnerName, AreaName, Lat, Lng, Location, Telephone, BusinessHours, ChargeWay, Original_ParkID, Original_ParkName, Original_OwnerName, Original_AreaName, Original_Lat, Original_Lng, Original_Location, Original_Telephone, Original_BusinessHours, Original_ChargeWay)
        End Function
    End Class
    
End Namespace
