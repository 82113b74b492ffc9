Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class ZaiKsCreateChukanKessanBusinessLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' Edits zaiKessanshoZandakaData in place and returns it, or returns the table that
    ''' ProcSosaiKamokuBetsuKojo gave back when that stage ran. Every setting comes from row 0 of
    ''' zaiOutputStyle.M_ZaiOutputStyle, which is indexed with no check, so that table must hold at
    ''' least one row.
    ''' </summary>
    Protected Function ProcSosai(ByVal userContext As UserContextData, ByVal zaiKessanshoZandakaData As CZaiKessanshoZandakaData, ByVal zaiOutputStyle As Fw.Data.ZaiOutputStyleData, ByVal zaiYosoData As Fw.Data.ZaiYosoShikibetsuData) _
                       As CZaiKessanshoZandakaData
        Dim kessanGenkinYokinKbn As String          '現金預金区分
        Dim kessanKashidaoreHikiatekinKbn As String '貸倒引当金区分
        Dim kessanKoteiShisanKamokuKbn As String    '固定資産科目区分
        ' This Boolean selects between the two impairment branches and also decides whether the
        ' lump indirect-deduction call runs after them.
        Dim kessanGensonSonshitsuKbn As Boolean     '固定資産減損損失利用区分
        Dim yosoKbnStr As String                    '要素区分文字列
        ' The variable is reused for many filters, but each stage builds a new StringBuilder
        ' before using it, so no text carries over from an earlier stage.
        Dim sakujoJoken As System.Text.StringBuilder
        Dim yosoGenkinYokin As String
        ' Despite sharing its name with a column, this variable holds the YosoKbn code for
        ' TozaYokin, not a line kind.
        Dim tokushuLineKbn As String

        '要素文字列を取得
        yosoKbnStr = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.RangeGenkinYokin.ToString(), "0")
        '現金預金区分を作成
        kessanGenkinYokinKbn = zaiOutputStyle.M_ZaiOutputStyle(0).KessanGenkinYokinKbn

        ' Every filter in this stage is limited to balance-sheet rows whose code starts with the
        ' cash range prefix yosoKbnStr, so codes outside that range are untouched. A setting other
        ' than 0, 1 or 2 leaves the range as it is.
        Select Case kessanGenkinYokinKbn
            Case "0"
                '1行目の現金、預金すべて
                yosoGenkinYokin = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.GenkinYokin.ToString(), "1")
                ' Setting 0 keeps only the combined cash-and-deposits row. For a prefix P and a
                ' combined code C, the filter reads BSPLKbn = 'B' AND YosoKbn like 'P*' AND
                ' YosoKbn <> 'C', so every other row in the range is deleted.
                sakujoJoken = New System.Text.StringBuilder("BSPLKbn = 'B' AND YosoKbn like '")
                sakujoJoken.Append(yosoKbnStr)
                sakujoJoken.Append("*' AND YosoKbn <> '")
                sakujoJoken.Append(yosoGenkinYokin)
                sakujoJoken.Append("'")

                ' Select returns a snapshot array, so rows can be deleted while this loop walks
                ' it. Delete only marks an existing row until AcceptChanges runs, and later
                ' default Select calls skip rows already marked.
                For Each zaiKessanrow As DataRow In zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select(sakujoJoken.ToString())
                    zaiKessanrow.Delete()
                Next
            ' Setting 1 keeps exactly five breakdown codes (cash, current, ordinary, other and
            ' time deposits) and deletes every other row under the range prefix.
            Case "1"
                yosoGenkinYokin = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.Genkin.ToString(), "1")
                tokushuLineKbn = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.TozaYokin.ToString(), "1")
                Dim FutsuuYokin As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.FutsuuYokin.ToString(), "1")
                Dim SonotaYokin As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.SonotaYokin.ToString(), "1")
                Dim TeikiseiYokin As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.TeikiseiYokin.ToString(), "1")

                '現金及び預金（現金）
                '現金及び預金（当座預金）
                '現金及び預金（普通預金）
                '現金及び預金（その他の預金）
                '現金及び預金（定期性預金）
                '以外の行を削除
                sakujoJoken = New System.Text.StringBuilder("BSPLKbn = 'B' AND YosoKbn like '")
                sakujoJoken.Append(yosoKbnStr)
                sakujoJoken.Append("*' AND YosoKbn <> '")
                sakujoJoken.Append(yosoGenkinYokin)
                sakujoJoken.Append("' AND YosoKbn <> '")
                sakujoJoken.Append(tokushuLineKbn)
                sakujoJoken.Append("' AND YosoKbn <> '")
                sakujoJoken.Append(FutsuuYokin)
                sakujoJoken.Append("' AND YosoKbn <> '")
                sakujoJoken.Append(SonotaYokin)
                sakujoJoken.Append("' AND YosoKbn <> '")
                sakujoJoken.Append(TeikiseiYokin)
                sakujoJoken.Append("'")

                For Each zaiKessanrow As DataRow In zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select(sakujoJoken.ToString())
                    zaiKessanrow.Delete()
                Next

                '残した行の特殊行をクリア
                sakujoJoken = New System.Text.StringBuilder("BSPLKbn = 'B' AND YosoKbn like '")
                sakujoJoken.Append(yosoKbnStr)
                sakujoJoken.Append("*' AND ( YosoKbn = '")
                sakujoJoken.Append(yosoGenkinYokin)
                sakujoJoken.Append("' OR YosoKbn = '")
                sakujoJoken.Append(tokushuLineKbn)
                sakujoJoken.Append("' OR YosoKbn = '")
                sakujoJoken.Append(FutsuuYokin)
                sakujoJoken.Append("' OR YosoKbn = '")
                sakujoJoken.Append(SonotaYokin)
                sakujoJoken.Append("' OR YosoKbn = '")
                sakujoJoken.Append(TeikiseiYokin)
                sakujoJoken.Append("' ) ")

                For Each zaiKessanrow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select(sakujoJoken.ToString())
                    '下線区分をクリア
                    zaiKessanrow.KasenKbn = "0"
                    ' Resetting the underline kind and the special-line kind makes the surviving
                    ' breakdown rows print as ordinary lines.
                    zaiKessanrow.TokushuLineKbn = 0
                Next

            ' Setting 2 is the opposite of setting 0: it deletes only the combined row and leaves
            ' the breakdown rows as they are.
            Case "2"
                '1行目の現金、預金すべて
                yosoGenkinYokin = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.GenkinYokin.ToString(), "1")
                sakujoJoken = New System.Text.StringBuilder("BSPLKbn = 'B' AND YosoKbn like '")
                sakujoJoken.Append(yosoKbnStr)
                sakujoJoken.Append("*' AND YosoKbn = '")
                sakujoJoken.Append(yosoGenkinYokin)
                sakujoJoken.Append("'")

                For Each zaiKessanrow As DataRow In zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select(sakujoJoken.ToString())
                    zaiKessanrow.Delete()
                Next
        End Select

        '貸倒引当金区分を作成
        kessanKashidaoreHikiatekinKbn = zaiOutputStyle.M_ZaiOutputStyle(0).KessanKashidaoreHikiatekinKbn

        ' This setting also governs the uncollectible-loss stage below. Codes ending in 6 are
        ' per-account allowance rows, and each one's parent total is the same code with a final 0;
        ' for example, 1234566 gives 1234560.
        Select Case kessanKashidaoreHikiatekinKbn
            ' Setting 0 deletes only zero-balance allowance rows, and only when the parent code
            ' has a special line (TokushuLineKbn 1). Non-zero rows, and rows without such a
            ' parent, stay.
            Case "0"

                ' No range prefix is applied, so this filter covers every balance-sheet code
                ' ending in 6.
                sakujoJoken = New System.Text.StringBuilder("BSPLKbn = 'B' AND YosoKbn like '*")
                sakujoJoken.Append("6")  '貸倒引当金
                sakujoJoken.Append("' and TokushuLineKbn = 0")
                For Each zaiKessanrow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select(sakujoJoken.ToString())
                    If zaiKessanrow.Zandaka = 0 Then
                        ' Substring(0, Length - 1) needs a non-empty YosoKbn; an empty code throws
                        ' ArgumentOutOfRangeException before any lookup runs.
                        Dim calchuuZandaka() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & zaiKessanrow.YosoKbn.Substring(0, zaiKessanrow.YosoKbn.Length - 1) & "0' and TokushuLineKbn = 1")
                        If calchuuZandaka.Length > 0 Then
                            Dim pcalczan() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & zaiKessanrow.YosoKbn & "' and TokushuLineKbn = 0")
                            '貸倒引当金注記削除
                            If pcalczan.Length > 0 Then
                                ' Before the detail row goes, the parent's ordinary row
                                ' (TokushuLineKbn 0) has its amount hidden through
                                ' KingakuOutputKbn.
                                Dim pkingakuoutput() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & zaiKessanrow.YosoKbn.Substring(0, zaiKessanrow.YosoKbn.Length - 1) & "0' and TokushuLineKbn = 0")
                                If pkingakuoutput.Length > 0 Then
                                    pkingakuoutput(0).KingakuOutputKbn = False
                                End If
                            End If
                            zaiKessanrow.Delete()
                        End If
                    End If
                Next
            ' Setting 1 folds each allowance row into one of two lump rows. The target is chosen
            ' by the range prefix the code starts with, testing current assets first and fixed
            ' assets second.
            Case "1"
                '貸倒引当金(流動資産) 貸倒引当金(固定資産)
                Dim KashidaoreHikiateKinGaku_FuteRyudoShisan As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.KashidaoreRyudoShisan.ToString(), "0")
                Dim KashidaoreHikiateKinGaku_FuterKoteiShisan As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.KashidaoreKoteiShisan.ToString(), "0")
                '流動資産の範囲 固定資産の範囲
                Dim RangeKashidaoreHikiatekinKinGaku_FuterRyudoShisan As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.RangeRyudoShisan.ToString(), "0")
                Dim RangeKashidaoreHikiatekinKinGaku_FuteKoteiShisan As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.RangeKoteiShisan.ToString(), "0")

                '貸倒引当金(流動資産、固定資産)へ加算してから非表示
                sakujoJoken = New System.Text.StringBuilder("BSPLKbn = 'B' AND ")

                sakujoJoken.Append("YosoKbn like '*6' and TokushuLineKbn='0'")

                For Each zaiKessanrow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select(sakujoJoken.ToString())

                    Dim dr() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow
                    '科目コードの先頭が流動資産の範囲の場合
                    If zaiKessanrow.YosoKbn.Substring(0, RangeKashidaoreHikiatekinKinGaku_FuterRyudoShisan.Length).Equals(RangeKashidaoreHikiatekinKinGaku_FuterRyudoShisan) Then
                        dr = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & KashidaoreHikiateKinGaku_FuteRyudoShisan & "' and TokushuLineKbn = 0")

                    ElseIf zaiKessanrow.YosoKbn.Substring(0, RangeKashidaoreHikiatekinKinGaku_FuteKoteiShisan.Length).Equals(RangeKashidaoreHikiatekinKinGaku_FuteKoteiShisan) Then

                        dr = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & KashidaoreHikiateKinGaku_FuterKoteiShisan & "' and TokushuLineKbn = 0")
                    End If

                    ' When the lump row is found, the balance moves across and the source is
                    ' deleted; for example, a row of -50 added to a lump row of -120 leaves -170.
                    ' When no lump row exists, the source row stays in place.
                    If dr.Length > 0 Then
                        '貸倒引当金(流動資産、固定資産)に科目別の値を足す
                        dr(0).Zandaka += zaiKessanrow.Zandaka

                        '科目別の特殊行の削除
                        Dim pdr() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow
                        ' This special line carries the source's own code with TokushuLineKbn 1.
                        ' It is deleted together with the source, and the parent total's amount is
                        ' hidden.
                        pdr = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & zaiKessanrow.YosoKbn & "' and TokushuLineKbn = 1")
                        If pdr.Length > 0 Then
                            Dim pcalczan() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & zaiKessanrow.YosoKbn.Substring(0, zaiKessanrow.YosoKbn.Length - 1) & "0' and TokushuLineKbn = 0")
                            If pcalczan.Length > 0 Then
                                pcalczan(0).KingakuOutputKbn = False
                            End If
                            pdr(0).Delete()
                        End If
                        '科目別の行の削除
                        zaiKessanrow.Delete()

                    End If

                Next


            ' Setting 2 keeps a per-account layout: each allowance row is added into its parent
            ' total (code ending in 0) and then deleted. Unlike setting 1, the row's special line
            ' is kept, and only the parent amount is hidden.
            Case "2"
                '貸倒引当金(科目別)
                Dim sakujoJoken2 As System.Text.StringBuilder
                sakujoJoken2 = New System.Text.StringBuilder("BSPLKbn = 'B' AND YosoKbn like '*")
                sakujoJoken2.Append("6")  '貸倒引当金
                sakujoJoken2.Append("' and TokushuLineKbn = 0")

                For Each zaiKessan1row As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select(sakujoJoken2.ToString())

                    '貸倒引当金(科目別)の合計行
                    Dim drzan() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & zaiKessan1row.YosoKbn.Substring(0, zaiKessan1row.YosoKbn.Length - 1) & "0' and TokushuLineKbn = 0")
                    ' A row whose parent total is missing is neither added anywhere nor deleted.
                    If drzan.Length > 0 Then
                        drzan(0).Zandaka += zaiKessan1row.Zandaka

                        '貸倒引当金の特殊行
                        Dim pdr() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & zaiKessan1row.YosoKbn.ToString() & "' and TokushuLineKbn = 1")
                        If pdr.Length > 0 Then
                            drzan(0).KingakuOutputKbn = False
                        End If

                        '貸倒引当金（科目別)行の削除
                        zaiKessan1row.Delete()
                    End If
                Next

        End Select


        '徴収不能等損失(科目別)
        Select Case kessanKashidaoreHikiatekinKbn

            ' Setting 0 repeats the allowance logic for codes ending in 5. A zero-balance row is
            ' deleted only when its parent code has a special line, and the parent's ordinary row
            ' then has its amount hidden.
            Case "0"
                '徴収不能等損失(科目別)
                Dim sakujoJoken1 As System.Text.StringBuilder
                sakujoJoken1 = New System.Text.StringBuilder("BSPLKbn = 'B' AND YosoKbn like '*")
                sakujoJoken1.Append("5")
                sakujoJoken1.Append("' and TokushuLineKbn = 0")
                For Each zaiKessanrow2 As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select(sakujoJoken1.ToString())
                    If zaiKessanrow2.Zandaka = 0 Then
                        Dim pkessan() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & zaiKessanrow2.YosoKbn.Substring(0, zaiKessanrow2.YosoKbn.Length - 1) & "0' and TokushuLineKbn='1'")
                        If pkessan.Length > 0 Then
                            Dim pcalczan() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & zaiKessanrow2.YosoKbn & "' and TokushuLineKbn = 0")
                            If pcalczan.Length > 0 Then
                                Dim pkingakuoutput() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & zaiKessanrow2.YosoKbn.Substring(0, zaiKessanrow2.YosoKbn.Length - 1) & "0' and TokushuLineKbn = 0")
                                If pkingakuoutput.Length > 0 Then
                                    pkingakuoutput(0).KingakuOutputKbn = False  '非表示
                                End If
                            End If
                            zaiKessanrow2.Delete()
                        End If
                    End If
                Next

            ' Setting 1 uses a single target, the current-assets uncollectible-loss row. No range
            ' prefix is applied to the filter, so every balance-sheet code ending in 5 is added to
            ' that row.
            Case "1"
                '徴収不能等損失(流動資産)
                Dim TyoshuFunoRyudo As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.ChoshufunoRyudoShisan.ToString(), "0")
                Dim RangeKaishuFunoRyudo As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.RangeRyudoShisan.ToString(), "0")
                '徴収不能等損失(流動資産)に科目別の行を加算し削除
                Dim sakujoJoken1 As System.Text.StringBuilder
                sakujoJoken1 = New System.Text.StringBuilder("BSPLKbn = 'B' AND YosoKbn like '*")
                sakujoJoken1.Append("5")
                sakujoJoken1.Append("' and TokushuLineKbn = 0")


                For Each zaiKessanrow2 As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select(sakujoJoken1.ToString())
                    ' The target lookup does not depend on the loop row. If the target is absent,
                    ' no row is changed or deleted.
                    Dim pcalczan() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & TyoshuFunoRyudo & "' and TokushuLineKbn = 0")
                    If pcalczan.Length > 0 Then
                        pcalczan(0).Zandaka += zaiKessanrow2.Zandaka
                        Dim pkingakuoutput() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & zaiKessanrow2.YosoKbn & "' and TokushuLineKbn = 1")
                        If pkingakuoutput.Length > 0 Then
                            Dim pkingakuoutput2() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & zaiKessanrow2.YosoKbn.Substring(0, zaiKessanrow2.YosoKbn.Length - 1) & "0' and TokushuLineKbn='0'")

                            If pkingakuoutput2.Length > 0 Then
                                pkingakuoutput2(0).KingakuOutputKbn = False
                            End If

                            ' The per-account special line (same code, TokushuLineKbn 1) is
                            ' deleted together with the source, after the parent's amount has been
                            ' hidden.
                            pkingakuoutput(0).Delete()

                        End If
                        zaiKessanrow2.Delete()
                    End If
                Next
            ' Setting 2 mirrors allowance setting 2: the row is added into its parent total and
            ' deleted, the special line is kept, and the parent amount is hidden when that special
            ' line exists.
            Case "2"
                '徴収不能等損失(科目別)
                Dim sakujoJoken2 As System.Text.StringBuilder
                sakujoJoken2 = New System.Text.StringBuilder("BSPLKbn = 'B' AND YosoKbn like '*")
                sakujoJoken2.Append("5")
                sakujoJoken2.Append("' and TokushuLineKbn = 0")
                For Each zaiKessan1row As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select(sakujoJoken2.ToString())
                    '徴収不能等損失(科目別)の合計行
                    Dim drzan() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & zaiKessan1row.YosoKbn.Substring(0, zaiKessan1row.YosoKbn.Length - 1) & "0' and TokushuLineKbn = 0")

                    If drzan.Length > 0 Then
                        drzan(0).Zandaka += zaiKessan1row.Zandaka
                        '徴収不能等損失の特殊行
                        Dim pdr() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & zaiKessan1row.YosoKbn.ToString() & "' and TokushuLineKbn = 1")
                        If pdr.Length > 0 Then
                            drzan(0).KingakuOutputKbn = False
                        End If

                        '徴収不能等損失(科目別)行の削除
                        zaiKessan1row.Delete()
                    End If
                Next
        End Select


        '固定資産科目区分を作成
        kessanKoteiShisanKamokuKbn = zaiOutputStyle.M_ZaiOutputStyle(0).KessanKoteiShisanKamokuKbn

        ' The fixed-asset setting drives three stages in turn: acquisition rows ending in 1,
        ' accumulated depreciation ending in 2, and impairment ending in 3.
        Select Case kessanKoteiShisanKamokuKbn
            Case "0"
                ' Setting 0 hands the table to ProcSosaiKamokuBetsuKojo and continues with the
                ' table it returns. The same call is made again in the depreciation stage, and a
                ' third time in the impairment stage when impairment use is off.
                zaiKessanshoZandakaData = ProcSosaiKamokuBetsuKojo(zaiKessanshoZandakaData)
            Case "1", "2"
                ' Settings 1 and 2 share this path. Each acquisition row is added to the first row
                ' carrying its parent code, whatever that row's TokushuLineKbn, and is then
                ' deleted.
                Dim shisanRows() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("BSPLKbn = 'B' AND YosoKbn like '*1'")
                For Each drshisan As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In shisanRows
                    Dim dr() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & drshisan.YosoKbn.Substring(0, drshisan.YosoKbn.Length - 1) & "0'")

                    If dr.Length > 0 Then
                        '計となる行へ加算
                        dr(0).Zandaka += drshisan.Zandaka
                        '特殊行
                        Dim dr1() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & drshisan.YosoKbn.Substring(0, drshisan.YosoKbn.Length - 6) & "000000' and TokushuLineKbn = 1")
                        If dr1.Length > 0 Then
                            Dim pcalczan() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & drshisan.YosoKbn.Substring(0, drshisan.YosoKbn.Length - 1) & "0' ")
                            If pcalczan.Length > 0 Then
                                pcalczan(0).KingakuOutputKbn = False
                            End If
                        End If
                        ' A row whose parent is missing is left in place, so later filters can
                        ' still match it.
                        drshisan.Delete()
                    End If
                Next
        End Select

        '減価償却累計額
        Select Case kessanKoteiShisanKamokuKbn
            ' This is the second ProcSosaiKamokuBetsuKojo call for setting 0; its result again
            ' replaces the working table.
            Case "0"
                zaiKessanshoZandakaData = ProcSosaiKamokuBetsuKojo(zaiKessanshoZandakaData)
            ' Setting 1 gathers every code ending in 2 into the lump accumulated-depreciation row
            ' and takes the same amount off the root special line. For example, a row of -200
            ' moves the lump row by -200 and the special line by +200.
            Case "1"
                Dim GenkaShokyakuRuikei As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.IkkatsuGenkaShokyakuRuikei.ToString(), "0")

                Dim shokyakuRows() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("BSPLKbn = 'B' AND YosoKbn like '*2'")
                For Each drshokyaku As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In shokyakuRows
                    ' This lookup has no BSPLKbn or TokushuLineKbn condition and does not depend
                    ' on the loop row; the first match receives every amount.
                    Dim dr() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & GenkaShokyakuRuikei & "'")
                    If dr.Length > 0 Then
                        '減価償却累計額(一括)へ加算
                        dr(0).Zandaka += drshokyaku.Zandaka
                        Dim dr1() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & drshokyaku.YosoKbn.Substring(0, drshokyaku.YosoKbn.Length - 6) & "000000' and TokushuLineKbn = 1")
                        If dr1.Length > 0 Then
                            dr1(0).Zandaka -= drshokyaku.Zandaka
                            Dim pcalczan() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & drshokyaku.YosoKbn.Substring(0, drshokyaku.YosoKbn.Length - 1) & "0' ")
                            If pcalczan.Length > 0 Then
                                pcalczan(0).KingakuOutputKbn = False
                            End If
                        End If
                        drshokyaku.Delete()
                    End If
                Next

            ' Setting 2 adds each depreciation row into its parent total and hides that amount
            ' when a root special line exists. Unlike setting 1, the special line's balance is not
            ' adjusted.
            Case "2"
                Dim shokyakuRows() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("BSPLKbn = 'B' AND YosoKbn like '*2'")
                For Each drshokyaku As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In shokyakuRows
                    Dim dr() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & drshokyaku.YosoKbn.Substring(0, drshokyaku.YosoKbn.Length - 1) & "0'")
                    If dr.Length > 0 Then
                        '計となる行へ加算
                        dr(0).Zandaka += drshokyaku.Zandaka
                        Dim dr1() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & drshokyaku.YosoKbn.Substring(0, drshokyaku.YosoKbn.Length - 6) & "000000' and TokushuLineKbn = 1")
                        If dr1.Length > 0 Then
                            Dim pcalczan() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & drshokyaku.YosoKbn.Substring(0, drshokyaku.YosoKbn.Length - 1) & "0' ")
                            If pcalczan.Length > 0 Then
                                pcalczan(0).KingakuOutputKbn = False
                            End If
                        End If
                        drshokyaku.Delete()
                    End If
                Next
        End Select

        '固定資産減損損失利用区分を作成
        kessanGensonSonshitsuKbn = zaiOutputStyle.M_ZaiOutputStyle(0).KessanGensonSonshitsuRuikeigakuKbn

        '固定資産減損損失の計算 開始
        If kessanGensonSonshitsuKbn = True Then

            ' With impairment use on, rows ending in 3 are folded according to the same
            ' fixed-asset setting.
            Select Case kessanKoteiShisanKamokuKbn
                ' Setting 0 adds each impairment row into its sibling with a final 2, for example
                ' 1234563 into 1234562. There is no special-line handling here, and a row with no
                ' sibling is kept.
                Case "0"
                    Dim gensonsonshitsu() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("BSPLKbn = 'B' AND YosoKbn like '*3'")
                    For Each drgenson As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In gensonsonshitsu
                        Dim dr() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & drgenson.YosoKbn.Substring(0, drgenson.YosoKbn.Length - 1) & "2'")

                        If dr.Length > 0 Then
                            '　↑計となる開閉要素の合計を、
                            dr(0).Zandaka += drgenson.Zandaka
                            '　減損損失計上額の行は削除
                            drgenson.Delete()
                        End If
                    Next

                ' RyudoShesan_Genson holds the lump accumulated-depreciation code, and
                ' KoteiShisan_Genson holds the lump impairment code. The first is tried, and the
                ' second is used only when the first is absent.
                Case "1"
                    Dim RyudoShesan_Genson As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.IkkatsuGenkaShokyakuRuikei.ToString(), "0")
                    Dim KoteiShisan_Genson As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.IkkatsuGensonsonshitsuRuikei.ToString(), "0")

                    Dim gensonsonshitsu() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("BSPLKbn = 'B' AND YosoKbn like '*3'")

                    For Each drgenson As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In gensonsonshitsu
                        Dim dr() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & RyudoShesan_Genson & "'")
                        '5263 流動資産へ加算

                        '流動資産減損損失 へ加算
                        If dr.Length > 0 Then
                            ' In either branch the root special line is then reduced by the moved
                            ' amount, and the parent amount is hidden.
                            dr(0).Zandaka += drgenson.Zandaka

                            Dim dr1() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & drgenson.YosoKbn.Substring(0, drgenson.YosoKbn.Length - 6) & "000000' and TokushuLineKbn = 1")
                            '5264 固定資産減損損失特殊行へ加算
                            If dr1.Length > 0 Then
                                dr1(0).Zandaka -= drgenson.Zandaka

                                ' Left with length - 1 yields the same parent code as Substring(0,
                                ' Length - 1) does elsewhere.
                                Dim pcalczan() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & Left(drgenson.YosoKbn.ToString(), drgenson.YosoKbn.Length - 1) & "0' ")
                                If pcalczan.Length > 0 Then
                                    pcalczan(0).KingakuOutputKbn = False
                                End If
                            End If

                            drgenson.Delete()
                        Else
                            '流動資産減損損失がない場合は固定資産減損損失へ加算

                            Dim drkesson() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & KoteiShisan_Genson & "'")
                            ' When neither lump row exists, the impairment row stays undeleted.
                            If drkesson.Length > 0 Then
                                drkesson(0).Zandaka += drgenson.Zandaka

                                Dim dr1() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & drgenson.YosoKbn.Substring(0, drgenson.YosoKbn.Length - 6) & "000000' and TokushuLineKbn = 1")
                                If dr1.Length > 0 Then
                                    dr1(0).Zandaka -= drgenson.Zandaka

                                    Dim pcalczan() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & Left(drgenson.YosoKbn.ToString(), drgenson.YosoKbn.Length - 1) & "0' ")
                                    If pcalczan.Length > 0 Then
                                        pcalczan(0).KingakuOutputKbn = False
                                    End If
                                End If

                                drgenson.Delete()
                            End If

                        End If
                        '5264の(科目別)に表示 し5263を削除 おわり
                    Next


                ' Setting 2 matches depreciation setting 2: the row is added into its parent
                ' total, the parent is hidden when a root special line exists, and the row is
                ' deleted.
                Case "2"
                    Dim gensonsonshitsu() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("BSPLKbn = 'B' AND YosoKbn like '*3'")
                    For Each drgenson As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In gensonsonshitsu
                        Dim dr() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & drgenson.YosoKbn.Substring(0, drgenson.YosoKbn.Length - 1) & "0'")

                        If dr.Length > 0 Then
                            '　↑計となる開閉要素の合計を、
                            dr(0).Zandaka += drgenson.Zandaka
                            '　減損損失特殊行行目の表示
                            Dim dr1() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & Left(drgenson.YosoKbn.ToString(), drgenson.YosoKbn.Length - 6) & "000000' and TokushuLineKbn='1'")
                            If dr1.Length > 0 Then
                                Dim pcalczan() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & drgenson.YosoKbn.Substring(0, drgenson.YosoKbn.Length - 1) & "0' ")
                                If pcalczan.Length > 0 Then
                                    pcalczan(0).KingakuOutputKbn = False
                                End If
                            End If
                            drgenson.Delete()
                        End If
                    Next

            End Select

        Else
            'False の場合
            Select Case kessanKoteiShisanKamokuKbn
                ' With impairment use off, setting 0 runs ProcSosaiKamokuBetsuKojo a third time on
                ' the working table.
                Case "0"
                    '小項目単位でそのまま
                    zaiKessanshoZandakaData = ProcSosaiKamokuBetsuKojo(zaiKessanshoZandakaData)
                ' Setting 1 sends every impairment row only to the lump impairment row, with the
                ' same root special-line reduction as elsewhere; there is no fallback target.
                Case "1"

                    Dim TokubetsuGensonSonshitsuKaiKozou As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.IkkatsuGensonsonshitsuRuikei.ToString(), "0")
                    '5264行目 合計を減損損失特殊行へ加算
                    Dim gensonsonshitsushisan() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("BSPLKbn = 'B' AND YosoKbn like '*3'")
                    For Each drgenson As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In gensonsonshitsushisan

                        Dim dr() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & TokubetsuGensonSonshitsuKaiKozou & "'")
                        If dr.Length > 0 Then
                            '　↑計となる開閉要素の合計を、
                            dr(0).Zandaka += drgenson.Zandaka
                            '　減損損失特殊行行目
                            Dim dr1() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & drgenson.YosoKbn.Substring(0, drgenson.YosoKbn.Length - 6) & "000000' and TokushuLineKbn='1'")
                            If dr1.Length > 0 Then
                                dr1(0).Zandaka -= drgenson.Zandaka
                                '　5263行目非表示
                                Dim pcalczan() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & Left(drgenson.YosoKbn.ToString(), drgenson.YosoKbn.Length - 1) & "0' ")
                                If pcalczan.Length > 0 Then
                                    pcalczan(0).KingakuOutputKbn = False
                                End If
                            End If
                            drgenson.Delete()
                        End If

                    Next

                ' Setting 2 folds rows the same way as in the impairment-on branch, then calls
                ' ChokusetsuKojoChuki for codes ending in 3.
                Case "2"
                    Dim gensonsonshitsu() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("BSPLKbn = 'B' AND YosoKbn like '*3'")
                    For Each drgenson As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In gensonsonshitsu
                        Dim dr() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & drgenson.YosoKbn.Substring(0, drgenson.YosoKbn.Length - 1) & "0'")

                        If dr.Length > 0 Then
                            '　↑計となる開閉要素の合計を、
                            dr(0).Zandaka += drgenson.Zandaka
                            '　減損損失特殊行行目の表示
                            Dim dr1() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & drgenson.YosoKbn.Substring(0, drgenson.YosoKbn.Length - 6) & "000000' and TokushuLineKbn='1'")
                            If dr1.Length > 0 Then
                                Dim pcalczan() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("YosoKbn = '" & drgenson.YosoKbn.Substring(0, drgenson.YosoKbn.Length - 1) & "0' ")
                                If pcalczan.Length > 0 Then
                                    pcalczan(0).KingakuOutputKbn = False
                                End If
                            End If
                            drgenson.Delete()
                        End If

                    Next

                    '減損損失の次に直接減額注記の行を作成
                    sakujoJoken = New System.Text.StringBuilder("BSPLKbn = 'B' AND YosoKbn like '*")

                    ' By the time this filter is built, every impairment row that had a parent
                    ' total has been marked deleted. Only rows whose parent was missing still
                    ' match a default Select.
                    sakujoJoken.Append("3") ' 3全体
                    sakujoJoken.Append("'")
                    ChokusetsuKojoChuki(zaiKessanshoZandakaData.C_ZaiKessanshoZandaka, sakujoJoken.ToString(), True) '第一引数:元データ, 第二引数: 条件　第三引数:区分

            End Select
        End If


        '固定資産減損損失の計算 終了

        '減損損失累計のみ残した時(上の最後のCASE2処理時)の計の計算
        '固定資産減損損失累計行の削除時を行う計の計算
        If kessanGensonSonshitsuKbn = True Then
            ' This call runs for every fixed-asset setting, but only when impairment use is on. It
            ' passes IkkatsuKansetsuKojo exact-code filters for the lump impairment row and the
            ' lump accumulated-depreciation row.
            Dim IkkatsuGensonsonshitsu As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.IkkatsuGensonsonshitsuRuikei.ToString(), "0")
            Dim sakujoJoken1 As System.Text.StringBuilder
            sakujoJoken1 = New System.Text.StringBuilder("BSPLKbn = 'B' AND YosoKbn = '" & IkkatsuGensonsonshitsu & "'")

            Dim IkkatsuKansetsugakuKojoSakugen As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.IkkatsuGenkaShokyakuRuikei.ToString(), "0")
            Dim sakujoJoken2 As System.Text.StringBuilder
            sakujoJoken2 = New System.Text.StringBuilder("BSPLKbn = 'B' AND YosoKbn = '" & IkkatsuKansetsugakuKojoSakugen & "'")

            IkkatsuKansetsuKojo(zaiKessanshoZandakaData.C_ZaiKessanshoZandaka, sakujoJoken1.ToString(), sakujoJoken2.ToString(), True, False)
        End If

        '損益調整の行を処理
        Dim sonnekichoseiYosoKbn As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.SonnekiChosei.ToString(), "1") '表示科目区分
        Dim sonnekichoseiSakujoJoken As System.Text.StringBuilder
        sonnekichoseiSakujoJoken = New System.Text.StringBuilder("YosoKbn = '" & sonnekichoseiYosoKbn & "'")
        Dim sonnekichoseiDrs() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select(sonnekichoseiSakujoJoken.ToString()) '消去対象行
        If sonnekichoseiDrs.Length >= 1 Then
            '範囲内の残高がすべて0なら削除
            Dim rangeSonnekichoseiYosoKbn As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.RangeSonnekiChosei.ToString(), "0")
            Dim rangeJoken As New System.Text.StringBuilder("YosoKbn Like '")
            rangeJoken.Append(rangeSonnekichoseiYosoKbn)
            rangeJoken.Append("*'")
            ' MAX and MIN over the range prefix are both zero only when every Zandaka in the range
            ' is zero. Compute returns DBNull when no row matches, and the value passes through
            ' NullReplace.NDec before the test.
            Dim Max As Decimal = Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec((zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Compute("MAX(Zandaka)", rangeJoken.ToString())))
            Dim Min As Decimal = Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec((zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Compute("MIN(Zandaka)", rangeJoken.ToString())))
            ' When the whole range is zero, the adjustment row is deleted.
            If Max = 0 AndAlso Min = 0 Then
                sonnekichoseiDrs(0).Delete()
            Else '異なる値を持っていたら
                '基準となる売上総損益の行を見つける
                Dim uriageSoSonekiYosoKbn As String = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.UriageSoSoneki.ToString(), "1")
                Dim jyoken As New System.Text.StringBuilder("YosoKbn = '")
                jyoken.Append(uriageSoSonekiYosoKbn)
                jyoken.Append("'")

                '基準行 - 損益調整行 の値を、損益調整行に代入
                Dim uriageSoSonekiRows As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow() = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select(jyoken.ToString())
                If uriageSoSonekiRows.Length > 0 Then
                    ' Otherwise the row becomes gross profit minus its own current value; for
                    ' example, 1,000 and 300 give 700. Because it reads its own balance, running
                    ' this stage twice on one table would give a different result (1,000 - 700 =
                    ' 300). If the gross-profit row is missing, the adjustment row keeps its
                    ' value.
                    sonnekichoseiDrs(0).Zandaka = uriageSoSonekiRows(0).Zandaka - sonnekichoseiDrs(0).Zandaka
                End If
            End If
        End If


        '計算行を通常行に
        Dim drkeisanZans() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.Select("TokushuLineKbn = " & 9)
        For Each zandakaRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In drkeisanZans
            zandakaRow.TokushuLineKbn = 0
        Next

        ' AcceptChanges removes the rows marked deleted and marks the rest Unchanged, so the
        ' returned table carries no RowState trace of this method's edits.
        zaiKessanshoZandakaData.C_ZaiKessanshoZandaka.AcceptChanges()

        ' The caller gets back the object it passed in, unless a ProcSosaiKamokuBetsuKojo call
        ' returned a different one.
        Return zaiKessanshoZandakaData

    End Function


End Class
