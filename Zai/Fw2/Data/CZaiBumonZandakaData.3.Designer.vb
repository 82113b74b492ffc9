Option Strict Off
Option Explicit On

Imports System

Partial Public Class CZaiBumonZandakaData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiBumonZandakaRow
        Inherits Global.System.Data.DataRow
        
        Public Sub SetKarikataHasseiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku5KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka5KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka5KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku5KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku5KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku6KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka6KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka6KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku6KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku6KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka7KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku7KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku7KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku7KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku7KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka8KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku8KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku8KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku8KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku8KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka9KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku9KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku9KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku9KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku9KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka10KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku10KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku10KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku10KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku11KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku11KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku11KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka11KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku11KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku11KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku11KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku11KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku12KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku12KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku12KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka12KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku12KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku12KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku12KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku12KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku13KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku13KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku13KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka13KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku13KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku13KessanNashiNull()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku1Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku1Null()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku1Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku1Null()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku1Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku1Null()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka1Column.ColumnName)
        End Function
        
        Public Sub SetZandaka1Null()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku1Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku1Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku1Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku1Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku2Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku2Null()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku2Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku2Null()
            Me(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HasseiGaku2Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku2Null()
            Me(Me.tableC_ZaiBumonZandaka.HasseiGaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.Zandaka2Column.ColumnName)
        End Function
        
        Public Sub SetZandaka2Null()
            Me(Me.tableC_ZaiBumonZandaka.Zandaka2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku2Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku2Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuHasseiGaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku2Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku2Null()
            Me(Me.tableC_ZaiBumonZandaka.HaifuRuikeiGaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku3Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku3Null()
            Me(Me.tableC_ZaiBumonZandaka.KarikataHasseiGaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonZandaka.KashikataHasseiGaku3Column.ColumnName)
        End Function
        
    End Class
    
End Class
