' Holds the properties and one lookup method that the sibling partial files of this shiwake input
' form read for colours, for the selected period and month range, and for input-mode flags. The
' background-colour properties return formBackColor or formLabelBackColor when isFormColorChange
' is set, and fixed RGB values otherwise. The period and month properties follow one rule: while
' GetsujiSelector1 is visible they are read from its sixteen button states, and otherwise they are
' read from the DataHolder, which must be a ZaiSwNikkichoInputHolder or a ZaiSwMotochoInputHolder.
' Several setters have side effects, such as closing the info panel, enabling or disabling the
' shiwake filter and list menu, or resetting function keys. For that reason, assign through the
' properties rather than the backing fields.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Sp.UI
Imports Jalnorex.Ixvorio.Zai.Kc.UI
Imports Jalnorex.Ixvorio.Zai.Hj.UI
Imports Jalnorex.Ixvorio.Zai.Gt.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.UI
Imports Jalnorex.Ixvorio.Zai.Ks.UI
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports GrapeCity.Win.Input

Partial Public Class frmZaiSwShiwakeInputBase
	Inherits Fw.UI.frmZaiFwShiwakeInputBase
       Implements IMessageFilter

#Region "定数定義"

#End Region

#Region "コントロール"

#End Region

#Region "変数定義"

#Region "フィールド"

#End Region

#Region "連続検索"

