' Helper logic for the journal-entry base form: it builds tooltip text for a business partner's
' invoice registration number, opens the partner filter dialog and remembers its settings,
' classifies a debit/credit account pair as purchase, sales or other, and attaches copy-journal
' context menu items to sheets and editor controls. The filter dialog reads and rewrites
' _backTorihikisakiFilter, which persists between calls and is cleared whenever the guide view has
' no row filter. Account classification uses prefix lists from m_ShiwakeInputBaseDataHolder, so
' that holder must be loaded first. Menu items added to editor controls are recorded in
' menuStackerItem so that the same recursive walk can later detach and dispose them.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Application
Imports Jalnorex.Ixvorio.Zai.Fw.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Services
Imports Jalnorex.Ixvorio.Zai.Fw.UI.Control
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Drawing
Imports Jalnorex.Ixvorio.Zai.Fw.UI.Resources

Partial Public Class frmZaiFwShiwakeInputBase
    Inherits FormBase


#Region "変数定義"


    ''' <summary>
    ''' Other is the first member and so has value 0, the default of any unassigned variable of this
    ''' type; GetTorihikisakiKamokuType relies on this when a row is Nothing. These values differ
    ''' from the same-named SeikyuControlKbn members (Shiire is 1 here but 2 there).
    ''' </summary>
    Public Enum TorihikisakiKamokuType
        Other
        Shiire
        Uriage
    End Enum

#End Region

#Region "メソッド"

    ''' <summary>
    ''' 画像のToolTipを取得する
    ''' </summary>
    ''' <param name="isNoInvoice">登録番号無</param>
    ''' <param name="invoiceNumber">不正な登録番号もしくは非上場の場合に使用する文字列</param>
    ''' <param name="webResult">Web判定結果</param>
    ''' <param name="torihikiInfoResult">取引先登録で取得している判定結果フラグ0この登録番号は有効です 1この登録番号は無効です</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetTorihikisakiInvoiceTipText(ByVal isNoInvoice As Boolean, _
                                                  ByVal invoiceNumber As String, _
                                                  ByVal webResult As WebInvoiceNumberResult, _
                                                  ByVal torihikiInfoResult As Integer) As String

        ' invoiceNumber must not be Nothing, because Trim and ToUpper are called on it before any
        ' null check.
        If isNoInvoice AndAlso invoiceNumber.Trim = String.Empty Then
            ' 登録番号無かつ
            ' 登録番号未設定であれば表示しない。
            Return String.Empty
        End If

        ' 仕訳では使用していない登録番号が入っている場合、勝手に書き換えるのも気持ち悪い? 
        ' したがって、そのまま表示する。
        If invoiceNumber.ToUpper.StartsWith("T") = isNoInvoice Then
            ' 有効・無効が有効な場合にメッセージを表示
            If isNoInvoice Then
                ' The message says the number is not found, or is invalid, in the National Tax
                ' Agency's qualified invoice issuer information.
                Return "国税庁の適格請求書発行事業者情報に存在しない又は無効です。"
            Else
                ' The message says the number is registered in the National Tax Agency's qualified
                ' invoice issuer information.
                Return "国税庁の適格請求書発行事業者情報に登録されています。"
            End If
        ElseIf (webResult.Result < 2 AndAlso (webResult.Result <> torihikiInfoResult)) Then
            ' 基幹にかけた結果が取引先情報にかけた結果と異なる。
            ' ただし、基幹で判定できないもの(有効にかかるわけにもいかない)は除外する。
            If webResult.IsPastHistory Then
                ' The message says the date cannot be judged from the latest issuer information,
                ' so the result comes from the agency's change history.
                Return "最新の適格請求書発行事業者情報では判定できない日付のため国税庁の変更履歴で判断した結果です。"
            Else
                ' The message says the partner record and the agency's information disagree, so
                ' the agency's information decides.
                Return "取引先情報の内容と国税庁の適格請求書発行事業者情報が相違するため、国税庁の情報で判定しています。"
            End If
        End If

        ' This is reached when neither branch applies, for example when the web result matches the
        ' stored flag; an empty string means no tooltip is shown.
        Return String.Empty

    End Function

    ''' <summary>
    ''' 取引先フィルター
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub TorihisakiFilterOpen(ByVal TorihikiKbn As TorihikisakiKamokuType)

        ' Using disposes the dialog only after its properties have been read back in the OK branch
        ' below.
        Using filter As New frmZaiFwTorihikisakiFilter()

            ' The dialog receives the guide's own view object, so row filter changes made there
            ' are visible to TorihikisakiGuide.GuideView once the dialog closes.
            filter.TorihikisakiDateView = Me.TorihikisakiGuide.GuideView
            ' With no active row filter, any remembered conditions no longer describe what is
            ' shown, so they are discarded and the dialog opens blank.
            If Me.TorihikisakiGuide.GuideView.RowFilter = String.Empty Then
                Me._backTorihikisakiFilter.Clear()
            End If
            ' Each text condition is restored from the remembered dictionary, and a missing key
            ' means an empty field.
            filter.Ryakusho = If(Me._backTorihikisakiFilter.ContainsKey("Ryakusho"), Me._backTorihikisakiFilter("Ryakusho"), "")
            filter.Furigana = If(Me._backTorihikisakiFilter.ContainsKey("Furigana"), Me._backTorihikisakiFilter("Furigana"), "")
            filter.Address = If(Me._backTorihikisakiFilter.ContainsKey("Address"), Me._backTorihikisakiFilter("Address"), "")
            filter.TorihikisakiID = If(Me._backTorihikisakiFilter.ContainsKey("TorihikisakiID"), Me._backTorihikisakiFilter("TorihikisakiID"), "")
            ' The two empty-value flags are stored only by whether their key exists, so the stored
            ' value itself is never read.
            filter.TorihikisakiIDEmptyKbn = Me._backTorihikisakiFilter.ContainsKey("TorihikisakiIDEmptyKbn")
            filter.InvoiceNumber = If(Me._backTorihikisakiFilter.ContainsKey("InvoiceNumber"), Me._backTorihikisakiFilter("InvoiceNumber"), "")
            filter.InvoiceNumberEmptyKbn = Me._backTorihikisakiFilter.ContainsKey("InvoiceNumberEmptyKbn")
            ' A remembered partner category wins over the argument. Otherwise CStr turns the enum
            ' into its numeric text, for example Shiire gives "1".
            filter.TorihikiKbn = If(Me._backTorihikisakiFilter.ContainsKey("TorihikiKbn"), Me._backTorihikisakiFilter("TorihikiKbn"), CStr(TorihikiKbn))

            ' On Cancel the remembered conditions are left as they were, apart from any clearing
            ' done above.
            If (FormController.Instance.ShowDialog(filter, Me, Nothing) = Windows.Forms.DialogResult.OK) Then
                ' フィルタ対象のデータを設定する
                Me.TorihikisakiGuide.GuideSetting(Me.TorihikisakiGuide.GuideView.RowFilter)
                ' The dictionary is rebuilt from scratch, so the Add calls below cannot hit
                ' duplicate keys and conditions emptied in the dialog disappear.
                Me._backTorihikisakiFilter.Clear()
                If Not filter.Ryakusho.Equals(String.Empty) Then
                    Me._backTorihikisakiFilter.Add("Ryakusho", filter.Ryakusho)
                End If
                If Not filter.Furigana.Equals(String.Empty) Then
                    Me._backTorihikisakiFilter.Add("Furigana", filter.Furigana)
                End If
                If Not filter.Address.Equals(String.Empty) Then
                    Me._backTorihikisakiFilter.Add("Address", filter.Address)
                End If
                If Not filter.TorihikisakiID.Equals(String.Empty) Then
                    Me._backTorihikisakiFilter.Add("TorihikisakiID", filter.TorihikisakiID)
                End If
                ' Only True is saved, as the text "True"; False is represented by the missing key,
                ' which matches how the flag is read back above.
                If filter.TorihikisakiIDEmptyKbn.Equals(True) Then
                    Me._backTorihikisakiFilter.Add("TorihikisakiIDEmptyKbn", "True")
                End If
                If Not filter.InvoiceNumber.Equals(String.Empty) Then
                    Me._backTorihikisakiFilter.Add("InvoiceNumber", filter.InvoiceNumber)
                End If
                If filter.InvoiceNumberEmptyKbn.Equals(True) Then
                    Me._backTorihikisakiFilter.Add("InvoiceNumberEmptyKbn", "True")
                End If
                ' TorihikiKbn is always saved, even when empty, so it overrides the caller's
                ' category on the next open.
                Me._backTorihikisakiFilter.Add("TorihikiKbn", filter.TorihikiKbn)
            End If

        End Using

    End Sub

    ''' <summary>
    ''' 取引先科目の取引先区分を取得
    ''' </summary>
    ''' <param name="kariKamokuRow">仕訳の借方科目</param>
    ''' <param name="kashiKamokuRow">仕訳の貸方科目</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetTorihikisakiKamokuType(ByVal kariKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow, _
                                               ByVal kashiKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) As TorihikisakiKamokuType

        ' A Nothing row leaves this side at its default, Other.
        Dim kariTorihikisakiKbn As TorihikisakiKamokuType
        If Not kariKamokuRow Is Nothing Then
            kariTorihikisakiKbn = Me.CheckUriageShiire(kariKamokuRow.YosoKbn)
        End If

        Dim kashiTorihikisakiKbn As TorihikisakiKamokuType
        If Not kashiKamokuRow Is Nothing Then
            kashiTorihikisakiKbn = Me.CheckUriageShiire(kashiKamokuRow.YosoKbn)
        End If

        ' Resolution examples: Shiire with Shiire gives Shiire; Shiire with Other gives Shiire;
        ' Other with Uriage gives Uriage; Shiire with Uriage matches no rule and falls to Other at
        ' the end.
        If kariTorihikisakiKbn = kashiTorihikisakiKbn Then
            Return kariTorihikisakiKbn
        End If

        If (kariTorihikisakiKbn <> TorihikisakiKamokuType.Other AndAlso kashiTorihikisakiKbn = TorihikisakiKamokuType.Other) Then
            Return kariTorihikisakiKbn
        End If

        If (kariTorihikisakiKbn = TorihikisakiKamokuType.Other AndAlso kashiTorihikisakiKbn <> TorihikisakiKamokuType.Other) Then
            Return kashiTorihikisakiKbn
        End If

        Return TorihikisakiKamokuType.Other

    End Function

    ''' <summary>
    ''' 科目コードから、取引先科目の区分を取得
    ''' </summary>
    ''' <param name="yosoKbn">科目の要素区分</param>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Private Function CheckUriageShiire(ByVal yosoKbn As String) As TorihikisakiKamokuType

        ' YosoKbn is matched by prefix against each configured element. The purchase list is
        ' checked first, so a value matching both lists is classified as Shiire. FirstOrDefault
        ' yields Nothing when no prefix matches. yosoKbn must not be Nothing, because StartsWith
        ' is called on it.
        If Not Me.m_ShiwakeInputBaseDataHolder.YosoKbnShire.FirstOrDefault(Function(x) yosoKbn.StartsWith(x)) Is Nothing Then
            Return TorihikisakiKamokuType.Shiire
        End If

        If Not Me.m_ShiwakeInputBaseDataHolder.YosoKbnUriage.FirstOrDefault(Function(x) yosoKbn.StartsWith(x)) Is Nothing Then
            Return TorihikisakiKamokuType.Uriage
        End If

        Return TorihikisakiKamokuType.Other

    End Function


    ''' <summary>
    ''' This is an empty hook for derived forms to override; the base class does nothing.
    ''' </summary>
    Public Overridable Sub GetInitData()
    End Sub

    ''' <summary>
    ''' 仕訳内部IDの取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Browsable(False)>
    Public Overridable Function GetCurrentDenpyoNaibuID() As Integer
    End Function

    ''' <summary>
    ''' インボイス登録(インボイス特例項目)項目の値を更新する（画像が消えたときに呼び出される）
    ''' </summary>
    ''' <remarks></remarks>
    Public Overridable Sub SetInvoiceTokurei(ByVal value As String)

    End Sub

    ''' <summary>
    ''' シートにコンテキストメニューを設定する
    ''' </summary>
    ''' <param name="sht">対象シート</param>
    ''' <remarks></remarks>
    Protected Sub SetShiwakeListMenu(ByVal sht As JalnorexMultiRowSheetEx)

        ' The same menuShiwakeStacker instance is handed to each sheet passed in. The owner field
        ' therefore always points at the most recently set sheet.
        sht.ContextMenuStrip = menuShiwakeStacker

        '仕訳コピコンメニュー表示制御用コントロールの設定
        menuShiwakeStackerOwner = sht

    End Sub

    ''' <summary>
    ''' コンテキストメニューの使用可、不可状態を変更する。
    ''' </summary>
    ''' <param name="sht"></param>
    ''' <remarks></remarks>
    Protected Sub SetEnabledShiwakeListMenu(ByVal sht As JalnorexMultiRowSheetEx, ByVal isEnabled As Boolean)
        ' A sheet given its strip by SetShiwakeListMenu shares the single menuShiwakeStacker, so
        ' enabling or disabling it here affects every sheet holding that strip.
        If Not sht.ContextMenuStrip Is Nothing Then
            sht.ContextMenuStrip.Enabled = isEnabled
        End If
    End Sub

    ''' <summary>  
    ''' ショートカットメニューに削除と削除取消のメニューを追加する
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub SetShiwakeListMenuDeletes()

        ' The count of 2 acts as a one-time guard. After the separator and two items are added the
        ' count becomes 5, so later calls add nothing.
        If Me.menuShiwakeStacker.Items.Count = 2 Then
            Me.menuShiwakeStacker.Items.AddRange({menuShiwakeStackerSep1, menuShiwakeStackerItem3, menuShiwakeStackerItem4})
            ' This requires BasicInfo to hold at least one M_ZaiBasicInfo row; only the first
            ' row's setting is used.
            Me.menuShiwakeStackerItem4.Enabled = Me.m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).DelDenpyoDispKbn
        End If

    End Sub

    ''' <summary>
    ''' ControlにContextMenuを設定する
    ''' </summary>
    ''' <param name="target">対象コントロール</param>
    ''' <remarks></remarks>
    Protected Sub AddAllControlContextMenu(ByVal target As Control)
        ' The root control is remembered as the owner before its whole subtree is walked.
        menuStackerItemOwner = target
        SetAllControlContextMenu(target, True)
    End Sub

    ''' <summary>
    ''' コントロールにコンテキストメニューを設定する処理
    ''' </summary>
    ''' <param name="target">対象コントロール</param>
    ''' <param name="isAdd">追加する場合True、削除する場合False</param>
    ''' <remarks></remarks>
    Private Sub SetAllControlContextMenu(ByVal target As Control, ByVal isAdd As Boolean)
        ' Only direct children are iterated here, and deeper levels are reached through the
        ' recursive call below.
        For Each ctl As Control In target.Controls

            ' Types are compared exactly, so a subclass of a listed editor does not match; it is
            ' treated as a container and only its children are examined.
            If ctl.GetType Is GetType(JalnorexTextEditor) OrElse _
               ctl.GetType Is GetType(ZaiFwTextEditorBase) OrElse _
               ctl.GetType Is GetType(JalnorexNumericEditor) OrElse _
               ctl.GetType Is GetType(ZaiFwFreezableResultNumericEditor) OrElse _
               ctl.GetType Is GetType(ZaiFwClipNoteButton) OrElse _
               ctl.GetType Is GetType(JalnorexComboEditor) OrElse _
               ctl.GetType Is GetType(JalnorexCheckEditor) Then
                ' The key combines the parent's name and the control's name, so it is unique only
                ' if no two matched controls share both names.
                Dim key As String = ctl.Parent.Name & ":" & ctl.Name

                If isAdd Then
                    'Menu追加する場合
                    Dim menulist As New List(Of MenuItem)

                    ' A menu created here is tagged "Add", so removal can tell it apart from a
                    ' menu the control already had and dispose only the former.
                    If ctl.ContextMenu Is Nothing Then
                        ctl.ContextMenu = New ContextMenu With {.Tag = "Add"}
                    Else
                        ' The separator is needed only when existing items follow, and it is kept
                        ' in menulist so removal disposes it too.
                        Dim separateItem As MenuItem = New MenuItem("-")
                        menulist.Add(separateItem)
                        ctl.ContextMenu.MenuItems.Add(0, separateItem)
                    End If

                    ' Each item is inserted at index 0, so the final top-down order is copy
                    ' journal, quote copied journal, clear copied journal, the separator if any,
                    ' and then the control's existing items.
                    Dim ClearItem As MenuItem = New MenuItem("コピー仕訳クリア(&R)")
                    menulist.Add(ClearItem)
                    AddHandler ClearItem.Click, AddressOf ContextMenuShiwakeStackerClear_Click
                    ctl.ContextMenu.MenuItems.Add(0, ClearItem)

                    Dim QuertItem As MenuItem = New MenuItem("コピー仕訳引用(&Q)")
                    menulist.Add(QuertItem)
                    AddHandler QuertItem.Click, AddressOf ContextMenuShiwakeStackerQuert_Click
                    ctl.ContextMenu.MenuItems.Add(0, QuertItem)

                    Dim DuplicateItem As MenuItem = New MenuItem("仕訳コピー(&D)")
                    menulist.Add(DuplicateItem)
                    AddHandler DuplicateItem.Click, AddressOf ContextMenuShiwakeStackerDuplicate_Click
                    ctl.ContextMenu.MenuItems.Add(0, DuplicateItem)
                    ' If the key is already present, the first recorded list is kept and this
                    ' control's new items are not tracked.
                    If Not Me.menuStackerItem.ContainsKey(key) Then
                        Me.menuStackerItem.Add(key, menulist)
                    End If
                Else
                    ' Only items recorded under this key are detached; a control with no entry is
                    ' left unchanged.
                    If Me.menuStackerItem.ContainsKey(key) Then
                        For Each item In Me.menuStackerItem(key)
                            'Menu削除
                            With item
                                ' All three handlers are removed from every item, since the list
                                ' does not say which handler each item received. Removing an
                                ' unattached handler has no effect.
                                RemoveHandler .Click, AddressOf ContextMenuShiwakeStackerClear_Click
                                RemoveHandler .Click, AddressOf ContextMenuShiwakeStackerQuert_Click
                                RemoveHandler .Click, AddressOf ContextMenuShiwakeStackerDuplicate_Click
                                .Dispose()
                                item = Nothing
                            End With
                        Next
                        ' The key stays in the dictionary, but its list reference is set to
                        ' Nothing.
                        Me.menuStackerItem(key) = Nothing    'Menu削除すると、削除すべき項目はなし
                        '自分で追加したContextMenuの場合Disposeする！！
                        If Not ctl.ContextMenu.Tag Is Nothing AndAlso CStr(ctl.ContextMenu.Tag) = "Add" Then
                            ctl.ContextMenu.Dispose()
                            ctl.ContextMenu = Nothing   'NothingにすればFormのDispose時に自動的にDisposeしてくれるはず
                        End If
                    End If
                End If
                ' A matched editor is not searched for child controls.
                Continue For
            End If

            '子Controlがある場合、再帰呼び出し
            If ctl.Controls.Count <> 0 Then
                SetAllControlContextMenu(ctl, isAdd)
            End If

        Next
    End Sub

    ''' <summary>
    ''' This is an empty hook for derived forms; the base class keeps no key timing.
    ''' </summary>
    Public Overridable Sub ResetCtrlKeyDownTime()
    End Sub

