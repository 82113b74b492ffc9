' Resets, locks and colours the voucher's debit and credit input area, and loads the form's
' working data. ReSetInputArea branches on CurrentInputAreaMode. In Disabled mode it greys out and
' empties every field. In any other mode it re-enables the area and runs SetShohizeiInputArea,
' SetInputAreaMode, SetReadOnlyInputArea and SetColorInputArea in that order. Background colours
' come from GetSkipColor, applied to the first row of the input-setting table. Working data comes
' from the data holder (month flags and selector state), from TsukisuCalcGW (jigyoNendoData) or
' from the logic layer, which builds ShiwakeInterfaceData and caches its single-entry dataset in
' the base data holder.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.MultiRow
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinEditors
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports System.Globalization
Imports System.Threading

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

#Region " 会計年度情報 "
#End Region

#Region "入力エリアのクリア"
    ''' <summary>
    ''' 入力エリアの情報をクリアします。
    ''' </summary>
    Private Sub ReSetInputArea()

        '添付画像の削除
        Call CloseReciptImage()

        '摘要の印字フラグをクリア
        Me.SetAdditionalInfoControl(0, Me.lblAdditionalInfoInput)

        'フォームカラー利用の場合
        If Me.isFormColorChange Then
            '「借方」ラベルの文字色をクリア
            lblKari.Appearance.ForeColorDisabled = Me.formForeColor
            lblKariBumon.Appearance.ForeColorDisabled = Me.formForeColor
            lblKariInputKbn.Appearance.ForeColorDisabled = Me.formForeColor
            lblKariZeiritsuKbn.Appearance.ForeColorDisabled = Me.formForeColor
            lblKariKazeiKbn.Appearance.ForeColorDisabled = Me.formForeColor
            lblKariSeikyuKbn.Appearance.ForeColorDisabled = Me.formForeColor

            '「貸方」ラベルの文字色をクリア
            lblKashi.Appearance.ForeColorDisabled = Me.formForeColor
            lblKashiBumon.Appearance.ForeColorDisabled = Me.formForeColor
            lblKashiInputKbn.Appearance.ForeColorDisabled = Me.formForeColor
            lblKashiZeiritsuKbn.Appearance.ForeColorDisabled = Me.formForeColor
            lblKashiKazeiKbn.Appearance.ForeColorDisabled = Me.formForeColor
            lblKashiSeikyuKbn.Appearance.ForeColorDisabled = Me.formForeColor
        End If

        '明細エリアは入力不可領域として色をリセットする
        If CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Disabled Then

            '伝票一覧を操作不可にする
            dgdDenpyoList.Enabled = False
            dgdDenpyoList.KeepHighlighted = False

            ' ラベルの背面色を変更
            lblKari.Appearance.BackColorDisabled = lblKari.BackColor
            ' Each label's disabled background is set to its own current BackColor, so the labels
            ' keep their normal look once pnlInputArea is disabled below, instead of taking a
            ' separate disabled shade.
            lblKariBumon.Appearance.BackColorDisabled = lblKariBumon.BackColor
            lblKariInputKbn.Appearance.BackColorDisabled = lblKariInputKbn.BackColor
            lblKariZeiritsuKbn.Appearance.BackColorDisabled = lblKariZeiritsuKbn.BackColor
            lblKariKazeiKbn.Appearance.BackColorDisabled = lblKariKazeiKbn.BackColor
            lblKariSeikyuKbn.Appearance.BackColorDisabled = lblKariSeikyuKbn.BackColor

            lblKashi.Appearance.BackColorDisabled = lblKashi.BackColor
            lblKashiBumon.Appearance.BackColorDisabled = lblKashiBumon.BackColor
            lblKashiInputKbn.Appearance.BackColorDisabled = lblKashiInputKbn.BackColor
            lblKashiZeiritsuKbn.Appearance.BackColorDisabled = lblKashiZeiritsuKbn.BackColor
            lblKashiKazeiKbn.Appearance.BackColorDisabled = lblKashiKazeiKbn.BackColor
            lblKashiSeikyuKbn.Appearance.BackColorDisabled = lblKashiSeikyuKbn.BackColor

            ' 入力領域を操作不可にする
            pnlInputArea.Enabled = False

            'フォームカラー利用の場合
            If Me.isFormColorChange Then
                '入力領域は背景色で初期化する。
                Me.linNaibuTorihikiKbnBox.BackColor = Me.formBackColor
                Me.chkNaibuTorihikiKbn.BackColor = Me.formBackColor
            Else
                ' Without form colouring, the box and the check box both fall back to
                ' SystemColors.Control, so both take the same colour in either case.
                Me.linNaibuTorihikiKbnBox.BackColor = SystemColors.Control
                Me.chkNaibuTorihikiKbn.BackColor = SystemColors.Control
            End If

            'ロックアイコンをクリアする
            linLockIcon.BackgroundImage = Nothing

            ' 表示テキストをクリアする。
            txtDeleteKbn.Clear()
            txtKessanKbn.Text = String.Empty

            txtDenpyoNumber.Clear()
            txtDenpyoDateMonth.Clear()
            txtDenpyoDateDay.Clear()

            chkNaibuTorihikiKbn.Checked = False

            ' These helpers empty the values on each side, including the Seikyu error providers.
            ' They do not change enabled state, read-only flags or colours.
            Me.ClearKarikata()
            Me.ClearKashikata()

            txtKingaku.Clear()

            txtZeinukiKingaku.Clear()
            txtZeinukiKingaku.Visible = False

            txtShohizeiKbn.Clear()
            txtShohizeigaku.Clear()
            ' IsOverWrite is set to False in both branches of this method, so its value never
            ' carries over from the previous voucher.
            txtShohizeigaku.IsOverWrite = False
            epdShohizeigaku.Clear()

            ' Code and lookup controls are emptied by setting DBValue to DBNull rather than
            ' clearing text, the same way ClearKarikata and ClearKashikata reset theirs.
            uclTekiyo.DBValue = System.DBNull.Value
            txtKakuchoTekiyo.DBValue = System.DBNull.Value
            uclFusen.ClipNoteColorType = ZaiFwConst.ClipNoteColorType.Initial
            uclFusen.ClipNoteTitleText = String.Empty
            uclFusen.ClipNoteText = String.Empty

            uclKakuninMark.DBValue = System.DBNull.Value

            'クリアする
            Me.pnlShiwakeJisho.Visible = False
            Me.pnlShiwakeStacker.Visible = False

            ' ChangeImplantGuideArea is called only in the Disabled branch; the enabled branch
            ' leaves that area as it is.
            ChangeImplantGuideArea(False)

        Else
            ' 伝票一覧を操作可能にする
            dgdDenpyoList.Enabled = True

            ' ラベルの背面色を実行時にTextBoxの背面色と異なる色にならないようにする。
            lblKari.Appearance.BackColorDisabled = SystemColors.Control
            lblKariBumon.Appearance.BackColorDisabled = SystemColors.Control
            lblKariInputKbn.Appearance.BackColorDisabled = SystemColors.Control
            lblKariZeiritsuKbn.Appearance.BackColorDisabled = SystemColors.Control
            lblKariKazeiKbn.Appearance.BackColorDisabled = SystemColors.Control
            lblKariSeikyuKbn.Appearance.BackColorDisabled = SystemColors.Control

            lblKashi.Appearance.BackColorDisabled = SystemColors.Control
            lblKashiBumon.Appearance.BackColorDisabled = SystemColors.Control
            lblKashiInputKbn.Appearance.BackColorDisabled = SystemColors.Control
            lblKashiZeiritsuKbn.Appearance.BackColorDisabled = SystemColors.Control
            lblKashiKazeiKbn.Appearance.BackColorDisabled = SystemColors.Control
            lblKashiSeikyuKbn.Appearance.BackColorDisabled = SystemColors.Control

            ' 入力領域を操作可能にする
            pnlInputArea.Enabled = True

            ' 通常は無効にする必要が有る。
            uclKariHojoCode.Enabled = False
            ' Nothing in this method enables the Hojo and Bumon code controls, so they stay
            ' disabled until code that runs after ReSetInputArea changes them.
            uclKariBumonCode.Enabled = False
            uclKashiHojoCode.Enabled = False
            uclKashiBumonCode.Enabled = False

            ' オーバーライトを無効にする
            txtShohizeigaku.IsOverWrite = False

            ' 消費税を使用する場合は消費税関連項目を使用可能にする
            Call Me.SetShohizeiInputArea()

            ' 入力領域の入力設定コードを処理対象にする
            Call Me.SetInputAreaMode()
            ' 入力領域の入力設定の値に従って処理対象を変更する
            Call Me.SetReadOnlyInputArea()
            ' 入力領域の入力設定の値に従って背面色を設定する
            Call Me.SetColorInputArea()

            ' The preceding calls must keep their order because later steps overwrite earlier
            ' ones. When Shohizei is off, SetShohizeiInputArea colours the Seikyu controls, and
            ' SetColorInputArea later recolours them through SetSeikyuKbnBackColor. The dictionary
            ' panel then follows IsUseShiwakeJisho, while the stacker panel is hidden in both
            ' branches.
            If IsUseShiwakeJisho() Then
                ' 仕訳辞書を表示する
                pnlShiwakeJisho.Visible = True
            Else
                ' 仕訳辞書を表示しない
                pnlShiwakeJisho.Visible = False
            End If

            pnlShiwakeStacker.Visible = False

        End If

    End Sub

    ''' <summary> 消費税関連項目の入力制御 </summary>
    Private Sub SetShohizeiInputArea()

        ' Enabling only flips Enabled. Disabling also resets every Shohizei value to DBNull, so no
        ' earlier value stays in controls the user can no longer edit.
        If Me.IsUseShohizei() Then
            ' 消費税関連項目を入力可能にする
            uclKariInputKbn.Enabled = True
            uclKariZeiritsuKbn.Enabled = True
            uclKariKazeiKbn.Enabled = True
            uclKariSeikyuKbn.Enabled = True

            uclKashiInputKbn.Enabled = True
            uclKashiZeiritsuKbn.Enabled = True
            uclKashiKazeiKbn.Enabled = True
            uclKashiSeikyuKbn.Enabled = True

        Else
            ' 消費税関連項目を入力不可にする
            uclKariInputKbn.Enabled = False
            uclKariZeiritsuKbn.Enabled = False
            uclKariKazeiKbn.Enabled = False
            uclKariSeikyuKbn.Enabled = False

            uclKashiInputKbn.Enabled = False
            uclKashiZeiritsuKbn.Enabled = False
            uclKashiKazeiKbn.Enabled = False
            uclKashiSeikyuKbn.Enabled = False

            ' 消費税関連項目をクリアする
            Me.uclKariInputKbn.DBValue = System.DBNull.Value
            Me.uclKariZeiritsuKbn.DBValue = System.DBNull.Value
            Me.uclKariKazeiKbn.DBValue = System.DBNull.Value
            Me.uclKariSeikyuKbn.DBValue = System.DBNull.Value

            Me.uclKashiInputKbn.DBValue = System.DBNull.Value
            Me.uclKashiZeiritsuKbn.DBValue = System.DBNull.Value
            Me.uclKashiKazeiKbn.DBValue = System.DBNull.Value
            Me.uclKashiSeikyuKbn.DBValue = System.DBNull.Value

            ' The Seikyu controls are coloured from their own per-control setting through
            ' GetInputSettei, because SetColorInputArea skips all Shohizei colours when Shohizei
            ' is off.
            Me.uclKariSeikyuKbn.BackColor = Me.GetSkipColor(Me.GetInputSettei(uclKariSeikyuKbn))
            Me.uclKashiSeikyuKbn.BackColor = Me.GetSkipColor(Me.GetInputSettei(uclKashiSeikyuKbn))

        End If

    End Sub

    ''' <summary> 借方を一括クリア </summary>
    Private Sub ClearKarikata()

        ' Only values, display names and the error provider are reset here; enabled state,
        ' read-only flags and colours are left to the setup methods.
        uclKariKamokuCode.DBValue = System.DBNull.Value
        txtKariKamokuHyojiName.Clear()
        uclKariHojoCode.DBValue = System.DBNull.Value
        txtKariHojoHyojiName.Clear()
        uclKariBumonCode.DBValue = System.DBNull.Value
        uclKariInputKbn.DBValue = System.DBNull.Value
        uclKariZeiritsuKbn.DBValue = System.DBNull.Value
        uclKariKazeiKbn.DBValue = System.DBNull.Value
        uclKariSeikyuKbn.DBValue = System.DBNull.Value
        epdKariSeikyuKbn.Clear()

    End Sub

    ''' <summary> 貸方を一括クリア </summary>
    Private Sub ClearKashikata()

        ' Mirrors ClearKarikata field for field on the credit side, so a field added to one side
        ' needs the same line in the other.
        uclKashiKamokuCode.DBValue = System.DBNull.Value
        txtKashiKamokuHyojiName.Clear()
        uclKashiHojoCode.DBValue = System.DBNull.Value
        txtKashiHojoHyojiName.Clear()
        uclKashiBumonCode.DBValue = System.DBNull.Value
        uclKashiInputKbn.DBValue = System.DBNull.Value
        uclKashiZeiritsuKbn.DBValue = System.DBNull.Value
        uclKashiKazeiKbn.DBValue = System.DBNull.Value
        uclKashiSeikyuKbn.DBValue = System.DBNull.Value
        epdKashiSeikyuKbn.Clear()

    End Sub