#End Region

       ''' <summary>
       ''' 都度インフォメーション用タイマー
       ''' </summary>
       Private WithEvents infoShowTimer As New Timer
#End Region

#Region "プロパティ"

#Region "色"

       ''' <summary>
       ''' フォーカスを取得中の背景色
       ''' </summary>
       Protected ReadOnly Property FocusBackColor() As Color
           Get
               ' When isFormColorChange is set, the focused, unfocused and read-only input colours
               ' all return the same formBackColor, so those three states look identical.
               ' Otherwise each property returns its own fixed RGB value.
               If isFormColorChange Then
                   Return formBackColor
               Else
                   ' This fixed colour is used only while isFormColorChange is False.
                   Return Color.FromArgb(244, 226, 189)
               End If
           End Get
       End Property

       ''' <summary>
       ''' フォーカスを失っている時の背景色
       ''' </summary>
       Protected ReadOnly Property FocusLostBackColor() As Color
           Get
               ' Shares formBackColor with the other input colours when isFormColorChange is set,
               ' so focus loss does not change the colour in that mode.
               If isFormColorChange Then
                   Return formBackColor
               Else
                   Return Color.FromArgb(226, 244, 246)
               End If
           End Get
       End Property

       ''' <summary>
       ''' 読み取り専用の背景色
       ''' </summary>
       Protected ReadOnly Property ReadOnlyBackColor() As Color
           Get
               ' Read-only fields fall back to formBackColor in the same way as the focus colours.
               If isFormColorChange Then
                   Return formBackColor
               Else
                   Return Color.FromArgb(230, 230, 250)
               End If
           End Get
       End Property

       ''' <summary>
       ''' ラベル背景色
       ''' </summary>
       Protected ReadOnly Property LabelBackColor() As Color
           Get
               ' Labels are the one case that switches to formLabelBackColor instead of
               ' formBackColor, so labels and fields can still differ when isFormColorChange is
               ' set.
               If isFormColorChange Then
                   Return formLabelBackColor
               Else
                   Return Color.FromArgb(0, 102, 0)
               End If
           End Get
       End Property

       ''' <summary>
       ''' 税率変更注意背景色
       ''' </summary>
       ''' <returns>COLOR</returns>
       Protected ReadOnly Property ZeiritsuHenkoTyuiBackColor() As Color
           Get
               ' Unlike the colours above, this one ignores isFormColorChange and always returns
               ' the same RGB value.
               Return Color.FromArgb(246, 246, 140)
           End Get
       End Property

#End Region

#Region "フィールド系"

       ''' <summary>
       ''' 仕訳情報インターフェースエンティティ
       ''' </summary>
       Public Property ShiwakeInterfaceData() As ZaiSwShiwakeInterfaceData
           Get
               Return m_shiwakeInterfaceData
           End Get
           Set(value As ZaiSwShiwakeInterfaceData)
               ' The setter stores the value without any checks. GetChoboDenpyoIndex later reads
               ' ChoboInfoDs through this property, so a value must be assigned before that method
               ' runs.
               m_shiwakeInterfaceData = value
           End Set
       End Property

       ''' <summary>
       ''' 現在の入力エリアを示すモード
       ''' </summary>
       Protected Property CurrentInputAreaMode() As InputAreaMode
           Get
               Return m_currentInputAreaMode
           End Get
           Set(value As InputAreaMode)
               m_currentInputAreaMode = value
           End Set
       End Property

       ''' <summary>
       ''' 現在の伝票インデックス
       ''' </summary>
       Protected Property CurrentDenpyoIndex() As Integer
           Get
               Return m_currentDenpyoIndex
           End Get
           Set(value As Integer)
               ' The info panel is closed only when it is visible and the index really changes.
               ' Assigning the same index again leaves an open panel as it is.
               If Me.pnlInfo.Visible Then
                   If Not m_currentDenpyoIndex = value Then
                       ' CloseInfoPanel runs before the new index is stored, so anything it reads
                       ' through CurrentDenpyoIndex still sees the old index.
                       CloseInfoPanel()
                   End If
               End If
               ' The value is stored whether or not the panel was closed.
               m_currentDenpyoIndex = value
           End Set
       End Property

       ''' <summary>
       ''' 税額仕訳自動区分
       ''' </summary>
       ''' <value>True:有り False:無し</value>
       ''' <returns>True:有り False:無し</returns>
       Protected ReadOnly Property ZeiGakuShiwakeAutoKbn() As Boolean
           Get
               ' Both conditions must hold. Because AndAlso short-circuits, row 0 of
               ' BasicInfoData.M_ZaiBasicInfo is read only when IsCanZeigakuShiwakeAutoBunri is
               ' True, and it must exist at that point.
               Return (IsCanZeigakuShiwakeAutoBunri = True AndAlso BasicInfoData.M_ZaiBasicInfo(0).ZeiGakuShiwakeAutoKbn)
           End Get
       End Property

       ''' <summary>
       ''' 消費税処理方法が「税額分離あり」時True
       ''' </summary>
       ''' <value>True:「税額分離あり」</value>
       ''' <returns>True:「税額分離あり」</returns>
       Protected ReadOnly Property IsCanZeigakuShiwakeAutoBunri() As Boolean
           Get
               ' Reads the first row of KomonsakiInfoData.M_CmmKomonsakiInfo, so that table must
               ' hold at least one row whenever this property is evaluated.
               Dim strShohizeiShoriHoho As String = KomonsakiInfoData.M_CmmKomonsakiInfo(0).ShohizeiShoriHoho
               ' Returns True only when IsUseShohizei is True and the code is exactly "0" or "2".
               ' For example, "1" yields False. Calling Equals on the literal means a Nothing code
               ' yields False instead of throwing.
               Return (Me.IsUseShohizei() = True AndAlso ("0".Equals(strShohizeiShoriHoho) = True OrElse "2".Equals(strShohizeiShoriHoho) = True))
           End Get
       End Property

       ''' <summary>
       ''' 現在期間
       ''' </summary>
       Protected ReadOnly Property KiKbn() As ZaiFwConst.KiKbn
           Get
               '現在の入力エリアのモード判定
               If GetsujiSelector1.Visible Then
                   '現在の入力エリアのモード判定
                   If GetsujiSelector1.Button01SelectState OrElse
                       GetsujiSelector1.Button02SelectState OrElse
                       GetsujiSelector1.Button03SelectState OrElse
                       GetsujiSelector1.Button04SelectState OrElse
                       GetsujiSelector1.Button05SelectState OrElse
                       GetsujiSelector1.Button06SelectState OrElse
                       GetsujiSelector1.Button07SelectState OrElse
                       GetsujiSelector1.Button08SelectState OrElse
                       GetsujiSelector1.Button09SelectState OrElse
                       GetsujiSelector1.Button10SelectState OrElse
                       GetsujiSelector1.Button11SelectState OrElse
                       GetsujiSelector1.Button12SelectState OrElse
                       GetsujiSelector1.Button13SelectState Then

                       ' Buttons 1 to 13 are tested before buttons 14 to 16. A selection that
                       ' spans button 12 and button 14 therefore reports Toki.
                       Return ZaiFwConst.KiKbn.Toki

                   Else
                       ' This branch is reached only when none of buttons 1 to 13 is selected.
                       If GetsujiSelector1.Button14SelectState OrElse
                          GetsujiSelector1.Button15SelectState OrElse
                          GetsujiSelector1.Button16SelectState Then

                           ' Yokuki is returned only when the selected buttons lie entirely within
                           ' 14 to 16.
                           Return ZaiFwConst.KiKbn.Yokuki
                       Else
                           '初期値（時期：当期）
                           Return ZaiFwConst.KiKbn.Toki
                       End If
                   End If
               Else
                   ' With the selector hidden, the period comes from the DataHolder. DataHolder
                   ' must not be Nothing here, because GetType is called on it. The Is comparison
                   ' matches the exact type, so a subclass of either holder falls through to the
                   ' Toki default.
                   If Me.ShiwakeInputBaseDataHolder.DataHolder.GetType() Is GetType(ZaiSwNikkichoInputHolder) Then
                       ' The holder's own KiKbn is returned unchanged.
                       Return CType(Me.ShiwakeInputBaseDataHolder.DataHolder, ZaiSwNikkichoInputHolder).KiKbn
                   ElseIf Me.ShiwakeInputBaseDataHolder.DataHolder.GetType() Is GetType(ZaiSwMotochoInputHolder) Then
                       Return CType(Me.ShiwakeInputBaseDataHolder.DataHolder, ZaiSwMotochoInputHolder).KiKbn
                   End If
                   ' Any other holder type defaults to Toki, the same default as a selector with
                   ' no buttons selected.
                   Return ZaiFwConst.KiKbn.Toki
               End If
           End Get
       End Property

       ''' <summary>
       ''' 開始月
       ''' </summary>
       Protected ReadOnly Property FromTsuki() As Integer
           Get
               '現在の入力エリアのモード判定
               If GetsujiSelector1.Visible Then
                   '現在の入力エリアのモード判定
                   If GetsujiSelector1.Button01SelectState Then Return GetsujiSelector1.Button01Value
                   ' Buttons are scanned from 1 upward and the first selected one wins, so the
                   ' result is the value of the lowest selected button. For example, with buttons
                   ' 3 to 5 selected, Button03Value is returned.
                   If GetsujiSelector1.Button02SelectState Then Return GetsujiSelector1.Button02Value
                   If GetsujiSelector1.Button03SelectState Then Return GetsujiSelector1.Button03Value
                   If GetsujiSelector1.Button04SelectState Then Return GetsujiSelector1.Button04Value
                   If GetsujiSelector1.Button05SelectState Then Return GetsujiSelector1.Button05Value
                   If GetsujiSelector1.Button06SelectState Then Return GetsujiSelector1.Button06Value
                   If GetsujiSelector1.Button07SelectState Then Return GetsujiSelector1.Button07Value
                   If GetsujiSelector1.Button08SelectState Then Return GetsujiSelector1.Button08Value
                   If GetsujiSelector1.Button09SelectState Then Return GetsujiSelector1.Button09Value
                   If GetsujiSelector1.Button10SelectState Then Return GetsujiSelector1.Button10Value
                   If GetsujiSelector1.Button11SelectState Then Return GetsujiSelector1.Button11Value
                   If GetsujiSelector1.Button12SelectState Then Return GetsujiSelector1.Button12Value
                   If GetsujiSelector1.Button13SelectState Then Return GetsujiSelector1.Button13Value
                   If GetsujiSelector1.Button14SelectState Then Return GetsujiSelector1.Button14Value
                   If GetsujiSelector1.Button15SelectState Then Return GetsujiSelector1.Button15Value
                   If GetsujiSelector1.Button16SelectState Then Return GetsujiSelector1.Button16Value
                   ' Returns -1 when the selector is visible but no button is selected, so callers
                   ' have to treat -1 as "no month".
                   Return -1
               Else
                   If Me.ShiwakeInputBaseDataHolder.DataHolder.GetType() Is GetType(ZaiSwNikkichoInputHolder) Then
                       ' On the hidden-selector path, FromTsuki comes straight from the holder
                       ' without any conversion.
                       Return CType(Me.ShiwakeInputBaseDataHolder.DataHolder, ZaiSwNikkichoInputHolder).FromTsuki
                   ElseIf Me.ShiwakeInputBaseDataHolder.DataHolder.GetType() Is GetType(ZaiSwMotochoInputHolder) Then
                       Return CType(Me.ShiwakeInputBaseDataHolder.DataHolder, ZaiSwMotochoInputHolder).FromTsuki
                   End If
                   ' Returns -1 for any holder type other than the two handled above.
                   Return -1
               End If
           End Get
       End Property

       ''' <summary>
       ''' 開始月数
       ''' </summary>
       Protected ReadOnly Property FromTsukisu() As Integer
           Get
               '現在の入力エリアのモード判定
               If GetsujiSelector1.Visible Then
                   '現在の入力エリアのモード判定
                   If GetsujiSelector1.Button01SelectState Then Return 1
                   ' Unlike FromTsuki, this property returns the button's position rather than its
                   ' ButtonValue. For example, button 2 selected yields 2 whatever month that
                   ' button shows.
                   If GetsujiSelector1.Button02SelectState Then Return 2
                   If GetsujiSelector1.Button03SelectState Then Return 3
                   If GetsujiSelector1.Button04SelectState Then Return 4
                   If GetsujiSelector1.Button05SelectState Then Return 5
                   If GetsujiSelector1.Button06SelectState Then Return 6
                   If GetsujiSelector1.Button07SelectState Then Return 7
                   If GetsujiSelector1.Button08SelectState Then Return 8
                   If GetsujiSelector1.Button09SelectState Then Return 9
                   If GetsujiSelector1.Button10SelectState Then Return 10
                   If GetsujiSelector1.Button11SelectState Then Return 11
                   If GetsujiSelector1.Button12SelectState Then Return 12
                   ' Position 13 is the one exception: it returns KessanTsuki instead of 13.
                   If GetsujiSelector1.Button13SelectState Then Return KessanTsuki
                   If GetsujiSelector1.Button14SelectState Then Return 14
                   If GetsujiSelector1.Button15SelectState Then Return 15
                   ' Positions 14 to 16 are returned as they are, so a Yokuki selection on the
                   ' selector yields 14, 15 or 16.
                   If GetsujiSelector1.Button16SelectState Then Return 16
                   Return -1
               Else
                   If Me.ShiwakeInputBaseDataHolder.DataHolder.GetType() Is GetType(ZaiSwNikkichoInputHolder) Then
                       With CType(Me.ShiwakeInputBaseDataHolder.DataHolder, ZaiSwNikkichoInputHolder)
                           ' Converts the holder's FromTsuki to a tsukisu through
                           ' TsukisuCalcGW.ConvertTsukiToTsukisuDBLess, using
                           ' ShiwakeInputStartMonth as the start month. When KiKbn is not Toki,
                           ' KessanTsuki is added on top. For example, if the conversion gives 2
                           ' and KessanTsuki is 13, Yokuki yields 15 while Toki yields 2.
                           Return TsukisuCalcGW.ConvertTsukiToTsukisuDBLess(Me.UserContext, .KiKbn, .FromTsuki, Me.ShiwakeInputStartMonth) + If(.KiKbn = Fw.Data.ZaiFwConst.KiKbn.Toki, 0, KessanTsuki)
                       End With
                   ElseIf Me.ShiwakeInputBaseDataHolder.DataHolder.GetType() Is GetType(ZaiSwMotochoInputHolder) Then
                       With CType(Me.ShiwakeInputBaseDataHolder.DataHolder, ZaiSwMotochoInputHolder)
                           ' The motocho holder follows the same conversion and offset rule as the
                           ' nikkicho branch.
                           Return TsukisuCalcGW.ConvertTsukiToTsukisuDBLess(Me.UserContext, .KiKbn, .FromTsuki, Me.ShiwakeInputStartMonth) + If(.KiKbn = Fw.Data.ZaiFwConst.KiKbn.Toki, 0, KessanTsuki)
                       End With
                   End If
                   ' Returns -1 for unrecognised holder types, as on the selector path.
                   Return -1
               End If
           End Get
       End Property

       ''' <summary>
       ''' 終了月
       ''' </summary>
       Protected ReadOnly Property ToTsuki() As Integer
           Get
               '現在の入力エリアのモード判定
               If GetsujiSelector1.Visible Then
                   '現在の入力エリアのモード判定
                   If GetsujiSelector1.Button16SelectState Then Return GetsujiSelector1.Button16Value
                   ' ToTsuki scans from button 16 downward, so it returns the value of the highest
                   ' selected button. With buttons 3 to 5 selected, FromTsuki gives Button03Value
                   ' and ToTsuki gives Button05Value.
                   If GetsujiSelector1.Button15SelectState Then Return GetsujiSelector1.Button15Value
                   If GetsujiSelector1.Button14SelectState Then Return GetsujiSelector1.Button14Value
                   If GetsujiSelector1.Button13SelectState Then Return GetsujiSelector1.Button13Value
                   If GetsujiSelector1.Button12SelectState Then Return GetsujiSelector1.Button12Value
                   If GetsujiSelector1.Button11SelectState Then Return GetsujiSelector1.Button11Value
                   If GetsujiSelector1.Button10SelectState Then Return GetsujiSelector1.Button10Value
                   If GetsujiSelector1.Button09SelectState Then Return GetsujiSelector1.Button09Value
                   If GetsujiSelector1.Button08SelectState Then Return GetsujiSelector1.Button08Value
                   If GetsujiSelector1.Button07SelectState Then Return GetsujiSelector1.Button07Value
                   If GetsujiSelector1.Button06SelectState Then Return GetsujiSelector1.Button06Value
                   If GetsujiSelector1.Button05SelectState Then Return GetsujiSelector1.Button05Value
                   If GetsujiSelector1.Button04SelectState Then Return GetsujiSelector1.Button04Value
                   If GetsujiSelector1.Button03SelectState Then Return GetsujiSelector1.Button03Value
                   If GetsujiSelector1.Button02SelectState Then Return GetsujiSelector1.Button02Value
                   If GetsujiSelector1.Button01SelectState Then Return GetsujiSelector1.Button01Value
                   ' Returns -1 when no button is selected, as in FromTsuki.
                   Return -1
               Else
                   If Me.ShiwakeInputBaseDataHolder.DataHolder.GetType() Is GetType(ZaiSwNikkichoInputHolder) Then
                       ' The holder's ToTsuki is returned unconverted, mirroring FromTsuki.
                       Return CType(Me.ShiwakeInputBaseDataHolder.DataHolder, ZaiSwNikkichoInputHolder).ToTsuki
                   ElseIf Me.ShiwakeInputBaseDataHolder.DataHolder.GetType() Is GetType(ZaiSwMotochoInputHolder) Then
                       Return CType(Me.ShiwakeInputBaseDataHolder.DataHolder, ZaiSwMotochoInputHolder).ToTsuki
                   End If
                   ' Other holder types yield -1.
                   Return -1
               End If
           End Get
       End Property

       ''' <summary>
       ''' 終了月数
       ''' </summary>
       Protected ReadOnly Property ToTsukisu() As Integer
           Get
               '現在の入力エリアのモード判定
               If GetsujiSelector1.Visible Then
                   '現在の入力エリアのモード判定
                   If GetsujiSelector1.Button16SelectState Then Return 16
                   ' Scans positions from 16 down, so this returns the highest selected position,
                   ' the counterpart of FromTsukisu.
                   If GetsujiSelector1.Button15SelectState Then Return 15
                   If GetsujiSelector1.Button14SelectState Then Return 14
                   ' Position 13 again maps to KessanTsuki, keeping FromTsukisu and ToTsukisu on
                   ' the same scale.
                   If GetsujiSelector1.Button13SelectState Then Return KessanTsuki
                   If GetsujiSelector1.Button12SelectState Then Return 12
                   If GetsujiSelector1.Button11SelectState Then Return 11
                   If GetsujiSelector1.Button10SelectState Then Return 10
                   If GetsujiSelector1.Button09SelectState Then Return 9
                   If GetsujiSelector1.Button08SelectState Then Return 8
                   If GetsujiSelector1.Button07SelectState Then Return 7
                   If GetsujiSelector1.Button06SelectState Then Return 6
                   If GetsujiSelector1.Button05SelectState Then Return 5
                   If GetsujiSelector1.Button04SelectState Then Return 4
                   If GetsujiSelector1.Button03SelectState Then Return 3
                   If GetsujiSelector1.Button02SelectState Then Return 2
                   If GetsujiSelector1.Button01SelectState Then Return 1
                   ' Returns -1 when nothing is selected.
                   Return -1
               Else
                   If Me.ShiwakeInputBaseDataHolder.DataHolder.GetType() Is GetType(ZaiSwNikkichoInputHolder) Then
                       With CType(Me.ShiwakeInputBaseDataHolder.DataHolder, ZaiSwNikkichoInputHolder)
                           ' Same conversion as FromTsukisu, applied to ToTsuki. KessanTsuki is
                           ' added for every period other than Toki.
                           Return TsukisuCalcGW.ConvertTsukiToTsukisuDBLess(Me.UserContext, .KiKbn, .ToTsuki, Me.ShiwakeInputStartMonth) + If(.KiKbn = Fw.Data.ZaiFwConst.KiKbn.Toki, 0, KessanTsuki)
                       End With
                   ElseIf Me.ShiwakeInputBaseDataHolder.DataHolder.GetType() Is GetType(ZaiSwMotochoInputHolder) Then
                       With CType(Me.ShiwakeInputBaseDataHolder.DataHolder, ZaiSwMotochoInputHolder)
                           ' Motocho holder path, identical to the nikkicho conversion.
                           Return TsukisuCalcGW.ConvertTsukiToTsukisuDBLess(Me.UserContext, .KiKbn, .ToTsuki, Me.ShiwakeInputStartMonth) + If(.KiKbn = Fw.Data.ZaiFwConst.KiKbn.Toki, 0, KessanTsuki)
                       End With
                   End If
                   ' Returns -1 for unrecognised holder types.
                   Return -1
               End If
           End Get
       End Property

       ''' <summary>
       ''' YukoFromTsuki
       ''' </summary>
       Protected ReadOnly Property YukoFromTsuki() As Integer
           Get
               'GetsujiSelectorのTsukisuExpansionDataから開始月を取得する
               Dim sql = String.Format("KiKbn = {0} AND ShiwakeInputUmu = True", CInt(Me.KiKbn))
               ' The filter uses the current KiKbn (itself chosen by selector visibility) and
               ' keeps only rows whose ShiwakeInputUmu is True. The rows are sorted by Tsukisu
               ' ascending, so the first row is the earliest open month, and its Tsuki is returned
               ' rather than its Tsukisu.
               Dim CZaiTsukisuExpansionRows = DirectCast(Me.GetsujiSelector1.TsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion.Select(sql, "Tsukisu ASC"), CZaiTsukisuExpansionData.C_ZaiTsukisuExpansionRow())
               ' Returns -1 when no row of the current period allows input.
               If CZaiTsukisuExpansionRows.Length = 0 Then
                   Return -1
               End If
               Return CZaiTsukisuExpansionRows(0).Tsuki
           End Get
       End Property

       ''' <summary>
       ''' YukoToTsuki
       ''' </summary>
       Protected ReadOnly Property YukoToTsuki() As Integer
           Get
               'GetsujiSelectorのTsukisuExpansionDataから終了月を取得する
               Dim sql = String.Format("KiKbn = {0} AND ShiwakeInputUmu = True", CInt(Me.KiKbn))
               ' Same filter as YukoFromTsuki but sorted descending, so the first row is the
               ' latest month that allows input.
               Dim CZaiTsukisuExpansionRows = DirectCast(Me.GetsujiSelector1.TsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion.Select(sql, "Tsukisu DESC"), CZaiTsukisuExpansionData.C_ZaiTsukisuExpansionRow())
               If CZaiTsukisuExpansionRows.Length = 0 Then
                   ' Returns -1 when no month of the current period allows input.
                   Return -1
               End If
               Return CZaiTsukisuExpansionRows(0).Tsuki
           End Get
       End Property

       ''' <summary>
       ''' 主入力
       ''' </summary>
       Protected ReadOnly Property MainInputKbn() As Boolean
           Get
               ' Reads the flag live from ShiwakeInputBaseDataHolder on every access, with no
               ' cached copy.
               Return Me.ShiwakeInputBaseDataHolder.MainInputKbn
           End Get
       End Property

       ''' <summary>
       ''' 副入力
       ''' </summary>
       Protected ReadOnly Property SubInputKbn() As Boolean
           Get
               ' Read live from ShiwakeInputBaseDataHolder in the same way as MainInputKbn.
               Return Me.ShiwakeInputBaseDataHolder.SubInputKbn
           End Get
       End Property

       ''' <summary>
       ''' 固定項目中
       ''' </summary>
       Protected ReadOnly Property FixKomokuKbn() As Boolean
           Get
               ' There is no separate flag for this. The state is True exactly while
               ' FixKomokuTargetControl holds a control, and assigning Nothing to that property
               ' ends it.
               Return Not (m_fixKomokuTargetControl Is Nothing)
           End Get
       End Property

       ''' <summary>
       ''' 固定項目処理を行っているコントロール
       ''' </summary>
       Protected Property FixKomokuTargetControl() As Control
           Get
               Return m_fixKomokuTargetControl
           End Get
           Set(value As Control)
               ' Setting this property also switches FixKomokuKbn, because that property is
               ' derived from this field.
               m_fixKomokuTargetControl = value
           End Set
       End Property

       ''' <summary>
       ''' 月数ボタン選択状態
       ''' </summary>
       Default Protected Property GetsujiButtonSelect(ByVal tsukisu As Integer) As Boolean
           Get
               ' A default indexer over positions 1 to 16, so Me(3) reads button 3. Position 13 is
               ' addressed directly here, without the KessanTsuki mapping used by FromTsukisu. Any
               ' other index falls through the Select and returns False.
               Select Case tsukisu
                   Case 1 : Return GetsujiSelector1.Button01SelectState
                   Case 2 : Return GetsujiSelector1.Button02SelectState
                   Case 3 : Return GetsujiSelector1.Button03SelectState
                   Case 4 : Return GetsujiSelector1.Button04SelectState
                   Case 5 : Return GetsujiSelector1.Button05SelectState
                   Case 6 : Return GetsujiSelector1.Button06SelectState
                   Case 7 : Return GetsujiSelector1.Button07SelectState
                   Case 8 : Return GetsujiSelector1.Button08SelectState
                   Case 9 : Return GetsujiSelector1.Button09SelectState
                   Case 10 : Return GetsujiSelector1.Button10SelectState
                   Case 11 : Return GetsujiSelector1.Button11SelectState
                   Case 12 : Return GetsujiSelector1.Button12SelectState
                   Case 13 : Return GetsujiSelector1.Button13SelectState
                   Case 14 : Return GetsujiSelector1.Button14SelectState
                   Case 15 : Return GetsujiSelector1.Button15SelectState
                   Case 16 : Return GetsujiSelector1.Button16SelectState
               End Select
           End Get
           Set(ByVal value As Boolean)
               ' The setter silently ignores indexes outside 1 to 16.
               Select Case tsukisu
                   Case 1 : GetsujiSelector1.Button01SelectState = value
                   Case 2 : GetsujiSelector1.Button02SelectState = value
                   Case 3 : GetsujiSelector1.Button03SelectState = value
                   Case 4 : GetsujiSelector1.Button04SelectState = value
                   Case 5 : GetsujiSelector1.Button05SelectState = value
                   Case 6 : GetsujiSelector1.Button06SelectState = value
                   Case 7 : GetsujiSelector1.Button07SelectState = value
                   Case 8 : GetsujiSelector1.Button08SelectState = value
                   Case 9 : GetsujiSelector1.Button09SelectState = value
                   Case 10 : GetsujiSelector1.Button10SelectState = value
                   Case 11 : GetsujiSelector1.Button11SelectState = value
                   Case 12 : GetsujiSelector1.Button12SelectState = value
                   Case 13 : GetsujiSelector1.Button13SelectState = value
                   Case 14 : GetsujiSelector1.Button14SelectState = value
                   Case 15 : GetsujiSelector1.Button15SelectState = value
                   Case 16 : GetsujiSelector1.Button16SelectState = value
               End Select
           End Set
       End Property

       ''' <summary>
       ''' 月数ボタン確定状態
       ''' </summary>
       Protected ReadOnly Property GetsujiButtonDecisionState(ByVal tsukisu As Integer) As ZaiFwGetsujiSelector.TsukiState
           Get
               ' Maps positions 1 to 16 to each button's decision state. For any other index no
               ' Case matches, and the getter returns the zero value of
               ' ZaiFwGetsujiSelector.TsukiState.
               Select Case tsukisu
                   Case 1 : Return GetsujiSelector1.Button01DecisionState
                   Case 2 : Return GetsujiSelector1.Button02DecisionState
                   Case 3 : Return GetsujiSelector1.Button03DecisionState
                   Case 4 : Return GetsujiSelector1.Button04DecisionState
                   Case 5 : Return GetsujiSelector1.Button05DecisionState
                   Case 6 : Return GetsujiSelector1.Button06DecisionState
                   Case 7 : Return GetsujiSelector1.Button07DecisionState
                   Case 8 : Return GetsujiSelector1.Button08DecisionState
                   Case 9 : Return GetsujiSelector1.Button09DecisionState
                   Case 10 : Return GetsujiSelector1.Button10DecisionState
                   Case 11 : Return GetsujiSelector1.Button11DecisionState
                   Case 12 : Return GetsujiSelector1.Button12DecisionState
                   Case 13 : Return GetsujiSelector1.Button13DecisionState
                   Case 14 : Return GetsujiSelector1.Button14DecisionState
                   Case 15 : Return GetsujiSelector1.Button15DecisionState
                   Case 16 : Return GetsujiSelector1.Button16DecisionState
               End Select
           End Get
       End Property

       ''' <summary>
       ''' 分算実施フラグ
       ''' False:行単位の分算未実施 True:行単位の分算済実施
       ''' </summary>
       Protected Property IsAddedBunsan() As Boolean
           Get
               Return m_isAddedBunsan
           End Get
           Set(ByVal value As Boolean)
               ' The setter stores the value without side effects. It is up to callers to reset
               ' the flag when a row's bunsan state changes.
               m_isAddedBunsan = value
           End Set
       End Property

       ''' <summary>
       ''' 仕訳入力開始月
       ''' </summary>
       Protected ReadOnly Property ShiwakeInputStartMonth() As Integer
           Get
               ' Row 0 of BasicInfoData.M_ZaiBasicInfo must exist. FromTsukisu and ToTsukisu pass
               ' this value to the tsukisu conversion on the hidden-selector path.
               Return Me.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki
           End Get
       End Property

       ''' <summary>
       ''' マルチロー行高さ
       ''' </summary>
       Protected Property MRowHeight() As Integer
           Get
               Return m_mRowHeight
           End Get
           Set(value As Integer)
               ' The setter stores the height without side effects.
               m_mRowHeight = value
           End Set
       End Property

       ''' <summary>
       ''' 仕訳情報ID
       ''' </summary>
       Protected Property JishoID() As Integer
           Get
               Return m_JishoID
           End Get
           Set(value As Integer)
               ' The setter stores the ID without side effects.
               m_JishoID = value
           End Set
       End Property

       ''' <summary>
       ''' 仕訳情報利用区分
       ''' </summary>
       Protected Property JishoInyoKbn() As Boolean
           Get
               Return m_JishoInyoKbn
           End Get
           Set(value As Boolean)
               ' The field is stored first, so CloseInfoPanel and the enabling calls below already
               ' see the new value.
               m_JishoInyoKbn = value

               ' The info panel is closed only when the flag turns off while the panel is visible.
               ' Turning the flag on leaves an open panel open.
               If pnlInfo.Visible AndAlso Not m_JishoInyoKbn Then
                   CloseInfoPanel()
               End If

               ' The filter and the list menu are enabled as the inverse of the flag. For example,
               ' assigning True disables both, and assigning False enables both again. Both calls
               ' run on every assignment, even when the value has not changed.
               SetShiwakeFilterEnabled(Not m_JishoInyoKbn)
               ' dgdShiwakeList returns Nothing unless a derived form overrides it, so this call
               ' receives whatever grid the override supplies.
               SetEnabledShiwakeListMenu(dgdShiwakeList, Not m_JishoInyoKbn)
           End Set
       End Property

       Protected Property IsJishoShiwakeStackerMode() As Boolean

       ''' <summary>
       ''' 仕訳情報入力可能レコード数
       ''' </summary>
       Protected Property JishoInyoMaxRecodCount() As Integer

       ''' <summary>
       ''' 仕訳情報伝票番号自動採番区分
       ''' True:自動採番 False: 採番区分なし
       ''' </summary>
       Protected Property JishoDenpyoNumberNumbering() As Boolean

       ''' <summary>
       ''' 分算入力時の最大入力順序番号を算出する
       ''' </summary>
       Protected ReadOnly Property BunsanMaxInputSortNumber() As Integer
           Get
               ' The result starts at 0 and stays 0 whenever main input or sub input is active.
               Dim b As Integer = 0
               If Not Me.MainInputKbn AndAlso Not Me.SubInputKbn Then
                   ' Only when neither input mode is active is a stored maximum chosen by period.
                   ' For example, KiKbn Toki returns m_BunsanTokiMaxInputSortNumber, and any other
                   ' period returns m_BunsanYokukiMaxInputSortNumber.
                   If Me.KiKbn = ZaiFwConst.KiKbn.Toki Then
                       '当期の場合
                       b = m_BunsanTokiMaxInputSortNumber
                   Else
                       '翌期の場合
                       b = m_BunsanYokukiMaxInputSortNumber
                   End If
               End If
               Return b
           End Get
       End Property

       ''' <summary>
       ''' 会計期間の仕訳区分のオプションライセンスが「2.7以降で使用可能」かを返す
       ''' </summary>
       ''' <value>True:2.7以降で使用可能 False:2.6まで</value>
       ''' <returns>True:2.7以降で使用可能 False:2.6まで</returns>
       Protected ReadOnly Property HasOptionLicenceVer27() As Boolean
           Get
               ' Returns the cached field as it stands. This property itself never computes or
               ' refreshes it.
               Return m_HasOptionLicenceVer27
           End Get
       End Property

       ''' <summary>
       ''' 仕訳金額がゼロの場合の入力可否を返す
       ''' </summary>
       ''' <returns>ZaiFwShiwakeKingakuInputControlData.ShiwakeKingakuZeroInputKbn</returns>
       Protected ReadOnly Property ShiwakeKingakuZeroInputKbn() As Boolean
           Get
               ' Delegates to m_ShiwakeKingakuInputControlData, which must already be assigned
               ' before this property is read.
               Return Me.m_ShiwakeKingakuInputControlData.ShiwakeKingakuZeroInputKbn
           End Get
       End Property

       ''' <summary>
       ''' 仕訳金額がマイナス値の場合の入力可否を返す
       ''' </summary>
       ''' <returns>ZaiFwShiwakeKingakuInputControlData.ShiwakeKingakuMinusInputKbn</returns>
       Protected ReadOnly Property ShiwakeKingakuMinusInputKbn() As Boolean
           Get
               ' Like the zero-amount flag, this depends on m_ShiwakeKingakuInputControlData
               ' having been assigned.
               Return Me.m_ShiwakeKingakuInputControlData.ShiwakeKingakuMinusInputKbn
           End Get
       End Property

       ''' <summary>
       ''' 領収証連動入力の背景色
       ''' </summary>
       ''' <value>DodgerBlue</value>
       ''' <returns>DodgerBlue</returns>
       Protected ReadOnly Property ReceiptMeisaiBackColor() As Color
           Get
               ' A fixed colour that does not follow isFormColorChange, so receipt-linked rows
               ' keep it in every colour mode.
               Return System.Drawing.Color.DodgerBlue
           End Get
       End Property

       ''' <summary>
       ''' 銀行連動入力の背景色
       ''' </summary>
       ''' <value>Green</value>
       ''' <returns>Green</returns>
       Protected ReadOnly Property BankMeisaiBackColor() As Color
           Get
               ' A fixed colour, independent of isFormColorChange, in the same way as the receipt
               ' colour.
               Return System.Drawing.Color.Green
           End Get
       End Property

       ''' <summary>
       ''' 銀行連動ファイル取込の背景色
       ''' </summary>
       ''' <value>MediumOrchid</value>
       ''' <returns>MediumOrchid</returns>
       Protected ReadOnly Property BankFileMeisaiBackColor() As Color
           Get
               ' A fixed colour used for bank file rows, kept separate from the bank-linked colour
               ' so the two sources can be told apart.
               Return System.Drawing.Color.MediumOrchid
           End Get
       End Property

       ''' <summary>
       ''' 現在入力中の仕訳が領収証マスタに連動している仕訳か返す
       ''' </summary>
       ''' <value>True:領収証明細からの仕訳を入力中である Fasle:領収証明細からの仕訳を入力中ではない</value>
       ''' <returns>True:領収証明細からの仕訳を入力中である Fasle:領収証明細からの仕訳を入力中ではない</returns>
       Private Property IsCurrentInputReceiptMeisai() As Boolean
           Get
               Return _IsCurrentInputReceiptMeisai
           End Get
           Set(value As Boolean)
               ' A private flag with no side effects on assignment.
               _IsCurrentInputReceiptMeisai = value
           End Set
       End Property

       ''' <summary>
       ''' 入力設定ボタン選択時に、仕訳情報フォームより入力設定情報が更新されているか返す
       ''' </summary>
       ''' <value>True:入力設定情報が更新された False:入力設定情報が更新されていない</value>
       ''' <returns>True:入力設定情報が更新された False:入力設定情報が更新されていない</returns>
       Friend Property IsUpdateInputSettei() As Boolean
           Get
               ' Declared Friend, so other code in the same assembly can read and reset it after
               ' the input-settings form returns.
               Return _IsUpdateInputSettei
           End Get
           Set(value As Boolean)
               _IsUpdateInputSettei = value
           End Set
       End Property

       ''' <summary>
       ''' 仕訳区分設定ボタン選択時に、仕訳区分設定情報が更新されているか返す
       ''' </summary>
       ''' <value>True:入力設定情報が更新された False:入力設定情報が更新されていない</value>
       ''' <returns>True:入力設定情報が更新された False:入力設定情報が更新されていない</returns>
       Friend Property IsUpdateZeigakuShiwakeAutoKbn() As Boolean
           Get
               ' Also Friend, for the same exchange with other forms in the assembly.
               Return _IsUpdateZeigakuShiwakeAutoKbn
           End Get
           Set(value As Boolean)
               _IsUpdateZeigakuShiwakeAutoKbn = value
           End Set
       End Property

       ''' <summary>
       ''' 現在、連続検索状態を示す
       ''' </summary>
       ''' <value>True:連続検索状態 false:連続検索状態ではない</value>
       ''' <returns>True:連続検索状態 false:連続検索状態ではない</returns>
       Public Property IsRenzokuSearch() As Boolean
           Get
               Return m_IsRenzokuSearch
           End Get
           Set(value As Boolean)

               ' The change test is computed before the field is overwritten. Afterwards it could
               ' no longer be determined.
               Dim isChanged As Boolean = Not (m_IsRenzokuSearch = value)

               m_IsRenzokuSearch = value

               ' Label visibility follows the value on every assignment, even when the value has
               ' not changed.
               lblRenzokuSearch.Visible = value

               ' Highlights and captions are touched only when the state actually flips, so
               ' repeated assignments of the same value leave the function keys alone.
               If isChanged Then
                   ' F8, F9, F11 and F12 are highlighted together while continuous search is on.
                   ' F10 is not touched.
                   uclBaseFunction.F8Highlight = value
                   uclBaseFunction.F9Highlight = value

                   uclBaseFunction.F11Highlight = value
                   uclBaseFunction.F12Highlight = value

                   ' The F8, F9 and F11 captions are cleared and F12 is set to "終了" in both
                   ' directions. The on and off states therefore share the same captions and
                   ' differ only in highlighting.
                   SetFunction(FunctionType.F8Key, String.Empty)
                   SetFunction(FunctionType.F9Key, String.Empty)

                   SetFunction(FunctionType.F11Key, String.Empty)
                   SetFunction(FunctionType.F12Key, "終了")

               End If


               ' Turning the mode off discards the pattern instruction and resets the pattern name
               ' to String.Empty.
               If Not value Then

                   Me.RenzokuSearchShiji = Nothing
                   Me.RenzokuSearchPatternName = String.Empty

               Else

                   ' Turning the mode on refreshes the label text from RenzokuSearchStatus, and
                   ' this runs on every True assignment, not only on a change.
                   SetRenzokuSearchLabel(RenzokuSearchStatus)

               End If
           End Set
       End Property

       ''' <summary>
       ''' 検索時の仕訳枝番配列
       ''' </summary>
       Public Property RenzokuSearchNumberList() As Integer()
           Get
               Return m_RenzokuSearchNumberList
           End Get
           Set(value As Integer())
               ' Replacing the list also resets the traversal position to 0, so the next step
               ' starts from the first element of the new array.
               m_RenzokuSearchNumberList = value
               m_RenzokuSearchPosition = 0
           End Set
       End Property

       ''' <summary>
       ''' 連続検索パターン指示
       ''' </summary>
       ''' <value>連続検索パターン指示</value>
       ''' <returns>連続検索パターン指示</returns>
       Public Property RenzokuSearchShiji() As ZaiNikkiChoRenzokuSearchPatternData

       ''' <summary>
       ''' 連続検索パターン名
       ''' </summary>
       ''' <value>連続検索パターン名</value>
       ''' <returns>連続検索パターン名</returns>
       Public Property RenzokuSearchPatternName() As String = String.Empty

       ''' <summary>
       ''' 連続検索ラベル設定フラグ
       ''' </summary>
       Private Property isSetRenzokuSearchLabel() As Boolean
           Get
               Return m_isSetRenzokuSearchLabel
           End Get
           Set(value As Boolean)
               m_isSetRenzokuSearchLabel = value
               ' Only a False assignment clears the label text. Assigning True does not write any
               ' text.
               If Not value Then
                   SetRenzokuSearchLabel(String.Empty)
               End If
           End Set
       End Property

       ''' <summary>
       ''' 仕訳日記帳表示用データビュー
       ''' </summary>
       Protected Overridable Property ShiwakeDataView() As System.Data.DataView

       ''' <summary>
       ''' 記票前インプラントガイド
       ''' </summary>
       ''' <value>インプラントガイド</value>
       ''' <returns>インプラントガイド</returns>
       Protected Property StackerBeforeImplantGuide() As ZaiFwImplantGuideBase

       ''' <summary>
       ''' 記票前インデックス
       ''' </summary>
       ''' <value>インデックス</value>
       ''' <returns>インデックス</returns>
       Protected Property StackerBeforeIndex() As Integer

       ''' <summary>
       ''' 記票前コントロールキー
       ''' </summary>
       ''' <value>コントロールキー</value>
       ''' <returns>コントロールキー</returns>
       Protected Property StackerBeforeControl() As String

       ''' <summary>
       ''' マルチロー：仕訳リスト
       ''' </summary>
       Protected Overridable ReadOnly Property dgdShiwakeList() As JalnorexMultiRowSheetEx
           Get
               ' The base class supplies no grid. Derived forms must override this property for
               ' the JishoInyoKbn setter and other users to get a real list.
               Return Nothing
           End Get
       End Property

#End Region

#End Region

#Region "メソッド"

       ''' <summary>
       ''' 帳票UI管理IDから帳票インデックスを取得します
       ''' </summary>
       ''' <param name="targetChoboUIKanriID"></param>
       ''' <returns>帳票インデックス(見つからない時は' - 1')</returns>
       Protected Function GetChoboDenpyoIndex(ByVal targetChoboUIKanriID As Integer) As Integer
           ' Searches C_ZaiChoboInfo row by row and returns the first row whose ChoboUIKanriID
           ' equals the target. For example, if the target ID sits in the third row, the method
           ' returns 2. Duplicate IDs resolve to the earliest row.
           For count As Integer = 0 To ShiwakeInterfaceData.ChoboInfoDs.C_ZaiChoboInfo.Count - 1
               If targetChoboUIKanriID.Equals(ShiwakeInterfaceData.ChoboInfoDs.C_ZaiChoboInfo(count).ChoboUIKanriID) Then
                   Return count
               End If
           Next
           ' Returns -1 when no row matches, which includes an empty C_ZaiChoboInfo table.
           Return -1
       End Function

#End Region

   End Class
