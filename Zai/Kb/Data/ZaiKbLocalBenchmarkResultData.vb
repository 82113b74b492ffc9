' Two plain holder classes with no computation. The outer class carries an output flag, a month
' count, a settlement key and several company text fields, and owns an array of per-period records
' of the second class. The second class holds one year-month string and fourteen Decimal amounts.
' The outer class does not inherit ResultData and has no Dispose of its own.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


''' <summary>
''' ローカルベンチマークデータ管理
''' </summary>
''' <remarks>
''' Section :
''' 履歴 : 
''' </remarks>
<ClassVersion("13.1.0")> _
Public Class ZaiKbLocalBenchmarkResultData
	''' <summary>
	''' Starts True, so a new instance reports that there is data to output until a caller clears
	''' it; the ResultData-based result classes in the other files leave their flag at the Boolean
	''' default False.
	''' </summary>
	Private m_OutputDataFlg As Boolean = True
	''' <summary>
	''' Integer, 0 until set; nothing here limits its range or ties it to the number of filled
	''' records.
	''' </summary>
	Private m_OutputTsukisu As Integer
	Private m_KessanKbn As String
	Private m_Shogo As String
	Private m_Shozaichi As String
	Private m_DaihyoshaName As String
	''' <summary>
	''' Held as String rather than a number, so the text passes through as given; callers needing
	''' arithmetic must parse it themselves.
	''' </summary>
	Private m_ZyugyoinSu As String
	Private m_DaiGyoshu As String
	Private m_ShoGyoshu As String
	''' <summary>
	''' Declared with upper bound 3, so the array has four slots, indexes 0 through 3, each Nothing
	''' until a caller assigns a ZaiKbLocalBenchmarkZaimuBunsekiInfoData. Reading a member of an
	''' unfilled slot throws NullReferenceException.
	''' </summary>
	Private m_BunsekiInfo(3) As ZaiKbLocalBenchmarkZaimuBunsekiInfoData

 '******************************************************************
 '   Property定義
 '******************************************************************
 
 ''' <summary>出力対象データ有無</summary>
 Public Property OutputDataFlg() As Boolean
  Get
	  ' Returns True for a fresh instance because of the field initializer.
	  Return m_OutputDataFlg
  End Get
  Set(Value As Boolean)
	  ' Assigns lowercase value while the parameter is named Value; Visual Basic names are
	  ' case-insensitive, so this still stores the argument.
	  m_OutputDataFlg = value
  End Set
 End Property
	''' <summary>
 ''' 出力月数
 ''' </summary>
 ''' <value></value>
 ''' <returns></returns>
 Public Property OutputTsukisu() As Integer
		Get
			Return m_OutputTsukisu
		End Get
		Set(value As Integer)
			m_OutputTsukisu = value
		End Set
	End Property
	''' <summary>
	''' 決算区分
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	Public Property KessanKbn() As String
		Get
			Return m_KessanKbn
		End Get
		Set(value As String)
			m_KessanKbn = value
		End Set
	End Property
	''' <summary>
	''' 商号
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	Public Property Shogo() As String
		Get
			Return m_Shogo
		End Get
		Set(value As String)
			m_Shogo = value
		End Set
	End Property
	''' <summary>
	''' 所在地
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	Public Property Shozaichi() As String
		Get
			Return m_Shozaichi
		End Get
		Set(value As String)
			m_Shozaichi = value
		End Set
	End Property
	''' <summary>
	''' 代表者
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	Public Property DaihyoshaName() As String
		Get
			Return m_DaihyoshaName
		End Get
		Set(value As String)
			m_DaihyoshaName = value
		End Set
	End Property
	''' <summary>
	''' 従業員数
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	Public Property ZyugyoinSu() As String
		Get
			Return m_ZyugyoinSu
		End Get
		Set(value As String)
			m_ZyugyoinSu = value
		End Set
	End Property
	''' <summary>
	''' 代表業種
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	Public Property DaiGyoshu() As String
		Get
			Return m_DaiGyoshu
		End Get
		Set(value As String)
			m_DaiGyoshu = value
		End Set
	End Property
	''' <summary>
	''' 小業種
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	Public Property ShoGyoshu() As String
		Get
			Return m_ShoGyoshu
		End Get
		Set(value As String)
			m_ShoGyoshu = value
		End Set
	End Property

	''' <summary>
	''' 財務分析項目
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	Public Property BunsekiInfo As ZaiKbLocalBenchmarkZaimuBunsekiInfoData()
		Get
			' Hands back the array itself, not a copy, so writing an element through the returned
			' array changes this object's slots.
			Return m_BunsekiInfo
		End Get
		Set(value As ZaiKbLocalBenchmarkZaimuBunsekiInfoData())
			' Replaces the whole array. The new one may have any length or be Nothing, so
			' consumers should read its bounds rather than assume four slots.
			m_BunsekiInfo = value
		End Set
	End Property
End Class

''' <summary>
''' 財務分析情報データ管理クラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiKbLocalBenchmarkZaimuBunsekiInfoData

	''' <summary>
	''' Kept as String, so no date parsing or validation happens in this class.
	''' </summary>
	Private m_KessanNengetu As String

	''' <summary>
	''' Every amount field is Decimal and starts at 0, so a record that was never filled reads as
	''' all zeros, the same as genuine zero amounts.
	''' </summary>
	Private m_ToukiUriagedaka As Decimal

	Private m_ZenkiUriagedaka As Decimal

	Private m_Shihonkin As Decimal

	Private m_EigyoRieki As Decimal

	Private m_Kariirekin As Decimal

	Private m_GenkinYokin As Decimal

	Private m_GenkaShokyakuhi As Decimal

	Private m_JunShisan As Decimal

	Private m_Fusai As Decimal

	Private m_Urikakekin As Decimal

	Private m_Uketoritegata As Decimal

	Private m_TanaoroshiShisan As Decimal

	Private m_Kaikakekin As Decimal

	Private m_Shiharaitegata As Decimal

	''' <summary>
	''' 決算月
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	Public Property KessanNengetu() As String
		Get
			' Nothing until set, unlike the Decimal members, which default to 0.
			Return m_KessanNengetu
		End Get
		Set(ByVal Value As String)
			m_KessanNengetu = Value
		End Set
	End Property

	''' <summary>
	''' 当期売上高
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	Public Property ToukiUriagedaka() As Decimal
		Get
			Return m_ToukiUriagedaka
		End Get
		Set(ByVal Value As Decimal)
			' No range or sign check, so negative amounts are stored exactly as given.
			m_ToukiUriagedaka = Value
		End Set
	End Property

	''' <summary>
	''' 前期売上高
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	Public Property ZenkiUriagedaka() As Decimal
		Get
			Return m_ZenkiUriagedaka
		End Get
		Set(ByVal Value As Decimal)
			m_ZenkiUriagedaka = Value
		End Set
	End Property

	''' <summary>
	''' 資本金
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	Public Property Shihonkin() As Decimal
		Get
			Return m_Shihonkin
		End Get
		Set(ByVal Value As Decimal)
			' Stored as given; nothing in this class derives one amount from another.
			m_Shihonkin = Value
		End Set
	End Property

	''' <summary>
	''' 営業利益
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	Public Property EigyoRieki() As Decimal
		Get
			Return m_EigyoRieki
		End Get
		Set(ByVal Value As Decimal)
			m_EigyoRieki = Value
		End Set
	End Property

	''' <summary>
	''' 借入金
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	Public Property Kariirekin() As Decimal
		Get
			Return m_Kariirekin
		End Get
		Set(ByVal Value As Decimal)
			m_Kariirekin = Value
		End Set
	End Property

	''' <summary>
	''' 現金預金
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	Public Property GenkinYokin() As Decimal
		Get
			Return m_GenkinYokin
		End Get
		Set(ByVal Value As Decimal)
			m_GenkinYokin = Value
		End Set
	End Property

	''' <summary>
	'''　減価償却費
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	Public Property GenkaShokyakuhi() As Decimal
		Get
			Return m_GenkaShokyakuhi
		End Get
		Set(ByVal Value As Decimal)
			m_GenkaShokyakuhi = Value
		End Set
	End Property

	''' <summary>
	''' 純資産額
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	Public Property JunShisan() As Decimal
		Get
			Return m_JunShisan
		End Get
		Set(ByVal Value As Decimal)
			' Independent of the other amounts; no balance between them is enforced here.
			m_JunShisan = Value
		End Set
	End Property

	''' <summary>
	''' 負債
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	Public Property Fusai() As Decimal
		Get
			Return m_Fusai
		End Get
		Set(ByVal Value As Decimal)
			m_Fusai = Value
		End Set
	End Property

	''' <summary>
	''' 売掛金
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	Public Property Urikakekin() As Decimal
		Get
			Return m_Urikakekin
		End Get
		Set(ByVal Value As Decimal)
			m_Urikakekin = Value
		End Set
	End Property

	''' <summary>
	''' 受取手形
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	Public Property Uketoritegata() As Decimal
		Get
			Return m_Uketoritegata
		End Get
		Set(ByVal Value As Decimal)
			m_Uketoritegata = Value
		End Set
	End Property

	''' <summary>
	''' たな卸資産
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	Public Property TanaoroshiShisan() As Decimal
		Get
			Return m_TanaoroshiShisan
		End Get
		Set(ByVal Value As Decimal)
			m_TanaoroshiShisan = Value
		End Set
	End Property

	''' <summary>
	''' 買掛金
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	Public Property Kaikakekin() As Decimal
		Get
			Return m_Kaikakekin
		End Get
		Set(ByVal Value As Decimal)
			m_Kaikakekin = Value
		End Set
	End Property

	''' <summary>
	''' 支払手形
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	Public Property Shiharaitegata() As Decimal
		Get
			Return m_Shiharaitegata
		End Get
		Set(ByVal Value As Decimal)
			' Last of the fourteen amounts; adding a field means adding both a backing field and a
			' property like these.
			m_Shiharaitegata = Value
		End Set
	End Property
End Class
