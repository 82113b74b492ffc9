' Carries, as a ResultData, a 課税区分原本 data set together with the 課税区分 code as an Integer, string 区分
' values for processing, input, tax rate, rate change and billing, and an invalid-課税区分 usage
' setting object. The data set and the setting object are both created when the instance is built,
' so they are non-null until a setter replaces them. Dispose releases only the data set.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data

<ClassVersionAttribute("11.1.0")>
Public Class ZaiFwGetKazeiKbnbetsuShohizeiKbnDefaultGenponInputData
	Inherits ResultData
	
	''' <remarks>課税区分原本データセット</remarks>
	Private m_KazeiKbnGenponDs As ZaiKazeiKbnGenponData =  New ZaiKazeiKbnGenponData()
	''' <summary>処理区分</summary>
	Private m_ShoriKbn	As String
	''' <summary>課税区分</summary>
	Private m_KazeiKbn	As Integer
	''' <summary>入力区分</summary>
	Private m_InputKbn	As String
	''' <summary>税率区分</summary>
	Private m_ZeiritsuKbn	As String
	''' <summary>税率変更区分</summary>
	Private m_ZeiritsuHenkoKbn	As String
	''' <summary>請求区分</summary>
	Private m_SeikyuKbn	As String
	''' <summary>無効課税区分使用範囲設定</summary>
	Private m_IsInvalidKazeiKbnUse As New ZaiFwInvalidKazeiKbnUseSettingData

	''' <summary>課税区分原本データセットプロパティ</summary>
	Public Property KazeiKbnGenponDs() As ZaiKazeiKbnGenponData
		Get
			Return m_KazeiKbnGenponDs
		End Get
		Set(ByVal Value As ZaiKazeiKbnGenponData)
			' Replacing the data set here does not dispose the one created at construction; later,
			' Dispose acts only on the set last assigned, so this field must not be Nothing when
			' Dispose runs.
			m_KazeiKbnGenponDs = Value
		End Set
	End Property

	''' <summary>処理区分プロパティ</summary>
	Public Property ShoriKbn() As String
	Get
		Return m_ShoriKbn
	End Get
	Set(ByVal Value As String)
		m_ShoriKbn = Value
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
		' Holds 0 until a caller assigns a code, because Integer fields default to zero.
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

''' <summary>税率変更区分プロパティ</summary>
Public Property ZeiritsuHenkoKbn() As String
	Get
		Return m_ZeiritsuHenkoKbn
	End Get
	Set(ByVal Value As String)
		m_ZeiritsuHenkoKbn = Value
	End Set
End Property

''' <summary>
''' 請求区分プロパティ
''' </summary>
Public Property SeikyuKbn() As String
	Get
		Return m_SeikyuKbn
	End Get
	Set(ByVal Value As String)
		m_SeikyuKbn = Value
	End Set
End Property

''' <summary>
''' 無効課税区分使用範囲設定プロパティ
''' </summary>
Public Property IsInvalidKazeiKbnUse As ZaiFwInvalidKazeiKbnUseSettingData
	Get
		' Returns the stored instance itself, so flags a caller changes on it are seen through
		' this object as well.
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
		' Overloads hides by signature any same-named Dispose in ResultData instead of overriding
		' it, so a call made through a ResultData reference does not reach this method.
		m_KazeiKbnGenponDs.Dispose() 
End Sub

End Class
