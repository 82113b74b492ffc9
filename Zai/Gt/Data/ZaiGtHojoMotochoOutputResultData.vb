' Extends ZaiFw2MotochoOutputResultDataBase with one slot for the ledger detail result and one for
' the ledger total result, and creates both at construction. Those two classes do not allocate
' their own header and detail datasets, so those stay Nothing until a producer fills them.
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
''' <summary>
''' 国立大学会計用補助元帳出力用クラス
''' </summary>
Public Class ZaiGtHojoMotochoOutputResultData
	Inherits ZaiFw2MotochoOutputResultDataBase
#Region "プロパティ"
	''' <summary>
	''' 補助元帳明細出力結果クラス
	''' </summary>
	Private _HojoMotochoMeisaiResultDs As ZaiGtHojoMotochoMeisaiResultData
	''' <summary>
	''' プロパティ:補助元帳府明細出力結果クラス(HojoMotochoMeisaiResultDs)
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Property HojoMotochoMeisaiResultDs() As ZaiGtHojoMotochoMeisaiResultData
		Get
			Return Me._HojoMotochoMeisaiResultDs
		End Get
		Set(ByVal value As ZaiGtHojoMotochoMeisaiResultData)
			Me._HojoMotochoMeisaiResultDs = value
		End Set
	End Property

	''' <summary>
	''' 補助元帳合計出力結果用クラス
	''' </summary>
	Private _HojoMotochoGokeiResultDs As ZaiGtHojoMotochoGokeiResultData
	''' <summary>
	''' プロパティ:補助元帳合計出力結果用クラス
	''' </summary>
	''' <value></value>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Property HojoMotochoGokeiResultDs() As ZaiGtHojoMotochoGokeiResultData
		Get
			Return Me._HojoMotochoGokeiResultDs
		End Get
		Set(ByVal value As ZaiGtHojoMotochoGokeiResultData)
			Me._HojoMotochoGokeiResultDs = value
		End Set
	End Property
#End Region
#Region "コンストラクタ"
	''' <summary>
	''' コンストラクタ
	''' </summary>
	''' <remarks></remarks>
	Public Sub New()

		' 補助元帳明細料金出力用クラスの生成
		Me.HojoMotochoMeisaiResultDs = New ZaiGtHojoMotochoMeisaiResultData()
		' The constructor assigns through the properties rather than the fields, so any logic
		' added to either setter also runs here. The base class's parameterless constructor runs
		' before these assignments.
		Me.HojoMotochoGokeiResultDs = New ZaiGtHojoMotochoGokeiResultData()

	End Sub
#End Region
End Class
