Partial Public Class dsTPData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblShiftRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSnapInAfterTimeNull()
            Me(Me.tabletblShift.SnapInAfterTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSnapOutBeforeEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.SnapOutBeforeEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSnapOutBeforeEnableNull()
            Me(Me.tabletblShift.SnapOutBeforeEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSnapOutBeforeTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.SnapOutBeforeTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSnapOutBeforeTimeNull()
            Me(Me.tabletblShift.SnapOutBeforeTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSnapOutAfterEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.SnapOutAfterEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSnapOutAfterEnableNull()
            Me(Me.tabletblShift.SnapOutAfterEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSnapOutAfterTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.SnapOutAfterTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSnapOutAfterTimeNull()
            Me(Me.tabletblShift.SnapOutAfterTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSnapLunchInBeforeEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.SnapLunchInBeforeEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSnapLunchInBeforeEnableNull()
            Me(Me.tabletblShift.SnapLunchInBeforeEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSnapLunchInBeforeTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.SnapLunchInBeforeTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSnapLunchInBeforeTimeNull()
            Me(Me.tabletblShift.SnapLunchInBeforeTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSnapLunchInAfterEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.SnapLunchInAfterEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSnapLunchInAfterEnableNull()
            Me(Me.tabletblShift.SnapLunchInAfterEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSnapLunchInAfterTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.SnapLunchInAfterTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSnapLunchInAfterTimeNull()
            Me(Me.tabletblShift.SnapLunchInAfterTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSnapLunchOutBeforeEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.SnapLunchOutBeforeEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSnapLunchOutBeforeEnableNull()
            Me(Me.tabletblShift.SnapLunchOutBeforeEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSnapLunchOutBeforeTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.SnapLunchOutBeforeTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSnapLunchOutBeforeTimeNull()
            Me(Me.tabletblShift.SnapLunchOutBeforeTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSnapLunchOutAfterEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.SnapLunchOutAfterEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSnapLunchOutAfterEnableNull()
            Me(Me.tabletblShift.SnapLunchOutAfterEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSnapLunchOutAfterTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.SnapLunchOutAfterTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSnapLunchOutAfterTimeNull()
            Me(Me.tabletblShift.SnapLunchOutAfterTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInEarlyEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.InEarlyEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInEarlyEnableNull()
            Me(Me.tabletblShift.InEarlyEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInEarlyTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.InEarlyTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInEarlyTimeNull()
            Me(Me.tabletblShift.InEarlyTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInLateEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.InLateEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInLateEnableNull()
            Me(Me.tabletblShift.InLateEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInLateTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.InLateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInLateTimeNull()
            Me(Me.tabletblShift.InLateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOutEarlyEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.OutEarlyEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOutEarlyEnableNull()
            Me(Me.tabletblShift.OutEarlyEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOutEarlyTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.OutEarlyTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOutEarlyTimeNull()
            Me(Me.tabletblShift.OutEarlyTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOutLateEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.OutLateEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOutLateEnableNull()
            Me(Me.tabletblShift.OutLateEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOutLateTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.OutLateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOutLateTimeNull()
            Me(Me.tabletblShift.OutLateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLunchInEarlyEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.LunchInEarlyEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLunchInEarlyEnableNull()
            Me(Me.tabletblShift.LunchInEarlyEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLunchInEarlyTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.LunchInEarlyTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLunchInEarlyTimeNull()
            Me(Me.tabletblShift.LunchInEarlyTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLunchInLateEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.LunchInLateEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLunchInLateEnableNull()
            Me(Me.tabletblShift.LunchInLateEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLunchInLateTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.LunchInLateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLunchInLateTimeNull()
            Me(Me.tabletblShift.LunchInLateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLunchOutEarlyEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.LunchOutEarlyEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLunchOutEarlyEnableNull()
            Me(Me.tabletblShift.LunchOutEarlyEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLunchOutEarlyTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.LunchOutEarlyTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLunchOutEarlyTimeNull()
            Me(Me.tabletblShift.LunchOutEarlyTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLunchOutLateEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.LunchOutLateEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLunchOutLateEnableNull()
            Me(Me.tabletblShift.LunchOutLateEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLunchOutLateTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.LunchOutLateTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLunchOutLateTimeNull()
            Me(Me.tabletblShift.LunchOutLateTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortPriorityNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.SortPriorityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortPriorityNull()
            Me(Me.tabletblShift.SortPriorityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeletedNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.DeletedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeletedNull()
            Me(Me.tabletblShift.DeletedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBreakTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.BreakTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBreakTimeNull()
            Me(Me.tabletblShift.BreakTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnableIgnoreNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.EnableIgnoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnableIgnoreNull()
            Me(Me.tabletblShift.EnableIgnoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExcessTimeNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.ExcessTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExcessTimeNull()
            Me(Me.tabletblShift.ExcessTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnableExcessNull() As Boolean
            Return Me.IsNull(Me.tabletblShift.EnableExcessColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnableExcessNull()
            Me(Me.tabletblShift.EnableExcessColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblProfileRows() As tblProfileRow()
            If (Me.Table.ChildRelations("tblShifttblProfile") Is Nothing) Then
                Return New tblProfileRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblShifttblProfile")),tblProfileRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblTransactionsRows() As tblTransactionsRow()
            If (Me.Table.ChildRelations("tblShifttblTransactions") Is Nothing) Then
                Return New tblTransactionsRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblShifttblTransactions")),tblTransactionsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblSystemRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSystem As tblSystemDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSystem = CType(Me.Table,tblSystemDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idxSystem() As Double
            Get
                Return CType(Me(Me.tabletblSystem.idxSystemColumn),Double)
            End Get
            Set
                Me(Me.tabletblSystem.idxSystemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DBVersion() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.DBVersionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DBVersion' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.DBVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job1Enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.Job1EnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Job1Enable' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.Job1EnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserDefined1Enable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.UserDefined1EnableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserDefined1Enable' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.UserDefined1EnableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data1PromptText() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.Data1PromptTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Data1PromptText' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.Data1PromptTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Data1PromptLength() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.Data1PromptLengthColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Data1PromptLength' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.Data1PromptLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UserIDLength() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.UserIDLengthColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserIDLength' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.UserIDLengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeBeforeAutoLunch() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.TimeBeforeAutoLunchColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeBeforeAutoLunch' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.TimeBeforeAutoLunchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDatePeriod() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.StartDatePeriodColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDatePeriod' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.StartDatePeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndDatePeriod() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.EndDatePeriodColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDatePeriod' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.EndDatePeriodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InBuffer() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.InBufferColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InBuffer' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.InBufferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OutBuffer() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.OutBufferColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OutBuffer' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.OutBufferColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.SerialNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerialNumber' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.SerialNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegistrationDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.RegistrationDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegistrationDate' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.RegistrationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstName' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastName' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Company() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.CompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.CompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSystem.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'tblSystem' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSystem.StateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
