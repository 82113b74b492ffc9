Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization

Partial Public Class CZaiBumonGokeiZandakaData
    Inherits DataSet
    
    Partial Public Class C_ZaiBumonGokeiZandakaRow
        Inherits System.Data.DataRow
        
        Public Function IsHasseiGaku13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku13KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku13KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka13KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka13KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku13KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku13KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku13KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku13KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku13KessanNashiNull()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku13KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku1Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku1Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku1Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku1Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku1Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku1Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku1Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku1Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku1Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka1Column.ColumnName)
        End Function
        
        Public Sub SetZandaka1Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka1Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku1Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku1Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku1Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku1Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku1Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku1Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku2Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku2Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku2Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku2Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku2Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku2Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku2Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku2Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku2Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka2Column.ColumnName)
        End Function
        
        Public Sub SetZandaka2Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka2Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku2Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku2Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku2Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku2Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku2Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku2Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku3Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku3Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku3Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku3Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku3Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku3Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku3Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku3Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku3Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka3Column.ColumnName)
        End Function
        
        Public Sub SetZandaka3Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka3Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku3Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku3Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku3Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku3Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku3Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku3Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku4Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku4Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku4Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku4Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku4Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku4Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku4Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku4Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku4Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka4Column.ColumnName)
        End Function
        
        Public Sub SetZandaka4Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka4Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku4Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku4Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku4Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku4Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku4Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku4Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku5Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku5Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku5Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku5Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku5Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku5Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku5Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku5Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku5Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka5Column.ColumnName)
        End Function
        
        Public Sub SetZandaka5Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka5Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku5Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku5Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku5Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku5Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku5Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku5Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku6Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku6Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku6Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku6Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku6Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku6Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku6Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku6Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku6Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka6Column.ColumnName)
        End Function
        
        Public Sub SetZandaka6Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka6Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku6Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku6Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku6Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku6Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku6Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku6Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku7Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku7Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku7Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku7Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku7Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku7Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku7Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku7Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku7Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka7Column.ColumnName)
        End Function
        
        Public Sub SetZandaka7Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka7Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku7Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku7Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku7Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku7Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku7Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku7Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku8Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku8Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku8Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku8Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku8Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku8Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku8Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku8Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku8Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka8Column.ColumnName)
        End Function
        
        Public Sub SetZandaka8Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka8Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku8Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku8Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku8Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku8Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku8Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku8Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku9Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku9Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku9Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku9Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku9Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku9Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku9Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku9Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku9Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka9Column.ColumnName)
        End Function
        
        Public Sub SetZandaka9Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka9Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku9Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku9Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku9Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku9Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku9Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku9Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku10Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku10Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku10Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku10Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku10Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku10Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku10Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku10Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku10Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka10Column.ColumnName)
        End Function
        
        Public Sub SetZandaka10Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka10Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku10Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku10Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku10Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku10Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku10Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku10Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku11Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku11Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku11Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku11Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku11Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KashikataHasseiGaku11Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku11Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku11Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HasseiGaku11Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.Zandaka11Column.ColumnName)
        End Function
        
        Public Sub SetZandaka11Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.Zandaka11Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuHasseiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku11Column.ColumnName)
        End Function
        
        Public Sub SetHaifuHasseiGaku11Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuHasseiGaku11Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHaifuRuikeiGaku11Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku11Column.ColumnName)
        End Function
        
        Public Sub SetHaifuRuikeiGaku11Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.HaifuRuikeiGaku11Column.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku12Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku12Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku12Null()
            Me(Me.tableC_ZaiBumonGokeiZandaka.KarikataHasseiGaku12Column.ColumnName) = System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
