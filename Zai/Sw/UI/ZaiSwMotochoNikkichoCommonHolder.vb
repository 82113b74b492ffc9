' Holds the values shared by the ledger and journal screen holders: current form name, period
' class, effective month range, modified and KC-mode flags, modified serial numbers and a
' basic-check holder. Those holders keep one instance in their CommonData and forward several
' properties to it. One object placed in several holders therefore lets them share this state.
' Each property just reads or writes its field.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' 元帳(短期)共通画面入力データをテーブルに渡す共用構造体
''' </summary>
''' <history>
''' v1.3.0　2009.03.11　構造体にファイル名追加
''' v2.0.0　2009.07.28　資材基本チェックホルダー追加
''' </history>
''' <VersionInfo>
''' 1.2.1
''' </VersionInfo>
<ClassVersionAttribute(("1.2.1"))> _
Public Class ZaiSwMotochoNikkichoCommonHolder
	Inherits DataHolder

#Region " メンバ変数"

	''' <summary>
	''' The form name starts as Nothing until a screen assigns it.
	''' </summary>
	Private m_CurrentFormName As String

	Private m_KiKbn As ZaiFwConst.KiKbn

	''' <summary>
	''' The effective months default to 0. Nothing here checks that YukoFromTsuki is not after
	''' YukoToTsuki.
	''' </summary>
	Private m_YukoFromTsuki As Integer

	Private m_YukoToTsuki As Integer

	Private m_IsModified As Boolean

	Private m_IsKcMode As Boolean

	''' <summary>
	''' The array starts as Nothing, so callers must handle a missing array before reading its
	''' length or elements.
	''' </summary>
	Private m_ModifiedSerialNumber() As Integer

	''' <summary>
	''' This class never creates the basic-check holder; BasicCheck returns whatever a caller last
	''' assigned.
	''' </summary>
	Private m_BasicCheck As ZaiFwBasicCheckHolder

#End Region

#Region " プロパティ"

	Public Property CurrentFormName() As String
		Get
			Return m_CurrentFormName
		End Get
		Set(ByVal Value As String)
			m_CurrentFormName = Value
		End Set
	End Property

	''' <summary>期区分</summary>
	Public Property KiKbn() As ZaiFwConst.KiKbn
		Get
			Return m_KiKbn
		End Get
		Set(ByVal Value As ZaiFwConst.KiKbn)
			m_KiKbn = Value
		End Set
	End Property

	''' <summary>運用期間開始月</summary>
	Public Property YukoFromTsuki() As Integer
		Get
			Return m_YukoFromTsuki
		End Get
		Set(ByVal Value As Integer)
			m_YukoFromTsuki = Value
		End Set
	End Property

	''' <summary>運用期間終了月</summary>
	Public Property YukoToTsuki() As Integer
		Get
			Return m_YukoToTsuki
		End Get
		Set(ByVal Value As Integer)
			m_YukoToTsuki = Value
		End Set
	End Property

	Public Property IsModified() As Boolean
		Get
			Return m_IsModified
		End Get
		Set(ByVal Value As Boolean)
			m_IsModified = Value
		End Set
	End Property

	''' <summary>KCからの呼び出しかどうか</summary>
	Public Property IsKcMode() As Boolean
		Get
			Return m_IsKcMode
		End Get
		Set(ByVal Value As Boolean)
			m_IsKcMode = Value
		End Set
	End Property

	Public Property ModifiedSerialNumber() As Integer()
		Get
			Return m_ModifiedSerialNumber
		End Get
		Set(ByVal Value As Integer())
			m_ModifiedSerialNumber = Value
		End Set
	End Property

	''' <summary>資材基本チェックホルダー</summary>
	Public Property BasicCheck() As ZaiFwBasicCheckHolder
		Get
			Return Me.m_BasicCheck
		End Get
		Set(ByVal value As ZaiFwBasicCheckHolder)
			Me.m_BasicCheck = value
		End Set
	End Property

#End Region

End Class
