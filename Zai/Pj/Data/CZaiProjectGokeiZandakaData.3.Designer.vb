Option Strict Off
Option Explicit On

Partial Public Class CZaiProjectGokeiZandakaData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiProjectGokeiZandakaRow
        Inherits Global.System.Data.DataRow
        
        Public Sub SetHaifuRuikeiGaku2Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku3Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku3Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku3Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku3Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku3Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku3Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.Zandaka3Column.ColumnName)
        End Function
        
        Public Sub SetZandaka3Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku3Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku3Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku3Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku3Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku4Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku4Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku4Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku4Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku4Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku4Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.Zandaka4Column.ColumnName)
        End Function
        
        Public Sub SetZandaka4Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku4Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku4Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku4Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku4Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku5Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku5Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku5Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku5Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku5Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku5Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.Zandaka5Column.ColumnName)
        End Function
        
        Public Sub SetZandaka5Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku5Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku5Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku5Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku5Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku6Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku6Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku6Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku6Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku6Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku6Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.Zandaka6Column.ColumnName)
        End Function
        
        Public Sub SetZandaka6Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku6Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku6Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku6Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku6Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku7Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku7Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku7Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku7Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku7Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku7Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.Zandaka7Column.ColumnName)
        End Function
        
        Public Sub SetZandaka7Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku7Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku7Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku7Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku7Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku8Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku8Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku8Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku8Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku8Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku8Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.Zandaka8Column.ColumnName)
        End Function
        
        Public Sub SetZandaka8Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku8Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku8Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku8Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku8Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku9Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku9Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku9Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku9Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku9Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku9Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.Zandaka9Column.ColumnName)
        End Function
        
        Public Sub SetZandaka9Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku9Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku9Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku9Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku9Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku10Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku10Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku10Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku10Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku10Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku10Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.Zandaka10Column.ColumnName)
        End Function
        
        Public Sub SetZandaka10Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku10Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku10Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku10Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku10Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku11Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku11Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku11Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku11Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku11Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku11Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.Zandaka11Column.ColumnName)
        End Function
        
        Public Sub SetZandaka11Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku11Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku11Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku11Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku11Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku11Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku12Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku12Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku12Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku12Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku12Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku12Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.Zandaka12Column.ColumnName)
        End Function
        
        Public Sub SetZandaka12Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku12Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku12Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku12Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku12Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku12Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku13Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku13Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku13Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku13Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku13Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku13Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.Zandaka13Column.ColumnName)
        End Function
        
        Public Sub SetZandaka13Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku13Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku13Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku13Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku13Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku13Null()
            Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku13Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsRowVersionNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.RowVersionColumn.ColumnName)
        End Function
        
        Public Sub SetRowVersionNull()
            Me(Me.tableC_ZaiProjectGokeiZandaka.RowVersionColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLastUpdateUserIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.LastUpdateUserIDColumn.ColumnName)
        End Function
        
        Public Sub SetLastUpdateUserIDNull()
            Me(Me.tableC_ZaiProjectGokeiZandaka.LastUpdateUserIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsLastUpdateTimeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandaka.LastUpdateTimeColumn.ColumnName)
        End Function
        
        Public Sub SetLastUpdateTimeNull()
            Me(Me.tableC_ZaiProjectGokeiZandaka.LastUpdateTimeColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class C_ZaiProjectGokeiZandakaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As C_ZaiProjectGokeiZandakaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As C_ZaiProjectGokeiZandakaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As C_ZaiProjectGokeiZandakaRow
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
End Class
