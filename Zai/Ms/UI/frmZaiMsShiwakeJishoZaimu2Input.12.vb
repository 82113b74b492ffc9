' Loads one JishoID's detail rows through ZaiMsShiwakeJishoZaimu2InputBusinessLogicGW, shows them
' in the dgdShiwakeJishoMeisai grid and copies a chosen row into the Kari and Kashi entry
' controls. GetDataFromDataBase reads JishoID, TransitionKbn and TannitsuDenpyo, which
' GetDataFromDataHolder fills from the holder, so the holder step has to come first. InitForm and
' RefreshForm set CurrentMeisaiIndex to the row count, so the entry area starts on a new row after
' the last one. ShowInputAreaByIndex picks Add, Insert or Edit mode and passes the row to
' ShowInputAreaShiwakeJishoMeisai. DeleteShiwakeDenpyo removes a row, then renumbers the following
' rows' MeisaiID and KanriMeisaiID.
Option Strict Off
Option Explicit On
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinTabStrip
Imports Infragistics.Win.UltraWinTabs
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.Editors
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.WinFormsEditors
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.UI
Imports System.Linq.Enumerable
Imports System.Data.DataTableExtensions
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class frmZaiMsShiwakeJishoZaimu2Input
    Inherits Fw.UI.frmZaiFwShiwakeInputBase

    '*******************************************************************************
    '
    '    <機能> ガイドの非表示
    '
    '*******************************************************************************

    Private Sub HideGuide()
        ' Hides each of the eight guides in turn, whichever one is showing.
        KamokuGuide.HideGuide()
        HojoGuide.HideGuide()
        BumonGuide.HideGuide()
        ShohizeiGuide.HideGuide()
        RensoTekiyoGuide.HideGuide()
        KeyTekiyoGuide.HideGuide()
        CodeTekiyoGuide.HideGuide()
        TorihikisakiGuide.HideGuide()
    End Sub

    '*******************************************************************************
    '
    '    <機能> 画面の初期化
    '
    '*******************************************************************************
    Private Sub InitForm()

        PanelSizeSetting()

        '仕訳明細表の非表示と再表示
        dgdShiwakeJishoMeisai.Redraw = False
        ' Binding is switched to Immediate before ReBindShiwakeDenpyo fills the grid further down.
        dgdShiwakeJishoMeisai.DataBindingMode = DataBindingMode.Immediate
        ' Pointing one past the last row selects the Add position: with 5 rows the index becomes
        ' 5, which ShowInputAreaByIndex treats as a new row.
        Me.CurrentMeisaiIndex = ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count

        '仕訳傳票の設定
        If Me.isFormColorChange = True Then
            ' The live template is not edited directly: a clone is changed, saved to a
            ' MemoryStream and loaded back into the grid with LoadTemplate, so the new colors and
            ' borders replace the grid's template as a whole.
            Dim template As GrapeCity.Win.ElTabelle.Template = CType(dgdShiwakeJishoMeisai.Template.Clone, GrapeCity.Win.ElTabelle.Template)
            template.Cells.BackColor = formBackColor
            template.Cells.ForeColor = formForeColor
            ' A thin border is first drawn around every cell of the block, and the double
            ' right-hand lines that follow overwrite it on the chosen cells only.
            template.Cells.SetBorder(New TRange(0, 0, 11, 2), New BorderLine(formSingleBorderColor, BorderLineStyle.Thin), Borders.All)        '縦罫線
            template.Cells.SetBorder(New TRange(1, 0, 1, 2), New BorderLine(formSingleBorderColor, BorderLineStyle.Double), Borders.Right)     '縦罫線
            template.Cells.SetBorder(New TRange(6, 0, 6, 2), New BorderLine(formSingleBorderColor, BorderLineStyle.Double), Borders.Right)     '縦罫線
            template.Cells.SetBorder(New TRange(11, 0, 11, 1), New BorderLine(formSingleBorderColor, BorderLineStyle.Double), Borders.Right)   '縦罫線
            template.Cells.SetBorder(New TRange(11, 2, 11, 2), New BorderLine(formSingleBorderColor, BorderLineStyle.Double), Borders.Right)   '縦罫線
            template.Cells.SetBorder(New TRange(12, 0, 12, 1), New BorderLine(formSingleBorderColor, BorderLineStyle.Double), Borders.Right)   '縦罫線
            template.Cells.SetBorder(New TRange(12, 2, 12, 2), New BorderLine(formSingleBorderColor, BorderLineStyle.Double), Borders.Right)   '縦罫線

            Dim c As Editors.NumberEditor
            Dim Col As Integer
            template.Cells.EdgeLine = New GridLine(GridLineStyle.Thin, formSingleBorderColor)
            ' Cells (11,0) and (11,2) hold NumberEditor instances, so negative amounts there show
            ' in formForeColor rather than the editor's own negative color. The edited editor is
            ' assigned back so the change is part of the saved template.
            For Each Col In New Integer() {0, 2}
                c = template.Cells(11, Col).Editor
                c.NegativeColor = formForeColor     ' 負の数のフォントカラー
                template.Cells(11, Col).Editor = c
            Next
            Dim ms As New System.IO.MemoryStream()
            GrapeCity.Win.ElTabelle.TemplateFileProcessor.Save(ms, template)
            dgdShiwakeJishoMeisai.LoadTemplate(ms)
        End If

        ' Rebinding happens while Redraw is False, so the grid repaints once when Redraw is set
        ' back to True.
        ReBindShiwakeDenpyo(False)
        dgdShiwakeJishoMeisai.Redraw = True

        '仕訳明細表欄の設定
        SetShiwakeJishoArea()
        '仮登録エリアの初期化
        InitInputArea()
        'ファンクションキーの初期化
        InitFunctionKey()
        'ガイドの設定
        ReAssignmentGuide()

        ' Without TransitionKbn, SF7 is available, SF12 only when IsAllClose is set, and F7 is
        ' cleared. With TransitionKbn, only F7 is offered and both shifted keys are cleared.
        If Not TransitionKbn Then
            'F7:確定、SF7:仮登録
            SetFunction(FunctionType.SF7Key, "")
            If IsAllClose Then
                SetFunction(FunctionType.SF12Key, "")
            Else
                ClearFunction(FunctionType.SF12Key)
            End If
            ClearFunction(FunctionType.F7Key)
        Else
            'F7:確定
            ClearFunction(FunctionType.SF7Key)
            ClearFunction(FunctionType.SF12Key)
            SetFunction(FunctionType.F7Key, "")
        End If

        '期区分初期化処理
        GetsujiSelectorKiKbn = ZaiFwConst.KiKbn.Zaimu2

    End Sub

    '*******************************************************************************
    '   <機能> 画面の初期化
    '*******************************************************************************
    Private Sub RefreshForm()

        ' Lighter than InitForm: the template, function keys and guides are left alone, and only
        ' the grid and the entry area are reset to the Add position after the last row.
        Me.CurrentMeisaiIndex = ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count
        dgdShiwakeJishoMeisai.Redraw = False
        '仕訳明細表の再表示
        ReBindShiwakeDenpyo(False)
        dgdShiwakeJishoMeisai.Redraw = True

        '仮登録エリアの初期化
        InitInputArea()
        'ガイドで早く表示される不具合対策のため　20091217 start
        ScrollDenpyo(vsbDenpyoIchiran.Maximum)
        'ガイドで早く表示される不具合対策のため　20091217 end
        'カーソルを「勘定科目コード」へ
        uclKariKamokuCode.Focus()
    End Sub

    '*******************************************************************************
    '   <機能> 仮登録エリアの初期化
    '*******************************************************************************
    Private Sub InitInputArea()

        ' Mode is set to Add before ReSetInputArea, so the controls are reset for a new row.
        CurrentInputAreaMode = InputAreaMode.Add
        ReSetInputArea()
    End Sub

    '*******************************************************************************
    '    <機能> 仮登録エリアをセット
    '*******************************************************************************
    Private Sub ReSetInputArea()

        '勘定補助コードの制御
        uclKariHojoCode.Enabled = False
        ' The Hojo and Bumon codes on both sides start disabled, and nothing in this method
        ' enables them again.
        uclKariBumonCode.Enabled = False
        '勘定補助コードの制御
        uclKashiHojoCode.Enabled = False
        uclKashiBumonCode.Enabled = False

        ' Clearing IsOverWrite marks the tax amount as not typed over by hand.
        ' ShowInputAreaShiwakeJishoMeisai restores the flag from the row's IsZeigakuOverWrite.
        txtShohizeigaku.IsOverWrite = False

        SetShohizeiInputArea()
    End Sub

    '*******************************************************************************
    '    <機能> 消費税エリアの作成
    '*******************************************************************************
    Private Sub SetShohizeiInputArea()
        ' All eight tax code controls, on both sides, are enabled or disabled together according
        ' to IsUseShohizei.
        If IsUseShohizei Then
            '消費税を使用する設定の場合'
            uclKariInputKbn.Enabled = True
            uclKariZeiritsuKbn.Enabled = True
            uclKariKazeiKbn.Enabled = True
            uclKariSeikyuKbn.Enabled = True
            uclKashiInputKbn.Enabled = True
            uclKashiZeiritsuKbn.Enabled = True
            uclKashiKazeiKbn.Enabled = True
            uclKashiSeikyuKbn.Enabled = True
        Else
            '消費税を使用しない設定の場合'
            uclKariInputKbn.Enabled = False
            uclKariZeiritsuKbn.Enabled = False
            uclKariKazeiKbn.Enabled = False
            uclKariSeikyuKbn.Enabled = False
            uclKashiInputKbn.Enabled = False
            uclKashiZeiritsuKbn.Enabled = False
            uclKashiKazeiKbn.Enabled = False
            uclKashiSeikyuKbn.Enabled = False
            ' When tax is not used the values are also set to DBNull, so codes loaded from an
            ' earlier row do not remain in disabled controls.
            uclKariInputKbn.DBValue = System.DBNull.Value
            uclKariZeiritsuKbn.DBValue = System.DBNull.Value
            uclKariKazeiKbn.DBValue = System.DBNull.Value
            uclKariSeikyuKbn.DBValue = System.DBNull.Value
            uclKashiInputKbn.DBValue = System.DBNull.Value
            uclKashiZeiritsuKbn.DBValue = System.DBNull.Value
            uclKashiKazeiKbn.DBValue = System.DBNull.Value
            uclKashiSeikyuKbn.DBValue = System.DBNull.Value
        End If
    End Sub

    '*******************************************************************************
    '    <機能> 入力欄の背景色を設定する
    '*******************************************************************************
    Private Sub SetColorInputArea()

        '貸借共通項目
        uclKariKamokuCode.BackColor = GetSkipColor(False)
        '仮仮コード
        uclKariHojoCode.BackColor = GetSkipColor(False)
        ' With isFormColorChange set, GetSkipColor returns formBackColor for both True and False,
        ' so every field here gets the same color.
        uclKashiKamokuCode.BackColor = GetSkipColor(False)
        uclKashiHojoCode.BackColor = GetSkipColor(False)

        ' Bumon colors follow the same IsUseBumon OrElse IsUseProject test that decides whether
        ' ShowInputAreaShiwakeJishoMeisai loads the Bumon codes.
        If IsUseBumon OrElse IsUseProject Then
            uclKariBumonCode.BackColor = GetSkipColor(False)
            uclKashiBumonCode.BackColor = GetSkipColor(False)
        End If

        If IsUseShohizei Then
            '消費税を使用する設定の場合
            '仮仮消費税欄
            uclKariInputKbn.BackColor = GetSkipColor(True)
            uclKariZeiritsuKbn.BackColor = GetSkipColor(True)
            uclKariKazeiKbn.BackColor = GetSkipColor(True)

            uclKashiInputKbn.BackColor = GetSkipColor(True)
            uclKashiZeiritsuKbn.BackColor = GetSkipColor(True)
            uclKashiKazeiKbn.BackColor = GetSkipColor(True)
        End If

        '摘要
        uclTekiyo.BackColor = GetSkipColor(False)

        '消費税請求区分の設定 (共通処理なので他のトランザクション入力の通常入力・登録処理に反映必須) 20170829
        SetSeikyuKbnBackColor(uclKariSeikyuKbn, True, uclKariKazeiKbn.DBValue)
        SetSeikyuKbnBackColor(uclKashiSeikyuKbn, True, uclKashiKazeiKbn.DBValue)
    End Sub

    ''' <summary>
    ''' SetColorInputArea repaints every field in its resting color, which also covers the focused
    ''' one. This method gives the active control its focus color again. A JalnorexNumericEditor
    ''' uses its own FocusBackColor, the other listed editor types use the form's FocusBackColor,
    ''' and other controls are left as they are.
    ''' </summary>
    Private Sub SetActiveControlBackColor()

        If TypeOf (Me.ActiveControl) Is JalnorexNumericEditor Then

            Dim numericEditor As JalnorexNumericEditor
            numericEditor = CType(Me.ActiveControl, JalnorexNumericEditor)
            numericEditor.BackColor = numericEditor.FocusBackColor

        ElseIf TypeOf (Me.ActiveControl) Is ZaiFwSwKamokuIDTextEditor Then

            Dim swKamokuIDTextEditor As ZaiFwSwKamokuIDTextEditor
            swKamokuIDTextEditor = CType(Me.ActiveControl, ZaiFwSwKamokuIDTextEditor)
            swKamokuIDTextEditor.BackColor = Me.FocusBackColor

        ElseIf TypeOf (Me.ActiveControl) Is ZaiFwSwHojoIDTextEditor Then

            Dim swHojoIDTextEditor As ZaiFwSwHojoIDTextEditor
            swHojoIDTextEditor = CType(Me.ActiveControl, ZaiFwSwHojoIDTextEditor)
            swHojoIDTextEditor.BackColor = Me.FocusBackColor

        ElseIf TypeOf (Me.ActiveControl) Is ZaiFwSwBumonIDTextEditor Then

            Dim swBumonIDTextEditor As ZaiFwSwBumonIDTextEditor
            swBumonIDTextEditor = CType(Me.ActiveControl, ZaiFwSwBumonIDTextEditor)
            swBumonIDTextEditor.BackColor = Me.FocusBackColor

        ElseIf TypeOf (Me.ActiveControl) Is ZaiFwSwInputKbnTextEditor Then

            Dim swInputKbnTextEditor As ZaiFwSwInputKbnTextEditor
            swInputKbnTextEditor = CType(Me.ActiveControl, ZaiFwSwInputKbnTextEditor)
            swInputKbnTextEditor.BackColor = Me.FocusBackColor

        ElseIf TypeOf (Me.ActiveControl) Is ZaiFwSwZeiRitsuKbnTextEditor Then

            Dim swZeiRitsuKbnTextEditor As ZaiFwSwZeiRitsuKbnTextEditor
            swZeiRitsuKbnTextEditor = CType(Me.ActiveControl, ZaiFwSwZeiRitsuKbnTextEditor)
            swZeiRitsuKbnTextEditor.BackColor = Me.FocusBackColor

        ElseIf TypeOf (Me.ActiveControl) Is ZaiFwSwKazeiKbnTextEditor Then

            Dim swKazeiKbnTextEditor As ZaiFwSwKazeiKbnTextEditor
            swKazeiKbnTextEditor = CType(Me.ActiveControl, ZaiFwSwKazeiKbnTextEditor)
            swKazeiKbnTextEditor.BackColor = Me.FocusBackColor

        ElseIf TypeOf (Me.ActiveControl) Is ZaiFwSwTekiyoTextEditor Then

            Dim swTekiyoKbnTextEditor As ZaiFwSwTekiyoTextEditor
            swTekiyoKbnTextEditor = CType(Me.ActiveControl, ZaiFwSwTekiyoTextEditor)
            swTekiyoKbnTextEditor.BackColor = Me.FocusBackColor

        End If

    End Sub
    '*******************************************************************************
    '    <機能> データを取得
    '*******************************************************************************
    '/* ↓------------- 変更履歴No013 20100210 --------------↓ */
    Private Sub GetDataFromDataHolder()
        ' CType raises InvalidCastException if the holder carries a different type.
        m_ShiwakeJishoZaimu2InputHolder = CType(m_ShiwakeInputBaseDataHolder.DataHolder, ZaiMsShiwakeJishoZaimu2InputHolder)

        JishoID = m_ShiwakeJishoZaimu2InputHolder.JishoID
        TransitionKbn = m_ShiwakeJishoZaimu2InputHolder.TransitionKbn
        IsAllClose = m_ShiwakeJishoZaimu2InputHolder.IsAllClose
        '2010.02.03 TannitsuDenpyo (さかのぼり処理用の情報)
        TannitsuDenpyo = m_ShiwakeJishoZaimu2InputHolder.TannitsuDenpyo
    End Sub
    '/* ↑------------- 変更履歴No013 20100210 --------------↑ */

    '*******************************************************************************
    '    <機能> データを取得
    '*******************************************************************************
    Private Sub GetDataFromDataBase()
        Dim ReturnResultData As ZaiMsShiwakeJishoZaimu2InputResultData
        Dim ActGW As New ZaiMsShiwakeJishoZaimu2InputBusinessLogicGW
        ReturnResultData = ActGW.GetData(UserContext, JishoID)

        '有効日付
        ValidDate = ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, ZaiFwConst.KiKbn.Zaimu2)

        '仕訳自動生成設定の取得（共通処理なので他のトランザクション入力の通常入力・登録処理に反映必須）20170830
        GetShiwakeJishoSeikyuKbnData()
        ShiwakeJishoData = ReturnResultData.ZaiShiwakeJisho
        ShiwakeJishoMeisaiView = ReturnResultData.VZaiShiwakeJishoMeisai
        '新規の場合
        If JishoID = 0 Then
            ' For a new dictionary the next ID is the largest JishoID among rows with
            ' EntryStyleKbn = 0, plus one: a maximum of 12 gives 13.
            m_NewJishoID = NullReplace.NInt(ShiwakeJishoData.M_ZaiShiwakeJisho.Compute("MAX(JishoID)", "EntryStyleKbn = 0")) + 1
        End If

        ' KanriMeisaiID is the next free MeisaiID: rows 1 to 4 give 5. ShowInputAreaByIndex uses
        ' it for a row added at the end, and DeleteShiwakeDenpyo lowers it by one.
        KanriMeisaiID = NullReplace.NInt(ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Compute("MAX(MeisaiID)", String.Empty)) + 1

        '転記の場合
        If TransitionKbn Then
            ' The import runs after KanriMeisaiID has been computed from the loaded rows.
            ImportShiwakeJishoMeisai(TannitsuDenpyo)
        End If
    End Sub

    '*******************************************************************************
    '   <機能> BackColor再設定関数
    '*******************************************************************************
    Private Function GetSkipColor(ByVal isSkip As Boolean) As Color
        ' Skip fields get a fixed light tint and other fields the system window color, unless
        ' isFormColorChange overrides both with formBackColor.
        If Me.isFormColorChange = True Then
            Return formBackColor
        Else
            If isSkip Then
                '紐づけなし、またはスキップ不可の時の色（田）
                Return Color.FromArgb(226, 244, 246)
            Else
                Return SystemColors.Window
            End If
        End If
    End Function

    '*******************************************************************************
    '   <機能> 指定したINDEXの仕訳明細を仮登録エリアに設定する
    '*******************************************************************************
    '/* ↓------------- 変更履歴No007 【質問院】月締めをおこなってからの異期仕訳を修正 20100219 --------------↓ */
    Private Sub ShowInputAreaByIndex(ByVal index As Integer, Optional ByVal isInsertMode As Boolean = False)
        ' Three cases decide the row and the mode. In insert mode a blank row gets MeisaiID index
        ' + 1, so index 2 gives 3. An index at or past Count gives a blank row numbered
        ' KanriMeisaiID in Add mode, with CurrentMeisaiIndex clamped to Count (Count 4, index 9
        ' gives 4). Otherwise the existing row is edited in place.
        Dim rowShiwakeJishoMeisai As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow
        If isInsertMode Then
            rowShiwakeJishoMeisai = Me.NewShiwakeJishoMeisaiRow()
            rowShiwakeJishoMeisai.MeisaiID = index + 1
            CurrentInputAreaMode = InputAreaMode.Insert
            CurrentMeisaiIndex = index
        Else
            If ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count <= index Then
                rowShiwakeJishoMeisai = Me.NewShiwakeJishoMeisaiRow()
                rowShiwakeJishoMeisai.MeisaiID = KanriMeisaiID
                CurrentInputAreaMode = InputAreaMode.Add
                CurrentMeisaiIndex = ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count
            Else
                rowShiwakeJishoMeisai = ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai(index)
                CurrentInputAreaMode = InputAreaMode.Edit
                CurrentMeisaiIndex = index
            End If
        End If
        '/* ↑------------- 変更履歴No007 【質問院】月締めをおこなってからの異期仕訳を修正 20100219 --------------↑ */
        '仮登録エリアの設定
        ShowInputAreaShiwakeJishoMeisai(rowShiwakeJishoMeisai)

        'ファンクションキーの初期化
        InitFunctionKey()
        ' 消費税を使用
        SetShohizeiInputArea()
        '//金額エリアの非表示または表示↓   ご指摘No.0455▼
        '再押下 金額を非表示にしている状態で、自動的に表示する
        KingakuAreaControl(True)
        '//金額エリアの非表示または表示↑   ご指摘No.0455▲
        SetColorInputArea()

        SetActiveControlBackColor()

        '\\表示中のガイドの種類を取得する
        If (uclTekiyo.IsShowGuide) AndAlso TypeOf (CurrentImplantGuide) Is ZaiFwImplantGuideRensoTekiyo Then

            If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Tokurei) Then
                'おそらくは「適用」の前に要素がきている場合はフォーカスが摘要に移る前にガイド更新処理が動くため
                '適格請求書は設定されていない状態で登録制事業者がガイドに設定されてしまう->ここで設定しなおす必要がある
                If Not RensoTekiyoGuide.IsInvoiceTokurei Then
                    RensoTekiyoGuide.IsInvoiceTokurei = True
                    RensoTekiyoGuide.ShowGuide()
                End If
            Else
                If RensoTekiyoGuide.IsInvoiceTokurei Then
                    RensoTekiyoGuide.IsInvoiceTokurei = False
                    RensoTekiyoGuide.ShowGuide()
                End If
            End If
        End If

        ' 入力欄の「前」の摘要をセットする
        If (0 < CurrentMeisaiIndex) Then
            uclTekiyo.MaeTekiyo = PreShiwakeDenpyo.Tekiyo
        Else
            uclTekiyo.MaeTekiyo = String.Empty
        End If

    End Sub

    '*******************************************************************************
    '   <機能> 仕訳明細を仮登録エリアに設定する
    '*******************************************************************************
    Private Sub ShowInputAreaShiwakeJishoMeisai _
        (ByVal rowShiwakeJishoMeisai As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow)

        '入力値のエラーを表示しない
        ClearErrorInputArea()

        'TabStop制御用の意味
        ClearShohizeiTabStopKbn()

        '仮登録エリアの設定
        lblDisplayMeisaiNumber.Text = CStr(rowShiwakeJishoMeisai.MeisaiID)

        '貸借共通項目
        '勘定科目コード
        uclKariKamokuCode.DBValue = rowShiwakeJishoMeisai.NKariKamokuCode
        '関連項目に設定
        RefleshLinkByKariKamoku(False)

        ' Each Kamoku code is set before its RefleshLink call and before the GetSelectRow calls
        ' below, which read the selected account row to decide whether Hojo applies.
        uclKashiKamokuCode.DBValue = rowShiwakeJishoMeisai.NKashiKamokuCode
        '関連項目に設定
        RefleshLinkByKashiKamoku(False)

        '仮仮コード
        Dim selectedRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        '借方補助項目を設定
        selectedRow = uclKariKamokuCode.GetSelectRow()
        ' A Hojo code is loaded, through its internal ID, only when an account row is selected and
        ' its HojoShiyoKbn is set. With no selected row, or with the flag off, the control is set
        ' to DBNull.
        If Not selectedRow Is Nothing AndAlso selectedRow.HojoShiyoKbn Then
            uclKariHojoCode.SetNaibuIDDBValue(rowShiwakeJishoMeisai.KariHojoNaibuID)
            '関連項目に設定
            RefleshLinkByKariHojo(False, True)
        Else
            uclKariHojoCode.DBValue = System.DBNull.Value
        End If

        '貸方補助項目を設定
        selectedRow = uclKashiKamokuCode.GetSelectRow()

        If Not selectedRow Is Nothing AndAlso selectedRow.HojoShiyoKbn Then
            uclKashiHojoCode.SetNaibuIDDBValue(rowShiwakeJishoMeisai.KashiHojoNaibuID)
            '関連項目に設定
            RefleshLinkByKashiHojo(False, True)
        Else
            uclKashiHojoCode.DBValue = System.DBNull.Value
        End If
        If IsUseBumon OrElse IsUseProject Then
            uclKariBumonCode.DBValue = rowShiwakeJishoMeisai.NKariBumonCode
            uclKashiBumonCode.DBValue = rowShiwakeJishoMeisai.NKashiBumonCode
        End If


        ' When tax is not used the tax controls are not touched here. SetShohizeiInputArea, which
        ' ShowInputAreaByIndex calls next, clears them.
        If IsUseShohizei Then
            '消費税を使用する設定の場合'
            uclKariInputKbn.DBValue = rowShiwakeJishoMeisai.NKariInputKbn
            uclKariZeiritsuKbn.DBValue = rowShiwakeJishoMeisai.NKariZeiritsuKbn
            uclKariKazeiKbn.DBValue = rowShiwakeJishoMeisai.NKariKazeiKbn
            uclKariSeikyuKbn.DBValue = rowShiwakeJishoMeisai.NKariSeikyuKbn
            uclKashiInputKbn.DBValue = rowShiwakeJishoMeisai.NKashiInputKbn
            uclKashiZeiritsuKbn.DBValue = rowShiwakeJishoMeisai.NKashiZeiritsuKbn
            uclKashiKazeiKbn.DBValue = rowShiwakeJishoMeisai.NKashiKazeiKbn
            uclKashiSeikyuKbn.DBValue = rowShiwakeJishoMeisai.NKashiSeikyuKbn
        End If

        '共通処理なのでトランザクション入力の通常入力、登録処理に反映必要 20170829
        '売掛仕入系の免税仕入区分設定時 s
        If CheckSeikyuKbnControlKbn(SeikyuControlKbn.MenzeiShiire) Then
            ' Under MenzeiShiire, an InputKbn of "1" on either side means Kingaku is stored
            ' without tax: Kingaku 1000 and ShohizeiKingaku 100 show 1100 in total and 1000 net.
            ' Otherwise Kingaku already includes the tax, so 1100 and 100 give a net of 1000.
            If rowShiwakeJishoMeisai.KariInputKbn = "1" OrElse rowShiwakeJishoMeisai.KashiInputKbn = "1" Then
                txtKingaku.DBValue = rowShiwakeJishoMeisai.Kingaku + rowShiwakeJishoMeisai.ShohizeiKingaku
                txtZeinukiKingaku.DBValue = rowShiwakeJishoMeisai.Kingaku
            Else
                txtKingaku.DBValue = rowShiwakeJishoMeisai.NKingaku
                txtZeinukiKingaku.DBValue = rowShiwakeJishoMeisai.Kingaku - rowShiwakeJishoMeisai.ShohizeiKingaku
            End If
        Else
            '/* ↓------------- 変更履歴No011 通常の金額処理に合わせる 20100126 --------------↓ */
            txtKingaku.DBValue = rowShiwakeJishoMeisai.NKingaku
            '/* ↑------------- 変更履歴No011 通常の金額処理に合わせる 20100126 --------------↑ */
        End If

        '共通処理のため20170829
        If IsUseShohizei Then
            '消費税を使用する場合
            txtShohizeiKbn.DBValue = rowShiwakeJishoMeisai.NShohizeiTorihikiKbn
            txtShohizeigaku.DBValue = rowShiwakeJishoMeisai.NShohizeiKingaku
            txtShohizeigaku.IsOverWrite = rowShiwakeJishoMeisai.IsZeigakuOverWrite
            '/* ↓------------- 変更履歴No024 金額、既存データ表示時にエリアを隠す処理が行われるバグの修正 20100119 --------------↓ */
            KingakuAreaControl(True)
            '/* ↑------------- 変更履歴No024 金額、既存データ表示時にエリアを隠す処理が行われるバグの修正 20100119 --------------↑ */
        Else
            '消費税を使用しない場合'
            txtShohizeiKbn.DBValue = System.DBNull.Value
            txtShohizeigaku.DBValue = System.DBNull.Value
            txtShohizeigaku.IsOverWrite = False
            ' Without tax the amount box is read-only and skipped by Tab.
            txtShohizeigaku.ViewOnly = True
            '/* ↓------------- 変更履歴No004 入力保留時に消費税額を表示しない  20100209 --------------↓ */
            txtShohizeigaku.TabStop = False
            '/* ↑------------- 変更履歴No004 入力保留時に消費税額を表示しない  20100209 --------------↑ */

            '2022インボイス対応(非表示制御)
            txtZeinukiKingaku.Visible = False
            txtZeinukiKingaku.DBValue = DBNull.Value

            ' With the net-amount box hidden, txtKingaku is centered vertically. The margins are
            ' reset only when the alignment actually changes.
            If txtKingaku.TextVAlign <> GrapeCity.Win.Input.AlignVertical.Middle Then
                txtKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
                txtKingaku.TextMargins = New GrapeCity.Win.Input.Margins(1, 1, 1, 1)
            End If
            '拡張摘要をクリア
            txtKakuchoTekiyo.Text = ""

        End If
        '摘要
        uclTekiyo.DBValue = rowShiwakeJishoMeisai.NTekiyo
        uclTekiyo.ClearFurigana()

        '拡張摘要の設定機能追加
        txtKakuchoTekiyo.DBValue = rowShiwakeJishoMeisai.NTokureiName

        ' An InvoiceNumber of fourteen spaces is shown as NotRegistedInvoiceNumber; any other
        ' value shows NInvoiceNumber.
        txtInvoiceNumber.DBValue = If(rowShiwakeJishoMeisai.InvoiceNumber = Space(14), NotRegistedInvoiceNumber, rowShiwakeJishoMeisai.NInvoiceNumber)

    End Sub

    Private Sub DeleteShiwakeDenpyo()
        ' MeisaiID is treated as the row's one-based position, so MeisaiID - 1 is the index where
        ' the following rows start once the current row is gone.
        Dim deleteRowIndex As Integer = CurrentShiwakeDenpyo.MeisaiID
        '傳票を削除
        ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.RemoveV_ZaiShiwakeJishoMeisaiRow(Me.CurrentShiwakeDenpyo)
        '削除行以降で明細行がある場合
        If deleteRowIndex - 1 < ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count Then
            '整合性をとる
            For idx As Integer = deleteRowIndex - 1 To ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai.Count - 1
                With ShiwakeJishoMeisaiView.V_ZaiShiwakeJishoMeisai(idx)
                    .MeisaiID = .MeisaiID - 1
                End With
            Next
        End If

        ' KanriMeisaiID drops by one as well, so the next added row continues right after the new
        ' last MeisaiID.
        KanriMeisaiID = KanriMeisaiID - 1
    End Sub

End Class
