Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

Partial Public Class CZaiKamokuZandakaAndKoteihiData
    Inherits DataSet
    
    Partial Public Class C_ZaiKamokuZandakaAndKoteihiRow
        Inherits DataRow
        
        Public Property KoteihiRuikei13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("””—ñ’l‚Í DBNull ‚Å‚ ‚é‚½‚ßA Žæ““¾‚Å‚«‚Ü‚¹‚ñB", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei13Column.ColumnName) = value
            End Set
        End Property
        
        '//20130605ŒÅ”ï”‘ã‹àŒvŽZF‘±‹N‰pŒovŽsŒó‘Î‰
        Public Property NHendohiRuikei13() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei13Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei13Column.ColumnName) = value
            End Set
        End Property

        Public Property HendohiRuikei13() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei13Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("””—ñ’l‚Í DBNull ‚Å‚ ‚é‚½‚ßA Žæ““¾‚Å‚«‚Ü‚¹‚ñB", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei13Column.ColumnName) = value
            End Set
        End Property
        
        Public Function IsKamokuNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuNaibuIDColumn.ColumnName)
        End Function
        
        Public Sub SetKamokuNaibuIDNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuNaibuIDColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHojoNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HojoNaibuIDColumn.ColumnName)
        End Function
        
        Public Sub SetHojoNaibuIDNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HojoNaibuIDColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKamokuCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuCodeColumn.ColumnName)
        End Function
        
        Public Sub SetKamokuCodeNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKamokuCodeCharNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuCodeCharColumn.ColumnName)
        End Function
        
        Public Sub SetKamokuCodeCharNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuCodeCharColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHojoCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HojoCodeColumn.ColumnName)
        End Function
        
        Public Sub SetHojoCodeNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HojoCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKamokuHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuHyojiNameColumn.ColumnName)
        End Function
        
        Public Sub SetKamokuHyojiNameNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KamokuHyojiNameColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHojoHyojiNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HojoHyojiNameColumn.ColumnName)
        End Function
        
        Public Sub SetHojoHyojiNameNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HojoHyojiNameColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsYosoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.YosoKbnColumn.ColumnName)
        End Function
        
        Public Sub SetYosoKbnNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.YosoKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKariKashiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KariKashiKbnColumn.ColumnName)
        End Function
        
        Public Sub SetKariKashiKbnNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KariKashiKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsBSPLKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.BSPLKbnColumn.ColumnName)
        End Function
        
        Public Sub SetBSPLKbnNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.BSPLKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsTotalHyoKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.TotalHyoKbnColumn.ColumnName)
        End Function
        
        Public Sub SetTotalHyoKbnNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.TotalHyoKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsTotalLevelKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.TotalLevelKbnColumn.ColumnName)
        End Function
        
        Public Sub SetTotalLevelKbnNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.TotalLevelKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsTotalSeifuKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.TotalSeifuKbnColumn.ColumnName)
        End Function
        
        Public Sub SetTotalSeifuKbnNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.TotalSeifuKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsShukeisakiNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.ShukeisakiNaibuIDColumn.ColumnName)
        End Function
        
        Public Sub SetShukeisakiNaibuIDNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.ShukeisakiNaibuIDColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKishuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KishuZandakaColumn.ColumnName)
        End Function
        
        Public Sub SetKishuZandakaNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KishuZandakaColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku1KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku1KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku1KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku1KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku1KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku1KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka1KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka1KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi1KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihi1KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi1KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohi1KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei1KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei1KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei1KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei1KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei1KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei1KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku2KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku2KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku2KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku2KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka2KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka2KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi2KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihi2KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi2KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohi2KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei2KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei2KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei2KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei2KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei2KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei2KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku3KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku3KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku3KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku3KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku3KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku3KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka3KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka3KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi3KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihi3KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi3KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohi3KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei3KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei3KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei3KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei3KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei3KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei3KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku4KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku4KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku4KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku4KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku4KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku4KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka4KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka4KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi4KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihi4KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi4KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohi4KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei4KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei4KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei4KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei4KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei4KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei4KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku5KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka5KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihi5KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHendohi5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohi5KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihiRuikei5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihiRuikei5KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHendohiRuikei5KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei5KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHendohiRuikei5KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei5KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKarikataHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKarikataHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku6KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKashikataHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKashikataHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku6KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsHasseiGaku6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetHasseiGaku6KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku6KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsZandaka6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetZandaka6KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka6KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
        Public Function IsKoteihi6KessanNashiNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi6KessanNashiColumn.ColumnName)
        End Function
        
        Public Sub SetKoteihi6KessanNashiNull()
            Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi6KessanNashiColumn.ColumnName) = System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