#End Region

#Region "入力エリアのリードオンリー設定"
    ''' <summary>
    ''' 入力エリアのリードオンリーを設定します。
    ''' </summary>
    Private Sub SetReadOnlyInputArea()

        '参照モードの場合は入力エリアをすべてリードオンリーにする
        Dim isReadOnly As Boolean = False

        ' Only Reference mode makes the area read-only. Every other mode, Disabled included, sets
        ' every flag below to False.
        If CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Reference Then

            isReadOnly = True

        End If

        txtDenpyoNumber.ReadOnly = isReadOnly
        txtDenpyoDateMonth.ReadOnly = isReadOnly
        txtDenpyoDateDay.ReadOnly = isReadOnly

        ' The internal-transaction check box is locked through Enabled rather than ReadOnly, and
        ' only when its container box is enabled; otherwise its state is left as it was.
        If linNaibuTorihikiKbnBox.Enabled = True Then

            chkNaibuTorihikiKbn.Enabled = Not isReadOnly

        End If

        uclKariKamokuCode.ReadOnly = isReadOnly
        uclKariHojoCode.ReadOnly = isReadOnly
        uclKashiKamokuCode.ReadOnly = isReadOnly
        uclKashiHojoCode.ReadOnly = isReadOnly

        ' 部門・プロジェクトを使用する場合のみ
        If IsUseBumon() OrElse IsUseProject() Then

            ' Bumon controls are touched only when Bumon or project use is on; otherwise they keep
            ' whatever ReadOnly value they already had.
            uclKariBumonCode.ReadOnly = isReadOnly
            uclKashiBumonCode.ReadOnly = isReadOnly

        End If

        ' 消費税を使用する場合のみ
        If IsUseShohizei() Then
            ' As with Bumon, the Shohizei controls keep their previous ReadOnly value when
            ' Shohizei is off; SetShohizeiInputArea has already disabled them in that case.
            uclKariInputKbn.ReadOnly = isReadOnly
            uclKariZeiritsuKbn.ReadOnly = isReadOnly
            uclKariKazeiKbn.ReadOnly = isReadOnly
            uclKariSeikyuKbn.ReadOnly = isReadOnly

            uclKashiInputKbn.ReadOnly = isReadOnly
            uclKashiZeiritsuKbn.ReadOnly = isReadOnly
            uclKashiKazeiKbn.ReadOnly = isReadOnly
            uclKashiSeikyuKbn.ReadOnly = isReadOnly

        End If

        txtKingaku.ReadOnly = isReadOnly
        ' The Shohizei amount box is frozen through IsValueFreeze rather than ReadOnly.
        txtShohizeigaku.IsValueFreeze = isReadOnly

        uclTekiyo.ReadOnly = isReadOnly
        uclFusen.ReadOnly = isReadOnly

        uclKakuninMark.ReadOnly = isReadOnly

    End Sub

#End Region

#Region "入力エリアの背面色設定"
    ''' <summary>
    ''' 入力エリアの背面色を入力設定マスタの入力設定から設定します。
    ''' </summary>
    Private Sub SetColorInputArea()

        ' Only the first row of M_ZaiInputSettei is read, so the table must hold at least one row
        ' before this runs. Its Fukugo setting columns drive every colour below.
        Dim inputSetteiRow As ZaiInputSetteiData.M_ZaiInputSetteiRow = Me.InputSetteiData.M_ZaiInputSettei(0)

        '番号
        If CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Reference Then
            ' In Reference mode the voucher number ignores its setting and shows
            ' ReadOnlyBackColor, while every other field still follows its setting.
            txtDenpyoNumber.BackColor = ReadOnlyBackColor	' 伝票番号
        Else
            txtDenpyoNumber.BackColor = GetSkipColor(inputSetteiRow.FukugoDenpyoNumberInputSettei)	' 伝票番号
        End If

        '伝票日付
        txtDenpyoDateMonth.BackColor = GetSkipColor(inputSetteiRow.FukugoMonthInputSettei)
        txtDenpyoDateDay.BackColor = GetSkipColor(inputSetteiRow.FukugoDayInputSettei)

        '内部取引区分
        If linNaibuTorihikiKbnBox.Enabled = True Then

            ' The box and the check box read the same setting column, so they are always coloured
            ' together.
            linNaibuTorihikiKbnBox.BackColor = GetSkipColor(inputSetteiRow.FukugoNaibuTorihikiInputSettei)
            chkNaibuTorihikiKbn.BackColor = GetSkipColor(inputSetteiRow.FukugoNaibuTorihikiInputSettei)

        End If

        ' 消費税を使用する場合のみ
        If Me.IsUseShohizei() Then

            '借方
            uclKariInputKbn.BackColor = GetSkipColor(inputSetteiRow.FukugoInputKbnInputSettei)
            ' Debit and credit controls read the same setting columns, so one setting colours both
            ' sides alike.
            uclKariZeiritsuKbn.BackColor = GetSkipColor(inputSetteiRow.FukugoZeiritsuKbnInputSettei)
            uclKariKazeiKbn.BackColor = GetSkipColor(inputSetteiRow.FukugoKazeiKbnInputSettei)
            uclKariSeikyuKbn.BackColor = GetSkipColor(inputSetteiRow.FukugoSeikyuKbnInputSettei)

            '貸方
            uclKashiInputKbn.BackColor = GetSkipColor(inputSetteiRow.FukugoInputKbnInputSettei)
            uclKashiZeiritsuKbn.BackColor = GetSkipColor(inputSetteiRow.FukugoZeiritsuKbnInputSettei)
            uclKashiKazeiKbn.BackColor = GetSkipColor(inputSetteiRow.FukugoKazeiKbnInputSettei)
            uclKashiSeikyuKbn.BackColor = GetSkipColor(inputSetteiRow.FukugoSeikyuKbnInputSettei)

        End If

        '摘要
        uclTekiyo.BackColor = GetSkipColor(inputSetteiRow.FukugoTekiyoInputSettei)
        uclFusen.BackColor = GetSkipColor(inputSetteiRow.FukugoFusenInputSettei)

        '確認マーク
        uclKakuninMark.BackColor = GetSkipColor(inputSetteiRow.FukugoKakuninMarkInputSettei)

        ' 請求区分を設定する
        Me.SetSeikyuKbnBackColor(uclKariSeikyuKbn, ZaiFwConst.SeikyuKbn)
        ' These calls come after the IsUseShohizei block and run whether or not Shohizei is on, so
        ' they have the final word on the Seikyu colours.
        Me.SetSeikyuKbnBackColor(uclKashiSeikyuKbn, ZaiFwConst.SeikyuKbn)

    End Sub

