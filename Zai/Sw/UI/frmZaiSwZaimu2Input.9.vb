' Handles what the shiwake input form does after one of its child forms closes, and keeps the
' entry area consistent when data may have changed while that child form was open. ChildFormClosed
' routes by the child form's name. Check-list and report forms take a snapshot of the current
' input with SaveInputBeforeOtherUserReflect, then either refresh to a modified serial number or
' call OtherUserDataReflect. Master maintenance forms reload the matching guides and rebind the
' Kari and Kashi code controls, and the function-select form re-applies basic info and may rebuild
' the whole layout. OtherUserDataReflect depends on the snapshot taken just before it, and
' GetDenpyoNaibuID and GetCurrentDenpyoNaibuID read serial numbers from the shared ShiwakeDataView
' and CurrentDenpyoIndex.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2ShiwakeInterfaceData
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Framework.Data.KinoIDUtil

Imports Jalnorex.Ixvorio.Framework.UI.UIUtil
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUIUtil
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGuide
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw.Data.CZaiCommonData
Imports Jalnorex.Ixvorio.Zai.Fw.Common

Partial Public Class frmZaiSwZaimu2Input
    Inherits frmZaiSwZaimu2InputBase

#Region "コンポーネント変数"

#End Region
#Region "変数"

    '残高ポップアップの更新項目


