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
    Public Class EInvoiceLogTableAdapter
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
            tableMapping.DataSetTable = "EInvoiceLog"
            tableMapping.ColumnMappings.Add("LogSN", "LogSN")
            tableMapping.ColumnMappings.Add("ParkID", "ParkID")
            tableMapping.ColumnMappings.Add("MachineID", "MachineID")
            tableMapping.ColumnMappings.Add("UID", "UID")
            tableMapping.ColumnMappings.Add("InvoiceSN", "InvoiceSN")
            tableMapping.ColumnMappings.Add("InvoiceDate", "InvoiceDate")
            tableMapping.ColumnMappings.Add("InvoiceMoney", "InvoiceMoney")
            tableMapping.ColumnMappings.Add("BuyerIdentifier", "BuyerIdentifier")
            tableMapping.ColumnMappings.Add("DonateMark", "DonateMark")
            tableMapping.ColumnMappings.Add("PrintMark", "PrintMark")
            tableMapping.ColumnMappings.Add("RandomNumber", "RandomNumber")
            tableMapping.ColumnMappings.Add("CarrierType", "CarrierType")
            tableMapping.ColumnMappings.Add("CarrierId1", "CarrierId1")
            tableMapping.ColumnMappings.Add("CarrierId2", "CarrierId2")
            tableMapping.ColumnMappings.Add("NPOBAN", "NPOBAN")
            tableMapping.ColumnMappings.Add("PrintState", "PrintState")
            tableMapping.ColumnMappings.Add("TransferDone", "TransferDone")
            tableMapping.ColumnMappings.Add("Reserve1", "Reserve1")
            tableMapping.ColumnMappings.Add("Reserve2", "Reserve2")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [EInvoiceLog] WHERE (([LogSN] = @Original_LogSN) AND ([ParkID] = @Ori"& _ 
                "ginal_ParkID) AND ([MachineID] = @Original_MachineID) AND ([UID] = @Original_UID"& _ 
                ") AND ([InvoiceSN] = @Original_InvoiceSN) AND ([InvoiceDate] = @Original_Invoice"& _ 
                "Date) AND ([InvoiceMoney] = @Original_InvoiceMoney) AND ([BuyerIdentifier] = @Or"& _ 
                "iginal_BuyerIdentifier) AND ([DonateMark] = @Original_DonateMark) AND ([PrintMar"& _ 
                "k] = @Original_PrintMark) AND ([RandomNumber] = @Original_RandomNumber) AND ([Ca"& _ 
                "rrierType] = @Original_CarrierType) AND ([CarrierId1] = @Original_CarrierId1) AN"& _ 
                "D ([CarrierId2] = @Original_CarrierId2) AND ([NPOBAN] = @Original_NPOBAN) AND (["& _ 
                "PrintState] = @Original_PrintState) AND ([TransferDone] = @Original_TransferDone"& _ 
                ") AND ([Reserve1] = @Original_Reserve1) AND ([Reserve2] = @Original_Reserve2))"& _ 
                ""
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LogSN", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "LogSN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ParkID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParkID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MachineID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MachineID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceSN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceSN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceMoney", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceMoney", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BuyerIdentifier", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BuyerIdentifier", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DonateMark", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DonateMark", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PrintMark", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrintMark", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RandomNumber", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RandomNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CarrierType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarrierType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CarrierId1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarrierId1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CarrierId2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarrierId2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NPOBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NPOBAN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PrintState", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrintState", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TransferDone", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TransferDone", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Reserve1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reserve1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Reserve2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reserve2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [EInvoiceLog] ([ParkID], [MachineID], [UID], [InvoiceSN], [InvoiceDate"& _ 
                "], [InvoiceMoney], [BuyerIdentifier], [DonateMark], [PrintMark], [RandomNumber],"& _ 
                " [CarrierType], [CarrierId1], [CarrierId2], [NPOBAN], [PrintState], [TransferDone"& _ 
                "], [Reserve1], [Reserve2]) VALUES (@ParkID, @MachineID, @UID, @InvoiceSN, @Invoic"& _ 
                "eDate, @InvoiceMoney, @BuyerIdentifier, @DonateMark, @PrintMark, @RandomNumber, @"& _ 
                "CarrierType, @CarrierId1, @CarrierId2, @NPOBAN, @PrintState, @TransferDone, @Rese"& _ 
                "rve1, @Reserve2);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT LogS"& _ 
                "N, ParkID, MachineID, UID, InvoiceSN, InvoiceDate, InvoiceMoney, BuyerIdentifier,"& _ 
                " DonateMark, PrintMark, RandomNumber, CarrierType, CarrierId1, CarrierId2, NPOBAN"& _ 
                ", PrintState, TransferDone, Reserve1, Reserve2 FROM EInvoiceLog WHERE (InvoiceSN"& _ 
                " = @InvoiceSN) ORDER BY LogSN"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParkID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParkID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MachineID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MachineID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceSN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceSN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceMoney", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceMoney", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BuyerIdentifier", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BuyerIdentifier", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DonateMark", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DonateMark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrintMark", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrintMark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RandomNumber", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RandomNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CarrierType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarrierType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CarrierId1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarrierId1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CarrierId2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarrierId2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NPOBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NPOBAN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrintState", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrintState", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TransferDone", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TransferDone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Reserve1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reserve1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Reserve2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reserve2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [EInvoiceLog] SET [ParkID] = @ParkID, [MachineID] = @MachineID, [UID] = @U"& _ 
                "ID, [InvoiceSN] = @InvoiceSN, [InvoiceDate] = @InvoiceDate, [InvoiceMoney] = @In"& _ 
                "voiceMoney, [BuyerIdentifier] = @BuyerIdentifier, [DonateMark] = @DonateMark, [P"& _ 
                "rintMark] = @PrintMark, [RandomNumber] = @RandomNumber, [CarrierType] = @Carrier"& _ 
                "Type, [CarrierId1] = @CarrierId1, [CarrierId2] = @CarrierId2, [NPOBAN] = @NPOBAN"& _ 
                ", [PrintState] = @PrintState, [TransferDone] = @TransferDone, [Reserve1] = @Rese"& _ 
                "rve1, [Reserve2] = @Reserve2 WHERE (([LogSN] = @Original_LogSN) AND ([ParkID] = "& _ 
                "@Original_ParkID) AND ([MachineID] = @Original_MachineID) AND ([UID] = @Original"& _ 
                "_UID) AND ([InvoiceSN] = @Original_InvoiceSN) AND ([InvoiceDate] = @Original_Inv"& _ 
                "oiceDate) AND ([InvoiceMoney] = @Original_InvoiceMoney) AND ([BuyerIdentifier] ="& _ 
                " @Original_BuyerIdentifier) AND ([DonateMark] = @Original_DonateMark) AND ([Prin"& _ 
                "tMark] = @Original_PrintMark) AND ([RandomNumber] = @Original_RandomNumber) AND "& _ 
                "([CarrierType] = @Original_CarrierType) AND ([CarrierId1] = @Original_CarrierId1"& _ 
                ") AND ([CarrierId2] = @Original_CarrierId2) AND ([NPOBAN] = @Original_NPOBAN) AN"& _ 
                "D ([PrintState] = @Original_PrintState) AND ([TransferDone] = @Original_Transfer"& _ 
                "Done) AND ([Reserve1] = @Original_Reserve1) AND ([Reserve2] = @Original_Reserve2"& _ 
                "));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT LogSN, ParkID, MachineID, UID, InvoiceSN, I"& _ 
                "nvoiceDate, InvoiceMoney, BuyerIdentifier, DonateMark, PrintMark, RandomNumber, "& _ 
                "CarrierType, CarrierId1, CarrierId2, NPOBAN, PrintState, TransferDone, Reserve1,"& _ 
                " Reserve2 FROM EInvoiceLog WHERE (InvoiceSN = @InvoiceSN) ORDER BY LogSN"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ParkID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParkID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MachineID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MachineID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceSN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceSN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceMoney", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceMoney", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BuyerIdentifier", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BuyerIdentifier", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DonateMark", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DonateMark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrintMark", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrintMark", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RandomNumber", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RandomNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CarrierType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarrierType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CarrierId1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarrierId1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CarrierId2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarrierId2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NPOBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NPOBAN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrintState", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrintState", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TransferDone", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TransferDone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Reserve1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reserve1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Reserve2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reserve2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_LogSN", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 18, 0, "LogSN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ParkID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ParkID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MachineID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MachineID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UID", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceSN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceSN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceMoney", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceMoney", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BuyerIdentifier", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BuyerIdentifier", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DonateMark", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DonateMark", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PrintMark", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrintMark", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RandomNumber", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RandomNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CarrierType", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarrierType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CarrierId1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarrierId1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CarrierId2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CarrierId2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NPOBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NPOBAN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PrintState", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrintState", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TransferDone", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TransferDone", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Reserve1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reserve1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Reserve2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Reserve2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT          EInvoiceLog.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM              EInvoiceLog "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"where InvoiceDate "& _ 
                "Between @D1 AND DateADD(""d"",1, @D2 ) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Order By LogSN"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D1", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D2", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet1.EInvoiceLogDataTable, ByVal D1 As Date, ByVal D2 As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(D1,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(D2,Date)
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
        Public Overloads Overridable Function GetData(ByVal D1 As Date, ByVal D2 As Date) As DataSet1.EInvoiceLogDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(D1,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(D2,Date)
            Dim dataTable As DataSet1.EInvoiceLogDataTable = New DataSet1.EInvoiceLogDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet1.EInvoiceLogDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet1) As Integer
            Return Me.Adapter.Update(dataSet, "EInvoiceLog")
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
        Public Overloads Overridable Function Delete(ByVal Original_LogSN As Decimal, ByVal Original_ParkID As String, ByVal Original_MachineID As String, ByVal Original_UID As String, ByVal Original_InvoiceSN As String, ByVal Original_InvoiceDate As Date, ByVal Original_InvoiceMoney As Integer, ByVal Original_BuyerIdentifier As String, ByVal Original_DonateMark As String, ByVal Original_PrintMark As String, ByVal Original_RandomNumber As String, ByVal Original_CarrierType As String, ByVal Original_CarrierId1 As String, ByVal Original_CarrierId2 As String, ByVal Original_NPOBAN As String, ByVal Original_PrintState As Byte, ByVal Original_TransferDone As Boolean, ByVal Original_Reserve1 As String, ByVal Original_Reserve2 As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_LogSN,Decimal)
            If (Original_ParkID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ParkID")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_ParkID,String)
            End If
            If (Original_MachineID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MachineID")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_MachineID,String)
            End If
            If (Original_UID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UID")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_UID,String)
            End If
            If (Original_InvoiceSN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_InvoiceSN")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_InvoiceSN,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_InvoiceDate,Date)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_InvoiceMoney,Integer)
            If (Original_BuyerIdentifier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BuyerIdentifier")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_BuyerIdentifier,String)
            End If
            If (Original_DonateMark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DonateMark")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_DonateMark,String)
            End If
            If (Original_PrintMark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PrintMark")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_PrintMark,String)
            End If
            If (Original_RandomNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RandomNumber")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_RandomNumber,String)
            End If
            If (Original_CarrierType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CarrierType")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_CarrierType,String)
            End If
            If (Original_CarrierId1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CarrierId1")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_CarrierId1,String)
            End If
            If (Original_CarrierId2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CarrierId2")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_CarrierId2,String)
            End If
            If (Original_NPOBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NPOBAN")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_NPOBAN,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_PrintState,Byte)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_TransferDone,Boolean)
            If (Original_Reserve1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Reserve1")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Reserve1,String)
            End If
            If (Original_Reserve2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Reserve2")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Reserve2,String)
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
        Public Overloads Overridable Function Insert(ByVal ParkID As String, ByVal MachineID As String, ByVal UID As String, ByVal InvoiceSN As String, ByVal InvoiceDate As Date, ByVal InvoiceMoney As Integer, ByVal BuyerIdentifier As String, ByVal DonateMark As String, ByVal PrintMark As String, ByVal RandomNumber As String, ByVal CarrierType As String, ByVal CarrierId1 As String, ByVal CarrierId2 As String, ByVal NPOBAN As String, ByVal PrintState As Byte, ByVal TransferDone As Boolean, ByVal Reserve1 As String, ByVal Reserve2 As String) As Integer
            If (ParkID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ParkID")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ParkID,String)
            End If
            If (MachineID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MachineID")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(MachineID,String)
            End If
            If (UID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UID")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(UID,String)
            End If
            If (InvoiceSN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InvoiceSN")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(InvoiceSN,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(InvoiceDate,Date)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(InvoiceMoney,Integer)
            If (BuyerIdentifier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BuyerIdentifier")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(BuyerIdentifier,String)
            End If
            If (DonateMark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DonateMark")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(DonateMark,String)
            End If
            If (PrintMark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PrintMark")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(PrintMark,String)
            End If
            If (RandomNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RandomNumber")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(RandomNumber,String)
            End If
            If (CarrierType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CarrierType")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(CarrierType,String)
            End If
            If (CarrierId1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CarrierId1")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(CarrierId1,String)
            End If
            If (CarrierId2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CarrierId2")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(CarrierId2,String)
            End If
            If (NPOBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NPOBAN")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(NPOBAN,String)
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(PrintState,Byte)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(TransferDone,Boolean)
            If (Reserve1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Reserve1")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Reserve1,String)
            End If
            If (Reserve2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Reserve2")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Reserve2,String)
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
        Public Overloads Overridable Function Update(ByVal ParkID As String, ByVal MachineID As String, ByVal UID As String, ByVal InvoiceSN As String, ByVal InvoiceDate As Date, ByVal InvoiceMoney As Integer, ByVal BuyerIdentifier As String, ByVal DonateMark As String, ByVal PrintMark As String, ByVal RandomNumber As String, ByVal CarrierType As String, ByVal CarrierId1 As String, ByVal CarrierId2 As String, ByVal NPOBAN As String, ByVal PrintState As Byte, ByVal TransferDone As Boolean, ByVal Reserve1 As String, ByVal Reserve2 As String, ByVal Original_LogSN As Decimal, ByVal Original_ParkID As String, ByVal Original_MachineID As String, ByVal Original_UID As String, ByVal Original_InvoiceSN As String, ByVal Original_InvoiceDate As Date, ByVal Original_InvoiceMoney As Integer, ByVal Original_BuyerIdentifier As String, ByVal Original_DonateMark As String, ByVal Original_PrintMark As String, ByVal Original_RandomNumber As String, ByVal Original_CarrierType As String, ByVal Original_CarrierId1 As String, ByVal Original_CarrierId2 As String, ByVal Original_NPOBAN As String, ByVal Original_PrintState As Byte, ByVal Original_TransferDone As Boolean, ByVal Original_Reserve1 As String, ByVal Original_Reserve2 As String) As Integer
            If (ParkID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ParkID")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ParkID,String)
            End If
            If (MachineID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("MachineID")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(MachineID,String)
            End If
            If (UID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("UID")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(UID,String)
            End If
            If (InvoiceSN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InvoiceSN")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(InvoiceSN,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(InvoiceDate,Date)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(InvoiceMoney,Integer)
            If (BuyerIdentifier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("BuyerIdentifier")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(BuyerIdentifier,String)
            End If
            If (DonateMark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DonateMark")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(DonateMark,String)
            End If
            If (PrintMark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PrintMark")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(PrintMark,String)
            End If
            If (RandomNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RandomNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(RandomNumber,String)
            End If
            If (CarrierType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CarrierType")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CarrierType,String)
            End If
            If (CarrierId1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CarrierId1")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CarrierId1,String)
            End If
            If (CarrierId2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CarrierId2")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(CarrierId2,String)
            End If
            If (NPOBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("NPOBAN")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(NPOBAN,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(PrintState,Byte)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(TransferDone,Boolean)
            If (Reserve1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Reserve1")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Reserve1,String)
            End If
            If (Reserve2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Reserve2")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Reserve2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_LogSN,Decimal)
            If (Original_ParkID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ParkID")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_ParkID,String)
            End If
            If (Original_MachineID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_MachineID")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_MachineID,String)
            End If
            If (Original_UID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UID")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_UID,String)
            End If
            If (Original_InvoiceSN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_InvoiceSN")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_InvoiceSN,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_InvoiceDate,Date)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_InvoiceMoney,Integer)
            If (Original_BuyerIdentifier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_BuyerIdentifier")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_BuyerIdentifier,String)
            End If
            If (Original_DonateMark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DonateMark")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_DonateMark,String)
            End If
            If (Original_PrintMark Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PrintMark")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_PrintMark,String)
            End If
            If (Original_RandomNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RandomNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_RandomNumber,String)
            End If
            If (Original_CarrierType Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CarrierType")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_CarrierType,String)
            End If
            If (Original_CarrierId1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CarrierId1")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_CarrierId1,String)
            End If
            If (Original_CarrierId2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CarrierId2")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_CarrierId2,String)
            End If
            If (Original_NPOBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_NPOBAN")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_NPOBAN,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_PrintState,Byte)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_TransferDone,Boolean)
            If (Original_Reserve1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Reserve1")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Reserve1,String)
            End If
            If (Original_Reserve2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Reserve2")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Reserve2,String)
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
        Public Overloads Overridable Function Update(ByVal ParkID As String, ByVal MachineID As String, ByVal UID As String, ByVal InvoiceDate As Date, ByVal InvoiceMoney As Integer, ByVal BuyerIdentifier As String, ByVal DonateMark As String, ByVal PrintMark As String, ByVal RandomNumber As String, ByVal CarrierType As String, ByVal CarrierId1 As String, ByVal CarrierId2 As String, ByVal NPOBAN As String, ByVal PrintState As Byte, ByVal TransferDone As Boolean, ByVal Reserve1 As String, ByVal Reserve2 As String, ByVal Original_LogSN As Decimal, ByVal Original_ParkID As String, ByVal Original_MachineID As String, ByVal Original_UID As String, ByVal Original_InvoiceSN As String, ByVal Original_InvoiceDate As Date, ByVal Original_InvoiceMoney As Integer, ByVal Original_BuyerIdentifier As String, ByVal Original_DonateMark As String, ByVal Original_PrintMark As String, ByVal Original_RandomNumber As String, ByVal Original_CarrierType As String, ByVal Original_CarrierId1 As String, ByVal Original_CarrierId2 As String, ByVal Original_NPOBAN As String, ByVal Original_PrintState As Byte, ByVal Original_TransferDone As Boolean, ByVal Original_Reserve1 As String, ByVal Original_Reserve2 As String) As Integer
            Return Me.Update(ParkID, MachineID, UID, Original_InvoiceSN, InvoiceDate, InvoiceMoney, BuyerIdentifier, DonateMark, PrintMark, RandomNumber, CarrierType, CarrierId1, CarrierId2, NPOBAN, PrintState, TransferDone, Reserve1, Reserve2, Original_LogSN, Original_ParkID, Original_MachineID, Original_UID, Original_InvoiceSN, Original_InvoiceDate, Original_InvoiceMoney, Original_BuyerIdentifier, Original_DonateMark, Original_PrintMark, Original_RandomNumber, Original_CarrierType, Original_CarrierId1, Original_CarrierId2, Original_NPOBAN, Original_PrintState, Original_TransferDone, Original_Reserve1, Original_Reserve2)
        End Function
    End Class
    
End Namespace
