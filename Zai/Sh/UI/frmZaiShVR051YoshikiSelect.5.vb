' Validation, notice and debug helpers for the form-type selection form, all working on the form's
' controls and on KazeiKubun, ShzBaseData, ShohizeiDenpyoKekkaInfo and UserContext.
' IsValidMultiSelectKeigenTokurei rejects a clashing choice of the Keigen Tokurei options and
' shows an error itself. ShowKeigenTokureiKingakuTeiseiMessage picks a message key from the chosen
' form-type code and the tax class. WriteControlInfo builds a text dump of control states in DEBUG
' builds only. CheckOldYoshiki passes several early-exit tests, loads the filing table through a
' gateway assembly loaded at run time, and shows a notice when the period end falls on or after
' 2023-10-01.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sh.Data.ZaiShConst
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Partial Public Class frmZaiShVR051YoshikiSelect
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "  コントロール  "
#End Region

#Region "  チェック処理  "
    ''' ======================================================================================
    ''' <summary>
    ''' 複数の軽減特例を選択しているか
    ''' </summary>
    ''' <returns>チェック結果</returns>
    ''' <remarks></remarks>
    ''' ======================================================================================
    Private Function IsValidMultiSelectKeigenTokurei() As Boolean
        ' Starts as True and is set False only on a conflict. The error message is shown at that
        ' same point, so the caller only needs to stop when False comes back.
        Dim returnValue As Boolean = True

        '簡易課税以外の場合
        If KomonsakiKazeiKubun.IsKaniKazei(Me.KazeiKubun) = False Then
            '軽減特例2使用するを選択しているか
            If optKeigenTokurei5_2Kbn1.Checked Then
                ' A clash exists only when 5-2 "use" is checked together with 5-1 or 5-3 "use".
                ' For example, 5-2 with 5-1 returns False, while 5-2 alone returns True. Under
                ' simplified taxation (IsKaniKazei) no check is made and True is returned.
                If optKeigenTokurei5_1kbn1.Checked OrElse optKeigenTokurei5_3Kbn1.Checked Then
                    returnValue = False
                    UIUtil.ShowMessage(Me.UserContext, "Shz_Err_TokureiChofuku", "", "", "", "", "", "")
                End If
            End If
        End If

        ' The result reflects only the 5-2 combination rule; other option combinations pass.
        Return returnValue
    End Function

    ''' ======================================================================================
    ''' <summary>
    ''' 軽減特例金額改正メッセージ表示
    ''' </summary>
    ''' <param name="currentYoshikiKubun">画面で選択した様式区分</param>
    ''' <remarks>
    ''' ・軽減特例を一つでも使用する場合、様式区分に応じたメッセージを表示する
    ''' </remarks>
    ''' ======================================================================================
    Private Sub ShowKeigenTokureiKingakuTeiseiMessage(currentYoshikiKubun As String)
        ' Any is True when at least one of the three "use" options is checked, so the notice
        ' appears even for a single special rule.
        Dim isAnyKeigenTokureiCheked = {
            Me.optKeigenTokurei5_1kbn1.Checked,
            Me.optKeigenTokurei5_2Kbn1.Checked,
            Me.optKeigenTokurei5_3Kbn1.Checked
            }.Any(Function(checked) checked)

        If isAnyKeigenTokureiCheked Then
            ' Maps form-type codes "4", "5" and "6" to message keys, with a separate table for
            ' simplified taxation and for the standard method.
            Dim tokureiKaishuChushoKeigenApply As New Dictionary(Of String, String)
            If KomonsakiKazeiKubun.IsKaniKazei(KazeiKubun) Then
                ' Under simplified taxation, codes "6" and "5" share the same message key.
                tokureiKaishuChushoKeigenApply.Add("6", "Zai_Inf_YoshikiSelectChushoTokureiKaniVR030")
                tokureiKaishuChushoKeigenApply.Add("5", "Zai_Inf_YoshikiSelectChushoTokureiKaniVR030")
                tokureiKaishuChushoKeigenApply.Add("4", "Zai_Inf_YoshikiSelectChushoKigyoTokureiKani")
            Else
                ' Under the standard method, codes "6" and "5" use different keys.
                tokureiKaishuChushoKeigenApply.Add("6", "Zai_Inf_YoshikiSelectChushoTokureiHonsokuVR050")
                tokureiKaishuChushoKeigenApply.Add("5", "Zai_Inf_YoshikiSelectChushoTokureiHonsokuVR030")
                tokureiKaishuChushoKeigenApply.Add("4", "Zai_Inf_YoshikiSelectChushoKigyoTokureiHonsoku")
            End If
            ' currentYoshikiKubun must be "4", "5" or "6". Any other value makes the Dictionary
            ' indexer throw KeyNotFoundException before any message is shown.
            UIUtil.ShowBigMessage(Me.UserContext, tokureiKaishuChushoKeigenApply(currentYoshikiKubun), "", "", "", "", "", "")
            ' Clears the local reference after use; nothing else holds the dictionary.
            tokureiKaishuChushoKeigenApply = Nothing
        End If
    End Sub

