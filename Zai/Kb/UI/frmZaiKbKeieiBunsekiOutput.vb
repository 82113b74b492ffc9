' Drives a print-instruction screen for a set of management-analysis reports and graphs, built on
' frmZaiFwPrintShijiBase. On load it fetches m_ResultData and the client's GyoshuType.
' GroupCodeSet then turns the output-style flags into group codes that fill ReportListSheet, and
' F6 edits the style and repeats that fetch and fill. F9 checks the month range and walks the
' sheet twice: the first pass builds data for tabular reports and queues the keys that have
' output, and the second pass turns the queue into an OutputInfoCollection, drawing graphs through
' off-screen graph forms. m_ResultData and m_komonsakiGyoshu must be set before GroupCodeSet runs,
' since OutputStyleRow and KomonsakiGyoshu read them.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.Common
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway

Public Partial Class frmZaiKbKeieiBunsekiOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region " 定数"

    '帳票グループコード
    Private Const KbKeieiBunseki As String = "KbKeieiBunseki"                               ' 経営分析
    ''' <summary>
    ''' Each group code constant holds a string identical to its own name. GroupCodeSet collects the
    ''' ones whose output-style flag is on into GroupCode, and that array is then handed to
    ''' GetReportList.
    ''' </summary>
    Private Const KbEigyoNaiyoShirabe As String = "KbEigyoNaiyoShirabe"                     ' 営業内容調べ
    Private Const KbKeieiNaiyoShirabe As String = "KbKeieiNaiyoShirabe"                     ' 経営内容調べ
    Private Const KbShikinguriJikokinyu1 As String = "KbShikinguriJikokinyu1"               ' 資金繰り実行予算表
    Private Const KbShikinguriJikokinyu2 As String = "KbShikinguriJikokinyu2"               ' 資金繰り実績表
    Private Const KbRengetsuGenkaiRieki As String = "KbRengetsuGenkaiRieki"                 ' 月次限界利益分析表
    Private Const KbGokiHikakuGenkaiRieki As String = "KbGokiHikakuGenkaiRieki"             ' 5期比較限界利益分析表
    Private Const KbYoyakuGokiBSPL As String = "KbYoyakuGokiBSPL"                           ' 要約5期B/S及びP/L
    Private Const KbRengetsuSonnekihyo As String = "KbRengetsuSonnekihyo"                   ' 月次損益計算表
    Private Const KbHikakuSonnekiBunkiten As String = "KbHikakuSonnekiBunkiten"             ' 比較損益2分岐点グラフ
    Private Const KbBsPlKosei As String = "KbBsPlKosei"                                     ' 損益・財政状態の構成比率
    Private Const KbSankiHikakuBsKosei As String = "KbSankiHikakuBsKosei"                   ' 3期比較BS構成比
    Private Const KbSankiHikakuPlKosei As String = "KbSankiHikakuPlKosei"                   ' 3期比較PL構成比率
    Private Const KbGyosekiSuii As String = "KbGyosekiSuii"                                 ' 業績推移グラフ
    Private Const KbZChart As String = "KbZChart"                                           ' Zチャート
    Private Const KbSankiTsukibetsu As String = "KbSankiTsukibetsu"                         ' 3期月別
    Private Const KbGokiUriageRiekiKankei As String = "KbGokiUriageRiekiKankei"             ' 5期売上利益比較
    ''' <summary>
    ''' Captions shown on the SF2 and SF3 function keys only while one of the two month fields has
    ''' focus; the Leave handlers blank them again.
    ''' </summary>
    Private Const SF2Text As String = "案内前進"
    Private Const SF3Text As String = "案内後退"

#End Region

#Region " メンバー変数 "

    '前提データ
    Private m_ResultData As ZaiKbKeieiBunsekiOutputResultData
    ''' <summary>
    ''' Set in the Load handler from the first BasicInfo row. F6 refreshes m_ResultData but leaves
    ''' this value as it was at load, and both GroupCodeSet and F9 branch on it.
    ''' </summary>
    Private m_komonsakiGyoshu As Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2BasicInfoUtility.GyoshuType

#End Region

#Region " プロパティ "

    '出力様式情報
    Private ReadOnly Property OutputStyleRow() As ZaiOutputStyleData.M_ZaiOutputStyleRow
        Get
            ' Every output-style flag in this form is read from the first row of M_ZaiOutputStyle.
            ' If m_ResultData is not loaded yet or the table has no rows, reading this property
            ' throws.
            Return m_ResultData.ZaiOutputStyle.M_ZaiOutputStyle(0)
        End Get
    End Property

    '顧問先業種区分（小業種区分）
    Private ReadOnly Property KomonsakiGyoshu() As Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2BasicInfoUtility.GyoshuType
        Get
            ' The value decides which report creators F9 uses and whether GroupCodeSet adds the
            ' monthly P/L group.
            Return m_komonsakiGyoshu
        End Get
    End Property


#End Region

#Region " イベントハンドラ "

#Region " 画面ロード時 "

    ''' <summary>
    ''' 画面ロード時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKbKeieiBunsekiOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure while fetching, classifying or listing is reported in a message box, and the
        ' form stays open with whatever state was reached.
        Try

            ' 中間データは初期化
            m_ResultData = New ZaiKbKeieiBunsekiOutputBusinessLogicGW().GetData(MyBase.UserContext)
            '　小業種取得
            m_komonsakiGyoshu = ZaiFw2BasicInfoUtility.GetGyoshu(m_ResultData.BasicInfoData.M_ZaiBasicInfo(0))
            ' Runs after both fields above are set, because GroupCodeSet reads OutputStyleRow and
            ' KomonsakiGyoshu.
            Call GroupCodeSet()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードするときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " 出力月(自) "

    ''' <summary>
    ''' 出力月自に入ったときイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Enter

        ' Enables SF2 and SF3 for paging the month guide while this field has focus. SF2KeyDown
        ' and SF3KeyDown then page the guide of the active editor.
        Try

            '案内前進
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            '案内後退
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 出力月自から抜けるときイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Leave
        ' Clears and disables SF2 and SF3 on leaving, so these keys are live only while a month
        ' field is focused.
        Try
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月自にてガイド選択時のイベント（ｎｕｌｌの場合）
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromOutputMonth.GuideSelected
        Try

            ' After a guide pick, moves focus forward to the next tab stop, descending into nested
            ' controls and wrapping at the end, so picking a value behaves like confirming the
            ' field.
            MyBase.SelectNextControl(Me.uclFromOutputMonth, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)でガイドが選択された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " 出力月(至) "

    ''' <summary>
    ''' 出力月(至)に入ったときイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Enter
        ' Same SF2/SF3 setup as the From field, so either month field can page its guide.
        Try

            '案内前進
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            '案内後退
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(至)から抜けるときイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Leave
        Try

            ' Mirrors the From field's Leave handler and switches both guide keys off.
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(至)にてキー押下時での抜けた時イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToOutputMonth.KeyExit

        Try
            ' Only the Down exit key copies the From month into an empty To month. Leaving by any
            ' other key keeps it empty, and IsValidForm later judges that value through
            ' GetTsukisu.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
                '出力月(至)が空白の場合は、出力月(自)をそのまま表示する。
                If Me.uclToOutputMonth.Value Is Nothing Then
                    Me.uclToOutputMonth.Value = Me.uclFromOutputMonth.Value
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(至)にてガイド選択時のイベント（ｎｕｌｌの場合）
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToOutputMonth.GuideSelected
        Try

            ' Same forward focus move as for the From field after a guide pick.
            MyBase.SelectNextControl(Me.uclToOutputMonth, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)でガイドが選択された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " F6:出力様式 "

    ''' <summary>
    ''' 出力様式
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKbKeieiBunsekiOutput_F6KeyDown() Handles Me.F6KeyDown
        Try
            ' The style dialog is modal and is disposed by Using. Whatever it returns, the data is
            ' refetched and the report list rebuilt, so the sheet follows the style as now stored.
            Using o As New frmZaiFw2PrintStyleInput()
                '出力様式入力画面を呼ぶ
                FormController.Instance.ShowDialog(o, Me, Nothing)
            End Using

            '中間データの作成
            Dim svc As New ZaiKbKeieiBunsekiOutputBusinessLogicGW()
            ' Replaces m_ResultData, which OutputStyleRow reads; the GyoshuType is not
            ' reclassified here.
            m_ResultData = svc.GetData(MyBase.UserContext)
            '帳票グループコードをセット
            Call GroupCodeSet()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6:出力様式を押下した時に例外が発生しまし。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " F9:出力開始 "

    ''' <summary>
    ''' 出力開始
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKbKeieiBunsekiOutput_F9KeyDown() Handles Me.F9KeyDown
        ' Report data created in the first pass is held in these locals until the second pass adds
        ' it to the output collection. Each one stays Nothing when its row is not selected.
        Dim eigyoNaiyoShirabeData As ZaiKbEigyoNaiyoShirabeOutputResultData = Nothing
        Dim gokiHikakuGenkaiRiekiData As ZaiKbGokiHikakuGenkaiRiekiOutputResultData = Nothing
        Dim keieiNaiyoShirabeData As ZaiKbKeieiNaiyoShirabeOutputResultData = Nothing
        Dim rengetsuGenkaiRiekiData As ZaiKbRengetsuGenkaiRiekiOutputResultData = Nothing
        Dim rengetsuSonnekihyoData As ZaiKbRengetsuSonnekihyoOutputResultData = Nothing
        Dim shikinguri1Data As ZaiShikinguriJikokinyu1OutputResultData = Nothing
        Dim shikinguri2Data As ZaiShikinguriJikokinyu2OutputResultData = Nothing
        Dim yoyakuGokiBSPLData As ZaiKbYoyakuGokiBSPLOutputResultData = Nothing

        Try
            '入力チェック
            If Not Me.Validate Then
                ' Validate runs pending control validation. If a control cancels it, nothing is
                ' printed and no progress is shown.
                Exit Sub
            End If

            ' Shown before IsValidForm, which closes it itself before showing any error message.
            MyBase.ShowProgress()

            '入力チェック
            If Not Me.IsValidForm() Then
                Exit Sub
            End If

            ' Both month numbers are read after validation, so neither is -1 and toTsukisu is at
            ' least fromTsukisu; for example 4 and 6 describe a three-month range.
            Dim fromTsukisu As Integer = uclFromOutputMonth.GetTsukisu()
            Dim toTsukisu As Integer = uclToOutputMonth.GetTsukisu() '出力月(至)

            Dim sheet As JalnorexSheet = ReportListSheet
            ' keyQueue keeps the chosen keys in sheet row order for the second pass. bunkitenList
            ' collects the report name of every queued report except the KeieiBunseki cover, whose
            ' data is built only after this list is complete.
            Dim keyQueue As System.Collections.Specialized.StringCollection = New System.Collections.Specialized.StringCollection()
            Dim bunkitenList As ArrayList = New ArrayList()
            ' shikinCalc makes ShikinguriCalc run at most once per F9, however many of the three
            ' cash-flow-related reports are selected. Afterwards it triggers the BasicInfo
            ' refetch.
            Dim shikinCalc As Boolean = False
            ' Read once per F9 from the first BasicInfo row. When False, ShikinguriCalc is never
            ' started in this run.
            Dim isShikinguriKeisanKbn As Boolean = m_ResultData.BasicInfoData.M_ZaiBasicInfo(0).ShikinGuriKeisanKbn   'True:する

            ' First pass: rows are visited in sheet order, and a row takes part only when its
            ' ListPrintKbn value is 1 or more. A value of zero or below skips the row.
            For i As Integer = 0 To Me.ReportListSheet.MaxRows - 1
                Dim syurui As Integer = Me.ReportListSheet(i, ColumnShurui.ListPrintKbn)

                If 1 <= syurui Then
                    'Keyをキューに入れる。（上で条件を満たすもののみ）
                    Dim key As String = Convert.ToString(sheet.GetDBValue(New GrapeCity.Win.ElTabelle.Position(0, i)))
                    Dim reportName As String = Convert.ToString(sheet.GetDBValue(New GrapeCity.Win.ElTabelle.Position(3, i)))

                    ' Keys not listed here are ignored, so they neither print nor appear on the
                    ' cover.
                    Select Case key

                        ' The cover is queued without a data check. Its data is built in the
                        ' second pass, and its own name is never added to bunkitenList.
                        Case "ZaiKbKeieiBunsekiOutputEdit"
                            '経営分析
                            keyQueue.Add(key)
                        Case "ZaiKbEigyoNaiyoShirabeOutputEditControl"
                            '営業内容調べ　（営利顧問先の場合、必須)
                            If KomonsakiGyoshu = Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2BasicInfoUtility.GyoshuType.Ippan Then
                                eigyoNaiyoShirabeData = New Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway.ZaiKbEigyoNaiyoShirabeOutputCreateLogicGW().CreateReportData(MyBase.UserContext, _
                                                                                                             fromTsukisu, _
                                                                                                             toTsukisu)
                            ElseIf KomonsakiGyoshu = Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2BasicInfoUtility.GyoshuType.Igyo Then
                                eigyoNaiyoShirabeData = New Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway.ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogicGW().CreateReportData(MyBase.UserContext, _
                                                                                                             fromTsukisu, _
                                                                                                             toTsukisu)
                            ElseIf KomonsakiGyoshu = Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2BasicInfoUtility.GyoshuType.KensetsuGyo Then
                                eigyoNaiyoShirabeData = New Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway.ZaiKbKensetsuEigyoNaiyoShirabeOutputCreateLogicGW().CreateReportData(MyBase.UserContext, _
                                                                                                             fromTsukisu, _
                                                                                                             toTsukisu)
                            End If

                            '帳票出力出力フラグてチェックして
                            If eigyoNaiyoShirabeData.OutputDataFlg Then
                                keyQueue.Add(key)
                                bunkitenList.Add(reportName)
                            End If
                        Case "ZaiKbKeieiNaiyoShirabeOutputEditControl"
                            '経営内容調べ　（建設企業の場合、必須)
                            If isShikinguriKeisanKbn Then   '資金繰り計算区分
                                If shikinCalc = False Then
                                    Call New Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.ZaiFw2ZandakaCalcLogicGW().ShikinguriCalc(MyBase.UserContext)
                                    shikinCalc = True
                                End If
                            End If

                            ' Ippan and KensetsuGyo share one creator here, while Igyo uses its
                            ' own.
                            If KomonsakiGyoshu = Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2BasicInfoUtility.GyoshuType.Ippan _
                            OrElse KomonsakiGyoshu = Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2BasicInfoUtility.GyoshuType.KensetsuGyo Then
                                keieiNaiyoShirabeData = New Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway.ZaiKbKeieiNaiyoShirabeOutputCreateLogicGW().CreateReportData(MyBase.UserContext, _
                                                        fromTsukisu, _
                                                        toTsukisu)
                            ElseIf KomonsakiGyoshu = Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2BasicInfoUtility.GyoshuType.Igyo Then
                                keieiNaiyoShirabeData = New Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway.ZaiKbIgyoKeieiNaiyoShirabeOutputCreateLogicGW().CreateReportData(MyBase.UserContext, _
                                                        fromTsukisu, _
                                                        toTsukisu)
                            End If
                            If keieiNaiyoShirabeData.OutputDataFlg Then
                                keyQueue.Add(key)
                                bunkitenList.Add(reportName)
                            End If

                        ' Same once-only calculation guard as for KeieiNaiyoShirabe, and the
                        ' report is built for any GyoshuType.
                        Case "ZaiKbShikinguriJikokinyu1OutputEdit"
                            '資金繰り実行予算表
                            If isShikinguriKeisanKbn Then   '資金繰り計算区分
                                If shikinCalc = False Then
                                    Call New Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.ZaiFw2ZandakaCalcLogicGW().ShikinguriCalc(MyBase.UserContext)
                                    shikinCalc = True
                                End If
                            End If
                            shikinguri1Data = New Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway.ZaiKbShikinguriJikokinyu1OutputCreateLogicGW().CreateReportData(MyBase.UserContext, _
                                                        fromTsukisu, _
                                                        toTsukisu)

                            '帳票出力出力フラグてチェックして
                            If shikinguri1Data.OutputDataFlg Then
                                keyQueue.Add(key)
                                bunkitenList.Add(reportName)
                            End If
                        ' Same guard again. Whichever of the three cash-flow-related rows comes
                        ' first in the sheet runs the calculation.
                        Case "ZaiKbShikinguriJikokinyu2OutputEdit"
                            '資金繰り実行予実表
                            If isShikinguriKeisanKbn Then   '資金繰り計算区分
                                If shikinCalc = False Then
                                    Call New Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.ZaiFw2ZandakaCalcLogicGW().ShikinguriCalc(MyBase.UserContext)
                                    shikinCalc = True
                                End If
                            End If
                            shikinguri2Data = New Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway.ZaiKbShikinguriJikokinyu2OutputCreateLogicGW().CreateReportData(MyBase.UserContext, _
                                                        fromTsukisu, _
                                                        toTsukisu)

                            '帳票出力出力フラグてチェックして
                            If shikinguri2Data.OutputDataFlg Then
                                keyQueue.Add(key)
                                bunkitenList.Add(reportName)
                            End If
                        ' This and the next three tabular reports need no calculation or
                        ' GyoshuType choice; each is queued only when its OutputDataFlg is set.
                        Case "ZaiKbRengetsuGenkaiRiekiOutputEdit"
                            '月次限界利益分析表
                            rengetsuGenkaiRiekiData = New Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway.ZaiKbRengetsuGenkaiRiekiOutputCreateLogicGW().CreateReportData(MyBase.UserContext, _
                                                        fromTsukisu, _
                                                        toTsukisu)
                            '帳票出力出力フラグてチェックして
                            If rengetsuGenkaiRiekiData.OutputDataFlg Then
                                keyQueue.Add(key)
                                bunkitenList.Add(reportName)
                            End If
                        Case "ZaiKbGokiHikakuGenkaiRiekiOutputEdit"
                            '5期比較限界利益分析表
                            gokiHikakuGenkaiRiekiData = New Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway.ZaiKbGokiHikakuGenkaiRiekiOutputCreateLogicGW().CreateReportData(MyBase.UserContext, _
                                                        fromTsukisu, _
                                                        toTsukisu)
                            '帳票出力出力フラグてチェックして
                            If gokiHikakuGenkaiRiekiData.OutputDataFlg Then
                                keyQueue.Add(key)
                                bunkitenList.Add(reportName)
                            End If
                        Case "ZaiKbYoyakuGokiBSPLOutputEdit"
                            '要約5期B/S及びP/L
                            yoyakuGokiBSPLData = New Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway.ZaiKbYoyakuGokiBSPLOutputCreateLogicGW().CreateReportData(MyBase.UserContext, _
                                                        fromTsukisu, _
                                                        toTsukisu)
                            '帳票出力出力フラグてチェックして
                            If yoyakuGokiBSPLData.OutputDataFlg Then
                                keyQueue.Add(key)
                                bunkitenList.Add(reportName)
                            End If
                        ' No GyoshuType check here; GroupCodeSet adds this group code only for
                        ' Ippan.
                        Case "ZaiKbRengetsuSonnekihyoOutputEditControl"
                            '月次損益計算表
                            rengetsuSonnekihyoData = New Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway.ZaiKbRengetsuSonnekihyoOutputCreateLogicGW().CreateReportData(MyBase.UserContext, _
                                                        fromTsukisu, _
                                                        toTsukisu)

                            '帳票出力出力フラグてチェックして
                            If rengetsuSonnekihyoData.OutputDataFlg Then
                                keyQueue.Add(key)
                                bunkitenList.Add(reportName)
                            End If
                        ' Graph reports are queued and named without a data check, because their
                        ' images come only from the graph form classes that the second pass
                        ' creates.
                        Case "ZaiKbHikakuSonnekiBunkitenOutputEdit"
                            '比較損益２分岐点グラフ
                            'グラフ印刷はグラフの描画処理を行っている画面クラスから呼び出す必要がある。
                            keyQueue.Add(key)
                            bunkitenList.Add(reportName)
                        ' Same unconditional queuing as the graph above; the same holds for each
                        ' graph key below.
                        Case "ZaiKbBsPlKoseiOutputEdit"
                            '損益及び財政状態の構成グラフ
                            'グラフ印刷はグラフの描画処理を行っている画面クラスから呼び出す必要がある。
                            keyQueue.Add(key)
                            bunkitenList.Add(reportName)
                        Case "ZaiKbSankiHikakuBsKoseiOutputEdit"
                            '3期比較BS構成比
                            'グラフ印刷はグラフの描画処理を行っている画面クラスから呼び出す必要がある。
                            keyQueue.Add(key)
                            bunkitenList.Add(reportName)
                        Case "ZaiKbSankiHikakuPlKoseiOutputEdit"
                            '3期比較PL構成比
                            'グラフ印刷はグラフの描画処理を行っている画面クラスから呼び出す必要がある。
                            keyQueue.Add(key)
                            bunkitenList.Add(reportName)
                        Case "ZaiKbGyosekiSuiiOutputEdit"
                            '業績推移グラフ
                            'グラフ印刷はグラフの描画処理を行っている画面クラスから呼び出す必要がある。
                            keyQueue.Add(key)
                            bunkitenList.Add(reportName)
                        Case "ZaiKbZChartOutputEdit"
                            'Zチャート
                            'グラフ印刷はグラフの描画処理を行っている画面クラスから呼び出す必要がある。
                            keyQueue.Add(key)
                            bunkitenList.Add(reportName)
                        Case "ZaiKbSankiTsukibetsuOutputEdit"
                            '3期月別グラフ
                            'グラフ印刷はグラフの描画処理を行っている画面クラスから呼び出す必要がある。
                            keyQueue.Add(key)
                            bunkitenList.Add(reportName)
                        Case "ZaiKbGokiUriageRiekiKankeiOutputEdit"
                            '5期売上利益比較
                            'グラフ印刷はグラフの描画処理を行っている画面クラスから呼び出す必要がある。
                            keyQueue.Add(key)
                            bunkitenList.Add(reportName)
                    End Select
                End If
            Next

            'outputInfoCollectionを作成
            Dim outputCollection As OutputInfoCollection = New OutputInfoCollection()

            ' Second pass: keys are handled in queue order, which is sheet row order, so the
            ' output collection keeps the order of the list.
            For Each key As String In keyQueue
                Select Case key
                    Case "ZaiKbKeieiBunsekiOutputEdit"
                        '経営分析
                        Dim resultData As ZaiKbHyoshiOutputResultData

                        ' The cover gets the full name list even when its row lies above the
                        ' others. For example, with the cover, EigyoNaiyoShirabe with data and
                        ' ZChart selected, it receives the names of EigyoNaiyoShirabe and ZChart,
                        ' in that order.
                        resultData = New Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway.ZaiKbKeieiBunsekiOutputCreateLogicGW().CreateReportData(MyBase.UserContext, _
                                                                 fromTsukisu, _
                                                                 toTsukisu, _
                                                                 DirectCast(bunkitenList.ToArray(GetType(System.String)), String()))

                        '帳票出力出力フラグてチェックして
                        If resultData.OutputDataFlg Then
                            ' ReportListSheet is indexed by key to pass that row's ListPrintKbn
                            ' value along with the data.
                            outputCollection.Add(MyBase.UserContext, key, ReportListSheet(key, ColumnShurui.ListPrintKbn), _
                                ReportSyurui.ReportData, False, Nothing, resultData)
                        End If

                    Case "ZaiKbEigyoNaiyoShirabeOutputEditControl"
                        ' Reuses the data from the first pass. The key was queued only after its
                        ' OutputDataFlg was read as set, so this data is not Nothing here.
                        outputCollection.Add(MyBase.UserContext, key, ReportListSheet(key, ColumnShurui.ListPrintKbn), _
                            ReportSyurui.ReportData, False, Nothing, eigyoNaiyoShirabeData)
                    Case "ZaiKbKeieiNaiyoShirabeOutputEditControl"
                        outputCollection.Add(MyBase.UserContext, key, ReportListSheet(key, ColumnShurui.ListPrintKbn), _
                            ReportSyurui.ReportData, False, Nothing, keieiNaiyoShirabeData)
                    Case "ZaiKbShikinguriJikokinyu1OutputEdit"
                        '資金繰り実行予算表
                        outputCollection.Add(MyBase.UserContext, key, ReportListSheet(key, ColumnShurui.ListPrintKbn), _
                            ReportSyurui.ReportData, False, Nothing, shikinguri1Data)
                    Case "ZaiKbShikinguriJikokinyu2OutputEdit"
                        '資金繰り実行予実表
                        outputCollection.Add(MyBase.UserContext, key, ReportListSheet(key, ColumnShurui.ListPrintKbn), _
                            ReportSyurui.ReportData, False, Nothing, shikinguri2Data)
                    Case "ZaiKbRengetsuGenkaiRiekiOutputEdit"
                        '月次限界利益分析表
                        outputCollection.Add(MyBase.UserContext, key, ReportListSheet(key, ColumnShurui.ListPrintKbn), _
                            ReportSyurui.ReportData, False, Nothing, rengetsuGenkaiRiekiData)
                    Case "ZaiKbGokiHikakuGenkaiRiekiOutputEdit"
                        '5期比較限界利益分析表
                        outputCollection.Add(MyBase.UserContext, key, ReportListSheet(key, ColumnShurui.ListPrintKbn), _
                            ReportSyurui.ReportData, False, Nothing, gokiHikakuGenkaiRiekiData)
                    Case "ZaiKbYoyakuGokiBSPLOutputEdit"
                        '要約5期B/S及びP/L
                        outputCollection.Add(MyBase.UserContext, key, ReportListSheet(key, ColumnShurui.ListPrintKbn), _
                            ReportSyurui.ReportData, False, Nothing, yoyakuGokiBSPLData)
                    Case "ZaiKbRengetsuSonnekihyoOutputEditControl"
                        '月次損益計算表
                        outputCollection.Add(MyBase.UserContext, key, ReportListSheet(key, ColumnShurui.ListPrintKbn), _
                            ReportSyurui.ReportData, False, Nothing, rengetsuSonnekihyoData)
                    Case "ZaiKbHikakuSonnekiBunkitenOutputEdit"
                        'グラフ印刷はグラフの描画処理を行っている画面クラスから呼び出す必要がある。
                        Dim resultData As List(Of GraphImageDataHolder) = GetGraphImageData("frmZaiKb2HikakuSonnekiBunkiten", "ZaiKb2HikakuSonnekiBunkitenData", fromTsukisu, toTsukisu, OutputStyleRow.BunkiKessanShiwakeKbn, ZaiKb2Const.SankiTsukibetsuGraph.UriageDaka)
                        outputCollection.Add(MyBase.UserContext, "ZaiKbHikakuSonnekiBunkitenOutputEdit", ReportListSheet(key, ColumnShurui.ListPrintKbn), _
                            ReportSyurui.ReportData, False, Nothing, resultData)
                    Case "ZaiKbBsPlKoseiOutputEdit"
                        '損益及び財政状態の構成グラフ
                        'グラフ印刷はグラフの描画処理を行っている画面クラスから呼び出す必要がある。
                        Dim resultData As List(Of GraphImageDataHolder) = GetGraphImageData("frmZaiKb2BsPlKosei", "ZaiKb2BsPlKoseiData", fromTsukisu, toTsukisu, OutputStyleRow.BSPLKoseiKessanShiwakeKbn, ZaiKb2Const.SankiTsukibetsuGraph.UriageDaka)
                        outputCollection.Add(MyBase.UserContext, "ZaiKbBsPlKoseiOutputEdit", ReportListSheet(key, ColumnShurui.ListPrintKbn), _
                            ReportSyurui.ReportData, Nothing, resultData)
                    Case "ZaiKbSankiHikakuBsKoseiOutputEdit"
                        '3期比較BS構成比グラフ
                        'グラフ印刷はグラフの描画処理を行っている画面クラスから呼び出す必要がある。
                        Dim resultData As List(Of GraphImageDataHolder) = GetGraphImageData("frmZaiKb2SankiHikakuBsKosei", "ZaiKb2SankiHikakuBsKoseiData", fromTsukisu, toTsukisu, OutputStyleRow.SankiBSKoseizuKessanShiwakeKbn, ZaiKb2Const.SankiTsukibetsuGraph.UriageDaka)
                        outputCollection.Add(MyBase.UserContext, "ZaiKbSankiHikakuBsKoseiOutputEdit", ReportListSheet(key, ColumnShurui.ListPrintKbn), _
                            ReportSyurui.ReportData, Nothing, resultData)
                    Case "ZaiKbSankiHikakuPlKoseiOutputEdit"
                        '3期比較PL構成比グラフ
                        'グラフ印刷はグラフの描画処理を行っている画面クラスから呼び出す必要がある。
                        Dim resultData As List(Of GraphImageDataHolder) = GetGraphImageData("frmZaiKb2SankiHikakuPlKosei", "ZaiKb2SankiHikakuPlKoseiData", _
                            fromTsukisu, toTsukisu, OutputStyleRow.SankiPLKoseizuKessanShiwakeKbn, ZaiKb2Const.SankiTsukibetsuGraph.UriageDaka)
                        outputCollection.Add(MyBase.UserContext, "ZaiKbSankiHikakuPlKoseiOutputEdit", ReportListSheet(key, ColumnShurui.ListPrintKbn), _
                            ReportSyurui.ReportData, Nothing, resultData)
                    Case "ZaiKbGyosekiSuiiOutputEdit"
                        '業績推移グラフ
                        'グラフ印刷はグラフの描画処理を行っている画面クラスから呼び出す必要がある。
                        Dim resultData As List(Of GraphImageDataHolder) = GetGraphImageData("frmZaiKb2GyosekiSuii", "ZaiKb2GyosekiSuiiData", fromTsukisu, toTsukisu, OutputStyleRow.GyosekiKessanShiwakeKbn, ZaiKb2Const.SankiTsukibetsuGraph.UriageDaka)
                        outputCollection.Add(MyBase.UserContext, "ZaiKbGyosekiSuiiOutputEdit", ReportListSheet(key, ColumnShurui.ListPrintKbn), _
                            ReportSyurui.ReportData, Nothing, resultData)
                    Case "ZaiKbZChartOutputEdit"
                        'Zチャート
                        'グラフ印刷はグラフの描画処理を行っている画面クラスから呼び出す必要がある。
                        Dim resultData As List(Of GraphImageDataHolder) = GetGraphImageData("frmZaiKb2ZChart", "ZaiKb2ZChartData", fromTsukisu, toTsukisu, OutputStyleRow.ZchartKessanShiwakeKbn, ZaiKb2Const.SankiTsukibetsuGraph.UriageDaka)
                        outputCollection.Add(MyBase.UserContext, "ZaiKbZChartOutputEdit", ReportListSheet(key, ColumnShurui.ListPrintKbn), _
                            ReportSyurui.ReportData, Nothing, resultData)
                    Case "ZaiKbSankiTsukibetsuOutputEdit"
                        '3期月別グラフ
                        '-------------------------------------------------------
                        'グラフWindow生成
                        'グラフ種類追加
                        Dim kindList As ArrayList = New ArrayList()
                        ' The monthly graph kinds come from the Tsukibetsu flags of the output
                        ' style, in this fixed order, which is also the order of the resulting
                        ' images.
                        If (OutputStyleRow.TsukibetsuUriagedakaOutputKbn) Then kindList.Add(ZaiKb2Const.SankiTsukibetsuGraph.UriageDaka)        '売上高
                        If (OutputStyleRow.TsukibetsuUriageGenkaOutputKbn) Then kindList.Add(ZaiKb2Const.SankiTsukibetsuGraph.UriageGenka)           '売上原価
                        If (OutputStyleRow.TsukibetsuUriageRiekiOutputKbn) Then kindList.Add(ZaiKb2Const.SankiTsukibetsuGraph.UriageRieki)           '売上総利益
                        If (OutputStyleRow.TsukibetsuHankanhiOutputKbn) Then kindList.Add(ZaiKb2Const.SankiTsukibetsuGraph.Hankanhi)                '販売管理費
                        If (OutputStyleRow.TsukibetsuEigyoRiekiOutputKbn) Then kindList.Add(ZaiKb2Const.SankiTsukibetsuGraph.EigyoRieki)            '営業利益
                        If (OutputStyleRow.TsukibetsuKeieiRiekiOutputKbn) Then kindList.Add(ZaiKb2Const.SankiTsukibetsuGraph.KeieiRieki)            '経常利益
                        If (OutputStyleRow.TsukibetsuShiiredakaOutputKbn) Then kindList.Add(ZaiKb2Const.SankiTsukibetsuGraph.ShiireDaka)            '仕入高
                        If (OutputStyleRow.TsukibetsuSeizoGenkaOutputKbn) Then kindList.Add(ZaiKb2Const.SankiTsukibetsuGraph.SeizoGenka)            '製造原価
                        If (OutputStyleRow.TsukibetsuJinkenhiOutputKbn) Then kindList.Add(ZaiKb2Const.SankiTsukibetsuGraph.JinkenhiGroup)           '人件費
                        If (OutputStyleRow.TsukibetsuSettaiKosaihiOutputKbn) Then kindList.Add(ZaiKb2Const.SankiTsukibetsuGraph.SettaiKosaihi)       '接待交際費

                        'グラフ種類が選択されていない場合、後続処理は不用。
                        If kindList.Count <= 0 Then Exit Select

                        ' When no kind is selected, the Exit Select above leaves this report out
                        ' of the output collection entirely.
                        Dim graphKind As Object
                        ' ToArray with an element type yields a typed SankiTsukibetsuGraph array,
                        ' which is what lets the DirectCast below succeed.
                        graphKind = kindList.ToArray(GetType(ZaiKb2Const.SankiTsukibetsuGraph))

                        'Formの生成とGraphデータの取得
                        Dim resultData As List(Of GraphImageDataHolder)
                        ' With two kinds and months 4 to 6 this returns six images: the three
                        ' months of the first kind, then the three months of the second.
                        resultData = GetGraphImageData("frmZaiKb2SankiTsukibetsu", "ZaiKb2SankiTsukibetsuData", _
                            fromTsukisu, toTsukisu, OutputStyleRow.TsukibetsuKessanShiwakeKbn, DirectCast(graphKind, ZaiKb2Const.SankiTsukibetsuGraph()))

                        '帳票用データに情報を追加する。
                        outputCollection.Add(MyBase.UserContext, "ZaiKbSankiTsukibetsuOutputEdit", ReportListSheet(key, ColumnShurui.ListPrintKbn), _
                            ReportSyurui.ReportData, Nothing, resultData)

                    Case "ZaiKbGokiUriageRiekiKankeiOutputEdit"
                        '5期売上利益比較
                        'グラフ印刷はグラフの描画処理を行っている画面クラスから呼び出す必要がある。
                        Dim resultData As List(Of GraphImageDataHolder) = GetGraphImageData("frmZaiKb2GokiUriageRiekiKankei", "ZaiKb2GokiUriageRiekiKankeiData", _
                            fromTsukisu, toTsukisu, OutputStyleRow.GokiKessanShiwakeKbn, ZaiKb2Const.SankiTsukibetsuGraph.UriageDaka)
                        outputCollection.Add(MyBase.UserContext, "ZaiKbGokiUriageRiekiKankeiOutputEdit", ReportListSheet(key, ColumnShurui.ListPrintKbn), _
                            ReportSyurui.ReportData, Nothing, resultData)
                End Select
            Next
            ' Progress is closed before the message or the report start; the Finally block closes
            ' it again on every path.
            MyBase.CloseProgress()

            '出力情報を設定する
            If outputCollection.OutputInfos Is Nothing OrElse 0 = outputCollection.OutputInfos.Length Then
                '次の表示するデータがありません。
                UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
            Else
                ' Hands the collected entries to the base class, which starts the report output.
                MyBase.ReportStartCalling(outputCollection)
            End If

            ' 資金繰りを行った場合
            If shikinCalc Then
                m_ResultData.BasicInfoData = New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwBasicInfoLogicGW().GetBasicInfoData(MyBase.UserContext)
            End If


        Catch ex As Exception
            ' Any failure in either pass ends the run with a message, and no entries are handed on
            ' for output.
            UIUtil.ShowErrorMessage("F9:出力開始を押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            MyBase.CloseProgress()
        End Try
    End Sub

#End Region

#Region " F12:終了 "

    ''' <summary>
    ''' F12終了
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKbKeieiBunsekiOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' Closes only this form; SF12 closes every form.
            MyBase.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了を押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " SF2:案内前進 "

    ''' <summary>
    ''' SF2:案内前進
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKbKeieiBunsekiOutput_SF2KeyDown() Handles MyBase.SF2KeyDown

        Try

            ' Pages the guide of the active month editor forward. With any other control focused,
            ' the key does nothing.
            If TypeOf MyBase.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                CType(MyBase.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " SF3:案内後退 "

    ''' <summary>
    ''' SF3:案内後退
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKbKeieiBunsekiOutput_SF3KeyDown() Handles MyBase.SF3KeyDown
        Try

            ' Same type check as SF2, paging backward by passing False.
            If TypeOf MyBase.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                CType(MyBase.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


#End Region

#Region " Sf12:全終了 "

    ''' <summary>
    ''' Sf12:全終了
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKbKeieiBunsekiOutput_SF12KeyDown() Handles Me.SF12KeyDown
        ' Asks FormController to close every open form, not just this one.
        Try
            '全ての画面を閉じる
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#End Region

#Region " メソッド "

#Region " GroupCodeSet "

    ''' <summary>
    ''' 帳票グループコードをセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GroupCodeSet()

        ' Builds the group code list from the output-style flags in a fixed order, and that order
        ' is the order in which the codes reach GetReportList.
        Dim groupCodes As ArrayList = New ArrayList()

        If (OutputStyleRow.KbHyoshiOutputKbn) Then groupCodes.Add(KbKeieiBunseki)
        If (OutputStyleRow.KbEigyoShirabeOutputKbn) Then groupCodes.Add(KbEigyoNaiyoShirabe)
        If (OutputStyleRow.KbKeieiShirabeOutputKbn) Then groupCodes.Add(KbKeieiNaiyoShirabe)
        If (OutputStyleRow.KbShikinguri1OutputKbn) Then groupCodes.Add(KbShikinguriJikokinyu1)
        If (OutputStyleRow.KbShikinguri2OutputKbn) Then groupCodes.Add(KbShikinguriJikokinyu2)
        If (OutputStyleRow.KbRengetsuGenkaiOutputKbn) Then groupCodes.Add(KbRengetsuGenkaiRieki)
        If (OutputStyleRow.Kb5kiGenkaiOutputKbn) Then groupCodes.Add(KbGokiHikakuGenkaiRieki)
        If (OutputStyleRow.KbYoyaku5kiOutputKbn) Then groupCodes.Add(KbYoyakuGokiBSPL)

        ' 小業種区分が営利の場合は表示する。
        If (KomonsakiGyoshu = Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2BasicInfoUtility.GyoshuType.Ippan AndAlso OutputStyleRow.KbRengetsuSonnekiOutputKbn) Then groupCodes.Add(KbRengetsuSonnekihyo)

        ' The graph groups follow the tabular ones, each gated only by its own flag.
        If (OutputStyleRow.KbBunkiGraphOutputKbn) Then groupCodes.Add(KbHikakuSonnekiBunkiten)
        If (OutputStyleRow.KbGyosekiGraphOutputKbn) Then groupCodes.Add(KbGyosekiSuii)

        If (OutputStyleRow.KbBSPLKoseiGraphOutputKbn) Then groupCodes.Add(KbBsPlKosei)
        If (OutputStyleRow.KbSankiBSGraphOutputKbn) Then groupCodes.Add(KbSankiHikakuBsKosei)
        If (OutputStyleRow.KbSankiPLGraphOutputKbn) Then groupCodes.Add(KbSankiHikakuPlKosei)
        If (OutputStyleRow.KbZchartGraphOutputKbn) Then groupCodes.Add(KbZChart)
        If (OutputStyleRow.KbTsukibetsuGraphOutputKbn) Then groupCodes.Add(KbSankiTsukibetsu)
        If (OutputStyleRow.KbGokiGraphOutputKbn) Then groupCodes.Add(KbGokiUriageRiekiKankei)

        ' When no flag is set, GroupCode becomes a one-element array holding an empty string
        ' rather than an empty array.
        If (0 < groupCodes.Count) Then
            MyBase.GroupCode = DirectCast(groupCodes.ToArray(GetType(System.String)), String())
        Else
            MyBase.GroupCode = New String() {String.Empty}
        End If

        ' Rebuilds the report list from the codes just stored, so F9 reads the rows produced for
        ' these codes.
        MyBase.GetReportList(MyBase.GroupCode)
    End Sub

#End Region

#Region " IsValidForm "

    ''' <summary>
    ''' 画面チェック
    ''' </summary>
    ''' <returns>boolean</returns>
    ''' <remarks></remarks>
    Private Function IsValidForm() As Boolean

        'エラーを消す
        uclFromOutputMonth.ClearError()
        ' Error marks from an earlier check are cleared first, so only the field failing this
        ' check stays marked.
        uclToOutputMonth.ClearError()

        ' GetTsukisu returns -1 for a month outside the allowed range. The From field is checked
        ' first, so when both are invalid only From is marked and focused.
        If uclFromOutputMonth.GetTsukisu = -1 Then

            ' The progress display is closed before the message box appears.
            MyBase.CloseProgress()

            'エラーをセット
            uclFromOutputMonth.SetError()
            '指定可能な月範囲外です。
            UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_TsukiHanni", _
                "", "", "", "", "", "")
            uclFromOutputMonth.Focus()

            Return False
        End If

        If uclToOutputMonth.GetTsukisu = -1 Then
            MyBase.CloseProgress()

            'エラーをセット
            uclToOutputMonth.SetError()
            '指定可能な月範囲外です。
            UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_TsukiHanni", _
                "", "", "", "", "", "")
            uclToOutputMonth.Focus()

            Return False
        End If

        ' A To month earlier than From is rejected and equal months are accepted. For example,
        ' From 7 and To 4 marks the To field, while From 4 and To 4 passes.
        If uclToOutputMonth.GetTsukisu < uclFromOutputMonth.GetTsukisu Then
            MyBase.CloseProgress()

            'エラーをセット
            uclToOutputMonth.SetError()

            '指定月度以前の月度を指定して下さい。
            UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_JiOver", _
                "", "", "", "", "", "")
            uclToOutputMonth.Focus()

            Return False
        End If
        Return True
    End Function

