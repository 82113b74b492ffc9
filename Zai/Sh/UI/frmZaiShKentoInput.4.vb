' Copies the contents of ZaiShKentouInputResultData objects onto this form's controls. Four
' routines each fill one column of business-result controls, told apart by the suffix 1, 2, 3 or
' 4, from the first row of the results table. Each turns the taxation code into one of three
' option buttons and stores the period number in the matching Kisu field; only the suffix-3
' routine falls back to the client info row when no results row exists. Two routines write a
' notification's status, submission date and application date into cells of shtHonnendoInfo, and
' two more fill the judging-staff combo box and restore the saved review choices. Every routine
' passes any exception to its caller unchanged.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Framework.Data

Partial Public Class frmZaiShKentoInput
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

#Region "小物産企業参照タブ"

    ''' <summary>小物産企業参照・営業成績を表示</summary>
    ''' <param name="shzKomonsakiEigyoSeisekiData">消費税小物産企業参照・営業成績データ</param>
    Private Sub ShowKomonsakiEigyosakiTounen(ByVal shzKomonsakiEigyoSeisekiData As ZaiShKentouInputResultData _
                                             , ByVal shzKomonsakiData As ZaiShKentouInputResultData)

        ' Starts False and is not reassigned in this routine, so the period block guarded by it
        ' below runs whenever a results row exists.
        Dim kisuHenkoFlag As Boolean = False

        ' Fills the suffix-3 column. With a results row it sets the period, dates, taxation
        ' method, business flags, amounts and notes; with no row it falls back to the client info
        ' row from the second argument. Null source values leave the control untouched rather than
        ' cleared, so a control keeps whatever it showed before the call.
        Try
            '消費税の小物産企業参照・営業成績の存在チェック
            If shzKomonsakiEigyoSeisekiData.ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki.Rows.Count > 0 Then

                ' Only row 0 is read; any further rows in the results table are ignored.
                Dim shzKomonsakiEigyoSeisekiRow As CmmKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow = shzKomonsakiEigyoSeisekiData.ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki(0)

                With shzKomonsakiEigyoSeisekiRow
                    '期数が変更されていない時だけ期数と基準期間を設定する
                    If Not kisuHenkoFlag Then
                        '期数
                        txtKi3.Value = .Kisu
                        ' The period number goes into the Kisu3 field as well as the text box,
                        ' just as the other three result routines fill Kisu1, Kisu2 and Kisu4.
                        Kisu3 = .Kisu
                        '事業開始日
                        If Not .IsKishuHidukeNull Then
                            ' A null start or end date leaves the date already in the box, and
                            ' that old end date is what the sixth-flag visibility check below will
                            ' read.
                            txtJi3.DBValue = .KishuHiduke
                        End If
                        '事業終了日
                        If Not .IsKimatsuHidukeNull Then
                            txtItaru3.DBValue = .KimatsuHiduke
                        End If
                        '課税区分
                        If Not .IsKazeiKbnNull Then
                            ' Codes map as "2" to optHonsoku3 and "1" to optKani3; any other
                            ' non-null code, for example "0" or "3", selects optMenzei3. A null
                            ' code leaves all three option buttons as they were.
                            If .KazeiKbn = "2" Then
                                optHonsoku3.Checked = True
                            ElseIf .KazeiKbn = "1" Then
                                optKani3.Checked = True
                            Else
                                optMenzei3.Checked = True
                            End If
                        End If
                        '事業区分1
                        If Not .IsJigyoKbn1Null Then
                            ' Each of the first five business-type flags is copied only when
                            ' non-null; a null flag keeps the box's current check state.
                            chkDai1shu3.Checked = .JigyoKbn1
                        End If
                        '事業区分2
                        If Not .IsJigyoKbn2Null Then
                            chkDai2shu3.Checked = .JigyoKbn2
                        End If
                        '事業区分3
                        If Not .IsJigyoKbn3Null Then
                            chkDai3shu3.Checked = .JigyoKbn3
                        End If
                        '事業区分4
                        If Not .IsJigyoKbn4Null Then
                            chkDai4shu3.Checked = .JigyoKbn4
                        End If
                        '事業区分5
                        If Not .IsJigyoKbn5Null Then
                            chkDai5shu3.Checked = .JigyoKbn5
                        End If
                        '事業区分6
                        chkDai6shu3.Visible = GetDai6shuVisibleValue(txtItaru3.Value, Not .IsJigyoKbn6Null AndAlso .JigyoKbn6)
                        ' Visibility is decided before the check state and uses txtItaru3.Value,
                        ' so the end date must already be assigned above. A null sixth flag is
                        ' passed as False to GetDai6shuVisibleValue but does not change Checked.
                        If Not .IsJigyoKbn6Null Then
                            chkDai6shu3.Checked = .JigyoKbn6
                        End If
                    End If
                    '課税売上高
                    If Not .IsKazeiUriageNull Then
                        ' Amounts go through ZaiShzUICommon.SetValue instead of direct assignment,
                        ' each behind its own null test, so a row with only some amounts filled
                        ' updates only those boxes.
                        ZaiShzUICommon.SetValue(txtKazeiUriage3, .KazeiUriage)
                    End If
                    '課税売上高等計算表における課税売上高
                    If Not .IsKamikiKazeiUriageNull Then
                        ZaiShzUICommon.SetValue(txtKamikiKazeiUriage3, .KamikiKazeiUriage)
                    End If
                    '課税売上高等計算表における給与支払額
                    If Not .IsKamikiKyuyoShiharaiGakuNull Then
                        ZaiShzUICommon.SetValue(txtKamikiKyuyoShiharaiGaku3, .KamikiKyuyoShiharaiGaku)
                    End If
                    '仮受消費税額
                    If Not .IsKariukeShohizeiNull Then
                        ZaiShzUICommon.SetValue(txtKariukeShz3, .KariukeShohizei)
                    End If
                    '課税仕入れ
                    If Not .IsKazeiShiireNull Then
                        ZaiShzUICommon.SetValue(txtKazeiShire3, .KazeiShiire)
                    End If
                    '設備投資
                    If Not .IsSetsubitoshiNull Then
                        ZaiShzUICommon.SetValue(txtSetsubiToshi3, .Setsubitoshi)
                    End If
                    '仮払消費税額
                    If Not .IsKaribaraiShohizeiNull Then
                        ZaiShzUICommon.SetValue(txtKaribaraiShz3, .KaribaraiShohizei)
                    End If
                    '控除対象仕入税額(本則)
                    If Not .IsZeigakuHonsokuNull Then
                        ZaiShzUICommon.SetValue(txtZeigakuHonsoku3, .ZeigakuHonsoku)
                    End If
                    '控除対象仕入税額(簡易)
                    If Not .IsZeigakukaniNull Then
                        ZaiShzUICommon.SetValue(txtZeigakuKani3, .Zeigakukani)
                    End If
                    '特記事項
                    If Not .IsTokkiJikoNull Then
                        ' The notes are assigned to Text directly, not through SetValue like the
                        ' amounts.
                        txtTokkiJiko3.Text = .TokkiJiko
                    End If
                End With
            Else
                ' Reached only when the results table is empty. Row 0 of the client info table is
                ' read without a row count check, so that table must hold at least one row or the
                ' indexer throws.
                Dim shzKomonsakiInfoRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = shzKomonsakiData.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)

                ' Here the business year range supplies the start and end dates and the client's
                ' taxation method (the codes F9's data copy takes from the same column), and nothing
                ' is set for business flags or amounts.
                With shzKomonsakiInfoRow
                    '期数
                    txtKi3.Value = .Kisu
                    '課税区分
                    If Not .IsKazeiKbnNull Then
                        ' Unlike the results branch, the code is compared with the HonzokuKazei
                        ' and KaniKazei members rather than the literals "2" and "1"; any other
                        ' non-null value selects optMenzei3.
                        If .KazeiKbn = HonzokuKazei Then
                            optHonsoku3.Checked = True
                        ElseIf .KazeiKbn = KaniKazei Then
                            optKani3.Checked = True
                        Else
                            optMenzei3.Checked = True
                        End If
                    End If

                    ' Only txtKi3 receives the period number in this branch; the Kisu3 field keeps
                    ' whatever value it held before.
                    If Not .IsFromJigyoNendoNull Then
                        '事業開始日
                        txtJi3.DBValue = .FromJigyoNendo
                    End If

                    ' The end date must be set before the visibility call that follows, which
                    ' reads it back from txtItaru3. In this branch the sixth checkbox's Checked
                    ' state is never set.
                    If Not .IsToJigyoNendoNull Then
                        '事業終了日
                        txtItaru3.DBValue = .ToJigyoNendo
                    End If

                    '事業区分6
                    chkDai6shu3.Visible = GetDai6shuVisibleValue(txtItaru3.Value, .JigyoKbn6)

                End With

            End If
        Catch ex As Exception
            ' Rethrows with the original stack trace; controls filled before the failure keep
            ' their new values.
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Fills the suffix-1 column from row 0 of the results table in the same field order as the
    ''' suffix-3 routine, storing the period in Kisu1. There is no fallback: when the table is
    ''' empty, nothing on the form changes.
    ''' </summary>
    Private Sub ShowKomonsakiEigyosakiZenzennen(ByVal shzKomonsakiEigyoSeisekiData As ZaiShKentouInputResultData)

        Try

            '消費税の小物産企業参照・営業成績の存在チェック

            If shzKomonsakiEigyoSeisekiData.ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki.Rows.Count > 0 Then

                ' Row 0 only; later rows are not looked at.
                Dim shzKomonsakiEigyoSeisekiRow As CmmKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow = shzKomonsakiEigyoSeisekiData.ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki(0)

                With shzKomonsakiEigyoSeisekiRow
                    '期数
                    txtKi1.Value = .Kisu
                    Kisu1 = .Kisu

                    '事業開始日
                    If Not .IsKishuHidukeNull Then
                        txtJi1.DBValue = .KishuHiduke
                    End If
                    '事業終了日
                    If Not .IsKimatsuHidukeNull Then
                        ' If the end date is null, txtItaru1 keeps its earlier value, and the
                        ' sixth-flag visibility check below is then decided from that earlier
                        ' date.
                        txtItaru1.DBValue = .KimatsuHiduke
                    End If
                    '課税区分
                    If Not .IsKazeiKbnNull Then
                        ' Same mapping as the suffix-3 column: "2" selects optHonsoku1, "1"
                        ' optKani1, any other non-null code optMenzei1, and null changes none of
                        ' them.
                        If .KazeiKbn = "2" Then
                            optHonsoku1.Checked = True
                        ElseIf .KazeiKbn = "1" Then
                            optKani1.Checked = True
                        Else
                            optMenzei1.Checked = True
                        End If
                    End If
                    '事業区分1
                    If Not .IsJigyoKbn1Null Then
                        chkDai1shu1.Checked = .JigyoKbn1
                    End If
                    '事業区分2
                    If Not .IsJigyoKbn2Null Then
                        chkDai2shu1.Checked = .JigyoKbn2
                    End If
                    '事業区分3
                    If Not .IsJigyoKbn3Null Then
                        chkDai3shu1.Checked = .JigyoKbn3
                    End If
                    '事業区分4
                    If Not .IsJigyoKbn4Null Then
                        chkDai4shu1.Checked = .JigyoKbn4
                    End If
                    '事業区分5
                    If Not .IsJigyoKbn5Null Then
                        chkDai5shu1.Checked = .JigyoKbn5
                    End If
                    '事業区分6
                    chkDai6shu1.Visible = GetDai6shuVisibleValue(txtItaru1.Value, Not .IsJigyoKbn6Null AndAlso .JigyoKbn6)
                    ' Checked is set only for a non-null flag, after visibility has been decided
                    ' from the end date and the flag.
                    If Not .IsJigyoKbn6Null Then
                        chkDai6shu1.Checked = .JigyoKbn6
                    End If
                    '課税売上高
                    If Not .IsKazeiUriageNull Then
                        ' Each amount is written only when its column is non-null; a null column
                        ' keeps the amount the box already showed.
                        ZaiShzUICommon.SetValue(txtKazeiUriage1, .KazeiUriage)
                    End If
                    '課税売上高等計算表における課税売上高
                    If Not .IsKamikiKazeiUriageNull Then
                        ZaiShzUICommon.SetValue(txtKamikiKazeiUriage1, .KamikiKazeiUriage)
                    End If
                    '課税売上高等計算表における給与支払額
                    If Not .IsKamikiKyuyoShiharaiGakuNull Then
                        ZaiShzUICommon.SetValue(txtKamikiKyuyoShiharaiGaku1, .KamikiKyuyoShiharaiGaku)
                    End If
                    '仮受消費税額
                    If Not .IsKariukeShohizeiNull Then
                        ZaiShzUICommon.SetValue(txtKariukeShz1, .KariukeShohizei)
                    End If
                    '課税仕入れ
                    If Not .IsKazeiShiireNull Then
                        ZaiShzUICommon.SetValue(txtKazeiShire1, .KazeiShiire)
                    End If
                    '設備投資
                    If Not .IsSetsubitoshiNull Then
                        ZaiShzUICommon.SetValue(txtSetsubiToshi1, .Setsubitoshi)
                    End If
                    '仮払消費税額
                    If Not .IsKaribaraiShohizeiNull Then
                        ZaiShzUICommon.SetValue(txtKaribaraiShz1, .KaribaraiShohizei)
                    End If
                    '控除対象仕入税額(本則)
                    If Not .IsZeigakuHonsokuNull Then
                        ZaiShzUICommon.SetValue(txtZeigakuHonsoku1, .ZeigakuHonsoku)
                    End If
                    '控除対象仕入税額(簡易)
                    If Not .IsZeigakukaniNull Then
                        ZaiShzUICommon.SetValue(txtZeigakuKani1, .Zeigakukani)
                    End If
                    '特記事項
                    If Not .IsTokkiJikoNull Then
                        txtTokkiJiko1.Text = .TokkiJiko
                    End If
                End With
            End If

        Catch ex As Exception
            ' Rethrows unchanged, so a partly filled suffix-1 column can remain on screen.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Fills the suffix-2 column, saving the period in Kisu2, by the same steps as the suffix-1
    ''' routine. An empty results table leaves the whole column unchanged.
    ''' </summary>
    Private Sub ShowKomonsakiEigyosakiZennen(ByVal shzKomonsakiEigyoSeisekiData As ZaiShKentouInputResultData)
        Try

            '消費税の小物産企業参照・営業成績の存在チェック
            If shzKomonsakiEigyoSeisekiData.ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki.Rows.Count > 0 Then

                Dim shzKomonsakiEigyoSeisekiRow As CmmKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow = shzKomonsakiEigyoSeisekiData.ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki(0)

                With shzKomonsakiEigyoSeisekiRow
                    '期数
                    txtKi2.Value = .Kisu
                    ' Kisu2 is updated together with txtKi2.
                    Kisu2 = .Kisu

                    '事業開始日
                    If Not .IsKishuHidukeNull Then
                        txtJi2.DBValue = .KishuHiduke
                    End If
                    '事業終了日
                    If Not .IsKimatsuHidukeNull Then
                        txtItaru2.DBValue = .KimatsuHiduke
                    End If
                    '課税区分
                    If Not .IsKazeiKbnNull Then
                        ' "2" selects optHonsoku2, "1" optKani2, any other non-null code
                        ' optMenzei2; a null code keeps the current choice.
                        If .KazeiKbn = "2" Then
                            optHonsoku2.Checked = True
                        ElseIf .KazeiKbn = "1" Then
                            optKani2.Checked = True
                        Else
                            optMenzei2.Checked = True
                        End If
                    End If
                    '事業区分1
                    If Not .IsJigyoKbn1Null Then
                        chkDai1shu2.Checked = .JigyoKbn1
                    End If
                    '事業区分2
                    If Not .IsJigyoKbn2Null Then
                        chkDai2shu2.Checked = .JigyoKbn2
                    End If
                    '事業区分3
                    If Not .IsJigyoKbn3Null Then
                        chkDai3shu2.Checked = .JigyoKbn3
                    End If
                    '事業区分4
                    If Not .IsJigyoKbn4Null Then
                        chkDai4shu2.Checked = .JigyoKbn4
                    End If
                    '事業区分5
                    If Not .IsJigyoKbn5Null Then
                        chkDai5shu2.Checked = .JigyoKbn5
                    End If
                    '事業区分6
                    chkDai6shu2.Visible = GetDai6shuVisibleValue(txtItaru2.Value, Not .IsJigyoKbn6Null AndAlso .JigyoKbn6)
                    ' As in the other columns, visibility uses the end date already in txtItaru2,
                    ' while Checked changes only for a non-null flag.
                    If Not .IsJigyoKbn6Null Then
                        chkDai6shu2.Checked = .JigyoKbn6
                    End If
                    '課税売上高
                    If Not .IsKazeiUriageNull Then
                        ' Null amounts are skipped, not zeroed.
                        ZaiShzUICommon.SetValue(txtKazeiUriage2, .KazeiUriage)
                    End If
                    '課税売上高等計算表における課税売上高
                    If Not .IsKamikiKazeiUriageNull Then
                        ZaiShzUICommon.SetValue(txtKamikiKazeiUriage2, .KamikiKazeiUriage)
                    End If
                    '課税売上高等計算表における給与支払額
                    If Not .IsKamikiKyuyoShiharaiGakuNull Then
                        ZaiShzUICommon.SetValue(txtKamikiKyuyoShiharaiGaku2, .KamikiKyuyoShiharaiGaku)
                    End If
                    '仮受消費税額
                    If Not .IsKariukeShohizeiNull Then
                        ZaiShzUICommon.SetValue(txtKariukeShz2, .KariukeShohizei)
                    End If
                    '課税仕入れ
                    If Not .IsKazeiShiireNull Then
                        ZaiShzUICommon.SetValue(txtKazeiShire2, .KazeiShiire)
                    End If
                    '設備投資
                    If Not .IsSetsubitoshiNull Then
                        ZaiShzUICommon.SetValue(txtSetsubiToshi2, .Setsubitoshi)
                    End If
                    '仮払消費税額
                    If Not .IsKaribaraiShohizeiNull Then
                        ZaiShzUICommon.SetValue(txtKaribaraiShz2, .KaribaraiShohizei)
                    End If
                    '控除対象仕入税額(本則)
                    If Not .IsZeigakuHonsokuNull Then
                        ZaiShzUICommon.SetValue(txtZeigakuHonsoku2, .ZeigakuHonsoku)
                    End If
                    '控除対象仕入税額(簡易)
                    If Not .IsZeigakukaniNull Then
                        ZaiShzUICommon.SetValue(txtZeigakuKani2, .Zeigakukani)
                    End If
                    '特記事項
                    If Not .IsTokkiJikoNull Then
                        ' Null notes leave the existing text in txtTokkiJiko2.
                        txtTokkiJiko2.Text = .TokkiJiko
                    End If
                End With
            End If

        Catch ex As Exception
            ' Rethrows unchanged to the caller.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Fills the suffix-4 column, saving the period in Kisu4, by the same steps as the suffix-1 and
    ''' suffix-2 routines; it has no fallback for an empty results table.
    ''' </summary>
    Private Sub ShowKomonsakiEigyosakiYokunen(ByVal shzKomonsakiEigyoSeisekiData As ZaiShKentouInputResultData)
        Try

            '消費税の小物産企業参照・営業成績の存在チェック

            If shzKomonsakiEigyoSeisekiData.ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki.Rows.Count > 0 Then

                Dim shzKomonsakiEigyoSeisekiRow As CmmKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow = shzKomonsakiEigyoSeisekiData.ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki(0)

                With shzKomonsakiEigyoSeisekiRow
                    '期数 
                    txtKi4.Value = .Kisu
                    ' Kisu4 is updated together with txtKi4.
                    Kisu4 = .Kisu

                    '事業開始日
                    If Not .IsKishuHidukeNull Then
                        txtJi4.DBValue = .KishuHiduke
                    End If
                    '事業終了日
                    If Not .IsKimatsuHidukeNull Then
                        txtItaru4.DBValue = .KimatsuHiduke
                    End If
                    '課税区分
                    If Not .IsKazeiKbnNull Then
                        ' "2" selects optHonsoku4 and "1" optKani4; any other non-null code
                        ' selects optMenzei4.
                        If .KazeiKbn = "2" Then
                            optHonsoku4.Checked = True
                        ElseIf .KazeiKbn = "1" Then
                            optKani4.Checked = True
                        Else
                            optMenzei4.Checked = True
                        End If
                    End If
                    '事業区分1
                    If Not .IsJigyoKbn1Null Then
                        chkDai1shu4.Checked = .JigyoKbn1
                    End If
                    '事業区分2
                    If Not .IsJigyoKbn2Null Then
                        chkDai2shu4.Checked = .JigyoKbn2
                    End If
                    '事業区分3
                    If Not .IsJigyoKbn3Null Then
                        chkDai3shu4.Checked = .JigyoKbn3
                    End If
                    '事業区分4
                    If Not .IsJigyoKbn4Null Then
                        chkDai4shu4.Checked = .JigyoKbn4
                    End If
                    '事業区分5
                    If Not .IsJigyoKbn5Null Then
                        chkDai5shu4.Checked = .JigyoKbn5
                    End If
                    '事業区分6
                    chkDai6shu4.Visible = GetDai6shuVisibleValue(txtItaru4.Value, Not .IsJigyoKbn6Null AndAlso .JigyoKbn6)
                    ' Runs after the visibility call so that the decision, made from txtItaru4 and
                    ' the flag, comes first; a null flag leaves Checked unchanged.
                    If Not .IsJigyoKbn6Null Then
                        chkDai6shu4.Checked = .JigyoKbn6
                    End If
                    '課税売上高
                    If Not .IsKazeiUriageNull Then
                        ' Each amount is written through SetValue only when non-null.
                        ZaiShzUICommon.SetValue(txtKazeiUriage4, .KazeiUriage)
                    End If
                    '課税売上高等計算表における課税売上高
                    If Not .IsKamikiKazeiUriageNull Then
                        ZaiShzUICommon.SetValue(txtKamikiKazeiUriage4, .KamikiKazeiUriage)
                    End If
                    '課税売上高等計算表における給与支払額
                    If Not .IsKamikiKyuyoShiharaiGakuNull Then
                        ZaiShzUICommon.SetValue(txtKamikiKyuyoShiharaiGaku4, .KamikiKyuyoShiharaiGaku)
                    End If
                    '仮受消費税額
                    If Not .IsKariukeShohizeiNull Then
                        ZaiShzUICommon.SetValue(txtKariukeShz4, .KariukeShohizei)
                    End If
                    '課税仕入れ
                    If Not .IsKazeiShiireNull Then
                        ZaiShzUICommon.SetValue(txtKazeiShire4, .KazeiShiire)
                    End If
                    '設備投資
                    If Not .IsSetsubitoshiNull Then
                        ZaiShzUICommon.SetValue(txtSetsubiToshi4, .Setsubitoshi)
                    End If
                    '仮払消費税額
                    If Not .IsKaribaraiShohizeiNull Then
                        ZaiShzUICommon.SetValue(txtKaribaraiShz4, .KaribaraiShohizei)
                    End If
                    '控除対象仕入税額(本則)
                    If Not .IsZeigakuHonsokuNull Then
                        ZaiShzUICommon.SetValue(txtZeigakuHonsoku4, .ZeigakuHonsoku)
                    End If
                    '控除対象仕入税額(簡易)
                    If Not .IsZeigakukaniNull Then
                        ZaiShzUICommon.SetValue(txtZeigakuKani4, .Zeigakukani)
                    End If
                    '特記事項
                    If Not .IsTokkiJikoNull Then
                        txtTokkiJiko4.Text = .TokkiJiko
                    End If
                End With
            End If

        Catch ex As Exception
            ' Rethrows unchanged to the caller.
            Throw
        End Try
    End Sub

#End Region

#Region "届出書の情報の参照表示"
    ''' <summary>消費税課税事業者選択届出書を表示</summary>
    ''' <param name="shzTodokedeshoData">消費税の届出書データ</param>
    Private Sub ShowShzKazeiJigyoshaSentakuTodokedesho(ByVal shzTodokedeshoData As ZaiShKentouInputResultData)
        ' Fills the shtHonnendoInfo cells indexed (1,0), (2,0) and (3,0) with the status text,
        ' submission date and application date. Only row 0 of the notification table is compared
        ' with ShzKazeiJigyoshaSentakuTodokedesho, so a matching notification stored in a later
        ' row still shows Hutekiyo.
        Try
            '消費税課税事業者選択届出書データの存在チェック
            If shzTodokedeshoData.ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfo.Rows.Count > 0 Then

                Dim shzKomonsakiShohizeiTodokeInfoRow As CmmKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfoRow _
                    = shzTodokedeshoData.ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfo(0)

                With shzKomonsakiShohizeiTodokeInfoRow

                    '消費税課税事業者選択届出書が提出されている場合、適用をセル表示する
                    If .TodokedeName = ShzKazeiJigyoshaSentakuTodokedesho Then
                        shtHonnendoInfo(1, 0).Text = Tekiyo
                    Else
                        ' Any name other than the constant gives Hutekiyo, yet the submission and
                        ' application dates are still copied from the same row in both cases.
                        shtHonnendoInfo(1, 0).Text = Hutekiyo
                    End If

                    '提出日を設定する
                    shtHonnendoInfo(2, 0).Value = .TeishutsuDate
                    '適用日を設定する
                    shtHonnendoInfo(3, 0).Value = .TekiyoDate

                End With
            Else
                'セルをクリアする
                shtHonnendoInfo(1, 0).Text = Nothing
                ' With no row, the status text and both dates are reset to Nothing, so values from
                ' an earlier call do not stay on the sheet.
                shtHonnendoInfo(2, 0).Value = Nothing
                shtHonnendoInfo(3, 0).Value = Nothing
            End If
        Catch ex As Exception
            ' Rethrows unchanged to the caller.
            Throw
        End Try
    End Sub


    ''' <summary>簡易課税制度選択届出書を表示</summary>
    ''' <param name="shzTodokedeshoData">消費税の届出書データ</param>
    Private Sub ShowShzKaniKazeiseidoSentakuTodokedesho(ByVal shzTodokedeshoData As ZaiShKentouInputResultData)
        ' Same steps as the routine above, but it compares with
        ' ShzKaniKazeiSeidoSentakuTodokedesho and writes the cells indexed (1,1), (2,1) and (3,1).
        ' The two notifications share first indexes 1 to 3 and differ only in the second index.
        Try
            '簡易課税制度選択届出書データの存在チェック
            If shzTodokedeshoData.ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfo.Rows.Count > 0 Then

                Dim shzKomonsakiShohizeiTodokeInfoRow As CmmKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfoRow _
                    = shzTodokedeshoData.ShzKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfo(0)

                With shzKomonsakiShohizeiTodokeInfoRow

                    '簡易課税制度選択届出書が提出されている場合、適用をセル表示する
                    If .TodokedeName = ShzKaniKazeiSeidoSentakuTodokedesho Then
                        ' Only an exact match of row 0's name gives Tekiyo.
                        shtHonnendoInfo(1, 1).Text = Tekiyo
                    Else
                        ' The dates below are copied whichever status text was chosen.
                        shtHonnendoInfo(1, 1).Text = Hutekiyo
                    End If

                    '提出日を設定する
                    shtHonnendoInfo(2, 1).Value = .TeishutsuDate
                    '適用日を設定する
                    shtHonnendoInfo(3, 1).Value = .TekiyoDate

                End With
            Else
                'セルをクリアする
                shtHonnendoInfo(1, 1).Text = Nothing
                ' Both date cells are cleared along with the status so the second index stays
                ' blank as a whole.
                shtHonnendoInfo(2, 1).Value = Nothing
                shtHonnendoInfo(3, 1).Value = Nothing
            End If
        Catch ex As Exception
            ' Rethrows unchanged to the caller.
            Throw
        End Try
    End Sub
#End Region

    ''' <summary>判定担当者の候補に職員を設定</summary>
    ''' <param name="shzShokuinData">消費税の職員データ</param>
    Private Sub SetShokuinInfo(ByVal shzShokuinData As ZaiShKentouInputResultData)
        ' Rebuilds the judging-staff list: the combo is cleared, then each staff row with a
        ' non-null name is appended in table order. Names are added as they are, so two rows with
        ' the same name give two identical entries, and an empty table adds nothing after the
        ' clear.
        Try
            ' Clear runs before the row count test, so it happens even when no staff rows come
            ' back.
            cboHanteiTanto.Clear()
            If shzShokuinData.ShzShokuinInfoData.M_CmmShokuinInfo.Rows.Count > 0 Then
                For Each shzShokuinRow As CmmShokuinInfoData.M_CmmShokuinInfoRow In shzShokuinData.ShzShokuinInfoData.M_CmmShokuinInfo.Rows

                    ' Rows with a null name are skipped instead of being added as blank entries.
                    If Not shzShokuinRow.IsShokuinNameNull Then
                        cboHanteiTanto.Items.Add(shzShokuinRow.ShokuinName)
                    End If

                Next

            End If

        Catch ex As Exception
            ' Rethrows unchanged to the caller.
            Throw
        End Try
    End Sub

    ''' <summary>内容確認情報を表示</summary>
    ''' <param name="shzKentoInfoData">消費税の内容確認データ</param>
    Private Sub ShowShzKentoInfo(ByVal shzKentoInfoData As ZaiShKentouInputResultData)
        ' Restores the saved review choices from row 0 of T_ShzKentoInfo: the judging-staff name
        ' goes into the combo text, and YohiKbn selects optYo or optHi. An empty table or a null
        ' column leaves the matching controls as they were.
        Try

            If shzKentoInfoData.ShzKentoInfoData.T_ShzKentoInfo.Rows.Count > 0 Then

                Dim shzKentoInfoRow As ZaiShKentoInfoData.T_ShzKentoInfoRow = shzKentoInfoData.ShzKentoInfoData.T_ShzKentoInfo(0)

                With shzKentoInfoRow
                    '判定担当者
                    If Not .IsHanteiTantoshaNull Then
                        ' Assigns Text directly; no check is made that the name is among the
                        ' entries added by SetShokuinInfo.
                        cboHanteiTanto.Text = .HanteiTantosha
                    End If
                    '要否(簡易課税)
                    If Not .IsYohiKbnNull Then
                        ' True selects optYo and False selects optHi; a null value selects neither
                        ' and keeps the current choice.
                        If .YohiKbn Then
                            optYo.Checked = True
                        Else
                            optHi.Checked = True
                        End If
                    End If
                End With
            End If
        Catch ex As Exception
            ' Rethrows unchanged to the caller.
            Throw
        End Try
    End Sub

End Class
