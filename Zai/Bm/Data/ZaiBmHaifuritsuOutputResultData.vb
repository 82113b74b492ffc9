' Carries the result of building the department allocation rate report: an output-exists flag, the
' report style object and the rate output data, each behind a plain get/set property.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data


<ClassVersionAttribute("1.0.0")> _
Public Class ZaiBmHaifuritsuOutputResultData
	Inherits ResultData


#Region "フィールド"
	''' <summary>
	''' Starts False, so a new instance reports no output data until it is set.
	''' </summary>
	Private m_OutputDataFlg As Boolean
	''' <summary>
	''' Both objects are created with New at construction, so their properties are not Nothing
	''' unless a caller assigns Nothing.
	''' </summary>
	Private m_OutputStyleDs As New ZaiOutputStyleData
	Private m_HaifuritsuOutputDs As New CZaiBumonHaifuritsuOutputData

#End Region


#Region "プロパティー"
	''' <summary>
	''' 出力対象データの有無を取得または設定します。
	''' </summary>
	Public Property OutputDataFlg As Boolean
		Get
			Return m_OutputDataFlg
		End Get
		Set(value As Boolean)
			m_OutputDataFlg = value
		End Set
	End Property

	''' <summary>
	''' 帳票出力共通クラスのインスタンス
	''' </summary>
	Public Property OutputStyleDs() As ZaiOutputStyleData
		Get
			Return m_OutputStyleDs
		End Get
		Set(ByVal Value As ZaiOutputStyleData)
			m_OutputStyleDs = Value
		End Set
	End Property

       ''' <summary>
       ''' 部門別出力情報クラス
       ''' </summary>
       Public Property HaifuritsuOutputDs() As CZaiBumonHaifuritsuOutputData
           Get
               Return m_HaifuritsuOutputDs
           End Get
           Set(ByVal Value As CZaiBumonHaifuritsuOutputData)
               m_HaifuritsuOutputDs = Value
           End Set
       End Property

#End Region

End Class
