' Carries the inputs of the journal display-and-instruct screen: a month range and the ledger
' account and sub-account internal IDs. Period class, modified flag, current form name and
' modified serial numbers are forwarded to the common holder in m_CmmData. The KC-mode flag is not
' forwarded here and can only be reached through CommonData. Apart from the ID property names and
' the absent department usage class, its shape matches ZaiSwMotochoHyojiShijiHolder.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 日計表(短期)表示・指示権限のみ画面入力データをテーブルに渡す共用構造体
''' </summary>
''' <VersionInfo>
''' 1.2.0
''' </VersionInfo>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiSwNikkichoHyojiShijiHolder
	Inherits DataHolder

#Region "メンバ"

	''' <summary>
	''' The common holder is created up front so the forwarding properties work immediately. Setting
	''' CommonData to Nothing makes them throw NullReferenceException.
	''' </summary>
	Private m_CmmData As ZaiSwMotochoNikkichoCommonHolder = New ZaiSwMotochoNikkichoCommonHolder

	''' <summary>自月</summary>
	Private m_FromTsuki As Integer

	''' <summary>至月</summary>
	Private m_ToTsuki As Integer

	''' <summary>科目内部ID(科目参照タグでセット)</summary>
	Private m_ChoboKamokuNaibuID As Integer = -1

	''' <summary>補助内部ID(科目参照タグでセット)</summary>
	Private m_ChoboHojoNaibuID As Integer = -1

#End Region

#Region " プロパティ"

       ''' <summary>
       ''' Replacing the common holder changes what KiKbn, IsModified, CurrentFormName and
       ''' ModifiedSerialNumber return, since none of them keeps its own copy.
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
			' The month range is held only here and is not checked against itself or the common
			' holder's effective months.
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

	''' <summary>科目内部ID(科目参照タグでセット)</summary>
	Public Property ChoboKamokuNaibuID() As Integer
		Get
			' The ledger IDs read -1 until assigned, rather than the Integer default 0.
			Return m_ChoboKamokuNaibuID
		End Get
		Set(ByVal Value As Integer)
			m_ChoboKamokuNaibuID = Value
		End Set
	End Property

	''' <summary>補助内部ID(科目参照タグでセット)</summary>
	Public Property ChoboHojoNaibuID() As Integer
		Get
			Return m_ChoboHojoNaibuID
		End Get
		Set(ByVal Value As Integer)
			m_ChoboHojoNaibuID = Value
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
			' This returns the shared array reference, not a copy.
			Return m_CmmData.ModifiedSerialNumber
		End Get
		Set(ByVal Value As Integer())
			m_CmmData.ModifiedSerialNumber = Value
		End Set
	End Property
#End Region

End Class
