' Manages saved search patterns and the focus-driven guide function on a continuous-search form.
' Picking a pattern in cboSearchPatternName first resets every filter control through
' ClearSearchFilter, then copies the stored pattern row back onto the controls through
' ViewDataSearchPattern and RestoreSearchPattern. Saving and deleting change only the in-memory
' M_ZaiNikkiChoRenzokuSearchPattern table and set isDataModified. Each row is keyed by the office
' ID, the client NaibuID and a SerialNumber. The combo's blank first item carries Value 0, and
' every other item carries a row's SerialNumber, which each lookup here reads back. Guide-enabled
' inputs switch the guide function on at Enter and off at Leave.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.BaseGrid

Partial Public Class frmZaiSwRenzokuSearchShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw2.UI.frmZaiFw2HyojiShijiBase

    'IF1-304-081
#Region "■メンバ定義"

#End Region

    'IF1-311-276

#Region "IF1-304-081 Controlイベントハンドラ"
    ''' <summary>
    ''' 貸方科目フォーカス離脱 
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベント発生時に渡された引数を格納しているEventArgsオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclKashiKamokuHojoFrom_Leave(ByVal sender As Object, _
                               ByVal e As EventArgs) Handles uclKashiKamokuHojoFrom.Leave

        ' Switches the guide function off as focus leaves the credit-side account control, the
        ' same step the department and tax-category Leave handlers take.
        Try
            '役務機能をF4を不能とする
            Me.DisabledFunction_Guide()

        Catch ex As Exception

            ' An exception is shown in a Hand-icon dialog and then swallowed, so the user's focus
            ' change goes ahead even when the guide switch fails.
            UIUtil.ShowErrorMessage("貸方科目からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return

        End Try

    End Sub

    ''' <summary>
    ''' 部門(共通)コード     (ガイド選択後)
    ''' </summary>
    ''' <param name="SelectData">選択されたガイドの一行のデータ</param>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeFrom_GuideSelected(ByVal SelectData As DataSet) Handles uclBumonCodeFrom.GuideSelected

        ' SelectNextControl moves focus forward in tab order: tab stops only, nested controls
        ' included, wrapping past the last control. Focus therefore leaves uclBumonCodeFrom after
        ' a guide pick, which runs uclBumonCodeFrom_Leave and turns the guide function off again.
        Try
            '次のコントロール名にフォーカスを移す
            Me.SelectNextControl(Me.uclBumonCodeFrom, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コードのポップアップガイドを選択した時に例外が発生しました。", _
                                            ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try

    End Sub

    ''' <summary>
    ''' 部門(共通)コード     (フォーカス時)
    ''' 部門(共通)コードにフォーカスを移動し、ガイドの導入が可能な状態になった時に、
    ''' ガイドに値を設定します。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベント発生時に渡された引数を格納しているEventArgsオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeFrom_Enter(ByVal sender As Object, _
                               ByVal e As EventArgs) Handles uclBumonCodeFrom.Enter

        ' Pairs with uclBumonCodeFrom_Leave: Enter turns the guide function on and Leave turns it
        ' off, so the guide key follows focus into and out of the department code.
        Try
            '役務機能をF4可能とする
            Me.EnabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コードにフォーカスする時に例外が発生しました。", _
                                            ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try

    End Sub

    ''' <summary>
    ''' 部門(共通)コード     (フォーカス離脱時)
    '''  ■機能説明
    ''' 部門(共通)コードからフォーカスが外れるときに、ガイドを閉じます。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベント発生時に渡された引数を格納しているEventArgsオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeFrom_Leave(ByVal sender As Object, _
                               ByVal e As EventArgs) Handles uclBumonCodeFrom.Leave

        ' Runs both on ordinary tabbing and right after a guide pick, because the GuideSelected
        ' handler pushes focus to the next control.
        Try
            'ガイドを閉じる
            Me.DisabledFunction_Guide()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("部門コードからフォーカスが外れる時に例外が発生しました。", _
                                            ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try

    End Sub

    ''' <summary>
    ''' 課税区分       (ガイド選択後)
    ''' </summary>
    ''' <param name="SelectData">選択されたガイドの一行のデータ</param>
    ''' <remarks></remarks>
    Private Sub uclKazeiKbnFrom_GuideSelected(ByVal SelectData As DataSet) Handles uclKazeiKbnFrom.GuideSelected

        ' Same forward focus move as the department guide; leaving the control here raises
        ' uclKazeiKbnFrom_Leave, which disables the guide.
        Try
            '次のコントロール名にフォーカスを移す
            Me.SelectNextControl(Me.uclKazeiKbnFrom, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分のポップアップガイドを選択した時に例外が発生しました。", _
                                            ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try

    End Sub

    ''' <summary>
    ''' 課税区分      (フォーカス時)
    ''' 課税区分にフォーカスを移動し、ガイドの導入が可能な状態になった時に、
    ''' ガイドに値を設定します。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベント発生時に渡された引数を格納しているEventArgsオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclKazeiKbnFrom_Enter(ByVal sender As Object, _
                               ByVal e As EventArgs) Handles uclKazeiKbnFrom.Enter

        ' Guide is enabled only from entry until uclKazeiKbnFrom_Leave disables it again.
        Try
            '役務機能をF4可能とする
            Me.EnabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分にフォーカスする時に例外が発生しました。", _
                                            ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try

    End Sub

    ''' <summary>
    ''' 課税区分     (フォーカス離脱時)
    '''  ■機能説明
    ''' ダイヤログ表示されている課税区分からフォーカスが外れるときに、ガイドを閉じます。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベント発生時に渡された引数を格納しているEventArgsオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclKazeiKbnFrom_Leave(ByVal sender As Object, _
                               ByVal e As EventArgs) Handles uclKazeiKbnFrom.Leave

        ' Balances the EnabledFunction_Guide call made on Enter, so the guide does not stay
        ' available for the next control.
        Try
            'ガイドを閉じる
            Me.DisabledFunction_Guide()

        Catch ex As Exception

            UIUtil.ShowErrorMessage("課税区分からフォーカスが外れる時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try

    End Sub

    ''' <summary>検索パターン切替時</summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベント発生時に渡された引数を格納しているEventArgsオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub cboSearchPatternName_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSearchPatternName.SelectedIndexChanged
        ' While isChagePattern is False, a selection change is not processed; the flag is only set
        ' to True, so the next change clears and reloads. While it is True, every change clears
        ' the filters first and then loads the chosen pattern.
        Try
            If Me.isChagePattern Then
                '検索条件をクリア
                ClearSearchFilter()

                ' Index 0 is the blank item that SetSearchPatternNameItems always adds first;
                ' indexes from 1 on are saved patterns.
                Dim indexPattern As Integer = Me.cboSearchPatternName.SelectedIndex

                ' Choosing the blank item leaves every filter in its cleared state and loads no
                ' pattern data.
                If indexPattern = 0 Then
                    Me.txtFromDenpyoMonth.Clear()
                    Me.txtFromDenpyoDay.Clear()
                    Return
                End If

                ' パターンデータを表示
                ViewDataSearchPattern()
            ElseIf Not Me.isChagePattern Then
                ' Only this branch sets the flag to True; the first branch never changes it.
                Me.isChagePattern = True
            End If
        Catch ex As Exception
            ' Errors while switching are reported and swallowed, so the combo keeps the new
            ' selection even if the restore stopped partway.
            UIUtil.ShowErrorMessage("検索パターン切替時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

#End Region 'イベントハンドラ

#Region "IF1-304-081 PrivateMethod"
    ''' <summary>
    ''' 検索パターン名　選択項目を削除
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DeleteSearchPatternNameItem()
        ' The key is the current office ID, the client NaibuID, and the selected item's Value run
        ' through NullReplace.NInt. With the blank item selected that value is 0, which normally
        ' finds no row.
        Dim rowNikkiChoRenzokuSearchPattern As Fw.Data.ZaiNikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPatternRow = _
             Me.NikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPattern.FindByJimushoIDNaibuIDSerialNumber( _
                    Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, _
                    NullReplace.NInt(Me.cboSearchPatternName.SelectedItem.Value))

        ' When no row matches, nothing is removed and isDataModified is left unchanged, but the
        ' combo is still rebuilt and reset below. The removed row exists only in memory until the
        ' pattern table is stored elsewhere.
        If Not rowNikkiChoRenzokuSearchPattern Is Nothing Then
            '選択されたパターンの行を削除
            Me.NikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPattern.RemoveM_ZaiNikkiChoRenzokuSearchPatternRow(rowNikkiChoRenzokuSearchPattern)
            'データ変更フラグを変更
            Me.isDataModified = True
        End If

        ' コンボボックスを初期化
        Me.SetSearchPatternNameItems()

        ' コンボボックスの初期化の場合、選択項目は先頭の項目
        Me.cboSearchPatternName.SelectedIndex = 0

    End Sub

    ''' <summary>検索パターン名項目を設定します。</summary>
    ''' <remarks></remarks>
    Private Sub SetSearchPatternNameItems()
        ' Only rows whose SearchKbn is '1' appear in the combo, while the serial numbering in
        ' SavePatternData looks at every row in the table.
        Dim rowSearchPattern() As Fw.Data.ZaiNikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPatternRow = _
                CType(Me.NikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPattern.Select("SearchKbn = '1'"), Fw.Data.ZaiNikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPatternRow())

        ' コンボボックスの初期化
        Me.cboSearchPatternName.Items.Clear()
        ' 空行追加
        Me.cboSearchPatternName.Items.Add(New ComboItem(String.Empty))
        ' Value 0 marks the blank entry; lookups by this value are expected to find no pattern
        ' row.
        With CType(Me.cboSearchPatternName.Items(0), ComboItem)
            .Value = 0
        End With
        ' データを追加
        For i As Integer = 0 To rowSearchPattern.Length - 1
            Me.cboSearchPatternName.Items.Add(New ComboItem(rowSearchPattern(i).SearchPatternName))
            ' Item i+1 takes the name and SerialNumber of filtered row i. For example, rows with
            ' serials 3 and 7 give the items [blank, 0], [name, 3] and [name, 7]. The lookups by
            ' SelectedItem.Value rely on this mapping.
            With CType(Me.cboSearchPatternName.Items(CInt(i + 1)), ComboItem)
                .Value = rowSearchPattern(i).SerialNumber
            End With
        Next

    End Sub

    ''' <summary>
    ''' 検索条件のクリア
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearSearchFilter()
        'クリア時(検索パターン切替時)には開始日付をFromへ反映
        Dim dtFrom As DateTime
        Dim tsukisuCalcLogicGW As New Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
        dtFrom = tsukisuCalcLogicGW.GetTsukiFromDate(Me.UserContext, Me.KiKbn, Me.FromTsuki)
        ' Clears the start month and day even when a pattern is about to be loaded, because
        ' RestoreSearchPattern does not set these fields.
        Me.txtFromDenpyoMonth.Clear()
        Me.txtFromDenpyoDay.Clear()

        '科目・補助項目区分From
        Me.uclKariKamokuHojoFrom.SetKamokuNaibuIDDBValue(-1)
        '科目・補助項目区分To
        Me.uclKashiKamokuHojoFrom.SetKamokuNaibuIDDBValue(-1)

        '科目・補助項目名称From
        Me.uclKariKamokuHojoFrom.SetHojoNaibuIDDBValue(-1)
        '科目・補助項目名称To
        Me.uclKashiKamokuHojoFrom.SetHojoNaibuIDDBValue(-1)

        'ラジオボタン　決算振替区分 FROM
        Me.optKessanShiwakeKbn0.Checked = True

        '伝票番号From
        Me.txtDenpyoNumberFrom.Clear()
        '金額From
        Me.txtKingakuFrom.Clear()

        '摘要１
        Me.txtTekiyo1.Clear()
        '摘要２
        Me.txtTekiyo2.Clear()
        '摘要３
        Me.txtTekiyo3.Clear()
        '摘要論理区分
        Me.optTekiyoRonriKbn0.Checked = True

        '部門借方貸方区分
        Me.cboBumonKariKashiKbn.SelectedIndex = 0
        '部門コード
        Me.uclBumonCodeFrom.Text = String.Empty

        '入力借方貸方区分
        Me.cboInputKariKashiKbn.SelectedIndex = 0
        '入力一致区分
        Me.cboInputMatchKbn.SelectedIndex = 0
        '入力区分
        Me.optInputKbnNull.Checked = True
        '税率借方貸方区分
        Me.cboZeiritsuKariKashiKbn.SelectedIndex = 0
        '税率一致区分
        Me.cboZeiritsuMatchKbn.SelectedIndex = 0
        '税率区分
        Me.uclZeiritsuKbn.SelectedIndex = 0
        '課税区分借方貸方区分
        Me.cboKazeiKariKashiKbn.SelectedIndex = 0
        '課税区分一致区分
        Me.cboKazeiMatchKbn.SelectedIndex = 0
        '課税区分コードFROM
        Me.uclKazeiKbnFrom.Value = Nothing
        '請求書借方貸方区分
        Me.cboSeikyuKariKashiKbn.SelectedIndex = 0
        '請求書一致区分
        Me.cboSeikyuMatchKbn.SelectedIndex = 0
        '請求書区分
        Me.cmbSeikyuKbn.SelectedIndex = 0
        '課税区分
        Me.optSearchZeikomiKbn0.Checked = True

        '確認マーク
        Me.uclKakuninMark.SelectedIndex = 0
        '付箋
        Me.uclNarrowFusen.ColorType = Fw.Data.ZaiFwConst.ClipNoteColorType.KARA
        ' Together with ColorType KARA, the sticky-note filter starts out with no colour and no
        ' text; RestoreSearchPattern resets it the same way when the stored colour is null.
        Me.uclNarrowFusen.InputText = String.Empty
        '内部取引区分
        Me.optNaibuTorihikiKbn0.Checked = True
        '削除区分
        Me.optDeleteKbn0.Checked = True

        ' 移入仕訳
        Me.cboImportShiwake.SelectedIndex = 0

        '特礼
        Me.cmbTokurei.SelectedIndex = 0
    End Sub

    ''' <summary>パターンデータを表示する</summary>
    ''' <remarks></remarks>
    Private Sub ViewDataSearchPattern()

        ' データ格納モジュールレベル変数
        Dim rowNikkiChoRenzokuSearchPattern As Fw.Data.ZaiNikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPatternRow
        ' 引数を設定
        rowNikkiChoRenzokuSearchPattern = Me.NikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPattern.FindByJimushoIDNaibuIDSerialNumber( _
                                                Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, _
                                                    NullReplace.NInt(Me.cboSearchPatternName.SelectedItem.Value))

        ' データがなければ、終了する
        If rowNikkiChoRenzokuSearchPattern Is Nothing Then
            ' A missing row (for example, one removed after the combo was filled) leaves the form
            ' in the cleared state from ClearSearchFilter.
            Return
        End If

        ' パターンの再表示処理
        RestoreSearchPattern(rowNikkiChoRenzokuSearchPattern)
    End Sub

    ''' <summary>
    ''' パターンデータを表示する。
    ''' </summary>
    ''' <param name="rowNikkiChoRenzokuSearchPattern">連続検索行データ</param>
    ''' <remarks></remarks>
    Private Sub RestoreSearchPattern(ByVal rowNikkiChoRenzokuSearchPattern As Fw.Data.ZaiNikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPatternRow)

        '項目の制御により項目を更新するリスト
        Dim nControlKous() As Integer = {0, 3, 4}
        ' Display formats 0, 3 and 4 are the only ones for which the credit-side account and the
        ' debit/credit selectors are restored. Under any other m_HyojiKeishiki those controls keep
        ' the values set by ClearSearchFilter.
        Dim lstControlKous As New List(Of Integer)(nControlKous)

        Dim matchedItem As MatchedComboItemCollection '一致するコンボボックスの項目

        '科目・補助項目区分From
        Me.uclKariKamokuHojoFrom.SetKamokuNaibuIDDBValue(rowNikkiChoRenzokuSearchPattern.KariKamokuNaibuIDFrom)

        '科目・補助項目名称From
        Me.uclKariKamokuHojoFrom.SetHojoNaibuIDDBValue(rowNikkiChoRenzokuSearchPattern.NKariHojoNaibuIDFrom)

        '表示形式が、0、3、4の場合
        If lstControlKous.Contains(Me.m_HyojiKeishiki) = True Then

            '科目・補助項目コードTo
            Me.uclKashiKamokuHojoFrom.SetKamokuNaibuIDDBValue(rowNikkiChoRenzokuSearchPattern.KashiKamokuNaibuIDFrom)

            '科目・補助項目名称To
            Me.uclKashiKamokuHojoFrom.SetHojoNaibuIDDBValue(rowNikkiChoRenzokuSearchPattern.NKashiHojoNaibuIDFrom)
        End If

        '決算振替区分
        If rowNikkiChoRenzokuSearchPattern.KessanShiwakeKbn.Equals("0") Then
            ' "0" selects option 0 and "1" selects option 1; any other stored value, such as "2",
            ' falls through to option 2.
            Me.optKessanShiwakeKbn0.Checked = True
        ElseIf rowNikkiChoRenzokuSearchPattern.KessanShiwakeKbn.Equals("1") Then
            Me.optKessanShiwakeKbn1.Checked = True
        Else
            Me.optKessanShiwakeKbn2.Checked = True
        End If

        '伝票番号From
        Me.txtDenpyoNumberFrom.DBValue = rowNikkiChoRenzokuSearchPattern.NDenpyoNumberFrom
        '金額From
        Me.txtKingakuFrom.DBValue = rowNikkiChoRenzokuSearchPattern.NKingakuFrom
        '摘要１
        Me.txtTekiyo1.DBValue = rowNikkiChoRenzokuSearchPattern.NTekiyo1
        '摘要２
        Me.txtTekiyo2.DBValue = rowNikkiChoRenzokuSearchPattern.NTekiyo2
        '摘要３
        Me.txtTekiyo3.DBValue = rowNikkiChoRenzokuSearchPattern.NTekiyo3
        '摘要論理区分
        If rowNikkiChoRenzokuSearchPattern.TekiyoRonriKbn.Equals("0") Then
            ' Only "0" selects option 0; every other value selects option 1.
            Me.optTekiyoRonriKbn0.Checked = True
        Else
            Me.optTekiyoRonriKbn1.Checked = True
        End If


        '部門（共通）の利用
        '部門管理使用可能
        If Me.BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn OrElse Me.BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then

            '表示形式が、0、3、4の場合
            If lstControlKous.Contains(Me.m_HyojiKeishiki) = True Then

                '部門借方貸方区分
                If rowNikkiChoRenzokuSearchPattern.IsBumonKariKashiKbnNull = True Then
                    ' A null stored value restores index 0, the same value ClearSearchFilter sets.
                    ' This block runs only when department or project management is switched on in
                    ' the first basic-info row.
                    Me.cboBumonKariKashiKbn.SelectedIndex = 0
                Else
                    ' FindObject looks up the stored code among the items' Value members, starting
                    ' from -1 so the whole list is searched, and the resulting index becomes the
                    ' selection.
                    Me.cboBumonKariKashiKbn.SelectedIndex = Me.cboBumonKariKashiKbn.FindObject(rowNikkiChoRenzokuSearchPattern.BumonKariKashiKbn, -1, TargetMember.Value)
                End If
            End If
            '部門名称From
            Me.uclBumonCodeFrom.SetNaibuIDDBValue(rowNikkiChoRenzokuSearchPattern.NBumonNaibuIDFrom)

        End If

        ' 税率入力の利用
        '消費税処理方式区分：　課税取引区分のチェック
        ' if文の判定方法が変　税抜き方式or簡易課税方式or区分経理方式　or 消費税利用なし　で判定を行っている
        If Not Me.KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") OrElse Me.BasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn Then

            '表示形式が、0、3、4の場合
            If lstControlKous.Contains(Me.m_HyojiKeishiki) = True Then

                '入力借方貸方区分
                If rowNikkiChoRenzokuSearchPattern.IsInputKariKashiKbnNull = True Then
                    ' Every debit/credit selector in this block follows the same rule: null
                    ' restores index 0, otherwise the stored code is matched against item Values.
                    Me.cboInputKariKashiKbn.SelectedIndex = 0
                Else
                    Me.cboInputKariKashiKbn.SelectedIndex = Me.cboInputKariKashiKbn.FindObject(rowNikkiChoRenzokuSearchPattern.InputKariKashiKbn, -1, TargetMember.Value)
                End If
                '税率借方貸方区分
                If rowNikkiChoRenzokuSearchPattern.IsZeiritsuKariKashiKbnNull = True Then
                    Me.cboZeiritsuKariKashiKbn.SelectedIndex = 0
                Else
                    Me.cboZeiritsuKariKashiKbn.SelectedIndex = Me.cboZeiritsuKariKashiKbn.FindObject(rowNikkiChoRenzokuSearchPattern.ZeiritsuKariKashiKbn, -1, TargetMember.Value)
                End If
                '課税区分借方貸方区分
                If rowNikkiChoRenzokuSearchPattern.IsKazeiKariKashiKbnNull = True Then
                    Me.cboKazeiKariKashiKbn.SelectedIndex = 0
                Else
                    Me.cboKazeiKariKashiKbn.SelectedIndex = Me.cboKazeiKariKashiKbn.FindObject(rowNikkiChoRenzokuSearchPattern.KazeiKariKashiKbn, -1, TargetMember.Value)
                End If
                '請求書借方貸方区分
                If rowNikkiChoRenzokuSearchPattern.IsSeikyuKariKashiKbnNull = True Then
                    Me.cboSeikyuKariKashiKbn.SelectedIndex = 0
                Else
                    Me.cboSeikyuKariKashiKbn.SelectedIndex = Me.cboSeikyuKariKashiKbn.FindObject(rowNikkiChoRenzokuSearchPattern.SeikyuKariKashiKbn, -1, TargetMember.Value)
                End If

            End If

            '入力一致区分
            If rowNikkiChoRenzokuSearchPattern.IsInputMatchKbnNull = True Then
                ' The match-type selectors below are restored for every display format, unlike the
                ' debit/credit selectors above, but only when the tax condition on this block
                ' holds.
                Me.cboInputMatchKbn.SelectedIndex = 0
            Else
                Me.cboInputMatchKbn.SelectedIndex = Me.cboInputMatchKbn.FindObject(rowNikkiChoRenzokuSearchPattern.InputMatchKbn, -1, TargetMember.Value)
            End If

            '入力区分
            If rowNikkiChoRenzokuSearchPattern.InputKbn.Equals("0") Then
                ' "0", "1" and "2" select their own options; anything else selects
                ' optInputKbnNull, the cleared default.
                Me.optInputKbn0.Checked = True
            ElseIf rowNikkiChoRenzokuSearchPattern.InputKbn.Equals("1") Then
                Me.optInputKbn1.Checked = True
            ElseIf rowNikkiChoRenzokuSearchPattern.InputKbn.Equals("2") Then
                Me.optInputKbn2.Checked = True
            Else
                Me.optInputKbnNull.Checked = True
            End If

            '税率一致区分
            If rowNikkiChoRenzokuSearchPattern.IsZeiritsuMatchKbnNull = True Then
                Me.cboZeiritsuMatchKbn.SelectedIndex = 0
            Else
                Me.cboZeiritsuMatchKbn.SelectedIndex = Me.cboZeiritsuMatchKbn.FindObject(rowNikkiChoRenzokuSearchPattern.ZeiritsuMatchKbn, -1, TargetMember.Value)
            End If

            '税率区分
            If rowNikkiChoRenzokuSearchPattern.IsZeiritsuKbnNull = True Then
                Me.uclZeiritsuKbn.SelectedIndex = 0
            Else
                Me.uclZeiritsuKbn.SelectedIndex = Me.uclZeiritsuKbn.FindObject(rowNikkiChoRenzokuSearchPattern.ZeiritsuKbn, -1, TargetMember.Value)
            End If

            '課税区分一致区分
            If rowNikkiChoRenzokuSearchPattern.IsKazeiMatchKbnNull = True Then
                Me.cboKazeiMatchKbn.SelectedIndex = 0
            Else
                Me.cboKazeiMatchKbn.SelectedIndex = Me.cboKazeiMatchKbn.FindObject(rowNikkiChoRenzokuSearchPattern.KazeiMatchKbn, -1, TargetMember.Value)
            End If

            '課税区分FROM
            Me.uclKazeiKbnFrom.DBValue = rowNikkiChoRenzokuSearchPattern.NKazeiKbnFrom

            '請求書一致区分
            If rowNikkiChoRenzokuSearchPattern.IsSeikyuMatchKbnNull = True Then
                Me.cboSeikyuMatchKbn.SelectedIndex = 0
            Else
                Me.cboSeikyuMatchKbn.SelectedIndex = Me.cboSeikyuMatchKbn.FindObject(rowNikkiChoRenzokuSearchPattern.SeikyuMatchKbn, -1, TargetMember.Value)
            End If

            '請求書区分
            '日別作成による請求書検索対応
            Dim tsukisuCalcLogicGW As New Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
            ' TargetDate is assigned before FindObject, so the stored invoice code is searched
            ' only after the control holds the end date of ToTsuki for this KiKbn.
            Me.cmbSeikyuKbn.TargetDate = tsukisuCalcLogicGW.GetTsukiToDate(Me.UserContext, Me.KiKbn, Me.ToTsuki)
            Me.cmbSeikyuKbn.SelectedIndex = Me.cmbSeikyuKbn.FindObject(rowNikkiChoRenzokuSearchPattern.SeikyuKbn, -1, TargetMember.Value)

            ' 課税区分
            Select Case rowNikkiChoRenzokuSearchPattern.ZeikomiSanmanKbn
                ' The stored number maps to the options in reverse order: 1 selects option 4, 2
                ' selects option 3, 3 selects option 2 and 4 selects option 1. Any other value,
                ' including 0, selects option 0.
                Case 1
                    Me.optSearchZeikomiKbn4.Checked = True
                Case 2
                    Me.optSearchZeikomiKbn3.Checked = True
                Case 3
                    Me.optSearchZeikomiKbn2.Checked = True
                Case 4
                    Me.optSearchZeikomiKbn1.Checked = True
                Case Else
                    Me.optSearchZeikomiKbn0.Checked = True
            End Select

        End If

        '確認マーク
        If rowNikkiChoRenzokuSearchPattern.IsKakuninMarkNaibuIDNull Then
            ' A null NaibuID leaves index 0; otherwise the control chooses its entry from the
            ' stored NaibuID through SetKakuninMarkNaibuID.
            Me.uclKakuninMark.SelectedIndex = 0
        Else
            Me.uclKakuninMark.SetKakuninMarkNaibuID(rowNikkiChoRenzokuSearchPattern.KakuninMarkNaibuID)
        End If
        '付箋
        If rowNikkiChoRenzokuSearchPattern.IsFusenColorKbnNull Then
            Me.uclNarrowFusen.ColorType = Fw.Data.ZaiFwConst.ClipNoteColorType.KARA
        Else
            ' The stored colour code is converted with NullReplace.NInt and assigned as the
            ' ColorType.
            Me.uclNarrowFusen.ColorType = NullReplace.NInt(rowNikkiChoRenzokuSearchPattern.FusenColorKbn)
        End If
        ' The note text is copied whether or not a colour was stored.
        Me.uclNarrowFusen.InputText = rowNikkiChoRenzokuSearchPattern.FusenText
        '内部取引区分
        If rowNikkiChoRenzokuSearchPattern.NaibuTorihikiKbn.Equals("0") Then
            ' "0" and "1" select their own options; any other value selects option 2.
            Me.optNaibuTorihikiKbn0.Checked = True
        ElseIf rowNikkiChoRenzokuSearchPattern.NaibuTorihikiKbn.Equals("1") Then
            Me.optNaibuTorihikiKbn1.Checked = True
        Else
            Me.optNaibuTorihikiKbn2.Checked = True
        End If


        '削除伝票表示を行うかどうか
        If Me.BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn = True Then

            '削除区分
            If rowNikkiChoRenzokuSearchPattern.DeleteKbn.Equals("0") Then
                ' Restored only when deleted-slip display is enabled in the first basic-info row;
                ' otherwise the delete filter stays on option 0 from ClearSearchFilter.
                Me.optDeleteKbn0.Checked = True
            ElseIf rowNikkiChoRenzokuSearchPattern.DeleteKbn.Equals("1") Then
                Me.optDeleteKbn1.Checked = True
            Else
                Me.optDeleteKbn2.Checked = True
            End If

        End If

        ' 移入仕訳
        matchedItem = Me.cboImportShiwake.FindObject(rowNikkiChoRenzokuSearchPattern.ImportShiwake, TargetMember.Value)
        ' The value is applied only when exactly one item matches. No match or several matches
        ' leave cboImportShiwake at index 0 from the clear step.
        If matchedItem IsNot Nothing AndAlso matchedItem.Count = 1 Then
            Me.cboImportShiwake.SelectedItem = matchedItem(0)
        End If

        ' The special-case filter is restored only when a name is stored and gpbTokurei is
        ' enabled; in every other case the selection returns to index 0.
        If rowNikkiChoRenzokuSearchPattern.IsTokureiNameNull = False AndAlso gpbTokurei.Enabled Then
            '特礼
            Select Case rowNikkiChoRenzokuSearchPattern.TokureiName
                ' For " " and "*" the stored name is located by item text with FindString,
                ' starting the search from -1.
                Case " "

                    Me.cmbTokurei.SelectedIndex = Me.cmbTokurei.FindString(rowNikkiChoRenzokuSearchPattern.TokureiName, -1, TargetMember.Text)

                Case "*"
                    Me.cmbTokurei.SelectedIndex = Me.cmbTokurei.FindString(rowNikkiChoRenzokuSearchPattern.TokureiName, -1, TargetMember.Text)

                Case Else

                    '部分一致で検索
                    Me.cmbTokurei.SelectedIndex = 0
                    ' Any other name selects the first item whose string form contains it
                    ' anywhere. For example, the name "AB" with items "", "xAB", "yAB" selects
                    ' index 1. When no item contains it, the selection stays at 0.
                    For index As Integer = 0 To Me.cmbTokurei.Items.Count - 1
                        If Me.cmbTokurei.Items(index).ToString.LastIndexOf(rowNikkiChoRenzokuSearchPattern.TokureiName) <> -1 Then
                            Me.cmbTokurei.SelectedIndex = index
                            Exit For
                        End If
                    Next

            End Select
        Else
            Me.cmbTokurei.SelectedIndex = 0
        End If

    End Sub

    ''' <summary>画面上に入力されているデータを登録します。</summary>
    ''' <remarks></remarks>
    Private Sub SavePatternData()



        ' isAddRow records whether the row came from NewM_ZaiNikkiChoRenzokuSearchPatternRow; only
        ' such a row is added to the table at the end.
        Dim isAddRow As Boolean = False
        ' ○空の場合は新規追加
        Dim rowNikkiChoRenzokuSearchPattern As Fw.Data.ZaiNikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPatternRow
        ' 存在を検索
        rowNikkiChoRenzokuSearchPattern = Me.NikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPattern.FindByJimushoIDNaibuIDSerialNumber( _
                                                Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, _
                                                    NullReplace.NInt(Me.cboSearchPatternName.SelectedItem.Value))
        ' なければ新規追加
        If rowNikkiChoRenzokuSearchPattern Is Nothing Then
            ' No row is found when the selected item's Value matches no SerialNumber, for example
            ' the blank item with Value 0. A new detached row is then built with the current
            ' office and client as its key.
            isAddRow = True
            rowNikkiChoRenzokuSearchPattern = Me.NikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPattern.NewM_ZaiNikkiChoRenzokuSearchPatternRow
            rowNikkiChoRenzokuSearchPattern.JimushoID = Me.UserContext.JimushoID
            rowNikkiChoRenzokuSearchPattern.NaibuID = Me.UserContext.Komonsaki.NaibuID
            '通番を付番する
            Dim nMaxCountInDB As Integer = CType(NullReplace.NInt(Me.NikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPattern.Compute("MAX(SerialNumber)", String.Empty)), Integer)
            ' The new serial is one more than the larger of m_MaxSerialNumber and the highest
            ' SerialNumber in the table, counting rows of every SearchKbn. With m_MaxSerialNumber
            ' 5 and a table maximum of 8 it is 9; with 10 and 8 it is 11. m_MaxSerialNumber itself
            ' is not updated here.
            If m_MaxSerialNumber <= nMaxCountInDB Then
                rowNikkiChoRenzokuSearchPattern.SerialNumber = nMaxCountInDB + 1
            Else
                ' This branch is taken only when m_MaxSerialNumber is strictly greater than the
                ' table maximum, so the new number clears any serial that field accounts for.
                rowNikkiChoRenzokuSearchPattern.SerialNumber = m_MaxSerialNumber + 1
            End If

        End If

        '相性表の項目との兼ね合いで検索パターン名を遅延導入すると、入力されていない状態で追加ボタンを押下した時に、データのロードができなくなる問題を解消
        '検索パターン項目の設定
        rowNikkiChoRenzokuSearchPattern.SearchPatternName = Me.cboSearchPatternName.DisplayText
        '移入仕訳
        rowNikkiChoRenzokuSearchPattern.ImportShiwake = CInt(Me.cboImportShiwake.SelectedItem.Value)
        '押された検索パターンのデータを初期化する
        rowNikkiChoRenzokuSearchPattern = Me.SetPatternData(rowNikkiChoRenzokuSearchPattern)

        '新規追加の場合、行追加
        If isAddRow = True Then
            ' The row joins the table only after its key columns and its values are filled. An
            ' existing row is edited in place and needs no add. Both paths then set
            ' isDataModified.
            Me.NikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPattern.AddM_ZaiNikkiChoRenzokuSearchPatternRow(rowNikkiChoRenzokuSearchPattern)
        End If

        ' ○データ変更フラグをTrue
        Me.isDataModified = True

    End Sub

#End Region 'PrivateMethod

End Class