#End Region

#Region " GraphImageDataの取得 "

    ''' <summary>
    ''' Creates one graph form per graph kind and month, loads it with that month and kind, captures
    ''' its GraphImageData and disposes it. Images come back kind by kind, each kind covering
    ''' fromTsukisu through toTsukisu inclusive. With one kind and months 4 to 6 the list holds
    ''' three images, and an empty graphKind returns an empty list.
    ''' </summary>
    Private Function GetGraphImageData(ByVal formClassName As String, ByVal formDataName As String, _
                    ByVal fromTsukisu As Integer, ByVal toTsukisu As Integer, ByVal kessanKbn As Boolean, _
                    ByVal ParamArray graphKind() As ZaiKb2Const.SankiTsukibetsuGraph) As List(Of GraphImageDataHolder)

        '印刷回数
        Dim maxCount As Integer = (toTsukisu - fromTsukisu + 1) * CType(graphKind.Length, Integer) - 1
        Dim ResultImage As List(Of GraphImageDataHolder) = New List(Of GraphImageDataHolder)
        Dim count As Integer = 0

        'グラフフォームの作成
        Dim gp As frmFwkGraphBase
        Dim dataHolder As GraphFormData

        '月指定（開始～終了）とグラフ種類の組み合わせごとに作成する
        For typeIndex As Integer = 0 To CType(graphKind.Length, Integer) - 1
            For tsukiIndex As Integer = fromTsukisu To toTsukisu
                'グラフフォームの作成
                gp = CreateInstanceGraphForm(formClassName)
                dataHolder = CreateInstanceGraphData(formDataName)
                ' The holder carries the month, the KessanShiwake flag and the graph kind that
                ' this form instance draws.
                Dim yoyakuShiryoGraphData As YoyakuShiryoDataHolder = New YoyakuShiryoDataHolder()
                yoyakuShiryoGraphData.SelectTsukisu = tsukiIndex
                yoyakuShiryoGraphData.IsKessanShiwake = kessanKbn
                yoyakuShiryoGraphData.GraphKind = graphKind(typeIndex)
                'GraphImageDataを作成するフラグをセット(FormBaseへの設定なので、何を設定する画面でもフラグは立つ)
                gp.IsCreateGraphImage = True
                '画面に必要なブリックデータをセット
                gp.UserContext = FormController.Instance.Copy2NewUserContext(MyBase.UserContext)
                gp.DataHolder = yoyakuShiryoGraphData
                ' LoadProcessing runs with the data object first. The image is read only
                ' afterwards and before Dispose releases the form.
                gp.LoadProcessing(dataHolder)
                ResultImage.Add(gp.GraphImageData)
                gp.Dispose()
                count += 1
            Next tsukiIndex
        Next typeIndex

        Return ResultImage
    End Function

