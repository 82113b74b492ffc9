' Supplies the concrete voucher grid and the voucher-row lookups that the inherited journal input
' form works through. The designer code adds dgdShiwakeDenpyo to the inherited list panel beside
' its scroll bar, and dgdShiwakeList hands that grid to the base class. The row properties all
' read ShiwakeDataView at CurrentDenpyoIndex, so the view must be assigned before any of them is
' read. TannitsuShiwakeData passes straight through to ShiwakeInterfaceData.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Threading

''' <summary> 総勘定仕訳入力 </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZaiSwZaimu2Input
Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwZaimu2InputBase

#Region "変数宣言"

''' <summary>
''' Backing store for ShiwakeDataView; while it is Nothing, the Count checks in the row properties
''' throw NullReferenceException instead of returning Nothing.
''' </summary>
Private m_shiwakeDataView As DataView
Private m_zandakaPopupData As CZaiZandakaPopupData
Private m_zandakaGuide As Fw.UI.frmZaiFwZandakaGuide
Private m_holderInputSettei As ZaiSwZaimu2InputSetteiHolder
Private m_holderKinoSelect As ZaiSwKinoSelectHolder
Private m_holderMotochoNikkichoCommon As ZaiSwMotochoNikkichoCommonHolder
Private m_holderKamokuInput As Ms.UI.ZaiMsKanjoInputHolder
Private m_holderHojoInput As Ms.UI.ZaiMsHojoInputHolder
Private m_holderTekiyoInput As Ms.UI.ZaiMsTekiyoInputHolder
Private myOwnerForm As FormBase   ' 自身の所有者となっているフォーム
Private befShiwaRowKbn As String
Private befZandakaDispKbn As Boolean
Private befZandakaDispPosition As String
Private befZandakaDispEmbedPosition As String
Private befZandakaDispOptimumFont As Boolean
Private befShiwakeSortNumber As String
Private befZandakaPopupUpdateCheckData As Dictionary(Of String, ZandakaPopupCheckData)
Private befKakuninMark As Integer
Private beforeKiKbn As Fw.Data.ZaiFwConst.KiKbn
Private isItemHelpMode As Boolean = False
Private column1Width As Integer
Private column2Width As Integer
Private column3Width As Integer
Private InitDataThread As Thread

#End Region

#Region "コンストラクタ"

  ''' <summary>
  ''' InitializeComponent sets up inherited controls such as vsbDenpyoIchiran and pnlBaseList as
  ''' well as its own grid, so it runs after MyBase.New.
  ''' </summary>
  Public Sub New()
      MyBase.New()
      'この呼び出しは、Windows フォーム デザイナで必要です。
      InitializeComponent()
  End Sub

#End Region

'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
<System.Diagnostics.DebuggerNonUserCode()> _
Protected Overrides Sub Dispose(ByVal disposing As Boolean)
  Try
    If disposing AndAlso components IsNot Nothing Then
      components.Dispose()
    End If
  Finally
    ' Placed in Finally so base cleanup still runs if disposing the components throws.
    MyBase.Dispose(disposing)
  End Try
End Sub

#Region "Windows フォーム デザイナーで必要です。"

Private components As System.ComponentModel.IContainer

'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
'Windows フォーム デザイナーを使用して変更できます。  
'コード エディターを使って変更しないでください。
<System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
      Dim tmpToolTipData As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiSwZaimu2Input))
      Me.dgdShiwakeDenpyo = New Framework.UI.JalnorexMultiRowSheetEx
      CType(Me.vsbDenpyoIchiran, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.txtShiwakeMaisu, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.pnlBaseArea.SuspendLayout()
      Me.pnlBaseList.SuspendLayout()
      Me.pnlBaseGetsuji.SuspendLayout()
      Me.pnlBaseInput.SuspendLayout()
      Me.pnlImage.SuspendLayout()
      CType(Me.picImage, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.epdShohizeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.epdKariSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.epdKashiSeikyuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.dgdShiwakeDenpyo, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.SuspendLayout()
      '
      'vsbDenpyoIchiran
      '
      Me.vsbDenpyoIchiran.ScrollBarInfo.Enabled = True
      Me.vsbDenpyoIchiran.ScrollBarInfo.LargeChange = 1
      Me.vsbDenpyoIchiran.ScrollBarInfo.Orientation = System.Windows.Forms.Orientation.Vertical
      Me.vsbDenpyoIchiran.ScrollBarInfo.SetFocusOnClick = True
      Me.vsbDenpyoIchiran.Location = New System.Drawing.Point(991, 0)
      Me.vsbDenpyoIchiran.Size = New System.Drawing.Size(16, 150)
      '
      'uclBaseHeader
      '
      Me.uclBaseHeader.IsDisplayBtnTodokede = True
      Me.uclBaseHeader.Location = New System.Drawing.Point(0, 21)
      '
      'pnlBaseArea
      '
      Me.pnlBaseArea.Location = New System.Drawing.Point(0, 25)
      Me.pnlBaseArea.Size = New System.Drawing.Size(1014, 395)
      '
      'pnlBaseList
      '
      Me.pnlBaseList.Controls.Add(Me.dgdShiwakeDenpyo)
      Me.pnlBaseList.Size = New System.Drawing.Size(1014, 121)
      Me.pnlBaseList.Controls.SetChildIndex(Me.vsbDenpyoIchiran, 0)
      Me.pnlBaseList.Controls.SetChildIndex(Me.dgdShiwakeDenpyo, 0)
      '
      'GetsujiSelector1
      '
      Me.GetsujiSelector1.Button01DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Current
      Me.GetsujiSelector1.Button02DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Current
      Me.GetsujiSelector1.Button03DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Current
      Me.GetsujiSelector1.Button04DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Current
      Me.GetsujiSelector1.Button05DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Current
      Me.GetsujiSelector1.Button06DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Current
      Me.GetsujiSelector1.Button07DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Current
      Me.GetsujiSelector1.Button08DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Current
      Me.GetsujiSelector1.Button09DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Current
      Me.GetsujiSelector1.Button10DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Current
      Me.GetsujiSelector1.Button11DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Current
      Me.GetsujiSelector1.Button12DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Current
      Me.GetsujiSelector1.Button13DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Current
      Me.GetsujiSelector1.Button14DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Current
      Me.GetsujiSelector1.Button15DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Current
      Me.GetsujiSelector1.Button16DecisionState = Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGetsujiSelector.TsukiState.Current
      '
      'pnlImage
      '
      Me.pnlImage.Size = New System.Drawing.Size(45, 45)
      '
      'picImage
      '
      Me.picImage.Size = New System.Drawing.Size(39, 39)
      '
      'LockImageList
      '
      Me.LockImageList.ImageStream = CType(resources.GetObject("LockImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
      Me.LockImageList.Images.SetKeyName(0, "LockIconBig2.png")
      '
      'ClipNoteImageList
      '
      Me.ClipNoteImageList.ImageStream = CType(resources.GetObject("ClipNoteImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
      Me.ClipNoteImageList.Images.SetKeyName(0, "")
      Me.ClipNoteImageList.Images.SetKeyName(1, "")
      Me.ClipNoteImageList.Images.SetKeyName(2, "")
      Me.ClipNoteImageList.Images.SetKeyName(3, "")
      '
      'pnlInputArea
      '
      Me.pnlInputArea.Location = New System.Drawing.Point(8, 4)
      Me.pnlInputArea.Size = New System.Drawing.Size(981, 118)
      '
      'dgdShiwakeDenpyo
      '
      Me.dgdShiwakeDenpyo.AlterLineColor = True
      Me.dgdShiwakeDenpyo.AlternateMRowColor = True
      Me.dgdShiwakeDenpyo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
          Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
      Me.dgdShiwakeDenpyo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.dgdShiwakeDenpyo.CustomToolTipInfo = tmpToolTipData
      Me.dgdShiwakeDenpyo.Data = CType(resources.GetObject("dgdShiwakeDenpyo.Data"), GrapeCity.Win.ElTabelle.TemplateData)
      Me.dgdShiwakeDenpyo.EditType = GrapeCity.Win.ElTabelle.EditType.Overtype
      Me.dgdShiwakeDenpyo.EvenBackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(250, Byte), Integer))
      Me.dgdShiwakeDenpyo.ExitOnArrows = True
      Me.dgdShiwakeDenpyo.FocusBackColor = System.Drawing.Color.Empty
      Me.dgdShiwakeDenpyo.GrayAreaColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
      Me.dgdShiwakeDenpyo.HelpKind = Framework.Data.FwkConst.MultiRowSheetHelpKind.Mode1
      Me.dgdShiwakeDenpyo.HighlightColor = System.Drawing.Color.Moccasin
      Me.dgdShiwakeDenpyo.KeepHighlighted = False
      Me.dgdShiwakeDenpyo.Location = New System.Drawing.Point(8, 0)
      Me.dgdShiwakeDenpyo.MRowColorPattern = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(250, Byte), Integer)), System.Drawing.Color.White}
      Me.dgdShiwakeDenpyo.Name = "dgdShiwakeDenpyo"
      Me.dgdShiwakeDenpyo.ScrollBars = System.Windows.Forms.ScrollBars.None
      Me.dgdShiwakeDenpyo.Size = New System.Drawing.Size(983, 150)
      Me.dgdShiwakeDenpyo.TabIndex = 2
      Me.dgdShiwakeDenpyo.TabStop = False
      Me.dgdShiwakeDenpyo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
      Me.dgdShiwakeDenpyo.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Book
      '
      'frmZaiSwZaimu2Input
      '
      Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
      Me.ClientSize = New System.Drawing.Size(1016, 696)
      Me.Name = "frmZaiSwZaimu2Input"
      CType(Me.vsbDenpyoIchiran, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.txtShiwakeMaisu, System.ComponentModel.ISupportInitialize).EndInit()
      Me.pnlBaseArea.ResumeLayout(False)
      Me.pnlBaseList.ResumeLayout(False)
      Me.pnlBaseGetsuji.ResumeLayout(False)
      Me.pnlBaseInput.ResumeLayout(False)
      Me.pnlImage.ResumeLayout(False)
      CType(Me.picImage, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.epdShohizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.epdKariSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.epdKashiSeikyuKbn, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.dgdShiwakeDenpyo, System.ComponentModel.ISupportInitialize).EndInit()
      Me.ResumeLayout(False)
      Me.PerformLayout()

  End Sub
''' <summary>
''' The grid spans x 8 to 991 (8 + 983) with its own scroll bars turned off, and vsbDenpyoIchiran
''' starts at x 991, so that separate bar sits flush against the grid's right edge at the same
''' height of 150.
''' </summary>
Friend WithEvents dgdShiwakeDenpyo As Framework.UI.JalnorexMultiRowSheetEx

