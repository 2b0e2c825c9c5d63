' Defines a typed DataSet whose nested DataTable classes give typed access to department and
' holiday rows. Each table's constructor builds its column objects once, and InitVars rebinds the
' cached column fields by name after deserialization or Clone, so the column accessors always
' point at the columns the table really holds. Row-change and row-delete notifications go to the
' base handlers first and are then raised again as typed events, and only when a typed handler is
' attached. The holiday table stores an id, a name, two flags, twenty date slots each paired with
' an hours value, a birthday hours value and a sort priority, and offers a positional add and a
' primary-key lookup. GetTypedTableSchema gives XML serialization a wrapper schema type and adds
' the dataset schema to the caller's schema set only when no byte-identical copy is already there.
Partial Public Class dsExtractData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblDepartmentDataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Creates the four department columns and stores each in its field, which the column
        ''' accessors return. The order in which the columns are added fixes their ItemArray
        ''' positions: idxDepartment 0, NameDepartment 1, SortPriority 2, Deleted 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The key column is a Double, so lookups compare floating-point values: 3 and 3.0
            ' match, but a computed value such as 0.1 + 0.2 may not equal a stored 0.3.
            Me.columnidxDepartment = New Global.System.Data.DataColumn("idxDepartment", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidxDepartment)
            Me.columnNameDepartment = New Global.System.Data.DataColumn("NameDepartment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNameDepartment)
            Me.columnSortPriority = New Global.System.Data.DataColumn("SortPriority", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortPriority)
            Me.columnDeleted = New Global.System.Data.DataColumn("Deleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleted)
            ' The last argument True makes this unique constraint the table's primary key. That
            ' lets Rows.Find search on idxDepartment, and adding a second row with an existing id
            ' throws a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidxDepartment}, true))
            ' A row whose idxDepartment is null is rejected when it is added or when the value is
            ' set, so every stored department has a key.
            Me.columnidxDepartment.AllowDBNull = false
            Me.columnidxDepartment.Unique = true
            ' A NameDepartment value longer than 30 characters is rejected when it is assigned,
            ' before the row ever reaches the database.
            Me.columnNameDepartment.MaxLength = 30
        End Sub
        
        ''' <summary>
        ''' The returned row is detached. It only joins the table when the caller passes it to
        ''' Rows.Add, after its values are filled in.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblDepartmentRow() As tblDepartmentRow
            Return CType(Me.NewRow,tblDepartmentRow)
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this for every row it creates, whether through NewRow, a fill
        ''' or a merge. This is why the casts to tblDepartmentRow elsewhere in the class hold.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblDepartmentRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base DataTable. It has to agree with
        ''' NewRowFromBuilder, or row arrays built by the base would not match the rows themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblDepartmentRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so plain RowChanged subscribers see the change before typed
        ''' ones. Checking the hidden backing delegate skips building the event arguments when
        ''' nobody has subscribed. e.Action tells handlers whether the row was added, changed,
        ''' committed or rolled back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblDepartmentRowChangedEvent) Is Nothing) Then
                RaiseEvent tblDepartmentRowChanged(Me, New tblDepartmentRowChangeEvent(CType(e.Row,tblDepartmentRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the proposed values are applied, so handlers still see the row's current
        ''' values alongside the pending change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblDepartmentRowChangingEvent) Is Nothing) Then
                RaiseEvent tblDepartmentRowChanging(Me, New tblDepartmentRowChangeEvent(CType(e.Row,tblDepartmentRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' By now the row is in the Deleted state. Handlers must read its values with
        ''' DataRowVersion.Original, because reading current values from a deleted row throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblDepartmentRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblDepartmentRowDeleted(Me, New tblDepartmentRowChangeEvent(CType(e.Row,tblDepartmentRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised while the row is still readable, which makes this the place to look at its values
        ''' before the deletion happens.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblDepartmentRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblDepartmentRowDeleting(Me, New tblDepartmentRowChangeEvent(CType(e.Row,tblDepartmentRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it Deleted. A later adapter
        ''' update therefore sends no delete for it; row.Delete is the call that records a deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblDepartmentRow(ByVal row As tblDepartmentRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type used when this table is serialized on its own. The type is a
        ''' sequence of two wildcard elements: any number of XML Schema elements (the inline
        ''' schema), followed by exactly one diffgram element (the data). It also carries two fixed
        ''' attributes naming the dataset namespace and the table type. The method then makes sure
        ''' the full dataset schema is in xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A throwaway dataset instance is created only to read its Namespace and its
            ' serializable schema.
            Dim ds As dsExtractData = New dsExtractData
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maximum, so any number
            ' of schema elements may appear, including none.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates the wildcard elements that have a known schema and skips
            ' the rest, so unknown content does not fail validation.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element is required. MaxOccurs keeps its default of 1, so exactly one
            ' data element is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            ' This fixed value lets a reader map the serialized element back to the department
            ' table type.
            attribute2.FixedValue = "tblDepartmentDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The comparison runs only when xs already holds schemas for the dataset's target
            ' namespace. Otherwise the code falls through to the Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1. Each candidate is written into
                    ' s2 so the two can be compared byte by byte.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 discards the bytes of the previous candidate before the
                        ' next one is written.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Comparing lengths first is a cheap filter: schemas of different sizes
                        ' cannot be identical, so those candidates skip the byte loop.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams while their bytes match and stops at the end
                            ' of s1 or at the first mismatch. For example, with two 5-byte streams
                            ' that differ in the third byte, s1.Position stops at 3, not 5, and
                            ' the candidate is rejected.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. The type is
                            ' returned without adding, so xs never receives a duplicate of an
                            ' identical schema.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit path, including the
                    ' early Return inside the loop and any exception thrown while writing.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no candidate matched byte for byte, so the
            ' dataset schema is added to the set.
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
    Partial Public Class tblHolidaysDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Sets the table name and then builds the columns between BeginInit and EndInit, so the
        ''' schema is set up as one initialization batch.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblHolidays"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings from table: name, case sensitivity, locale, namespace,
        ''' prefix and minimum capacity. Columns and rows are not copied. table.DataSet is read
        ''' without a null check, so table must belong to a DataSet. The column fields are not set
        ''' here, so they stay Nothing until InitVars runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where table overrides its
            ' dataset's value. Where table merely inherits the value, this table keeps inheriting
            ' from whatever dataset it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The locales are compared by their string form, meaning culture names, not by object
            ' identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns and rows from the serialized data. InitVars
        ''' then points the cached column fields at those restored columns, because without it every
        ''' accessor would return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns a field cached by InitVars, or set when the table is built.
        ''' Callers can use these accessors instead of looking columns up by name.
        ''' </summary>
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
        
        ''' <summary>
        ''' The twenty date columns Date1 to Date20 are paired by number with Date1Hours to
        ''' Date20Hours, matching the parameter order of AddtblHolidaysRow.
        ''' </summary>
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
        
        ''' <summary>
        ''' Equals Rows.Count, which includes rows marked Deleted until changes are accepted.
        ''' Browsable(False) hides the property from designer property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' index is a zero-based position in Rows, and a value outside 0 to Count - 1 throws. The
        ''' cast assumes every row in the table is a tblHolidaysRow.
        ''' </summary>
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
        
        ''' <summary>
        ''' The row must be detached and made by this table. Adding a row that already belongs to a
        ''' table throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblHolidaysRow(ByVal row As tblHolidaysRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates a row and fills all 46 columns in one step by position. The parameter order must
        ''' therefore match the table's column order: with it, Date1 sits at index 4, Date1Hours at
        ''' 24, Date3Hours at 26, BirthdayHours at 44 and SortPriority at 45.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblHolidaysRow( _
                    ByVal idxHoliday As Double,  _
                    ByVal NameHoliday As String,  _
                    ByVal ScheduleHours As Boolean,  _
                    ByVal Birthday As Boolean,  _
                    ByVal Date1 As Date,  _
                    ByVal Date2 As Date,  _
                    ByVal Date3 As Date,  _
                    ByVal Date4 As Date,  _
                    ByVal Date5 As Date,  _
                    ByVal Date6 As Date,  _
                    ByVal Date7 As Date,  _
                    ByVal Date8 As Date,  _
                    ByVal Date9 As Date,  _
                    ByVal Date10 As Date,  _
                    ByVal Date11 As Date,  _
                    ByVal Date12 As Date,  _
                    ByVal Date13 As Date,  _
                    ByVal Date14 As Date,  _
                    ByVal Date15 As Date,  _
                    ByVal Date16 As Date,  _
                    ByVal Date17 As Date,  _
                    ByVal Date18 As Date,  _
                    ByVal Date19 As Date,  _
                    ByVal Date20 As Date,  _
                    ByVal Date1Hours As Integer,  _
                    ByVal Date2Hours As Integer,  _
                    ByVal Date3Hours As Integer,  _
                    ByVal Date4Hours As Integer,  _
                    ByVal Date5Hours As Integer,  _
                    ByVal Date6Hours As Integer,  _
                    ByVal Date7Hours As Integer,  _
                    ByVal Date8Hours As Integer,  _
                    ByVal Date9Hours As Integer,  _
                    ByVal Date10Hours As Integer,  _
                    ByVal Date11Hours As Integer,  _
                    ByVal Date12Hours As Integer,  _
                    ByVal Date13Hours As Integer,  _
                    ByVal Date14Hours As Integer,  _
                    ByVal Date15Hours As Integer,  _
                    ByVal Date16Hours As Integer,  _
                    ByVal Date17Hours As Integer,  _
                    ByVal Date18Hours As Integer,  _
                    ByVal Date19Hours As Integer,  _
                    ByVal Date20Hours As Integer,  _
                    ByVal BirthdayHours As Integer,  _
                    ByVal SortPriority As Integer) As tblHolidaysRow
            Dim rowtblHolidaysRow As tblHolidaysRow = CType(Me.NewRow,tblHolidaysRow)
            ' Every parameter except NameHoliday is a value type, so this overload always supplies
            ' a real value for those 45 columns and can never set them to null.
            Dim columnValuesArray() As Object = New Object() {idxHoliday, NameHoliday, ScheduleHours, Birthday, Date1, Date2, Date3, Date4, Date5, Date6, Date7, Date8, Date9, Date10, Date11, Date12, Date13, Date14, Date15, Date16, Date17, Date18, Date19, Date20, Date1Hours, Date2Hours, Date3Hours, Date4Hours, Date5Hours, Date6Hours, Date7Hours, Date8Hours, Date9Hours, Date10Hours, Date11Hours, Date12Hours, Date13Hours, Date14Hours, Date15Hours, Date16Hours, Date17Hours, Date18Hours, Date19Hours, Date20Hours, BirthdayHours, SortPriority}
            ' The ItemArray assignment converts each value to its column's type. A value that
            ' cannot be converted throws here, and the row is never added.
            rowtblHolidaysRow.ItemArray = columnValuesArray
            ' Constraints are checked when the row is added. A row that breaks one, such as a
            ' duplicate key, throws and stays detached, even though its values were already set.
            Me.Rows.Add(rowtblHolidaysRow)
            Return rowtblHolidaysRow
        End Function
        
        ''' <summary>
        ''' Rows.Find needs the table to have a primary key on idxHoliday and throws without one.
        ''' When the key exists, an id that matches no row returns Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidxHoliday(ByVal idxHoliday As Double) As tblHolidaysRow
            Return CType(Me.Rows.Find(New Object() {idxHoliday}),tblHolidaysRow)
        End Function
        
        ''' <summary>
        ''' Iterates the underlying Rows collection, so a For Each over the table yields the same
        ''' rows in the same order as Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema only, with no rows. InitVars then points the clone's
        ''' cached fields at the clone's own columns, not at this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblHolidaysDataTable = CType(MyBase.Clone,tblHolidaysDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this when it needs a fresh empty instance, for example during
        ''' Clone, so the copy keeps the typed class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblHolidaysDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name and stores it in its field. A name missing from the table
        ''' leaves that field Nothing, and its accessor then returns Nothing. This must run again
        ''' whenever the table's column objects are replaced, as in deserialization and Clone.
        ''' </summary>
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
