' Holds the subsidiary ledger total output: a data-present flag, a header and a detail dataset. No
' constructor is declared, so both datasets start as Nothing and the flag as False. The producer
' must assign the datasets before any reader dereferences them.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 国立大学会計用補助元帳合計出力用クラス
''' </summary>
<ClassVersion("1.0.0")> _
Public Class ZaiGtHojoMotochoGokeiResultData
	Inherits ResultData


	' データ有無
	Private m_OutputDataFlg As Boolean
	' 補助元帳合計ヘッダークラス
	Private m_HojoMotochoGokeiHeaderDs As CZaiHojoMotochoGokeiHeaderData
	' 補助元帳合計明細クラス
	Private m_HojoMotochoGokeiMeisaiDs As CZaiHojoMotochoGokeiMeisaiData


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
	''' プロパティ:補助元帳合計ヘッダークラス(HojoMotochohHeaderDs)
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Property HojoMotochoHeaderDs() As CZaiHojoMotochoGokeiHeaderData
		Get
			' The property is named HojoMotochoHeaderDs while its field and type carry Gokei.
			' ZaiGtHojoMotochoMeisaiResultData exposes the same property names with different
			' types, so code written against one class does not compile against the other without
			' retyping.
			Return Me.m_HojoMotochoGokeiHeaderDs
		End Get
		Set(ByVal value As CZaiHojoMotochoGokeiHeaderData)
			Me.m_HojoMotochoGokeiHeaderDs = value
		End Set
	End Property

	''' <summary>
	''' プロパティ:補助元帳合計明細クラス(HojoMotochoMeisaiDs)
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Property HojoMotochoMeisaiDs() As CZaiHojoMotochoGokeiMeisaiData
		Get
			Return Me.m_HojoMotochoGokeiMeisaiDs
		End Get
		Set(ByVal value As CZaiHojoMotochoGokeiMeisaiData)
			Me.m_HojoMotochoGokeiMeisaiDs = value
		End Set
	End Property


End Class
