' Loads one settings row, basicInfo.M_ZaiBasicInfo(0), into paired option buttons and check boxes
' on this form (SetData), and writes the chosen states back into the same row (GetData). Which
' choices are available depends on kinoSelectHolder.InputWindowKbn, mainSubInputKbn and
' komonsakiInfo. The balance account list lives both in ZandakaPopupData and in editor controls on
' pnlZandakaList named ControlName plus a number from 1 to zandakaMaxRow: SetHyojikamoku copies
' the table into the editors, UpdateZandakaKamoku rebuilds the table from them, and
' isZandakaKamokuUpdate compares the editors with backupZandakaPopupData. The font size is stored
' separately through SizeChangeController, and DisplayRegistorySettingData must run before
' SaveRegistorySetting because it records initialFontSizeSettingValue, the value the save compares
' against.
Partial Public Class frmZaiSwKinoSelect
    Inherits Fw.UI.frmZaiFwFormBase

#Region "基本情報の設定"
    ''' <summary>
    ''' Each setting selects one button of its group, so the row's values become the form's starting
    ''' state; where a value matches no listed case and there is no Else branch, no button in that
    ''' group is checked by this method.
    ''' </summary>
    Protected Sub SetData()
        'オプション設定
        If basicInfo.M_ZaiBasicInfo(0).ShiwakeRowKbn = "0" Then
            optShiwakeRowKbn0.Checked = True
        Else
            optShiwakeRowKbn1.Checked = True
        End If

        ' Only "0", "1" and "2" are handled here; any other value leaves all three numbering
        ' buttons as the designer set them.
        If basicInfo.M_ZaiBasicInfo(0).DenpyoNumberSaibanKbn.Equals("0") Then
            optDenpyoNumberSaibanKbn0.Checked = True
        ElseIf basicInfo.M_ZaiBasicInfo(0).DenpyoNumberSaibanKbn.Equals("1") Then
            optDenpyoNumberSaibanKbn1.Checked = True
        ElseIf basicInfo.M_ZaiBasicInfo(0).DenpyoNumberSaibanKbn.Equals("2") Then
            optDenpyoNumberSaibanKbn2.Checked = True
        End If

        If basicInfo.M_ZaiBasicInfo(0).ShiwakeSortNumber = "0" Then
            optShiwakeSortNumber0.Checked = True
        ElseIf basicInfo.M_ZaiBasicInfo(0).ShiwakeSortNumber = "1" Then
            optShiwakeSortNumber1.Checked = True
        ElseIf basicInfo.M_ZaiBasicInfo(0).ShiwakeSortNumber = "2" Then
            optShiwakeSortNumber2.Checked = True
        End If

        '起動画面区分に寄せた設定
        Select Case kinoSelectHolder.InputWindowKbn
            ' InputWindowKbn 1 removes sort choice 2 and InputWindowKbn 2 removes sort choice 0,
            ' and a selection that falls on the removed button moves to the other end, so a
            ' disabled button is never left checked; any other window value keeps all three
            ' enabled.
            Case 1
                optShiwakeSortNumber2.Enabled = False
                If optShiwakeSortNumber2.Checked Then
                    optShiwakeSortNumber0.Checked = True
                End If
            Case 2
                optShiwakeSortNumber0.Enabled = False
                If optShiwakeSortNumber0.Checked Then
                    optShiwakeSortNumber2.Checked = True
                End If
                'グループボックス文言を変える
                gpbShiwakeSortNumber.Text = FurikaeSortNumberText
        End Select

        ' The group is still filled from the row before it is disabled, so GetData writes the same
        ' value back when the user cannot change it.
        If basicInfo.M_ZaiBasicInfo(0).SuitouchoIchiranDispKbn = "0" Then
            optSuitouchoIchiranDispKbn0.Checked = True
        Else
            optSuitouchoIchiranDispKbn1.Checked = True
        End If
        '起動画面区分:入力以外は変更不可
        If kinoSelectHolder.InputWindowKbn <> 1 Then
            gpbSuitouchoIchiranDispKbn.Enabled = False
        End If

        If basicInfo.M_ZaiBasicInfo(0).DelDenpyoDispKbn = False Then
            optDelSlipDispKbn0.Checked = True
        Else
            optDelSlipDispKbn1.Checked = True
        End If

        If basicInfo.M_ZaiBasicInfo(0).TekiyoFuriganaSearchKbn = False Then
            optTekiyoFuriganaSearchKbn0.Checked = True
        Else
            optTekiyoFuriganaSearchKbn1.Checked = True
        End If

        If basicInfo.M_ZaiBasicInfo(0).ShiwakeJishoKbn = False Then
            optShiwakeJishoKbn0.Checked = True
        Else
            optShiwakeJishoKbn1.Checked = True
        End If

        If basicInfo.M_ZaiBasicInfo(0).KanjoGuideSortNumber = "0" Then
            optKanjoGuideSortNumber0.Checked = True
        Else
            optKanjoGuideSortNumber1.Checked = True
        End If
        '画像表示位置
        If basicInfo.M_ZaiBasicInfo(0).ImageDispPotision = "0" Then
            optImageDispPotision0.Checked = True
        ElseIf basicInfo.M_ZaiBasicInfo(0).ImageDispPotision = "1" Then
            optImageDispPotision1.Checked = True
        Else
            optImageDispPotision2.Checked = True
        End If
        ' The image position group is usable only for main or sub input; otherwise it is disabled
        ' but still shows the stored position.
        If Not mainSubInputKbn.isMainInput AndAlso Not mainSubInputKbn.isSubInput Then
            gpbImageDispPotision.Enabled = False
        End If

        '画像を表示する
        chkImageDisplay.Checked = basicInfo.M_ZaiBasicInfo(0).IsImageDisplay

        If basicInfo.M_ZaiBasicInfo(0).TekiyoGuideSortNumber = "0" Then
            optTekiyoGuideSortNumber0.Checked = True
        ElseIf basicInfo.M_ZaiBasicInfo(0).TekiyoGuideSortNumber = "1" Then
            optTekiyoGuideSortNumber1.Checked = True
        Else
            optTekiyoGuideSortNumber2.Checked = True
        End If

        If basicInfo.M_ZaiBasicInfo(0).KanjoGuideDispKbn = False Then
            optKanjoGuideDispKbn0.Checked = True
        Else
            optKanjoGuideDispKbn1.Checked = True
        End If

        If basicInfo.M_ZaiBasicInfo(0).HojoGuideDispKbn = False Then
            optHojoGuideDispKbn0.Checked = True
        Else
            optHojoGuideDispKbn1.Checked = True
        End If

        '部門ガイドとボタンをディセーブルする。
        If Not basicInfo.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso Not basicInfo.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
            ' The department guide choice is disabled only when both the BumonKanriShiyoKbn and
            ' ProjectKanriShiyoKbn flags are off; its checked state is still set from the row just
            ' after.
            optBumonGuideDispKbn0.Enabled = False
            optBumonGuideDispKbn1.Enabled = False
            uclBumonGuideDispKbn.Enabled = False
        End If

        If basicInfo.M_ZaiBasicInfo(0).BumonGuideDispKbn = False Then
            optBumonGuideDispKbn0.Checked = True
        Else
            optBumonGuideDispKbn1.Checked = True
        End If

        ' Turning the Tekiyo guide off also disables the furigana search group; this method never
        ' re-enables that group.
        If basicInfo.M_ZaiBasicInfo(0).TekiyoGuideDispKbn = False Then
            optTekiyoGuideDispKbn0.Checked = True
            gpbTekiyoFuriganaSearchKbn.Enabled = False
        Else
            optTekiyoGuideDispKbn1.Checked = True
        End If

        '事業者マスタ.課税方式区分=0の場合
        If komonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") Then
            '基本情報.免税事業者用消費税計算区分=【0:使用しない】の場合
            If basicInfo.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn.Equals(False) Then
                '消費税ガイド表示区分をディセーブルする。
                optShohizeiGuideDispKbn0.Enabled = False
                ' Reached only when KazeiKbn is "0" and MenzeiShohizeiCalcKbn is False; in every
                ' other case the consumption tax guide choice stays enabled.
                optShohizeiGuideDispKbn1.Enabled = False
                uclShohizeiGuideDispKbn.Enabled = False
            End If
        End If
        If basicInfo.M_ZaiBasicInfo(0).ShohizeiGuideDispKbn = False Then
            optShohizeiGuideDispKbn0.Checked = True
        Else
            optShohizeiGuideDispKbn1.Checked = True
        End If

        ' AndAlso binds tighter than OrElse, so the group is disabled when InputWindowKbn is 1, or
        ' when the form is neither main nor sub input. In that branch neither balance display
        ' button is checked here.
        If kinoSelectHolder.InputWindowKbn = 1 OrElse Not mainSubInputKbn.isMainInput AndAlso Not mainSubInputKbn.isSubInput Then
            gpbZandakaDispKbn.Enabled = False
        ElseIf basicInfo.M_ZaiBasicInfo(0).ZandakaDispKbn = False Then
            optZandakaDispKbn0.Checked = True
        ElseIf basicInfo.M_ZaiBasicInfo(0).ZandakaDispKbn = True Then
            optZandakaDispKbn1.Checked = True
        End If

        ' Any position other than "1" selects button 0, so GetData can only ever store "0" or "1".
        If basicInfo.M_ZaiBasicInfo(0).ZandakaDispPosition = "1" Then
            optZandakaDispPosition1.Checked = True
        Else
            optZandakaDispPosition0.Checked = True
        End If

        ' The check box is the inverse of ZandakaKamokuNaibuID5: a value of 1 gives unchecked, and
        ' any other value gives checked. GetData writes 0 when checked and 1 when unchecked.
        chkOptimumFont.Checked = CBool(If(basicInfo.M_ZaiBasicInfo(0).ZandakaKamokuNaibuID5 = 1, 0, 1))
        ' Unlisted values, including "1", select embed position 1, which is also what GetData
        ' stores when none of 0, 2 or 3 is checked.
        Select Case basicInfo.M_ZaiBasicInfo(0).ZandakaDispEmbedPosition
            Case "0"
                optZandakaDispEmbedPosition0.Checked = True
            Case "2"
                optZandakaDispEmbedPosition2.Checked = True
            Case "3"
                optZandakaDispEmbedPosition3.Checked = True
            Case Else
                optZandakaDispEmbedPosition1.Checked = True
        End Select


    End Sub
    ''' <summary>
    ''' 残高表示科目をユーザ設定項目の残高科目一覧(M_ZaiZandakaPopup)にセットする。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetHyojikamoku()
        'DBから取得した残高科目一覧の数に応じてセットする。
        Dim index As Integer

        ' Only as many editors as there are rows are filled, capped at zandakaMaxRow. For example,
        ' 3 rows with zandakaMaxRow 10 fill editors 1 to 3, and rows past the cap are ignored. Row
        ' n goes to the editor named ControlName plus n.
        For index = 1 To Math.Min(ZandakaPopupData.M_ZaiZandakaPopup.Rows.Count, zandakaMaxRow)
            Dim rowData As Fw.Data.ZaiZandakaPopupData.M_ZaiZandakaPopupRow = ZandakaPopupData.M_ZaiZandakaPopup.Item(index - 1)
            Dim jkName As String = String.Format("{0}{1}", ControlName, index)
            Dim z_kamokuHojoId As Fw.UI.ZaiFwKamokuHojoIDTextEditor = TryCast(pnlZandakaList.Controls(jkName), Fw.UI.ZaiFwKamokuHojoIDTextEditor)
            ' A missing or differently typed control yields Nothing from TryCast, and that row is
            ' skipped rather than failing.
            If z_kamokuHojoId IsNot Nothing Then
                z_kamokuHojoId.SetKamokuNaibuIDDBValue(rowData.ZandakaKamokuNaibuID)
                z_kamokuHojoId.SetHojoNaibuIDDBValue(rowData.NZandakaHojoKamokuNaibuID)
            End If
        Next

        '空きのレコード情報もセットする。
        For index = 1 To zandakaMaxRow
            ' Covers every slot, not just the filled ones, so each name box shows whatever its
            ' editor currently resolves, including slots that received no row above.
            Dim jkName As String = String.Format("{0}{1}", ControlName, index)
            Dim txtZandakaKamokuName As Framework.UI.JalnorexTextEditor = TryCast(pnlZandakaList.Controls(String.Format("{0}{1}", "txtHyojiName", index)), Framework.UI.JalnorexTextEditor)
            Dim txtZandakaHojoKamokuName As Framework.UI.JalnorexTextEditor = TryCast(pnlZandakaList.Controls(String.Format("{0}{1}", "txtHyojiHojoName", index)), Framework.UI.JalnorexTextEditor)
            Dim kamokuHojoId As Fw.UI.ZaiFwKamokuHojoIDTextEditor = TryCast(pnlZandakaList.Controls(jkName), Fw.UI.ZaiFwKamokuHojoIDTextEditor)

            ' The names are set only when all three controls of the slot exist.
            If txtZandakaKamokuName IsNot Nothing AndAlso txtZandakaHojoKamokuName IsNot Nothing AndAlso kamokuHojoId IsNot Nothing Then
                '科目名、補助科目名をラベルにセットする。
                txtZandakaKamokuName.Text = kamokuHojoId.GetKamokuName()
                txtZandakaHojoKamokuName.Text = kamokuHojoId.GetHojoName2()
            End If
        Next
    End Sub

    ''' <summary>
    ''' 残高一覧から取得した勘定項目情報をクリアする。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearHyojikamoku()
        ' Resets every slot: the editor IDs become DBNull and both name boxes become empty, with
        ' each control checked on its own so a missing one does not stop the others.
        For index As Integer = 1 To zandakaMaxRow
            Dim jkName As String = String.Format("{0}{1}", ControlName, index)
            Dim kamokuHojoId As Fw.UI.ZaiFwKamokuHojoIDTextEditor = TryCast(pnlZandakaList.Controls(jkName), Fw.UI.ZaiFwKamokuHojoIDTextEditor)
            Dim txtZandakaKamokuName As Framework.UI.JalnorexTextEditor = TryCast(pnlZandakaList.Controls(String.Format("{0}{1}", "txtHyojiName", index)), Framework.UI.JalnorexTextEditor)
            Dim txtZandakaHojoKamokuName As Framework.UI.JalnorexTextEditor = TryCast(pnlZandakaList.Controls(String.Format("{0}{1}", "txtHyojiHojoName", index)), Framework.UI.JalnorexTextEditor)

            '科目情報をクリア
            If kamokuHojoId IsNot Nothing Then
                kamokuHojoId.SetKamokuNaibuIDDBValue(DBNull.Value)
                kamokuHojoId.SetHojoNaibuIDDBValue(DBNull.Value)
            End If
            '科目名称をクリア
            If txtZandakaKamokuName IsNot Nothing Then
                txtZandakaKamokuName.Text = String.Empty
            End If
            '科目名称(補助科目)をクリア
            If txtZandakaHojoKamokuName IsNot Nothing Then
                txtZandakaHojoKamokuName.Text = String.Empty
            End If
        Next
    End Sub
    ''' <summary>
    ''' Reverse of SetData. A group with no button checked leaves its field unchanged in the row,
    ''' except image position, embed position and balance position, which always store a value.
    ''' </summary>
    Protected Sub GetData()
        '伝票行表示区分
        If optShiwakeRowKbn0.Checked Then
            basicInfo.M_ZaiBasicInfo(0).ShiwakeRowKbn = "0"
        ElseIf optShiwakeRowKbn1.Checked Then
            basicInfo.M_ZaiBasicInfo(0).ShiwakeRowKbn = "1"
        End If

        '伝票№採番区分
        If optDenpyoNumberSaibanKbn0.Checked Then
            basicInfo.M_ZaiBasicInfo(0).DenpyoNumberSaibanKbn = "0"
        ElseIf optDenpyoNumberSaibanKbn1.Checked Then
            basicInfo.M_ZaiBasicInfo(0).DenpyoNumberSaibanKbn = "1"
        ElseIf optDenpyoNumberSaibanKbn2.Checked Then
            basicInfo.M_ZaiBasicInfo(0).DenpyoNumberSaibanKbn = "2"
        End If

        '分類項目
        If optShiwakeSortNumber0.Checked Then
            basicInfo.M_ZaiBasicInfo(0).ShiwakeSortNumber = "0"
        ElseIf optShiwakeSortNumber1.Checked Then
            basicInfo.M_ZaiBasicInfo(0).ShiwakeSortNumber = "1"
        ElseIf optShiwakeSortNumber2.Checked Then
            basicInfo.M_ZaiBasicInfo(0).ShiwakeSortNumber = "2"
        End If

        '出納帳一覧表示区分
        If optSuitouchoIchiranDispKbn0.Checked Then
            basicInfo.M_ZaiBasicInfo(0).SuitouchoIchiranDispKbn = "0"
        ElseIf optSuitouchoIchiranDispKbn1.Checked Then
            basicInfo.M_ZaiBasicInfo(0).SuitouchoIchiranDispKbn = "1"
        End If

        '削除伝票表示区分
        If optDelSlipDispKbn0.Checked Then
            basicInfo.M_ZaiBasicInfo(0).DelDenpyoDispKbn = False
        ElseIf optDelSlipDispKbn1.Checked Then
            basicInfo.M_ZaiBasicInfo(0).DelDenpyoDispKbn = True
        End If

        '摘要ふりがな検索区分
        If optTekiyoFuriganaSearchKbn0.Checked Then
            basicInfo.M_ZaiBasicInfo(0).TekiyoFuriganaSearchKbn = False
        ElseIf optTekiyoFuriganaSearchKbn1.Checked Then
            basicInfo.M_ZaiBasicInfo(0).TekiyoFuriganaSearchKbn = True
        End If

        '仕分自動区分
        If optShiwakeJishoKbn0.Checked Then
            basicInfo.M_ZaiBasicInfo(0).ShiwakeJishoKbn = False
        ElseIf optShiwakeJishoKbn1.Checked Then
            basicInfo.M_ZaiBasicInfo(0).ShiwakeJishoKbn = True
        End If

        '勘定科目ガイド並び順番号
        If optKanjoGuideSortNumber0.Checked Then
            basicInfo.M_ZaiBasicInfo(0).KanjoGuideSortNumber = "0"
        ElseIf optKanjoGuideSortNumber1.Checked Then
            basicInfo.M_ZaiBasicInfo(0).KanjoGuideSortNumber = "1"
        End If
        '画像表示位置
        Dim imageDispPosition As String = "2"
        If optImageDispPotision0.Checked Then
            imageDispPosition = "0"
        ElseIf optImageDispPotision1.Checked Then
            imageDispPosition = "1"
        Else
            imageDispPosition = "2"
        End If
        basicInfo.M_ZaiBasicInfo(0).ImageDispPotision = imageDispPosition

        '画像を表示する
        basicInfo.M_ZaiBasicInfo(0).IsImageDisplay = chkImageDisplay.Checked

        '摘要ガイド並び順番号
        If optTekiyoGuideSortNumber0.Checked Then
            basicInfo.M_ZaiBasicInfo(0).TekiyoGuideSortNumber = "0"
        ElseIf optTekiyoGuideSortNumber1.Checked Then
            basicInfo.M_ZaiBasicInfo(0).TekiyoGuideSortNumber = "1"
        ElseIf optTekiyoGuideSortNumber2.Checked Then
            basicInfo.M_ZaiBasicInfo(0).TekiyoGuideSortNumber = "2"
        End If

        '勘定科目ガイド表示区分
        If optKanjoGuideDispKbn0.Checked Then
            basicInfo.M_ZaiBasicInfo(0).KanjoGuideDispKbn = False
        ElseIf optKanjoGuideDispKbn1.Checked Then
            basicInfo.M_ZaiBasicInfo(0).KanjoGuideDispKbn = True
        End If

        '補助科目ガイド表示区分
        If optHojoGuideDispKbn0.Checked Then
            basicInfo.M_ZaiBasicInfo(0).HojoGuideDispKbn = False
        ElseIf optHojoGuideDispKbn1.Checked Then
            basicInfo.M_ZaiBasicInfo(0).HojoGuideDispKbn = True
        End If

        '部門ガイド表示区分
        If optBumonGuideDispKbn0.Checked Then
            basicInfo.M_ZaiBasicInfo(0).BumonGuideDispKbn = False
        ElseIf optBumonGuideDispKbn1.Checked Then
            basicInfo.M_ZaiBasicInfo(0).BumonGuideDispKbn = True
        End If

        '摘要ガイド表示区分
        If optTekiyoGuideDispKbn0.Checked Then
            basicInfo.M_ZaiBasicInfo(0).TekiyoGuideDispKbn = False
        ElseIf optTekiyoGuideDispKbn1.Checked Then
            basicInfo.M_ZaiBasicInfo(0).TekiyoGuideDispKbn = True
        End If

        '消費税ガイド表示区分
        If optShohizeiGuideDispKbn0.Checked Then
            basicInfo.M_ZaiBasicInfo(0).ShohizeiGuideDispKbn = False
        ElseIf optShohizeiGuideDispKbn1.Checked Then
            basicInfo.M_ZaiBasicInfo(0).ShohizeiGuideDispKbn = True
        End If

        '残高表示区分
        If optZandakaDispKbn0.Checked Then
            ' With balance display off, the editors are reloaded from ZandakaPopupData before
            ' saving. Because pnlZandakaDispKamoku is then disabled by SetZandakaDispEnabled, the
            ' table is not rebuilt below and keeps its earlier rows.
            SetHyojikamoku()
            basicInfo.M_ZaiBasicInfo(0).ZandakaDispKbn = False
        ElseIf optZandakaDispKbn1.Checked Then
            basicInfo.M_ZaiBasicInfo(0).ZandakaDispKbn = True
        End If

        '残高表示位置
        If optZandakaDispPosition1.Checked Then
            basicInfo.M_ZaiBasicInfo(0).ZandakaDispPosition = "1"
        Else
            basicInfo.M_ZaiBasicInfo(0).ZandakaDispPosition = "0"
        End If

        '残高表示位置
        Select Case True
            Case optZandakaDispEmbedPosition0.Checked
                basicInfo.M_ZaiBasicInfo(0).ZandakaDispEmbedPosition = "0"
            Case optZandakaDispEmbedPosition2.Checked
                basicInfo.M_ZaiBasicInfo(0).ZandakaDispEmbedPosition = "2"
            Case optZandakaDispEmbedPosition3.Checked
                basicInfo.M_ZaiBasicInfo(0).ZandakaDispEmbedPosition = "3"
            Case Else
                basicInfo.M_ZaiBasicInfo(0).ZandakaDispEmbedPosition = "1"
        End Select

        '最適フォント
        basicInfo.M_ZaiBasicInfo(0).ZandakaKamokuNaibuID5 = If(chkOptimumFont.Checked, 0, 1)

        '残高科目一覧を更新する。
        If pnlZandakaDispKamoku.Enabled Then
            UpdateZandakaKamoku()
        End If

    End Sub

#End Region
#Region "残高科目の更新処理"

    ''' <summary>
    ''' 残高科目一覧の更新を行う。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateZandakaKamoku()
        ' Skipped while isLoad is set, so populating the form does not overwrite the loaded rows.
        If Not isLoad Then
            '更新処理なので画面の値を設定する。
            Dim rowCount As Integer = 0

            'DBから取得した残高科目一覧をクリアする。
            ZandakaPopupData.M_ZaiZandakaPopup.Rows.Clear()

            ' Only editors whose KamokuCode is not -1 add a row, and Renban counts only those, so
            ' gaps close up. For example, with slots 1 and 3 filled and slot 2 empty, the rows get
            ' Renban 1 and 2.
            For no As Integer = 1 To zandakaMaxRow
                Dim jkName As String = String.Format("{0}{1}", ControlName, no)
                Dim zandakaFwKamokuHojoIdTextEditor As Fw.UI.ZaiFwKamokuHojoIDTextEditor = TryCast(pnlZandakaList.Controls(jkName), Fw.UI.ZaiFwKamokuHojoIDTextEditor)
                If zandakaFwKamokuHojoIdTextEditor IsNot Nothing AndAlso zandakaFwKamokuHojoIdTextEditor.KamokuCode <> -1 Then
                    rowCount = rowCount + 1
                    'データセットの残高科目一覧にデータを組み込む
                    Dim rowData As Fw.Data.ZaiZandakaPopupData.M_ZaiZandakaPopupRow = ZandakaPopupData.M_ZaiZandakaPopup.NewM_ZaiZandakaPopupRow()
                    ' Each rebuilt row is stamped with the current office, client internal ID,
                    ' user and time from UserContext.
                    rowData.JimushoID = (Me.UserContext.JimushoID)
                    rowData.NaibuID = (Me.UserContext.Komonsaki.NaibuID)
                    rowData.Renban = rowCount
                    rowData.NZandakaKamokuNaibuID = zandakaFwKamokuHojoIdTextEditor.GetKamokuNaibuIDDBValue()
                    rowData.NZandakaHojoKamokuNaibuID = zandakaFwKamokuHojoIdTextEditor.GetHojoNaibuIDDBValue2()
                    rowData.LastUpdateUserID = (Me.UserContext.User.UserID)
                    rowData.LastUpdateTime = Now()
                    ZandakaPopupData.M_ZaiZandakaPopup.Rows.Add(rowData)
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' 残高科目一覧が変更されているかどうかを確認する。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function isZandakaKamokuUpdate() As Boolean
        ' Walks the filled editors in slot order and compares the nth one with the nth backup
        ' entry, formatted as "kamokuID,hojoID" with "NULL" for a DBNull hojo ID.
        Dim rowCount As Integer = 0
        For no As Integer = 1 To zandakaMaxRow
            Dim jkName As String = String.Format("{0}{1}", ControlName, no)
            Dim zandakaFwKamokuHojoIdTextEditor As Fw.UI.ZaiFwKamokuHojoIDTextEditor = TryCast(pnlZandakaList.Controls(jkName), Fw.UI.ZaiFwKamokuHojoIDTextEditor)
            If zandakaFwKamokuHojoIdTextEditor IsNot Nothing AndAlso zandakaFwKamokuHojoIdTextEditor.KamokuCode <> -1 Then
                rowCount = rowCount + 1
                ' If there are more filled editors than backup entries, or an entry differs, the
                ' result is True at once.
                If backupZandakaPopupData.Count >= rowCount Then
                    If backupZandakaPopupData.Item(rowCount - 1) = String.Format("{0},{1}", zandakaFwKamokuHojoIdTextEditor.GetKamokuNaibuIDDBValue().ToString(), If(IsDBNull(zandakaFwKamokuHojoIdTextEditor.GetHojoNaibuIDDBValue2()), "NULL", zandakaFwKamokuHojoIdTextEditor.GetHojoNaibuIDDBValue2().ToString())) Then
                        Continue For
                    End If
                End If
                Return True
            End If
        Next

        ' Reached when every filled editor matched. A shorter list still counts as a change, but
        ' only while balance display is on. For example, 3 backup entries with 2 matching editors
        ' returns True only if optZandakaDispKbn1 is checked.
        Return optZandakaDispKbn1.Checked AndAlso rowCount <> backupZandakaPopupData.Count

    End Function
#End Region

    ''' <summary>
    ''' 残高表示区分、残高表示位置の排他関係を設定する。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetZandakaDispEnabled()
        ' The position and account list panels follow the balance display button. The embed
        ' position panel also needs position button 1, so it is disabled whenever either condition
        ' is off.
        pnlZandakaDispPosition.Enabled = optZandakaDispKbn1.Checked
        pnlZandakaDispKamoku.Enabled = optZandakaDispKbn1.Checked
        pnlZandakaDispEmbedPosition.Enabled = optZandakaDispPosition1.Checked AndAlso optZandakaDispKbn1.Checked
    End Sub

#Region "レジストリセーブとロード"
    ''' <summary>
    ''' レジストリの設定をロードする。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisplayRegistorySettingData()
        ' The design size decides how far the form may grow. Normal leaves only font size 0
        ' selectable, and MediumExpantion allows 0 and 1.
        Dim formCheck As Framework.UI.SizeChangeController.ExpansionType = Framework.UI.SizeChangeController.GetExpansionLimits(Me.DesignSize.Width, Me.DesignSize.Height)
        If formCheck = Framework.UI.SizeChangeController.ExpansionType.Normal Then
            optShiwakeFontSize1.Enabled = False
            optShiwakeFontSize2.Enabled = False
        ElseIf formCheck = Framework.UI.SizeChangeController.ExpansionType.MediumExpantion Then
            optShiwakeFontSize2.Enabled = False
        End If
        ' The stored value is kept in initialFontSizeSettingValue so SaveRegistorySetting can tell
        ' whether the user changed it.
        initialFontSizeSettingValue = Framework.UI.SizeChangeController.LoadFontSize()
        ' The saved size is checked regardless of whether the matching button was just disabled.
        If initialFontSizeSettingValue = Framework.UI.SizeChangeController.ExpansionType.Normal Then
            optShiwakeFontSize0.Checked = True
        ElseIf initialFontSizeSettingValue = Framework.UI.SizeChangeController.ExpansionType.MediumExpantion Then
            optShiwakeFontSize1.Checked = True
        ElseIf initialFontSizeSettingValue = Framework.UI.SizeChangeController.ExpansionType.LargeExpantion Then
            optShiwakeFontSize2.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' オプション情報をレジストリに保存
    ''' </summary>
    ''' <remarks></remarks>
    Private Function SaveRegistorySetting() As Boolean
        Dim isModify As Boolean = False
        Dim fontsizeValue As Framework.UI.SizeChangeController.ExpansionType
        ' With no button checked, fontsizeValue keeps the enum's default value.
        If optShiwakeFontSize0.Checked Then
            fontsizeValue = Framework.UI.SizeChangeController.ExpansionType.Normal
        ElseIf optShiwakeFontSize1.Checked Then
            fontsizeValue = Framework.UI.SizeChangeController.ExpansionType.MediumExpantion
        ElseIf optShiwakeFontSize2.Checked Then
            fontsizeValue = Framework.UI.SizeChangeController.ExpansionType.LargeExpantion
        End If
        ' The size is saved when it differs from the value loaded at start or from
        ' kinoSelectHolder.FormExpansionType, the latter compared as an integer.
        If initialFontSizeSettingValue <> fontsizeValue OrElse _
           kinoSelectHolder.FormExpansionType <> CType(fontsizeValue, Integer) Then
            isModify = True
            Framework.UI.SizeChangeController.SaveFontSize(fontsizeValue)

            ' Setting the parent form's Region to a zero-size rectangle clips the whole window
            ' away, so it shows nothing on screen while it stays open.
            With Framework.UI.FormController.Instance.FindParentForm(Me)
                .Region = New Region( _
                    New Rectangle(0, 0, 0, 0))
            End With
        End If
        ' True tells the caller that a new font size was saved and the parent window was hidden.
        Return isModify
    End Function
#End Region

End Class