#End Region

#Region "Invokeコールバック用定義"

    ''' <summary>
    ''' These are delegate signatures used for Invoke callbacks. One takes a message ID and a target
    ''' control, and the other takes no arguments.
    ''' </summary>
    Private Delegate Sub InvokeMessageDelegate(ByVal MessageID As String, _
                                        ByVal TargetControl As Control)

    Private Delegate Sub InitializeGuideDelegate()

#End Region

#Region "イベント用デリゲート定義"

    ''' <summary>
    ''' These are handler signatures for the form's events. Most take sender and EventArgs, the
    ''' function-key and stacker clear/quote ones take nothing, and the delete and duplicate ones
    ''' carry a single Boolean.
    ''' </summary>
    Protected Friend Delegate Sub CurrentImplantGuide_LeaveEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub F10KeyDownEventHandler()
    Protected Friend Delegate Sub F11KeyDownEventHandler()
    Protected Friend Delegate Sub F12KeyDownEventHandler()
    Protected Friend Delegate Sub F4KeyDownEventHandler()
    Protected Friend Delegate Sub F5KeyDownEventHandler()
    Protected Friend Delegate Sub F6KeyDownEventHandler()
    Protected Friend Delegate Sub F7KeyDownEventHandler()
    Protected Friend Delegate Sub F8KeyDownEventHandler()
    Protected Friend Delegate Sub F9KeyDownEventHandler()
    Protected Friend Delegate Sub KessanKbnChangeEventEventHandler()
    Protected Friend Delegate Sub SF10KeyDownEventHandler()
    Protected Friend Delegate Sub SF11KeyDownEventHandler()
    Protected Friend Delegate Sub SF12KeyDownEventHandler()
    Protected Friend Delegate Sub SF1KeyDownEventHandler()
    Protected Friend Delegate Sub SF2KeyDownEventHandler()
    Protected Friend Delegate Sub SF3KeyDownEventHandler()
    Protected Friend Delegate Sub SF4KeyDownEventHandler()
    Protected Friend Delegate Sub SF5KeyDownEventHandler()
    Protected Friend Delegate Sub SF6KeyDownEventHandler()
    Protected Friend Delegate Sub SF7KeyDownEventHandler()
    Protected Friend Delegate Sub SF8KeyDownEventHandler()
    Protected Friend Delegate Sub SF9KeyDownEventHandler()
    ''' <summary>
    ''' IsUndo tells the handler whether the request is a deletion or its undo.
    ''' </summary>
    Protected Friend Delegate Sub ShiwakeDeleteEventHandler(ByVal IsUndo As Boolean)
    Protected Friend Delegate Sub ShiwakeStackerClearEventEventHandler()
    Protected Friend Delegate Sub ShiwakeStackerDuplicateEventEventHandler(ByVal IsShiwakeListSelect As Boolean)
    Protected Friend Delegate Sub ShiwakeStackerQuoteEventEventHandler()
    Protected Friend Delegate Sub ShowReciptImageEventEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuCheckShiryoItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuChohyoSelectItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuDisplayItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuGtHojoMotochoOutputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuGtHojoShukeihyoOutputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuGtMotochoOutputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuGtNikiHikakuShisanhyoOutputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuGtRengetsuSonekiOutputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuGtShisanhyoOutputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuGtShiwakeNikkichoOutputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuGtSuitochoOutputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuInputItemSelectItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuInputModeSelectItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKaikeiCheckItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKbBsPlGraphItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKbGokiHikakuGraphItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKbGraphItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKbGyosekiSuiiGraphItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKbHikakuSonekiGraphItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKbSankiHikakuSonekiGraphItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKbSankiHikakuTaishakuGraphItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKbSankiTsukiBetuGraphItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKbZChartGraphItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKcGokeiZandaka1ItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKcGokeiZandaka2ItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKcHibetsushukeiItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKcKamokuZandakaRengetsuItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKcKamokubetsuRengetsuShukeiItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKcNikiHikakuShisanDogetsuItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKcNikiHikakuShisanKimatsuItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKcShiwakeErrorCheckItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKcShohizeiErrorCheckItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKcShohizeiUchiwakeCheckItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKcYosanJissekiHikakuItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKcYosanhiRengetsuItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKsHikakuKessanshoOutputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKsKanrenItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKsKessanshoOutputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuKsSankiHikakuSonekiOutputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuMonthShiryoItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuMsHojoKamokuInputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuMsKakuninMarkInputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuMsKanjoKamokuInputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuMsKazeiKubunSortSetteiItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuMsShiwakeJishoInputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuMsTekiyoInputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuShiwakeMaisuItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuSwCheckListOutputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuSwFukugoInputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuSwFurikaeDenpyoOutputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuSwInvoiceKeikasochiMenuItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuSwKinoListMenuItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuSwKinoSelectItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuSwMotochoInputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuSwNikkeihyoOutputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuSwNikkichoInputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuSwRenzokuSearchItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuSwSuitochoInputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuSwZaimu2InputItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Protected Friend Delegate Sub mnuTorokuTeiseiItemClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)

