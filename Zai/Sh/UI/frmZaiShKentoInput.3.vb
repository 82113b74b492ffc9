' Opens a form that edits client consumption-tax review data, which is guarded by two exclusion
' locks held in the fields exParam and exShzParam. Load registers both locks, fills the guide text
' and F9 key, then calls InitializeForm. InitializeForm loads the client's period number and
' business results for four periods relative to it, two notification records, staff data and, when
' allowed, the judgment panel. Closing validates and saves unless isExclusionErr was set during
' Load, then checks and releases both locks. F9 copies calculated values from a service into the
' controls whose names end in 3, after the user confirms.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Partial Public Class frmZaiShKentoInput
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

#Region "イベント定義"

    ''' <summary>
    ''' Locks are registered before any data is loaded; on the first failed registration the form
    ''' closes and isExclusionErr tells Closing to skip validation and saving.
    ''' </summary>
    Private Sub frmZaiShKentoInput_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Try

            '排他処理開始
            Dim exCtrl As New Framework.UI.ExclusionController
            Dim exResult As Framework.Data.ExclusionResultData

            ' Each parameter set gets its own new GUID, so the two registrations are separate
            ' entries that Closing can check and release independently.
            exParam.ExclusionGuid = Guid.NewGuid.ToString()
            exParam.JimushoID = UserContext.JimushoID
            exParam.UserID = UserContext.User.UserID
            exParam.NaibuID = UserContext.Komonsaki.NaibuID
            exParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
            exParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
            exParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
            exParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
            exParam.SubSystemID = UserContext.SubSystemID
            exParam.DetailesFuncID = "ZaiF"

            exShzParam.ExclusionGuid = Guid.NewGuid.ToString()
            exShzParam.JimushoID = UserContext.JimushoID
            exShzParam.UserID = UserContext.User.UserID
            exShzParam.NaibuID = UserContext.Komonsaki.NaibuID
            exShzParam.FromNendo = UserContext.Komonsaki.FromBasicJigyoNendo
            exShzParam.ToNendo = UserContext.Komonsaki.ToBasicJigyoNendo
            exShzParam.SystemFromNendo = UserContext.Komonsaki.FromJigyoNendo
            exShzParam.SystemToNendo = UserContext.Komonsaki.ToJigyoNendo
            ' The second lock uses fixed subsystem and function IDs rather than
            ' UserContext.SubSystemID, so it is registered under those IDs whatever subsystem the
            ' user is in.
            exShzParam.SubSystemID = "Zai"
            exShzParam.DetailesFuncID = "ZtS"

            ' Both registrations use level Gougi, and the second is tried only after the first
            ' succeeds.
            exResult = exCtrl.ExclusionRegister(UserContext, exParam, Framework.Data.ExclusionResultData.ExclusionLevel.Gougi, False)

            If exResult.CheckResult = False Then
                Framework.UI.UIUtil.ShowMessage(UserContext, "Exclusion_Err_Komonsaki")
                Me.isExclusionErr = True
                Me.CloseMe()
                Exit Sub
            End If

            ' If this fails, the first lock has already been registered; Closing still runs its
            ' check-and-release steps for both parameter sets.
            exResult = exCtrl.ExclusionRegister(UserContext, exShzParam, Framework.Data.ExclusionResultData.ExclusionLevel.Gougi, False)
            If exResult.CheckResult = False Then
                Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Err_ShzExclusion")
                Me.isExclusionErr = True
                Me.CloseMe()
                Exit Sub
            End If

            Me.lblKoteiGuide.Text = (New FwkFixGuideLogicGW).GetGuideData(UserContext, Me.FormID).GetGuideinfo(Me.FormID)

            Me.JalnorexFunctionControl1.F9KeyText = F9KeyString
            Me.JalnorexFunctionControl1.F9Enabled = True


            ' InitializeForm rethrows its errors, so any load failure is reported by this Catch.
            Me.InitializeForm()

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面をロードする時の処理でエラーが発生しました。", ex)
        End Try

    End Sub
    ''' <summary>
    ''' Saving happens before the locks are released; invalid input cancels the close and exits
    ''' early, so the locks stay held while the user corrects the data.
    ''' </summary>
    Private Sub frmZaiShKentoInput_Closing(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Try

            If Me.isExclusionErr = False Then

                If Me.CheckInputData() Then

                    Dim saveParam As New Jalnorex.Ixvorio.Zai.Sh.Data.ZaiShKentouInputResultData
                    Dim saveGW As New Zai.Sh.UI.ServiceGateway.ZaiShKentouInputBusinessLogicGW

                    ' One result object carries both the business-results data and the review data
                    ' to the gateway in a single SetData call.
                    saveParam.ShzKomonsakiEigyoSeisekiData = Me.SetKomonsakiEigyosaki()
                    saveParam.ShzKentoInfoData = Me.SetKentoInfo()

                    saveGW.SetData(UserContext, saveParam)

                Else

                    e.Cancel = True
                    Exit Sub

                End If

            End If

            '排他処理終了
            Dim exCtrl As New Framework.UI.ExclusionController
            Dim exResult As Framework.Data.ExclusionResultData

            ' The check uses level None, and release is called only when CheckResult is False,
            ' passing True as the last argument.
            exResult = exCtrl.ExclusionCheck(UserContext, exParam, Framework.Data.ExclusionResultData.ExclusionLevel.None, False)
            If Not exResult.CheckResult Then
                exCtrl.ExclusionRelease(UserContext, exParam, True)
            End If

            exResult = exCtrl.ExclusionCheck(UserContext, exShzParam, Framework.Data.ExclusionResultData.ExclusionLevel.None, False)
            If Not exResult.CheckResult Then
                exCtrl.ExclusionRelease(UserContext, exShzParam, True)
            End If

        Catch ex As Framework.Library.Pap05InvalidOperationException
            ' This exception type shows only its own message; any other exception gets the generic
            ' closing-error text.
            Framework.UI.UIUtil.ShowErrorMessage(ex.Message)
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面を閉じる時の処理でエラーが発生しました。", ex)
        End Try

    End Sub
    ''' <summary>
    ''' The button only closes the form; saving is done by the Closing handler, so this button and
    ''' F12 share the same save path.
    ''' </summary>
    Private Sub btnAffirmation_Click(sender As System.Object, e As System.EventArgs) Handles btnAffirmation.Click

        Try
            Me.Close()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("ボタン押下時の処理でエラーが発生しました。", ex)
        End Try

    End Sub
    ''' <summary>
    ''' The limit is 20 bytes in code page 932 (Shift_JIS) on the proposed text e.Result, so ten
    ''' double-byte characters (20 bytes) are accepted but eleven (22 bytes) are rejected.
    ''' </summary>
    Private Sub cboHanteiTanto_TextChanging(sender As System.Object, e As GrapeCity.Win.Input.TextChangingEventArgs) Handles cboHanteiTanto.TextChanging

        Try
            ' 入力値のバイト数をチェックする
            If System.Text.Encoding.GetEncoding(932).GetBytes(e.Result).Length > 20 Then
                ' 文字コードを932であらわしたバイト数が
                ' 定数の長さを超えていた場合はキャンセルにする
                e.Cancel = True
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' Active only in item-help mode; the help key is the sheet name plus the one-based column, so
    ''' clicking column index 2 gives "shtHonnendoInfo3", and clicks outside the column range do
    ''' nothing.
    ''' </summary>
    Private Sub shtHonnendoInfo_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles shtHonnendoInfo.MouseDown

        Try

            If HelpController.Instance.IsItemHelp Then
                Dim sht As JalnorexSheet = DirectCast(sender, JalnorexSheet)
                Dim pos As GrapeCity.Win.ElTabelle.Position = sht.Controller.GetClickedCell(e)
                If 0 <= pos.Column AndAlso pos.Column <= sht.Columns.Count - 1 Then
                    sht.Controller.ShowCellHelp(String.Format("{0}{1}", sht.Name, (pos.Column + 1)))
                Else
                    Exit Sub
                End If
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try

    End Sub

#Region " 功技細項目 "

    ''' <summary>
    ''' The confirmation text is fetched by ShzCfmMsgID; if no message is returned, no dialog is
    ''' shown and nothing is copied.
    ''' </summary>
    Private Sub frmZaiShKentoInput_F9KeyDown() Handles JalnorexFunctionControl1.F9KeyDown

        Try
            Dim msgGW As New FwkMessageInfoLogicGW
            Dim msg As MessageInfoData = msgGW.GetMessageInfo(UserContext, Me.ShzCfmMsgID)

            'Msgが取得できなかった場合は何もしない
            If Not IsNothing(msg) AndAlso
               Framework.UI.UIUtil.ShowConfirmMessage _
                   (msg.MessageContents, MessageBoxButtons.YesNo, MessageBoxIcon.Question, False) = DialogResult.Yes Then

                'はい

                Dim gw As New Zai.Sh.UI.ServiceGateway.ZaiShShohizeiCalcLogicGW
                Dim resultDs As System.Data.DataSet

                resultDs = gw.ShohizeiKentoInfoInyo(UserContext)

                If Not resultDs Is Nothing AndAlso
                   resultDs.Tables.Count > 0 AndAlso
                   resultDs.Tables("C_ZaiShohizeiKentoInyoInfo").Rows.Count > 0 Then

                    ' Only the first row of the result table is used; any further rows are
                    ' ignored.
                    With resultDs.Tables("C_ZaiShohizeiKentoInyoInfo").Rows(0)

                        '期
                        Me.txtKi3.Value = .Item("Kisu")

                        '自
                        If Not .Item("FromJigyoNendo") Is Nothing Then
                            Me.txtJi3.DBValue = .Item("FromJigyoNendo")
                        End If

                        '至
                        If Not .Item("ToJigyoNendo") Is Nothing Then
                            Me.txtItaru3.DBValue = .Item("ToJigyoNendo")
                        End If

                        '課税区分
                        Select Case NStr(.Item("KazeiKbn"))

                            Case "0"
                                Me.optMenzei3.Checked = True
                                Me.optHonsoku3.Checked = False
                                Me.optKani3.Checked = False

                            Case "1"
                                Me.optMenzei3.Checked = False
                                Me.optHonsoku3.Checked = False
                                Me.optKani3.Checked = True

                            Case "2"
                                Me.optMenzei3.Checked = False
                                Me.optHonsoku3.Checked = True
                                Me.optKani3.Checked = False

                        End Select

                        '第*種事業
                        Me.chkDai1shu3.Checked = NBool(.Item("JigyoKbn1"))
                        Me.chkDai2shu3.Checked = NBool(.Item("JigyoKbn2"))
                        Me.chkDai3shu3.Checked = NBool(.Item("JigyoKbn3"))
                        Me.chkDai4shu3.Checked = NBool(.Item("JigyoKbn4"))
                        Me.chkDai5shu3.Checked = NBool(.Item("JigyoKbn5"))
                        ' Visibility depends on txtItaru3.Value, which is set just above from
                        ' ToJigyoNendo, so the date must be loaded first; a set JigyoKbn6 flag
                        ' always makes the box visible.
                        Me.chkDai6shu3.Visible = NBool(.Item("JigyoKbn6")) OrElse _
                                                 Me.GetDai6shuVisibleValue(Me.txtItaru3.Value, _
                                                                           NBool(.Item("JigyoKbn6")))
                        Me.chkDai6shu3.Checked = NBool(.Item("JigyoKbn6"))

                        '課税売上高
                        Me.txtKazeiUriage3.DBValue = NDec(.Item("KazeiUriagedaka"))
                        '課税売上高（旧方式）
                        Me.txtKamikiKazeiUriage3.DBValue = NDec(.Item("KamikiKazeiUriage"))
                        '課税売上返還金額（旧方式）
                        Me.txtKamikiKyuyoShiharaiGaku3.DBValue = NDec(.Item("KamikiKyuyoShiharaiGaku"))
                        '仮受消費税額(税率7.8,6.24)
                        Me.txtKariukeShz3.DBValue = NDec(.Item("KariukeShohizeigaku"))
                        '課税仕入高
                        Me.txtKazeiShire3.DBValue = NDec(.Item("KazeiShiiredaka"))
                        '仮払消費税額
                        Me.txtKaribaraiShz3.DBValue = NDec(.Item("KaribaraiShohizeigaku"))
                        '納付税額(本則)
                        Me.txtZeigakuHonsoku3.DBValue = NDec(.Item("HonsokuZeigaku"))
                        '納付税額(簡易)
                        Me.txtZeigakuKani3.DBValue = NDec(.Item("KaniZeigaku"))

                    End With

                End If
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' F10 only moves focus to the confirmation button; the form stays open.
    ''' </summary>
    Private Sub frmZaiShKentoInput_F10KeyDown() Handles JalnorexFunctionControl1.F10KeyDown

        Try
            Me.btnAffirmation.Focus()

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面の処理でエラーが発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Closing through F12 runs the same Closing handler, including validation, saving and lock
    ''' release.
    ''' </summary>
    Private Sub frmZaiShKentoInput_F12KeyDown() Handles JalnorexFunctionControl1.F12KeyDown

        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex)
        End Try

    End Sub
    ''' <summary>
    ''' SF12 closes all forms through FormController, so each open form's own Closing handler
    ''' decides what happens to it.
    ''' </summary>
    Private Sub frmZaiShKentoInput_SF12KeyDown() Handles JalnorexFunctionControl1.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ファンクションキー押下時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Shared by the four end-date editors; the matching box is found by name, so txtItaru2 pairs
    ''' with chkDai6shu2, and only the direct children of pnlKentouInfo are searched.
    ''' </summary>
    Private Sub txtItaru_Validated(sender As Object, e As System.EventArgs) Handles txtItaru1.Validated, txtItaru2.Validated, txtItaru3.Validated, txtItaru4.Validated

        Dim txt As JalnorexDateTimeEditor2 = DirectCast(sender, JalnorexDateTimeEditor2)
        Dim chk As JalnorexCheckEditor = Me.pnlKentouInfo.Controls.OfType(Of JalnorexCheckEditor)().Where(Function(x) x.Name = txt.Name.Replace("txtItaru", "chkDai6shu")).ElementAtOrDefault(0)

        ' With the Ver27 option in use, visibility comes entirely from the utility; otherwise the
        ' box is only ever hidden, and only when it is visible, unchecked and the date is before
        ' the cutoff in the code, so a checked box stays visible.
        If Zai.Fw.UI.ZaiFwUIUtil.GetCmmOptionLicense(UserContext, "Ver27") = FwkConst.OptionLicenceKbn.Use Then
            chk.Visible = Fw2.UI.ZaiFw2BasicInfoUtility.CanUseJigyoDai6ShuKentoInput(MyBase.UserContext, txt.Value, chk.Checked)
        ElseIf chk.Visible AndAlso Not chk.Checked AndAlso txt.Value < #4/1/2015# Then
            chk.Visible = False
        End If

    End Sub

