' Reads tpCentral tables through OleDb. Each table adapter builds its own connection from the
' TPDataConnectionString setting when the adapter is created, and each query method makes a fresh
' command on that connection for each call. The Fill methods load a whole typed table with a fixed
' SELECT, empty it first while ClearBeforeFill is True, and return the row count. GetAltID fetches
' one value, opens the connection only when it is not open, and leaves it closed again if it found
' it closed. TableAdapterManager here only holds adapters and two update options; nothing shown
' uses them to write data back.
Option Strict Off
Option Explicit On

Namespace dsExtractDataTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class tblSystemTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Built once per adapter instance from the setting as it stands at that moment, so later
        ''' changes to the setting do not reach an existing adapter. Only the reference is
        ''' read-only: its ConnectionString can still be replaced, for example with a string from
        ''' TPChangeDatabaseDataSource.
        ''' </summary>
        Friend ReadOnly Property Connection As New Global.System.Data.OleDb.OleDbConnection With {.ConnectionString = Global.SelteRix.My.MySettings.Default.TPDataConnectionString}

        ''' <summary>
        ''' Defaults to True, so each Fill replaces the table's rows instead of adding to them.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean = True

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function Fill(ByVal dataTable As dsExtractData.tblSystemDataTable) As Integer
            ' A new adapter is made for each call. DbDataAdapter.Fill opens a closed connection
            ' itself and closes it again afterwards, so callers need not open it.
            Dim adapter As New Global.System.Data.OleDb.OleDbDataAdapter(New Global.System.Data.OleDb.OleDbCommand("SELECT idxSystem, DBVersion, Job1Enable, UserDefined1Enable, Data1PromptText, Data1PromptLength, UserIDLength, TimeBeforeAutoLunch, StartDatePeriod, EndDatePeriod, InBuffer, OutBuffer, SerialNumber, RegistrationDate, FirstName, LastName, Company, Address1, Address2, City, State, PostalCode, Country, Email, Phone, LastHolidayInsertion, AMPM, ExtractedTimePeriod, NeedsToBeCalculated FROM tblSystem", Me.Connection))
            ' With ClearBeforeFill False, the query's rows are added to those already in the
            ' table, or merged into matching rows where the table has a primary key.
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' Returns the number of rows the query added or refreshed; this is 0 when tblSystem is
            ' empty.
            Return adapter.Fill(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class tblTransactionsTableAdapter
        Inherits Global.System.ComponentModel.Component

        Friend ReadOnly Property Connection As New Global.System.Data.OleDb.OleDbConnection With {.ConnectionString = Global.SelteRix.My.MySettings.Default.TPDataConnectionString}

        Public Property ClearBeforeFill As Boolean = True

        '''<summary>
        '''The current transactions: those not marked NotCurrent.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function FillByCurrent(ByVal dataTable As dsExtractData.tblTransactionsDataTable) As Integer
            ' NotCurrent = False keeps only rows that are not flagged NotCurrent; the export tests
            ' expect a flagged row with 999 regular minutes to leave no line in the file. Rows
            ' marked Deleted or Ignore are not filtered out here.
            Dim adapter As New Global.System.Data.OleDb.OleDbDataAdapter(New Global.System.Data.OleDb.OleDbCommand("SELECT idxTransaction, ptrProfile, Status, TransDate, CalcAsTransDate, OnTimeStatus, OnTimeAmount, Snapped, TransType, AutoLunchValue, ptrDepartment, ptrShift, ptrLocation, ptrCompany, TransTotal, OutTransTotal, DailyTotal, WeekTotal, RunningTotal, Deleted, Modified, Inserted, ptrAccessUser, [Note], StationName, ptrJob1, inptrPrevTrans, inptrModified, DollarAmount, NotCurrent, TimeAmount, ModifiedDate, LeaveUnSnapped, RegularTotal, OT1Total, OT2Total, OT3Total, RegularTime, OT1, OT2, OT3, [Ignore] FROM tblTransactions WHERE (NotCurrent = False)", Me.Connection))
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return adapter.Fill(dataTable)
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class tblProfileTableAdapter
        Inherits Global.System.ComponentModel.Component

        Friend ReadOnly Property Connection As New Global.System.Data.OleDb.OleDbConnection With {.ConnectionString = Global.SelteRix.My.MySettings.Default.TPDataConnectionString}

        Public Property ClearBeforeFill As Boolean = True

        '''<summary>
        '''The person's personnel number; Nothing when the profile has no row.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetAltID(ByVal idxProfile As Double) As String
            ' The ? marker is positional: OleDb binds parameters by their order in Parameters, not
            ' by name, so the one parameter added next fills it.
            Dim command As New Global.System.Data.OleDb.OleDbCommand("SELECT AltID FROM tblProfile WHERE (idxProfile = ?)", Me.Connection)
            ' The key is sent as a Double, so a profile index such as 101 is passed as 101.0 and
            ' compared as a number.
            command.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("idxProfile", Global.System.Data.OleDb.OleDbType.[Double]))
            command.Parameters(0).Value = idxProfile
            ' Remembered so that the Finally block closes the connection only when this method was
            ' the one that opened it.
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' State is tested for the Open flag. Any other state leads to an explicit Open, which
            ' throws if the database cannot be opened.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open()
            End If
            Dim returnValue As Object
            Try
                ' ExecuteScalar gives the first column of the first row, or Nothing when no
                ' profile has this index.
                returnValue = command.ExecuteScalar
            Finally
                ' A connection the caller had already opened stays open, so several lookups can
                ' share one open connection.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close()
                End If
            End Try
            ' No row (Nothing) and a row whose AltID is NULL (DBNull) both become Nothing. The
            ' export test expects profile 103, which has no row, to be written with an empty
            ' personnel number.
            If ((returnValue Is Nothing) _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                ' Under Option Strict Off, CType converts the value to text, so a numeric AltID
                ' also comes back as a String.
                Return CType(returnValue, String)
            End If
        End Function
    End Class

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class tblTotalsTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Connection and ClearBeforeFill behave as they do in tblSystemTableAdapter.
        ''' </summary>
        Friend ReadOnly Property Connection As New Global.System.Data.OleDb.OleDbConnection With {.ConnectionString = Global.SelteRix.My.MySettings.Default.TPDataConnectionString}

        Public Property ClearBeforeFill As Boolean = True
    End Class

    Partial Public Class tblCompanyTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class

    Partial Public Class tblDepartmentTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class

    Partial Public Class tblHolidaysTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class

    Partial Public Class tblLocationTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class

    Partial Public Class tblOvertimeTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class

    Partial Public Class tblPayTypeTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class

    Partial Public Class tblShiftTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class

    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Defaults to InsertUpdateDelete, the enum's zero value, until a caller sets it.
        ''' </summary>
        Public Property UpdateOrder As UpdateOrderOption

        ''' <summary>
        ''' Each adapter property is Nothing until a caller assigns an adapter.
        ''' </summary>
        Public Property tblCompanyTableAdapter As tblCompanyTableAdapter

        Public Property tblDepartmentTableAdapter As tblDepartmentTableAdapter

        Public Property tblHolidaysTableAdapter As tblHolidaysTableAdapter

        Public Property tblLocationTableAdapter As tblLocationTableAdapter

        Public Property tblOvertimeTableAdapter As tblOvertimeTableAdapter

        Public Property tblPayTypeTableAdapter As tblPayTypeTableAdapter

        Public Property tblProfileTableAdapter As tblProfileTableAdapter

        Public Property tblShiftTableAdapter As tblShiftTableAdapter

        Public Property tblSystemTableAdapter As tblSystemTableAdapter

        Public Property tblTotalsTableAdapter As tblTotalsTableAdapter

        Public Property tblTransactionsTableAdapter As tblTransactionsTableAdapter

        ''' <summary>
        ''' False unless a caller sets it.
        ''' </summary>
        Public Property BackupDataSetBeforeUpdate As Boolean

        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
