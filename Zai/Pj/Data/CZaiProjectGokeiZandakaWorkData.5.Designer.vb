Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiProjectGokeiZandakaWorkData
	Inherits DataSet
	
	'''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	Partial Public Class C_ZaiProjectGokeiZandakaWorkRow
		Inherits DataRow
		
		Public Property NHaifuHasseiGaku11() As Object
			Get
				Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku11Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku11Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HaifuHasseiGaku11() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku11Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku11Column.ColumnName) = value
			End Set
		End Property
		
		Public Property NHaifuRuikeiGaku11() As Object
			Get
				Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku11Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku11Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HaifuRuikeiGaku11() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku11Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku11Column.ColumnName) = value
			End Set
		End Property
		
		Public Property NKarikataHasseiGaku12() As Object
			Get
				Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku12Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku12Column.ColumnName) = value
			End Set
		End Property
		
		Public Property KarikataHasseiGaku12() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku12Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku12Column.ColumnName) = value
			End Set
		End Property
		
		Public Property NKashikataHasseiGaku12() As Object
			Get
				Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku12Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku12Column.ColumnName) = value
			End Set
		End Property
		
		Public Property KashikataHasseiGaku12() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku12Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku12Column.ColumnName) = value
			End Set
		End Property
		
		Public Property NHasseiGaku12() As Object
			Get
				Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku12Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku12Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HasseiGaku12() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku12Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku12Column.ColumnName) = value
			End Set
		End Property
		
		Public Property NZandaka12() As Object
			Get
				Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka12Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka12Column.ColumnName) = value
			End Set
		End Property
		
		Public Property Zandaka12() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka12Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka12Column.ColumnName) = value
			End Set
		End Property
		
		Public Property NHaifuHasseiGaku12() As Object
			Get
				Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku12Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku12Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HaifuHasseiGaku12() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku12Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku12Column.ColumnName) = value
			End Set
		End Property
		
		Public Property NHaifuRuikeiGaku12() As Object
			Get
				Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku12Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku12Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HaifuRuikeiGaku12() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku12Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku12Column.ColumnName) = value
			End Set
		End Property
		
		Public Property NKarikataHasseiGaku13() As Object
			Get
				Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku13Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku13Column.ColumnName) = value
			End Set
		End Property
		
		Public Property KarikataHasseiGaku13() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku13Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku13Column.ColumnName) = value
			End Set
		End Property
		
		Public Property NKashikataHasseiGaku13() As Object
			Get
				Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku13Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku13Column.ColumnName) = value
			End Set
		End Property
		
		Public Property KashikataHasseiGaku13() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku13Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku13Column.ColumnName) = value
			End Set
		End Property
		
		Public Property NHasseiGaku13() As Object
			Get
				Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku13Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku13Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HasseiGaku13() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku13Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku13Column.ColumnName) = value
			End Set
		End Property
		
		Public Property NZandaka13() As Object
			Get
				Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka13Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka13Column.ColumnName) = value
			End Set
		End Property
		
		Public Property Zandaka13() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka13Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka13Column.ColumnName) = value
			End Set
		End Property
		
		Public Property NHaifuHasseiGaku13() As Object
			Get
				Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku13Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku13Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HaifuHasseiGaku13() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku13Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuHasseiGaku13Column.ColumnName) = value
			End Set
		End Property
		
		Public Property NHaifuRuikeiGaku13() As Object
			Get
				Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku13Column.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku13Column.ColumnName) = value
			End Set
		End Property
		
		Public Property HaifuRuikeiGaku13() As Decimal
			Get
				Try 
					Return NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku13Column.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuRuikeiGaku13Column.ColumnName) = value
			End Set
		End Property
		
		Public Property NGyoRenban() As Object
			Get
				Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.GyoRenbanColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.GyoRenbanColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property GyoRenban() As Integer
			Get
				Try 
					Return NullReplace.NInt(Me(Me.tableC_ZaiProjectGokeiZandakaWork.GyoRenbanColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.GyoRenbanColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NRowVersion() As Object
			Get
				Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.RowVersionColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.RowVersionColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property RowVersion() As Byte()
			Get
				Try 
					Return CType(Me(Me.tableC_ZaiProjectGokeiZandakaWork.RowVersionColumn.ColumnName),Byte())
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.RowVersionColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NLastUpdateUserID() As Object
			Get
				Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.LastUpdateUserIDColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.LastUpdateUserIDColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property LastUpdateUserID() As String
			Get
				Try 
					Return NullReplace.NStr(Me(Me.tableC_ZaiProjectGokeiZandakaWork.LastUpdateUserIDColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.LastUpdateUserIDColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property NLastUpdateTime() As Object
			Get
				Return Me(Me.tableC_ZaiProjectGokeiZandakaWork.LastUpdateTimeColumn.ColumnName)
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.LastUpdateTimeColumn.ColumnName) = value
			End Set
		End Property
		
		Public Property LastUpdateTime() As Date
			Get
				Try 
					Return CDate(Me(Me.tableC_ZaiProjectGokeiZandakaWork.LastUpdateTimeColumn.ColumnName))
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
				End Try
			End Get
			Set
				Me(Me.tableC_ZaiProjectGokeiZandakaWork.LastUpdateTimeColumn.ColumnName) = value
			End Set
		End Property
		
		Public Function IsJimushoIDNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.JimushoIDColumn.ColumnName)
		End Function
		
		Public Sub SetJimushoIDNull()
			Me(Me.tableC_ZaiProjectGokeiZandakaWork.JimushoIDColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsNaibuIDNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.NaibuIDColumn.ColumnName)
		End Function
		
		Public Sub SetNaibuIDNull()
			Me(Me.tableC_ZaiProjectGokeiZandakaWork.NaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsBumonNaibuIDNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.BumonNaibuIDColumn.ColumnName)
		End Function
		
		Public Sub SetBumonNaibuIDNull()
			Me(Me.tableC_ZaiProjectGokeiZandakaWork.BumonNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsBumonCodeNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.BumonCodeColumn.ColumnName)
		End Function
		
		Public Sub SetBumonCodeNull()
			Me(Me.tableC_ZaiProjectGokeiZandakaWork.BumonCodeColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsBumonNameNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.BumonNameColumn.ColumnName)
		End Function
		
		Public Sub SetBumonNameNull()
			Me(Me.tableC_ZaiProjectGokeiZandakaWork.BumonNameColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKamokuKbnNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KamokuKbnColumn.ColumnName)
		End Function
		
		Public Sub SetKamokuKbnNull()
			Me(Me.tableC_ZaiProjectGokeiZandakaWork.KamokuKbnColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsGokeiNaibuIDNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiNaibuIDColumn.ColumnName)
		End Function
		
		Public Sub SetGokeiNaibuIDNull()
			Me(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsGokeiCodeNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiCodeColumn.ColumnName)
		End Function
		
		Public Sub SetGokeiCodeNull()
			Me(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiCodeColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsGokeiCodeCharNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiCodeCharColumn.ColumnName)
		End Function
		
		Public Sub SetGokeiCodeCharNull()
			Me(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiCodeCharColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsGokeiHyojiNameNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiHyojiNameColumn.ColumnName)
		End Function
		
		Public Sub SetGokeiHyojiNameNull()
			Me(Me.tableC_ZaiProjectGokeiZandakaWork.GokeiHyojiNameColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsYosoKbnNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.YosoKbnColumn.ColumnName)
		End Function
		
		Public Sub SetYosoKbnNull()
			Me(Me.tableC_ZaiProjectGokeiZandakaWork.YosoKbnColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKariKashiKbnNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KariKashiKbnColumn.ColumnName)
		End Function
		
		Public Sub SetKariKashiKbnNull()
			Me(Me.tableC_ZaiProjectGokeiZandakaWork.KariKashiKbnColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHyoKbnNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HyoKbnColumn.ColumnName)
		End Function
		
		Public Sub SetHyoKbnNull()
			Me(Me.tableC_ZaiProjectGokeiZandakaWork.HyoKbnColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsLevelKbnNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.LevelKbnColumn.ColumnName)
		End Function
		
		Public Sub SetLevelKbnNull()
			Me(Me.tableC_ZaiProjectGokeiZandakaWork.LevelKbnColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsSeifuKbnNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.SeifuKbnColumn.ColumnName)
		End Function
		
		Public Sub SetSeifuKbnNull()
			Me(Me.tableC_ZaiProjectGokeiZandakaWork.SeifuKbnColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsShukeisakiNaibuIDNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.ShukeisakiNaibuIDColumn.ColumnName)
		End Function
		
		Public Sub SetShukeisakiNaibuIDNull()
			Me(Me.tableC_ZaiProjectGokeiZandakaWork.ShukeisakiNaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKiKbnNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KiKbnColumn.ColumnName)
		End Function
		
		Public Sub SetKiKbnNull()
			Me(Me.tableC_ZaiProjectGokeiZandakaWork.KiKbnColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKishuZandakaNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KishuZandakaColumn.ColumnName)
		End Function
		
		Public Sub SetKishuZandakaNull()
			Me(Me.tableC_ZaiProjectGokeiZandakaWork.KishuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHaifuKishuZandakaNull() As Boolean
			Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuKishuZandakaColumn.ColumnName)
		End Function
		
		Public Sub SetHaifuKishuZandakaNull()
			Me(Me.tableC_ZaiProjectGokeiZandakaWork.HaifuKishuZandakaColumn.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKarikataHasseiGaku1Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku1Column.ColumnName)
		End Function
		
		Public Sub SetKarikataHasseiGaku1Null()
			Me(Me.tableC_ZaiProjectGokeiZandakaWork.KarikataHasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsKashikataHasseiGaku1Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku1Column.ColumnName)
		End Function
		
		Public Sub SetKashikataHasseiGaku1Null()
			Me(Me.tableC_ZaiProjectGokeiZandakaWork.KashikataHasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsHasseiGaku1Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku1Column.ColumnName)
		End Function
		
		Public Sub SetHasseiGaku1Null()
			Me(Me.tableC_ZaiProjectGokeiZandakaWork.HasseiGaku1Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
		Public Function IsZandaka1Null() As Boolean
			Return Me.IsNull(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka1Column.ColumnName)
		End Function
		
		Public Sub SetZandaka1Null()
			Me(Me.tableC_ZaiProjectGokeiZandakaWork.Zandaka1Column.ColumnName) = Global.System.Convert.DBNull
		End Sub
		
	End Class
	
End Class
