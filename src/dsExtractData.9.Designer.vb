Partial Public Class dsExtractData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblShiftDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BeginSunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeginSun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndMonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndMon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndTueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndTue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndWedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndWed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndThuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndThu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndFriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndFri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndSatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndSat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndSunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndSun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LunchBeginMonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunchBeginMon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LunchBeginTueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunchBeginTue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LunchBeginWedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunchBeginWed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LunchBeginThuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunchBeginThu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LunchBeginFriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunchBeginFri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LunchBeginSatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunchBeginSat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LunchBeginSunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunchBeginSun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LunchEndMonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunchEndMon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LunchEndTueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunchEndTue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LunchEndWedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunchEndWed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LunchEndThuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunchEndThu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LunchEndFriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunchEndFri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LunchEndSatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunchEndSat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LunchEndSunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunchEndSun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DayBoundaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDayBoundary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SnapInBeforeEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSnapInBeforeEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SnapInBeforeTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSnapInBeforeTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SnapInAfterEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSnapInAfterEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SnapInAfterTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSnapInAfterTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SnapOutBeforeEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSnapOutBeforeEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SnapOutBeforeTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSnapOutBeforeTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SnapOutAfterEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSnapOutAfterEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SnapOutAfterTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSnapOutAfterTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SnapLunchInBeforeEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSnapLunchInBeforeEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SnapLunchInBeforeTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSnapLunchInBeforeTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SnapLunchInAfterEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSnapLunchInAfterEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SnapLunchInAfterTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSnapLunchInAfterTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SnapLunchOutBeforeEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSnapLunchOutBeforeEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SnapLunchOutBeforeTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSnapLunchOutBeforeTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SnapLunchOutAfterEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSnapLunchOutAfterEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SnapLunchOutAfterTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSnapLunchOutAfterTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InEarlyEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInEarlyEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InEarlyTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInEarlyTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InLateEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInLateEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InLateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInLateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutEarlyEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutEarlyEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutEarlyTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutEarlyTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutLateEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutLateEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OutLateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOutLateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LunchInEarlyEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunchInEarlyEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LunchInEarlyTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunchInEarlyTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LunchInLateEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunchInLateEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LunchInLateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunchInLateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LunchOutEarlyEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunchOutEarlyEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LunchOutEarlyTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunchOutEarlyTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LunchOutLateEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunchOutLateEnable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LunchOutLateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunchOutLateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SortPriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortPriority
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BreakTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBreakTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableIgnoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableIgnore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExcessTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExcessTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnableExcessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnableExcess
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblShiftRow
            Get
                Return CType(Me.Rows(index),tblShiftRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblShiftRow(ByVal row As tblShiftRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblShiftRow( _
                    ByVal idxShift As Double,  _
                    ByVal ptrCustomShift As Integer,  _
                    ByVal NameShift As String,  _
                    ByVal EnableLunches As Boolean,  _
                    ByVal EnableAuto As Boolean,  _
                    ByVal AutoShiftLen As Date,  _
                    ByVal AutoTimeTilLunch As Date,  _
                    ByVal AutoLunchLen As Date,  _
                    ByVal EnableMon As Boolean,  _
                    ByVal EnableTue As Boolean,  _
                    ByVal EnableWed As Boolean,  _
                    ByVal EnableThu As Boolean,  _
                    ByVal EnableFri As Boolean,  _
                    ByVal EnableSat As Boolean,  _
                    ByVal EnableSun As Boolean,  _
                    ByVal BeginMon As Date,  _
                    ByVal BeginTue As Date,  _
                    ByVal BeginWed As Date,  _
                    ByVal BeginThu As Date,  _
                    ByVal BeginFri As Date,  _
                    ByVal BeginSat As Date,  _
                    ByVal BeginSun As Date,  _
                    ByVal EndMon As Date,  _
                    ByVal EndTue As Date,  _
                    ByVal EndWed As Date,  _
                    ByVal EndThu As Date,  _
                    ByVal EndFri As Date,  _
                    ByVal EndSat As Date,  _
                    ByVal EndSun As Date,  _
                    ByVal LunchBeginMon As Date,  _
                    ByVal LunchBeginTue As Date,  _
                    ByVal LunchBeginWed As Date,  _
                    ByVal LunchBeginThu As Date,  _
                    ByVal LunchBeginFri As Date,  _
                    ByVal LunchBeginSat As Date,  _
                    ByVal LunchBeginSun As Date,  _
                    ByVal LunchEndMon As Date,  _
                    ByVal LunchEndTue As Date,  _
                    ByVal LunchEndWed As Date,  _
                    ByVal LunchEndThu As Date,  _
                    ByVal LunchEndFri As Date,  _
                    ByVal LunchEndSat As Date,  _
                    ByVal LunchEndSun As Date,  _
                    ByVal DayBoundary As Date,  _
                    ByVal SnapInBeforeEnable As Boolean,  _
                    ByVal SnapInBeforeTime As Integer,  _
                    ByVal SnapInAfterEnable As Boolean,  _
                    ByVal SnapInAfterTime As Integer,  _
                    ByVal SnapOutBeforeEnable As Boolean,  _
                    ByVal SnapOutBeforeTime As Integer,  _
                    ByVal SnapOutAfterEnable As Boolean,  _
                    ByVal SnapOutAfterTime As Integer,  _
                    ByVal SnapLunchInBeforeEnable As Boolean,  _
                    ByVal SnapLunchInBeforeTime As Integer,  _
                    ByVal SnapLunchInAfterEnable As Boolean,  _
                    ByVal SnapLunchInAfterTime As Integer,  _
                    ByVal SnapLunchOutBeforeEnable As Boolean,  _
                    ByVal SnapLunchOutBeforeTime As Integer,  _
                    ByVal SnapLunchOutAfterEnable As Boolean,  _
                    ByVal SnapLunchOutAfterTime As Integer,  _
                    ByVal InEarlyEnable As Boolean,  _
                    ByVal InEarlyTime As Integer,  _
                    ByVal InLateEnable As Boolean,  _
                    ByVal InLateTime As Integer,  _
                    ByVal OutEarlyEnable As Boolean,  _
                    ByVal OutEarlyTime As Integer,  _
                    ByVal OutLateEnable As Boolean,  _
                    ByVal OutLateTime As Integer,  _
                    ByVal LunchInEarlyEnable As Boolean,  _
                    ByVal LunchInEarlyTime As Integer,  _
                    ByVal LunchInLateEnable As Boolean,  _
                    ByVal LunchInLateTime As Integer,  _
                    ByVal LunchOutEarlyEnable As Boolean,  _
                    ByVal LunchOutEarlyTime As Integer,  _
                    ByVal LunchOutLateEnable As Boolean,  _
                    ByVal LunchOutLateTime As Integer,  _
                    ByVal SortPriority As Integer,  _
                    ByVal Deleted As Boolean,  _
                    ByVal BreakTime As Short,  _
                    ByVal EnableIgnore As Boolean,  _
                    ByVal ExcessTime As Short,  _
                    ByVal EnableExcess As Boolean) As tblShiftRow
            Dim rowtblShiftRow As tblShiftRow = CType(Me.NewRow,tblShiftRow)
            Dim columnValuesArray() As Object = New Object() {idxShift, ptrCustomShift, NameShift, EnableLunches, EnableAuto, AutoShiftLen, AutoTimeTilLunch, AutoLunchLen, EnableMon, EnableTue, EnableWed, EnableThu, EnableFri, EnableSat, EnableSun, BeginMon, BeginTue, BeginWed, BeginThu, BeginFri, BeginSat, BeginSun, EndMon, EndTue, EndWed, EndThu, EndFri, EndSat, EndSun, LunchBeginMon, LunchBeginTue, LunchBeginWed, LunchBeginThu, LunchBeginFri, LunchBeginSat, LunchBeginSun, LunchEndMon, LunchEndTue, LunchEndWed, LunchEndThu, LunchEndFri, LunchEndSat, LunchEndSun, DayBoundary, SnapInBeforeEnable, SnapInBeforeTime, SnapInAfterEnable, SnapInAfterTime, SnapOutBeforeEnable, SnapOutBeforeTime, SnapOutAfterEnable, SnapOutAfterTime, SnapLunchInBeforeEnable, SnapLunchInBeforeTime, SnapLunchInAfterEnable, SnapLunchInAfterTime, SnapLunchOutBeforeEnable, SnapLunchOutBeforeTime, SnapLunchOutAfterEnable, SnapLunchOutAfterTime, InEarlyEnable, InEarlyTime, InLateEnable, InLateTime, OutEarlyEnable, OutEarlyTime, OutLateEnable, OutLateTime, LunchInEarlyEnable, LunchInEarlyTime, LunchInLateEnable, LunchInLateTime, LunchOutEarlyEnable, LunchOutEarlyTime, LunchOutLateEnable, LunchOutLateTime, SortPriority, Deleted, BreakTime, EnableIgnore, ExcessTime, EnableExcess}
            rowtblShiftRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblShiftRow)
            Return rowtblShiftRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidxShift(ByVal idxShift As Double) As tblShiftRow
            Return CType(Me.Rows.Find(New Object() {idxShift}),tblShiftRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblShiftDataTable = CType(MyBase.Clone,tblShiftDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblShiftDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidxShift = MyBase.Columns("idxShift")
            Me.columnptrCustomShift = MyBase.Columns("ptrCustomShift")
            Me.columnNameShift = MyBase.Columns("NameShift")
            Me.columnEnableLunches = MyBase.Columns("EnableLunches")
            Me.columnEnableAuto = MyBase.Columns("EnableAuto")
            Me.columnAutoShiftLen = MyBase.Columns("AutoShiftLen")
            Me.columnAutoTimeTilLunch = MyBase.Columns("AutoTimeTilLunch")
            Me.columnAutoLunchLen = MyBase.Columns("AutoLunchLen")
            Me.columnEnableMon = MyBase.Columns("EnableMon")
            Me.columnEnableTue = MyBase.Columns("EnableTue")
            Me.columnEnableWed = MyBase.Columns("EnableWed")
            Me.columnEnableThu = MyBase.Columns("EnableThu")
            Me.columnEnableFri = MyBase.Columns("EnableFri")
            Me.columnEnableSat = MyBase.Columns("EnableSat")
            Me.columnEnableSun = MyBase.Columns("EnableSun")
            Me.columnBeginMon = MyBase.Columns("BeginMon")
            Me.columnBeginTue = MyBase.Columns("BeginTue")
            Me.columnBeginWed = MyBase.Columns("BeginWed")
            Me.columnBeginThu = MyBase.Columns("BeginThu")
            Me.columnBeginFri = MyBase.Columns("BeginFri")
            Me.columnBeginSat = MyBase.Columns("BeginSat")
            Me.columnBeginSun = MyBase.Columns("BeginSun")
            Me.columnEndMon = MyBase.Columns("EndMon")
            Me.columnEndTue = MyBase.Columns("EndTue")
            Me.columnEndWed = MyBase.Columns("EndWed")
            Me.columnEndThu = MyBase.Columns("EndThu")
            Me.columnEndFri = MyBase.Columns("EndFri")
            Me.columnEndSat = MyBase.Columns("EndSat")
            Me.columnEndSun = MyBase.Columns("EndSun")
            Me.columnLunchBeginMon = MyBase.Columns("LunchBeginMon")
            Me.columnLunchBeginTue = MyBase.Columns("LunchBeginTue")
            Me.columnLunchBeginWed = MyBase.Columns("LunchBeginWed")
            Me.columnLunchBeginThu = MyBase.Columns("LunchBeginThu")
            Me.columnLunchBeginFri = MyBase.Columns("LunchBeginFri")
            Me.columnLunchBeginSat = MyBase.Columns("LunchBeginSat")
            Me.columnLunchBeginSun = MyBase.Columns("LunchBeginSun")
            Me.columnLunchEndMon = MyBase.Columns("LunchEndMon")
            Me.columnLunchEndTue = MyBase.Columns("LunchEndTue")
            Me.columnLunchEndWed = MyBase.Columns("LunchEndWed")
            Me.columnLunchEndThu = MyBase.Columns("LunchEndThu")
            Me.columnLunchEndFri = MyBase.Columns("LunchEndFri")
            Me.columnLunchEndSat = MyBase.Columns("LunchEndSat")
            Me.columnLunchEndSun = MyBase.Columns("LunchEndSun")
            Me.columnDayBoundary = MyBase.Columns("DayBoundary")
            Me.columnSnapInBeforeEnable = MyBase.Columns("SnapInBeforeEnable")
            Me.columnSnapInBeforeTime = MyBase.Columns("SnapInBeforeTime")
            Me.columnSnapInAfterEnable = MyBase.Columns("SnapInAfterEnable")
            Me.columnSnapInAfterTime = MyBase.Columns("SnapInAfterTime")
            Me.columnSnapOutBeforeEnable = MyBase.Columns("SnapOutBeforeEnable")
            Me.columnSnapOutBeforeTime = MyBase.Columns("SnapOutBeforeTime")
            Me.columnSnapOutAfterEnable = MyBase.Columns("SnapOutAfterEnable")
            Me.columnSnapOutAfterTime = MyBase.Columns("SnapOutAfterTime")
            Me.columnSnapLunchInBeforeEnable = MyBase.Columns("SnapLunchInBeforeEnable")
            Me.columnSnapLunchInBeforeTime = MyBase.Columns("SnapLunchInBeforeTime")
            Me.columnSnapLunchInAfterEnable = MyBase.Columns("SnapLunchInAfterEnable")
            Me.columnSnapLunchInAfterTime = MyBase.Columns("SnapLunchInAfterTime")
            Me.columnSnapLunchOutBeforeEnable = MyBase.Columns("SnapLunchOutBeforeEnable")
            Me.columnSnapLunchOutBeforeTime = MyBase.Columns("SnapLunchOutBeforeTime")
            Me.columnSnapLunchOutAfterEnable = MyBase.Columns("SnapLunchOutAfterEnable")
            Me.columnSnapLunchOutAfterTime = MyBase.Columns("SnapLunchOutAfterTime")
            Me.columnInEarlyEnable = MyBase.Columns("InEarlyEnable")
            Me.columnInEarlyTime = MyBase.Columns("InEarlyTime")
            Me.columnInLateEnable = MyBase.Columns("InLateEnable")
            Me.columnInLateTime = MyBase.Columns("InLateTime")
            Me.columnOutEarlyEnable = MyBase.Columns("OutEarlyEnable")
            Me.columnOutEarlyTime = MyBase.Columns("OutEarlyTime")
            Me.columnOutLateEnable = MyBase.Columns("OutLateEnable")
            Me.columnOutLateTime = MyBase.Columns("OutLateTime")
            Me.columnLunchInEarlyEnable = MyBase.Columns("LunchInEarlyEnable")
            Me.columnLunchInEarlyTime = MyBase.Columns("LunchInEarlyTime")
            Me.columnLunchInLateEnable = MyBase.Columns("LunchInLateEnable")
            Me.columnLunchInLateTime = MyBase.Columns("LunchInLateTime")
            Me.columnLunchOutEarlyEnable = MyBase.Columns("LunchOutEarlyEnable")
            Me.columnLunchOutEarlyTime = MyBase.Columns("LunchOutEarlyTime")
            Me.columnLunchOutLateEnable = MyBase.Columns("LunchOutLateEnable")
            Me.columnLunchOutLateTime = MyBase.Columns("LunchOutLateTime")
            Me.columnSortPriority = MyBase.Columns("SortPriority")
            Me.columnDeleted = MyBase.Columns("Deleted")
            Me.columnBreakTime = MyBase.Columns("BreakTime")
            Me.columnEnableIgnore = MyBase.Columns("EnableIgnore")
            Me.columnExcessTime = MyBase.Columns("ExcessTime")
            Me.columnEnableExcess = MyBase.Columns("EnableExcess")
        End Sub
        
    End Class
    
End Class
