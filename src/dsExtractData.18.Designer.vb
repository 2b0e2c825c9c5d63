Option Strict Off
Option Explicit On

Partial Public Class dsExtractData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblOvertimeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayComment7() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayComment7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayComment7' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayComment7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayDate8() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayDate8Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayDate8' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayDate8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayRate8() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayRate8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayRate8' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayRate8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayHours8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayHours8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayHours8' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayHours8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayComment8() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayComment8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayComment8' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayComment8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayDate9() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayDate9Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayDate9' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayDate9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayRate9() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayRate9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayRate9' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayRate9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayHours9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayHours9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayHours9' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayHours9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayComment9() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayComment9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayComment9' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayComment9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayDate10() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayDate10Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayDate10' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayDate10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayRate10() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayRate10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayRate10' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayRate10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayHours10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayHours10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayHours10' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayHours10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherDayComment10() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.OtherDayComment10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherDayComment10' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.OtherDayComment10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SortPriority() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblOvertime.SortPriorityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortPriority' in table 'tblOvertime' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblOvertime.SortPriorityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameOvertimeNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.NameOvertimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameOvertimeNull()
            Me(Me.tabletblOvertime.NameOvertimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeVacationNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.IncludeVacationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeVacationNull()
            Me(Me.tabletblOvertime.IncludeVacationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeSickNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.IncludeSickColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeSickNull()
            Me(Me.tabletblOvertime.IncludeSickColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeHolidayNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.IncludeHolidayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeHolidayNull()
            Me(Me.tabletblOvertime.IncludeHolidayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludePTONull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.IncludePTOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludePTONull()
            Me(Me.tabletblOvertime.IncludePTOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeJuryNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.IncludeJuryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeJuryNull()
            Me(Me.tabletblOvertime.IncludeJuryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIncludeBereavementNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.IncludeBereavementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIncludeBereavementNull()
            Me(Me.tabletblOvertime.IncludeBereavementColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate1MultiplierNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1MultiplierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate1MultiplierNull()
            Me(Me.tabletblOvertime.Rate1MultiplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate1DayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1DayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate1DayEnableNull()
            Me(Me.tabletblOvertime.Rate1DayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate1DayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1DayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate1DayHoursNull()
            Me(Me.tabletblOvertime.Rate1DayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate1WeekEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1WeekEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate1WeekEnableNull()
            Me(Me.tabletblOvertime.Rate1WeekEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate1WeekHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1WeekHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate1WeekHoursNull()
            Me(Me.tabletblOvertime.Rate1WeekHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate1HolidayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1HolidayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate1HolidayEnableNull()
            Me(Me.tabletblOvertime.Rate1HolidayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate1HolidayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1HolidayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate1HolidayHoursNull()
            Me(Me.tabletblOvertime.Rate1HolidayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate17thDayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate17thDayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate17thDayEnableNull()
            Me(Me.tabletblOvertime.Rate17thDayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate17thDayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate17thDayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate17thDayHoursNull()
            Me(Me.tabletblOvertime.Rate17thDayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate16thDayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate16thDayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate16thDayEnableNull()
            Me(Me.tabletblOvertime.Rate16thDayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate16thDayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate16thDayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate16thDayHoursNull()
            Me(Me.tabletblOvertime.Rate16thDayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate1SatEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1SatEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate1SatEnableNull()
            Me(Me.tabletblOvertime.Rate1SatEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate1SatHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1SatHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate1SatHoursNull()
            Me(Me.tabletblOvertime.Rate1SatHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate1SunEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1SunEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate1SunEnableNull()
            Me(Me.tabletblOvertime.Rate1SunEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate1SunHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate1SunHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate1SunHoursNull()
            Me(Me.tabletblOvertime.Rate1SunHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate2MultiplierNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate2MultiplierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate2MultiplierNull()
            Me(Me.tabletblOvertime.Rate2MultiplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate2DayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate2DayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate2DayEnableNull()
            Me(Me.tabletblOvertime.Rate2DayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate2DayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate2DayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate2DayHoursNull()
            Me(Me.tabletblOvertime.Rate2DayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate2WeekEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate2WeekEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate2WeekEnableNull()
            Me(Me.tabletblOvertime.Rate2WeekEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate2WeekHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate2WeekHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate2WeekHoursNull()
            Me(Me.tabletblOvertime.Rate2WeekHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate2HolidayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate2HolidayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate2HolidayEnableNull()
            Me(Me.tabletblOvertime.Rate2HolidayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate2HolidayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate2HolidayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate2HolidayHoursNull()
            Me(Me.tabletblOvertime.Rate2HolidayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate27thDayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate27thDayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate27thDayEnableNull()
            Me(Me.tabletblOvertime.Rate27thDayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate27thDayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate27thDayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate27thDayHoursNull()
            Me(Me.tabletblOvertime.Rate27thDayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate26thDayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate26thDayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate26thDayEnableNull()
            Me(Me.tabletblOvertime.Rate26thDayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate26thDayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate26thDayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate26thDayHoursNull()
            Me(Me.tabletblOvertime.Rate26thDayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate2SatEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate2SatEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate2SatEnableNull()
            Me(Me.tabletblOvertime.Rate2SatEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate2SatHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate2SatHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate2SatHoursNull()
            Me(Me.tabletblOvertime.Rate2SatHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate2SunEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate2SunEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate2SunEnableNull()
            Me(Me.tabletblOvertime.Rate2SunEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate2SunHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate2SunHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate2SunHoursNull()
            Me(Me.tabletblOvertime.Rate2SunHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate3MultiplierNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate3MultiplierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate3MultiplierNull()
            Me(Me.tabletblOvertime.Rate3MultiplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate3DayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate3DayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate3DayEnableNull()
            Me(Me.tabletblOvertime.Rate3DayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate3DayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate3DayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate3DayHoursNull()
            Me(Me.tabletblOvertime.Rate3DayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate3WeekEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate3WeekEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate3WeekEnableNull()
            Me(Me.tabletblOvertime.Rate3WeekEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate3WeekHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate3WeekHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate3WeekHoursNull()
            Me(Me.tabletblOvertime.Rate3WeekHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate3HolidayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate3HolidayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate3HolidayEnableNull()
            Me(Me.tabletblOvertime.Rate3HolidayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate3HolidayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate3HolidayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate3HolidayHoursNull()
            Me(Me.tabletblOvertime.Rate3HolidayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate37thDayEnableNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate37thDayEnableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate37thDayEnableNull()
            Me(Me.tabletblOvertime.Rate37thDayEnableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRate37thDayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblOvertime.Rate37thDayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRate37thDayHoursNull()
            Me(Me.tabletblOvertime.Rate37thDayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
