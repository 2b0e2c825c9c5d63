Partial Public Class dsTPData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblDepartmentDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As dsTPData = New dsTPData
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblDepartmentDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblHolidaysDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnidxHoliday As Global.System.Data.DataColumn
        
        Private columnNameHoliday As Global.System.Data.DataColumn
        
        Private columnScheduleHours As Global.System.Data.DataColumn
        
        Private columnBirthday As Global.System.Data.DataColumn
        
        Private columnDate1 As Global.System.Data.DataColumn
        
        Private columnDate2 As Global.System.Data.DataColumn
        
        Private columnDate3 As Global.System.Data.DataColumn
        
        Private columnDate4 As Global.System.Data.DataColumn
        
        Private columnDate5 As Global.System.Data.DataColumn
        
        Private columnDate6 As Global.System.Data.DataColumn
        
        Private columnDate7 As Global.System.Data.DataColumn
        
        Private columnDate8 As Global.System.Data.DataColumn
        
        Private columnDate9 As Global.System.Data.DataColumn
        
        Private columnDate10 As Global.System.Data.DataColumn
        
        Private columnDate11 As Global.System.Data.DataColumn
        
        Private columnDate12 As Global.System.Data.DataColumn
        
        Private columnDate13 As Global.System.Data.DataColumn
        
        Private columnDate14 As Global.System.Data.DataColumn
        
        Private columnDate15 As Global.System.Data.DataColumn
        
        Private columnDate16 As Global.System.Data.DataColumn
        
        Private columnDate17 As Global.System.Data.DataColumn
        
        Private columnDate18 As Global.System.Data.DataColumn
        
        Private columnDate19 As Global.System.Data.DataColumn
        
        Private columnDate20 As Global.System.Data.DataColumn
        
        Private columnDate1Hours As Global.System.Data.DataColumn
        
        Private columnDate2Hours As Global.System.Data.DataColumn
        
        Private columnDate3Hours As Global.System.Data.DataColumn
        
        Private columnDate4Hours As Global.System.Data.DataColumn
        
        Private columnDate5Hours As Global.System.Data.DataColumn
        
        Private columnDate6Hours As Global.System.Data.DataColumn
        
        Private columnDate7Hours As Global.System.Data.DataColumn
        
        Private columnDate8Hours As Global.System.Data.DataColumn
        
        Private columnDate9Hours As Global.System.Data.DataColumn
        
        Private columnDate10Hours As Global.System.Data.DataColumn
        
        Private columnDate11Hours As Global.System.Data.DataColumn
        
        Private columnDate12Hours As Global.System.Data.DataColumn
        
        Private columnDate13Hours As Global.System.Data.DataColumn
        
        Private columnDate14Hours As Global.System.Data.DataColumn
        
        Private columnDate15Hours As Global.System.Data.DataColumn
        
        Private columnDate16Hours As Global.System.Data.DataColumn
        
        Private columnDate17Hours As Global.System.Data.DataColumn
        
        Private columnDate18Hours As Global.System.Data.DataColumn
        
        Private columnDate19Hours As Global.System.Data.DataColumn
        
        Private columnDate20Hours As Global.System.Data.DataColumn
        
        Private columnBirthdayHours As Global.System.Data.DataColumn
        
        Private columnSortPriority As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblHolidays"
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
        Public ReadOnly Property idxHolidayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidxHoliday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameHolidayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNameHoliday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ScheduleHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScheduleHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BirthdayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthday
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate16
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate17
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate18
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate19
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate20
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date1HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate1Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date2HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate2Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date3HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate3Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date4HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate4Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date5HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate5Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date6HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate6Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date7HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate7Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date8HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate8Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date9HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate9Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date10HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate10Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date11HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate11Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date12HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate12Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date13HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate13Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date14HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate14Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date15HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate15Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date16HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate16Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date17HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate17Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date18HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate18Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date19HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate19Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date20HoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate20Hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BirthdayHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthdayHours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SortPriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortPriority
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblHolidaysRow
            Get
                Return CType(Me.Rows(index),tblHolidaysRow)
            End Get
        End Property
        
        Public Event tblHolidaysRowChanging As tblHolidaysRowChangeEventHandler
        
        Public Event tblHolidaysRowChanged As tblHolidaysRowChangeEventHandler
        
        Public Event tblHolidaysRowDeleting As tblHolidaysRowChangeEventHandler
        
        Public Event tblHolidaysRowDeleted As tblHolidaysRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblHolidaysRow(ByVal row As tblHolidaysRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblHolidaysRow(ByVal idxHoliday As Double, ByVal NameHoliday As String, ByVal ScheduleHours As Boolean, ByVal Birthday As Boolean, ByVal Date1 As Date, ByVal Date2 As Date, ByVal Date3 As Date, ByVal Date4 As Date, ByVal Date5 As Date, ByVal Date6 As Date, ByVal Date7 As Date, ByVal Date8 As Date, ByVal Date9 As Date, ByVal Date10 As Date, ByVal Date11 As Date, ByVal Date12 As Date, ByVal Date13 As Date, ByVal Date14 As Date, ByVal Date15 As Date, ByVal Date16 As Date, ByVal Date17 As Date, ByVal Date18 As Date, ByVal Date19 As Date, ByVal Date20 As Date, ByVal Date1Hours As Integer, ByVal Date2Hours As Integer, ByVal Date3Hours As Integer, ByVal Date4Hours As Integer, ByVal Date5Hours As Integer, ByVal Date6Hours As Integer, ByVal Date7Hours As Integer, ByVal Date8Hours As Integer, ByVal Date9Hours As Integer, ByVal Date10Hours As Integer, ByVal Date11Hours As Integer, ByVal Date12Hours As Integer, ByVal Date13Hours As Integer, ByVal Date14Hours As Integer, ByVal Date15Hours As Integer, ByVal Date16Hours As Integer, ByVal Date17Hours As Integer, ByVal Date18Hours As Integer, ByVal Date19Hours As Integer, ByVal Date20Hours As Integer, ByVal BirthdayHours As Integer, ByVal SortPriority As Integer) As tblHolidaysRow
            Dim rowtblHolidaysRow As tblHolidaysRow = CType(Me.NewRow,tblHolidaysRow)
            Dim columnValuesArray() As Object = New Object() {idxHoliday, NameHoliday, ScheduleHours, Birthday, Date1, Date2, Date3, Date4, Date5, Date6, Date7, Date8, Date9, Date10, Date11, Date12, Date13, Date14, Date15, Date16, Date17, Date18, Date19, Date20, Date1Hours, Date2Hours, Date3Hours, Date4Hours, Date5Hours, Date6Hours, Date7Hours, Date8Hours, Date9Hours, Date10Hours, Date11Hours, Date12Hours, Date13Hours, Date14Hours, Date15Hours, Date16Hours, Date17Hours, Date18Hours, Date19Hours, Date20Hours, BirthdayHours, SortPriority}
            rowtblHolidaysRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblHolidaysRow)
            Return rowtblHolidaysRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidxHoliday(ByVal idxHoliday As Double) As tblHolidaysRow
            Return CType(Me.Rows.Find(New Object() {idxHoliday}),tblHolidaysRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblHolidaysDataTable = CType(MyBase.Clone,tblHolidaysDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblHolidaysDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidxHoliday = MyBase.Columns("idxHoliday")
            Me.columnNameHoliday = MyBase.Columns("NameHoliday")
            Me.columnScheduleHours = MyBase.Columns("ScheduleHours")
            Me.columnBirthday = MyBase.Columns("Birthday")
            Me.columnDate1 = MyBase.Columns("Date1")
            Me.columnDate2 = MyBase.Columns("Date2")
            Me.columnDate3 = MyBase.Columns("Date3")
            Me.columnDate4 = MyBase.Columns("Date4")
            Me.columnDate5 = MyBase.Columns("Date5")
            Me.columnDate6 = MyBase.Columns("Date6")
            Me.columnDate7 = MyBase.Columns("Date7")
            Me.columnDate8 = MyBase.Columns("Date8")
            Me.columnDate9 = MyBase.Columns("Date9")
            Me.columnDate10 = MyBase.Columns("Date10")
            Me.columnDate11 = MyBase.Columns("Date11")
            Me.columnDate12 = MyBase.Columns("Date12")
            Me.columnDate13 = MyBase.Columns("Date13")
            Me.columnDate14 = MyBase.Columns("Date14")
            Me.columnDate15 = MyBase.Columns("Date15")
            Me.columnDate16 = MyBase.Columns("Date16")
            Me.columnDate17 = MyBase.Columns("Date17")
            Me.columnDate18 = MyBase.Columns("Date18")
            Me.columnDate19 = MyBase.Columns("Date19")
            Me.columnDate20 = MyBase.Columns("Date20")
            Me.columnDate1Hours = MyBase.Columns("Date1Hours")
            Me.columnDate2Hours = MyBase.Columns("Date2Hours")
            Me.columnDate3Hours = MyBase.Columns("Date3Hours")
            Me.columnDate4Hours = MyBase.Columns("Date4Hours")
            Me.columnDate5Hours = MyBase.Columns("Date5Hours")
            Me.columnDate6Hours = MyBase.Columns("Date6Hours")
            Me.columnDate7Hours = MyBase.Columns("Date7Hours")
            Me.columnDate8Hours = MyBase.Columns("Date8Hours")
            Me.columnDate9Hours = MyBase.Columns("Date9Hours")
            Me.columnDate10Hours = MyBase.Columns("Date10Hours")
            Me.columnDate11Hours = MyBase.Columns("Date11Hours")
            Me.columnDate12Hours = MyBase.Columns("Date12Hours")
            Me.columnDate13Hours = MyBase.Columns("Date13Hours")
            Me.columnDate14Hours = MyBase.Columns("Date14Hours")
            Me.columnDate15Hours = MyBase.Columns("Date15Hours")
            Me.columnDate16Hours = MyBase.Columns("Date16Hours")
            Me.columnDate17Hours = MyBase.Columns("Date17Hours")
            Me.columnDate18Hours = MyBase.Columns("Date18Hours")
            Me.columnDate19Hours = MyBase.Columns("Date19Hours")
            Me.columnDate20Hours = MyBase.Columns("Date20Hours")
            Me.columnBirthdayHours = MyBase.Columns("BirthdayHours")
            Me.columnSortPriority = MyBase.Columns("SortPriority")
        End Sub
        
    End Class
    
End Class