#End Region

#Region "データホルダから貸借情報を設定"
    ''' <summary>
    ''' データホルダを基に、処理を行います。
    ''' </summary>
    Private Sub GetDataFromDataHolder()

        ' The base DataHolder is cast to ZaiFwShiwakeInputBaseDataHolder, and its inner DataHolder
        ' to ZaiSwZaimu2InputHolder. CType throws InvalidCastException if either holds another
        ' type.
        Dim _dataHolder As ZaiSwZaimu2InputHolder = CType(CType(MyBase.DataHolder, ZaiFwShiwakeInputBaseDataHolder).DataHolder, ZaiSwZaimu2InputHolder)

        'データホルダから値を取得する
        Me.ShiwakeInterfaceData = _dataHolder.ShiwakeInterfaceData
        Me.IsAddedBunsan = _dataHolder.IsAddedBunsan
        Me.jigyoNendoData = _dataHolder.JigyoNendoData
        Dim fukugoGetsu As Integer

        'すべての入力対象月をFalseに
        For fukugoGetsu = 0 To 16
            ' The form's default indexer holds month flags 0 through 16, seventeen in all. All are
            ' cleared first so that flags from an earlier load do not survive.
            Me(fukugoGetsu) = False
        Next

        '処理月区分を判定
        If _dataHolder.ShoriTsukiKbn = ShoriTsukiKbn.Getsuji Then
            '単月
            Me.GetsujiSelector1.ComboSelectItem = Me.ShoritsukiKbnStringGetsuji

            ' 入力対象月をTrueに
            For fukugoGetsu = _dataHolder.FromShoriTsukisu To _dataHolder.ToShoriTsukisu
                ' Indices From through To inclusive become True. For example, From 3 To 5 marks 3,
                ' 4 and 5, while a From greater than To marks none.
                Me(fukugoGetsu) = True
            Next

            ' 画面上の各月ボタンの表示を現在の状態に反映する
            Me.GetsujiSelector1.DrawNowStateButton()

        ElseIf _dataHolder.ShoriTsukiKbn = ShoriTsukiKbn.GetsujiKessan Then
            '決算
            Me.GetsujiSelector1.ComboSelectItem = Me.ShoritsukiKbnStringGetsujiKessan

            ' 入力対象月をTrueに
            For fukugoGetsu = _dataHolder.FromShoriTsukisu To _dataHolder.ToShoriTsukisu
                ' This branch marks months exactly as the Getsuji case does; only the combo text
                ' differs. In the Nenji case below, every flag stays False and DrawNowStateButton
                ' is not called.
                Me(fukugoGetsu) = True
            Next

            ' 画面上の各月ボタンの表示を現在の状態に反映する
            Me.GetsujiSelector1.DrawNowStateButton()


        ElseIf _dataHolder.ShoriTsukiKbn = ShoriTsukiKbn.Nenji Then
            '年次
            Me.GetsujiSelector1.ComboSelectItem = Me.ShoritsukiKbnStringNenji

        End If

    End Sub

#End Region

    ''' <summary>
    ''' Overwrites jigyoNendoData with what TsukisuCalcGW returns for the current UserContext and
    ''' ShiwakeInputStartMonth. GetDataFromDataHolder fills the same field from the holder instead.
    ''' </summary>
    Private Sub GetDataFromDataBase()
        ' 事業年度情報の取得（会計年度、事業期間自,事業期間至）
        Me.jigyoNendoData = Me.TsukisuCalcGW.GetJigyoNendoDBLess(Me.UserContext, Me.ShiwakeInputStartMonth)
    End Sub

#Region "ロジックから貸借情報を設定"
    ''' <summary>
    ''' ロジックを基に、処理を行います。
    ''' </summary>
    Private Sub GetDataFromLogic()

        'アクティブカルチャの設定
        Thread.CurrentThread.CurrentCulture = New CultureInfo("ja-JP", False)
        ' Passing False as useUserOverride gives both cultures the standard ja-JP settings,
        ' ignoring the user's operating-system overrides. The change applies to the whole current
        ' thread, not only to this form.
        Thread.CurrentThread.CurrentUICulture = New CultureInfo("ja-JP", False)
        Dim KikanFrom As DateTime
        Dim KikanTo As DateTime

        ' Main and sub input get a fresh ShiwakeInterfaceData with Hyojikeishiki 0, no ChoboInfoDs
        ' and a loaded TannitsuInfoDs. Every other mode gets an empty CZaiTannitsuInfoData.
        If Me.MainInputKbn OrElse Me.SubInputKbn Then
            '主入力、１号入力の時

            'ロジックから値を取得する
            ShiwakeInterfaceData = New ZaiSwShiwakeInterfaceData
            ShiwakeInterfaceData.Hyojikeishiki = 0
            ShiwakeInterfaceData.ChoboInfoDs = Nothing

            'TannitsuInfoDsが存在しないときは、ロジックから取得
            If (Me.ShiwakeInputBaseDataHolder.TannitsuInfoDs Is Nothing) Then

                ' 処理対象月の期間FROM,TOを求める
                Dim TsukiInfoDs As CZaiTsukisuData = Me.TsukisuCalcGW.GetTsukiInfoDBLess(Me.UserContext, 1, Me.ShiwakeInputStartMonth)
                ' The range runs from the earliest KikanFrom to the latest KikanTo among the month
                ' rows whose ShiwakeInputUmu is True. For example, if only the second and third
                ' rows allow input, it spans from the second row's start to the third row's end.
                KikanFrom = CDate(TsukiInfoDs.C_ZaiTsukisu.Compute("MIN(KikanFrom)", "ShiwakeInputUmu = True"))
                KikanTo = CDate(TsukiInfoDs.C_ZaiTsukisu.Compute("MAX(KikanTo)", "ShiwakeInputUmu = True"))

                ' The fetched list is stored back into ShiwakeInputBaseDataHolder. Later calls
                ' therefore take the Else path, reusing the list and re-sorting it with
                ' SortTannitsuData instead of querying again.
                ShiwakeInterfaceData.TannitsuInfoDs = New ZaiSwSuitochoInputLogicGW().GetShiwakeListBySerialNumber(Me.UserContext, KikanFrom, KikanTo, 0, Me.BasicInfoData, Nothing)
                Me.ShiwakeInputBaseDataHolder.TannitsuInfoDs = ShiwakeInterfaceData.TannitsuInfoDs
            Else
                ShiwakeInterfaceData.TannitsuInfoDs = Me.ShiwakeInputBaseDataHolder.TannitsuInfoDs
                Me.SortTannitsuData()
            End If
        Else
            '補助入力、２号入力以外の場合
            Me.ShiwakeInterfaceData = New ZaiSwShiwakeInterfaceData
            Me.ShiwakeInterfaceData.TannitsuInfoDs = New CZaiTannitsuInfoData
            Me.ShiwakeInterfaceData.Hyojikeishiki = 0
        End If
        ' AcceptChanges marks every row Unchanged in both branches, so later row states reflect
        ' only edits made after loading.
        ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AcceptChanges()

    End Sub

