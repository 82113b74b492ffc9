' Carries the inputs and results of the short-term ledger entry screen. It holds the month range,
' account and sub-account codes with display names, the department, the selected slip ID and the
' ledger slip result. It also holds process, closing and search classes and two logic-data objects
' used by the search. Period class, KC mode, modified flag, current form name and modified serial
' numbers pass through to the shared common holder in m_CmmData, and everything else lives in this
' object's own fields. No property validates or converts its value.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
''' <summary>
''' 元帳(短期)画面入力データをテーブルに渡す共用構造体
''' </summary>
''' <history>
''' v1.3.0　2009.03.11　構造体にファイル名追加
'''　　　　　2009/09/09    ロジックデータホルダーに検索区分を追加
''' v1.5.2　2009.06.21　Holder追加
''' </history>
''' <VersionInfo>
''' 1.8.0
''' </VersionInfo>
<ClassVersionAttribute(("1.8.0"))> _
Public Class ZaiSwMotochoInputHolder
	Inherits DataHolder

#Region " メンバ変数"

	''' <summary>
	''' The common holder is created with the object, so the forwarding properties work at once.
	''' Replacing it redirects KiKbn, IsKcMode, IsModified, CurrentFormName and ModifiedSerialNumber
	''' to the new object, and setting it to Nothing makes them throw NullReferenceException.
	''' </summary>
	Private m_CmmData As ZaiSwMotochoNikkichoCommonHolder = New ZaiSwMotochoNikkichoCommonHolder

	''' <summary>自月</summary>
	Private m_FromTsuki As Integer

	''' <summary>至月</summary>
	Private m_ToTsuki As Integer

	''' <summary>科目コード</summary>
	Private m_KamokuCode As Integer

	''' <summary>補助コード</summary>
	Private m_HojoCode As String

	''' <summary>科目表示名称</summary>
	Private m_KamokuHyojiName As String

	''' <summary>課税区分表示名称</summary>
	Private m_KazeiKbnHyojiName As String

	''' <summary>部門選択コード</summary>
	Private m_BumonCode As String

	''' <summary>部門名称</summary>
	Private m_BumonName As String

	''' <summary>選択された伝票ID</summary>
	Private m_SeletedDenpyoID As Integer

	''' <summary>元帳伝票データ</summary>
	Private m_MotochoShiwakeDenpyoData As CZaiMotochoResultData

	''' <summary>処理区分</summary>
	Private m_ShoriKubun As Integer

	''' <summary>決算区分</summary>
	Private m_KessanKubun As Integer

       ''' <summary>検索区分 1:金額必須検索 2:金額任意検索</summary>
       Private m_SearchType As Integer

	''' <summary>短期元帳入力処理ロジック　ホルダー </summary>
	Private m_MotochoData As ZaiGtMotochoData


	''' <summary>短期元帳入力検索ロジック　ホルダー </summary>
	Private m_SearchMotochoLogicData As ZaiGtSearchMotochoLogicData
#End Region

#Region " プロパティ"

	''' <summary>
	''' Assigning the same common holder object to several holders makes them read and write the
	''' same period class, KC mode, modified flag, form name and serial numbers.
	''' </summary>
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
			' FromTsuki and ToTsuki are stored here, not in the common holder. They are not
			' compared with each other or with the common holder's effective months.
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

	''' <summary>科目コード</summary>
	Public Property KamokuCode() As Integer
		Get
			' The account code is held as an Integer and starts at 0. The sub-account and
			' department codes are Strings and start as Nothing.
			Return m_KamokuCode
		End Get
		Set(ByVal Value As Integer)
			m_KamokuCode = Value
		End Set
	End Property

	''' <summary>補助コード</summary>
	Public Property HojoCode() As String
		Get
			Return m_HojoCode
		End Get
		Set(ByVal Value As String)
			m_HojoCode = Value
		End Set
	End Property

	''' <summary>科目表示名称</summary>
	Public Property KamokuHyojiName() As String
		Get
			Return m_KamokuHyojiName
		End Get
		Set(ByVal Value As String)
			m_KamokuHyojiName = Value
		End Set
	End Property

	''' <summary>課税区分表示名称</summary>
	Public Property KazeiKbnHyojiName() As String
		Get
			Return m_KazeiKbnHyojiName
		End Get
		Set(ByVal Value As String)
			m_KazeiKbnHyojiName = Value
		End Set
	End Property

	''' <summary>部門選択コード</summary>
	Public Property BumonCode() As String
		Get
			Return m_BumonCode
		End Get
		Set(ByVal Value As String)
			m_BumonCode = Value
		End Set
	End Property

	''' <summary>部門名称</summary>
	Public Property BumonName() As String
		Get
			Return m_BumonName
		End Get
		Set(ByVal Value As String)
			m_BumonName = Value
		End Set
	End Property

	''' <summary>選択された伝票ID</summary>
	Public Property SeletedDenpyoID() As Integer
		Get
			' The selected slip ID reads 0 until a caller assigns one.
			Return m_SeletedDenpyoID
		End Get
		Set(ByVal Value As Integer)
			m_SeletedDenpyoID = Value
		End Set
	End Property

	''' <summary>元帳伝票データ</summary>
	Public Property MotochoShiwakeDenpyoData() As CZaiMotochoResultData
		Get
			Return m_MotochoShiwakeDenpyoData
		End Get
		Set(ByVal Value As CZaiMotochoResultData)
			m_MotochoShiwakeDenpyoData = Value
		End Set
	End Property

	''' <summary>KC起動モード</summary>
	Public Property IsKcMode() As Boolean
		Get
			' KC mode has no field in this class and is read straight from the common holder.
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

	''' <summary>処理区分</summary>
	Public Property ShoriKubun() As Integer
		Get
			' ShoriKubun and KessanKubun are plain Integers whose values this class does not
			' interpret.
			Return m_ShoriKubun
		End Get
		Set(ByVal Value As Integer)
			m_ShoriKubun = Value
		End Set
	End Property

	''' <summary>決算区分</summary>
	Public Property KessanKubun() As Integer
		Get
			Return m_KessanKubun
		End Get
		Set(ByVal Value As Integer)
			m_KessanKubun = Value
		End Set
	End Property


       ''' <summary>検索区分</summary>
       Public Property SearchType() As Integer
           Get
               ' Values other than the 1 and 2 listed on the field are stored as given, with no
               ' check made here.
               Return m_SearchType
           End Get
           Set(ByVal Value As Integer)
               m_SearchType = Value
           End Set
       End Property

	Public Property ModifiedSerialNumber() As Integer()
		Get
			' This hands out the common holder's array itself. Element changes made through this
			' property are therefore seen by every holder that shares that common holder.
			Return m_CmmData.ModifiedSerialNumber
		End Get
		Set(ByVal Value As Integer())
			m_CmmData.ModifiedSerialNumber = Value
		End Set
	End Property

	''' <summary>検索用内部Logicデータ</summary>
	Public Property MotochoData() As ZaiGtMotochoData
		Get
			' MotochoData and SearchMotochoLogicData are only stored here; this holder never
			' creates or fills them.
			Return m_MotochoData
		End Get
		Set(ByVal Value As ZaiGtMotochoData)
			m_MotochoData = Value
		End Set
	End Property


	''' <summary>検索用内部Logicデータ</summary>
	Public Property SearchMotochoLogicData() As ZaiGtSearchMotochoLogicData
		Get
			Return m_SearchMotochoLogicData
		End Get
		Set(ByVal Value As ZaiGtSearchMotochoLogicData)
			m_SearchMotochoLogicData = Value
		End Set
	End Property
#End Region

End Class
