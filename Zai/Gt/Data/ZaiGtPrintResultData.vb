' Two result containers for ledger printing. ZaiGtSuitochoResultData carries one ledger's header
' dataset, its detail dataset, the ledger kind and a flag telling whether any rows were found.
' ZaiGtYoyakuRenzokuOutputResultData carries the output style, layout and basic information
' objects used when printing, and disposes them on request. Both classes only store what callers
' assign and never fill or check their own members.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

<ClassVersionAttribute("1.9.0")> _
Public Class ZaiGtSuitochoResultData
    Inherits ResultData

	''' <summary>
	''' Set to False in the constructor, so a result reads as zero rows until a caller sets it after
	''' fetching data.
	''' </summary>
	Private m_OutputDataFlg As Boolean
	Private m_SuitochoHeaderDs As CZaiMotochoHeaderData
	Private m_SuitochoMeisaiDs As CZaiMotochoMeisaiData
	''' <summary>
	''' No initial value is assigned, so this holds 0 until ChohyoType is set, and 0 matches no
	''' member of SuitochoTypeKbn.
	''' </summary>
	Private m_ChohyoType As SuitochoTypeKbn
#Region "列挙体"
	'''<summary>
	'''出納帳区分[1:現金出納帳 2:預金出納帳 3:売掛帳 4:買掛帳]
	'''</summary>
	Enum SuitochoTypeKbn
		Genkin = 1
		''' <summary>
		''' Members without an explicit value count on from Genkin = 1, so Yokin is 2, Kaikake is 4,
		''' KamokuKobetsu is 5 and KomonsakiKobetsu is 7.
		''' </summary>
		Yokin
		Urikake
		Kaikake
		''' <summary>
		''' 科目個別・科目個別(順)・顧問先個別: the ledger kinds whose report adds the group layer (063
		''' ZaiGtSuitochoOutputEdit); codes after the four above.
		''' </summary>
		KamokuKobetsu
		KamokuKobetsuOrder
		KomonsakiKobetsu
	End Enum
#End Region
#Region "プロパティー"
	'''<summary>
	'''データ取得フラグ[TRUE:取得 FALSE:0件]
	'''</summary>
	Property OutputDataFlg() As [Boolean]
		Get
			Return Me.m_OutputDataFlg
		End Get
		Set(ByVal Value As [Boolean])
			Me.m_OutputDataFlg = Value
		End Set
	End Property

	'''<summary>
	'''出納帳ヘッダ情報データセット
	'''</summary>
	Property SuitochoHeaderDs() As CZaiMotochoHeaderData
		Get
			Return Me.m_SuitochoHeaderDs
		End Get
		Set(ByVal Value As CZaiMotochoHeaderData)
			Me.m_SuitochoHeaderDs = Value
		End Set
	End Property

	'''<summary>
	'''出納帳データセット
	'''</summary>
	Property SuitochoMeisaiDs() As CZaiMotochoMeisaiData
		Get
			Return Me.m_SuitochoMeisaiDs
		End Get
		Set(ByVal Value As CZaiMotochoMeisaiData)
			Me.m_SuitochoMeisaiDs = Value
		End Set
	End Property

	'''<summary>
	'''出納帳区分
	'''</summary>
	Public Property ChohyoType() As SuitochoTypeKbn
		Get
			Return Me.m_ChohyoType
		End Get
		Set(ByVal Value As SuitochoTypeKbn)
			Me.m_ChohyoType = Value
		End Set
	End Property
#End Region

#Region "コンストラクタ"
	''' <summary>
	''' コンストラクタ
	''' </summary>
	Public Sub New()

		Me.m_OutputDataFlg = False

	End Sub
#End Region
End Class

''' <summary>
''' 帳票出力種類情報
''' </summary>
''' <remarks>帳票出力種類情報を管理</remarks>
<ClassVersionAttribute("1.0.1")> _
Public Class ZaiGtYoyakuRenzokuOutputResultData
	Inherits ResultData

	Private m_OutputStyle As ZaiOutputStyleData
	Private m_PrintYoyaku As ZaiPrintYoyakuData
	Private m_BasicInfo As ZaiBasicInfoData

#Region "プロパティー"
	''' <summary>
	''' 印刷時の出力項目及びフォント情報設定
	''' </summary>
	''' <remarks>印刷時の出力項目及びフォント情報と描画の基本情報設定に使用する</remarks>
	Property OutputStyle() As ZaiOutputStyleData
		Get
			Return Me.m_OutputStyle
		End Get
		Set(ByVal Value As ZaiOutputStyleData)
			Me.m_OutputStyle = Value
		End Set
	End Property
	''' <summary>
	''' 列幅、段組み、行間隔、余白情報
	''' </summary>
	''' <remarks>印刷時の列幅、段組み、行間隔、余白情報に使用する</remarks>
	Property PrintYoyaku() As ZaiPrintYoyakuData
		Get
			Return Me.m_PrintYoyaku
		End Get
		Set(ByVal Value As ZaiPrintYoyakuData)
			Me.m_PrintYoyaku = Value
		End Set
	End Property
	''' <summary>
	''' 基本的な情報設定
	''' </summary>
	''' <remarks>基本的な情報設定(ページ数、印刷の向き、企業名、事業所名等)に使用する</remarks>
	Property BasicInfoData() As ZaiBasicInfoData
		Get
			Return Me.m_BasicInfo
		End Get
		Set(ByVal Value As ZaiBasicInfoData)
			Me.m_BasicInfo = Value
		End Set
	End Property
#End Region

#Region "Disposeメソッド"
	''' <summary>
	''' クラス内で使用しているオブジェクト破棄
	''' </summary>
	Public Overloads Sub Dispose()

		' Each member is checked for Nothing first because any of the three may never have been
		' assigned, so only the members that were set are disposed.
		If Not Me.m_OutputStyle Is Nothing Then
			Me.m_OutputStyle.Dispose()
		End If

		If Not Me.m_PrintYoyaku Is Nothing Then
			Me.m_PrintYoyaku.Dispose()
		End If

		If Not Me.m_BasicInfo Is Nothing Then
			Me.m_BasicInfo.Dispose()
		End If
	End Sub
#End Region
End Class
