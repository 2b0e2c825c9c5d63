' Loads every company row from the database named by the TPDataConnectionString setting into the
' typed company table. The connection is made once for each adapter, and a new data adapter is
' made for each Fill call. The table is cleared first while ClearBeforeFill is True, and the
' number of rows read is returned.
Option Strict Off
Option Explicit On

Namespace dsTPDataTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class tblCompanyTableAdapter
        Inherits Global.System.ComponentModel.Component

        Friend ReadOnly Property Connection As New Global.System.Data.OleDb.OleDbConnection With {.ConnectionString = Global.SelteRix.My.MySettings.Default.TPDataConnectionString}

        Public Property ClearBeforeFill As Boolean = True

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function Fill(ByVal dataTable As dsTPData.tblCompanyDataTable) As Integer
            ' There is no WHERE or ORDER BY, so companies flagged Deleted are read too, in the
            ' database's own order.
            Dim adapter As New Global.System.Data.OleDb.OleDbDataAdapter(New Global.System.Data.OleDb.OleDbCommand("SELECT idxCompany, NameCompany, PayCycle, WeekDefinition, DayFirst, DayLast, TimePeriod, Address, Phone, Fax, TaxID, FedID, StateID, SICCode, InBuffer, OutBuffer, RoundingType, RoundingMinutes, SortPriority, Deleted FROM tblCompany", Me.Connection))
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Return adapter.Fill(dataTable)
        End Function
    End Class
End Namespace