#End Region

    ''' <summary>
    ''' Maps an input-setting code to a background colour. "1" and "2" give FocusLostBackColor; any
    ''' other code gives formBackColor when form colouring is on, and SystemColors.Window when it is
    ''' off. For example, "0" with isFormColorChange False yields SystemColors.Window.
    ''' </summary>
    Private Function GetSkipColor(ByVal inputSettei As String) As Color

        If inputSettei = "1" OrElse inputSettei = "2" Then
            '固定色とする
            Return Me.FocusLostBackColor

        Else
            'フォームカラー利用の場合
            If isFormColorChange Then
                '入力可色とする
                Return Me.formBackColor
            Else
                Return SystemColors.Window
            End If

        End If

    End Function

    ''' <summary>
    ''' 参照伝票かどうかを返します。TRUE:参照伝票
    ''' </summary>
    ''' <param name="rowTannitsu">単一行の情報</param>
    ''' <returns>TRUE:参照伝票、FALSE：通常伝票</returns>
    Private Function IsReferenceDenpyo(rowTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow) As Boolean

        IsReferenceDenpyo = False
        ' When IsKakuteiGappi is True, the checks below are skipped and control falls to the
        ' label, so the result is True. When it is False, a set DeleteKbn or GetUseOtherUserFlg
        ' jumps to the label (True).
        Dim isKakuteiGappiOK As Boolean = Me.IsKakuteiGappi(rowTannitsu.DenpyoMonth, rowTannitsu.DenpyoDay)

        '各条件に該当したら参照伝票扱い
        If Not isKakuteiGappiOK Then
            If rowTannitsu.DeleteKbn Then GoTo ReferenceDenpyo
            If Me.GetUseOtherUserFlg(rowTannitsu.DenpyoMonth, rowTannitsu.DenpyoDay) Then GoTo ReferenceDenpyo
            ' If both of those are False, a False from GetChangeUnFixLock(0) exits with the False
            ' set at the start, while a True falls through to the label and returns True.
            If Not Me.GetChangeUnFixLock(0) Then Exit Function
        End If

ReferenceDenpyo:
        IsReferenceDenpyo = True

    End Function

End Class
