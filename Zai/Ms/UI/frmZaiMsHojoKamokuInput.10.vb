' Builds and controls the data behind a sub-account (補助科目) entry form. SetKakuchoHojoList fills
' the extended sub-account combo from setting rows and name-master rows.
' CreateHojoKamokuAndKakuchoHojo adds default sub-account rows, and when needed an extended-detail
' row, only when the selected account has none yet. The other methods enable or disable the usage
' option panel and the grid's special-case (特例) cells, count tax categories in use, and build or
' parse "code:name" combo texts. GetComboItemName reads back the format that GetSeikyuKbnItemValue
' and GetTokureiItemValue build.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports GrapeCity.Win.Input

Partial Public Class frmZaiMsHojoKamokuInput
    Inherits frmZaiFwFormBase

    ''' <summary>
    ''' Members take the implicit values 0 to 9 in declaration order and are passed as the column
    ''' argument of the dgdHojoKamoku indexer, so the order must match the grid's column layout.
    ''' </summary>
    Private Enum HojoColumn
        HojoCode    '補助ｺｰﾄﾞ
        HojoName    '補助名称
        HyojiName   '表示名称
        Furigana    'フリガナ
        KazeiKbn    '課税区分
        ZeirituKbn  '税率区分
        ZeiritsuHenkoKbn    '税率変更区分
        InputKbn    '入力区分
        SeikyuKbn   '請求区分
        TokureiName '特例名称
    End Enum
    ' 空の補助コード・補助名称

    ' サービスゲートウェイから取得した元データ情報を保持する変数

    ' 閉塞担当科目の内部IDを保持
    ' 未成工事科目の内部IDを保持
    '工事担当科目・工事原価科目の内部IDを保持（複数)
    ' 最小補助コード


    '---------------------------------------------
    ' 機能      : 拡張補助の情報を設定
    '---------------------------------------------
    ' 引数      : kamokuSetteiRow 科目設定データ
    '---------------------------------------------
    Private Sub SetKakuchoHojoList(kamokuSetteiRow As ZaiFukaInfoKamokuSetteiData.M_ZaiFukaInfoKamokuSetteiRow())
        ' 拡張補助リストクリア
        cboKakuchoHojo.Items.Clear()
        ' The name-master ID is set only for ChohyoKbn "1"; otherwise it keeps the value from an
        ' earlier iteration, starting from the Integer default of zero.
        Dim cliKbnNameID As Integer
        For Each kamokuSettei In kamokuSetteiRow
            If kamokuSettei.ChohyoKbn.Equals("1") Then
                cliKbnNameID = KbnNameIDKus
            End If

            ' The filter quotes ChohyoID as a string but not the numeric ID, so KbnNameItemID is
            ' matched as text.
            Dim kbnNameRow = CType( _
        kbnNameInfoData.M_ZaiKbnNameInfo.Select( _
            String.Format( _
                "KbnNameID = {0} AND KbnNameItemID = '{1}'" _
               , cliKbnNameID _
               , kamokuSettei.ChohyoID _
            ) _
        ), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())

            ' Settings with no matching name row are skipped and add no combo item.
            If (0 < kbnNameRow.Length) Then
                ' 抽出データが存在する場合のみ表示
                Dim item = New ComboItem()
                ' MidB cuts by byte count, not characters, so a name longer than
                ' ChohyoNameSetKetasu bytes is truncated to fit.
                item.Content = Strings.MidB(kbnNameRow(0).KbnNameItemName1, 1, ChohyoNameSetKetasu)
                item.Value = kamokuSettei.ChohyoID
                cboKakuchoHojo.Items.Add(item)
            End If
        Next
        ' With no items, neither the selection nor the group box state is changed here, so they
        ' keep whatever state they had before the call.
        If (0 < cboKakuchoHojo.Items.Count) Then
            ' 拡張補助が設定されている場合、とりあえず先頭を選択
            cboKakuchoHojo.SelectedIndex = 0
            ' 拡張補助が設定されている場合使用可能にする
            Me.gpbKakuchoHojo.Enabled = True
        End If
    End Sub

    '---------------------------------------------
    ' 機能      : 補助科目データを作成する
    '---------------------------------------------
    ' 引数      : なし
    '---------------------------------------------
    Private Sub CreateHojoKamokuAndKakuchoHojo()
        ' 選択された科目内部ID
        Dim kamokuNaibuID As Integer = rowZaiKanjoKamokuData.KamokuNaibuID
        Dim hojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim kakuchoHojoKusRow As ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow

        ' The default rows are created only when the account has zero sub-account rows, so calling
        ' this again for the same account adds nothing.
        If (0 = NullReplace.NInt((Me.hojoKamokuData.M_ZaiHojoKamoku.Compute("COUNT(HojoNaibuID)" _
                        , String.Format("KamokuNaibuID = {0}", kamokuNaibuID))))) Then
            ' データ件数0件の場合(対象データがない場合)
            hojoKamokuRow = Me.hojoKamokuData.M_ZaiHojoKamoku.NewM_ZaiHojoKamokuRow()
            hojoKamokuRow.NJimushoID = Me.UserContext.JimushoID
            hojoKamokuRow.NNaibuID = Me.UserContext.Komonsaki.NaibuID
            hojoKamokuRow.NKamokuNaibuID = kamokuNaibuID
            ' This placeholder row uses internal ID 0 and the blank code, name and furigana
            ' constants, with fixed category defaults "0" and SeikyuKbn "2".
            hojoKamokuRow.NHojoNaibuID = 0 '内部IDは0で固定
            hojoKamokuRow.NHojoCode = BlankHojoCode
            hojoKamokuRow.NHojoName = BlankHojoName
            hojoKamokuRow.NHyojiName = BlankHojoName
            hojoKamokuRow.NFurigana = BlankHojoFurigana
            hojoKamokuRow.NZeirituKbn = "0"
            hojoKamokuRow.NZeiritsuHenkoKbn = "0"
            hojoKamokuRow.NInputKbn = "0"
            hojoKamokuRow.NSeikyuKbn = "2"
            ' 増加したデータを保持
            Me.hojoKamokuData.M_ZaiHojoKamoku.AddM_ZaiHojoKamokuRow(hojoKamokuRow)

            ' 科目が拡張科目参照科目の場合、拡張補助登録
            Dim rowFukaSettei = Me.GetFukaInfoKamokuSetteiRow("1", 1, kamokuNaibuID)
            Dim kakuchoKanjoKusRow = Me.ZaiKakuchoKanjoKus.M_ZaiKakuchoKanjoKus.FindByJimushoIDNaibuIDKamokuNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, kamokuNaibuID)
            ' The second row is added only if there is at least one extended setting row for the
            ' account and the account's own extended ledger row exists, because the bank details
            ' below are copied from that row.
            If ((0 < rowFukaSettei.Length) AndAlso _
                (kakuchoKanjoKusRow IsNot Nothing)) Then
                hojoKamokuRow = Me.hojoKamokuData.M_ZaiHojoKamoku.NewM_ZaiHojoKamokuRow()
                hojoKamokuRow.NJimushoID = Me.UserContext.JimushoID
                hojoKamokuRow.NNaibuID = Me.UserContext.Komonsaki.NaibuID
                hojoKamokuRow.NKamokuNaibuID = kamokuNaibuID
                ' Internal ID 1 here must match the HojoNaibuID of the extended row built below,
                ' which links the two rows.
                hojoKamokuRow.NHojoNaibuID = 1 '内部IDは1で固定
                hojoKamokuRow.NHojoCode = MinHojoCode
                ' The sub-account's name, display name and furigana are copied from the currently
                ' selected account row.
                hojoKamokuRow.NHojoName = Me.rowZaiKanjoKamokuData.NKamokuName
                hojoKamokuRow.NHyojiName = Me.rowZaiKanjoKamokuData.NHyojiName
                hojoKamokuRow.NFurigana = Me.rowZaiKanjoKamokuData.NFurigana
                hojoKamokuRow.NZeirituKbn = "0"
                hojoKamokuRow.NZeiritsuHenkoKbn = "0"
                hojoKamokuRow.NInputKbn = "0"
                hojoKamokuRow.NSeikyuKbn = "2"
                Me.hojoKamokuData.M_ZaiHojoKamoku.AddM_ZaiHojoKamokuRow(hojoKamokuRow)

                ' The deposit bank name, branch, kind, account code and summary are copied field
                ' by field from the account-level extended row, so the new sub-account starts with
                ' the same bank details.
                kakuchoHojoKusRow = Me.ZaiKakuchoHojoKus.M_ZaiKakuchoHojoKus.NewM_ZaiKakuchoHojoKusRow()
                kakuchoHojoKusRow.NJimushoID = Me.UserContext.JimushoID
                kakuchoHojoKusRow.NNaibuID = Me.UserContext.Komonsaki.NaibuID
                kakuchoHojoKusRow.NKamokuNaibuID = kamokuNaibuID
                kakuchoHojoKusRow.NHojoNaibuID = 1 '内部IDは1で固定
                kakuchoHojoKusRow.NYochokinKinyuKikanName = kakuchoKanjoKusRow.NYochokinKinyuKikanName
                kakuchoHojoKusRow.NYochokinShitenName = kakuchoKanjoKusRow.NYochokinShitenName
                kakuchoHojoKusRow.NYochokinKind = kakuchoKanjoKusRow.NYochokinKind
                kakuchoHojoKusRow.NYochokinKozaCode = kakuchoKanjoKusRow.NYochokinKozaCode
                kakuchoHojoKusRow.NYochokinTekiyo = kakuchoKanjoKusRow.NYochokinTekiyo
                Me.ZaiKakuchoHojoKus.M_ZaiKakuchoHojoKus.AddM_ZaiKakuchoHojoKusRow(kakuchoHojoKusRow)
            End If
        End If
    End Sub

    ''' <summary>
    ''' 補助使用区分活性/非活性制御
    ''' </summary>
    ''' <param name="kamokuNaibuID"></param>
    ''' <remarks></remarks>
    Private Sub SetEnabledHojoShiyoKbn(kamokuNaibuID As Integer)
        ' Turning AutoCheck off keeps the two radio buttons from changing when clicked while past
        ' data is not editable. They are not turned back on here.
        If Me.IsPastNoEdit = True Then
            optHojoShiyoKbn0.AutoCheck = False
            optHojoShiyoKbn1.AutoCheck = False
        End If

        ' 基本情報「工事台帳でプロジェクト管理する」＝True の場合
        ' 閉塞担当科目、工事担当・工事原価科目の場合、非活性
        If kamokuNaibuID.Equals(Me.shokuchiNaibuID) _
            OrElse (Me.basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn _
                AndAlso Me.IsProjectShiyoKamoku(kamokuNaibuID)) Then

            ' The panel is disabled for the account held in shokuchiNaibuID at any time, and for
            ' project accounts only when the basic info enables project management.
            pnlHojoShiyoKbn.Enabled = False
        Else
            pnlHojoShiyoKbn.Enabled = True
        End If
    End Sub

    '---------------------------------------------
    ' 機能      : 選択されていない課税区分の使用可否を返す
    '---------------------------------------------
    Private Function GetInvalidKazeiKbnUse(filter As String) As ZaiFwInvalidKazeiKbnUseSettingData
        ' Each flag is set to True when at least one sub-account row matching the filter has a
        ' category in the fixed list for that flag.
        Dim Temp As New ZaiFwInvalidKazeiKbnUseSettingData

        ' The filter is joined to the IN clause with "and", so it must be a complete DataTable
        ' expression of its own.
        If (0 <> NullReplace.NInt(Me.hojoKamokuData.M_ZaiHojoKamoku.Compute("count(KazeiKbn)", _
                                        String.Format("{0} and KazeiKbn in({1})" _
                                               , filter _
                                               , "16,26,46,47,56,57,66,67")))) Then
            Temp.IsUseVer27_0 = True
        Else
            Temp.IsUseVer27_0 = False
        End If

        If (0 <> NullReplace.NInt(Me.hojoKamokuData.M_ZaiHojoKamoku.Compute("count(KazeiKbn)", _
                                        String.Format("{0} and KazeiKbn in({1})" _
                                               , filter _
                                               , "42,43,44,52,53,54,62,63,64")))) Then
            Temp.IsUseVer27_2 = True
        Else
            Temp.IsUseVer27_2 = False
        End If

        Return Temp
    End Function

    ''' <summary>
    ''' An account counts as a project account if it is the one in miseikoujiNaibuID or appears
    ''' anywhere in the projectGenkaNaibuID array.
    ''' </summary>
    Private Function IsProjectShiyoKamoku(kamokuNaibuID As Integer) As Boolean

        If kamokuNaibuID.Equals(miseikoujiNaibuID) OrElse Array.IndexOf(projectGenkaNaibuID, kamokuNaibuID) <> -1 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' 税率入力configからテキストを取得
    ''' </summary>
    ''' <param name="rowIndex"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZeiritsuText(rowindex As Integer) As String
        ' Joins the entry's input number and name with a colon, with no padding, so the result has
        ' the same "code:name" form that GetComboItemName parses.
        Return zeiritsuList(rowindex).ZeiritsuInputNo + ":" + zeiritsuList(rowindex).ZeiritsuName
    End Function

    ''' <summary>
    ''' 特例セルのenable制御
    ''' </summary>
    ''' <param name="rowIndex">行番号</param>
    ''' <remarks>(連鎖条件)特例名称情報：請求区分コントロールKBN == 1</remarks>
    Private Sub SetTokureiEnable(rowIndex As Integer)
        ' If the billing category cell is disabled, the special-case cell is disabled too, but its
        ' text is kept.
        If Me.dgdHojoKamoku(rowIndex, HojoColumn.SeikyuKbn, 0).Enabled = False Then
            '連鎖条件はSeikyuKbn(請求区分)列にEnabledがTrueの場合
            Me.dgdHojoKamoku(rowIndex, HojoColumn.TokureiName, 0).Enabled = False
        Else
            ' The master entry is matched by display name, taken from the cell text after the
            ' first colon. For "-2:消化仮払金" the lookup key is "消化仮払金". If several entries share that
            ' name, the first one wins.
            Dim data As ZaiFwSeikyuKbnData = Me.seikyuKbnData.FirstOrDefault(Function(x) _
                                                                                    x.MasterHyojiName = GetComboItemName(Me.dgdHojoKamoku(rowIndex, HojoColumn.SeikyuKbn, 0).Text))
            ' An unmatched name gives Nothing and ends up in the branch that disables the cell.
            If data IsNot Nothing AndAlso data.ControlKbn = SeikyuKbnCtrlKbn.SEIKYU_KBNCTRL_TOKUREI Then
                ' 請求区分が 1:特例選択時は活性
                Me.dgdHojoKamoku(rowIndex, HojoColumn.TokureiName, 0).Enabled = True
            Else
                Me.dgdHojoKamoku(rowIndex, HojoColumn.TokureiName, 0).Enabled = False
                ' Clearing the text when the cell is disabled means a special case left over from
                ' an earlier billing category is not kept.
                Me.dgdHojoKamoku(rowIndex, HojoColumn.TokureiName, 0).Text = String.Empty
            End If
        End If
    End Sub

    ''' <summary>
    ''' 請求区分項目値取得
    ''' </summary>
    ''' <param name="seikyuData">請求区分データ(マスタデータ)</param>
    ''' <returns>請求区分項目値</returns>
    ''' <remarks></remarks>
    Private Function GetSeikyuKbnItemValue(seikyuData As ZaiFwSeikyuKbnData) As String
        '「-2:消化仮払金」のように、請求区分マスタデータからコンボ項値を生成する
        '請求区分コードに:と請求区分マスタデータ:マスタ表示名称を結合してフォーマットを適用する
        'ex) -2:消化仮払金
        Return String.Format("{0,-2}:{1}", seikyuData.Code, seikyuData.MasterHyojiName)
    End Function

    ''' <summary>
    ''' 特例項目値取得
    ''' </summary>
    ''' <param name="tokureiData">特例データ(マスタデータ)</param>
    ''' <returns>特例項目値</returns>
    ''' <remarks></remarks>
    Private Function GetTokureiItemValue(tokureiData As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow) As String
        '「1:特例１」のように、マスタデータからコンボ項値を生成する
        '連番に:と特例名称を結合してフォーマットを適用する
        'ex) 1:特例１
        Return tokureiData.Renban & ":" & tokureiData.TokureiName
    End Function

    ''' <summary>
    ''' コンボボックスの項目値から項目名取得
    ''' </summary>
    ''' <param name="value">コンボボックスの項目値</param>
    ''' <returns>表示項目名</returns>
    ''' <remarks></remarks>
    Private Function GetComboItemName(value As String) As String
        '呼び出し元の内容は[-2:消化仮払金]等のコンボ項目名(＝コンボ項目値)となっている
        '上記の場合、"消化仮払金"を返す
        If value.Trim = String.Empty OrElse value.IndexOf(":") = -1 Then
            ' An empty name never matches a master display name that has text, so SetTokureiEnable
            ' treats such cells as not special-case.
            Return String.Empty
        End If
        ' The text after the first colon is returned, so for "a:b:c" the result is "b:c".
        Return value.Split(New Char() {":"c}, 2)(1)
    End Function
End Class
