' Holds the subsidiary ledger detail output: a data-present flag, a header typed
' CZaiMotochoHeaderData and a detail dataset typed CZaiMotochoMeisaiData. With no declared
' constructor, both datasets start as Nothing and the flag as False, so they must be assigned
' before use.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 国立大学会計用補助元帳出力用クラス
''' </summary>
<ClassVersion("1.0.0")> _
Public Class ZaiGtHojoMotochoMeisaiResultData
	Inherits ResultData

	' データ有無
	Private m_OutputDataFlg As Boolean
	' 補助元帳ヘッダークラス
	Private m_HojoMotochoHeaderDs As CZaiMotochoHeaderData
	' 補助元帳明細クラス
	Private m_HojoMotochoMeisaiDs As CZaiMotochoMeisaiData


	''' <summary>
	''' プロパティ:データ有無(OutputDataFlg)
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Property OutputDataFlg() As Boolean
		Get
			Return Me.m_OutputDataFlg
		End Get
		Set(ByVal value As Boolean)
			Me.m_OutputDataFlg = value
		End Set
	End Property

	''' <summary>
	''' プロパティ:補助元帳ヘッダークラス(HojoMotochohHeaderDs)
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Property HojoMotochoHeaderDs() As CZaiMotochoHeaderData
		Get
			Return Me.m_HojoMotochoHeaderDs
		End Get
		Set(ByVal value As CZaiMotochoHeaderData)
			' Stored as given with no check; a reader that dereferences HojoMotochoHeaderDs before
			' any assignment gets a NullReferenceException.
			Me.m_HojoMotochoHeaderDs = value
		End Set
	End Property

	''' <summary>
	''' プロパティ:補助元帳明細クラス(HojoMotochoMeisaiDs)
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Property HojoMotochoMeisaiDs() As CZaiMotochoMeisaiData
		Get
			Return Me.m_HojoMotochoMeisaiDs
		End Get
		Set(ByVal value As CZaiMotochoMeisaiData)
			' Same rule as the header: Nothing until set.
			Me.m_HojoMotochoMeisaiDs = value
		End Set
	End Property

End Class
