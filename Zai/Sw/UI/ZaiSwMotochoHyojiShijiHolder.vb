' Carries the inputs of a ledger display-and-instruct screen: a month range, account and
' sub-account internal IDs and a department usage class. Period class, modified flag, current form
' name and modified serial numbers are not stored here. They are read and written through the
' shared common holder in m_CmmData, so two holders given the same CommonData object see each
' other's changes to those values. The month, ID and department fields live only in this object.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' [短期]
''' 元帳表示・指示権限のみ画面入力データをテーブルに渡す共用構造体
''' </summary>
''' <history>
''' v2.2.0　契約対応版　2011.11.02　評価副科目対応
'''</history>
''' <VersionInfo>
''' 1.2.0
''' </VersionInfo>
<ClassVersionAttribute(("1.2.0"))> _
Public Class ZaiSwMotochoHyojiShijiHolder
	Inherits DataHolder

#Region " メンバ変数"

	''' <summary>
	''' The common holder is created with the object, so the forwarding properties work before
	''' CommonData is ever assigned. Assigning Nothing through CommonData makes KiKbn, IsModified,
	''' CurrentFormName and ModifiedSerialNumber throw NullReferenceException.
	''' </summary>
	Private m_CmmData As ZaiSwMotochoNikkichoCommonHolder = New ZaiSwMotochoNikkichoCommonHolder

	''' <summary>
	''' The month range is not checked against itself or against the common holder's YukoFromTsuki
	''' and YukoToTsuki.
	''' </summary>
	Private m_FromTsuki As Integer

	Private m_ToTsuki As Integer

	''' <summary>
	''' Both internal IDs start at -1 rather than the Integer default 0, so code that reads them
	''' before assignment gets -1.
	''' </summary>
	Private m_KamokuNaibuID As Integer = -1

	Private m_HojoNaibuID As Integer = -1

	Private m_BumonShiyoKbn As Integer
#End Region

#Region " プロパティ"

       ''' <summary>
       ''' None of the forwarding properties keeps its own copy, so replacing the common holder here
       ''' immediately changes what they return.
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

	''' <summary>科目内部ID</summary>
	Public Property KamokuNaibuID() As Integer
		Get
			Return m_KamokuNaibuID
		End Get
		Set(ByVal Value As Integer)
			m_KamokuNaibuID = Value
		End Set
	End Property

	''' <summary>補助内部ID</summary>
	Public Property HojoNaibuID() As Integer
		Get
			Return m_HojoNaibuID
		End Get
		Set(ByVal Value As Integer)
			m_HojoNaibuID = Value
		End Set
	End Property

	''' <summary>部門使用区分</summary>
	Public Property BumonShiyoKbn() As Integer
		Get
			Return m_BumonShiyoKbn
		End Get
		Set(ByVal Value As Integer)
			m_BumonShiyoKbn = Value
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
			' This returns the common holder's array reference itself, so changing an element
			' through it changes the shared data.
			Return m_CmmData.ModifiedSerialNumber
		End Get
		Set(ByVal Value As Integer())
			m_CmmData.ModifiedSerialNumber = Value
		End Set
	End Property
#End Region

End Class
