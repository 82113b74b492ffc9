' Extends the typed row class with paired helpers for nullable amount columns, grouped by a
' numeric suffix from 10 to 13. Each Is…Null function asks the row whether that column holds
' DBNull, and each Set…Null sub writes DBNull into it. Both resolve the column through the row's
' table field by column name on every call. The nested event-argument class carries a row and the
' DataRowAction applied to it. The delegate gives handlers of that event a typed signature.
Option Strict Off
Option Explicit On

Partial Public Class CZaiKamokuZandakaAndKoteihiData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class C_ZaiKamokuZandakaAndKoteihiRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Writes Convert.DBNull through the row's string indexer, using the column name taken from
        ''' the table's column object at call time. As with any DataRow assignment, this raises the
        ''' table's ColumnChanging and ColumnChanged events. A row in the Unchanged state becomes
        ''' Modified. If the column has AllowDBNull set to False, ADO.NET throws
        ''' NoNullAllowedException instead of storing the value.
        ''' </summary>
        Public Sub SetZandaka10Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DataRow.IsNull returns True only when the stored value is DBNull, so a stored zero gives
        ''' False. Callers should test this before converting the field to a numeric type, because
        ''' DBNull cannot be converted to one.
        ''' </summary>
        Public Function IsKoteihi10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi10Column.ColumnName)
        End Function
        
        Public Sub SetKoteihi10Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi10Column.ColumnName)
        End Function
        
        Public Sub SetHendohi10Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Every check and setter looks the column up by its ColumnName string rather than passing
        ''' the DataColumn itself. Renaming the column in the table definition therefore still
        ''' works, because the name is read fresh on each call. Removing the column from the table
        ''' makes these calls fail at run time.
        ''' </summary>
        Public Function IsKoteihiRuikei10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei10Column.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei10Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei10Column.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei10Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Suffixes 11, 12 and 13 each repeat the same eight columns with an Is/Set pair. The eight
        ''' are KarikataHasseiGaku, KashikataHasseiGaku, HasseiGaku, Zandaka, Koteihi, Hendohi,
        ''' KoteihiRuikei and HendohiRuikei. A column added to one suffix group needs both helpers
        ''' written in the same form to stay consistent with the others.
        ''' </summary>
        Public Function IsKarikataHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku11Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku11Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku11Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku11Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' HasseiGaku11 is a column separate from KarikataHasseiGaku11 and KashikataHasseiGaku11,
        ''' and these setters touch only their own column. Clearing one of the three leaves the
        ''' other two unchanged, so callers must clear each one they need.
        ''' </summary>
        Public Function IsHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku11Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku11Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka11Column.ColumnName)
        End Function
        
        Public Sub SetZandaka11Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi11Column.ColumnName)
        End Function
        
        Public Sub SetKoteihi11Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi11Column.ColumnName)
        End Function
        
        Public Sub SetHendohi11Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The Ruikei columns are independent of Koteihi11 and Hendohi11 here. Nulling Koteihi11
        ''' does not null KoteihiRuikei11, and the reverse also holds.
        ''' </summary>
        Public Function IsKoteihiRuikei11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei11Column.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei11Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei11Column.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei11Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The suffix 12 group follows the same pattern as 11. Only the column object read from the
        ''' table changes, so a typo in the suffix would silently target another group's column.
        ''' </summary>
        Public Function IsKarikataHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku12Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku12Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku12Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku12Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku12Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku12Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka12Column.ColumnName)
        End Function
        
        Public Sub SetZandaka12Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi12Column.ColumnName)
        End Function
        
        Public Sub SetKoteihi12Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi12Column.ColumnName)
        End Function
        
        Public Sub SetHendohi12Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei12Column.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei12Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei12Column.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei12Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The suffix 13 group is the last in this class and follows the same order of eight
        ''' columns as 11 and 12.
        ''' </summary>
        Public Function IsKarikataHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku13Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku13Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku13Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku13Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku13Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku13Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka13Column.ColumnName)
        End Function
        
        Public Sub SetZandaka13Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi13Column.ColumnName)
        End Function
        
        Public Sub SetKoteihi13Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi13Column.ColumnName)
        End Function
        
        Public Sub SetHendohi13Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei13Column.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei13Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei13Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' If BeginEdit is active on the row, the DBNull goes into the Proposed version until
        ''' EndEdit, and CancelEdit restores the previous value. Outside an edit, it goes straight
        ''' into the Current version.
        ''' </summary>
        Public Sub SetHendohiRuikei13Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class C_ZaiKamokuZandakaAndKoteihiRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' This holds the typed row the event reports. It is assigned only in the constructor and
        ''' exposed read-only.
        ''' </summary>
        Private eventRow As C_ZaiKamokuZandakaAndKoteihiRow
        
        ''' <summary>
        ''' This holds the DataRowAction describing what happened to the row, such as Add, Change,
        ''' Delete or Commit. It is set once in the constructor.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both arguments as given, with no checks. A Nothing row is accepted and later
        ''' returned as Nothing from Row.
        ''' </summary>
        Public Sub New(ByVal row As C_ZaiKamokuZandakaAndKoteihiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the same row object the table holds, not a copy. Values a handler writes through
        ''' it change the table's data and can raise further row events.
        ''' </summary>
        Public ReadOnly Property Row() As C_ZaiKamokuZandakaAndKoteihiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Handlers can branch on this value. For example, Delete means the row has been marked
        ''' deleted, and reading its Current values then throws.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handlers attached through this delegate receive the sender and a typed argument. This lets
    ''' them read Row as C_ZaiKamokuZandakaAndKoteihiRow without casting from DataRow.
    ''' </summary>
    Public Delegate Sub C_ZaiKamokuZandakaAndKoteihiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiKamokuZandakaAndKoteihiRowChangeEvent)
End Class
