Partial Public Class CZaiBumonKyotsuhiHaifuData
	Inherits Global.System.Data.DataSet
	
	Partial Public Class C_ZaiBumonKyotsuhiHaifuRow
		Inherits Global.System.Data.DataRow
		
		Public Function IsHaifuHasseiGaku10KessanNashiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku10KessanNashiColumn.ColumnName)
		End Function
		
		Public Sub SetHaifuHasseiGaku10KessanNashiNull()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuRuikeiGaku10KessanNashiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku10KessanNashiColumn.ColumnName)
		End Function
		
		Public Sub SetHaifuRuikeiGaku10KessanNashiNull()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku10KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKarikataHasseiGaku11KessanNashiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku11KessanNashiColumn.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku11KessanNashiNull()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku11KessanNashiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku11KessanNashiColumn.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku11KessanNashiNull()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku11KessanNashiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku11KessanNashiColumn.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku11KessanNashiNull()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka11KessanNashiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka11KessanNashiColumn.ColumnName)
		End Function
		
		Public Sub SetZandaka11KessanNashiNull()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuHasseiGaku11KessanNashiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku11KessanNashiColumn.ColumnName)
		End Function
		
		Public Sub SetHaifuHasseiGaku11KessanNashiNull()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuRuikeiGaku11KessanNashiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku11KessanNashiColumn.ColumnName)
		End Function
		
		Public Sub SetHaifuRuikeiGaku11KessanNashiNull()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku11KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKarikataHasseiGaku12KessanNashiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku12KessanNashiColumn.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku12KessanNashiNull()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku12KessanNashiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku12KessanNashiColumn.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku12KessanNashiNull()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku12KessanNashiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku12KessanNashiColumn.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku12KessanNashiNull()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka12KessanNashiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka12KessanNashiColumn.ColumnName)
		End Function
		
		Public Sub SetZandaka12KessanNashiNull()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuHasseiGaku12KessanNashiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku12KessanNashiColumn.ColumnName)
		End Function
		
		Public Sub SetHaifuHasseiGaku12KessanNashiNull()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuRuikeiGaku12KessanNashiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku12KessanNashiColumn.ColumnName)
		End Function
		
		Public Sub SetHaifuRuikeiGaku12KessanNashiNull()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku12KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKarikataHasseiGaku13KessanNashiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku13KessanNashiColumn.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku13KessanNashiNull()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku13KessanNashiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku13KessanNashiColumn.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku13KessanNashiNull()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku13KessanNashiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku13KessanNashiColumn.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku13KessanNashiNull()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka13KessanNashiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka13KessanNashiColumn.ColumnName)
		End Function
		
		Public Sub SetZandaka13KessanNashiNull()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuHasseiGaku13KessanNashiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku13KessanNashiColumn.ColumnName)
		End Function
		
		Public Sub SetHaifuHasseiGaku13KessanNashiNull()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuRuikeiGaku13KessanNashiNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku13KessanNashiColumn.ColumnName)
		End Function
		
		Public Sub SetHaifuRuikeiGaku13KessanNashiNull()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku13KessanNashiColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKarikataHasseiGaku1Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku1Column.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku1Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku1Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku1Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku1Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku1Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku1Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku1Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka1Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka1Column.ColumnName)
		End Function
		
		Public Sub SetZandaka1Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka1Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuHasseiGaku1Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku1Column.ColumnName)
		End Function
		
		Public Sub SetHaifuHasseiGaku1Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuRuikeiGaku1Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku1Column.ColumnName)
		End Function
		
		Public Sub SetHaifuRuikeiGaku1Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku1Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKarikataHasseiGaku2Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku2Column.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku2Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku2Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku2Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku2Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku2Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku2Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku2Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku2Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku2Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku2Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka2Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka2Column.ColumnName)
		End Function
		
		Public Sub SetZandaka2Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka2Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuHasseiGaku2Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku2Column.ColumnName)
		End Function
		
		Public Sub SetHaifuHasseiGaku2Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku2Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuRuikeiGaku2Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku2Column.ColumnName)
		End Function
		
		Public Sub SetHaifuRuikeiGaku2Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku2Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKarikataHasseiGaku3Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku3Column.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku3Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku3Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku3Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku3Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku3Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku3Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku3Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku3Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku3Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku3Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka3Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka3Column.ColumnName)
		End Function
		
		Public Sub SetZandaka3Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka3Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuHasseiGaku3Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku3Column.ColumnName)
		End Function
		
		Public Sub SetHaifuHasseiGaku3Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku3Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuRuikeiGaku3Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku3Column.ColumnName)
		End Function
		
		Public Sub SetHaifuRuikeiGaku3Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku3Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKarikataHasseiGaku4Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku4Column.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku4Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku4Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku4Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku4Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku4Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku4Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku4Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku4Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku4Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku4Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka4Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka4Column.ColumnName)
		End Function
		
		Public Sub SetZandaka4Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka4Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuHasseiGaku4Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku4Column.ColumnName)
		End Function
		
		Public Sub SetHaifuHasseiGaku4Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku4Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuRuikeiGaku4Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku4Column.ColumnName)
		End Function
		
		Public Sub SetHaifuRuikeiGaku4Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku4Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKarikataHasseiGaku5Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku5Column.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku5Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku5Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku5Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku5Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku5Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku5Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku5Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku5Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku5Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku5Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka5Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka5Column.ColumnName)
		End Function
		
		Public Sub SetZandaka5Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka5Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuHasseiGaku5Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku5Column.ColumnName)
		End Function
		
		Public Sub SetHaifuHasseiGaku5Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku5Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuRuikeiGaku5Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku5Column.ColumnName)
		End Function
		
		Public Sub SetHaifuRuikeiGaku5Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku5Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKarikataHasseiGaku6Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku6Column.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku6Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku6Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku6Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku6Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku6Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku6Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku6Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku6Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku6Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku6Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka6Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka6Column.ColumnName)
		End Function
		
		Public Sub SetZandaka6Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka6Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuHasseiGaku6Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku6Column.ColumnName)
		End Function
		
		Public Sub SetHaifuHasseiGaku6Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku6Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuRuikeiGaku6Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku6Column.ColumnName)
		End Function
		
		Public Sub SetHaifuRuikeiGaku6Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku6Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKarikataHasseiGaku7Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku7Column.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku7Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku7Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku7Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku7Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku7Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku7Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku7Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku7Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku7Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku7Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka7Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka7Column.ColumnName)
		End Function
		
		Public Sub SetZandaka7Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka7Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuHasseiGaku7Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku7Column.ColumnName)
		End Function
		
		Public Sub SetHaifuHasseiGaku7Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku7Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuRuikeiGaku7Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku7Column.ColumnName)
		End Function
		
		Public Sub SetHaifuRuikeiGaku7Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku7Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKarikataHasseiGaku8Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku8Column.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku8Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku8Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku8Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku8Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku8Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku8Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku8Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku8Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku8Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku8Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka8Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka8Column.ColumnName)
		End Function
		
		Public Sub SetZandaka8Null()
			Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka8Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuHasseiGaku8Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku8Column.ColumnName)
		End Function
		
	End Class
	
End Class
