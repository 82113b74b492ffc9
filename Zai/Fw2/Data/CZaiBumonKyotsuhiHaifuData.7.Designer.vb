Option Strict Off
Option Explicit On

Partial Public Class CZaiBumonKyotsuhiHaifuData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class C_ZaiBumonKyotsuhiHaifuRow
        Inherits Global.System.Data.DataRow
        
        Public Sub SetHaifuHasseiGaku8Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku8Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku8Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku9Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku9Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku9Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku9Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku9Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku9Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka9Column.ColumnName)
        End Function
        
        Public Sub SetZandaka9Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku9Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku9Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku9Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku9Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku10Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku10Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku10Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku10Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku10Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku10Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka10Column.ColumnName)
        End Function
        
        Public Sub SetZandaka10Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku10Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku10Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku10Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku10Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku11Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku11Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku11Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku11Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku11Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku11Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka11Column.ColumnName)
        End Function
        
        Public Sub SetZandaka11Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku11Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku11Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku11Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku11Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku12Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku12Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku12Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku12Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku12Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku12Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka12Column.ColumnName)
        End Function
        
        Public Sub SetZandaka12Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku12Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku12Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku12Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku12Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku13Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku13Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku13Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku13Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku13Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku13Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka13Column.ColumnName)
        End Function
        
        Public Sub SetZandaka13Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku13Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku13Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku13Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku13Null()
            Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class C_ZaiBumonKyotsuhiHaifuRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiBumonKyotsuhiHaifuRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As C_ZaiBumonKyotsuhiHaifuRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As C_ZaiBumonKyotsuhiHaifuRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub C_ZaiBumonKyotsuhiHaifuRowChangeEventHandler(ByVal sender As Object, ByVal e As C_ZaiBumonKyotsuhiHaifuRowChangeEvent)
End Class
