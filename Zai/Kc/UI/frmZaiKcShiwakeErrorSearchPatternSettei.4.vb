' Copies the search-condition controls of the journal-error pattern screen into one shared
' data-holder row, clears that row's columns back to null, fills the category-name combo boxes
' from a master table, and rebuilds the search-pattern-name combo. SetDataHolder and
' DeleteHolderData both reassign m_shiwakeErrorSearchPatternSetteiHolder from DataHolder and then
' work on its ZaiShiwakeErrCheckDataRow, so they act on the same row. SetDataHolder reads the
' combos that InitKbnNameInfoComboItems fills, so it gives meaningful values only after those
' combos have been populated. When an option group has no checked button, SetDataHolder throws
' Pap05ArgumentException part-way through, and the columns written before that point keep their
' new values. DeleteSearchPatternNameItem rebuilds the pattern-name combo through
' SetSearchPatternNameItems and then selects the blank first entry.
Imports Jalnorex.Ixvorio.Framework.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework2.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports GrapeCity.Win.Input

#Region "検索条件設定"
Partial Public Class frmZaiKcShiwakeErrorSearchPatternSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    ''' <summary>
    ''' データホルダへの値設定処理
    ''' </summary>
    ''' <remarks>データホルダへの値設定処理を行う</remarks>
    Private Sub SetDataHolder()
        'データホルダの検索条件情報格納テーブルに共通エリアの値を設定

        m_shiwakeErrorSearchPatternSetteiHolder = DataHolder
        ' Every assignment below writes into this single row. Nothing is rolled back, so if a
        ' later option group throws, the earlier fields stay overwritten.
        With m_shiwakeErrorSearchPatternSetteiHolder.ZaiShiwakeErrCheckDataRow

            '検索モード(0:検索前、1:保存中)  ※仕訳エラーで設定する場合は常に１
            .JikkoKbn = "1"

            '検索パターン名
            .SearchPatternName = txtSearchPatternName.Text

            '借方科目1
            .KariKamokuNaibuIDFrom = uclFromKariKamokuHojo.GetKamokuNaibuID()
            '借方補助1
            .KariHojoNaibuIDFrom = uclFromKariKamokuHojo.GetHojoNaibuID()
            ' When the To picker is disabled, the range collapses to the From value. For example,
            ' a From account ID of 120 also becomes the To ID, so the search covers just that one
            ' account and auxiliary pair.
            If uclToKariKamokuHojo.Enabled = False Then
                .KariKamokuNaibuIDTo = .KariKamokuNaibuIDFrom
                .KariHojoNaibuIDTo = .KariHojoNaibuIDFrom
            Else
                '借方科目2
                .KariKamokuNaibuIDTo = uclToKariKamokuHojo.GetKamokuNaibuID()
                '借方補助2
                .KariHojoNaibuIDTo = uclToKariKamokuHojo.GetHojoNaibuID()
            End If

            '借方論理区分
            If optKariRonriKbn0.Checked Then
                ' Only two logic codes exist, "0" and "1". If neither button is checked, the
                ' method throws here and every field from the credit side onward keeps its
                ' previous value.
                .KariRonriKbn = "0"
            ElseIf optKariRonriKbn1.Checked Then
                .KariRonriKbn = "1"
            Else
                '該当しない場合はエラー
                Throw New Pap05ArgumentException("データホルダ受渡時、借方科目論理区分にエラーデータがあります。")
            End If

            '貸方科目1
            .KashiKamokuNaibuIDFrom = uclFromKashiKamokuHojo.GetKamokuNaibuID()
            '貸方補助1
            .KashiHojoNaibuIDFrom = uclFromKashiKamokuHojo.GetHojoNaibuID()
            ' The credit side follows the same rule as the debit side: a disabled To picker copies
            ' the From IDs, so the range covers a single credit account and auxiliary.
            If uclToKashiKamokuHojo.Enabled = False Then
                .KashiKamokuNaibuIDTo = .KashiKamokuNaibuIDFrom
                .KashiHojoNaibuIDTo = .KashiHojoNaibuIDFrom
            Else
                '貸方科目2
                .KashiKamokuNaibuIDTo = uclToKashiKamokuHojo.GetKamokuNaibuID()
                '貸方補助2
                .KashiHojoNaibuIDTo = uclToKashiKamokuHojo.GetHojoNaibuID()
            End If

            '決算仕訳区分
            If optKessanShiwakeKbn0.Checked Then
                '決算仕訳含まない
                .KessanShiwakeKbn = "0"
            ElseIf optKessanShiwakeKbn1.Checked Then
                '決算仕訳のみ
                .KessanShiwakeKbn = "1"
            ElseIf optKessanShiwakeKbn2.Checked Then
                '全て
                .KessanShiwakeKbn = "2"
            Else
                '該当しない場合はエラー
                Throw New Pap05ArgumentException("データホルダ受渡時、決算仕訳区分にエラーデータがあります。")
            End If

            '伝票番号開始
            If txtFromDenpyoNumber.Text.Equals(String.Empty) Then
                ' Only exactly empty text stores DBNull, through the N-prefixed property. Any
                ' other text, including spaces, goes to NInt for conversion.
                .NDenpyoNumberFrom = DBNull.Value
            Else
                .DenpyoNumberFrom = NInt(txtFromDenpyoNumber.Text)
            End If
            '伝票番号終了
            If txtToDenpyoNumber.Text.Equals(String.Empty) Then
                .NDenpyoNumberTo = DBNull.Value
            Else
                ' Both slip-number bounds are handled independently, so one bound can be DBNull
                ' while the other holds a number.
                .DenpyoNumberTo = NInt(txtToDenpyoNumber.Text)
            End If

            '金額From・To
            .NKingakuFrom = txtFromKingaku.DBValue
            ' Unlike the slip numbers, the amounts are not checked for emptiness; each control's
            ' DBValue goes straight into the N-prefixed column.
            .NKingakuTo = txtToKingaku.DBValue

            '摘要1
            .Tekiyo1 = txtTekiyo1.Text
            '摘要2
            .Tekiyo2 = txtTekiyo2.Text
            '摘要3
            .Tekiyo3 = txtTekiyo3.Text

            '摘要論理区分
            If optTekiyoRonriKbn0.Checked Then
                ' The description logic code works like the debit logic code: "0" or "1", and any
                ' other state throws.
                .TekiyoRonriKbn = "0"
            ElseIf optTekiyoRonriKbn1.Checked Then
                .TekiyoRonriKbn = "1"
            Else
                '該当しない場合はエラー
                Throw New Pap05ArgumentException("データホルダ受渡時、摘要論理区分にエラーがあります。")
            End If
            'データホルダ受渡処理（部門借方貸方区分）
            If BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn OrElse BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
                '部門・プロジェクト管理使用区分がＴｒｕｅの場合'
                .BumonKariKashiKbn = cboBumonKariKashiKbn.SelectedItem.Value
            Else
                '部門・プロジェクト管理使用区分がＦａｌｓｅの場合'
                .BumonKariKashiKbn = cboBumonKariKashiKbn.Items(0).Value
            End If
            '部門コードFrom
            .BumonNaibuIDFrom = uclFromBumonCode.GetBumonNaibuID
            '部門コードTo
            If uclToBumonCode.Enabled = False Then
                ' As with the account ranges, a disabled To department picker collapses the range
                ' to the single From department.
                .BumonNaibuIDTo = .BumonNaibuIDFrom
            Else
                .BumonNaibuIDTo = uclToBumonCode.GetBumonNaibuID
            End If

            'データホルダ受渡処理（入力項目：入力借方貸方区分）
            If cboInputKariKashiKbn.SelectedItem Is Nothing Then
                ' With no selected item, the N-prefixed property is given Nothing. The tax-class
                ' and billing combos further down store String.Empty instead, so an empty combo
                ' leaves a different value depending on which group it belongs to.
                .NInputKariKashiKbn = Nothing
            Else
                .InputKariKashiKbn = NStr(cboInputKariKashiKbn.SelectedItem.Value)
            End If
            'データホルダ受渡処理（入力項目：入力一致区分）
            If cboInputMatchKbn.SelectedItem Is Nothing Then
                .NInputMatchKbn = Nothing
            Else
                .InputMatchKbn = NStr(cboInputMatchKbn.SelectedItem.Value)
            End If
            'データホルダ受渡処理（入力）
            If optInputKbn0.Checked Then
                '指定なし
                .InputKbn = "0"
            ElseIf optInputKbn1.Checked Then
                '借方のみ
                .InputKbn = "1"
            ElseIf optInputKbn2.Checked Then
                '貸方のみ
                .InputKbn = "2"
            ElseIf optInputKbnNull.Checked Then
                ' A fourth button stores DBNull, so the row can tell "no input condition" apart
                ' from code "0", which is labelled 指定なし.
                .NInputKbn = DBNull.Value
            Else
                '該当しない場合はエラー
                Throw New Pap05ArgumentException("データホルダ受渡時、入力区分にエラーがあります。")
            End If
            'データホルダ受渡処理（税率項目：税率設定借方貸方区分）
            If cboZeiritsuKariKashiKbn.SelectedItem Is Nothing Then
                .NZeiritsuKariKashiKbn = Nothing
            Else
                .ZeiritsuKariKashiKbn = NStr(cboZeiritsuKariKashiKbn.SelectedItem.Value)
            End If
            'データホルダ受渡処理（税率項目：税率一致区分）
            If cboZeiritsuMatchKbn.SelectedItem Is Nothing Then
                ' Both tax-rate combos follow the same Nothing rule as the input combos above.
                .NZeiritsuMatchKbn = Nothing
            Else
                .ZeiritsuMatchKbn = NStr(cboZeiritsuMatchKbn.SelectedItem.Value)
            End If
            'データホルダ受渡処理（税率項目：税率設定区分）
            If uclZeiritsuKbn.GetZeiRitsuList() Is Nothing Then
                ' GetZeiRitsuList is called once for the null test and again to read ZeiritsuKbn.
                ' When no list is returned, an empty string is stored rather than null.
                .ZeiritsuKbn = String.Empty
            Else
                .ZeiritsuKbn = NStr(uclZeiritsuKbn.GetZeiRitsuList().ZeiritsuKbn)
            End If
            'データホルダ受渡処理（課税項目：課税管理区分借方貸方区分）
            If cboKazeiKariKashiKbn.SelectedItem Is Nothing Then
                ' Here an empty selection stores String.Empty, not Nothing. Code that reads these
                ' columns has to treat an empty string as "no condition".
                .KazeiKariKashiKbn = String.Empty
            Else
                .KazeiKariKashiKbn = NStr(cboKazeiKariKashiKbn.SelectedItem.Value)
            End If
            'データホルダ受渡処理（課税項目：税課税区分一致区分）
            If cboKazeiMatchKbn.SelectedItem Is Nothing Then
                .KazeiMatchKbn = String.Empty
            Else
                .KazeiMatchKbn = NStr(cboKazeiMatchKbn.SelectedItem.Value)
            End If
            '税区分From
            If uclFromKazeiKbn.Value Is Nothing Then
                ' -1 marks an unset tax-class bound. For example, if both pickers are empty,
                ' KazeiKbnFrom and KazeiKbnTo are both -1.
                .KazeiKbnFrom = -1
            Else
                .KazeiKbnFrom = NInt(uclFromKazeiKbn.Value)
            End If
            '税区分To
            If uclToKazeiKbn.Value Is Nothing Then
                .KazeiKbnTo = -1
            Else
                .KazeiKbnTo = NInt(uclToKazeiKbn.Value)
            End If
            'データホルダ受渡処理（請求項目：請求借方貸方区分）
            If cboSeikyuKariKashiKbn.SelectedItem Is Nothing Then
                ' The billing combos use the String.Empty convention, like the taxation combos.
                .SeikyuKariKashiKbn = String.Empty
            Else
                .SeikyuKariKashiKbn = NStr(cboSeikyuKariKashiKbn.SelectedItem.Value)
            End If
            'データホルダ受渡処理（請求項目：請求一致区分）
            If cboSeikyuMatchKbn.SelectedItem Is Nothing Then
                .SeikyuMatchKbn = String.Empty
            Else
                .SeikyuMatchKbn = NStr(cboSeikyuMatchKbn.SelectedItem.Value)
            End If
            'データホルダ受渡処理（請求項目：請求区分）'
            .SeikyuKbn = cmbSeikyuKbn.GetSeikyuKbn
            '税込み三分区分
            If optSearchZeikomiKbn4.Checked Then
                '指定なし
                .ZeikomiSanmanKbn = CInt(1)
            ElseIf optSearchZeikomiKbn3.Checked Then
                '未設定'
                .ZeikomiSanmanKbn = CInt(2)
            ElseIf optSearchZeikomiKbn2.Checked Then
                '課税 2 
                .ZeikomiSanmanKbn = CInt(3)
            ElseIf optSearchZeikomiKbn1.Checked Then
                '課税 1 
                .ZeikomiSanmanKbn = CInt(4)
            Else
                ' The buttons are tested from 4 down to 1 and stored as 1 to 4, the reverse of
                ' their suffixes. For example, optSearchZeikomiKbn2 stores 3. With no button
                ' checked, 0 is stored and nothing is thrown, unlike the other option groups.
                .ZeikomiSanmanKbn = CInt(0)
            End If

            '特例名項目設定
            If cmbTokurei.SelectedIndex = 0 Then
                ' Index 0 counts as "no special case" and stores an empty string, whatever text
                ' that item holds.
                .TokureiName = String.Empty
            Else
                'コンボボックスの分解'
                Dim s As String = cmbTokurei.SelectedItem.Content.ToString()      ' 返還されるのは[特例選択名：特例名]
                Dim str() As String
                Dim delimiter As Char() = {Chr(58)}                    ' :  を定義

                ' Split on ':' turns the item text "X:Y" into str(0)="X" and str(1)="Y". When
                ' the first part is a single space or "*", that part is stored instead of the
                ' name. With "X:Y:Z", "Y:Z" is kept whole. Text without a colon yields only
                ' str(0), so it must start with a space or "*" to avoid reading str(1).
                str = s.Split(delimiter, 2)
                If str(0) = Space(1) OrElse str(0) = "*" Then
                    .TokureiName = str(0)
                Else
                    .TokureiName = str(1)
                End If
            End If

            '確認マーク内部ID
            If Not uclKakuninMark.Text.Equals(String.Empty) Then
                ' An empty mark text stores 0 rather than null, so 0 in this column means no
                ' confirmation-mark filter.
                .KakuninMarkNaibuID = uclKakuninMark.GetKakuninMarkNaibuID()
            Else
                .KakuninMarkNaibuID = 0
            End If

            'ふせん色区分
            If uclNarrowFusen.ColorType = ZaiFwConst.ClipNoteColorType.NoDisplay Then
                ' The NoDisplay colour stores DBNull. Any other colour is stored as the text of
                ' its integer enum value, for example an enum value of 3 becomes "3".
                .NFusenColorKbn = DBNull.Value
            Else
                .FusenColorKbn = NInt(uclNarrowFusen.ColorType).ToString()
            End If

            'ふせん内容
            .FusenText = uclNarrowFusen.InputText

            ' The internal-transaction group accepts three codes, "0" to "2". If none of its
            ' buttons is checked, the method throws.
            If optNaibuTorihikiKbn0.Checked Then
                '含まない
                .NaibuTorihikiKbn = "0"
            ElseIf optNaibuTorihikiKbn1.Checked Then
                '含める
                .NaibuTorihikiKbn = "1"
            ElseIf optNaibuTorihikiKbn2.Checked Then
                '含めない
                .NaibuTorihikiKbn = "2"
            Else
                '該当しない場合はエラー
                Throw New Pap05ArgumentException("データホルダ受渡時、内部取引区分にエラーがあります。")
            End If

            'データホルダ受渡処理（削除仕訳区分）
            If optDeleteKbn0.Checked Then
                ' The deleted-journal code is stored as text "0", "1" or "2" according to the
                ' checked button. With none checked, the method throws and the sort order is not
                ' written.
                .DeleteKbn = "0"
            ElseIf optDeleteKbn1.Checked Then
                .DeleteKbn = "1"
            ElseIf optDeleteKbn2.Checked Then
                .DeleteKbn = "2"
            Else
                '該当しない場合はエラー
                Throw New Pap05ArgumentException("データホルダ受渡時、削除仕訳区分にエラーがあります。")
            End If

            ' The sort order is the last field written, so it is only set once every earlier
            ' option group has been valid.
            If optSortNumberKbn0.Checked Then
                '伝票日付順
                .SortNumber = "0"
            ElseIf optSortNumberKbn1.Checked Then
                '伝票番号順
                .SortNumber = "1"
            Else
                '該当しない場合はエラー
                Throw New Pap05ArgumentException("データホルダ受渡時、表示順にエラーがあります。")
            End If

        End With

    End Sub

    ''' <summary>
    ''' データホルダ削除処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DeleteHolderData()

        ' Re-reading DataHolder first makes the clearing act on the same row that SetDataHolder
        ' fills, even if the field was reassigned since.
        m_shiwakeErrorSearchPatternSetteiHolder = DataHolder
        With m_shiwakeErrorSearchPatternSetteiHolder.ZaiShiwakeErrCheckDataRow

            ' Every column that SetDataHolder writes is nulled here except JikkoKbn, which keeps
            ' its last value.
            .SetSearchPatternNameNull()
            .SetKariKamokuNaibuIDFromNull()
            .SetKariHojoNaibuIDFromNull()
            .SetKariKamokuNaibuIDToNull()
            .SetKariHojoNaibuIDToNull()
            .SetKariRonriKbnNull()
            .SetKashiKamokuNaibuIDFromNull()
            .SetKashiHojoNaibuIDFromNull()
            .SetKashiKamokuNaibuIDToNull()
            .SetKashiHojoNaibuIDToNull()
            .SetKessanShiwakeKbnNull()
            .SetDenpyoNumberFromNull()
            .SetDenpyoNumberToNull()
            .SetKingakuFromNull()
            .SetKingakuToNull()
            .SetTekiyo1Null()
            .SetTekiyo2Null()
            .SetTekiyo3Null()
            .SetTekiyoRonriKbnNull()
            .SetBumonKariKashiKbnNull()
            .SetBumonNaibuIDFromNull()
            .SetBumonNaibuIDToNull()
            .SetInputKariKashiKbnNull()
            .SetInputMatchKbnNull()
            .SetInputKbnNull()
            .SetZeiritsuKariKashiKbnNull()
            .SetZeiritsuMatchKbnNull()
            .SetZeiritsuKbnNull()
            .SetKazeiKariKashiKbnNull()
            .SetKazeiMatchKbnNull()
            .SetKazeiKbnFromNull()
            .SetKazeiKbnToNull()
            .SetSeikyuKariKashiKbnNull()
            .SetSeikyuMatchKbnNull()
            .SetSeikyuKbnNull()
            .SetZeikomiSanmanKbnNull()
            .SetTokureiNameNull()
            .SetKakuninMarkNaibuIDNull()
            .SetFusenColorKbnNull()
            .SetFusenTextNull()
            .SetNaibuTorihikiKbnNull()
            .SetDeleteKbnNull()
            .SetSortNumberNull()

        End With

    End Sub

    ''' <summary>
    ''' 区分名情報込みコンボ項目初期化処理
    ''' </summary>
    ''' <remarks>区分名情報込みコンボ項目初期化処理を行う</remarks>
    Private Sub InitKbnNameInfoComboItems()

        '初期化
        With cboBumonKariKashiKbn
            ' All nine combos are cleared before refilling, so repeated calls do not duplicate
            ' items. If the master table is empty they stay empty, yet SetDataHolder reads
            ' Items(0) of this department combo when department and project management are both
            ' off.
            .Items.Clear()
        End With

        '初期化
        With cboInputKariKashiKbn
            .Items.Clear()
        End With


        '初期化
        With cboInputMatchKbn
            .Items.Clear()
        End With


        '初期化
        With cboZeiritsuKariKashiKbn
            .Items.Clear()
        End With


        '初期化
        With cboZeiritsuMatchKbn
            .Items.Clear()
        End With


        '初期化
        With cboKazeiKariKashiKbn
            .Items.Clear()
        End With


        '初期化
        With cboKazeiMatchKbn
            .Items.Clear()
        End With


        '初期化
        With cboSeikyuKariKashiKbn
            .Items.Clear()
        End With
        '初期化
        With cboSeikyuMatchKbn
            .Items.Clear()
        End With

        ' Each filter joins a category-name ID into a DataTable.Select expression without quotes.
        ' For example, an ID of 12 gives "KbnNameID = 12", which compares KbnNameID with a numeric
        ' literal.
        Dim filter0 As String = "KbnNameID = " & InputMatchKbn
        Dim filter1 As String = "KbnNameID = " & ZeiritsuMatchKbn
        Dim filter2 As String = "KbnNameID = " & KazeiMatchKbn
        Dim filter3 As String = "KbnNameID = " & SeikyuMatchKbn
        Dim filter4 As String = "KbnNameID = " & BumonKariKashiKbn
        Dim filter5 As String = "KbnNameID = " & InputKariKashiKbn
        Dim filter6 As String = "KbnNameID = " & ZeiritsuKariKashiKbn
        Dim filter7 As String = "KbnNameID = " & KazeiKariKashiKbn
        Dim filter8 As String = "KbnNameID = " & SeikyuKariKashiKbn

        '入力一致区分
        Dim selectRows0 As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()
        '税率一致区分
        Dim selectRows1 As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()
        '課税一致区分
        Dim selectRows2 As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()
        '請求一致区分
        Dim selectRows3 As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()
        '部門借方貸方区分
        Dim selectRows4 As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()
        '入力借方貸方区分
        Dim selectRows5 As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()
        '税率項目借方貸方区分
        Dim selectRows6 As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()
        '課税項目借方貸方区分
        Dim selectRows7 As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()
        '請求区分
        Dim selectRows8 As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()


        ' Sorting by KbnNameItemID fixes the item order, so index 0, the one selected by default,
        ' is the row with the lowest item ID in each group.
        Dim sort0 As String = "KbnNameItemID"
        '区分名情報マスタデータを保持していれば
        If KbnNameInfoData.M_ZaiKbnNameInfo.Count > 0 Then
            'フィルタをかけた区分名項目取得
            selectRows0 = CType(KbnNameInfoData.M_ZaiKbnNameInfo.Select(filter0, sort0), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            selectRows1 = CType(KbnNameInfoData.M_ZaiKbnNameInfo.Select(filter1, sort0), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            selectRows2 = CType(KbnNameInfoData.M_ZaiKbnNameInfo.Select(filter2, sort0), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            selectRows3 = CType(KbnNameInfoData.M_ZaiKbnNameInfo.Select(filter3, sort0), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            selectRows4 = CType(KbnNameInfoData.M_ZaiKbnNameInfo.Select(filter4, sort0), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            selectRows5 = CType(KbnNameInfoData.M_ZaiKbnNameInfo.Select(filter5, sort0), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            selectRows6 = CType(KbnNameInfoData.M_ZaiKbnNameInfo.Select(filter6, sort0), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            selectRows7 = CType(KbnNameInfoData.M_ZaiKbnNameInfo.Select(filter7, sort0), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            selectRows8 = CType(KbnNameInfoData.M_ZaiKbnNameInfo.Select(filter8, sort0), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())

            '入力一致区分取得
            For i As Integer = 0 To selectRows0.Length - 1
                '取得できた値コンボに追加　
                cboInputMatchKbn.Items.Add(New ComboItem(selectRows0(i).KbnNameItemName1))
                ' Item i gets its Value by index right after it is added, which lines up only
                ' because the combo was cleared first. Setting SelectedIndex to 0 on every pass
                ' leaves the first item selected, while an empty group leaves SelectedItem as
                ' Nothing, which SetDataHolder treats as "no condition".
                cboInputMatchKbn.Items(i).Value = selectRows0(i).KbnNameItemID
                cboInputMatchKbn.SelectedIndex = 0
            Next
            '税率一致区分取得　
            For i As Integer = 0 To selectRows1.Length - 1
                '取得できた値コンボに追加　
                cboZeiritsuMatchKbn.Items.Add(New ComboItem(selectRows1(i).KbnNameItemName1))
                ' The same add-then-tag pattern fills the tax-rate match combo, with the lowest
                ' item ID selected.
                cboZeiritsuMatchKbn.Items(i).Value = selectRows1(i).KbnNameItemID
                cboZeiritsuMatchKbn.SelectedIndex = 0
            Next
            '課税一致区分取得 
            For i As Integer = 0 To selectRows2.Length - 1
                '取得できた値コンボに追加　
                cboKazeiMatchKbn.Items.Add(New ComboItem(selectRows2(i).KbnNameItemName1))
                cboKazeiMatchKbn.Items(i).Value = selectRows2(i).KbnNameItemID
                cboKazeiMatchKbn.SelectedIndex = 0
            Next
            '請求一致区分取得  　
            For i As Integer = 0 To selectRows3.Length - 1
                '取得できた値コンボに追加　
                cboSeikyuMatchKbn.Items.Add(New ComboItem(selectRows3(i).KbnNameItemName1))
                cboSeikyuMatchKbn.Items(i).Value = selectRows3(i).KbnNameItemID
                ' The billing match combo follows the same pattern. Its selected Value is what
                ' SetDataHolder stores as SeikyuMatchKbn.
                cboSeikyuMatchKbn.SelectedIndex = 0
            Next

            '部門借方貸方区分取得  　
            For i As Integer = 0 To selectRows4.Length - 1
                '取得できた値コンボに追加　
                cboBumonKariKashiKbn.Items.Add(New ComboItem(selectRows4(i).KbnNameItemName1))
                ' SetDataHolder reads this combo's SelectedItem.Value without a Nothing check when
                ' department or project management is on, so it depends on this loop having added
                ' at least one item.
                cboBumonKariKashiKbn.Items(i).Value = selectRows4(i).KbnNameItemID
                cboBumonKariKashiKbn.SelectedIndex = 0
            Next

            '入力借方　　
            For i As Integer = 0 To selectRows5.Length - 1
                '取得できた値コンボに追加　
                cboInputKariKashiKbn.Items.Add(New ComboItem(selectRows5(i).KbnNameItemName1))
                cboInputKariKashiKbn.Items(i).Value = selectRows5(i).KbnNameItemID
                ' The debit/credit combos for input, tax rate, taxation and billing are all filled
                ' the same way from their own filtered rows.
                cboInputKariKashiKbn.SelectedIndex = 0
            Next
            '税率設定貸方区分取得
            For i As Integer = 0 To selectRows6.Length - 1
                '取得できた値コンボに追加　
                cboZeiritsuKariKashiKbn.Items.Add(New ComboItem(selectRows6(i).KbnNameItemName1))
                cboZeiritsuKariKashiKbn.Items(i).Value = selectRows6(i).KbnNameItemID
                cboZeiritsuKariKashiKbn.SelectedIndex = 0
            Next
            '課税管理区分（借方・貸方）取得
            For i As Integer = 0 To selectRows7.Length - 1
                '取得できた値コンボに追加　
                cboKazeiKariKashiKbn.Items.Add(New ComboItem(selectRows7(i).KbnNameItemName1))
                cboKazeiKariKashiKbn.Items(i).Value = selectRows7(i).KbnNameItemID
                cboKazeiKariKashiKbn.SelectedIndex = 0
            Next
            '請求区分（借方・貸方）取得
            For i As Integer = 0 To selectRows8.Length - 1
                '取得できた値コンボに追加　
                cboSeikyuKariKashiKbn.Items.Add(New ComboItem(selectRows8(i).KbnNameItemName1))
                cboSeikyuKariKashiKbn.Items(i).Value = selectRows8(i).KbnNameItemID
                cboSeikyuKariKashiKbn.SelectedIndex = 0
            Next


        End If

    End Sub
    ''' <summary>
    ''' 検索パターン名コンボの初期化と設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetSearchPatternNameItems()
        ' Only pattern rows whose SearchKbn equals the string '0' are listed. Others in the same
        ' table never appear in this combo.
        Dim MRows As ZaiNikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPatternRow() = _
            m_ZaiNikkiChoRenzokuSearchPattern.M_ZaiNikkiChoRenzokuSearchPattern.Select("SearchKbn = '0'")

        With cboSearchPatternName.Items
            .Clear()
            '「0」で一行目を要素追加'
            cboSearchPatternName.Items.Add(New ComboItem(String.Empty))
            ' The blank first entry with Value 0 stands for "no pattern selected".
            ' DeleteSearchPatternNameItem returns the combo to this entry.
            cboSearchPatternName.Items(0).Value = 0

            '検索パターン名を取り出して、空の行の後に追加'
            For i As Integer = 0 To MRows.Length - 1
                cboSearchPatternName.Items.Add(New ComboItem(MRows(i).SearchPatternName))
                ' The offset of one skips the blank entry. For example, the third row (i = 2)
                ' lands at index 3, carrying its SerialNumber as Value.
                cboSearchPatternName.Items(i + 1).Value = MRows(i).SerialNumber
            Next
        End With

    End Sub
    ''' <summary>
    ''' 検索条件削除、コンボ更新
    ''' </summary>
    ''' <remarks>検索条件がひとつ減る</remarks>
    Private Sub DeleteSearchPatternNameItem()
        ' The combo is rebuilt from the in-memory pattern table, so a deleted pattern disappears
        ' only if its row was already removed from m_ZaiNikkiChoRenzokuSearchPattern before this
        ' call.
        SetSearchPatternNameItems()
        'cboSearchPatternNameのIndexを初期値に戻す'
        cboSearchPatternName.SelectedIndex = 0
    End Sub


End Class
#End Region
