Option Strict Off
Option Explicit On

Partial Public Class CZaiGokeiKamokuZandakaData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiGokeiKamokuZandakaRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiGokeiKamokuZandaka As C_ZaiGokeiKamokuZandakaDataTable
        
        Public Sub SetHasseiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku5KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka5KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka5KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku6KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka6KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka6KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka7KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka8KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka9KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka10KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku11KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku11KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku11KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka11KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku12KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku12KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku12KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka12KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku13KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku13KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku13KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka13KessanNashiNull()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku1Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku1Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku1Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku1Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku1Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku1Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka1Column.ColumnName)
        End Function
        
        Public Sub SetZandaka1Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku2Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku2Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku2Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku2Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku2Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku2Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka2Column.ColumnName)
        End Function
        
        Public Sub SetZandaka2Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku3Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku3Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku3Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku3Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku3Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku3Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka3Column.ColumnName)
        End Function
        
        Public Sub SetZandaka3Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku4Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku4Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku4Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku4Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku4Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku4Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka4Column.ColumnName)
        End Function
        
        Public Sub SetZandaka4Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku5Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku5Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku5Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku5Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku5Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku5Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka5Column.ColumnName)
        End Function
        
        Public Sub SetZandaka5Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku6Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku6Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku6Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku6Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku6Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku6Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka6Column.ColumnName)
        End Function
        
        Public Sub SetZandaka6Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku7Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku7Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku7Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku7Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku7Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku7Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka7Column.ColumnName)
        End Function
        
        Public Sub SetZandaka7Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku8Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku8Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku8Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku8Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku8Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku8Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.HasseiGaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka8Column.ColumnName)
        End Function
        
        Public Sub SetZandaka8Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.Zandaka8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku9Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku9Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KarikataHasseiGaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku9Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku9Null()
            Me(Me.tableC_ZaiGokeiKamokuZandaka.KashikataHasseiGaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
