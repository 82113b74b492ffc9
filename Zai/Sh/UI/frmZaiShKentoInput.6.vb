' Merges the period figures typed into this form's four numbered input sets into the client's
' sales-performance dataset returned by the business-logic gateway. SetKomonsakiEigyosaki first
' loads the current dataset for Me.UserContext. It then walks the input sets in order 1 to 4,
' skipping any whose period number is not above zero. For each remaining set, it either overwrites
' the rows already holding that period number or appends a new typed row, depending on what
' CheckKisu reports for the dataset as it stands at that moment. Every written row is stamped with
' the office ID, the client's NaibuID and the user ID from UserContext, so that context must be
' filled before the call; the merged dataset is returned and nothing is written back through the
' gateway here.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library


Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.MultiRow
Imports Infragistics.Win.UltraWinEditors
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

'===================================================================================================
'   部分クラス宣言 : 建登入力フォーム
'---------------------------------------------------------------------------------------------------
Partial Public Class frmZaiShKentoInput
    Inherits Framework.UI.FormBase

    '
    '顧問先営業成績情報データの作成
    '
    Private Function SetKomonsakiEigyosaki() As Fw.Data.CmmKomonsakiEigyoSeisekiData

        ' The four blocks below are the same logic bound to controls with the suffixes 1 to 4. A
        ' new column or rule has to be added to all eight assignment lists (the overwrite and the
        ' append branch of every block), or the periods will be written differently depending on
        ' which input set and branch they went through.
        Try

            '顧問先営業成績情報データ（結果データ）
            Dim result As New Fw.Data.CmmKomonsakiEigyoSeisekiData
            '台帳情報ビジネスロジックデータ
            Dim resultDataKentou As New ZaiShKentouInputResultData
            '台帳情報ビジネスロジック
            Dim kentouBLogic As New Sh.UI.ServiceGateway.ZaiShKentouInputBusinessLogicGW
            '期数
            Dim Kisu As Integer

            '顧問先営業成績情報を取得
            result = kentouBLogic.GetKomonsakiEigyoSeisekiData(Me.UserContext)

            Dim OptionLicenseKbn As FwkConst.OptionLicenceKbn

            OptionLicenseKbn = ZaiFwUIUtil.GetCmmOptionLicense(UserContext, "Ver27")

            '1期目の更新
            Kisu = NullReplace.NInt(txtKi1.Value)
            '行が追加されていない場合は行を追加
            If Kisu > 0 Then
                ' A False result from CheckKisu overwrites, in place, the rows already holding
                ' this period number; any other result appends a new row. The check runs against
                ' result as already changed by earlier blocks. So a period number repeated in two
                ' input sets is handled against the first set's output, and in the overwrite
                ' branch the later set's values win.
                If CheckKisu(result, Kisu) = False Then
                    Dim dr As DataRow()
                    ' The filter text is built from the integer, so period 3 gives "Kisu=3".
                    ' Select returns every matching row; if none match, the loop body never runs
                    ' and only AcceptChanges below has an effect.
                    dr = result.Tables(0).Select(String.Format("Kisu={0}", Kisu))
                    For i As Integer = 0 To dr.Length - 1
                        ' Key columns are rewritten even on matched rows, so each updated row ends
                        ' up tied to the current office, client and period whatever the gateway
                        ' returned for them.
                        dr(i).Item("JimushoID") = Me.UserContext.JimushoID
                        dr(i).Item("NaibuID") = Me.UserContext.Komonsaki.NaibuID
                        dr(i).Item("Kisu") = Kisu

                        ' The start date is written only when the control's Value is not Nothing;
                        ' otherwise the matched row keeps the date it already had. DirectCast
                        ' needs a boxed Date, and any other type throws, which the Catch below
                        ' rethrows.
                        If txtJi1.Value <> Nothing Then
                            dr(i).Item("KishuHiduke") = DirectCast(txtJi1.Value, Date)
                        End If
                        If txtItaru1.Value <> Nothing Then
                            dr(i).Item("KimatsuHiduke") = DirectCast(txtItaru1.Value, Date)
                        End If
                        ' The two option buttons map to a three-way code: Honsoku checked gives
                        ' "2", Kani checked gives "1", and neither checked gives "0". Honsoku is
                        ' tested first, so it takes precedence.
                        If optHonsoku1.Checked Then
                            dr(i).Item("KazeiKbn") = "2"
                        ElseIf optKani1.Checked Then
                            dr(i).Item("KazeiKbn") = "1"
                        Else
                            dr(i).Item("KazeiKbn") = "0"
                        End If
                        ' Each of the six checkboxes is stored as its own Boolean column, with
                        ' chkDai1shu to chkDai6shu feeding JigyoKbn1 to JigyoKbn6 in the same
                        ' order.
                        dr(i).Item("JigyoKbn1") = chkDai1shu1.Checked
                        dr(i).Item("JigyoKbn2") = chkDai2shu1.Checked
                        dr(i).Item("JigyoKbn3") = chkDai3shu1.Checked
                        dr(i).Item("JigyoKbn4") = chkDai4shu1.Checked
                        dr(i).Item("JigyoKbn5") = chkDai5shu1.Checked
                        dr(i).Item("JigyoKbn6") = chkDai6shu1.Checked
                        ' Amount fields pass through NullReplace.NDec, so the columns receive its
                        ' Decimal result rather than the raw control Value.
                        dr(i).Item("KazeiUriage") = NullReplace.NDec(txtKazeiUriage1.Value)
                        dr(i).Item("KamikiKazeiUriage") = NullReplace.NDec(txtKamikiKazeiUriage1.Value)
                        dr(i).Item("KamikiKyuyoShiharaiGaku") = NullReplace.NDec(txtKamikiKyuyoShiharaiGaku1.Value)
                        dr(i).Item("KariukeShohizei") = NullReplace.NDec(txtKariukeShz1.Value)
                        dr(i).Item("KazeiShiire") = NullReplace.NDec(txtKazeiShire1.Value)
                        dr(i).Item("Setsubitoshi") = NullReplace.NDec(txtSetsubiToshi1.Value)

                        dr(i).Item("KaribaraiShohizei") = NullReplace.NDec(txtKaribaraiShz1.Value)
                        dr(i).Item("ZeigakuHonsoku") = NullReplace.NDec(txtZeigakuHonsoku1.Value)
                        dr(i).Item("Zeigakukani") = NullReplace.NDec(txtZeigakuKani1.Value)

                        ' The note is read from Text, not Value, and is stored as typed, with no
                        ' conversion.
                        dr(i).Item("TokkiJiko") = txtTokkiJiko1.Text
                        ' Records who made this edit, taken from the logged-in user on
                        ' UserContext.
                        dr(i).Item("LastUpdateUserID") = UserContext.User.UserID
                    Next
                    ' AcceptChanges acts on the whole first table, not only the rows edited above.
                    ' The overwritten rows, and any row appended by an earlier block, lose their
                    ' Modified or Added state and become Unchanged, so code that later inspects
                    ' row state sees them as unchanged.
                    result.Tables(0).AcceptChanges()
                Else
                    Dim row As CmmKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow
                    ' NewM_CmmKomonsakiEigyoSeisekiRow only creates a detached row with the
                    ' table's schema. It joins the table only when
                    ' AddM_CmmKomonsakiEigyoSeisekiRow is called at the end of this branch, so an
                    ' exception before that leaves the table without it.
                    row = result.M_CmmKomonsakiEigyoSeiseki.NewM_CmmKomonsakiEigyoSeisekiRow

                    With row
                        .JimushoID = Me.UserContext.JimushoID
                        .NaibuID = Me.UserContext.Komonsaki.NaibuID
                        .Kisu = Kisu

                        ' On a new row, an empty date control means no assignment is made, so the
                        ' column keeps whatever default the table schema gives it.
                        If txtJi1.Value <> Nothing Then
                            .KishuHiduke = DirectCast(txtJi1.Value, Date)
                        End If
                        If txtItaru1.Value <> Nothing Then
                            .KimatsuHiduke = DirectCast(txtItaru1.Value, Date)
                        End If
                        ' Same three-way code as the overwrite branch. Both branches must stay in
                        ' step, because which branch runs depends on CheckKisu, not on anything
                        ' the user chose.
                        If optHonsoku1.Checked Then
                            .KazeiKbn = "2"
                        ElseIf optKani1.Checked Then
                            .KazeiKbn = "1"
                        Else
                            .KazeiKbn = "0"
                        End If
                        .JigyoKbn1 = chkDai1shu1.Checked
                        .JigyoKbn2 = chkDai2shu1.Checked
                        .JigyoKbn3 = chkDai3shu1.Checked
                        .JigyoKbn4 = chkDai4shu1.Checked
                        .JigyoKbn5 = chkDai5shu1.Checked
                        .JigyoKbn6 = chkDai6shu1.Checked
                        .KazeiUriage = NullReplace.NDec(txtKazeiUriage1.Value)
                        .KamikiKazeiUriage = NullReplace.NDec(txtKamikiKazeiUriage1.Value)
                        .KamikiKyuyoShiharaiGaku = NullReplace.NDec(txtKamikiKyuyoShiharaiGaku1.Value)
                        .KariukeShohizei = NullReplace.NDec(txtKariukeShz1.Value)
                        .KazeiShiire = NullReplace.NDec(txtKazeiShire1.Value)
                        .Setsubitoshi = NullReplace.NDec(txtSetsubiToshi1.Value)

                        .KaribaraiShohizei = NullReplace.NDec(txtKaribaraiShz1.Value)
                        .ZeigakuHonsoku = NullReplace.NDec(txtZeigakuHonsoku1.Value)
                        .Zeigakukani = NullReplace.NDec(txtZeigakuKani1.Value)

                        .TokkiJiko = txtTokkiJiko1.Text
                        .LastUpdateUserID = UserContext.User.UserID

                    End With
                    ' Adding the row puts it in the Added state. It keeps that state only until a
                    ' later block of this method reaches AcceptChanges in its overwrite branch.
                    result.M_CmmKomonsakiEigyoSeiseki.AddM_CmmKomonsakiEigyoSeisekiRow(row)

                End If
            End If
            '2期目の更新
            Kisu = NullReplace.NInt(txtKi2.Value)
            '行が追加されていない場合は行を追加
            If Kisu > 0 Then
                ' Period 2 repeats the period 1 logic with the controls ending in 2. The dataset
                ' passed to CheckKisu now includes whatever the period 1 block changed or
                ' appended.
                If CheckKisu(result, Kisu) = False Then
                    Dim dr As DataRow()
                    ' Example: txtKi2 holding 5 gives the filter "Kisu=5", and rows for other
                    ' periods are left untouched.
                    dr = result.Tables(0).Select(String.Format("Kisu={0}", Kisu))
                    For i As Integer = 0 To dr.Length - 1
                        dr(i).Item("JimushoID") = Me.UserContext.JimushoID
                        dr(i).Item("NaibuID") = Me.UserContext.Komonsaki.NaibuID
                        dr(i).Item("Kisu") = Kisu

                        ' As for period 1, an empty start date leaves the stored value as it was,
                        ' while a non-Date value throws.
                        If txtJi2.Value <> Nothing Then
                            dr(i).Item("KishuHiduke") = DirectCast(txtJi2.Value, Date)
                        End If
                        If txtItaru2.Value <> Nothing Then
                            dr(i).Item("KimatsuHiduke") = DirectCast(txtItaru2.Value, Date)
                        End If
                        ' The code "2", "1" or "0" comes from optHonsoku2 and optKani2, in that
                        ' order of precedence.
                        If optHonsoku2.Checked Then
                            dr(i).Item("KazeiKbn") = "2"
                        ElseIf optKani2.Checked Then
                            dr(i).Item("KazeiKbn") = "1"
                        Else
                            dr(i).Item("KazeiKbn") = "0"
                        End If
                        dr(i).Item("JigyoKbn1") = chkDai1shu2.Checked
                        dr(i).Item("JigyoKbn2") = chkDai2shu2.Checked
                        dr(i).Item("JigyoKbn3") = chkDai3shu2.Checked
                        dr(i).Item("JigyoKbn4") = chkDai4shu2.Checked
                        dr(i).Item("JigyoKbn5") = chkDai5shu2.Checked
                        dr(i).Item("JigyoKbn6") = chkDai6shu2.Checked
                        dr(i).Item("KazeiUriage") = NullReplace.NDec(txtKazeiUriage2.Value)
                        dr(i).Item("KamikiKazeiUriage") = NullReplace.NDec(txtKamikiKazeiUriage2.Value)
                        dr(i).Item("KamikiKyuyoShiharaiGaku") = NullReplace.NDec(txtKamikiKyuyoShiharaiGaku2.Value)
                        dr(i).Item("KariukeShohizei") = NullReplace.NDec(txtKariukeShz2.Value)
                        dr(i).Item("KazeiShiire") = NullReplace.NDec(txtKazeiShire2.Value)
                        dr(i).Item("Setsubitoshi") = NullReplace.NDec(txtSetsubiToshi2.Value)

                        dr(i).Item("KaribaraiShohizei") = NullReplace.NDec(txtKaribaraiShz2.Value)
                        dr(i).Item("ZeigakuHonsoku") = NullReplace.NDec(txtZeigakuHonsoku2.Value)
                        dr(i).Item("Zeigakukani") = NullReplace.NDec(txtZeigakuKani2.Value)

                        dr(i).Item("TokkiJiko") = txtTokkiJiko2.Text
                        dr(i).Item("LastUpdateUserID") = UserContext.User.UserID
                    Next
                    ' Resets row state for the whole table again, including any row appended by
                    ' the period 1 block.
                    result.Tables(0).AcceptChanges()
                Else
                    Dim row As CmmKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow
                    ' Append branch for period 2. Key columns come from UserContext exactly as in
                    ' the overwrite branch.
                    row = result.M_CmmKomonsakiEigyoSeiseki.NewM_CmmKomonsakiEigyoSeisekiRow

                    With row
                        .JimushoID = Me.UserContext.JimushoID
                        .NaibuID = Me.UserContext.Komonsaki.NaibuID
                        .Kisu = Kisu

                        If txtJi2.Value <> Nothing Then
                            .KishuHiduke = DirectCast(txtJi2.Value, Date)
                        End If
                        If txtItaru2.Value <> Nothing Then
                            .KimatsuHiduke = DirectCast(txtItaru2.Value, Date)
                        End If
                        If optHonsoku2.Checked Then
                            .KazeiKbn = "2"
                        ElseIf optKani2.Checked Then
                            .KazeiKbn = "1"
                        Else
                            .KazeiKbn = "0"
                        End If
                        .JigyoKbn1 = chkDai1shu2.Checked
                        .JigyoKbn2 = chkDai2shu2.Checked
                        .JigyoKbn3 = chkDai3shu2.Checked
                        .JigyoKbn4 = chkDai4shu2.Checked
                        .JigyoKbn5 = chkDai5shu2.Checked
                        .JigyoKbn6 = chkDai6shu2.Checked
                        .KazeiUriage = NullReplace.NDec(txtKazeiUriage2.Value)
                        .KamikiKazeiUriage = NullReplace.NDec(txtKamikiKazeiUriage2.Value)
                        .KamikiKyuyoShiharaiGaku = NullReplace.NDec(txtKamikiKyuyoShiharaiGaku2.Value)
                        .KariukeShohizei = NullReplace.NDec(txtKariukeShz2.Value)
                        .KazeiShiire = NullReplace.NDec(txtKazeiShire2.Value)
                        .Setsubitoshi = NullReplace.NDec(txtSetsubiToshi2.Value)

                        .KaribaraiShohizei = NullReplace.NDec(txtKaribaraiShz2.Value)
                        .ZeigakuHonsoku = NullReplace.NDec(txtZeigakuHonsoku2.Value)
                        .Zeigakukani = NullReplace.NDec(txtZeigakuKani2.Value)

                        .TokkiJiko = txtTokkiJiko2.Text
                        .LastUpdateUserID = UserContext.User.UserID

                    End With
                    ' Once added, the period 2 row is part of result, so the period 3 and 4 checks
                    ' see it.
                    result.M_CmmKomonsakiEigyoSeiseki.AddM_CmmKomonsakiEigyoSeisekiRow(row)

                End If
            End If
            '3期目の更新
            Kisu = NullReplace.NInt(txtKi3.Value)
            '行が追加されていない場合は行を追加
            If Kisu > 0 Then
                ' Period 3 reads only the controls ending in 3; txtKi3 at zero or below sends
                ' control straight to period 4.
                If CheckKisu(result, Kisu) = False Then
                    Dim dr As DataRow()
                    ' The filter still matches on the period number alone, so rows carrying
                    ' another office or client but the same period number would also be selected
                    ' and then restamped with the current IDs.
                    dr = result.Tables(0).Select(String.Format("Kisu={0}", Kisu))
                    For i As Integer = 0 To dr.Length - 1
                        dr(i).Item("JimushoID") = Me.UserContext.JimushoID
                        dr(i).Item("NaibuID") = Me.UserContext.Komonsaki.NaibuID
                        dr(i).Item("Kisu") = Kisu

                        If txtJi3.Value <> Nothing Then
                            dr(i).Item("KishuHiduke") = DirectCast(txtJi3.Value, Date)
                        End If
                        If txtItaru3.Value <> Nothing Then
                            dr(i).Item("KimatsuHiduke") = DirectCast(txtItaru3.Value, Date)
                        End If
                        ' Honsoku is tested before Kani here too, keeping the same precedence as
                        ' the other periods.
                        If optHonsoku3.Checked Then
                            dr(i).Item("KazeiKbn") = "2"
                        ElseIf optKani3.Checked Then
                            dr(i).Item("KazeiKbn") = "1"
                        Else
                            dr(i).Item("KazeiKbn") = "0"
                        End If
                        dr(i).Item("JigyoKbn1") = chkDai1shu3.Checked
                        dr(i).Item("JigyoKbn2") = chkDai2shu3.Checked
                        dr(i).Item("JigyoKbn3") = chkDai3shu3.Checked
                        dr(i).Item("JigyoKbn4") = chkDai4shu3.Checked
                        dr(i).Item("JigyoKbn5") = chkDai5shu3.Checked
                        dr(i).Item("JigyoKbn6") = chkDai6shu3.Checked
                        dr(i).Item("KazeiUriage") = NullReplace.NDec(txtKazeiUriage3.Value)
                        dr(i).Item("KamikiKazeiUriage") = NullReplace.NDec(txtKamikiKazeiUriage3.Value)
                        dr(i).Item("KamikiKyuyoShiharaiGaku") = NullReplace.NDec(txtKamikiKyuyoShiharaiGaku3.Value)
                        dr(i).Item("KariukeShohizei") = NullReplace.NDec(txtKariukeShz3.Value)
                        dr(i).Item("KazeiShiire") = NullReplace.NDec(txtKazeiShire3.Value)
                        dr(i).Item("Setsubitoshi") = NullReplace.NDec(txtSetsubiToshi3.Value)

                        dr(i).Item("KaribaraiShohizei") = NullReplace.NDec(txtKaribaraiShz3.Value)
                        dr(i).Item("ZeigakuHonsoku") = NullReplace.NDec(txtZeigakuHonsoku3.Value)
                        dr(i).Item("Zeigakukani") = NullReplace.NDec(txtZeigakuKani3.Value)

                        dr(i).Item("TokkiJiko") = txtTokkiJiko3.Text
                        dr(i).Item("LastUpdateUserID") = UserContext.User.UserID
                    Next
                    ' Any rows appended by periods 1 and 2 become Unchanged at this point if
                    ' period 3 takes the overwrite branch.
                    result.Tables(0).AcceptChanges()
                Else
                    Dim row As CmmKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow
                    ' Append branch for period 3, filled from the same control set as the
                    ' overwrite branch above it.
                    row = result.M_CmmKomonsakiEigyoSeiseki.NewM_CmmKomonsakiEigyoSeisekiRow

                    With row
                        .JimushoID = Me.UserContext.JimushoID
                        .NaibuID = Me.UserContext.Komonsaki.NaibuID
                        .Kisu = Kisu

                        ' A missing end date on txtItaru3 is treated the same way as a missing
                        ' start date: no assignment at all.
                        If txtJi3.Value <> Nothing Then
                            .KishuHiduke = DirectCast(txtJi3.Value, Date)
                        End If
                        If txtItaru3.Value <> Nothing Then
                            .KimatsuHiduke = DirectCast(txtItaru3.Value, Date)
                        End If
                        If optHonsoku3.Checked Then
                            .KazeiKbn = "2"
                        ElseIf optKani3.Checked Then
                            .KazeiKbn = "1"
                        Else
                            .KazeiKbn = "0"
                        End If
                        .JigyoKbn1 = chkDai1shu3.Checked
                        .JigyoKbn2 = chkDai2shu3.Checked
                        .JigyoKbn3 = chkDai3shu3.Checked
                        .JigyoKbn4 = chkDai4shu3.Checked
                        .JigyoKbn5 = chkDai5shu3.Checked
                        .JigyoKbn6 = chkDai6shu3.Checked
                        .KazeiUriage = NullReplace.NDec(txtKazeiUriage3.Value)
                        .KamikiKazeiUriage = NullReplace.NDec(txtKamikiKazeiUriage3.Value)
                        .KamikiKyuyoShiharaiGaku = NullReplace.NDec(txtKamikiKyuyoShiharaiGaku3.Value)
                        .KariukeShohizei = NullReplace.NDec(txtKariukeShz3.Value)
                        .KazeiShiire = NullReplace.NDec(txtKazeiShire3.Value)
                        .Setsubitoshi = NullReplace.NDec(txtSetsubiToshi3.Value)

                        .KaribaraiShohizei = NullReplace.NDec(txtKaribaraiShz3.Value)
                        .ZeigakuHonsoku = NullReplace.NDec(txtZeigakuHonsoku3.Value)
                        .Zeigakukani = NullReplace.NDec(txtZeigakuKani3.Value)

                        .TokkiJiko = txtTokkiJiko3.Text
                        .LastUpdateUserID = UserContext.User.UserID
                    End With
                    ' After this add, a repeated period number in input set 4 would be checked
                    ' against a table that already holds this row.
                    result.M_CmmKomonsakiEigyoSeiseki.AddM_CmmKomonsakiEigyoSeisekiRow(row)

                End If
            End If
            '4期目の更新
            Kisu = NullReplace.NInt(txtKi4.Value)
            '行が追加されていない場合は行を追加
            If Kisu > 0 Then
                ' Period 4 is the last block; the method reads only these four input sets.
                If CheckKisu(result, Kisu) = False Then
                    Dim dr As DataRow()
                    ' Select works on the table as left by the three earlier blocks, so it can
                    ' also match a row appended by one of them.
                    dr = result.Tables(0).Select(String.Format("Kisu={0}", Kisu))
                    For i As Integer = 0 To dr.Length - 1
                        dr(i).Item("JimushoID") = Me.UserContext.JimushoID
                        dr(i).Item("NaibuID") = Me.UserContext.Komonsaki.NaibuID
                        dr(i).Item("Kisu") = Kisu

                        If txtJi4.Value <> Nothing Then
                            dr(i).Item("KishuHiduke") = DirectCast(txtJi4.Value, Date)
                        End If
                        If txtItaru4.Value <> Nothing Then
                            dr(i).Item("KimatsuHiduke") = DirectCast(txtItaru4.Value, Date)
                        End If
                        ' The tax code for period 4 follows the same Honsoku, then Kani, then "0"
                        ' order.
                        If optHonsoku4.Checked Then
                            dr(i).Item("KazeiKbn") = "2"
                        ElseIf optKani4.Checked Then
                            dr(i).Item("KazeiKbn") = "1"
                        Else
                            dr(i).Item("KazeiKbn") = "0"
                        End If
                        dr(i).Item("JigyoKbn1") = chkDai1shu4.Checked
                        dr(i).Item("JigyoKbn2") = chkDai2shu4.Checked
                        dr(i).Item("JigyoKbn3") = chkDai3shu4.Checked
                        dr(i).Item("JigyoKbn4") = chkDai4shu4.Checked
                        dr(i).Item("JigyoKbn5") = chkDai5shu4.Checked
                        dr(i).Item("JigyoKbn6") = chkDai6shu4.Checked
                        dr(i).Item("KazeiUriage") = NullReplace.NDec(txtKazeiUriage4.Value)
                        dr(i).Item("KamikiKazeiUriage") = NullReplace.NDec(txtKamikiKazeiUriage4.Value)
                        dr(i).Item("KamikiKyuyoShiharaiGaku") = NullReplace.NDec(txtKamikiKyuyoShiharaiGaku4.Value)
                        dr(i).Item("KariukeShohizei") = NullReplace.NDec(txtKariukeShz4.Value)
                        dr(i).Item("KazeiShiire") = NullReplace.NDec(txtKazeiShire4.Value)
                        dr(i).Item("Setsubitoshi") = NullReplace.NDec(txtSetsubiToshi4.Value)

                        dr(i).Item("KaribaraiShohizei") = NullReplace.NDec(txtKaribaraiShz4.Value)
                        dr(i).Item("ZeigakuHonsoku") = NullReplace.NDec(txtZeigakuHonsoku4.Value)
                        dr(i).Item("Zeigakukani") = NullReplace.NDec(txtZeigakuKani4.Value)

                        dr(i).Item("TokkiJiko") = txtTokkiJiko4.Text
                        dr(i).Item("LastUpdateUserID") = UserContext.User.UserID
                    Next
                    ' This is the last AcceptChanges the method can reach. If period 4 takes the
                    ' overwrite branch, every row in the table is returned as Unchanged.
                    result.Tables(0).AcceptChanges()
                Else
                    Dim row As CmmKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow
                    row = result.M_CmmKomonsakiEigyoSeiseki.NewM_CmmKomonsakiEigyoSeisekiRow

                    With row
                        .JimushoID = Me.UserContext.JimushoID
                        .NaibuID = Me.UserContext.Komonsaki.NaibuID
                        .Kisu = Kisu

                        ' Start and end dates are each written only when their control holds a
                        ' value.
                        If txtJi4.Value <> Nothing Then
                            .KishuHiduke = DirectCast(txtJi4.Value, Date)
                        End If
                        If txtItaru4.Value <> Nothing Then
                            .KimatsuHiduke = DirectCast(txtItaru4.Value, Date)
                        End If
                        If optHonsoku4.Checked Then
                            .KazeiKbn = "2"
                        ElseIf optKani4.Checked Then
                            .KazeiKbn = "1"
                        Else
                            .KazeiKbn = "0"
                        End If
                        .JigyoKbn1 = chkDai1shu4.Checked
                        .JigyoKbn2 = chkDai2shu4.Checked
                        .JigyoKbn3 = chkDai3shu4.Checked
                        .JigyoKbn4 = chkDai4shu4.Checked
                        .JigyoKbn5 = chkDai5shu4.Checked
                        .JigyoKbn6 = chkDai6shu4.Checked
                        .KazeiUriage = NullReplace.NDec(txtKazeiUriage4.Value)
                        .KamikiKazeiUriage = NullReplace.NDec(txtKamikiKazeiUriage4.Value)
                        .KamikiKyuyoShiharaiGaku = NullReplace.NDec(txtKamikiKyuyoShiharaiGaku4.Value)
                        .KariukeShohizei = NullReplace.NDec(txtKariukeShz4.Value)
                        .KazeiShiire = NullReplace.NDec(txtKazeiShire4.Value)
                        .Setsubitoshi = NullReplace.NDec(txtSetsubiToshi4.Value)

                        .KaribaraiShohizei = NullReplace.NDec(txtKaribaraiShz4.Value)
                        .ZeigakuHonsoku = NullReplace.NDec(txtZeigakuHonsoku4.Value)
                        .Zeigakukani = NullReplace.NDec(txtZeigakuKani4.Value)

                        .TokkiJiko = txtTokkiJiko4.Text
                        .LastUpdateUserID = UserContext.User.UserID
                    End With
                    ' If period 4 takes this branch, its row is returned in the Added state,
                    ' alongside whatever states the earlier AcceptChanges calls left.
                    result.M_CmmKomonsakiEigyoSeiseki.AddM_CmmKomonsakiEigyoSeisekiRow(row)

                End If
            End If

            ' result is the gateway's dataset merged with the form input; when every period number
            ' is zero or below, it comes back as loaded.
            Return result
        Catch ex As Exception
            ' Throw without an argument rethrows the same exception with its original stack trace.
            ' result is not returned, so a failure partway through leaves the caller with no
            ' partial dataset.
            Throw
        End Try

    End Function

End Class
