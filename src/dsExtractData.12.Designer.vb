Option Strict Off
Option Explicit On

Partial Public Class dsExtractData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblTotalsDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidxTotals = New Global.System.Data.DataColumn("idxTotals", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxTotals)
            Me.columnptrProfile = New Global.System.Data.DataColumn("ptrProfile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptrProfile)
            Me.columnClockedTotal = New Global.System.Data.DataColumn("ClockedTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClockedTotal)
            Me.columnHolTotal = New Global.System.Data.DataColumn("HolTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHolTotal)
            Me.columnVacTotal = New Global.System.Data.DataColumn("VacTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVacTotal)
            Me.columnSickTotal = New Global.System.Data.DataColumn("SickTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSickTotal)
            Me.columnPTOTotal = New Global.System.Data.DataColumn("PTOTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTOTotal)
            Me.columnJuryTotal = New Global.System.Data.DataColumn("JuryTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJuryTotal)
            Me.columnBereavementTotal = New Global.System.Data.DataColumn("BereavementTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBereavementTotal)
            Me.columnRegularTotal = New Global.System.Data.DataColumn("RegularTotal", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegularTotal)
            Me.columnOT1 = New Global.System.Data.DataColumn("OT1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT1)
            Me.columnOT2 = New Global.System.Data.DataColumn("OT2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT2)
            Me.columnOT3 = New Global.System.Data.DataColumn("OT3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxTotals}, true))
            Me.columnidxTotals.AllowDBNull = false
            Me.columnidxTotals.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblTotalsRow() As tblTotalsRow
            Return CType(Me.NewRow,tblTotalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblTotalsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTotalsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblTotalsRowChangedEvent) Is Nothing) Then
                RaiseEvent tblTotalsRowChanged(Me, New tblTotalsRowChangeEvent(CType(e.Row,tblTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblTotalsRowChangingEvent) Is Nothing) Then
                RaiseEvent tblTotalsRowChanging(Me, New tblTotalsRowChangeEvent(CType(e.Row,tblTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblTotalsRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblTotalsRowDeleted(Me, New tblTotalsRowChangeEvent(CType(e.Row,tblTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblTotalsRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblTotalsRowDeleting(Me, New tblTotalsRowChangeEvent(CType(e.Row,tblTotalsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblTotalsRow(ByVal row As tblTotalsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsExtractData = New dsExtractData()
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
            attribute2.FixedValue = "tblTotalsDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblTransactionsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidxTransaction As Global.System.Data.DataColumn
        
        Private columnptrProfile As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnTransDate As Global.System.Data.DataColumn
        
        Private columnCalcAsTransDate As Global.System.Data.DataColumn
        
        Private columnOnTimeStatus As Global.System.Data.DataColumn
        
        Private columnOnTimeAmount As Global.System.Data.DataColumn
        
        Private columnSnapped As Global.System.Data.DataColumn
        
        Private columnTransType As Global.System.Data.DataColumn
        
        Private columnAutoLunchValue As Global.System.Data.DataColumn
        
        Private columnptrDepartment As Global.System.Data.DataColumn
        
        Private columnptrShift As Global.System.Data.DataColumn
        
        Private columnptrLocation As Global.System.Data.DataColumn
        
        Private columnptrCompany As Global.System.Data.DataColumn
        
        Private columnTransTotal As Global.System.Data.DataColumn
        
        Private columnOutTransTotal As Global.System.Data.DataColumn
        
        Private columnDailyTotal As Global.System.Data.DataColumn
        
        Private columnWeekTotal As Global.System.Data.DataColumn
        
        Private columnRunningTotal As Global.System.Data.DataColumn
        
        Private columnDeleted As Global.System.Data.DataColumn
        
        Private columnModified As Global.System.Data.DataColumn
        
        Private columnInserted As Global.System.Data.DataColumn
        
        Private columnptrAccessUser As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnStationName As Global.System.Data.DataColumn
        
        Private columnptrJob1 As Global.System.Data.DataColumn
        
        Private columninptrPrevTrans As Global.System.Data.DataColumn
        
        Private columninptrModified As Global.System.Data.DataColumn
        
        Private columnDollarAmount As Global.System.Data.DataColumn
        
        Private columnNotCurrent As Global.System.Data.DataColumn
        
        Private columnTimeAmount As Global.System.Data.DataColumn
        
        Private columnModifiedDate As Global.System.Data.DataColumn
        
        Private columnLeaveUnSnapped As Global.System.Data.DataColumn
        
        Private columnRegularTotal As Global.System.Data.DataColumn
        
        Private columnOT1Total As Global.System.Data.DataColumn
        
        Private columnOT2Total As Global.System.Data.DataColumn
        
        Private columnOT3Total As Global.System.Data.DataColumn
        
        Private columnRegularTime As Global.System.Data.DataColumn
        
        Private columnOT1 As Global.System.Data.DataColumn
        
        Private columnOT2 As Global.System.Data.DataColumn
        
        Private columnOT3 As Global.System.Data.DataColumn
        
        Private columnIgnore As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblTransactions"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idxTransactionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxTransaction
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptrProfileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrProfile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CalcAsTransDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalcAsTransDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OnTimeStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnTimeStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OnTimeAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOnTimeAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SnappedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSnapped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutoLunchValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoLunchValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptrDepartmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrDepartment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptrShiftColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrShift
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptrLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptrCompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutTransTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutTransTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DailyTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDailyTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeekTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeekTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RunningTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRunningTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModified
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InsertedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInserted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptrAccessUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrAccessUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StationNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStationName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptrJob1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnptrJob1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inptrPrevTransColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninptrPrevTrans
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inptrModifiedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninptrModified
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DollarAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDollarAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotCurrentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotCurrent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimeAmountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeAmount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModifiedDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifiedDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LeaveUnSnappedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeaveUnSnapped
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegularTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegularTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OT1TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT1Total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OT2TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT2Total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OT3TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT3Total
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegularTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegularTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OT1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OT2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OT3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IgnoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIgnore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTransactionsRow
            Get
                Return CType(Me.Rows(index),tblTransactionsRow)
            End Get
        End Property
        
        Public Event tblTransactionsRowChanging As tblTransactionsRowChangeEventHandler
        
        Public Event tblTransactionsRowChanged As tblTransactionsRowChangeEventHandler
        
        Public Event tblTransactionsRowDeleting As tblTransactionsRowChangeEventHandler
        
        Public Event tblTransactionsRowDeleted As tblTransactionsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblTransactionsRow(ByVal row As tblTransactionsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblTransactionsRow( _
                    ByVal idxTransaction As Double,  _
                    ByVal parenttblProfileRowBytblProfiletblTransactions As tblProfileRow,  _
                    ByVal Status As Integer,  _
                    ByVal TransDate As Date,  _
                    ByVal CalcAsTransDate As Date,  _
                    ByVal OnTimeStatus As Integer,  _
                    ByVal OnTimeAmount As Integer,  _
                    ByVal Snapped As Boolean,  _
                    ByVal TransType As Short,  _
                    ByVal AutoLunchValue As Integer,  _
                    ByVal parenttblDepartmentRowBytblDepartmenttblTransactions As tblDepartmentRow,  _
                    ByVal parenttblShiftRowBytblShifttblTransactions As tblShiftRow,  _
                    ByVal parenttblLocationRowBytblLocationtblTransactions As tblLocationRow,  _
                    ByVal parenttblCompanyRowBytblCompanytblTransactions As tblCompanyRow,  _
                    ByVal TransTotal As Integer,  _
                    ByVal OutTransTotal As Integer,  _
                    ByVal DailyTotal As Integer,  _
                    ByVal WeekTotal As Integer,  _
                    ByVal RunningTotal As Integer,  _
                    ByVal Deleted As Boolean,  _
                    ByVal Modified As Boolean,  _
                    ByVal Inserted As Boolean,  _
                    ByVal ptrAccessUser As Double,  _
                    ByVal Note As String,  _
                    ByVal StationName As String,  _
                    ByVal ptrJob1 As Double,  _
                    ByVal inptrPrevTrans As Double,  _
                    ByVal inptrModified As Double,  _
                    ByVal DollarAmount As Decimal,  _
                    ByVal NotCurrent As Boolean,  _
                    ByVal TimeAmount As Short,  _
                    ByVal ModifiedDate As Date,  _
                    ByVal LeaveUnSnapped As Boolean,  _
                    ByVal RegularTotal As Integer,  _
                    ByVal OT1Total As Integer,  _
                    ByVal OT2Total As Integer,  _
                    ByVal OT3Total As Integer,  _
                    ByVal RegularTime As Integer,  _
                    ByVal OT1 As Integer,  _
                    ByVal OT2 As Integer,  _
                    ByVal OT3 As Integer,  _
                    ByVal Ignore As Boolean) As tblTransactionsRow
            Dim rowtblTransactionsRow As tblTransactionsRow = CType(Me.NewRow,tblTransactionsRow)
            Dim columnValuesArray() As Object = New Object() {idxTransaction, Nothing, Status, TransDate, CalcAsTransDate, OnTimeStatus, OnTimeAmount, Snapped, TransType, AutoLunchValue, Nothing, Nothing, Nothing, Nothing, TransTotal, OutTransTotal, DailyTotal, WeekTotal, RunningTotal, Deleted, Modified, Inserted, ptrAccessUser, Note, StationName, ptrJob1, inptrPrevTrans, inptrModified, DollarAmount, NotCurrent, TimeAmount, ModifiedDate, LeaveUnSnapped, RegularTotal, OT1Total, OT2Total, OT3Total, RegularTime, OT1, OT2, OT3, Ignore}
            If (Not (parenttblProfileRowBytblProfiletblTransactions) Is Nothing) Then
                columnValuesArray(1) = parenttblProfileRowBytblProfiletblTransactions(0)
            End If
            If (Not (parenttblDepartmentRowBytblDepartmenttblTransactions) Is Nothing) Then
                columnValuesArray(10) = parenttblDepartmentRowBytblDepartmenttblTransactions(0)
            End If
            If (Not (parenttblShiftRowBytblShifttblTransactions) Is Nothing) Then
                columnValuesArray(11) = parenttblShiftRowBytblShifttblTransactions(0)
            End If
            If (Not (parenttblLocationRowBytblLocationtblTransactions) Is Nothing) Then
                columnValuesArray(12) = parenttblLocationRowBytblLocationtblTransactions(0)
            End If
            If (Not (parenttblCompanyRowBytblCompanytblTransactions) Is Nothing) Then
                columnValuesArray(13) = parenttblCompanyRowBytblCompanytblTransactions(0)
            End If
            rowtblTransactionsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblTransactionsRow)
            Return rowtblTransactionsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidxTransaction(ByVal idxTransaction As Double) As tblTransactionsRow
            Return CType(Me.Rows.Find(New Object() {idxTransaction}),tblTransactionsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblTransactionsDataTable = CType(MyBase.Clone,tblTransactionsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblTransactionsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidxTransaction = MyBase.Columns("idxTransaction")
            Me.columnptrProfile = MyBase.Columns("ptrProfile")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnTransDate = MyBase.Columns("TransDate")
            Me.columnCalcAsTransDate = MyBase.Columns("CalcAsTransDate")
            Me.columnOnTimeStatus = MyBase.Columns("OnTimeStatus")
            Me.columnOnTimeAmount = MyBase.Columns("OnTimeAmount")
            Me.columnSnapped = MyBase.Columns("Snapped")
            Me.columnTransType = MyBase.Columns("TransType")
            Me.columnAutoLunchValue = MyBase.Columns("AutoLunchValue")
            Me.columnptrDepartment = MyBase.Columns("ptrDepartment")
            Me.columnptrShift = MyBase.Columns("ptrShift")
            Me.columnptrLocation = MyBase.Columns("ptrLocation")
            Me.columnptrCompany = MyBase.Columns("ptrCompany")
            Me.columnTransTotal = MyBase.Columns("TransTotal")
            Me.columnOutTransTotal = MyBase.Columns("OutTransTotal")
            Me.columnDailyTotal = MyBase.Columns("DailyTotal")
            Me.columnWeekTotal = MyBase.Columns("WeekTotal")
            Me.columnRunningTotal = MyBase.Columns("RunningTotal")
            Me.columnDeleted = MyBase.Columns("Deleted")
            Me.columnModified = MyBase.Columns("Modified")
            Me.columnInserted = MyBase.Columns("Inserted")
            Me.columnptrAccessUser = MyBase.Columns("ptrAccessUser")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnStationName = MyBase.Columns("StationName")
            Me.columnptrJob1 = MyBase.Columns("ptrJob1")
            Me.columninptrPrevTrans = MyBase.Columns("inptrPrevTrans")
            Me.columninptrModified = MyBase.Columns("inptrModified")
            Me.columnDollarAmount = MyBase.Columns("DollarAmount")
            Me.columnNotCurrent = MyBase.Columns("NotCurrent")
            Me.columnTimeAmount = MyBase.Columns("TimeAmount")
            Me.columnModifiedDate = MyBase.Columns("ModifiedDate")
            Me.columnLeaveUnSnapped = MyBase.Columns("LeaveUnSnapped")
            Me.columnRegularTotal = MyBase.Columns("RegularTotal")
            Me.columnOT1Total = MyBase.Columns("OT1Total")
            Me.columnOT2Total = MyBase.Columns("OT2Total")
            Me.columnOT3Total = MyBase.Columns("OT3Total")
            Me.columnRegularTime = MyBase.Columns("RegularTime")
            Me.columnOT1 = MyBase.Columns("OT1")
            Me.columnOT2 = MyBase.Columns("OT2")
            Me.columnOT3 = MyBase.Columns("OT3")
            Me.columnIgnore = MyBase.Columns("Ignore")
        End Sub
        
    End Class
    
End Class