#End Region

#Region "プロパティ"

''' <summary>
''' 直前の仕訳伝票オブジェクト
''' </summary>
Protected Overrides ReadOnly Property PreShiwakeDenpyo() As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
  Get
    ' Returns Nothing for the first voucher (index 0). When the index sits one past the last row
    ' (index equal to Count), the last row is still returned. For example, with 5 rows and index
    ' 5, row 4 comes back.
    If 0 = CurrentDenpyoIndex OrElse ShiwakeDataView.Count <= CurrentDenpyoIndex - 1 Then
      Return Nothing
    Else
      ' The row is cast directly, so the view must hold CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
      ' rows or this throws InvalidCastException.
      Return DirectCast(ShiwakeDataView(CurrentDenpyoIndex - 1).Row, CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)
    End If
  End Get
End Property

''' <summary>
''' 直前の仕訳伝票オブジェクト（削除していないもの）
''' </summary>
Protected Overrides ReadOnly Property PreShiwakeDenpyoNoDelete() As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
  Get
    ' Same guard as PreShiwakeDenpyo, so at an index equal to Count the backward search starts
    ' from the last row.
    If 0 = CurrentDenpyoIndex OrElse ShiwakeDataView.Count <= CurrentDenpyoIndex - 1 Then
      Return Nothing
    Else
      ' Walks backward from the row just before the current one and skips rows whose DeleteKbn
      ' is True.
      For index As Integer = CurrentDenpyoIndex - 1 To 0 Step -1
        Dim row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = DirectCast(ShiwakeDataView(index).Row, CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)
        ' With index 4 and rows 3 and 2 flagged as deleted, the loop passes over both and returns
        ' row 1.
        If row.DeleteKbn = False Then
          Return row
        End If
      Next
      ' Every earlier row is deleted, so there is no usable predecessor.
      Return Nothing
    End If
  End Get
