' Carries the inputs of the short-term journal screen. It holds the month range, the total
' account's internal ID, code and display name, the selected slip ID, the journal search result
' data, a sort-order class and a monthly-closing flag. Period class, KC mode, modified flag,
' current form name and modified serial numbers are forwarded to the common holder in m_CmmData,
' while the other values live in this object. Among the string fields only the total account
' display name starts as an empty string; the sort-order class starts as Nothing.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 日記帳(短期)画面入力データをテーブルに渡す共用構造体
''' </summary>
Public Class ZaiSwNikkichoInputHolder
	Inherits DataHolder

#Region "メンバ"

	''' <summary>
	''' The common holder is created with the object so the forwarding properties work at once.
	''' Assigning Nothing through CommonData makes them throw NullReferenceException.
	''' </summary>
	Private m_CmmData As ZaiSwMotochoNikkichoCommonHolder = New ZaiSwMotochoNikkichoCommonHolder

	''' <summary>自月</summary>
	Private m_FromTsuki As Integer

	''' <summary>至月</summary>
	Private m_ToTsuki As Integer

	''' <summary>合計科目内部ID</summary>
	Private m_GokeiKamokuNaibuID As Integer = -1

	''' <summary>合計科目コード</summary>
	Private m_GokeiKamokuCode As Integer

	''' <summary>合計科目表示名称</summary>
	Private m_GokeiKamokuHyojiName As String = String.Empty

       ''' <summary>選択された伝票ID</summary>
	Private m_SeletedDenpyoID As Integer

	''' <summary>仕訳段階検索区分処理クラス</summary>
       Private m_ShiwakeSearchKekkaInfoData As CZaiShiwakeSearchKekkaInfoData

       ''' <summary>並び順編集区分</summary>
       ''' <remarks>
       ''' ケース１（科目で並び替え）だったら科目区分
       ''' ケース３（合計科目に有効科目）だったら有効科目区分
       ''' ケース４（合計科目が部門を使用）だったら部門区分
       ''' </remarks>
       Private _SortNumberKbn As String

       ' ケース４（部門で並び替え）だったら月次決算考慮区分①
       ' 以外だったら0固定
	Private _IsGetsujiKessanOnly As Boolean = False


#End Region

#Region "プロパティ"

       Public Property CommonData() As ZaiSwMotochoNikkichoCommonHolder
           Get
               Return m_CmmData
           End Get
           Set(ByVal Value As ZaiSwMotochoNikkichoCommonHolder)
               m_CmmData = Value
           End Set
       End Property

	''' <summary>期区分</summary>
	Public Property KiKbn() As ZaiFwConst.KiKbn
		Get
			Return m_CmmData.KiKbn
		End Get
		Set(ByVal Value As ZaiFwConst.KiKbn)
			m_CmmData.KiKbn = Value
		End Set
	End Property

	''' <summary>自月</summary>
	Public Property FromTsuki() As Integer
		Get
			' The month range is held here, not in the common holder, and is not checked.
			Return m_FromTsuki
		End Get
		Set(ByVal Value As Integer)
			m_FromTsuki = Value
		End Set
	End Property

	''' <summary>至月</summary>
	Public Property ToTsuki() As Integer
		Get
			Return m_ToTsuki
		End Get
		Set(ByVal Value As Integer)
			m_ToTsuki = Value
		End Set
	End Property

	''' <summary>合計科目内部ID</summary>
	Public Property GokeiKamokuNaibuID() As Integer
		Get
			' The internal ID reads -1 until assigned, while the total account code reads the
			' Integer default 0.
			Return m_GokeiKamokuNaibuID
		End Get
		Set(ByVal Value As Integer)
			m_GokeiKamokuNaibuID = Value
		End Set
	End Property

	''' <summary>合計科目コード</summary>
	Public Property GokeiKamokuCode() As Integer
		Get
			Return m_GokeiKamokuCode
		End Get
		Set(ByVal Value As Integer)
			m_GokeiKamokuCode = Value
		End Set
	End Property

	''' <summary>合計科目表示名称</summary>
	Public Property GokeiKamokuHyojiName() As String
		Get
			' This returns String.Empty rather than Nothing until set. Assigning Nothing here
			' brings back the Nothing case.
			Return m_GokeiKamokuHyojiName
		End Get
		Set(ByVal Value As String)
			m_GokeiKamokuHyojiName = Value
		End Set
	End Property

	''' <summary>選択された伝票ID</summary>
	Public Property SeletedDenpyoID() As Integer
		Get
			Return m_SeletedDenpyoID
		End Get
		Set(ByVal Value As Integer)
			m_SeletedDenpyoID = Value
		End Set
	End Property

	''' <summary>仕訳段階検索区分処理クラス</summary>
       Public Property ShiwakeSearchKekkaInfoData() As CZaiShiwakeSearchKekkaInfoData
		Get
			' The search result object is only stored here; this holder never creates or fills it.
			Return m_ShiwakeSearchKekkaInfoData
		End Get
           Set(ByVal Value As CZaiShiwakeSearchKekkaInfoData)
			m_ShiwakeSearchKekkaInfoData = Value
		End Set
	End Property

	''' <summary>KC起動モード</summary>
	Public Property IsKcMode() As Boolean
		Get
			' KC mode is read from and written to the common holder, not kept in this class.
			Return m_CmmData.IsKcMode
		End Get
		Set(ByVal Value As Boolean)
			m_CmmData.IsKcMode = Value
		End Set
	End Property

	Public Property IsModified() As Boolean
		Get
			Return m_CmmData.IsModified
		End Get
		Set(ByVal Value As Boolean)
			m_CmmData.IsModified = Value
		End Set
	End Property

	Public Property CurrentFormName() As String
		Get
			Return m_CmmData.CurrentFormName
		End Get
		Set(ByVal Value As String)
			m_CmmData.CurrentFormName = Value
		End Set
	End Property

	Public Property ModifiedSerialNumber() As Integer()
		Get
			' This returns the shared array reference, so element changes reach every holder using
			' the same common holder.
			Return m_CmmData.ModifiedSerialNumber
		End Get
		Set(ByVal Value As Integer())
			m_CmmData.ModifiedSerialNumber = Value
		End Set
	End Property

	''' <summary>並び順編集区分</summary>
	Public Property SortNumberKbn() As String
		Get
			' The sort-order class starts as Nothing. The cases in the field remarks are not
			' enforced here, so any string is stored as given.
			Return _SortNumberKbn
		End Get
		Set(ByVal value As String)
			_SortNumberKbn = value
		End Set
	End Property

	Public Property IsGetsujiKessanOnly() As Boolean
		Get
               ' This flag reads False unless set. The class does not tie it to the sort-order
               ' class described beside the field.
               Return _IsGetsujiKessanOnly
		End Get
           Set(ByVal value As Boolean)
               _IsGetsujiKessanOnly = value
		End Set
       End Property

#End Region

   End Class