#End Region

#Region "Superからの参照用にPublicで定義"

    ''' <summary>
    ''' This groups guide-related state into one value, including the nested partner-book selection.
    ''' EditorBrowsable Never hides it from IntelliSense.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)> _
    Private Structure BackupGuideDataState
        Dim UseImplantGuideArea As Boolean
        Dim CurrentImplantGuide As ZaiFwImplantGuideBase
        Dim CurrentImplantGuideTargetControl As Control
        Dim CurrentImplantGuideBackUpData As Object
        Dim SuitochoTanitsuJishoBackupData As SuitochoSelectTanitsuJishoInfo
    End Structure

    ''' <summary>
    ''' This holds the internal IDs of the account, sub-account and department for the selected
    ''' single dictionary entry. As a structure, it is copied by value into BackupGuideDataState.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)> _
    Private Structure SuitochoSelectTanitsuJishoInfo
        Dim SelectJishoDataKamokuNaibuID As Integer
        Dim SelectJishoDataHojoNaibuID As Integer
        Dim SelectJishoDataBumonNaibuID As Integer
    End Structure

    ''' <summary>
    ''' Only two distinct values exist besides None. Every alias below equals 1 or 2, so comparisons
    ''' between aliases of the same value are True, and ToString on such a value may return any of
    ''' its names.
    ''' </summary>
    Public Enum SeikyuControlKbn
        ''' <summary>
        ''' なし
        ''' </summary>
        ''' <remarks></remarks>
        None = 0
        ''' <summary>
        ''' 特例コントロール表示
        ''' </summary>
        ''' <remarks>
        ''' 特例コントロールを付随コントロールのための領域に移動
        ''' 例：軽減税率簡易課税仕入、軽減税率一括還付対象仕入
        ''' </remarks>
        Tokurei = 1
        ''' <summary>
        ''' 未定項目
        ''' </summary>
        ''' <remarks>
        ''' 未定項目を付随コントロールのための領域に移動
        ''' 例：特定収入対象
        ''' </remarks>
        MenzeiShiire = 2
        ' 派生画面が同じ区分を別の名前で呼ぶもの(呼び出し箇所の処理から: 特例名・インボイス特例は 1、
        ' 税抜金額の表示・3万円判定・税額分離は 2)
        Seikyu = Tokurei
        ''' <summary>
        ''' Because these names share the value 1, a Select Case listing two of them as separate
        ''' cases only ever runs the first matching case.
        ''' </summary>
        SeikyuKbn = Tokurei
        ShohizeiKirisute = Tokurei
        SEIKYU_KEIKAKBN = Tokurei
        SEIKYU_UNU_KEISAN = Tokurei
        KariKasi = Tokurei
        Input = Tokurei
        HyojiSeigyo = Tokurei
        ExceptionalInvoiceControl = Tokurei
        InvoiceTokurei = Tokurei
        InvoiceTokureiLoad = Tokurei
        Nyuryoku = Tokurei
        Invoice = Tokurei
        Invoice発行事業者 = Tokurei
        InvoiceKbn = Tokurei
        ''' <summary>
        ''' Every name from here to the end equals 2, so for example Shiire = Zero compares True.
        ''' </summary>
        NotShowButZeinuki = MenzeiShiire
        Zatsusonshi = MenzeiShiire
        InputKbn = MenzeiShiire
        Kanzan = MenzeiShiire
        KariKasiBoth = MenzeiShiire
        Shiire = MenzeiShiire
        Zero = MenzeiShiire
        Bunri = MenzeiShiire
        KariKashiOrRed = MenzeiShiire
        Next2InputDenpyo = MenzeiShiire
    End Enum

    ''' <summary>
    ''' 登録番号のWeb判定結果
    ''' </summary>
    ''' <remarks></remarks>
    Public Structure WebInvoiceNumberResult
        ''' <summary>
        ''' Result is compared with the stored flag, which is 0 for valid and 1 for invalid. Values
        ''' of 2 or more are excluded from the mismatch tooltip in GetTorihikisakiInvoiceTipText.
        ''' </summary>
        Dim Result As Integer
        Dim IsPastHistory As Boolean
        Dim ErrorMessage As String
        ''' <summary>
        ''' 登録番号が一致した取引先のコード(一致がなければ空)
        ''' </summary>
        Private m_TorihikisakiCodeList As List(Of String)
        ''' <summary>
        ''' Copying this structure copies the list reference, so both copies share the same list
        ''' once it has been assigned.
        ''' </summary>
        Public Property AppropriatelyTorihikisakiCodeList As List(Of String)
            Get
                ' When the field is unset, each read returns a new empty list that is not stored,
                ' so items added to it are lost; a list must be assigned first for additions to
                ' persist.
                Return If(m_TorihikisakiCodeList, New List(Of String))
            End Get
            Set(value As List(Of String))
                m_TorihikisakiCodeList = value
            End Set
        End Property
    End Structure

#End Region

End Class
