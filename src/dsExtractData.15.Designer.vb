Option Strict Off
Option Explicit On

Partial Public Class dsExtractData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tblHolidaysRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date7Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date7HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date7Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date7HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date8Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date8HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date8Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date8HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date9Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date9HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date9Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date9HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date10Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date10HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date10Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date10HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date11Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date11HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date11Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date11HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date12Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date12HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date12Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date12HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date13Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date13HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date13Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date13HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date14Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date14HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date14Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date14HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date15Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date15HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date15Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date15HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date16Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date16HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date16Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date16HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date17Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date17HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date17Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date17HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date18Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date18HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date18Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date18HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date19Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date19HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date19Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date19HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date20Hours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.Date20HoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date20Hours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.Date20HoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirthdayHours() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.BirthdayHoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirthdayHours' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.BirthdayHoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SortPriority() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletblHolidays.SortPriorityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortPriority' in table 'tblHolidays' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblHolidays.SortPriorityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameHolidayNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.NameHolidayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameHolidayNull()
            Me(Me.tabletblHolidays.NameHolidayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsScheduleHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.ScheduleHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetScheduleHoursNull()
            Me(Me.tabletblHolidays.ScheduleHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirthdayNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.BirthdayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirthdayNull()
            Me(Me.tabletblHolidays.BirthdayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate1Null() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate1Null()
            Me(Me.tabletblHolidays.Date1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate2Null() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate2Null()
            Me(Me.tabletblHolidays.Date2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate3Null() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate3Null()
            Me(Me.tabletblHolidays.Date3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate4Null() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate4Null()
            Me(Me.tabletblHolidays.Date4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate5Null() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate5Null()
            Me(Me.tabletblHolidays.Date5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate6Null() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate6Null()
            Me(Me.tabletblHolidays.Date6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate7Null() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate7Null()
            Me(Me.tabletblHolidays.Date7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate8Null() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate8Null()
            Me(Me.tabletblHolidays.Date8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate9Null() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate9Null()
            Me(Me.tabletblHolidays.Date9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate10Null() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate10Null()
            Me(Me.tabletblHolidays.Date10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate11Null() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate11Null()
            Me(Me.tabletblHolidays.Date11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate12Null() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate12Null()
            Me(Me.tabletblHolidays.Date12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate13Null() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate13Null()
            Me(Me.tabletblHolidays.Date13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate14Null() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate14Null()
            Me(Me.tabletblHolidays.Date14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate15Null() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate15Null()
            Me(Me.tabletblHolidays.Date15Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate16Null() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date16Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate16Null()
            Me(Me.tabletblHolidays.Date16Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate17Null() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date17Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate17Null()
            Me(Me.tabletblHolidays.Date17Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate18Null() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date18Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate18Null()
            Me(Me.tabletblHolidays.Date18Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate19Null() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date19Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate19Null()
            Me(Me.tabletblHolidays.Date19Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate20Null() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate20Null()
            Me(Me.tabletblHolidays.Date20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate1HoursNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date1HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate1HoursNull()
            Me(Me.tabletblHolidays.Date1HoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate2HoursNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date2HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate2HoursNull()
            Me(Me.tabletblHolidays.Date2HoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate3HoursNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date3HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate3HoursNull()
            Me(Me.tabletblHolidays.Date3HoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate4HoursNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date4HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate4HoursNull()
            Me(Me.tabletblHolidays.Date4HoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate5HoursNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date5HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate5HoursNull()
            Me(Me.tabletblHolidays.Date5HoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate6HoursNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date6HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate6HoursNull()
            Me(Me.tabletblHolidays.Date6HoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate7HoursNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date7HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate7HoursNull()
            Me(Me.tabletblHolidays.Date7HoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate8HoursNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date8HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate8HoursNull()
            Me(Me.tabletblHolidays.Date8HoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate9HoursNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date9HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate9HoursNull()
            Me(Me.tabletblHolidays.Date9HoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate10HoursNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date10HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate10HoursNull()
            Me(Me.tabletblHolidays.Date10HoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate11HoursNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date11HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate11HoursNull()
            Me(Me.tabletblHolidays.Date11HoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate12HoursNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date12HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate12HoursNull()
            Me(Me.tabletblHolidays.Date12HoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate13HoursNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date13HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate13HoursNull()
            Me(Me.tabletblHolidays.Date13HoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate14HoursNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date14HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate14HoursNull()
            Me(Me.tabletblHolidays.Date14HoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate15HoursNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date15HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate15HoursNull()
            Me(Me.tabletblHolidays.Date15HoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate16HoursNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date16HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate16HoursNull()
            Me(Me.tabletblHolidays.Date16HoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate17HoursNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date17HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate17HoursNull()
            Me(Me.tabletblHolidays.Date17HoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate18HoursNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date18HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate18HoursNull()
            Me(Me.tabletblHolidays.Date18HoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate19HoursNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date19HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate19HoursNull()
            Me(Me.tabletblHolidays.Date19HoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate20HoursNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.Date20HoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate20HoursNull()
            Me(Me.tabletblHolidays.Date20HoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirthdayHoursNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.BirthdayHoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirthdayHoursNull()
            Me(Me.tabletblHolidays.BirthdayHoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortPriorityNull() As Boolean
            Return Me.IsNull(Me.tabletblHolidays.SortPriorityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortPriorityNull()
            Me(Me.tabletblHolidays.SortPriorityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GettblProfileRows() As tblProfileRow()
            If (Me.Table.ChildRelations("tblHolidaystblProfile") Is Nothing) Then
                Return New tblProfileRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("tblHolidaystblProfile")),tblProfileRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblLocationRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblLocation As tblLocationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblLocation = CType(Me.Table,tblLocationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idxLocation() As Double
            Get
                Return CType(Me(Me.tabletblLocation.idxLocationColumn),Double)
            End Get
            Set
                Me(Me.tabletblLocation.idxLocationColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
