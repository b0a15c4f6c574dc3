Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EInvoiceLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of EInvoiceLogRow)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnParkID As Global.System.Data.DataColumn
        
        Private columnMachineID As Global.System.Data.DataColumn
        
        Private columnUID As Global.System.Data.DataColumn
        
        Private columnInvoiceSN As Global.System.Data.DataColumn
        
        Private columnInvoiceDate As Global.System.Data.DataColumn
        
        Private columnInvoiceMoney As Global.System.Data.DataColumn
        
        Private columnBuyerIdentifier As Global.System.Data.DataColumn
        
        Private columnDonateMark As Global.System.Data.DataColumn
        
        Private columnPrintMark As Global.System.Data.DataColumn
        
        Private columnRandomNumber As Global.System.Data.DataColumn
        
        Private columnCarrierType As Global.System.Data.DataColumn
        
        Private columnCarrierId1 As Global.System.Data.DataColumn
        
        Private columnCarrierId2 As Global.System.Data.DataColumn
        
        Private columnNPOBAN As Global.System.Data.DataColumn
        
        Private columnPrintState As Global.System.Data.DataColumn
        
        Private columnTransferDone As Global.System.Data.DataColumn
        
        Private columnReserve1 As Global.System.Data.DataColumn
        
        Private columnReserve2 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event EInvoiceLogRowChanging As EInvoiceLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event EInvoiceLogRowChanged As EInvoiceLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event EInvoiceLogRowDeleting As EInvoiceLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event EInvoiceLogRowDeleted As EInvoiceLogRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddEInvoiceLogRow(ByVal row As EInvoiceLogRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddEInvoiceLogRow( _
                    ByVal ParkID As String,  _
                    ByVal MachineID As String,  _
                    ByVal UID As String,  _
                    ByVal InvoiceSN As String,  _
                    ByVal InvoiceDate As Date,  _
                    ByVal InvoiceMoney As Integer,  _
                    ByVal BuyerIdentifier As String,  _
                    ByVal DonateMark As String,  _
                    ByVal PrintMark As String,  _
                    ByVal RandomNumber As String,  _
                    ByVal CarrierType As String,  _
                    ByVal CarrierId1 As String,  _
                    ByVal CarrierId2 As String,  _
                    ByVal NPOBAN As String,  _
                    ByVal PrintState As Byte,  _
                    ByVal TransferDone As Boolean,  _
                    ByVal Reserve1 As String,  _
                    ByVal Reserve2 As String) As EInvoiceLogRow
            Dim rowEInvoiceLogRow As EInvoiceLogRow = CType(Me.NewRow, EInvoiceLogRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ParkID, MachineID, UID, InvoiceSN, InvoiceDate, InvoiceMoney, BuyerIdentifier, DonateMark, PrintMark, RandomNumber, CarrierType, CarrierId1, CarrierId2, NPOBAN, PrintState, TransferDone, Reserve1, Reserve2}
            rowEInvoiceLogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEInvoiceLogRow)
            Return rowEInvoiceLogRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByInvoiceSN(ByVal InvoiceSN As String) As EInvoiceLogRow
            Return CType(Me.Rows.Find(New Object() {InvoiceSN}), EInvoiceLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EInvoiceLogDataTable = CType(MyBase.Clone, EInvoiceLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EInvoiceLogDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnParkID = MyBase.Columns("ParkID")
            Me.columnMachineID = MyBase.Columns("MachineID")
            Me.columnUID = MyBase.Columns("UID")
            Me.columnInvoiceSN = MyBase.Columns("InvoiceSN")
            Me.columnInvoiceDate = MyBase.Columns("InvoiceDate")
            Me.columnInvoiceMoney = MyBase.Columns("InvoiceMoney")
            Me.columnBuyerIdentifier = MyBase.Columns("BuyerIdentifier")
            Me.columnDonateMark = MyBase.Columns("DonateMark")
            Me.columnPrintMark = MyBase.Columns("PrintMark")
            Me.columnRandomNumber = MyBase.Columns("RandomNumber")
            Me.columnCarrierType = MyBase.Columns("CarrierType")
            Me.columnCarrierId1 = MyBase.Columns("CarrierId1")
            Me.columnCarrierId2 = MyBase.Columns("CarrierId2")
            Me.columnNPOBAN = MyBase.Columns("NPOBAN")
            Me.columnPrintState = MyBase.Columns("PrintState")
            Me.columnTransferDone = MyBase.Columns("TransferDone")
            Me.columnReserve1 = MyBase.Columns("Reserve1")
            Me.columnReserve2 = MyBase.Columns("Reserve2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnParkID = New Global.System.Data.DataColumn("ParkID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParkID)
            Me.columnMachineID = New Global.System.Data.DataColumn("MachineID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMachineID)
            Me.columnUID = New Global.System.Data.DataColumn("UID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUID)
            Me.columnInvoiceSN = New Global.System.Data.DataColumn("InvoiceSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceSN)
            Me.columnInvoiceDate = New Global.System.Data.DataColumn("InvoiceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceDate)
            Me.columnInvoiceMoney = New Global.System.Data.DataColumn("InvoiceMoney", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceMoney)
            Me.columnBuyerIdentifier = New Global.System.Data.DataColumn("BuyerIdentifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyerIdentifier)
            Me.columnDonateMark = New Global.System.Data.DataColumn("DonateMark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDonateMark)
            Me.columnPrintMark = New Global.System.Data.DataColumn("PrintMark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintMark)
            Me.columnRandomNumber = New Global.System.Data.DataColumn("RandomNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRandomNumber)
            Me.columnCarrierType = New Global.System.Data.DataColumn("CarrierType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarrierType)
            Me.columnCarrierId1 = New Global.System.Data.DataColumn("CarrierId1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarrierId1)
            Me.columnCarrierId2 = New Global.System.Data.DataColumn("CarrierId2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarrierId2)
            Me.columnNPOBAN = New Global.System.Data.DataColumn("NPOBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNPOBAN)
            Me.columnPrintState = New Global.System.Data.DataColumn("PrintState", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintState)
            Me.columnTransferDone = New Global.System.Data.DataColumn("TransferDone", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransferDone)
            Me.columnReserve1 = New Global.System.Data.DataColumn("Reserve1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserve1)
            Me.columnReserve2 = New Global.System.Data.DataColumn("Reserve2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserve2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnInvoiceSN}, true))
            Me.columnLogSN.AutoIncrement = true
            Me.columnLogSN.AutoIncrementSeed = -1
            Me.columnLogSN.AutoIncrementStep = -1
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.ReadOnly = true
            Me.columnParkID.AllowDBNull = false
            Me.columnParkID.MaxLength = 10
            Me.columnMachineID.AllowDBNull = false
            Me.columnMachineID.MaxLength = 1
            Me.columnUID.AllowDBNull = false
            Me.columnUID.MaxLength = 16
            Me.columnInvoiceSN.AllowDBNull = false
            Me.columnInvoiceSN.Unique = true
            Me.columnInvoiceSN.MaxLength = 10
            Me.columnInvoiceDate.AllowDBNull = false
            Me.columnInvoiceMoney.AllowDBNull = false
            Me.columnBuyerIdentifier.AllowDBNull = false
            Me.columnBuyerIdentifier.MaxLength = 10
            Me.columnDonateMark.AllowDBNull = false
            Me.columnDonateMark.MaxLength = 1
            Me.columnPrintMark.AllowDBNull = false
            Me.columnPrintMark.MaxLength = 1
            Me.columnRandomNumber.AllowDBNull = false
            Me.columnRandomNumber.MaxLength = 4
            Me.columnCarrierType.AllowDBNull = false
            Me.columnCarrierType.MaxLength = 6
            Me.columnCarrierId1.AllowDBNull = false
            Me.columnCarrierId1.MaxLength = 16
            Me.columnCarrierId2.AllowDBNull = false
            Me.columnCarrierId2.MaxLength = 16
            Me.columnNPOBAN.AllowDBNull = false
            Me.columnNPOBAN.MaxLength = 8
            Me.columnPrintState.AllowDBNull = false
            Me.columnTransferDone.AllowDBNull = false
            Me.columnReserve1.AllowDBNull = false
            Me.columnReserve1.MaxLength = 10
            Me.columnReserve2.AllowDBNull = false
            Me.columnReserve2.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewEInvoiceLogRow() As EInvoiceLogRow
            Return CType(Me.NewRow, EInvoiceLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EInvoiceLogRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EInvoiceLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EInvoiceLogRowChangedEvent) Is Nothing) Then
                RaiseEvent EInvoiceLogRowChanged(Me, New EInvoiceLogRowChangeEvent(CType(e.Row,EInvoiceLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EInvoiceLogRowChangingEvent) Is Nothing) Then
                RaiseEvent EInvoiceLogRowChanging(Me, New EInvoiceLogRowChangeEvent(CType(e.Row,EInvoiceLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EInvoiceLogRowDeletedEvent) Is Nothing) Then
                RaiseEvent EInvoiceLogRowDeleted(Me, New EInvoiceLogRowChangeEvent(CType(e.Row,EInvoiceLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EInvoiceLogRowDeletingEvent) Is Nothing) Then
                RaiseEvent EInvoiceLogRowDeleting(Me, New EInvoiceLogRowChangeEvent(CType(e.Row,EInvoiceLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveEInvoiceLogRow(ByVal row As EInvoiceLogRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EInvoiceLogDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EInvoiceLog_ByMonthDataTable
        Inherits Global.System.Data.TypedTableBase(Of EInvoiceLog_ByMonthRow)
        
        Private columnPTime As Global.System.Data.DataColumn
        
        Private columnTotalaPay As Global.System.Data.DataColumn
        
        Private columnTotalaPCount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EInvoiceLog_ByMonth"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property PTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TotalaPayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalaPay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TotalaPCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalaPCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EInvoiceLog_ByMonthRow
            Get
                Return CType(Me.Rows(index),EInvoiceLog_ByMonthRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event EInvoiceLog_ByMonthRowChanging As EInvoiceLog_ByMonthRowChangeEventHandler
        
    End Class
    
End Class
