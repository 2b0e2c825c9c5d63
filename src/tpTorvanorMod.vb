' Defines transaction type codes, a transaction record whose fields are all strings, and OLE DB
' objects shared by all code in the module. Trim_CRLF strips line-break characters from text.
#Region "Imports"

Imports System.Data.OleDb
Imports System.Data.Common

#End Region

Module tpTorvanorMod


    '-----------------------------------------------------------------------------
    ' Enums
    '-----------------------------------------------------------------------------
#Region "Enums"


    ' Thrive trans types

    Public Enum TPTransTypeValue
        ''' <summary>
        ''' Members after None take implicit values by position, so Keypad is 1 and Bereavement is
        ''' 30; inserting or reordering a member here shifts every later number.
        ''' </summary>
        None = 0
        Keypad
        iButton
        PC
        Inserted
        Modified
        AutoLunch
        ManualLunch
        Vacation
        VacationX
        Sick
        SickX
        HolidayAuto
        HolidayManual
        CompTimeAuto
        CompTimeManual
        Unexecused
        Other
        None1
        None2
        Note
        PayAddSub
        RegularTime
        BonusPenaltyTime
        BonusPenaltyPay
        Fingerprint
        CellPhone
        Extreme
        PTO
        JuryDuty
        Bereavement
        ''' <summary>
        ''' &amp;H45 is hexadecimal for 69, and SalaryHours is 70, so the values 31 to 68 are
        ''' unassigned.
        ''' </summary>
        ExcessBreakTime = &H45
        SalaryHours = 70
    End Enum

#End Region

    '-----------------------------------------------------------------------------
    ' Variables
    '-----------------------------------------------------------------------------
#Region "Variables"

    ''' <summary>
    ''' The connection, dataset and adapter are each created once when the module initializes and
    ''' are shared by all code in the module.
    ''' </summary>
    Private tpSql As String
    Private tpConnection As New OleDbConnection
    Private tpDataSet As New DataSet
    Private tpDataAdaptor As New OleDbDataAdapter

    ''' <summary>
    ''' Numeric quantities such as AMOUNT and RATE are held as text, as the sample values show.
    ''' </summary>
    Public Structure tpTransRec
        Dim BCL_CODE As String       ' Eg. "JOB"
        Dim EMP_NUM As String       ' Not Used
        Dim EMP_DIV As String       ' Eg. "0000"
        Dim EHD_CODE As String       ' Eg. Torvanor Cost Center Eg. "AR00YNM"
        Dim EHD_TYPE As String       ' Eg. "LABOR"
        Dim AMOUNT As String       ' Eg. "6.75" {Emp Hours tenthes or Activity Hours or BCL per day or BCL amount}
        Dim PLUS_MINUS As String       ' Eg. "+" or "-"
        Dim RATE As String       ' Eg. "12.26" {Not Used?}
        Dim LABOR_NUM As String       ' Eg. "1" {Activities?}
        Dim CLOCK_NUM As String       ' Eg. "104" {Employee ID}
        Dim EMP_NAME As String       ' Eg. "Joe Bloggs"
    End Structure

#End Region


    '-----------------------------------------------------------------------------
    ' String Manipulation
    '-----------------------------------------------------------------------------
#Region "String Manipulation"

    ''' <summary>
    ''' Removes every CR and LF anywhere in the text, not only at the end, so "A" &amp; vbCrLf &amp;
    ''' "B" becomes "AB". In VB, Nothing compares equal to "", so empty or Nothing input is returned
    ''' unchanged.
    ''' </summary>
    Public Function Trim_CRLF(ByVal strIn As String) As String
        If (strIn <> "") Then
            strIn = strIn.Replace(ControlChars.Lf, "")
            strIn = strIn.Replace(ControlChars.Cr, "")
        End If
        Return (strIn)
    End Function


#End Region


End Module