End Property

''' <summary>
''' 現在の仕訳伝票オブジェクト
''' </summary>
Protected Overrides ReadOnly Property CurrentShiwakeDenpyo() As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
  Get
    ' An index at or past Count, such as a position beyond the last voucher, yields Nothing
    ' rather than an out-of-range access.
    If ShiwakeDataView.Count = 0 OrElse ShiwakeDataView.Count <= CurrentDenpyoIndex Then
      ' With 5 rows, index 4 gives the last row and index 5 gives Nothing, while PreShiwakeDenpyo
      ' at index 5 still returns row 4.
      Return Nothing
    Else
      Return DirectCast(ShiwakeDataView(CurrentDenpyoIndex).Row, CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)
    End If
  End Get
End Property

''' <summary>仕訳データビュー</summary>
Protected Overloads Overrides Property ShiwakeDataView As DataView
  Get
    Return m_shiwakeDataView
  End Get
  Set(value As DataView)
    m_shiwakeDataView = value
  End Set
End Property

''' <summary>
''' 仕訳データリスト
''' </summary>
''' <value></value>
''' <returns>仕訳データリスト</returns>
Protected Overloads Overrides ReadOnly Property dgdShiwakeList() As JalnorexMultiRowSheetEx
  Get
    ' Base-class list handling works on this designer grid through this property.
    Return dgdShiwakeDenpyo
  End Get
End Property

''' <summary>
''' 単日仕訳伝票入力データ
''' </summary>
''' <remarks>フレームの InterfaceData.CTannitsuShiwakeData へアクセス</remarks>
Protected Overrides Property TannitsuShiwakeData() As CZaiTannitsuInfoData
  Get
    ' No local copy is held. Reads and writes go straight to ShiwakeInterfaceData, so a new
    ' value here replaces the data set every holder of that interface sees.
    Return Me.ShiwakeInterfaceData.TannitsuInfoDs
  End Get
  Set(ByVal Value As CZaiTannitsuInfoData)
    Me.ShiwakeInterfaceData.TannitsuInfoDs = Value
  End Set
End Property

#End Region

End Class
