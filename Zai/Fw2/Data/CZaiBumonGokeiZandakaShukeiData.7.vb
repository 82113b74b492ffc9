' Adds null-handling members for one group of columns to a typed DataSet row class, plus the event
' argument type and delegate used to report changes to those rows. Each column gets a pair of
' methods: one asks whether the stored value is DBNull, the other writes DBNull into it. Every
' method reaches its column through the owning table's column property and then addresses the row
' by that column's name, so both halves of a pair always act on the same cell. Columns come in
' sets sharing a numeric suffix, from 9 through 13. The event class only carries a row and a
' DataRowAction from whoever raises it to the handler.
Partial Public Class CZaiBumonGokeiZandakaShukeiData
    Inherits DataSet
    
    Partial Public Class C_ZaiBumonGokeiZandakaShukeiRow
        Inherits DataRow
        
        ''' <summary>
        ''' Returns True when the cell holds DBNull, so check it before converting the value,
        ''' because DBNull does not convert to a number or other value type.
        ''' </summary>
        Public Function IsHasseiGaku9Null() As Boolean
            ' DataRow.IsNull looks the column up by name in this row's table, so the name from the
            ' column object always matches the schema the table currently holds.
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku9Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' Marks the cell as having no value, which is different from storing zero: afterwards
        ''' IsHasseiGaku9Null returns True.
        ''' </summary>
        Public Sub SetHasseiGaku9Null()
            ' Writing through the indexer goes through normal DataRow change handling, so
            ' column-changing events fire, the row state becomes Modified for an unchanged row,
            ' and a column whose AllowDBNull is False throws instead of accepting the value.
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku9Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Same test as above, applied to the column with suffix 9 of the Zandaka kind.
        ''' </summary>
        Public Function IsZandaka9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka9Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' Clearing this cell does not touch the other suffix-9 columns; each pair acts on exactly
        ''' one column.
        ''' </summary>
        Public Sub SetZandaka9Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka9Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether the Haifu variant of the suffix-9 Hassei column holds DBNull.
        ''' </summary>
        Public Function IsHaifuHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku9Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' Like every Set method here, this can be reversed only by assigning a real value through
        ''' the row's typed or indexed setter.
        ''' </summary>
        Public Sub SetHaifuHasseiGaku9Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku9Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Last column of suffix 9; the suffix 10 set follows with its Karikata and Kashikata
        ''' columns first.
        ''' </summary>
        Public Function IsHaifuRuikeiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku9Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku9Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku9Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Suffix 10 starts the full set of six columns: Karikata, Kashikata, Hassei, Zandaka,
        ''' HaifuHassei and HaifuRuikei, and suffixes 11 to 13 repeat that order.
        ''' </summary>
        Public Function IsKarikataHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku10Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' If this row has been detached from its table, the column lookup through the table still
        ''' works, but edits land only in this row object.
        ''' </summary>
        Public Sub SetKarikataHasseiGaku10Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku10Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku10Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku10Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku10Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Pairs for the remaining suffix 10 columns follow the same two-line pattern, differing
        ''' only in the column property used.
        ''' </summary>
        Public Function IsHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku10Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku10Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku10Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka10Column.ColumnName)
        End Function
        
        Public Sub SetZandaka10Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka10Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku10Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku10Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku10Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku10Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku10Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku10Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Suffix 11 set, same six columns in the same order as suffix 10.
        ''' </summary>
        Public Function IsKarikataHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku11Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku11Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku11Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku11Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku11Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku11Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku11Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' Writing DBNull to an already null cell still goes through change handling, so events may
        ''' fire even though the value is unchanged.
        ''' </summary>
        Public Sub SetHasseiGaku11Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku11Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka11Column.ColumnName)
        End Function
        
        Public Sub SetZandaka11Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka11Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku11Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku11Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku11Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku11Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku11Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku11Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Suffix 12 set, same six columns and order.
        ''' </summary>
        Public Function IsKarikataHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku12Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku12Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku12Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku12Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku12Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku12Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku12Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku12Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku12Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the suffix 12 Zandaka column; a row with some null and some filled
        ''' suffixes is allowed, since nothing here ties the columns together.
        ''' </summary>
        Public Function IsZandaka12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka12Column.ColumnName)
        End Function
        
        Public Sub SetZandaka12Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka12Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku12Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku12Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku12Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku12Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku12Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku12Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Suffix 13 set, the last one in this part of the class.
        ''' </summary>
        Public Function IsKarikataHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku13Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku13Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku13Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku13Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku13Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku13Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku13Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku13Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku13Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka13Column.ColumnName)
        End Function
        
        Public Sub SetZandaka13Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka13Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku13Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku13Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku13Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Final null test of the row class, for the suffix 13 HaifuRuikei column.
        ''' </summary>
        Public Function IsHaifuRuikeiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku13Column.ColumnName)
        End Function
        
        ''' <summary>
        ''' Final setter; after it the class holds no other state of its own in this part.
        ''' </summary>
        Public Sub SetHaifuRuikeiGaku13Null()
            Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku13Column.ColumnName) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class C_ZaiBumonGokeiZandakaShukeiRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Row affected by the change; it holds a reference to the live row rather than a snapshot,
        ''' so reading it later shows the row's current values.
        ''' </summary>
        Private eventRow As C_ZaiBumonGokeiZandakaShukeiRow
        
        ''' <summary>
        ''' Which DataRowAction happened, such as Add, Change or Delete, telling handlers how to
        ''' read the row.
        ''' </summary>
        Private eventAction As DataRowAction
        
        ''' <summary>
        ''' Both values are stored exactly as passed, with no checks, so a Nothing row stays Nothing
        ''' for handlers.
        ''' </summary>
        Public Sub New(ByVal row As C_ZaiBumonGokeiZandakaShukeiRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Read-only, so handlers cannot swap the row an event refers to, though they can still
        ''' edit the row itself.
        ''' </summary>
        Public ReadOnly Property Row() As C_ZaiBumonGokeiZandakaShukeiRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Set once in the constructor and never changed afterwards.
        ''' </summary>
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Follows the standard event signature of sender plus arguments, so handlers receive the typed
    ''' event object directly without casting.
    ''' </summary>
    Public Delegate Sub C_ZaiBumonGokeiZandakaShukeiRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiBumonGokeiZandakaShukeiRowChangeEvent)
End Class