#End Region

#Region "グラフ画面のインスタンス生成"

    ''' <summary>
    ''' グラフ画面のインスタンス生成
    ''' </summary>
    ''' <param name="formClassName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CreateInstanceGraphForm(ByVal formClassName As String) As frmFwkGraphBase
        ' Asks InstanceUtil for formClassName from Zai.Kb2.UI.dll with an empty argument list.
        ' DirectCast throws if the result is not a frmFwkGraphBase.
        Return DirectCast(InstanceUtil.CreateInstance("Zai.Kb2.UI.dll", formClassName, New Object() {}), frmFwkGraphBase)
    End Function

#End Region

#Region "グラフ用BrickDataのインスタンス生成"

    ''' <summary>
    ''' グラフ用BrickDataのインスタンス生成
    ''' </summary>
    ''' <param name="dataClassName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CreateInstanceGraphData(ByVal dataClassName As String) As ZaiKb2GraphBaseData
        ' Stays Nothing for any name that matches none of the cases below.
        Dim gd As ZaiKb2GraphBaseData = Nothing
        ' The bare class name is prefixed with the data namespace and compared with each known
        ' type's full name from GetType(...).ToString. Callers therefore pass names such as
        ' ZaiKb2ZChartData without a namespace.
        Select Case "Jalnorex.Ixvorio.Zai.Kb.Data." & dataClassName
            Case GetType(ZaiKb2HikakuSonnekiBunkitenData).ToString
                gd = New ZaiKb2HikakuSonnekiBunkitenData()

            Case GetType(ZaiKb2BsPlKoseiData).ToString
                gd = New ZaiKb2BsPlKoseiData()

            Case GetType(ZaiKb2SankiHikakuBsKoseiData).ToString
                gd = New ZaiKb2SankiHikakuBsKoseiData()

            Case GetType(ZaiKb2SankiHikakuPlKoseiData).ToString
                gd = New ZaiKb2SankiHikakuPlKoseiData()

            Case GetType(ZaiKb2GyosekiSuiiData).ToString
                gd = New ZaiKb2GyosekiSuiiData()

            Case GetType(ZaiKb2ZChartData).ToString
                gd = New ZaiKb2ZChartData()

            Case GetType(ZaiKb2SankiTsukibetsuData).ToString
                gd = New ZaiKb2SankiTsukibetsuData()

            Case GetType(ZaiKb2GokiUriageRiekiKankeiData).ToString
                gd = New ZaiKb2GokiUriageRiekiKankeiData()
        End Select
        Return gd

    End Function

#End Region

#End Region

End Class