#End Region

    ''' <summary>
    ''' 子フォームが閉じられる場合イベントです。
    ''' </summary>
    ''' <param name="childFormName"></param>
    ''' <remarks></remarks>
    Public Overrides Sub ChildFormClosed(ByVal childFormName As String)

        ' Any exception from the branches below is caught at the end and shown in a message box.
        ' It is not rethrown to the caller.
        Try
            ' Cases match either a literal form name or GetType(...).Name. The literal cases match
            ' only while their strings equal childFormName exactly, so they do not follow a class
            ' rename.
            Select Case childFormName
                ' The check-list and report branches share one pattern. They snapshot the current
                ' input, run ChildFormClosedCommonLogic, and pass its Boolean result on as
                ' OtherUserDataReflect's isOtherUserUpdate. When the child form modified data,
                ' they refresh to the holder's modified serial number instead.
                Case "frmZaiKcBasicCheck"
                    '基本チェックリスト
                    SaveInputBeforeOtherUserReflect()
                    ' Taking the snapshot before ChildFormClosedCommonLogic gives
                    ' OtherUserDataReflect the codes and mark as they were when the child form
                    ' closed.
                    Dim reflect2 As Boolean = ChildFormClosedCommonLogic()
                    ' RefreshShiwakeData takes precedence. When the child form modified an entry,
                    ' the other-user reflect step is skipped entirely.
                    If holderBasicCheck.IsModified Then
                        '変更あり
                        RefreshShiwakeData(holderBasicCheck.ModifiedSerialNumber)
                    Else
                        '変更なし
                        OtherUserDataReflect(reflect2)
                    End If
                ' The three report-instruction forms share one holder. The CurrentFormName check
                ' ensures that a modification recorded by a different one of those forms is not
                ' acted on here.
                Case GetType(frmZaiSwMotochoHyojiShiji).Name _
                   , GetType(frmZaiSwNikkichoHyojiShiji).Name _
                   , GetType(frmZaiSwShisanhyoKanjoShukei).Name
                    '帳票表示指示共通
                    SaveInputBeforeOtherUserReflect()
                    Dim reflect As Boolean = ChildFormClosedCommonLogic()
                    If m_holderMotochoNikkichoCommon.CurrentFormName = childFormName AndAlso m_holderMotochoNikkichoCommon.IsModified Then
                        '変更あり
                        RefreshShiwakeData(m_holderMotochoNikkichoCommon.ModifiedSerialNumber)
                    Else
                        '変更なし
                        OtherUserDataReflect(reflect)
                    End If
                Case "frmZaiKcHibetsushukei"
                    '日別集計
                    SaveInputBeforeOtherUserReflect()
                    Dim reflect3 As Boolean = ChildFormClosedCommonLogic()
                    If m_holderHibetsushukei.IsModified Then
                        '変更あり
                        RefreshShiwakeData(m_holderHibetsushukei.ModifiedSerialNumber)
                    Else
                        '変更なし
                        OtherUserDataReflect(reflect3)
                    End If

                Case "frmZaiKcKamokubetsuRengetsuShukei"
                    '科目別連月集計
                    SaveInputBeforeOtherUserReflect()
                    Dim reflect4 As Boolean = ChildFormClosedCommonLogic()
                    If m_holderRengetsuShukei.IsModified Then
                        '変更あり
                        RefreshShiwakeData(m_holderRengetsuShukei.ModifiedSerialNumber)
                    Else
                        '変更なし
                        OtherUserDataReflect(reflect4)
                    End If
                ' The remaining check-list branches repeat the same snapshot, common-logic and
                ' modified-or-reflect sequence, each with its own holder.
                Case "frmZaiKcShohizeiErrorList"
                    '消費税エラーチェックリスト
                    SaveInputBeforeOtherUserReflect()
                    Dim reflect2 As Boolean = ChildFormClosedCommonLogic()
                    If holderShohizeiErrorCheck.IsModified Then
                        '変更あり
                        RefreshShiwakeData(holderShohizeiErrorCheck.ModifiedSerialNumber)
                    Else
                        '変更なし
                        OtherUserDataReflect(reflect2)
                    End If
                Case "frmZaiKcShiwakeErrorCheckShiji"
                    '仕訳エラーチェックリスト
                    SaveInputBeforeOtherUserReflect()
                    Dim reflect2 As Boolean = ChildFormClosedCommonLogic()
                    If holderShiwakeErrorCheck.IsModified Then
                        '変更あり
                        RefreshShiwakeData(holderShiwakeErrorCheck.ModifiedSerialNumber)
                    Else
                        '変更なし
                        OtherUserDataReflect(reflect2)
                    End If
                ' After the kamoku master form closes, nothing is reloaded unless its holder
                ' reports updated data.
                Case GetType(frmZaiMsKanjoKamokuInput).Name
                    If m_holderKamokuInput.HasUpdateData Then
                        ' The internal IDs of all four code controls are captured before the
                        ' guides are reloaded and rebound, and written back afterwards. This lets
                        ' the current Kari and Kashi kamoku and hojo selections survive the
                        ' refresh.
                        Dim karikamoku As Integer = uclKariKamokuCode.GetKamokuNaibuID
                        Dim karihojo As Integer = uclKariHojoCode.GetHojoNaibuID
                        Dim kashikamoku As Integer = uclKashiKamokuCode.GetKamokuNaibuID
                        Dim kashihojo As Integer = uclKashiHojoCode.GetHojoNaibuID
                        '科目ガイドと補助ガイドのDB存在チェック
                        KamokuGuide.GetDBtoGuideData()
                        HojoGuide.GetDBtoGuideData()
                        '借方
                        ReBindKamokuInfo()

                        '補助コードを更新

                        ReBindHojoInfo()
                        uclKariKamokuCode.SetNaibuIDDBValue(karikamoku)
                        uclKariHojoCode.SetNaibuIDDBValue(karihojo)
                        uclKashiKamokuCode.SetNaibuIDDBValue(kashikamoku)
                        uclKashiHojoCode.SetNaibuIDDBValue(kashihojo)
                        ' If the restored Kari kamoku yields no row from GetSelectRow, the Else
                        ' branch clears the kamoku, its display name and the dependent hojo
                        ' fields.
                        Dim selRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = uclKariKamokuCode.GetSelectRow
                        If Not selRow Is Nothing Then
                            txtKariKamokuHyojiName.Text = selRow.HyojiName
                            ' HojoShiyoKbn decides whether a hojo code can be entered for this
                            ' kamoku. When it is False, the hojo control is disabled and emptied
                            ' and its KamokuNaibuID is set to -1. When it is True, the control is
                            ' enabled and given this kamoku's ID and display name.
                            If Not selRow.HojoShiyoKbn Then
                                '補助コードが使用不可の場合
                                uclKariHojoCode.Enabled = False
                                uclKariHojoCode.KamokuNaibuID = -1
                                uclKariHojoCode.DBValue = DBNull.Value
                                txtKariHojoHyojiName.DBValue = DBNull.Value
                            Else
                                '補助コードが使用可能な場合
                                uclKariHojoCode.Enabled = True
                                uclKariHojoCode.KamokuNaibuID = selRow.KamokuNaibuID
                                uclKariHojoCode.KamokuName = selRow.HyojiName
                            End If
                        Else
                            ' With no Kari kamoku row, kamoku and hojo are cleared together, so a
                            ' hojo value never remains without its kamoku.
                            uclKariKamokuCode.DBValue = DBNull.Value
                            txtKariKamokuHyojiName.DBValue = DBNull.Value
                            uclKariHojoCode.Enabled = False
                            uclKariHojoCode.KamokuNaibuID = -1
                            uclKariHojoCode.DBValue = DBNull.Value
                            txtKariHojoHyojiName.DBValue = DBNull.Value
                        End If
                        ' The Kashi side applies the same rules to its own controls.
                        selRow = uclKashiKamokuCode.GetSelectRow
                        If Not selRow Is Nothing Then
                            txtKashiKamokuHyojiName.Text = selRow.HyojiName
                            If Not selRow.HojoShiyoKbn Then
                                '補助コードが使用不可の場合
                                uclKashiHojoCode.Enabled = False
                                uclKashiHojoCode.KamokuNaibuID = -1
                                uclKashiHojoCode.DBValue = DBNull.Value
                                txtKashiHojoHyojiName.DBValue = DBNull.Value
                            Else
                                '補助コードが使用可能な場合
                                uclKashiHojoCode.Enabled = True
                                uclKashiHojoCode.KamokuNaibuID = selRow.KamokuNaibuID
                                uclKashiHojoCode.KamokuName = selRow.HyojiName
                            End If
                        Else
                            uclKashiKamokuCode.DBValue = DBNull.Value
                            txtKashiKamokuHyojiName.DBValue = DBNull.Value
                            uclKashiHojoCode.Enabled = False
                            uclKashiHojoCode.KamokuNaibuID = -1
                            uclKashiHojoCode.DBValue = DBNull.Value
                            txtKashiHojoHyojiName.DBValue = DBNull.Value
                        End If

                        '補助科目名再設定
                        Dim hojoSelRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = uclKariHojoCode.GetSelectRow
                        ' Hojo display names are re-read after the hojo controls may have been
                        ' cleared or rebound above, so the name text follows each control's final
                        ' state.
                        If Not hojoSelRow Is Nothing Then
                            txtKariHojoHyojiName.Text = hojoSelRow.HyojiName
                        Else
                            txtKariHojoHyojiName.DBValue = DBNull.Value
                        End If

                        ' The Kashi hojo name follows the same rule. After it, the dictionary
                        ' guide is resynced, the slip list is rebound, and the balance popup check
                        ' data is fetched with True. That data is compared element by element with
                        ' befZandakaPopupUpdateCheckData, and the balance guide is rebuilt only
                        ' when the two sequences differ.
                        hojoSelRow = uclKashiHojoCode.GetSelectRow
                        If Not hojoSelRow Is Nothing Then
                            txtKashiHojoHyojiName.Text = hojoSelRow.HyojiName
                        Else
                            txtKashiHojoHyojiName.DBValue = DBNull.Value
                        End If

                        ' 仕訳情報・仕訳入力上部の事業所名とテキストの整合性を保つため１通す
                        TannitsuJishoGuide.GetDBtoGuideData()
                        ' 再検索後なので再度
                        InitJishoInyo()
                        ' 画面上に表示されている仕訳伝票を更新
                        ReBindShiwakeDenpyo()

                        '残高ポップアップチェック データを取得
                        Dim befZadaka = GetZandakaPopupUpdateCheckData(True)

                        '残高ポップアップチェック データに変更があった場合
                        If Not befZandakaPopupUpdateCheckData.SequenceEqual(befZadaka) Then
                            '残高ガイド再表示
                            InitZandakaGuide(True)
                        End If
                    End If
                ' For the hojo master form, each hojo control's value is held two ways: the raw
                ' DBValue and the resolved internal ID. Which one is restored depends on whether
                ' the ID resolved.
                Case GetType(frmZaiMsHojoKamokuInput).Name
                    If m_holderHojoInput.HasUpdateData Then
                        '一端現在値を保持
                        Dim karihojo As Object = uclKariHojoCode.DBValue
                        Dim kashihojo As Object = uclKashiHojoCode.DBValue
                        Dim karihojoID As Integer = uclKariHojoCode.GetHojoNaibuID
                        Dim kashihojoID As Integer = uclKashiHojoCode.GetHojoNaibuID
                        '科目ガイドと補助ガイドのDB存在チェック
                        KamokuGuide.GetDBtoGuideData()
                        HojoGuide.GetDBtoGuideData()
                        '再取得
                        ReBindHojoInfo()

                        ' When GetHojoNaibuID gave -1, the raw value is put back so that a code
                        ' just added in the master form can now resolve. Once it does, the
                        ' control's error state is cleared. For example, a value with no match
                        ' before (-1) that now finds a hojo row returns an ID other than -1, so
                        ' ClearError runs.
                        If karihojoID = -1 Then
                            uclKariHojoCode.DBValue = karihojo

                            If uclKariHojoCode.GetHojoNaibuID <> -1 Then
                                uclKariHojoCode.ClearError()
                            End If
                        Else
                            ' A resolved hojo is restored by its internal ID, so it is re-selected
                            ' by ID rather than by its code.
                            uclKariHojoCode.SetNaibuIDDBValue(karihojoID)
                        End If

                        If kashihojoID = -1 Then
                            uclKashiHojoCode.DBValue = kashihojo

                            If uclKashiHojoCode.GetHojoNaibuID <> -1 Then
                                uclKashiHojoCode.ClearError()
                            End If
                        Else
                            uclKashiHojoCode.SetNaibuIDDBValue(kashihojoID)
                        End If

                        Dim selRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
                        Dim hojoSelRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow

                        ' Hojo availability is re-evaluated from each kamoku row, as in the kamoku
                        ' branch, with one addition: focus is moved off a hojo control before that
                        ' control is disabled.
                        selRow = uclKariKamokuCode.GetSelectRow
                        If Not selRow Is Nothing Then
                            If Not selRow.HojoShiyoKbn Then

                                '補助コードにフォーカスがある場合勘定科目コードへフォーカスを移す　
                                If Me.ActiveControl Is uclKariHojoCode Then
                                    ' Focus goes to the matching kamoku control first because the
                                    ' hojo control is about to be disabled while it may be the
                                    ' active control.
                                    uclKariKamokuCode.Focus()
                                End If

                                '補助コードが使用不可の場合
                                uclKariHojoCode.Enabled = False
                                uclKariHojoCode.KamokuNaibuID = -1
                                uclKariHojoCode.DBValue = DBNull.Value
                                txtKariHojoHyojiName.DBValue = DBNull.Value
                            Else
                                '補助コードが使用可能な場合
                                uclKariHojoCode.Enabled = True
                                uclKariHojoCode.KamokuNaibuID = selRow.KamokuNaibuID
                                uclKariHojoCode.KamokuName = selRow.HyojiName

                            End If
                        Else
                            ' Without a kamoku row, the hojo control is disabled and emptied.
                            ' Unlike the kamoku-branch handling, the kamoku code itself is left as
                            ' it is.
                            uclKariHojoCode.Enabled = False
                            uclKariHojoCode.KamokuNaibuID = -1
                            uclKariHojoCode.DBValue = DBNull.Value
                            txtKariHojoHyojiName.DBValue = DBNull.Value
                        End If
                        ' The Kashi side applies the same rules, including the focus move, to its
                        ' own controls.
                        selRow = uclKashiKamokuCode.GetSelectRow
                        If Not selRow Is Nothing Then
                            If Not selRow.HojoShiyoKbn Then
                                '補助コードにフォーカスがある場合勘定科目コードへフォーカスを移す
                                If Me.ActiveControl Is uclKashiHojoCode Then
                                    uclKashiKamokuCode.Focus()
                                End If
                                '補助コードが使用不可の場合
                                uclKashiHojoCode.Enabled = False
                                uclKashiHojoCode.KamokuNaibuID = -1
                                uclKashiHojoCode.DBValue = DBNull.Value
                                txtKashiHojoHyojiName.DBValue = DBNull.Value
                            Else
                                '補助コードが使用可能な場合
                                uclKashiHojoCode.Enabled = True
                                uclKashiHojoCode.KamokuNaibuID = selRow.KamokuNaibuID
                                uclKashiHojoCode.KamokuName = selRow.HyojiName

                            End If
                        Else
                            uclKashiHojoCode.Enabled = False
                            uclKashiHojoCode.KamokuNaibuID = -1
                            uclKashiHojoCode.DBValue = DBNull.Value
                            txtKashiHojoHyojiName.DBValue = DBNull.Value
                        End If


                        '補助科目名再設定
                        hojoSelRow = uclKariHojoCode.GetSelectRow
                        ' Display names are refreshed from whatever hojo row each control resolves
                        ' to now. The rest of the branch resyncs the dictionary guide and rebinds
                        ' the slips. It redraws the balance guide only if the check data changed,
                        ' and here that data is fetched with False instead of True.
                        If Not hojoSelRow Is Nothing Then
                            txtKariHojoHyojiName.Text = hojoSelRow.HyojiName
                        Else
                            txtKariHojoHyojiName.DBValue = DBNull.Value
                        End If

                        hojoSelRow = uclKashiHojoCode.GetSelectRow
                        If Not hojoSelRow Is Nothing Then
                            txtKashiHojoHyojiName.Text = hojoSelRow.HyojiName
                        Else
                            txtKashiHojoHyojiName.DBValue = DBNull.Value
                        End If

                        ' 仕訳情報・仕訳入力上部の事業所名とテキストの整合性を保つため１通す
                        TannitsuJishoGuide.GetDBtoGuideData()

                        ' 再検索後なので再度
                        InitJishoInyo()
                        ' 画面上に表示されている仕訳伝票を更新
                        ReBindShiwakeDenpyo()


                        '残高ポップアップチェック データを取得
                        Dim befZadaka = GetZandakaPopupUpdateCheckData(False)

                        '残高ポップアップチェック データに変更があった場合
                        If Not befZandakaPopupUpdateCheckData.SequenceEqual(befZadaka) Then
                            '残高ガイド再表示
                            InitZandakaGuide(True)
                        End If
                    End If

                ' Each tekiyo flag on the holder is checked independently, so any combination of
                ' the three tekiyo guides can be reloaded.
                Case GetType(frmZaiMsTekiyoInput).Name
                    '摘要入力
                    If m_holderTekiyoInput.isTekiyoRenso Then
                        '連想摘要ガイドのDB存在チェック
                        RensoTekiyoGuide.GetDBtoGuideData()
                    End If
                    If m_holderTekiyoInput.isTekiyoKey Then
                        'キー摘要ガイドのDB存在チェック
                        KeyTekiyoGuide.GetDBtoGuideData()
                    End If
                    If m_holderTekiyoInput.isTekiyoCode Then
                        'コード摘要ガイドのDB存在チェック
                        CodeTekiyoGuide.GetDBtoGuideData()
                    End If
                ' Only the shohizei guide is reloaded after the sort setting form closes.
                Case GetType(frmZaiMsKazeiKubunSortSettei).Name
                    '課税区分ソート設定・税込区分ソート設定
                    '消費税ガイドの再設定
                    ShohizeiGuide.GetDBtoGuideData()
                ' Kakunin marks are reloaded and the combo is rebound before the earlier selection
                ' is restored. The slip list is then rebound as well.
                Case GetType(frmZaiMsKakuninMarkInput).Name
                    '改良依頼 No.276 基本情報・確認マーク取得元 2010/08/04
                    RefrashKakuninMark()

                    '確認マーク
                    uclKakuninMark.GetDBtoGuideData()
                    '確認マーク再表示
                    ReBindKakuninMark()
                    ' befKakuninMark is restored only if it is still a valid index into the inner
                    ' combo's items, where Items.Count - 1 is the last index. For example, 3 items
                    ' give indexes 0 to 2, so a stored index of 3 falls back to 0.
                    If befKakuninMark <= CType(uclKakuninMark.Controls(0), JalnorexComboEditor).Items.Count - 1 Then
                        uclKakuninMark.SelectedIndex = befKakuninMark
                    Else
                        uclKakuninMark.SelectedIndex = 0
                    End If
                    ' 仕訳一覧の再設定
                    ReBindShiwakeDenpyo()
                ' New input settings replace InputSetteiData, and IsUpdateInputSettei is set to
                ' True before RefreshForm runs, so the refresh works from the new settings.
                Case GetType(frmZaiSwZaimu2InputSettei).Name
                    '入力設定
                    If m_holderInputSettei.HasUpdateData Then
                        '入力設定データを更新
                        InputSetteiData = m_holderInputSettei.ZaiInputSettei

                        '更新されていることを通知
                        IsUpdateInputSettei = True

                        'すべて再表示
                        RefreshForm()
                    End If
                ' BasicInfoData is replaced, and ZandakaPopupData is replaced only when the holder
                ' carries it. flg stays True when GetExpansionType matches the current
                ' FormExpansionType, and the existing layout is then updated in place. A False flg
                ' means the form style is switched with CommonShiwakeInputChangeStyle at the end
                ' of this branch.
                Case GetType(frmZaiSwKinoSelect).Name
                    '機能選択
                    If m_holderKinoSelect.HasUpdateData Then
                        '基本情報を更新
                        BasicInfoData = m_holderKinoSelect.ZaiBasicInfo

                        '残高ポップアップ データがある場合（更新前に事業所が変わっていたら、データなし）
                        If m_holderKinoSelect.HasZandakaPopupData Then
                            '残高ポップアップ データを更新
                            ZandakaPopupData = m_holderKinoSelect.ZandakaPopupData
                        End If

                        'View切り替え用
                        Dim flg As Boolean = True

                        '入力方式
                        Dim newExpType As Integer = GetExpansionType()

                        '通常減税、軽減減税間の移動のみであれば、View切り替えしない
                        If Not FormExpansionType.Equals(newExpType) Then
                            'フォームの形が変わる場合、flg=False、画面切り替える
                            flg = False
                        End If

                        '画面切り替え
                        If flg Then

                            'フォーカスがテキストエディタ以外の場合
                            If Not GetGuideDispKbn(Me.ActiveControl) Then
                                '埋込ガイドを非表示にする
                                UseImplantGuideArea = False
                            ElseIf Me.ActiveControl Is GetFirstTenyuryokuControl Then
                                '登録項目の最初の入力項目にいる場合でかつ、科目フォーカスがある場合

                                If Me.ActiveControl Is txtKingaku Then
                                    ' When txtKingaku is both the active control and the first
                                    ' input, the frmSiirezei implant guide is shown with uclTekiyo
                                    ' passed as its control.
                                    ShowImplantGuide(ImplantGuideNumber.frmSiirezei, uclTekiyo)
                                Else
                                    ' The area is turned off and on again, rather than only set to
                                    ' True.
                                    UseImplantGuideArea = False
                                    UseImplantGuideArea = True
                                End If
                            End If

                            ' For a kamoku editor that is the first input, the IME mode follows
                            ' the guide display. It is disabled when no guide is shown, and set to
                            ' half-width katakana when the kamoku implant guide is shown.
                            If TypeOf Me.ActiveControl Is ZaiFwSwKamokuIDTextEditor Then
                                If Me.ActiveControl Is GetFirstTenyuryokuControl Then

                                    If Not GetGuideDispKbn(Me.ActiveControl) Then
                                        Me.ActiveControl.Controls(0).ImeMode = Windows.Forms.ImeMode.Disable
                                    Else
                                        Me.ActiveControl.Controls(0).ImeMode = Windows.Forms.ImeMode.KatakanaHalf
                                        ShowImplantGuide(ImplantGuideNumber.frmKamoku, Me.ActiveControl)
                                    End If
                                End If
                            End If

                            ' RenewGuideArea runs on every in-place update, after the
                            ' focus-dependent guide choices above.
                            RenewGuideArea()

                            ' The slip template is rebuilt only when ShiwakeRowKbn now differs
                            ' from befShiwaRowKbn.
                            If Not befShiwaRowKbn.Equals(BasicInfoData.M_ZaiBasicInfo(0).ShiwakeRowKbn) Then
                                InitShiwakeDenpyoTemplate()
                            End If

                        End If

                        ' A changed ShiwakeSortNumber resorts the detail data. On an in-place
                        ' update, the view is then re-pointed at C_ZaiTannitsuInfo's DefaultView
                        ' and the grid's binding mode is set as shown. The form is refreshed, the
                        ' slips are rebound, and the list is scrolled using the view's row count.
                        If Not befShiwakeSortNumber.Equals(BasicInfoData.M_ZaiBasicInfo(0).ShiwakeSortNumber) Then
                            ' 明細化された仕訳情報データを再設定する
                            SortTannitsuData()

                            '画面切り替え時かつ、ソートを行った場合は仕訳一覧をクリアする
                            If flg Then


                                ShiwakeDataView = ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.DefaultView

                                dgdShiwakeDenpyo.DataBindingMode = CType(1, GrapeCity.Win.ElTabelle.DataBindingMode)


                                'すべて再表示
                                RefreshForm()


                                ' 仕訳の再設定
                                ReBindShiwakeDenpyo()

                                ' 仕訳伝票一覧がダウンした場合の処置
                                ScrollDenpyo(ShiwakeDataView.Count)

                            End If
                        Else
                            'すべて再表示
                            If flg Then

                                ' Without a resort, RefreshForm alone is used. The slips are
                                ' rebound only if the grid is left with no rows (MaxMRows = 0).
                                RefreshForm()

                                If dgdShiwakeDenpyo.MaxMRows = 0 Then
                                    ReBindShiwakeDenpyo()
                                End If

                            End If

                        End If

                        If flg Then
                            ' Balance guide settings are compared before and after. Any
                            ' difference, or newly supplied popup data, redraws the guide through
                            ' KinoSelectAfterZandakaDisp(False). befZandakaDispOptimumFont is
                            ' compared with the Boolean ZandakaKamokuNaibuID5 <> 1.
                            If Not befZandakaDispKbn.Equals(BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispKbn) OrElse _
                               Not befZandakaDispPosition.Equals(BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispPosition) OrElse _
                               Not befZandakaDispEmbedPosition.Equals(BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispEmbedPosition) OrElse _
                               Not befZandakaDispOptimumFont.Equals(BasicInfoData.M_ZaiBasicInfo(0).ZandakaKamokuNaibuID5 <> 1) OrElse _
                               m_holderKinoSelect.HasZandakaPopupData Then

                                '残高表示設定に表示項目に変更に必要ならば残高ガイド再表示
                                KinoSelectAfterZandakaDisp(False)

                            End If
                        End If

                        ' When the layout changes, the existing balance guide is deleted and
                        ' disposed and the field is set to Nothing. The new expansion type is then
                        ' stored on ShiwakeInputBaseDataHolder before
                        ' CommonShiwakeInputChangeStyle rebuilds the form.
                        If Not flg Then
                            If Not m_zandakaGuide Is Nothing Then
                                m_zandakaGuide.DeleteGuide()
                                m_zandakaGuide.Dispose()
                                m_zandakaGuide = Nothing
                            End If

                            ShiwakeInputBaseDataHolder.FormExpansionType = newExpType

                            CommonShiwakeInputChangeStyle(InputChangeStyle.frmZaiSwZaimu2Input, True, jigyoNendoData)

                        End If
                    Else
                        '残高表示設定に表示項目に変更に必要ならば残高ガイド再表示
                        If Not befZandakaDispKbn.Equals(BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispKbn) Then
                            ' Without update data, only ZandakaDispKbn is compared, and the redraw
                            ' passes True instead of False.
                            KinoSelectAfterZandakaDisp(True)
                        End If
                    End If

                ' The guides are rebuilt first. If the holder reports a modified dictionary, the
                ' dictionary guide is reloaded from the DB and IsNotModified is set to False, and
                ' then the guide data is rebuilt from memory.
                Case GetType(frmZaiMsShiwakeJishoList).Name
                    '仕訳辞書一覧
                    ReBuildGuide(False)

                    '改訂(2016/03/16) 仕訳辞書に更新があった場合は、仕訳辞書ガイドをDBと同期
                    If holderShiwakeJishoList.IsModified Then
                        TannitsuJishoGuide.GetDBtoGuideData()
                        TannitsuJishoGuide.IsNotModified = False
                    End If

                    'GetDBtoGuideDataできない場合があるので、メモリから取得
                    ReBuildGuideData()
                ' The shiwake list form follows the same sequence, keyed on its own holder.
                Case GetType(frmZaiMsShiwakeListZaimu2).Name
                    '仕訳一覧
                    ReBuildGuide(False)

                    '改訂(2016/03/16) 仕訳辞書に更新があった場合は、仕訳辞書ガイドをDBと同期
                    If holderShiwakeListZaimu2.IsModified Then
                        TannitsuJishoGuide.GetDBtoGuideData()
                        TannitsuJishoGuide.IsNotModified = False
                    End If

                    'GetDBtoGuideDataできない場合があるので、メモリから取得
                    ReBuildGuideData()

                Case GetType(frmZaiSwShisanhyoKanjoShukei).Name
                    ReBuildGuide(True)

                ' Any other child form is passed to the base class handling.
                Case Else
                    MyBase.ChildFormClosed(childFormName)
            End Select
        Catch ex As Exception
            ' The handler only reports the error. The form keeps whatever state the failing branch
            ' had reached, since nothing is rolled back.
            ShowErrorMessage("呼び出し先画面終了時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Records the Kari and Kashi kamoku, hojo and bumon internal IDs and the kakunin mark value in
    ''' preReflectionInputData, so that OtherUserDataReflect can put them back after the slip list
    ''' is rebound. A missing kakunin selection is stored as "0". RowVersion and UIKanriID identify
    ''' the slip being edited or referenced. In any other mode, or with no current slip, they are
    ''' set to 0 and -1.
    ''' </summary>
    Private Sub SaveInputBeforeOtherUserReflect()
        preReflectionInputData.KariKamokuNaibuID = uclKariKamokuCode.GetNaibuIDDBValue
        preReflectionInputData.KariHojoNaibuID = uclKariHojoCode.GetNaibuIDDBValue
        preReflectionInputData.KariBumonNaibuID = uclKariBumonCode.GetNaibuIDDBValue
        preReflectionInputData.KashiKamokuNaibuID = uclKashiKamokuCode.GetNaibuIDDBValue
        preReflectionInputData.KashiHojoNaibuID = uclKashiHojoCode.GetNaibuIDDBValue
        preReflectionInputData.KashiBumonNaibuID = uclKashiBumonCode.GetNaibuIDDBValue
        preReflectionInputData.kakuninMarkValue = If(uclKakuninMark.SelectedItem Is Nothing, "0", uclKakuninMark.SelectedItem.Value)
        If CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Edit OrElse _
            CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Reference Then
            If CurrentShiwakeDenpyo IsNot Nothing Then
                With CurrentShiwakeDenpyo
                    ' A null row version is stored as a one-element byte array.
                    ' OtherUserDataReflect applies the same substitution to the current row, so
                    ' both sides of its SequenceEqual comparison are built the same way.
                    preReflectionInputData.RowVersion = If(Not .IsRowVersionNull, .NRowVersion, New Byte(0) {0})
                    preReflectionInputData.UIKanriID = .TanitsuUIKanriID
                End With
            Else
                preReflectionInputData.RowVersion = 0
                preReflectionInputData.UIKanriID = -1
            End If
        Else
            preReflectionInputData.RowVersion = 0
            preReflectionInputData.UIKanriID = -1
        End If
    End Sub

    ''' <summary>
    ''' Reflects changes that other users may have saved while a child form was open, and does
    ''' nothing unless multi-user mode is enabled. Otherwise the slip list is always rebound. The
    ''' snapshot values are restored and the shown slip is re-chosen only when isOtherUserUpdate is
    ''' True and the input area is not Disabled.
    ''' </summary>
    Private Sub OtherUserDataReflect(ByVal isOtherUserUpdate As Boolean)
        If Not IsMultiUserEnable() Then Exit Sub
        ' 別ユーザが変更していた場合のデータ更新（削除の場合もあり）

        ' 切替時に選択されていた日付で再表示
        ReBindShiwakeDenpyo(True)

        ' 更新があり、入力をクリアしていない場合で
        If isOtherUserUpdate AndAlso _
           CurrentInputAreaMode <> frmZaiSwShiwakeInputBase.InputAreaMode.Disabled Then
            ' 現在訂正（削除）時は 次の伝票へ移動する
            ' （ただし、最終データの場合などは、直前（移動元）の伝票へ移動する）
            ' 現在追加時は「追加」時の情報へ戻す
            ' 現在参照時は「参照」時の情報へ戻す

            '科目もどす
            uclKariKamokuCode.SetNaibuIDDBValue(preReflectionInputData.KariKamokuNaibuID)
            ' The kamoku is set before the helper receives the saved hojo ID, keeping the
            ' kamoku-then-hojo order used elsewhere in this form. The Kashi side repeats this
            ' below.
            OtherUserReflectionInputDataKamokuHojo( _
                uclKariKamokuCode, txtKariKamokuHyojiName, uclKariHojoCode, txtKariHojoHyojiName, preReflectionInputData.KariHojoNaibuID)

            uclKariBumonCode.SetNaibuIDDBValue(preReflectionInputData.KariBumonNaibuID)

            uclKashiKamokuCode.SetNaibuIDDBValue(preReflectionInputData.KashiKamokuNaibuID)
            OtherUserReflectionInputDataKamokuHojo( _
            uclKashiKamokuCode, txtKashiKamokuHyojiName, uclKashiHojoCode, txtKashiHojoHyojiName, preReflectionInputData.KashiHojoNaibuID)


            uclKashiBumonCode.SetNaibuIDDBValue(preReflectionInputData.KashiBumonNaibuID)

            uclKakuninMark.SetKakuninMarkNaibuID(NullReplace.NInt(preReflectionInputData.kakuninMarkValue))


            ' 訂正または参照時
            If CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Edit OrElse _
               CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Reference Then
                ' If the stored index now lies past the end of the rebound view, the list is
                ' refiltered, scrolled to its end, and focus is put on the first input. For
                ' example, index 5 with a view that shrank to 5 rows (0 to 4) takes this path.
                If CurrentDenpyoIndex > ShiwakeDataView.Count - 1 Then
                    ' 移動元伝票が最終の場合は移動元へ
                    Call FilterShiwakeDataView()
                    ScrollDenpyo(ShiwakeDataView.Count)
                    ' 1の場合行インデックステーブルはインデックスが逆転しているので、
                    ' ここで再表示

                    MyBase.SelectFirstInputControl()
                Else
                    ' Otherwise the row now at the same index is checked. If its row version and
                    ' UIKanriID match the snapshot and it is not a reference slip, it is still the
                    ' same slip and nothing more is done.
                    Dim currentRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = CType(ShiwakeDataView(CurrentDenpyoIndex).Row, CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)
                    ' 次の伝票（退避したキーと一致しない）
                    If currentRow IsNot Nothing AndAlso _
                       CType(preReflectionInputData.RowVersion, Byte()).SequenceEqual(CType(If(Not currentRow.IsRowVersionNull, currentRow.NRowVersion, New Byte(0) {0}), Byte())) AndAlso _
                       Not IsReferenceDenpyo(currentRow) AndAlso _
                       currentRow.TanitsuUIKanriID.Equals(preReflectionInputData.UIKanriID) Then
                        Exit Sub
                    End If

                    ' 移動元の伝票で入力処理再開
                    ' (移動元の伝票行インデックスが変わってる場合もあるので, 移動元のシリアルNoで行インデックス取得)
                    ShowInputAreaByIndex(CurrentDenpyoIndex)
                    ' Any mismatch, including a reference slip, reopens the input area at the same
                    ' index and selects the first input control. After a deletion, that index
                    ' holds the following slip.
                    MyBase.SelectFirstInputControl()
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' 伝票内部IDを取得
    ''' </summary>
    ''' <param name="searchDenpyoNo">伝票No</param>
    ''' <param name="searchTsukisu">月数</param>
    ''' <returns>伝票内部ID</returns>
    ''' <remarks>
    ''' </remarks>
    Public Overrides Function GetDenpyoNaibuID(ByVal searchDenpyoNo As Integer, ByVal searchTsukisu As Integer) As Integer()
        ' Scans every row of ShiwakeDataView and collects the SerialNumber of each row whose
        ' DenpyoNumber and Tsukisu both equal the arguments, in view order. For example, slip 12
        ' in Tsukisu 3 with two rows gives their two serial numbers. No match gives an empty
        ' array, not Nothing.
        Dim retArrayList As New ArrayList
        Dim currentRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        For rowCnt As Integer = 0 To ShiwakeDataView.Count - 1
            currentRow = CType(ShiwakeDataView(rowCnt).Row, CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)
            If searchDenpyoNo.Equals(currentRow.DenpyoNumber) AndAlso _
                searchTsukisu.Equals(currentRow.Tsukisu) Then
                retArrayList.Add(currentRow.SerialNumber)
            End If
        Next

        ' ToArray with GetType(Integer) builds a typed Integer array, so the DirectCast to
        ' Integer() succeeds.
        Return DirectCast(retArrayList.ToArray(GetType(Integer)), Integer())
    End Function
    ''' <summary>
    ''' 現在画面表示中の仕訳内部IDを取得します
    ''' </summary>
    ''' <returns>現在表示の仕訳内部ID</returns>
    ''' <remarks></remarks>
    Public Overrides Function GetCurrentDenpyoNaibuID() As Integer

        ' Returns 0 instead of a serial number when the input area is Disabled or when
        ' CurrentDenpyoIndex lies outside 0 to Count - 1. For example, a view of 3 rows with index
        ' 3 returns 0.
        If CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Disabled OrElse _
            ShiwakeDataView.Count <= CurrentDenpyoIndex OrElse 0 > CurrentDenpyoIndex Then
            Return 0
        End If

        Return CType(ShiwakeDataView(CurrentDenpyoIndex).Row, CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow).SerialNumber
    End Function

End Class
