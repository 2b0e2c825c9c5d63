Partial Public Class dsExtractData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblOvertimeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblOvertimeRow( _
                    ByVal idxOvertime As Double,  _
                    ByVal NameOvertime As String,  _
                    ByVal IncludeVacation As Boolean,  _
                    ByVal IncludeSick As Boolean,  _
                    ByVal IncludeHoliday As Boolean,  _
                    ByVal IncludePTO As Boolean,  _
                    ByVal IncludeJury As Boolean,  _
                    ByVal IncludeBereavement As Boolean,  _
                    ByVal Rate1Multiplier As Double,  _
                    ByVal Rate1DayEnable As Boolean,  _
                    ByVal Rate1DayHours As Integer,  _
                    ByVal Rate1WeekEnable As Boolean,  _
                    ByVal Rate1WeekHours As Integer,  _
                    ByVal Rate1HolidayEnable As Boolean,  _
                    ByVal Rate1HolidayHours As Integer,  _
                    ByVal Rate17thDayEnable As Boolean,  _
                    ByVal Rate17thDayHours As Integer,  _
                    ByVal Rate16thDayEnable As Boolean,  _
                    ByVal Rate16thDayHours As Integer,  _
                    ByVal Rate1SatEnable As Boolean,  _
                    ByVal Rate1SatHours As Integer,  _
                    ByVal Rate1SunEnable As Boolean,  _
                    ByVal Rate1SunHours As Integer,  _
                    ByVal Rate2Multiplier As Double,  _
                    ByVal Rate2DayEnable As Boolean,  _
                    ByVal Rate2DayHours As Integer,  _
                    ByVal Rate2WeekEnable As Boolean,  _
                    ByVal Rate2WeekHours As Integer,  _
                    ByVal Rate2HolidayEnable As Boolean,  _
                    ByVal Rate2HolidayHours As Integer,  _
                    ByVal Rate27thDayEnable As Boolean,  _
                    ByVal Rate27thDayHours As Integer,  _
                    ByVal Rate26thDayEnable As Boolean,  _
                    ByVal Rate26thDayHours As Integer,  _
                    ByVal Rate2SatEnable As Boolean,  _
                    ByVal Rate2SatHours As Integer,  _
                    ByVal Rate2SunEnable As Boolean,  _
                    ByVal Rate2SunHours As Integer,  _
                    ByVal Rate3Multiplier As Double,  _
                    ByVal Rate3DayEnable As Boolean,  _
                    ByVal Rate3DayHours As Integer,  _
                    ByVal Rate3WeekEnable As Boolean,  _
                    ByVal Rate3WeekHours As Integer,  _
                    ByVal Rate3HolidayEnable As Boolean,  _
                    ByVal Rate3HolidayHours As Integer,  _
                    ByVal Rate37thDayEnable As Boolean,  _
                    ByVal Rate37thDayHours As Integer,  _
                    ByVal Rate36thDayEnable As Boolean,  _
                    ByVal Rate36thDayHours As Integer,  _
                    ByVal Rate3SatEnable As Boolean,  _
                    ByVal Rate3SatHours As Integer,  _
                    ByVal Rate3SunEnable As Boolean,  _
                    ByVal Rate3SunHours As Integer,  _
                    ByVal OtherDayDate1 As Date,  _
                    ByVal OtherDayRate1 As Double,  _
                    ByVal OtherDayHours1 As Integer,  _
                    ByVal OtherDayComment1 As String,  _
                    ByVal OtherDayDate2 As Date,  _
                    ByVal OtherDayRate2 As Double,  _
                    ByVal OtherDayHours2 As Integer,  _
                    ByVal OtherDayComment2 As String,  _
                    ByVal OtherDayDate3 As Date,  _
                    ByVal OtherDayRate3 As Double,  _
                    ByVal OtherDayHours3 As Integer,  _
                    ByVal OtherDayComment3 As String,  _
                    ByVal OtherDayDate4 As Date,  _
                    ByVal OtherDayRate4 As Double,  _
                    ByVal OtherDayHours4 As Integer,  _
                    ByVal OtherDayComment4 As String,  _
                    ByVal OtherDayDate5 As Date,  _
                    ByVal OtherDayRate5 As Double,  _
                    ByVal OtherDayHours5 As Integer,  _
                    ByVal OtherDayComment5 As String,  _
                    ByVal OtherDayDate6 As Date,  _
                    ByVal OtherDayRate6 As Double,  _
                    ByVal OtherDayHours6 As Integer,  _
                    ByVal OtherDayComment6 As String,  _
                    ByVal OtherDayDate7 As Date,  _
                    ByVal OtherDayRate7 As Double,  _
                    ByVal OtherDayHours7 As Integer,  _
                    ByVal OtherDayComment7 As String,  _
                    ByVal OtherDayDate8 As Date,  _
                    ByVal OtherDayRate8 As Double,  _
                    ByVal OtherDayHours8 As Integer,  _
                    ByVal OtherDayComment8 As String,  _
                    ByVal OtherDayDate9 As Date,  _
                    ByVal OtherDayRate9 As Double,  _
                    ByVal OtherDayHours9 As Integer,  _
                    ByVal OtherDayComment9 As String,  _
                    ByVal OtherDayDate10 As Date,  _
                    ByVal OtherDayRate10 As Double,  _
                    ByVal OtherDayHours10 As Integer,  _
                    ByVal OtherDayComment10 As String,  _
                    ByVal SortPriority As Integer) As tblOvertimeRow
            Dim rowtblOvertimeRow As tblOvertimeRow = CType(Me.NewRow,tblOvertimeRow)
            Dim columnValuesArray() As Object = New Object() {idxOvertime, NameOvertime, IncludeVacation, IncludeSick, IncludeHoliday, IncludePTO, IncludeJury, IncludeBereavement, Rate1Multiplier, Rate1DayEnable, Rate1DayHours, Rate1WeekEnable, Rate1WeekHours, Rate1HolidayEnable, Rate1HolidayHours, Rate17thDayEnable, Rate17thDayHours, Rate16thDayEnable, Rate16thDayHours, Rate1SatEnable, Rate1SatHours, Rate1SunEnable, Rate1SunHours, Rate2Multiplier, Rate2DayEnable, Rate2DayHours, Rate2WeekEnable, Rate2WeekHours, Rate2HolidayEnable, Rate2HolidayHours, Rate27thDayEnable, Rate27thDayHours, Rate26thDayEnable, Rate26thDayHours, Rate2SatEnable, Rate2SatHours, Rate2SunEnable, Rate2SunHours, Rate3Multiplier, Rate3DayEnable, Rate3DayHours, Rate3WeekEnable, Rate3WeekHours, Rate3HolidayEnable, Rate3HolidayHours, Rate37thDayEnable, Rate37thDayHours, Rate36thDayEnable, Rate36thDayHours, Rate3SatEnable, Rate3SatHours, Rate3SunEnable, Rate3SunHours, OtherDayDate1, OtherDayRate1, OtherDayHours1, OtherDayComment1, OtherDayDate2, OtherDayRate2, OtherDayHours2, OtherDayComment2, OtherDayDate3, OtherDayRate3, OtherDayHours3, OtherDayComment3, OtherDayDate4, OtherDayRate4, OtherDayHours4, OtherDayComment4, OtherDayDate5, OtherDayRate5, OtherDayHours5, OtherDayComment5, OtherDayDate6, OtherDayRate6, OtherDayHours6, OtherDayComment6, OtherDayDate7, OtherDayRate7, OtherDayHours7, OtherDayComment7, OtherDayDate8, OtherDayRate8, OtherDayHours8, OtherDayComment8, OtherDayDate9, OtherDayRate9, OtherDayHours9, OtherDayComment9, OtherDayDate10, OtherDayRate10, OtherDayHours10, OtherDayComment10, SortPriority}
            rowtblOvertimeRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblOvertimeRow)
            Return rowtblOvertimeRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidxOvertime(ByVal idxOvertime As Double) As tblOvertimeRow
            Return CType(Me.Rows.Find(New Object() {idxOvertime}),tblOvertimeRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblOvertimeDataTable = CType(MyBase.Clone,tblOvertimeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblOvertimeDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidxOvertime = Me.Columns("idxOvertime")
            Me.columnNameOvertime = Me.Columns("NameOvertime")
            Me.columnIncludeVacation = Me.Columns("IncludeVacation")
            Me.columnIncludeSick = Me.Columns("IncludeSick")
            Me.columnIncludeHoliday = Me.Columns("IncludeHoliday")
            Me.columnIncludePTO = Me.Columns("IncludePTO")
            Me.columnIncludeJury = Me.Columns("IncludeJury")
            Me.columnIncludeBereavement = Me.Columns("IncludeBereavement")
            Me.columnRate1Multiplier = Me.Columns("Rate1Multiplier")
            Me.columnRate1DayEnable = Me.Columns("Rate1DayEnable")
            Me.columnRate1DayHours = Me.Columns("Rate1DayHours")
            Me.columnRate1WeekEnable = Me.Columns("Rate1WeekEnable")
            Me.columnRate1WeekHours = Me.Columns("Rate1WeekHours")
            Me.columnRate1HolidayEnable = Me.Columns("Rate1HolidayEnable")
            Me.columnRate1HolidayHours = Me.Columns("Rate1HolidayHours")
            Me.columnRate17thDayEnable = Me.Columns("Rate17thDayEnable")
            Me.columnRate17thDayHours = Me.Columns("Rate17thDayHours")
            Me.columnRate16thDayEnable = Me.Columns("Rate16thDayEnable")
            Me.columnRate16thDayHours = Me.Columns("Rate16thDayHours")
            Me.columnRate1SatEnable = Me.Columns("Rate1SatEnable")
            Me.columnRate1SatHours = Me.Columns("Rate1SatHours")
            Me.columnRate1SunEnable = Me.Columns("Rate1SunEnable")
            Me.columnRate1SunHours = Me.Columns("Rate1SunHours")
            Me.columnRate2Multiplier = Me.Columns("Rate2Multiplier")
            Me.columnRate2DayEnable = Me.Columns("Rate2DayEnable")
            Me.columnRate2DayHours = Me.Columns("Rate2DayHours")
            Me.columnRate2WeekEnable = Me.Columns("Rate2WeekEnable")
            Me.columnRate2WeekHours = Me.Columns("Rate2WeekHours")
            Me.columnRate2HolidayEnable = Me.Columns("Rate2HolidayEnable")
            Me.columnRate2HolidayHours = Me.Columns("Rate2HolidayHours")
            Me.columnRate27thDayEnable = Me.Columns("Rate27thDayEnable")
            Me.columnRate27thDayHours = Me.Columns("Rate27thDayHours")
            Me.columnRate26thDayEnable = Me.Columns("Rate26thDayEnable")
            Me.columnRate26thDayHours = Me.Columns("Rate26thDayHours")
            Me.columnRate2SatEnable = Me.Columns("Rate2SatEnable")
            Me.columnRate2SatHours = Me.Columns("Rate2SatHours")
            Me.columnRate2SunEnable = Me.Columns("Rate2SunEnable")
            Me.columnRate2SunHours = Me.Columns("Rate2SunHours")
            Me.columnRate3Multiplier = Me.Columns("Rate3Multiplier")
            Me.columnRate3DayEnable = Me.Columns("Rate3DayEnable")
            Me.columnRate3DayHours = Me.Columns("Rate3DayHours")
            Me.columnRate3WeekEnable = Me.Columns("Rate3WeekEnable")
            Me.columnRate3WeekHours = Me.Columns("Rate3WeekHours")
            Me.columnRate3HolidayEnable = Me.Columns("Rate3HolidayEnable")
            Me.columnRate3HolidayHours = Me.Columns("Rate3HolidayHours")
            Me.columnRate37thDayEnable = Me.Columns("Rate37thDayEnable")
            Me.columnRate37thDayHours = Me.Columns("Rate37thDayHours")
            Me.columnRate36thDayEnable = Me.Columns("Rate36thDayEnable")
            Me.columnRate36thDayHours = Me.Columns("Rate36thDayHours")
            Me.columnRate3SatEnable = Me.Columns("Rate3SatEnable")
            Me.columnRate3SatHours = Me.Columns("Rate3SatHours")
            Me.columnRate3SunEnable = Me.Columns("Rate3SunEnable")
            Me.columnRate3SunHours = Me.Columns("Rate3SunHours")
            Me.columnOtherDayDate1 = Me.Columns("OtherDayDate1")
            Me.columnOtherDayRate1 = Me.Columns("OtherDayRate1")
            Me.columnOtherDayHours1 = Me.Columns("OtherDayHours1")
            Me.columnOtherDayComment1 = Me.Columns("OtherDayComment1")
            Me.columnOtherDayDate2 = Me.Columns("OtherDayDate2")
            Me.columnOtherDayRate2 = Me.Columns("OtherDayRate2")
            Me.columnOtherDayHours2 = Me.Columns("OtherDayHours2")
            Me.columnOtherDayComment2 = Me.Columns("OtherDayComment2")
            Me.columnOtherDayDate3 = Me.Columns("OtherDayDate3")
            Me.columnOtherDayRate3 = Me.Columns("OtherDayRate3")
            Me.columnOtherDayHours3 = Me.Columns("OtherDayHours3")
            Me.columnOtherDayComment3 = Me.Columns("OtherDayComment3")
            Me.columnOtherDayDate4 = Me.Columns("OtherDayDate4")
            Me.columnOtherDayRate4 = Me.Columns("OtherDayRate4")
            Me.columnOtherDayHours4 = Me.Columns("OtherDayHours4")
            Me.columnOtherDayComment4 = Me.Columns("OtherDayComment4")
            Me.columnOtherDayDate5 = Me.Columns("OtherDayDate5")
            Me.columnOtherDayRate5 = Me.Columns("OtherDayRate5")
            Me.columnOtherDayHours5 = Me.Columns("OtherDayHours5")
            Me.columnOtherDayComment5 = Me.Columns("OtherDayComment5")
            Me.columnOtherDayDate6 = Me.Columns("OtherDayDate6")
            Me.columnOtherDayRate6 = Me.Columns("OtherDayRate6")
            Me.columnOtherDayHours6 = Me.Columns("OtherDayHours6")
            Me.columnOtherDayComment6 = Me.Columns("OtherDayComment6")
            Me.columnOtherDayDate7 = Me.Columns("OtherDayDate7")
            Me.columnOtherDayRate7 = Me.Columns("OtherDayRate7")
            Me.columnOtherDayHours7 = Me.Columns("OtherDayHours7")
            Me.columnOtherDayComment7 = Me.Columns("OtherDayComment7")
            Me.columnOtherDayDate8 = Me.Columns("OtherDayDate8")
            Me.columnOtherDayRate8 = Me.Columns("OtherDayRate8")
            Me.columnOtherDayHours8 = Me.Columns("OtherDayHours8")
            Me.columnOtherDayComment8 = Me.Columns("OtherDayComment8")
            Me.columnOtherDayDate9 = Me.Columns("OtherDayDate9")
            Me.columnOtherDayRate9 = Me.Columns("OtherDayRate9")
            Me.columnOtherDayHours9 = Me.Columns("OtherDayHours9")
            Me.columnOtherDayComment9 = Me.Columns("OtherDayComment9")
            Me.columnOtherDayDate10 = Me.Columns("OtherDayDate10")
            Me.columnOtherDayRate10 = Me.Columns("OtherDayRate10")
            Me.columnOtherDayHours10 = Me.Columns("OtherDayHours10")
            Me.columnOtherDayComment10 = Me.Columns("OtherDayComment10")
            Me.columnSortPriority = Me.Columns("SortPriority")
        End Sub
        
    End Class
    
End Class