#End Region

#Region "  デバッグ情報用  "
    ''' ======================================================================================
    ''' <summary>
    ''' コントロール情報を出力します。
    ''' </summary>
    ''' <remarks>デバッグ時動作します。タグを指定すると冒頭に出力します。</remarks>
    ''' ======================================================================================
    <Conditional("DEBUG")>
    Private Sub WriteControlInfo(Optional tag As String = Nothing)

        ' 300 is only the starting capacity; the StringBuilder grows as the dump lengthens.
        Dim msg As New Text.StringBuilder(300)

        msg.AppendLine()
        ' In these format strings {0} is always the line break and {1} onward are the values, so
        ' the current time lands inside the START banner.
        msg.AppendFormat("*************** START {1} ***************{0}", Environment.NewLine, DateTime.Now.ToLongTimeString)

        If Not String.IsNullOrEmpty(tag) Then
            msg.AppendLine(tag)
        End If

        msg.AppendLine()
        ' Records the Value and Content of the selected ListItem of the form-type combo box.
        msg.AppendFormat("申告書様式区分：""{1}""：{2}{0}", Environment.NewLine, CType(Me.cboShinkokushoYoshikiKbn.SelectedItem, GrapeCity.Win.Input.ListItem).Value, CType(Me.cboShinkokushoYoshikiKbn.SelectedItem, GrapeCity.Win.Input.ListItem).Content)

        ' Numbers visible choices only. If items 0 and 2 are visible and item 1 is hidden, they
        ' are listed as choices 1 and 2.
        Dim cboYoshikiVisibleNo As Integer = 0

        '申告書様式区分
        For i As Integer = 0 To CType(Me.cboShinkokushoYoshikiKbn.Items, GrapeCity.Win.Input.ListItemCollection).Count - 1
            If CType(Me.cboShinkokushoYoshikiKbn.Items.Item(i), GrapeCity.Win.Input.ListItem).Visible Then
                cboYoshikiVisibleNo += 1
                msg.AppendFormat("  選択肢 {3} - ""{1}""：{2}{0}", Environment.NewLine, CType(Me.cboShinkokushoYoshikiKbn.Items.Item(i), GrapeCity.Win.Input.ListItem).Value, CType(Me.cboShinkokushoYoshikiKbn.Items.Item(i), GrapeCity.Win.Input.ListItem).Content, cboYoshikiVisibleNo)
            End If
        Next

        msg.AppendLine()
        ' Each group line reports Visible as 表示/非表示 and Enabled as 活性/非活性. Each option line then
        ' reports Enabled the same way and Checked as True/False.
        msg.AppendFormat("pnlFuhyoYoshiki：{1}({2}){0}", Environment.NewLine, If(pnlFuhyoYoshiki.Visible, "表示", "非表示"), If(pnlFuhyoYoshiki.Enabled, "活性", "非活性"))
        msg.AppendLine("  付表様式：")
        ' Single-rate and multi-rate supplementary-form options.
        msg.AppendFormat("  「単一税率」Enabled：{1}, Checked：{2}{0}", Environment.NewLine, If(optFuhyoYoshikiKbn0.Enabled, "活性", "非活性"), optFuhyoYoshikiKbn0.Checked)
        msg.AppendFormat("  「複数税率」Enabled：{1}, Checked：{2}{0}", Environment.NewLine, If(optFuhyoYoshikiKbn1.Enabled, "活性", "非活性"), optFuhyoYoshikiKbn1.Checked)

        msg.AppendLine()

        msg.AppendLine("メッセージ表示(平成27年4月1日以降の課税期間で電子申告)：")
        msg.AppendFormat("  lblYoshikiKbnChuki   ：{1}{0}", Environment.NewLine, If(lblYoshikiKbnChuki.Visible, "表示", "非表示"))

        msg.AppendLine()

        msg.AppendLine("メッセージ表示(平成26年3月31日以前)：")
        msg.AppendFormat("  lblShinkokushoYoshiki：{1}{0}", Environment.NewLine, If(lblShinkokushoYoshiki.Visible, "表示", "非表示"))

        msg.AppendLine()

        ' Specific taxable purchase breakdown group and its use/not-use pair.
        msg.AppendFormat("gpbTokuKazeiShiireKbn：{1}({2}){0}", Environment.NewLine, If(gpbTokuKazeiShiireKbn.Visible, "表示", "非表示"), If(gpbTokuKazeiShiireKbn.Enabled, "活性", "非活性"))
        msg.AppendLine("  特定課税仕入内訳書区分：")
        msg.AppendFormat("  「使用する」  Enabled：{1}, Checked：{2}{0}", Environment.NewLine, If(optTokuKazeiShiireKbn1.Enabled, "活性", "非活性"), optTokuKazeiShiireKbn1.Checked)
        msg.AppendFormat("  「使用しない」Enabled：{1}, Checked：{2}{0}", Environment.NewLine, If(optTokuKazeiShiireKbn0.Enabled, "活性", "非活性"), optTokuKazeiShiireKbn0.Checked)

        msg.AppendLine()

        ' Refund statement group with its new/old format options.
        msg.AppendFormat("gpbKanpuYoshikiSelect：{1}({2}){0}", Environment.NewLine, If(gpbKanpuYoshikiSelect.Visible, "表示", "非表示"), If(gpbKanpuYoshikiSelect.Enabled, "活性", "非活性"))
        msg.AppendLine("  還付明細書様式区分：")
        msg.AppendFormat("  「新様式」Enabled：{1}, Checked：{2}{0}", Environment.NewLine, If(optKanpuYoshikiKbn1.Enabled, "活性", "非活性"), optKanpuYoshikiKbn1.Checked)
        msg.AppendFormat("  「旧様式」Enabled：{1}, Checked：{2}{0}", Environment.NewLine, If(optKanpuYoshikiKbn0.Enabled, "活性", "非活性"), optKanpuYoshikiKbn0.Checked)

        msg.AppendLine()

        ' The three Keigen Tokurei pairs are dumped in order 5-1, 5-2 and 5-3, each with its "use"
        ' and "not use" options.
        msg.AppendFormat("gpbKeigenTokureiSelect：{1}({2}){0}", Environment.NewLine, If(gpbKeigenTokureiSelect.Visible, "表示", "非表示"), If(gpbKeigenTokureiSelect.Enabled, "活性", "非活性"))
        msg.AppendLine("  軽減特例5-1：")
        msg.AppendFormat("  「使用する」  Enabled：{1}, Checked：{2}{0}", Environment.NewLine, If(optKeigenTokurei5_1kbn1.Enabled, "活性", "非活性"), optKeigenTokurei5_1kbn1.Checked)
        msg.AppendFormat("  「使用しない」Enabled：{1}, Checked：{2}{0}", Environment.NewLine, If(optKeigenTokurei5_1kbn0.Enabled, "活性", "非活性"), optKeigenTokurei5_1kbn0.Checked)
        msg.AppendLine("  軽減特例5-2：")
        msg.AppendFormat("  「使用する」  Enabled：{1}, Checked：{2}{0}", Environment.NewLine, If(optKeigenTokurei5_2Kbn1.Enabled, "活性", "非活性"), optKeigenTokurei5_2Kbn1.Checked)
        msg.AppendFormat("  「使用しない」Enabled：{1}, Checked：{2}{0}", Environment.NewLine, If(optKeigenTokurei5_2Kbn0.Enabled, "活性", "非活性"), optKeigenTokurei5_2Kbn0.Checked)
        msg.AppendLine("  軽減特例5-3：")
        msg.AppendFormat("  「使用する」  Enabled：{1}, Checked：{2}{0}", Environment.NewLine, If(optKeigenTokurei5_3Kbn1.Enabled, "活性", "非活性"), optKeigenTokurei5_3Kbn1.Checked)
        msg.AppendFormat("  「使用しない」Enabled：{1}, Checked：{2}{0}", Environment.NewLine, If(optKeigenTokurei5_3Kbn0.Enabled, "活性", "非活性"), optKeigenTokurei5_3Kbn0.Checked)

        msg.AppendLine()

        msg.AppendLine("メッセージ表示(令和2年4月改正様式)：")
        msg.AppendFormat("  pnlChukiR02April     ：{1}{0}", Environment.NewLine, If(pnlChukiR02April.Visible, "表示", "非表示"))

        msg.AppendLine()

        ' The END banner carries a second timestamp, so START and END bracket the time spent
        ' building the dump.
        msg.AppendFormat("***************  END {1}  ***************{0}", Environment.NewLine, DateTime.Now.ToLongTimeString)

    End Sub

    ''' =====================================================
    ''' <summary>
    ''' 帳簿の日付と申告書類の日付を比較し
    ''' 必要に応じてMSGを表示する
    ''' </summary>
    ''' <remarks></remarks>
    ''' =====================================================
    Private Sub CheckOldYoshiki()

        '選択した課税期間を日付変換して判定
        Dim KazeiKikanFrom As New DateTime(2023, 10, 1)

        '訂正控で再表示時点のみチェック
        If ShohizeiDenpyoKekkaInfo Is Nothing = False Then
            ' The check runs only while ShohizeiDenpyoKekkaInfo is Nothing; once it is set, the
            ' method returns at once.
            Exit Sub
        End If

        '課税選択画面で令和5年10月1日以降を選択した場合チェック対象
        If KazeiKikanFrom <= Me.UserContext.Komonsaki.ToJigyoNendo = False Then
            ' VB evaluates this as (KazeiKikanFrom <= ToJigyoNendo) = False. For example, a
            ' ToJigyoNendo of 2023-09-30 exits here, while 2023-10-01 continues.
            Exit Sub
        End If

        'ShzBaseData が ない場合は、抜ける===========================ここから
        '変数宣言
        Dim ZaimuLogicAssemblyName As String
        ' GetShzKbn holds a method name and ShzTableName a table name, both chosen from the tax
        ' class below.
        Dim GetShzKbn As String
        Dim ShzTableName As String
        Dim ToKazeiDate As New DateTime
        Dim ZaimuLogicGW As Object
        Dim ShzTableData As DataSet

        ' Without base data the form-type code cannot be read, so there is nothing to compare.
        If ShzBaseData Is Nothing = True Then
            Exit Sub
        End If

        '申告書様式区分が5の場合 ============================ここから
        If NullReplace.NInt(ShzBaseData.Tables("T_ShzBase").Rows(0).Item("ShinkokushoYoshikiKbn")) <> 5 Then
            ' Only form-type code 5, read through NInt from the first row of T_ShzBase, goes on to
            ' the date comparison.
            Exit Sub
        End If

        '申告書類の提出期限の取得 ============================================ここから
        '提出期限の取得
        ToKazeiDate = Nothing

        ' The gateway DLL name embeds ShzUserContext.SubSystemVersion, so the assembly loaded
        ' matches the running subsystem. It is created late-bound as Object.
        ZaimuLogicAssemblyName = String.Format("Shz.UI.ServiceGateway{0}.dll", ShzUserContext.SubSystemVersion)
        ZaimuLogicGW = InstanceUtil.CreateInstance(ZaimuLogicAssemblyName, "ShzZaimuLogicGW")
        ' General taxation reads the Ippan table through GetShzTableIppan; every other class reads
        ' the Kani table.
        If KomonsakiKazeiKubun.IsIppanKazei(Me.KazeiKubun) Then     '一般・特定共通課税
            GetShzKbn = "GetShzTableIppan"
            ShzTableName = "T_Shz10PerShinkokushoIppan"
        Else        '簡易課税
            GetShzKbn = "GetShzTableKani"
            ShzTableName = "T_Shz10PerShinkokushoKani"
        End If
        ' Calls the gateway method by name with ShzUserContext and casts the result to a DataSet.
        ShzTableData = CType(InstanceUtil.ExcuteInstanceMethod(ZaimuLogicGW,
                                                               GetShzKbn,
                                                               ShzUserContext), DataSet)

        '申告書類の提出期限が存在する場合
        If ShzTableData.Tables(ShzTableName) Is Nothing = False AndAlso ShzTableData.Tables(ShzTableName).Rows.Count > 0 Then
            '取得したテーブルの申告書区分により期間の終了日を取得
            Select Case NullReplace.NStr(ShzTableData.Tables(ShzTableName)(0).Item("ShinkokushoKbn"))
                ' ShinkokushoKbn "1" or "3" takes ToKazeiKikan, while "2" or "4" takes
                ' ToChukanShinkokuKikan. Any other code, or a DBNull date, leaves ToKazeiDate at
                ' Nothing, and then no message is shown.
                Case "1", "3"
                    ' The DBNull test guards CDate from a null column.
                    If ShzTableData.Tables(ShzTableName)(0).Item("ToKazeiKikan") IsNot DBNull.Value Then
                        ToKazeiDate = CDate(ShzTableData.Tables(ShzTableName)(0).Item("ToKazeiKikan"))
                    End If
                Case "2", "4"
                    If ShzTableData.Tables(ShzTableName)(0).Item("ToChukanShinkokuKikan") IsNot DBNull.Value Then
                        ToKazeiDate = CDate(ShzTableData.Tables(ShzTableName)(0).Item("ToChukanShinkokuKikan"))
                    End If
            End Select
        End If
        '申告書類の提出期限が設定済みの場合
        If ToKazeiDate <> Nothing Then
            '申告書類の提出期限の取得 ============================================ここまで

            '帳簿の日付と申告書類の日付を比較
            KazeiKikanFrom = New DateTime(2023, 10, 1)

            ' Compares the filing period end with 2023-10-01. For example, an end of 2024-03-31
            ' shows the notice, while 2023-09-30 does not.
            If KazeiKikanFrom <= ToKazeiDate Then
                'メッセージ表示
                UIUtil.ShowConfirmMessage2(Me.UserContext, My.Resources.frmZaiShVR051YoshikiSelect_OldYoshiki, MessageBoxButtons.OK, MessageBoxIcon.Asterisk, False, OutputSize.Normal, MessageButtonInitFocus.Yes, False)
            End If
        End If
        '変数解放
        If ShzTableData IsNot Nothing Then
            ' The DataSet is disposed before the references are cleared, which frees it whether or
            ' not the message was shown.
            ShzTableData.Dispose()
        End If
        ShzTableData = Nothing
        ZaimuLogicGW = Nothing
        '申告書様式区分が5の場合 ============================ ここまで

    End Sub
#End Region

End Class
