' Carries, as a ResultData, a 課税区分原本 data set and a 税率 data set together with the 課税区分 code,
' string 区分 values for input, tax rate, billing and 借貸, and an invalid-課税区分 usage setting. Both
' data sets start as Nothing and must be assigned by the caller, while the setting object is built
' at construction. Dispose releases the two data sets.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data

<ClassVersionAttribute("11.1.0")>
Public Class ZaiFwIsTekiyoGenponKazeiKbnErrorInputData
	Inherits ResultData
	
	''' <remarks>課税区分原本データセット</remarks>
	Private m_KazeiKbnGenponDs As ZaiKazeiKbnGenponData
	''' <remarks>税率データセット</remarks>
	Private m_ZeiritsuDs As ZaiZeiritsuData
	''' <summary>課税区分</summary>
	Private m_KazeiKbn	As Integer
	''' <summary>入力区分</summary>
	Private m_InputKbn	As String
	''' <summary>税率区分</summary>
	Private m_ZeiritsuKbn	As String
	''' <summary>請求区分</summary>
	Private m_SeikyuKbn	As String
	''' <summary>借貸区分</summary>
	Private m_KariKashiKbn	As String

       ''' <summary>無効課税区分使用範囲設定</summary>
       Private m_IsInvalidKazeiKbnUse As New ZaiFwInvalidKazeiKbnUseSettingData
	
	''' <summary>課税区分原本データセットプロパティ</summary>
	Public Property KazeiKbnGenponDs() As ZaiKazeiKbnGenponData
		Get
			Return m_KazeiKbnGenponDs
		End Get
		Set(ByVal Value As ZaiKazeiKbnGenponData)
			' Whatever set is assigned last is the one Dispose releases; a set replaced earlier is
			' not disposed by this object.
			m_KazeiKbnGenponDs = Value
		End Set
	End Property

	''' <summary>税率データセットプロパティ</summary>
	Public Property ZeiritsuDs() As ZaiZeiritsuData
		Get
			Return m_ZeiritsuDs
		End Get
		Set(ByVal Value As ZaiZeiritsuData)
			' Must be assigned before Dispose, because Dispose calls this field without a Nothing
			' check.
			m_ZeiritsuDs = Value
		End Set
	End Property

	''' <summary>
	''' 課税区分プロパティ
	''' </summary>
	Public Property KazeiKbn() As Integer
		Get
			Return m_KazeiKbn
		End Get
		Set(ByVal Value As Integer)
			m_KazeiKbn = Value
		End Set
	End Property

''' <summary>入力区分プロパティ</summary>
Public Property InputKbn() As String
	Get
		Return m_InputKbn
	End Get
	Set(ByVal Value As String)
		m_InputKbn = Value
	End Set
End Property

''' <summary>税率区分プロパティ</summary>
Public Property ZeiritsuKbn() As String
	Get
		Return m_ZeiritsuKbn
	End Get
	Set(ByVal Value As String)
		m_ZeiritsuKbn = Value
	End Set
End Property

''' <summary>請求区分プロパティ</summary>
Public Property SeikyuKbn() As String
	Get
		Return m_SeikyuKbn
	End Get
	Set(ByVal Value As String)
		m_SeikyuKbn = Value
	End Set
End Property

''' <summary>借貸区分プロパティ</summary>
Public Property KariKashiKbn() As String
	Get
		Return m_KariKashiKbn
	End Get
	Set(ByVal Value As String)
		' Stored as a string with no check on its value; it starts as Nothing.
		m_KariKashiKbn = Value
	End Set
End Property

   ''' <summary>
   ''' 無効課税区分使用範囲設定プロパティ
   ''' </summary>
   Public Property IsInvalidKazeiKbnUse As ZaiFwInvalidKazeiKbnUseSettingData
       Get
           ' Returns the stored instance, so flags a caller changes on it are seen through this
           ' object.
           Return m_IsInvalidKazeiKbnUse
       End Get
       Set(value As ZaiFwInvalidKazeiKbnUseSettingData)
           m_IsInvalidKazeiKbnUse = value
       End Set
   End Property

   ''' <summary>
   ''' Dispose
   ''' </summary>
   Public Overloads Sub Dispose()
		' The 課税区分原本 set is released before the 税率 set; both fields must be non-null here.
		m_KazeiKbnGenponDs.Dispose()
	m_ZeiritsuDs.Dispose()
End Sub

End Class
