' Print form for the consumption-tax calculation-method comparison report: it collects a from/to
' output month range, runs a chain of calculations through ZaiShShohizeiCalcLogicGW, and passes
' the resulting report data to the base class's print start. Load fetches five pieces of data into
' fields: client info, the month table, basic tax info, early tax info and invoice info. The F9
' handler then reads those fields to turn month numbers into period dates, to apply the
' cutoff-date checks and to choose a calculation branch. The F9 chain keeps a fixed order: error
' check with a warning dialog, aggregation, sixth-kind check, form-style selection,
' business-classification calculation with a selection dialog, divide calculation, ShohizeiCalc2,
' then report data creation. The month fields' Enter and Leave handlers turn the SF2/SF3 guide
' keys on only while one of those fields has focus.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.Common
Imports Jalnorex.Ixvorio.Framework.Data.DBAccess
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Report.Engine.EPReportGenerate
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway

''' <summary>
''' 帳票名（MC）：消費税計算方法別比較表
''' 帳票名　　　：消費税_消費税_消費税計算方法別比較表
''' 帳票ID　　　：ZaiShKeisanHohoBetsu
''' </summary>
''' <remarks>424_税務基本情報の消費税計算方法が「一括比例配分」または「個別対応」の共同企業体の消費税計算方法別比較表の印刷画面</remarks>
Public Class frmZaiShKeisanHohoBetsuOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

    ''' <summary>工事先情報</summary>
    Private m_KomonsakiInfo As CmmKomonsakiInfoData
    ''' <summary>月数情報</summary>
    Private m_tsukiInfo As CZaiTsukisuData
    ''' <summary>(消費税関連の)税務基本情報</summary>
    Private m_ZaiBasicInfo As ZaiBasicInfoData
    ''' <summary>早見案内.消費税計算方法情報</summary>
    Private m_KomonsakiEarlyShohizeiInfo As CmmKomonsakiEarlyShohizeiInfoData
    ''' <summary>工事先インボイス関連情報</summary>
    Private m_KomonsakiInvoiceInfo As CmmKomonsakiInvoiceInfoData

#Region "初期処理"
    ''' <summary>
    ''' コンストラクター
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
#End Region

#Region "フォームイベント"
    ''' <summary>
    ''' フォームのLoad時処理を行います
    ''' </summary>
    Private Sub frmZaiShKeisanHohoBetsuOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All five fields are loaded here and later read by the F9 handler. If any fetch throws,
        ' the fields after it stay Nothing, the error is shown, and CloseMe is called.
        Try

            'ロジッククラスのインスタンス生成
            '工事先情報の取得
            m_KomonsakiInfo = New ZaiFwKomonsakiInfoLogicGW().GetKomonsakiInfoData(UserContext)

            '月数情報の取得
            m_tsukiInfo = New ZaiFwTsukisuCalcLogicGW().GetTsukiInfo(UserContext, 1)
            '税務基本情報の取得
            m_ZaiBasicInfo = New ZaiFwBasicInfoLogicGW().GetBasicInfoData(UserContext)
            '早見案内.消費税計算方法情報の取得
            m_KomonsakiEarlyShohizeiInfo = New ZaiFwKomonsakiEarlyShohizeiInfoLogicGW().GetKomonsakiEarlyShohizeiInfoData(UserContext)
            'インボイス関連の工事先情報取得
            m_KomonsakiInvoiceInfo = New ZaiFwKomonsakiInvoiceInfoLogicGW().GetKomonsakiInvoiceInfoData(UserContext)

        Catch ex As Exception
            'エラーをロギングし、ユーザーにメッセージを表示します
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.CloseMe()
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' 出力月(自)にフォーカスが移った時、案内が有効状態に制御されます
    ''' </summary>
    Private Sub uclFromOutputMonth_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Enter

        ' Both month fields share the SF2/SF3 keys, so each Enter/Leave pair switches the same
        ' function-bar state, and the keys are live only while a month field has focus.
        Try
            ' 案内を有効にする
            EnabledFunctionGuide()
        Catch ex As Exception
            'エラーをロギングし、ユーザーにメッセージを表示します
            UIUtil.ShowErrorMessage("出力月(自)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(自)からフォーカスが外れる時、案内が無効状態に制御されます
    ''' </summary>
    Private Sub uclFromOutputMonth_Leave(ByVal sender As System.Object, ByVal e As EventArgs) Handles uclFromOutputMonth.Leave
        ' When focus moves straight from one month field to the other, Leave runs before Enter, so
        ' the keys are switched off and then back on.
        Try
            '案内を無効にする
            DisabledFunctionGuide()

        Catch ex As Exception
            'エラーをロギングし、ユーザーにメッセージを表示します
            UIUtil.ShowErrorMessage("出力月(自)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(自)でガイドが選択された時、フォーカスを月(至)に移す
    ''' </summary>
    Private Sub uclFromOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromOutputMonth.GuideSelected
        ' SelectNextControl moves forward in tab order, honouring tab stops, descending into
        ' nested controls and wrapping at the end. The next field's Enter then fires as usual.
        Try
            '次のコントロールへフォーカスを移す
            Me.SelectNextControl(uclFromOutputMonth, True, True, True, True)

        Catch ex As Exception
            'エラーをロギングし、ユーザーにメッセージを表示します
            UIUtil.ShowErrorMessage("出力月(自)でガイドが選択された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(至)にフォーカスが移った時、案内が有効状態に制御されます
    ''' </summary>
    Private Sub uclToOutputMonth_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Enter

        ' Same guide enabling as the from-month field, since both fields drive the same function
        ' keys.
        Try
            ' 案内を有効にする
            EnabledFunctionGuide()
        Catch ex As Exception
            'エラーをロギングし、ユーザーにメッセージを表示します
            UIUtil.ShowErrorMessage("出力月(至)にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(至)からフォーカスが外れる時、案内が無効状態に制御されます
    ''' </summary>
    Private Sub uclToOutputMonth_Leave(ByVal sender As System.Object, ByVal e As EventArgs) Handles uclToOutputMonth.Leave

        Try
            '案内を無効にする
            DisabledFunctionGuide()

        Catch ex As Exception
            'エラーをロギングし、ユーザーにメッセージを表示します
            UIUtil.ShowErrorMessage("出力月(至)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 出力月(至)からキー押下でフォーカスが外れる時、出力月(至)が入力されていない場合は、出力月(自)の値を出力月(至)の初期値に設定します
    ''' </summary>
    Private Sub uclToOutputMonth_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToOutputMonth.KeyExit
        ' Defaults the to-month only when the field is left with the Right key while it is empty.
        ' For example, with from-month 4, to-month blank and Right pressed, the to-month becomes
        ' 4. Any other exit key, or a to-month already set, leaves the value untouched, so
        ' IsValidForm can still flag an empty to-month.
        Try
            'キー押下で出力月(至)からフォーカスが外れる場合かつ、出力月(至)が入力されていない場合
            If e.Key = GrapeCity.Win.Input.ExitKeys.Right AndAlso uclToOutputMonth.Value Is Nothing Then
                '出力月(至)の値を出力月(自)と同じものに初期値化する
                uclToOutputMonth.Value = uclFromOutputMonth.Value
            End If
        Catch ex As Exception
            'エラーをロギングし、ユーザーにメッセージを表示します
            UIUtil.ShowErrorMessage("出力月(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月(至)でガイドが選択された時、フォーカスを次の項目に移す
    ''' </summary>
    Private Sub uclToOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToOutputMonth.GuideSelected
        ' Same forward focus move as the from-month guide selection.
        Try
            '次のコントロールへフォーカスを移す
            Me.SelectNextControl(uclToOutputMonth, True, True, True, True)
        Catch ex As Exception
            'エラーをロギングし、ユーザーにメッセージを表示します
            UIUtil.ShowErrorMessage("出力月(至)でガイドが選択された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' [F9] 出力開始が押下された時の制御を行います
    ''' </summary>
    Private Sub frmZaiShKeisanHohoBetsuOutput_F9KeyDown() Handles MyBase.F9KeyDown
        '消費税情報内訳データセット
        Dim shohizeiTotalMeise As CZaiShohizeiErrorListOutputMeisaiData = Nothing
        ' These data sets are declared outside the inner Try so that its Finally can dispose them
        ' on whichever path leaves the calculation chain.
        Dim jigyoBunruiCalcKekkaInfo As CZaiJigyoBunruiCalcKekkaInfoData = Nothing
        Dim jigyoBunruiCalcKekkaInfo2 As CZaiJigyoBunruiCalcKekkaInfo2Data = Nothing
        Dim shohizeiTotalData As CZaiTotalShohizeiDenpyoKekkaInfoData = Nothing
        Dim args As PrintShijiDataInfo
        ' PintBase is assigned only when the whole calculation chain completes. Every Exit Sub
        ' inside the inner Try leaves the method before the print call below reads it.
        Dim PintBase As ZaiShKeisanHohoBetsuOutputResultData
        Try
            'エラー処理チェック
            If Not (Me.Validate()) Then
                ' Validate raises the controls' validation first; if validation fails, nothing
                ' else happens.
                Exit Sub
            End If

            'F9:出力開始が押下された時の処理を行います
            If (Not IsValidForm()) Then
                ' IsValidForm guarantees both months are set and in order before any calculation
                ' starts.
                Exit Sub
            End If

            '消費税計算ロジッククラスのインスタンス生成
            Dim createGW As ZaiShShohizeiCalcLogicGW = New ZaiShShohizeiCalcLogicGW()
            Dim ShohizeiCalcKekkaInfoData As ZaiShShohizeiCalcInfoData
            Try

                'プログレスバー表示
                ShowProgress()
                Dim fromTsuki As Integer
                Dim toTsuki As Integer
                Dim fromDate, toDate As DateTime

                ' NInt converts the controls' DBValue to integers; IsValidForm has already
                ' rejected empty fields.
                fromTsuki = NullReplace.NInt(uclFromOutputMonth.DBValue)
                toTsuki = NullReplace.NInt(uclToOutputMonth.DBValue)
                ' Month numbers become dates through the KiKbn = 1 row of the month table: the
                ' from-month supplies KikanFrom and the to-month supplies KikanTo. For example,
                ' months 4 to 6 give the start of month 4's period and the end of month 6's. If no
                ' row matches, indexing (0) throws, the inner Finally runs, and the outer Catch
                ' reports the error.
                fromDate = (DirectCast(Me.m_tsukiInfo.C_ZaiTsukisu.Select(String.Format("Tsuki = {0} AND KiKbn = 1", fromTsuki)), CZaiTsukisuData.C_ZaiTsukisuRow()))(0).KikanFrom
                toDate = (DirectCast(Me.m_tsukiInfo.C_ZaiTsukisu.Select(String.Format("Tsuki = {0} AND KiKbn = 1", toTsuki)), CZaiTsukisuData.C_ZaiTsukisuRow()))(0).KikanTo

                ' ShohizeiInfo holds the early-info tax settings for the client's FromJigyoNendo.
                ' The checks below use it only when early-info rows exist; otherwise they use the
                ' basic-info row.
                Dim ZaiShohizeiSetting As New ZaiShohizeiSetting(m_KomonsakiInfo, m_ZaiBasicInfo, m_KomonsakiEarlyShohizeiInfo)
                Dim ShohizeiInfo As ZaiShohizeiSetting.ShohizeiInfo = ZaiShohizeiSetting.GetShohizeiSetting(Me.UserContext.Komonsaki.FromJigyoNendo)

                ' For a period ending on or after the cutoff literal, output stops with an error
                ' when ShohizeiCalcMethodKbn is "0", "1" or "3", DirectDebitKbn is "2" and
                ' NenIkkatsuKeisanType is False. The basic-info row is tested first, then the
                ' early-info setting if early rows exist, so both sources must pass.
                If #10/1/2023# <= toDate Then
                    Dim Chk As List(Of String) = New List(Of String)(New String() {"0", "1", "3"})
                    If Chk.Contains(m_ZaiBasicInfo.M_ZaiBasicInfo.Item(0).ShohizeiCalcMethodKbn) Then
                        If m_ZaiBasicInfo.M_ZaiBasicInfo.Item(0).DirectDebitKbn = "2" AndAlso m_ZaiBasicInfo.M_ZaiBasicInfo.Item(0).NenIkkatsuKeisanType = False Then
                            UIUtil.ShowMessage2(Me.UserContext, "Zai_err_ShNenIkkatsuWirimodoshiTsumiage", "", "", "", "", "", "")
                            ' Exit Sub here still runs the inner Finally, which disposes the data
                            ' and closes the progress display.
                            Exit Sub
                        End If
                    End If
                    If m_KomonsakiEarlyShohizeiInfo IsNot Nothing AndAlso m_KomonsakiEarlyShohizeiInfo.M_CmmKomonsakiEarlyShohizeiInfo.Rows.Count <> 0 AndAlso Chk.Contains(ShohizeiInfo.ShohizeiCalcMethodKbn) Then
                        If ShohizeiInfo.DirectDebitKbn = "2" AndAlso ShohizeiInfo.NenIkkatsuKeisanType = False Then
                            UIUtil.ShowMessage2(Me.UserContext, "Zai_err_ShNenIkkatsuWirimodoshiTsumiage", "", "", "", "", "", "")
                            Exit Sub
                        End If
                    End If
                End If


                ' New DateTime equals DateTime.MinValue, which the comparisons below treat as
                ' having no invoice registration. Only the first registration row is read.
                Dim InvoiceServicedate As DateTime = New DateTime
                If m_KomonsakiInvoiceInfo.M_CmmKomonsakiInvoiceInfo.Count <> 0 Then
                    InvoiceServicedate = m_KomonsakiInvoiceInfo.M_CmmKomonsakiInvoiceInfo(0).RegistrationDate
                End If

                Dim ZeiAritsuKeishaJigyoTsumiageKanri As Boolean

                ' The flag is set by either of two conditions. Case A needs a registration dated
                ' after the cutoff, with the period spanning the cutoff. Case B needs the period
                ' to start on or after the cutoff but before registration. Case B cannot hold
                ' without a registration, because fromDate is never earlier than
                ' DateTime.MinValue; that situation is handled separately further down.
                ZeiAritsuKeishaJigyoTsumiageKanri = False
                'Ａ）工期自が「2023/10/1」より前で、工期至が「2023/10/1」以降かつ「2023/10/1」より後に適格事業者になった場合
                'Ｂ）工期自が「2023/10/1」以降で、工期自の時点で適格事業者になっていない場合
                If (InvoiceServicedate <> DateTime.MinValue AndAlso fromDate < #10/1/2023# AndAlso #10/1/2023# <= toDate AndAlso #10/1/2023# < InvoiceServicedate) _
                    OrElse (#10/1/2023# <= fromDate AndAlso fromDate < InvoiceServicedate) Then

                    ' The method code comes from the early-info setting when early rows exist,
                    ' otherwise from the basic-info row. Only "0" and "1" set the flag here,
                    ' unlike the "0"/"1"/"3" set used in the earlier error check.
                    If m_KomonsakiEarlyShohizeiInfo IsNot Nothing AndAlso m_KomonsakiEarlyShohizeiInfo.M_CmmKomonsakiEarlyShohizeiInfo.Rows.Count <> 0 Then
                        '工事別企業体の場合 
                        '工期自の時点で、早見案内の消費税計算方法が0,1の場合
                        If ShohizeiInfo.ShohizeiCalcMethodKbn = "0" OrElse ShohizeiInfo.ShohizeiCalcMethodKbn = "1" Then
                            ZeiAritsuKeishaJigyoTsumiageKanri = True
                        End If
                    Else
                        '会社の場合
                        '工期自の時点で、基本の消費税計算方法が0,1の場合
                        If m_ZaiBasicInfo.M_ZaiBasicInfo.Item(0).ShohizeiCalcMethodKbn = "0" OrElse m_ZaiBasicInfo.M_ZaiBasicInfo.Item(0).ShohizeiCalcMethodKbn = "1" Then
                            ZeiAritsuKeishaJigyoTsumiageKanri = True
                        End If
                    End If

                End If

                '工期至が「2023/10/1」以降で、適格事業者の登録がない場合
                If #10/1/2023# <= toDate AndAlso InvoiceServicedate = DateTime.MinValue Then
                    '基本の消費税計算方法が0,1の場合
                    If m_ZaiBasicInfo.M_ZaiBasicInfo.Item(0).ShohizeiCalcMethodKbn = "0" OrElse m_ZaiBasicInfo.M_ZaiBasicInfo.Item(0).ShohizeiCalcMethodKbn = "1" Then
                        ZeiAritsuKeishaJigyoTsumiageKanri = True
                    End If
                End If

                If ZeiAritsuKeishaJigyoTsumiageKanri = True Then
                    ' A confirmation message is shown; a SHISEN_COMPARE_ARI result stops output,
                    ' and any other result continues the calculation.
                    If (UIUtil.ShowMessage2(Me.UserContext, "Zai_con_ShTsumiageFutekiyo", "", "", "", "", "", "") = MessageDialogResult2.SHISEN_COMPARE_ARI) Then
                        Exit Sub
                    End If
                End If


                '消費税情報内訳データセット
                shohizeiTotalMeise = createGW.CheckShohizeiError(UserContext, 1, fromTsuki, toTsuki, False)

                ' GetErrDenpyo returns Nothing only when the user cancels the warning list, which
                ' closes this form. An empty array means no flagged tickets. The array is reused
                ' by the aggregation and both divide calculations, so all three see the same
                ' ticket set.
                Dim errorDenpyoArray As Integer() = GetErrDenpyo(shohizeiTotalMeise)

                If errorDenpyoArray Is Nothing Then
                    Me.Close()
                    Exit Sub
                End If

                shohizeiTotalData = createGW.ShohizeiDenpyoShukei(UserContext, fromTsuki, toTsuki, errorDenpyoArray)

                ' CheckDai6Shu is evaluated on the aggregated data for the from-month. A True
                ' result hides progress, shows the message and closes the form without printing.
                If ZaiShzUICommon.CheckDai6Shu(fromTsuki, ZaiFwConst.KiKbn.Jigyo, m_KomonsakiInfo, m_tsukiInfo, shohizeiTotalData) Then

                    CloseProgress()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_Dai6shuOutput", "", "", "", "", "", "")

                    Me.Close()
                    Exit Sub
                End If

                Dim vr051ControlData As CZaiDivideJigyoBunruiCalcVR051Data = Nothing
                Dim divideJudgeData As CZaiDivideJudgementData = Nothing
                Dim vr051CalcData As CZaiDivideVR051CalcData = Nothing

                Dim shinkokushoYoshiki As ZaiShConst.ShinkokushoYoshikiKbn

                ' The form style selects the calculation branch below. Chowa5Gou is folded into
                ' Chowa4Gou, so both use JigyoBunruiCalc10Per.
                shinkokushoYoshiki = ZaiShzUICommon.GetShohizeiShinkokushoYoshiki(fromTsuki, toTsuki, ZaiFwConst.KiKbn.Jigyo, m_tsukiInfo)
                If ZaiShConst.ShinkokushoYoshikiKbn.Chowa5Gou = shinkokushoYoshiki Then
                    shinkokushoYoshiki = ZaiShConst.ShinkokushoYoshikiKbn.Chowa4Gou
                End If

                ' divideJudgeData is fetched before the branch because the Else branch,
                ' DivideVR051CalcControl and ShohizeiCalc2 all read it.
                divideJudgeData = createGW.DivideJudgement(UserContext, 1, fromTsuki, toTsuki)

                ' Chowa1Gou and Chowa2Gou fill jigyoBunruiCalcKekkaInfo; every other form fills jigyoBunruiCalcKekkaInfo2. The
                ' unused one stays Nothing, and both go to ShohizeiCalc2.
                If shinkokushoYoshiki = ZaiShConst.ShinkokushoYoshikiKbn.Chowa1Gou OrElse shinkokushoYoshiki = ZaiShConst.ShinkokushoYoshikiKbn.Chowa2Gou Then
                    'VR-028.①項に登録された消費税区分単位の課税売上計算有無項目が「0:課税売上計算しない」の消費税集計事業分類計算
                    jigyoBunruiCalcKekkaInfo = createGW.JigyoBunruiCalc1(UserContext, shohizeiTotalData)
                    ' The user reviews the calculated result in a selection dialog; cancelling
                    ' yields Nothing and closes the form.
                    jigyoBunruiCalcKekkaInfo = GetKekkaInfo(jigyoBunruiCalcKekkaInfo)

                    If (jigyoBunruiCalcKekkaInfo Is Nothing) Then
                        Me.Close()
                        Exit Sub
                    End If
                ElseIf shinkokushoYoshiki = ZaiShConst.ShinkokushoYoshikiKbn.Chowa3Gou OrElse shinkokushoYoshiki = ZaiShConst.ShinkokushoYoshikiKbn.Chowa3GouGenmen Then
                    'VR-028.①項に登録された消費税区分単位の課税売上計算有無項目が「0:課税売上計算しない」の消費税集計事業分類計算 For 第２号様式
                    jigyoBunruiCalcKekkaInfo2 = createGW.JigyoBunruiCalc2(UserContext, shohizeiTotalData)
                    ' Chowa3Gou and Chowa3GouGenmen share JigyoBunruiCalc2 and then pass through
                    ' the same selection dialog as the other jigyoBunruiCalcKekkaInfo2 branches.
                    jigyoBunruiCalcKekkaInfo2 = GetKekkaInfo2(jigyoBunruiCalcKekkaInfo2)

                    If (jigyoBunruiCalcKekkaInfo2 Is Nothing) Then
                        Me.Close()
                        Exit Sub
                    End If
                ElseIf shinkokushoYoshiki = ZaiShConst.ShinkokushoYoshikiKbn.Chowa4Gou Then
                    'VR-028.①項に登録された消費税区分単位の課税売上計算有無項目が「0:課税売上計算しない」の消費税集計事業分類計算 For 第４号様式
                    jigyoBunruiCalcKekkaInfo2 = createGW.JigyoBunruiCalc10Per(UserContext, shohizeiTotalData)
                    jigyoBunruiCalcKekkaInfo2 = GetKekkaInfo2(jigyoBunruiCalcKekkaInfo2)

                    If (jigyoBunruiCalcKekkaInfo2 Is Nothing) Then
                        Me.Close()
                        Exit Sub
                    End If
                Else
                    '共同企業体情報に登録されている割合によって按分された売上高・売上原価額・販売管理費額・控除額を
                    vr051ControlData = createGW.DivideJigyoBunruiCalcControlVR051(UserContext, divideJudgeData, errorDenpyoArray)

                    ' This Else branch covers any style not listed above. It reads a table from
                    ' another subsystem: the user context is copied, switched to "Shz" for the
                    ' same NaibuID, and stamped with this subsystem's ID and version as owner.
                    Dim ShzService As FwkKomonsakiUtilLogicGW = New FwkKomonsakiUtilLogicGW
                    Dim subSysUserCtx As UserContextData
                    subSysUserCtx = ShzService.Copy2NewUserContext(Me.UserContext)
                    subSysUserCtx = ShzService.GetSubSystemUserContext(subSysUserCtx, subSysUserCtx.Komonsaki.NaibuID, "Shz")
                    subSysUserCtx.OwnerSubSystemID = Me.UserContext.SubSystemID
                    subSysUserCtx.OwnerSubSystemVersion = Me.UserContext.SubSystemVersion
                    ' The assembly file name appends the subsystem version right after
                    ' "BusinessLogic". GetShzTableIppan is then invoked on ShzZaimuLogic by
                    ' reflection through InstanceUtil.
                    Dim AssyNmaeS As String = String.Format("Shz.BusinessLogic{0}.dll", subSysUserCtx.SubSystemVersion)
                    Dim obj As Object = InstanceUtil.CreateInstance(AssyNmaeS, "ShzZaimuLogic")
                    Dim ds As System.Data.DataSet = DirectCast(InstanceUtil.ExcuteInstanceMethod(obj, "GetShzTableIppan", subSysUserCtx), System.Data.DataSet)
                    'VR-028.①項に登録された消費税区分単位の課税売上計算有無項目が「0:課税売上計算しない」の消費税集計事業分類計算 For VR-051 & 第６号様式
                    jigyoBunruiCalcKekkaInfo2 = createGW.JigyoBunruiCalcVR051(UserContext, shohizeiTotalData, vr051ControlData)

                    ' The selection dialog is shown only when T_ShzBase has a first row whose
                    ' NiwaritokureiKbn is not True. A missing data set, table or row, or a True
                    ' flag, keeps the calculated result without asking the user.
                    If Not (ds Is Nothing) AndAlso Not (ds.Tables("T_ShzBase") Is Nothing) AndAlso Not (ds.Tables("T_ShzBase").Rows.Count = 0) AndAlso Not (NullReplace.NBool(ds.Tables("T_ShzBase").Rows(0)("NiwaritokureiKbn")) = True) Then
                        jigyoBunruiCalcKekkaInfo2 = GetKekkaInfo2(jigyoBunruiCalcKekkaInfo2)
                    End If

                    If (jigyoBunruiCalcKekkaInfo2 Is Nothing) Then
                        Me.Close()
                        Exit Sub
                    End If
                End If

                '共同企業体が計算する集計結果の消費税区分単位の按分された売上高・売上原価額・販売管理費額・控除額情報
                vr051CalcData = createGW.DivideVR051CalcControl(UserContext, divideJudgeData, errorDenpyoArray)

                'VR-028.消費税課税事業者が行う法人税特別税__共同企業体の事業分類別計算
                ShohizeiCalcKekkaInfoData = createGW.ShohizeiCalc2(UserContext, shohizeiTotalData, jigyoBunruiCalcKekkaInfo, jigyoBunruiCalcKekkaInfo2, divideJudgeData, vr051CalcData, fromTsuki, toTsuki, False, 1, True, True)

                ' Report creation receives GetTsukisu values, while the calculation calls above
                ' used the DBValue month numbers; IsValidForm compares the same GetTsukisu values
                ' to check order.
                Dim fromMonth As Integer = uclFromOutputMonth.GetTsukisu()
                Dim toMonth As Integer = uclToOutputMonth.GetTsukisu()

                '消費税_消費税_消費税計算方法別の比較表の設定を行い
                PintBase = (New ZaiShKeisanHohoBetsuOutputCreateLogicGW()).CreateReportData(UserContext, shohizeiTotalData, ShohizeiCalcKekkaInfoData, fromMonth, toMonth, vr051CalcData)

            Finally
                ' Runs on every exit from the chain, including early Exit Sub and exceptions, so
                ' the aggregation, error and classification data sets are disposed and progress is
                ' closed before control leaves.
                createGW = Nothing
                If shohizeiTotalMeise IsNot Nothing Then
                    shohizeiTotalMeise.Dispose()
                    shohizeiTotalMeise = Nothing
                End If
                If shohizeiTotalData IsNot Nothing Then
                    shohizeiTotalData.Dispose()
                    shohizeiTotalData = Nothing
                End If
                If jigyoBunruiCalcKekkaInfo IsNot Nothing Then
                    jigyoBunruiCalcKekkaInfo.Dispose()
                    jigyoBunruiCalcKekkaInfo = Nothing
                End If
                ShohizeiCalcKekkaInfoData = Nothing
                CloseProgress()
            End Try

            '印刷データ作成
            args = New PrintShijiDataInfo
            ' Reached only when the inner block finished without exiting. The report data is
            ' registered under the "ZaiShKeisanHohoBetsuOutputEdit" key, and the base class's
            ' ReportStartCallingAuto starts printing.
            args.Add("ZaiShKeisanHohoBetsuOutputEdit", Nothing, PintBase)

            '印刷開始処理呼び出し
            Me.ReportStartCallingAuto(args)

        Catch ex As Exception
            'エラーをロギングし、ユーザーにメッセージを表示します
            UIUtil.ShowErrorMessage("F9:出力開始が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ' Clears the local references whether printing succeeded or threw.
            PintBase = Nothing
            args = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' [F12] 終了が押下された時の制御を行います
    ''' </summary>
    Private Sub frmZaiShKeisanHohoBetsuOutput_F12KeyDown() Handles MyBase.F12KeyDown
        ' Closes only this form, whereas SF12 closes every form through FormController.
        Try
            'F12:終了が押下された時の処理を行います
            Me.Close()
        Catch ex As Exception
            'エラーをロギングし、ユーザーにメッセージを表示します
            UIUtil.ShowErrorMessage("F12:終了が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' [SF2] 案内前進が押下された時の制御を行います
    ''' </summary>
    Private Sub frmZaiShKeisanHohoBetsuOutput_SF2KeyDown() Handles MyBase.SF2KeyDown
        Try
            'SF2:案内前進が押下された時の処理を行います
            If TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                ' Pages the guide forward only when a month editor has focus, which matches the
                ' times the SF2 key is enabled.
                CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(True)
            End If
        Catch ex As Exception
            'エラーをロギングし、ユーザーにメッセージを表示します
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' [SF3] 案内後退が押下された時の制御を行います
    ''' </summary>
    Private Sub frmZaiShKeisanHohoBetsuOutput_SF3KeyDown() Handles MyBase.SF3KeyDown
        Try
            'SF3:案内後退が押下された時の処理を行います
            If TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                ' Pages the guide backward; with focus on any other control the key does nothing.
                CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(False)
            End If
        Catch ex As Exception
            'エラーをロギングし、ユーザーにメッセージを表示します
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' [SF12] 全終了が押下された時の制御を行います
    ''' </summary>
    Private Sub frmZaiShKeisanHohoBetsuOutput_SF12KeyDown() Handles MyBase.SF12KeyDown
        Try
            'SF12:全終了が押下された時の処理を行います
            FormController.Instance.AllClose()
        Catch ex As Exception
            'エラーをロギングし、ユーザーにメッセージを表示します
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' [F9] キー押下で行われる入力チェックを行います
    ''' </summary>
    ''' <returns>判定結果</returns>
    ''' <remarks>入力に誤りがない場合は戻り値はTrue</remarks>
    Private Function IsValidForm() As Boolean
        '出力月(自)でエラーをクリア
        uclFromOutputMonth.ClearError()
        '出力月(至)でエラーをクリア
        uclToOutputMonth.ClearError()

        '出力月(自)が何も入力されていない場合
        If uclFromOutputMonth.Value Is Nothing Then
            '出力月(自)でエラーを立てる
            uclFromOutputMonth.SetError()
            ' Both fields' errors were cleared first, so each press starts fresh. The first
            ' failing check marks its own field, shows one message, focuses that field and returns
            ' immediately, so later checks are not reached.
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            uclFromOutputMonth.Focus()
            Return False
        End If

        '出力月(至)が何も入力されていない場合
        If uclToOutputMonth.Value Is Nothing Then
            '出力月(至)でエラーを立てる
            uclToOutputMonth.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            uclToOutputMonth.Focus()

            Return False
        End If

        '大小関係チェック
        '出力月(自)の値が出力月(至)より大きい場合
        If Me.uclToOutputMonth.GetTsukisu() < Me.uclFromOutputMonth.GetTsukisu() Then
            '出力月(至)でエラーを立てる
            uclToOutputMonth.SetError()
            ' Order is compared on GetTsukisu values: a from-month of 6 with a to-month of 4 fails
            ' with the to-month marked, while equal months pass.
            UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            uclToOutputMonth.Focus()
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' エラー伝票配列を返す
    ''' </summary>
    ''' <param name="cErrorListData">消費税データ発生警告リストクラス（共同企業体）</param>
    ''' <returns></returns>
    Private Function GetErrDenpyo(ByVal cErrorListData As CZaiShohizeiErrorListOutputMeisaiData) As Integer()

        ' Returns an empty array when no GyoKbn = 1 rows exist, the distinct ShiwakeSerialNumber
        ' values when the user confirms the warning dialog, or Nothing when the user cancels it.
        Dim errDenpyoArray As New ArrayList()

        'エラーリスト出力対象の消費税情報内訳行をすべて取得
        Dim errorMeisai() As CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow = _
         DirectCast(cErrorListData.C_ZaiShohizeiErrorListOutputMeisai.Select("GyoKbn = 1"), CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow())

        '対象データがある場合
        If (0 < errorMeisai.Length) Then

            ' Progress is hidden while the modal list is open and reshown only on OK. On cancel
            ' the caller closes the form and the inner Finally closes progress.
            CloseProgress()
            '消費税データ発生警告リスト画面を表示する
            Using frm As New frmZaiShShohizeiErrorList()
                frm.ShohizeiErrorListOutputMeisai = cErrorListData
                If (FormController.Instance.ShowDialog(frm, Me, Nothing) = Windows.Forms.DialogResult.OK) Then

                    ShowProgress()
                    '同じ伝票番号を排除して配列を作成
                    For ind As Integer = 0 To errorMeisai.Length - 1
                        ' Duplicates are removed with a linear Contains check, keeping first-seen
                        ' order; for example, rows numbered 5, 5, 7 give 5, 7.
                        If (Not errDenpyoArray.Contains(errorMeisai(ind).ShiwakeSerialNumber)) Then
                            errDenpyoArray.Add(errorMeisai(ind).ShiwakeSerialNumber)
                        End If
                    Next

                Else
                    Return Nothing
                End If
            End Using
        End If

        'エラー伝票配列をIntで返す
        Return DirectCast(errDenpyoArray.ToArray(GetType(Integer)), Integer())

    End Function

    ''' <summary>
    ''' 工事別情報の取得0/10%未済分選択画面
    ''' </summary>
    ''' <param name="jigyoBunruiCalcKekkaInfo"></param>
    ''' <returns></returns>
    Private Function GetKekkaInfo(ByVal jigyoBunruiCalcKekkaInfo As CZaiJigyoBunruiCalcKekkaInfoData) As CZaiJigyoBunruiCalcKekkaInfoData
        ' The dialog receives the calculated data and, on OK, its KazeiKikankeiInfo becomes the
        ' result. Any other dialog result returns Nothing, which callers treat as a cancel that
        ' closes the form.
        Using frm As New frmZaiSh8PerMinashiSelect()
            frm.KazeiKikankeiInfo = jigyoBunruiCalcKekkaInfo

            CloseProgress()
            If (FormController.Instance.ShowDialog(frm, Me, Nothing) = Windows.Forms.DialogResult.OK) Then
                ShowProgress()
                jigyoBunruiCalcKekkaInfo = frm.KazeiKikankeiInfo
            Else
                Return Nothing
            End If
        End Using

        Return jigyoBunruiCalcKekkaInfo
    End Function

    ''' <summary>
    ''' 工事別情報の取得 For 6種計算用 0/10%未済分選択画面
    ''' </summary>
    ''' <param name="jigyoBunruiCalcKekkaInfo2"></param>
    ''' <returns></returns>
    Private Function GetKekkaInfo2(ByVal jigyoBunruiCalcKekkaInfo2 As CZaiJigyoBunruiCalcKekkaInfo2Data) As CZaiJigyoBunruiCalcKekkaInfo2Data
        ' Same flow as GetKekkaInfo but with frmZaiSh6ShuMinashiSelect, used by the branches that
        ' fill jigyoBunruiCalcKekkaInfo2.
        Using frm As New frmZaiSh6ShuMinashiSelect()
            frm.KazeiKikankeiInfo = jigyoBunruiCalcKekkaInfo2

            CloseProgress()

            If (FormController.Instance.ShowDialog(frm, Me, Nothing) = Windows.Forms.DialogResult.OK) Then
                ShowProgress()
                jigyoBunruiCalcKekkaInfo2 = frm.KazeiKikankeiInfo
            Else
                Return Nothing
            End If
        End Using

        Return jigyoBunruiCalcKekkaInfo2
    End Function

    ''' <summary>
    ''' 有効な案内を再描画する
    ''' </summary>
    Private Sub EnabledFunctionGuide()
        '案内を有効にする
        uclFunction.SF2KeyText = "案内前進"
        ' Text and Enabled are set together so the function bar shows a label only while the key
        ' actually works.
        uclFunction.SF2Enabled = True
        uclFunction.SF3KeyText = "案内後退"
        uclFunction.SF3Enabled = True
    End Sub

    ''' <summary>
    ''' 無効な案内を再描画する
    ''' </summary>
    Private Sub DisabledFunctionGuide()
        '案内を無効にする
        uclFunction.SF2KeyText = String.Empty
        ' Empty text together with the disabled state hides the guide labels while focus is
        ' outside the month fields.
        uclFunction.SF2Enabled = False
        uclFunction.SF3KeyText = String.Empty
        uclFunction.SF3Enabled = False
    End Sub

End Class
