Option Strict Off
Option Explicit On

Partial Public Class CZaiKamokuZandakaAndKoteihiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiKamokuZandakaAndKoteihiRow
        Inherits Global.System.Data.DataRow
        
        Public Function IsKoteihi1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi1Column.ColumnName)
        End Function
        
        Public Sub SetKoteihi1Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi1Column.ColumnName)
        End Function
        
        Public Sub SetHendohi1Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei1Column.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei1Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei1Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei1Column.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei1Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei1Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku2Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku2Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku2Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku2Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku2Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku2Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka2Column.ColumnName)
        End Function
        
        Public Sub SetZandaka2Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi2Column.ColumnName)
        End Function
        
        Public Sub SetKoteihi2Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi2Column.ColumnName)
        End Function
        
        Public Sub SetHendohi2Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei2Column.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei2Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei2Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei2Column.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei2Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei2Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku3Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku3Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku3Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku3Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku3Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku3Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka3Column.ColumnName)
        End Function
        
        Public Sub SetZandaka3Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi3Column.ColumnName)
        End Function
        
        Public Sub SetKoteihi3Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi3Column.ColumnName)
        End Function
        
        Public Sub SetHendohi3Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei3Column.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei3Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei3Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei3Column.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei3Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei3Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku4Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku4Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku4Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku4Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku4Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku4Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka4Column.ColumnName)
        End Function
        
        Public Sub SetZandaka4Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi4Column.ColumnName)
        End Function
        
        Public Sub SetKoteihi4Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi4Column.ColumnName)
        End Function
        
        Public Sub SetHendohi4Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei4Column.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei4Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei4Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei4Column.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei4Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei4Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku5Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku5Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku5Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku5Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku5Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku5Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka5Column.ColumnName)
        End Function
        
        Public Sub SetZandaka5Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi5Column.ColumnName)
        End Function
        
        Public Sub SetKoteihi5Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi5Column.ColumnName)
        End Function
        
        Public Sub SetHendohi5Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei5Column.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei5Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei5Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei5Column.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei5Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei5Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku6Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku6Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku6Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku6Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku6Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku6Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka6Column.ColumnName)
        End Function
        
        Public Sub SetZandaka6Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi6Column.ColumnName)
        End Function
        
        Public Sub SetKoteihi6Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi6Column.ColumnName)
        End Function
        
        Public Sub SetHendohi6Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei6Column.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei6Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei6Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei6Column.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei6Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei6Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku7Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku7Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku7Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku7Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku7Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku7Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka7Column.ColumnName)
        End Function
        
        Public Sub SetZandaka7Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi7Column.ColumnName)
        End Function
        
        Public Sub SetKoteihi7Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi7Column.ColumnName)
        End Function
        
        Public Sub SetHendohi7Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei7Column.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei7Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei7Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei7Column.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei7Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei7Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku8Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku8Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku8Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku8Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku8Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku8Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka8Column.ColumnName)
        End Function
        
        Public Sub SetZandaka8Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi8Column.ColumnName)
        End Function
        
        Public Sub SetKoteihi8Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi8Column.ColumnName)
        End Function
        
        Public Sub SetHendohi8Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei8Column.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei8Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei8Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei8Column.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei8Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei8Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku9Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku9Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku9Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku9Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku9Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku9Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka9Column.ColumnName)
        End Function
        
        Public Sub SetZandaka9Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi9Column.ColumnName)
        End Function
        
        Public Sub SetKoteihi9Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi9Column.ColumnName)
        End Function
        
        Public Sub SetHendohi9Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei9Column.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei9Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei9Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei9Column.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei9Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei9Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku10Column.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku10Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku10Column.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku10Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku10Column.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku10Null()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku10Column.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka10Null() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka10Column.ColumnName)
        End Function
    End Class
    
End Class