#End Region

#Region "メソッド定義"

    ''' <summary>
    ''' Period data is loaded first because the period number drives the four business-results
    ''' lookups; the judgment panel is filled last, only after the access check.
    ''' </summary>
    Private Sub InitializeForm()

        Try

            Dim dataGw As New Zai.Sh.UI.ServiceGateway.ZaiShKentouInputBusinessLogicGW
            Dim paramTounen As New Zai.Sh.Data.ZaiShKentouInputResultData
            Dim paramTodokedesho As New Zai.Sh.Data.ZaiShKentouInputResultData
            Dim paramShokuin As New Zai.Sh.Data.ZaiShKentouInputResultData
            Dim paramKentoInfo As New Zai.Sh.Data.ZaiShKentouInputResultData

            Dim kihonKomonsaki As Zai.Fw.Data.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow

            paramTounen = dataGw.GetKomonsakiData(UserContext)

            '何期かを取得する
            Dim kisu As Integer = NInt(paramTounen.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0).Item("Kisu"))

            '今期の期数が0件の場合はエラー
            If kisu = 0 Then
                ZaiShzUICommon.ShowErrorMessage(Me, "Shz_Err_NotFoundKisu")
                ' Closing then runs with isExclusionErr False, so it goes through the normal
                ' check, save and lock-release steps.
                Me.Close()
                Exit Sub
            End If

            '今期の期数と同じ要因の基本項目情報を取得する
            If paramTounen.ShzKomonsakiInfoData.M_CmmKomonsakiInfo.Rows.Count > 0 Then
                kihonKomonsaki = paramTounen.ShzKomonsakiInfoData.M_CmmKomonsakiInfo(0)

                '会社営業成績情報を取得する
                Dim eigyoSeisekiData As Zai.Fw.Data.CmmKomonsakiEigyoSeisekiData = dataGw.GetKomonsakiEigyoSeisekiData(UserContext)

                '当年期
                Me.ShowKomonsakiEigyosakiTounen(Me.GetEigyoSeisekiData(eigyoSeisekiData, kisu), paramTounen)

                '前前年期
                Me.ShowKomonsakiEigyosakiZenzennen(Me.GetEigyoSeisekiData(eigyoSeisekiData, kisu - 2))

                '前年期
                Me.ShowKomonsakiEigyosakiZennen(Me.GetEigyoSeisekiData(eigyoSeisekiData, kisu - 1))

                '翌年期
                Me.ShowKomonsakiEigyosakiYokunen(Me.GetEigyoSeisekiData(eigyoSeisekiData, kisu + 1))

                ' Disposing is done only after all four lookups, because each result holds its own
                ' imported copy of the row rather than the source table.
                eigyoSeisekiData.Dispose()
            End If

            '届出書情報を取得する（消費税課税事業者）
            paramTodokedesho = dataGw.GetTodokedeshoData(UserContext, UserContext.Komonsaki.ToJigyoNendo, Me.ShzKazeiJigyoshaSentakuTodokedesho, Me.ShzKazeiJigyoshaSentakuHutekiyoTodokedesho)
            Me.ShowShzKazeiJigyoshaSentakuTodokedesho(paramTodokedesho)

            '届出書情報を取得する（消費税簡易課税制度）
            paramTodokedesho = dataGw.GetTodokedeshoData(UserContext, UserContext.Komonsaki.ToJigyoNendo, Me.ShzKaniKazeiSeidoSentakuTodokedesho, Me.ShzKaniKazeiSeidoSentakuHutekiyoTodokedesho)
            Me.ShowShzKaniKazeiseidoSentakuTodokedesho(paramTodokedesho)

            '更新者情報、判定者情報を取得する
            paramShokuin = dataGw.GetShokuinData(UserContext)
            Me.SetShokuinInfo(paramShokuin)

            'ユーザー権限をチェックして判定分を表示する
            If Framework.UI.AccessController.Instance.UseSubSystem(UserContext, UserContext.Komonsaki.NaibuID, "Shz") _
                AndAlso dataGw.IsShzJigyoKazeiRecordAri(UserContext) Then

                'すでに条件を満たしている為、消費税課税レコードの有無だけで判定。
                Me.IsUseShzSystem = True

            Else
                Me.IsUseShzSystem = False
            End If

            If Me.IsUseShzSystem Then

                Me.pnlHanteiInfo.Visible = True
                paramKentoInfo = dataGw.GetKentoInfoData(UserContext)
                Me.ShowShzKentoInfo(paramKentoInfo)

            Else

                Me.pnlHanteiInfo.Visible = False

            End If

        Catch ex As Exception
            ' Rethrowing with Throw keeps the original stack trace for the message shown by Load.
            Throw
        End Try

    End Sub

    ''' <summary>
    ''' Builds a filter such as "Kisu = 4" for kisu 4 and imports the first matching row into a new
    ''' result object; a period with no row, for example kisu - 2 when kisu is 1, returns the empty
    ''' object.
    ''' </summary>
    Private Function GetEigyoSeisekiData(ByVal eigyoSeisekiData As Zai.Fw.Data.CmmKomonsakiEigyoSeisekiData, ByVal kisu As Integer) As Zai.Sh.Data.ZaiShKentouInputResultData

        Dim param As New Zai.Sh.Data.ZaiShKentouInputResultData
        Dim rows() As Zai.Fw.Data.CmmKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow = _
            DirectCast(eigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki.Select(String.Format("Kisu = {0}", kisu), ""), Zai.Fw.Data.CmmKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeisekiRow())
        If rows.Length > 0 Then
            ' ImportRow copies the row into the new object's table, so the source data set can be
            ' disposed afterwards.
            param.ShzKomonsakiEigyoSeisekiData.M_CmmKomonsakiEigyoSeiseki.ImportRow(rows(0))
        End If
        Return param

    End Function

#End Region

#Region "コントロールの定義"
#End Region

End Class
