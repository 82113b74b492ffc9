' Prints, in one run, the reports reserved for a single month. It loads reservation, output-style
' and basic-info data, and lists each report whose reservation holds copies for the chosen month.
' On F9 it builds every listed report's data and hands the whole set to the report engine in one
' call. Load builds a reservation filter once, from the system kind and the client gyoshu. Month
' edits, guide selection and the F6 reservation dialog all rebuild the list through
' ReSetReportList. F9 walks the selected rows in two passes, so that the KeieiBunseki report can
' receive the edit names collected in the first pass.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleConst
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ka.Data
Imports Jalnorex.Ixvorio.Zai.Ka.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.UI
Imports Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle

Public Class frmZaiGtYoyakuRenzokuOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "定数"
    ''' <summary>
    ''' Paper kinds compared with OutputStyle.ShisanhyoPaperKbn in GetShisanhyoGroupCode. Each value
    ''' from "1" to "7" picks one trial-balance group code, and any other value yields an empty
    ''' group code.
    ''' </summary>
    Private Const PaperKbnHokokuHakushi As String = "1" '報告用試算表
    Private Const PaperKbnKanjoHakushi As String = "2" '簡易用試算表
    Private Const PaperKbnHokokuA4 As String = "3" '報告用試算表(A4)
    Private Const PaperKbnHokokuForm As String = "4" '報告用試算表(フォーム)
    Private Const PaperKbnKanjoForm As String = "5" '簡易用試算表(フォーム)
    Private Const PaperKbnKojinForm As String = "6" '個人用試算表(フォーム)
    Private Const PaperKbnEigyoForm As String = "7" '営業収支表

    ''' <summary>
    ''' These class names serve two paths. They are Case labels in the F9 dispatch and keys for
    ''' ChangeReportName in SetShisanhyoChohyoName, so renaming one changes both.
    ''' </summary>
    Private Const ReportEditClassHokokuForm As String = "ZaiGtHokokuShisanhyoFormOutputEditControl" '報告用試算表(フォーム)
    Private Const ReportEditClassKojinForm As String = "ZaiGtKojinShisanhyoFormOutputEditControl" '個人用試算表(フォーム)

    Private Const COReports As Boolean = False
    Private Const ActiveReports As Boolean = True

    '案内前進、後退
    Private Const SF2Text As String = "案内前進"
    ''' <summary>
    ''' Captions for the SF2 and SF3 keys. uclMonth_Enter sets them and uclMonth_Leave clears them,
    ''' so they show only while the month editor has focus.
    ''' </summary>
    Private Const SF3Text As String = "案内後退"

#End Region

#Region " プロパティでラップされていないメンバ変数 "
    ''' <summary>
    ''' Holds everything GetData returned: reservations, output style and basic info. Load and F6
    ''' replace it as a whole. OutputStyle, PrintYoyaku and the F9 handler all read through it, so
    ''' it must be assigned before any of them run.
    ''' </summary>
    Dim m_YoyakuRenzokuResultData As ZaiGtYoyakuRenzokuOutputResultData '予約連続のデータ
    ''' <summary>
    ''' Row filter built once in Load and applied to the reservation view on each ReSetReportList
    ''' call.
    ''' </summary>
    Private m_PrintYoyakuFilter As String   '予約データのフィルター

#End Region

#Region " プロパティでラップするメンバ変数 "

#Region " Property Name : OutputStyle , Type : Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow "
    Private ReadOnly Property OutputStyle() As Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow
        Get
            ' Reads the first output-style row, so that table must hold at least one row or the
            ' index fails. Because it reads through the current result object, the settings follow
            ' an F6 reload without further code.
            Return m_YoyakuRenzokuResultData.OutputStyle.M_ZaiOutputStyle(0)
        End Get
    End Property
#End Region

#Region " Property Name : PrintYoyaku , Type : Fw.Data.ZaiPrintYoyakuData.M_ZaiPrintYoyakuDataTable "
    Private ReadOnly Property PrintYoyaku() As Fw.Data.ZaiPrintYoyakuData.M_ZaiPrintYoyakuDataTable
        Get
            ' Returns the reservation table itself. ReSetReportList sets the filter and sort on
            ' its DefaultView, and those settings stay on the table after the call.
            Return m_YoyakuRenzokuResultData.PrintYoyaku.M_ZaiPrintYoyaku
        End Get
    End Property

#End Region

#Region " Property Name : PrintYoyakuFilter , Type : String "
    Private Property PrintYoyakuFilter() As String
        Get
            Return m_PrintYoyakuFilter
        End Get
        Set(ByVal Value As String)
            m_PrintYoyakuFilter = Value
        End Set
    End Property
#End Region

#Region " Property Name : KomonsakiGyoshu , Type : ZaiFw2BasicInfoUtility.GyoshuType "
    ''' <summary>
    ''' Set once in Load from the first basic-info row and not recomputed when F6 reloads the data.
    ''' The filter, the F9 gateway choices, GetYosanKanriGroupCode and SetShisanhyoChohyoName all
    ''' branch on this value.
    ''' </summary>
    Private m_komonsakiGyoshu As ZaiFw2BasicInfoUtility.GyoshuType

    ''' <summary>
    ''' 顧問先の業種を表すプロパティです。
    ''' </summary>
    Private ReadOnly Property KomonsakiGyoshu() As ZaiFw2BasicInfoUtility.GyoshuType
        Get
            Return m_komonsakiGyoshu
        End Get
    End Property

#End Region

#End Region

#Region " 印刷設定用クラス "
    ''' <summary>
    ''' 印刷する帳票のクラス名、罫線名、部数を保持する為のクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class EditClassInfo
        ''' <summary>クラス名</summary>
        Public ClassName As String
        ''' <summary>罫線名</summary>
        Public EditName As String
        ''' <summary>部数</summary>
        Public Busu As Integer

        ''' <summary>
        ''' F9 creates one instance per sheet row whose copy count is at least 1, and fills all
        ''' three fields before adding it to its list.
        ''' </summary>
        Public Sub New()

        End Sub

    End Class
#End Region

#Region " フォームイベント "

#Region " フォームロード時のイベント "
    ''' <summary>
    ''' フォームロード時のイベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベントパラメータ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiGtYoyakuRenzokuOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The order matters. The data is loaded first, because gyoshu and every OutputStyle read
        ' depend on it. The sheet is then emptied and disabled, and ReSetReportList fills it once
        ' a month is entered.
        Try
            '一覧を作成
            m_YoyakuRenzokuResultData = New ZaiGtYoyakuRenzokuOutputBusinessLogicGW().GetData(Me.UserContext)

            ' Gyoshu comes from the first basic-info row, so that table must not be empty when the
            ' form loads.
            m_komonsakiGyoshu = ZaiFw2BasicInfoUtility.GetGyoshu(m_YoyakuRenzokuResultData.BasicInfoData.M_ZaiBasicInfo(0))

            'dgdReportListの設定
            ReportListSheet.MaxRows = 0
            ' A disabled sheet and disabled F7/F8 keys are the starting state, and ReSetReportList
            ' returns to it whenever the month is invalid.
            ReportListSheet.Enabled = False

            '業種によるフィルター予約の設定
            Dim buffer As New System.Text.StringBuilder

            ' The returned system kind decides whether the reservation list is narrowed to a fixed
            ' IN list of group codes. Only the four client-side kinds tested below get that list.
            Dim systemKbn As FwkConst.ZaiSystemKbn = AccessController.Instance.isZaimu(UserContext)
            If systemKbn = FwkConst.ZaiSystemKbn.KomonsakiJiritsushisanyo OrElse _
            systemKbn = FwkConst.ZaiSystemKbn.KomonsakiHojinsanyo OrElse _
            systemKbn = FwkConst.ZaiSystemKbn.KomonsakiIgyohojinsanyo OrElse _
            systemKbn = FwkConst.ZaiSystemKbn.KomonsakiKensetsuhojinsanyo Then

                ' Group codes allowed for these system kinds. The two Dummy codes are resolved
                ' later in ReSetReportList to a concrete trial-balance or budget code.
                buffer.Append("YoyakuGroupCode IN ('DummyShisanhyo', 'GtRengetsuTaishaku', 'GtRengetsuSonneki', 'DummyYosanKanri', 'GtNikiHikakuTaishaku', 'GtNikiHikakuSonneki')")
                If systemKbn = FwkConst.ZaiSystemKbn.KomonsakiKensetsuhojinsanyo Then
                    ' Replace rewrites every ")" in the buffer. Only one exists here, the end of
                    ' the IN list, so the three extra codes land inside the parentheses: the list
                    ' ends "..., 'GtNikiHikakuSonneki', 'KsSankiHikakuSonneki',
                    ' 'KsGokiTaihiTaishaku', 'KsGokiTaihiSonneki')".
                    buffer.Replace(")", ", 'KsSankiHikakuSonneki', 'KsGokiTaihiTaishaku', 'KsGokiTaihiSonneki')")
                End If

            Else
                ' Other system kinds keep an empty buffer. With an empty RowFilter the DataView
                ' shows every reservation, unless the gyoshu rule below adds a condition.
                buffer.Append(String.Empty)
            End If
            ' Clients whose gyoshu is not Ippan never see the consecutive-month P&L
            ' reservation. Combined with the IN list, the result is "YoyakuGroupCode IN (...)
            ' AND YoyakuGroupCode <> 'KbRengetsuSonnekihyo'".
            If Me.KomonsakiGyoshu <> ZaiFw2BasicInfoUtility.GyoshuType.Ippan Then
                ' The AND joiner is written only when an IN list already exists. For other system
                ' kinds the filter becomes just "YoyakuGroupCode <> 'KbRengetsuSonnekihyo'".
                If 0 < buffer.Length Then
                    buffer.Append(" AND ")
                End If
                buffer.Append("YoyakuGroupCode <> 'KbRengetsuSonnekihyo'")
            End If

            ' Stored for every later ReSetReportList call and never rebuilt, so it keeps the
            ' system kind and gyoshu seen at load time.
            Me.PrintYoyakuFilter = buffer.ToString

            ' The F7 and F8 captions are captured before SetEnabledReportSettingFunction(False)
            ' clears them. Reversing these steps would save empty strings, and F7 and F8 would
            ' never get their captions back.
            f7KeyText = uclFunction.F7KeyText
            f8KeyText = uclFunction.F8KeyText

            Me.SetEnabledReportSettingFunction(False)
            ' F6 opens the reservation editor. Outside main-input mode its caption is blanked and
            ' the key is disabled, so the handler below cannot run.
            If Not ZaiFwUIUtil.CommonControl(Me.UserContext).isMainInput Then
                uclFunction.F6KeyText = ""
                uclFunction.F6Enabled = False
            End If

        Catch ex As Exception
            ' Any failure during load is only reported. m_YoyakuRenzokuResultData may then be
            ' unset, and later handlers that read OutputStyle fail inside their own Try blocks.
            UIUtil.ShowErrorMessage("画面を読み込む時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " F6:印刷予約登録訂正 "
    ''' <summary>
    ''' F6:印刷予約登録訂正です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiGtYoyakuRenzokuOutput_F6KeyDown() Handles Me.F6KeyDown
        Try
            ' The dialog is modal, so the reload below runs only after the user closes it. The
            ' Using block disposes the dialog afterwards.
            Using frm As New frmZaiMsPrintYoyakuInput
                FormController.Instance.ShowDialog(frm, Me, Nothing)
            End Using

            ' Reloads the whole result, so reservations and output-style settings changed in the
            ' dialog take effect. Gyoshu and the filter keep the values from Load.
            Me.m_YoyakuRenzokuResultData = New ZaiGtYoyakuRenzokuOutputBusinessLogicGW().GetData(Me.UserContext)
            ' Rebuilds the list for the month currently entered. If that month is -1,
            ' ReSetReportList empties and disables the list instead.
            Me.ReSetReportList()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6:印刷予約登録訂正が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " F9:出力開始            "
    ''' <summary>
    ''' F9:出力開始です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiGtYoyakuRenzokuOutput_F9KeyDown() Handles Me.F9KeyDown
        ' These analysis results are declared outside the Try and the loops because the first pass
        ' fetches them and the second pass queues them. Each is assigned only when its class name
        ' is on the sheet, and the second pass reads it only for that same class name.
        Dim eigyoNaiyoShirabeResultData As ZaiKbEigyoNaiyoShirabeOutputResultData
        Dim FiveYearComparisonMarginalProfitResultData As ZaiKbGokiHikakuGenkaiRiekiOutputResultData
        Dim keieiNaiyoShirabeResultData As ZaiKbKeieiNaiyoShirabeOutputResultData
        Dim KeieiShindanShiryouResultData As ZaiKbKessanKomokuOutputResultData
        Dim KbYoyakuGetsumatuGenkaiRiekiResultData As ZaiKbRengetsuGenkaiRiekiOutputResultData
        Dim renGetsu As ZaiKbRengetsuSonnekihyoOutputResultData
        Dim KbYoyakuKoukiBSPLResultData As ZaiKbYoyakuGokiBSPLOutputResultData

        ' The flow is: validate the form, show progress, collect the rows that have copies, build
        ' data in two passes, then either show the no-data message or start printing with
        ' everything collected.
        Try
            '入力チェック
            If Not Validate() Then Exit Sub

            '処理中ダイアログを表示する
            Me.ShowProgress()

            '報告式試算表一覧に件数が0の時、印刷処理を行わない
            If ReportListSheet.MaxRows = 0 Then
                '処理中ダイアログを閉じる
                Me.CloseProgress()

                ' Progress is closed before the message so the dialog does not cover it. Finally
                ' calls CloseProgress again on every exit path.
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_YoyakuShiryoNoData", "", "", "", "", "", "")
                Exit Sub
            End If

            ' Collects one EditClassInfo per sheet row whose copy count is at least 1. Rows with 0
            ' copies are never built, even when the report has data.
            Dim alEditClassInfo As New ArrayList
            Dim EditData As EditClassInfo
            Dim i As Integer

            'シートのデータを取得する
            With ReportListSheet
                ' Column 0 of each row holds the edit class name that drives the Select Case
                ' below. Column 3 holds the edit name that analysis and graph reports pass on to
                ' the KeieiBunseki report.
                For i = 0 To .MaxRows - 1
                    '部数
                    If 1 <= Me.ReportListSheet(i, ColumnShurui.Busu) Then

                        EditData = New EditClassInfo
                        'クラスネーム
                        EditData.ClassName = DirectCast(.GetDBValue(New Position(0, i)), String)
                        '罫線名
                        EditData.EditName = DirectCast(.GetDBValue(New Position(3, i)), String)

                        EditData.Busu = Me.ReportListSheet(i, ColumnShurui.Busu)

                        alEditClassInfo.Add(EditData)
                    End If
                Next
            End With

            ' Unlike the other analysis results, these two start as new objects. They are replaced
            ' when their class name is processed in the first pass.
            Dim shikinguriJikokinyuResultData1 As New ZaiShikinguriJikokinyu1OutputResultData
            Dim shikinguriJikokinyuResultData2 As New ZaiShikinguriJikokinyu2OutputResultData
            ' Gathers the edit names of analysis and graph reports in the first pass. The
            ' KeieiBunseki case in the second pass receives them as a String array.
            Dim alEditName As New ArrayList
            ' Set True by any report that has data, and unconditionally by graph reports. If it
            ' stays False, the no-data message is shown and nothing prints.
            Dim formDataCheck As Boolean = False
            ' Accumulates every report to print, in the order added, and is handed to
            ' ReportStartCalling in a single call after both passes.
            Dim outputInfos As New OutputInfoCollection

            '出力処理を行う
            Dim hokokuShiwakeKbn As Integer
            Dim kanjoTaniKbn As Integer
            Dim hokokuA4TaniKbn As Integer
            Dim tsukiFrom As Integer
            Dim tsukiTo As Integer
            Dim kessanShiwakeKbn As Integer
            Dim bufKessanShiwakeKbn As Integer

            ' Both bounds come from the same month selection, so each report is built for one
            ' month. Choosing month 4 gives From = 4 and To = 4, and GetGraphImageData then makes
            ' one image per graph kind.
            tsukiFrom = Me.uclMonth.GetTsukisu
            tsukiTo = Me.uclMonth.GetTsukisu

            '帳票用:決算仕訳
            kessanShiwakeKbn = OutputStyle.ShisanhyoPrintYoyakuKessanSiwakeKbn
            '帳票用:単位区分
            kanjoTaniKbn = OutputStyle.ShisanhyoPrintYoyakuTaniKbn
            '経営指導月次月報・月次損益カードの内容用
            hokokuShiwakeKbn = OutputStyle.RengetsuPLPrintYoyakuKessanShiwakeKbn
            ' The monthly P&L closing-entry and unit settings feed only the ZaiGtRengetsuSonneki
            ' case. The trial-balance cases use the ShisanhyoPrintYoyaku settings read just above.
            hokokuA4TaniKbn = OutputStyle.RengetsuPLPrintYoyakuTanniKbn
            ' Unit settings for the three-period PL, the five-period BS and PL, and the diagnosis
            ' report. They are read once before the loop and used unchanged in every case.
            Dim SankiPLTanniKbn As Integer = OutputStyle.SankiPLTanniKbn
            Dim GokiBSTanniKbn As Integer = OutputStyle.GokiBSTanniKbn
            Dim GokiPLTanniKbn As Integer = OutputStyle.GokiPLTanniKbn
            Dim KeieiShindanTanniKbn As Integer = OutputStyle.KeieiShindanTanniKbn

            Dim bufTanniKbn As Integer


            ' Guards the cash-flow calculation so it runs at most once per F9, even when two or
            ' all three of the reports that call it are listed.
            Dim shikinguriCalc As Boolean = False

            ' The basic-info flag converts implicitly to Boolean. When it is False, none of the
            ' three cases calls ShikinguriCalc.
            Dim KeieiBunsekiUmu As Boolean = Me.m_YoyakuRenzokuResultData.BasicInfoData.M_ZaiBasicInfo(0).ShikinGuriKeisanKbn

            ' First pass. Table reports are built and queued at once. Analysis reports only fetch
            ' their data and record their edit name. Graph reports only record their edit name,
            ' and their images wait for the second pass.
            For Each EditData In alEditClassInfo

                '印刷する帳票をＩＦとswitchを使い選択する
                Select Case EditData.ClassName

                    ' Each trial-balance case sends the same input: KiKbn 1, the selected month
                    ' for both bounds, the trial-balance closing-entry and unit settings, and 0
                    ' for the remaining switches. Only the gateway, the result type and the class
                    ' name given to Add differ between them.
                    Case "ZaiGtKanjoshikiShisanhyoOutputEditControl"
                        '勘定式試算表
                        '入力パラメータを設定する
                        Dim shisanhyoInputData As New ZaiGtShisanhyoInputData
                        shisanhyoInputData.OutputRuiseki = 0
                        shisanhyoInputData.KiKbn = 1
                        shisanhyoInputData.TsukisuFrom = tsukiFrom
                        shisanhyoInputData.TsukisuTo = tsukiTo
                        shisanhyoInputData.KessanShiwakeKbn = kessanShiwakeKbn
                        shisanhyoInputData.KingakuTanni = kanjoTaniKbn
                        shisanhyoInputData.TaishakuOutputKbn = 0
                        shisanhyoInputData.SonnekiOutputKbn = 0
                        shisanhyoInputData.UchiwakeOutputKbn = 0
                        shisanhyoInputData.ChohyoKbn = 0

                        '勘定式試算表のデータを取得する
                        Dim gtKanjoshikiResultData As ZaiGtShisanhyoHakushiOutputResultData = New ServiceGateway.ZaiGtHakushiShisanhyoOutputCreateLogicGW().CreateReportData(Me.UserContext, shisanhyoInputData)

                        ' Only results flagged as having data are queued. The fifth Add argument
                        ' is True for this case and False for the form variants, and each case
                        ' must keep its own value.
                        If gtKanjoshikiResultData.OutputDataFlg Then
                            '出力対象データがある場合
                            formDataCheck = True
                            '印刷対象としてadd
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, True, Nothing, gtKanjoshikiResultData)
                        End If

                    ' Uses the same blank-paper gateway and input as the case above. Only
                    ' EditData.ClassName, passed to Add, tells the two apart.
                    Case "ZaiGtHokokushikiShisanhyoOutputEditControl"
                        '報告式試算表
                        '入力パラメータを設定する
                        Dim shisanhyoInputData As New ZaiGtShisanhyoInputData
                        shisanhyoInputData.OutputRuiseki = 0
                        shisanhyoInputData.KiKbn = 1
                        shisanhyoInputData.TsukisuFrom = tsukiFrom
                        shisanhyoInputData.TsukisuTo = tsukiTo
                        shisanhyoInputData.KessanShiwakeKbn = kessanShiwakeKbn
                        shisanhyoInputData.KingakuTanni = kanjoTaniKbn
                        shisanhyoInputData.TaishakuOutputKbn = 0
                        shisanhyoInputData.SonnekiOutputKbn = 0
                        shisanhyoInputData.UchiwakeOutputKbn = 0
                        shisanhyoInputData.ChohyoKbn = 0

                        '報告式試算表のデータを取得する
                        Dim gtHokokushikiResultData As ZaiGtShisanhyoHakushiOutputResultData = New ServiceGateway.ZaiGtHakushiShisanhyoOutputCreateLogicGW().CreateReportData(Me.UserContext, shisanhyoInputData)

                        If gtHokokushikiResultData.OutputDataFlg Then
                            '出力対象データがある場合
                            formDataCheck = True

                            '印刷対象としてadd
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, True, Nothing, gtHokokushikiResultData)
                        End If

                    ' The A4 layout has its own gateway and result type but takes the same input
                    ' object.
                    Case "ZaiGtHokokushikiShisanhyoA4OutputEditControl"
                        '報告式試算表
                        '入力パラメータを設定する
                        Dim shisanhyoInputData As New ZaiGtShisanhyoInputData
                        shisanhyoInputData.OutputRuiseki = 0
                        shisanhyoInputData.KiKbn = 1
                        shisanhyoInputData.TsukisuFrom = tsukiFrom
                        shisanhyoInputData.TsukisuTo = tsukiTo
                        shisanhyoInputData.KessanShiwakeKbn = kessanShiwakeKbn
                        shisanhyoInputData.KingakuTanni = kanjoTaniKbn
                        shisanhyoInputData.TaishakuOutputKbn = 0
                        shisanhyoInputData.SonnekiOutputKbn = 0
                        shisanhyoInputData.UchiwakeOutputKbn = 0
                        shisanhyoInputData.ChohyoKbn = 0

                        '報告式試算表のデータを取得する
                        Dim hokokushikiResultData As ZaiGtHokokushikiShisanhyoA4OutputResultData = New ZaiGtHokokushikiShisanhyoA4OutputCreateLogicGW().CreateReportData(Me.UserContext, shisanhyoInputData)

                        If hokokushikiResultData.OutputDataFlg Then
                            '出力対象データがある場合
                            formDataCheck = True

                            '印刷対象としてadd
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, True, Nothing, hokokushikiResultData)
                        End If

                    ' Matched through the constant so it stays in step with
                    ' SetShisanhyoChohyoName, which can rename this report in the list for medical
                    ' or construction clients.
                    Case ReportEditClassHokokuForm
                        'フォーム試算表
                        '入力パラメータを設定する
                        Dim shisanhyoInputData As New ZaiGtShisanhyoInputData
                        shisanhyoInputData.OutputRuiseki = 0
                        shisanhyoInputData.KiKbn = 1
                        shisanhyoInputData.TsukisuFrom = tsukiFrom
                        shisanhyoInputData.TsukisuTo = tsukiTo
                        shisanhyoInputData.KessanShiwakeKbn = kessanShiwakeKbn
                        shisanhyoInputData.KingakuTanni = kanjoTaniKbn
                        shisanhyoInputData.TaishakuOutputKbn = 0
                        shisanhyoInputData.SonnekiOutputKbn = 0
                        shisanhyoInputData.UchiwakeOutputKbn = 0
                        shisanhyoInputData.ChohyoKbn = 0

                        '報告用試算表（フォーム）のデータを取得する
                        Dim gtHokokuFormResultData As ZaiGtShisanhyoFormOutputResultData = New ServiceGateway.ZaiGtShisanhyoFormOutputCreateLogicGW().CreateReportData(Me.UserContext, shisanhyoInputData)

                        If gtHokokuFormResultData.OutputDataFlg Then
                            '出力対象データがある場合
                            formDataCheck = True

                            '印刷対象としてadd
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, False, Nothing, gtHokokuFormResultData)
                        End If

                    ' Shares the form gateway and the False Add flag with the other two form
                    ' cases.
                    Case "ZaiGtKanjoshikiShisanhyoFormOutputEditControl"
                        'フォーム試算表
                        '入力パラメータを設定する
                        Dim shisanhyoInputData As New ZaiGtShisanhyoInputData
                        shisanhyoInputData.OutputRuiseki = 0
                        shisanhyoInputData.KiKbn = 1
                        shisanhyoInputData.TsukisuFrom = tsukiFrom
                        shisanhyoInputData.TsukisuTo = tsukiTo
                        shisanhyoInputData.KessanShiwakeKbn = kessanShiwakeKbn
                        shisanhyoInputData.KingakuTanni = kanjoTaniKbn
                        shisanhyoInputData.TaishakuOutputKbn = 0
                        shisanhyoInputData.SonnekiOutputKbn = 0
                        shisanhyoInputData.UchiwakeOutputKbn = 0
                        shisanhyoInputData.ChohyoKbn = 0

                        '簡易用試算表（フォーム）のデータを取得する
                        Dim gtKanjoshikiFormResultData As ZaiGtShisanhyoFormOutputResultData = New ServiceGateway.ZaiGtShisanhyoFormOutputCreateLogicGW().CreateReportData(Me.UserContext, shisanhyoInputData)

                        If gtKanjoshikiFormResultData.OutputDataFlg Then
                            '出力対象データがある場合
                            formDataCheck = True

                            '印刷対象としてadd
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, False, Nothing, gtKanjoshikiFormResultData)
                        End If

                    ' Personal form trial balance, also matched through a constant that
                    ' SetShisanhyoChohyoName uses for renaming. It takes the same input and
                    ' gateway as the other form cases.
                    Case ReportEditClassKojinForm
                        '個人用試算表（フォーム）
                        '入力パラメータを設定する
                        Dim shisanhyoInputData As New ZaiGtShisanhyoInputData
                        shisanhyoInputData.OutputRuiseki = 0
                        shisanhyoInputData.KiKbn = 1
                        shisanhyoInputData.TsukisuFrom = tsukiFrom
                        shisanhyoInputData.TsukisuTo = tsukiTo
                        shisanhyoInputData.KessanShiwakeKbn = kessanShiwakeKbn
                        shisanhyoInputData.KingakuTanni = kanjoTaniKbn
                        shisanhyoInputData.TaishakuOutputKbn = 0
                        shisanhyoInputData.SonnekiOutputKbn = 0
                        shisanhyoInputData.UchiwakeOutputKbn = 0
                        shisanhyoInputData.ChohyoKbn = 0

                        '個人用試算表（フォーム）のデータを取得する
                        Dim gtKojinFormResultData As ZaiGtShisanhyoFormOutputResultData = New ZaiGtShisanhyoFormOutputCreateLogicGW().CreateReportData(Me.UserContext, shisanhyoInputData)

                        If gtKojinFormResultData.OutputDataFlg Then
                            formDataCheck = True

                            '印刷対象としてadd
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, False, Nothing, gtKojinFormResultData)
                        End If

                    ' Takes its arguments positionally: 1, the month bounds, the trial-balance
                    ' closing-entry and unit settings, and two zeros.
                    Case "ZaiGtEigyoShushihyoOutputEditControl"
                        '営業収支表（診療所用）
                        '営業収支表（診療所用）を出力する

                        Dim shushihyoOutputData As ZaiGtEigyoShushihyoOutputResultData = New ServiceGateway.ZaiGtEigyoShushihyoOutputCreateLogicGW().CreateReportData(Me.UserContext, _
                                    1, tsukiFrom, tsukiTo, _
                                    kessanShiwakeKbn, kanjoTaniKbn, 0, 0)

                        If shushihyoOutputData.OutputDataFlg Then
                            '出力対象データがある場合
                            formDataCheck = True

                            '印刷対象としてadd
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, False, Nothing, shushihyoOutputData)
                        End If

                    Case "ZaiGtRengetsuTaishakuOutputEditControl"
                        '月次資料の前月対比、残高
                        Dim HakkoSiwakeKbn As String
                        ' The Boolean setting becomes the string "1" or "0" this gateway takes.
                        ' The unit setting is converted to a String on assignment.
                        If OutputStyle.RengetsuBSPrintYoyakuKessanShiwakeKbn Then
                            HakkoSiwakeKbn = "1"
                        Else
                            HakkoSiwakeKbn = "0"
                        End If
                        Dim HakkoTaniKbn As String
                        HakkoTaniKbn = OutputStyle.RengetsuBSPrintYoyakuTanniKbn
                        '月次資料・経営指導月報（前月対比・残高）
                        Dim gtRengetsuTaishakuResultData As ZaiGtRengetsuTaishakuResultData = New ZaiGtRengetsuTaishakuOutputCreateLogicGW().CreateReportData(Me.UserContext, _
                                     tsukiFrom, tsukiTo, HakkoSiwakeKbn, HakkoTaniKbn)
                        If gtRengetsuTaishakuResultData.OutputDataFlg Then
                            '出力対象データがある場合
                            formDataCheck = True

                            '印刷対象としてadd
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, True, Nothing, gtRengetsuTaishakuResultData)
                        End If

                    Case "ZaiGtRengetsuSonnekiOutputEditControl"
                        '月次資料の月次損益
                        Dim gtRengetsuSonnekiInputData As New ZaiGtRengetsuSonnekiInputData
                        gtRengetsuSonnekiInputData.TsukisuFrom = tsukiFrom
                        gtRengetsuSonnekiInputData.TsukisuTo = tsukiTo
                        ' Uses the monthly P&L settings held in hokokuShiwakeKbn and
                        ' hokokuA4TaniKbn, not the trial-balance ones, and 0 for the three output
                        ' switches.
                        gtRengetsuSonnekiInputData.KessanShiwake = hokokuShiwakeKbn
                        gtRengetsuSonnekiInputData.SonnekiKeisanshoKbn = 0
                        gtRengetsuSonnekiInputData.HanbaiIppankanrihiKbn = 0
                        gtRengetsuSonnekiInputData.SeizoGenkaKbn = 0
                        gtRengetsuSonnekiInputData.KingakuTanni = hokokuA4TaniKbn

                        Dim gtRengetsuSonnekiResultData As ZaiGtRengetsuSonnekiResultData = New ZaiGtRengetsuSonnekiOutputCreateLogicGW().CreateReportData(Me.UserContext, gtRengetsuSonnekiInputData)
                        If gtRengetsuSonnekiResultData.OutputDataFlg Then
                            '出力対象データがある場合
                            formDataCheck = True

                            '印刷対象としてadd
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, True, Nothing, gtRengetsuSonnekiResultData)
                        End If

                    ' Both budget cases send only KiKbn 1 and the month bounds. This one queues
                    ' with True, and the form variant below queues with False.
                    Case "ZaiKaYosanKanriOutputEditControl"
                        'F9　予算管理（帳票）
                        Dim YosanKanriInputData As New ZaiKaYosanKanriInputData
                        YosanKanriInputData.KiKbn = 1
                        YosanKanriInputData.TsukiSuFrom = tsukiFrom
                        YosanKanriInputData.TsukiSuTo = tsukiTo

                        Dim YosanKanriResultData As ZaiKaYosanKanriOutputResultData = New ZaiKaYosanKanriOutputCreateLogicGW().CreateReportData(Me.UserContext, YosanKanriInputData)

                        If YosanKanriResultData.OutputDataFlg Then
                            '出力対象データがある場合
                            formDataCheck = True

                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, True, Nothing, YosanKanriResultData)

                        End If

                    ' Form variant of the budget report. GetYosanKanriGroupCode decides which of
                    ' the two budget codes the list offers, so at most one of these cases normally
                    ' matches a row.
                    Case "ZaiKaYosanKanriFormOutputEditControl"
                        '予算管理表（フォーム）
                        Dim FormYosanKanriInput As New ZaiKaYosanKanriInputData
                        FormYosanKanriInput.KiKbn = 1
                        FormYosanKanriInput.TsukiSuFrom = tsukiFrom
                        FormYosanKanriInput.TsukiSuTo = tsukiTo

                        Dim FormYosanKanriResultData As ZaiKaYosanKanriFormOutputResultData = New ZaiKaYosanKanriFormOutputCreateLogicGW().CreateReportData(Me.UserContext, FormYosanKanriInput)

                        If FormYosanKanriResultData.OutputDataFlg Then
                            '出力対象データがある場合
                            formDataCheck = True

                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, False, Nothing, FormYosanKanriResultData)
                        End If

                    ' bufKessanShiwakeKbn and bufTanniKbn are scratch values reassigned by every
                    ' case that uses them, so no value carries over from one case to another.
                    Case "ZaiGtNikiHikakuTaishakuOutputEditControl"
                        '２期比較資料（前期対比）
                        If OutputStyle.NikiHikakuTaishakuKessanShiwakeKbn Then
                            bufKessanShiwakeKbn = 1
                        Else
                            bufKessanShiwakeKbn = 0
                        End If
                        ' NullReplace.NInt turns the unit setting into an Integer before the call.
                        bufTanniKbn = NullReplace.NInt(OutputStyle.NikiHikakuTaishakuTanniKbn)

                        Dim gtNikiHikakuTaishakuResultData As ZaiGtNikiHikakuTaishakuOutputResultData = New ZaiGtNikiHikakuTaishakuOutputCreateLogicGW().CreateReportData(Me.UserContext, _
                                                tsukiFrom, tsukiTo, bufKessanShiwakeKbn, _
                                                bufTanniKbn)
                        If gtNikiHikakuTaishakuResultData.OutputDataFlg Then
                            formDataCheck = True
                            '印刷対象としてadd
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, True, Nothing, gtNikiHikakuTaishakuResultData)
                        End If

                    ' Same pattern as the balance-sheet comparison above, but with the PL
                    ' comparison settings and gateway.
                    Case "ZaiGtNikiHikakuSonnekiOutputEditControl"
                        '２期比較資料（前期対比）
                        If OutputStyle.NikiHikakuSonnekiKessanShiwakeKbn Then
                            bufKessanShiwakeKbn = 1
                        Else
                            bufKessanShiwakeKbn = 0
                        End If
                        bufTanniKbn = NullReplace.NInt(OutputStyle.NikiHikakuSonnekiTanniKbn)
                        '２期比較資料（前期対比）
                        Dim gtNikiHikakuSonnekiResultData As ZaiGtNikiHikakuSonnekiOutputResultData = New ZaiGtNikiHikakuSonnekiOutputCreateLogicGW().CreateReportData(Me.UserContext, _
                                                tsukiFrom, tsukiTo, bufKessanShiwakeKbn, bufTanniKbn)

                        If gtNikiHikakuSonnekiResultData.OutputDataFlg Then
                            formDataCheck = True

                            '印刷対象としてadd
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, True, Nothing, gtNikiHikakuSonnekiResultData)
                        End If

                    ' The three-period comparison sends its own closing-entry setting as 1 or 0
                    ' and the SankiPLTanniKbn unit read before the loop.
                    Case "ZaiKsSankiHikakuSonnekiOutputEditControl"
                        '三期間比較損益

                        Dim sankiHikakuSonnnekiinput As New ZaiKsSankiHikakuSonnekiOutputInputData
                        sankiHikakuSonnnekiinput.TsukisuFrom = tsukiFrom
                        sankiHikakuSonnnekiinput.TsukisuTo = tsukiTo

                        If OutputStyle.SankiPLKessanShiwakeKbn Then
                            sankiHikakuSonnnekiinput.KessanShiwakeKbn = 1
                        Else
                            sankiHikakuSonnnekiinput.KessanShiwakeKbn = 0
                        End If
                        sankiHikakuSonnnekiinput.KingakuTanni = SankiPLTanniKbn
                        ' The occurrence setting is inverted. A value of "0" sends HasseiKbn 1,
                        ' and any other value, including "1", sends 0.
                        If ("0").Equals(OutputStyle.SankiPLHasseiKbn) Then
                            sankiHikakuSonnnekiinput.HasseiKbn = 1
                        Else
                            sankiHikakuSonnnekiinput.HasseiKbn = 0
                        End If
                        Dim sankiHikakuSonnekiResultData As ZaiKsSankiHikakuSonnekiOutputResultData = New ZaiKsSankiHikakuSonnekiOutputCreateLogicGW().CreateReportData(Me.UserContext, sankiHikakuSonnnekiinput)

                        If sankiHikakuSonnekiResultData.OutputDataFlg Then
                            '出力対象データがある場合
                            formDataCheck = True

                            '印刷対象としてadd
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, True, Nothing, sankiHikakuSonnekiResultData)
                        End If

                    ' The five-period BS and PL cases share one input type and one gateway.
                    ' OutputKbn 1 here and 2 in the next case select the statement.
                    Case "ZaiKsGokiTaihiTaishakuOutputEdit"
                        '五期間比較貸借対照表
                        Dim gokiTaihiTaishakuInput As New ZaiKsGokiTaihiInputData
                        gokiTaihiTaishakuInput.TsukisuFrom = tsukiFrom
                        gokiTaihiTaishakuInput.TsukisuTo = tsukiTo
                        If OutputStyle.GokiBSKessanShiwakeKbn Then
                            gokiTaihiTaishakuInput.KessanShiwakeKbn = 1
                        Else
                            gokiTaihiTaishakuInput.KessanShiwakeKbn = 0
                        End If
                        gokiTaihiTaishakuInput.KingakuTanni = GokiBSTanniKbn
                        gokiTaihiTaishakuInput.OutputKbn = 1

                        Dim gokiTaihiTaishakuResultData As ZaiKsGokiTaihiOutputResultData = New ZaiKsGokiTaihiOutputCreateLogicGW().CreateReportData(Me.UserContext, gokiTaihiTaishakuInput)

                        If gokiTaihiTaishakuResultData.OutputDataFlg Then
                            formDataCheck = True

                            '印刷対象としてadd
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, True, Nothing, gokiTaihiTaishakuResultData)
                        End If

                    ' PL counterpart of the case above, using the GokiPL settings and OutputKbn 2.
                    Case "ZaiKsGokiTaihiSonnekiOutputEdit"
                        '五期間比較損益計算書
                        Dim gokiTaihiSonnekiInput As New ZaiKsGokiTaihiInputData
                        gokiTaihiSonnekiInput.TsukisuFrom = tsukiFrom
                        gokiTaihiSonnekiInput.TsukisuTo = tsukiTo
                        If OutputStyle.GokiPLKessanShiwakeKbn Then
                            gokiTaihiSonnekiInput.KessanShiwakeKbn = 1
                        Else
                            gokiTaihiSonnekiInput.KessanShiwakeKbn = 0
                        End If
                        gokiTaihiSonnekiInput.KingakuTanni = GokiPLTanniKbn
                        gokiTaihiSonnekiInput.OutputKbn = 2

                        Dim gokiTaihiSonnekiResultData As ZaiKsGokiTaihiOutputResultData = New ZaiKsGokiTaihiOutputCreateLogicGW().CreateReportData(Me.UserContext, gokiTaihiSonnekiInput)

                        If gokiTaihiSonnekiResultData.OutputDataFlg Then
                            formDataCheck = True

                            '印刷対象としてadd
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, True, Nothing, gokiTaihiSonnekiResultData)
                        End If

                    ' Analysis reports are only fetched here. Their edit name is recorded for the
                    ' KeieiBunseki report, and the result is queued in the second pass under the
                    ' same OutputDataFlg check.
                    Case "ZaiKbRengetsuGenkaiRiekiOutputEdit"
                        '連月限界利益
                        KbYoyakuGetsumatuGenkaiRiekiResultData = New ZaiKbRengetsuGenkaiRiekiOutputCreateLogicGW().CreateReportData(Me.UserContext, _
                                     tsukiFrom, tsukiTo)

                        If KbYoyakuGetsumatuGenkaiRiekiResultData.OutputDataFlg Then
                            formDataCheck = True
                            '印刷対象
                            alEditName.Add(EditData.EditName)
                        End If

                    ' Five-period marginal-profit data is fetched with only the month bounds; no
                    ' output-style setting is passed.
                    Case "ZaiKbGokiHikakuGenkaiRiekiOutputEdit"
                        '五期比較限界利益
                        FiveYearComparisonMarginalProfitResultData = New ZaiKbGokiHikakuGenkaiRiekiOutputCreateLogicGW().CreateReportData(Me.UserContext, _
                                tsukiFrom, tsukiTo)

                        If FiveYearComparisonMarginalProfitResultData.OutputDataFlg Then
                            formDataCheck = True
                            '印刷対象
                            alEditName.Add(EditData.EditName)
                        End If

                    ' Five-period BS/PL data also needs only the month bounds and is queued in the
                    ' second pass.
                    Case "ZaiKbYoyakuGokiBSPLOutputEdit"
                        '予約五期ＢＳ・ＰＬ
                        KbYoyakuKoukiBSPLResultData = New ZaiKbYoyakuGokiBSPLOutputCreateLogicGW().CreateReportData(Me.UserContext, tsukiFrom, tsukiTo)

                        If KbYoyakuKoukiBSPLResultData.OutputDataFlg Then
                            formDataCheck = True
                            '印刷対象
                            alEditName.Add(EditData.EditName)
                        End If

                    ' The gateway depends on gyoshu: general, medical and construction clients
                    ' each have their own. The result is shared through
                    ' eigyoNaiyoShirabeResultData with the second pass.
                    Case "ZaiKbEigyoNaiyoShirabeOutputEditControl"
                        '経営内容調べ 

                        '印刷対象
                        If Me.KomonsakiGyoshu = ZaiFw2BasicInfoUtility.GyoshuType.Ippan Then
                            eigyoNaiyoShirabeResultData = New ZaiKbEigyoNaiyoShirabeOutputCreateLogicGW().CreateReportData(Me.UserContext, tsukiFrom, tsukiTo)
                        ElseIf Me.KomonsakiGyoshu = ZaiFw2BasicInfoUtility.GyoshuType.IGyo Then
                            eigyoNaiyoShirabeResultData = New ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogicGW().CreateReportData(Me.UserContext, tsukiFrom, tsukiTo)
                        ElseIf Me.KomonsakiGyoshu = ZaiFw2BasicInfoUtility.GyoshuType.KensetsuGyo Then
                            eigyoNaiyoShirabeResultData = New ZaiKbKensetsuEigyoNaiyoShirabeOutputCreateLogicGW().CreateReportData(Me.UserContext, tsukiFrom, tsukiTo)
                        End If

                        If eigyoNaiyoShirabeResultData.OutputDataFlg Then
                            formDataCheck = True
                            '印刷対象
                            alEditName.Add(EditData.EditName)
                        End If

                    Case "ZaiKbKeieiNaiyoShirabeOutputEditControl"
                        '経営内容調べ

                        '資金繰り計算を行う
                        If KeieiBunsekiUmu Then
                            If Not shikinguriCalc Then
                                Dim calcLogic As New ZaiFw2ZandakaCalcLogicGW
                                calcLogic.ShikinguriCalc(Me.UserContext)
                                shikinguriCalc = True
                            End If
                        End If

                        ' General and construction clients share one gateway, and medical clients
                        ' use another.
                        If Me.KomonsakiGyoshu = ZaiFw2BasicInfoUtility.GyoshuType.Ippan OrElse Me.KomonsakiGyoshu = ZaiFw2BasicInfoUtility.GyoshuType.KensetsuGyo Then
                            'Ｔ．－ＴＫ全科共通
                            keieiNaiyoShirabeResultData = New ZaiKbKeieiNaiyoShirabeOutputCreateLogicGW().CreateReportData(Me.UserContext, tsukiFrom, tsukiTo)
                        ElseIf Me.KomonsakiGyoshu = ZaiFw2BasicInfoUtility.GyoshuType.IGyo Then
                            'Ｔ．－ＴＫ医科用
                            keieiNaiyoShirabeResultData = New ZaiKbIgyoKeieiNaiyoShirabeOutputCreateLogicGW().CreateReportData(Me.UserContext, tsukiFrom, tsukiTo)
                        End If

                        If keieiNaiyoShirabeResultData.OutputDataFlg Then
                            formDataCheck = True
                            '印刷対象
                            alEditName.Add(EditData.EditName)
                        End If

                    ' Consecutive-month P&L data is fetched here. Load's filter already hides this
                    ' reservation for clients whose gyoshu is not Ippan.
                    Case "ZaiKbRengetsuSonnekihyoOutputEditControl"
                        '連月損益表
                        renGetsu = New ZaiKbRengetsuSonnekihyoOutputCreateLogicGW().CreateReportData(Me.UserContext, _
                               tsukiFrom, tsukiTo)

                        If renGetsu.OutputDataFlg Then
                            formDataCheck = True
                            '印刷対象
                            alEditName.Add(EditData.EditName)
                        End If

                    Case "ZaiKbShikinguriJikokinyu1OutputEdit"
                        '資金繰り（自己勘定／貸出）
                        '資金繰り計算を行う
                        If KeieiBunsekiUmu Then
                            If Not shikinguriCalc Then
                                Dim calcLogic As New ZaiFw2ZandakaCalcLogicGW
                                calcLogic.ShikinguriCalc(Me.UserContext)
                                shikinguriCalc = True
                            End If
                        End If

                        ' Fetched after the optional calculation step, inside the same case, so
                        ' the step always precedes this fetch.
                        shikinguriJikokinyuResultData1 = New ZaiKbShikinguriJikokinyu1OutputCreateLogicGW().CreateReportData(Me.UserContext, tsukiFrom, tsukiTo)

                        If shikinguriJikokinyuResultData1.OutputDataFlg Then
                            formDataCheck = True
                            '印刷対象
                            alEditName.Add(EditData.EditName)
                        End If

                    Case "ZaiKbShikinguriJikokinyu2OutputEdit"
                        '資金繰り（自己勘定／借入）
                        '資金繰り計算を行う
                        If KeieiBunsekiUmu Then
                            If Not shikinguriCalc Then
                                Dim calcLogic As New ZaiFw2ZandakaCalcLogicGW
                                calcLogic.ShikinguriCalc(Me.UserContext)
                                shikinguriCalc = True
                            End If
                        End If

                        ' Mirrors the previous case for the second cash-flow report, sharing the
                        ' same once-per-run calculation guard.
                        shikinguriJikokinyuResultData2 = New ZaiKbShikinguriJikokinyu2OutputCreateLogicGW().CreateReportData(Me.UserContext, tsukiFrom, tsukiTo)

                        If shikinguriJikokinyuResultData2.OutputDataFlg Then
                            formDataCheck = True
                            '印刷対象
                            alEditName.Add(EditData.EditName)
                        End If

                    ' Only the start month is passed, together with the diagnosis closing-entry
                    ' flag as 1 or 0 and its unit setting.
                    Case "ZaiKbKessanKomokuOutputEdit"
                        '経営診断資料 
                        If OutputStyle.KeieiShindanKessanShiwakeKbn Then
                            bufKessanShiwakeKbn = 1
                        Else
                            bufKessanShiwakeKbn = 0
                        End If
                        bufTanniKbn = KeieiShindanTanniKbn
                        KeieiShindanShiryouResultData = New ZaiKbKessanKomokuOutputCreateLogicGW().CreateReportData(Me.UserContext, _
                                tsukiFrom, bufKessanShiwakeKbn, bufTanniKbn)

                        If KeieiShindanShiryouResultData.OutputDataFlg Then
                            formDataCheck = True
                            '印刷対象
                            alEditName.Add(EditData.EditName)
                        End If

                    ' Graph reports make no data call in this pass. Their edit name is always
                    ' recorded, and their images are made in the second pass.
                    Case "ZaiKbHikakuSonnekiBunkitenOutputEdit", "ZaiKbGyosekiSuiiOutputEdit", "ZaiKbBsPlKoseiOutputEdit", "ZaiKbSankiHikakuBsKoseiOutputEdit", _
                    "ZaiKbSankiHikakuPlKoseiOutputEdit", "ZaiKbZChartOutputEdit", "ZaiKbGokiUriageRiekiKankeiOutputEdit"
                        alEditName.Add(EditData.EditName)

                    ' Records the edit name only if at least one of the ten monthly graph kinds is
                    ' switched on. The second pass checks the same ten flags to build its kind
                    ' list.
                    Case "ZaiKbSankiTsukibetsuOutputEdit"
                        '月別データ
                        If OutputStyle.TsukibetsuUriagedakaOutputKbn _
                       OrElse OutputStyle.TsukibetsuUriageGenkaOutputKbn _
                       OrElse OutputStyle.TsukibetsuUriageRiekiOutputKbn _
                       OrElse OutputStyle.TsukibetsuHankanhiOutputKbn _
                       OrElse OutputStyle.TsukibetsuEigyoRiekiOutputKbn _
                       OrElse OutputStyle.TsukibetsuKeieiRiekiOutputKbn _
                       OrElse OutputStyle.TsukibetsuShiiredakaOutputKbn _
                       OrElse OutputStyle.TsukibetsuSeizoGenkaOutputKbn _
                       OrElse OutputStyle.TsukibetsuJinkenhiOutputKbn _
                       OrElse OutputStyle.TsukibetsuSettaiKosaihiOutputKbn _
                       Then
                            alEditName.Add(EditData.EditName)
                        End If

                End Select

            Next EditData

            ' Reused by the ZaiKbSankiTsukibetsu case to collect the selected graph kinds.
            Dim graphKinds As ArrayList
            ' Second pass over the same list, so each analysis result read below was assigned in
            ' the first pass for the same class name. Everything added here follows all first-pass
            ' reports in outputInfos, whatever the row order on the sheet.
            For Each EditData In alEditClassInfo

                Select Case EditData.ClassName

                    ' Needs every edit name from the first pass, which is why it waits for the
                    ' second pass. Example: with two graph reports listed, the array holds their
                    ' two edit names in sheet order.
                    Case "ZaiKbKeieiBunsekiOutputEdit"
                        Dim strKisoDataName() As String
                        strKisoDataName = CType(alEditName.ToArray(GetType(String)), String())

                        Dim KeieiBunsekiResultData As ZaiKbHyoshiOutputResultData = New ZaiKbKeieiBunsekiOutputCreateLogicGW().CreateReportData(Me.UserContext, _
                                    tsukiFrom, tsukiTo, strKisoDataName)

                        If KeieiBunsekiResultData.OutputDataFlg Then
                            '出力対象データがある場合
                            formDataCheck = True
                            '印刷対象としてadd
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, False, Nothing, KeieiBunsekiResultData)
                        End If

                    ' Queues the result fetched in the first pass under the same data check. The
                    ' False Add flag is shared by every analysis report in this pass.
                    Case "ZaiKbRengetsuGenkaiRiekiOutputEdit"
                        '連月限界利益
                        If KbYoyakuGetsumatuGenkaiRiekiResultData.OutputDataFlg Then
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, False, Nothing, KbYoyakuGetsumatuGenkaiRiekiResultData)
                        End If

                    Case "ZaiKbGokiHikakuGenkaiRiekiOutputEdit"
                        '五期比較限界利益
                        If FiveYearComparisonMarginalProfitResultData.OutputDataFlg Then
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, False, Nothing, FiveYearComparisonMarginalProfitResultData)
                        End If

                    Case "ZaiKbYoyakuGokiBSPLOutputEdit"
                        '予約五期ＢＳ・ＰＬ
                        If KbYoyakuKoukiBSPLResultData.OutputDataFlg Then
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, False, Nothing, KbYoyakuKoukiBSPLResultData)
                        End If

                    Case "ZaiKbEigyoNaiyoShirabeOutputEditControl"
                        '経営内容調べ
                        '印刷対象
                        If eigyoNaiyoShirabeResultData.OutputDataFlg Then
                            '印刷対象としてadd
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, False, Nothing, eigyoNaiyoShirabeResultData)
                        End If

                    Case "ZaiKbKeieiNaiyoShirabeOutputEditControl"
                        '経営内容調べ
                        '印刷対象
                        If keieiNaiyoShirabeResultData.OutputDataFlg Then
                            '印刷対象としてadd
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, False, Nothing, keieiNaiyoShirabeResultData)
                        End If

                    Case "ZaiKbRengetsuSonnekihyoOutputEditControl"
                        '連月損益表
                        If renGetsu.OutputDataFlg Then
                            '印刷対象としてadd
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, False, Nothing, renGetsu)
                        End If

                    ' Graph cases set formDataCheck without checking data, so listing any of them
                    ' is enough for printing to start.
                    Case "ZaiKbHikakuSonnekiBunkitenOutputEdit"
                        '比較損益分岐点
                        formDataCheck = True
                        Dim kessanshiwake As Boolean = OutputStyle.BunkiKessanShiwakeKbn
                        '図表の種類
                        Dim HikakuKoujoDataList As List(Of Framework.UI.GraphImageDataHolder) = Me.GetGraphImageData( _
                                "frmZaiKb2HikakuSonnekiBunkiten", "ZaiKb2HikakuSonnekiBunkitenData", _
                                tsukiFrom, tsukiTo, kessanshiwake, _
                        {Zai.Kb.Data.ZaiKb2Const.SankiTsukibetsuGraph.UriageDaka})

                        '印刷対象としてadd
                        outputInfos.Add(Me.UserContext, "ZaiKbHikakuSonnekiBunkitenOutputEdit", EditData.Busu, ReportSyurui.YoyakuShiryo, Nothing, HikakuKoujoDataList)

                    ' BS/PL composition uses the six-argument Add overload, like the other graph
                    ' cases, passing the image list instead of a result object.
                    Case "ZaiKbBsPlKoseiOutputEdit"
                        'BS・PL構成比
                        formDataCheck = True

                        Dim bsplKessanshiwake As Boolean = OutputStyle.BSPLKoseiKessanShiwakeKbn
                        '図表の種類
                        Dim BsPlKoseiList As List(Of Framework.UI.GraphImageDataHolder) = Me.GetGraphImageData( _
                                "frmZaiKb2BsPlKosei", "ZaiKb2BsPlKoseiData", _
                                tsukiFrom, tsukiTo, bsplKessanshiwake, _
                        {Zai.Kb.Data.ZaiKb2Const.SankiTsukibetsuGraph.UriageDaka})

                        '印刷対象としてadd
                        outputInfos.Add(Me.UserContext, "ZaiKbBsPlKoseiOutputEdit", EditData.Busu, ReportSyurui.YoyakuShiryo, Nothing, BsPlKoseiList)

                    Case "ZaiKbSankiHikakuBsKoseiOutputEdit"
                        '３期比較BS構成比
                        formDataCheck = True
                        '図表の種類
                        Dim SankiBsKoseiList As List(Of Framework.UI.GraphImageDataHolder) = Me.GetGraphImageData( _
                                "frmZaiKb2SankiHikakuBsKosei", "ZaiKb2SankiHikakuBsKoseiData", _
                                tsukiFrom, tsukiTo, OutputStyle.SankiBSKoseizuKessanShiwakeKbn, _
                        {Zai.Kb.Data.ZaiKb2Const.SankiTsukibetsuGraph.UriageDaka})

                        '印刷対象としてadd
                        outputInfos.Add(Me.UserContext, "ZaiKbSankiHikakuBsKoseiOutputEdit", EditData.Busu, ReportSyurui.YoyakuShiryo, Nothing, SankiBsKoseiList)

                    Case "ZaiKbSankiHikakuPlKoseiOutputEdit"
                        '３期比較PL構成比
                        formDataCheck = True
                        '図表の種類
                        Dim SankiPlKoseiList As List(Of Framework.UI.GraphImageDataHolder) = Me.GetGraphImageData( _
                                "frmZaiKb2SankiHikakuPlKosei", "ZaiKb2SankiHikakuPlKoseiData", _
                                tsukiFrom, tsukiTo, OutputStyle.SankiPLKoseizuKessanShiwakeKbn, _
                        {Zai.Kb.Data.ZaiKb2Const.SankiTsukibetsuGraph.UriageDaka})

                        outputInfos.Add(Me.UserContext, "ZaiKbSankiHikakuPlKoseiOutputEdit", EditData.Busu, ReportSyurui.YoyakuShiryo, Nothing, SankiPlKoseiList)

                    Case "ZaiKbGyosekiSuiiOutputEdit"
                        '業績推移
                        formDataCheck = True
                        '図表の種類
                        Dim GyosekiSuiiList As List(Of Framework.UI.GraphImageDataHolder) = Me.GetGraphImageData( _
                                "frmZaiKb2GyosekiSuii", "ZaiKb2GyosekiSuiiData", _
                                tsukiFrom, tsukiTo, OutputStyle.GyosekiKessanShiwakeKbn, _
                        {Zai.Kb.Data.ZaiKb2Const.SankiTsukibetsuGraph.UriageDaka})

                        outputInfos.Add(Me.UserContext, "ZaiKbGyosekiSuiiOutputEdit", EditData.Busu, ReportSyurui.YoyakuShiryo, Nothing, GyosekiSuiiList)

                    Case "ZaiKbZChartOutputEdit"
                        'Zチャート
                        formDataCheck = True
                        '図表の種類
                        Dim ZchartList As List(Of Framework.UI.GraphImageDataHolder) = Me.GetGraphImageData( _
                                "frmZaiKb2ZChart", "ZaiKb2ZChartData", _
                                tsukiFrom, tsukiTo, OutputStyle.ZchartKessanShiwakeKbn, _
                        {Zai.Kb.Data.ZaiKb2Const.SankiTsukibetsuGraph.UriageDaka})

                        outputInfos.Add(Me.UserContext, "ZaiKbZChartOutputEdit", EditData.Busu, ReportSyurui.YoyakuShiryo, Nothing, ZchartList)

                    ' Builds the kind list in a fixed order from the ten flags. Example: with only
                    ' Uriagedaka and Jinkenhi on, the list is [UriageDaka, Jinkenhi], and
                    ' GetGraphImageData returns two images, UriageDaka's first.
                    Case "ZaiKbSankiTsukibetsuOutputEdit"
                        graphKinds = New ArrayList
                        If OutputStyle.TsukibetsuUriagedakaOutputKbn Then
                            graphKinds.Add(Zai.Kb.Data.ZaiKb2Const.SankiTsukibetsuGraph.UriageDaka)
                        End If
                        If OutputStyle.TsukibetsuUriageGenkaOutputKbn Then
                            graphKinds.Add(Zai.Kb.Data.ZaiKb2Const.SankiTsukibetsuGraph.UriageGenka)
                        End If
                        If OutputStyle.TsukibetsuUriageRiekiOutputKbn Then
                            graphKinds.Add(Zai.Kb.Data.ZaiKb2Const.SankiTsukibetsuGraph.UriageRieki)
                        End If
                        If OutputStyle.TsukibetsuHankanhiOutputKbn Then
                            graphKinds.Add(Zai.Kb.Data.ZaiKb2Const.SankiTsukibetsuGraph.Hankanhi)
                        End If
                        If OutputStyle.TsukibetsuEigyoRiekiOutputKbn Then
                            graphKinds.Add(Zai.Kb.Data.ZaiKb2Const.SankiTsukibetsuGraph.EigyoRieki)
                        End If
                        If OutputStyle.TsukibetsuKeieiRiekiOutputKbn Then
                            graphKinds.Add(Zai.Kb.Data.ZaiKb2Const.SankiTsukibetsuGraph.KeieiRieki)
                        End If
                        If OutputStyle.TsukibetsuShiiredakaOutputKbn Then
                            graphKinds.Add(Zai.Kb.Data.ZaiKb2Const.SankiTsukibetsuGraph.Shiiredaka)
                        End If
                        If OutputStyle.TsukibetsuSeizoGenkaOutputKbn Then
                            graphKinds.Add(Zai.Kb.Data.ZaiKb2Const.SankiTsukibetsuGraph.SeizouGenka)
                        End If
                        If OutputStyle.TsukibetsuJinkenhiOutputKbn Then
                            graphKinds.Add(Zai.Kb.Data.ZaiKb2Const.SankiTsukibetsuGraph.Jinkenhi)
                        End If
                        If OutputStyle.TsukibetsuSettaiKosaihiOutputKbn Then
                            graphKinds.Add(Zai.Kb.Data.ZaiKb2Const.SankiTsukibetsuGraph.SettaiKoutsuhi)
                        End If

                        ' With no kind selected, nothing is queued and formDataCheck keeps its
                        ' earlier value.
                        If 0 < graphKinds.Count Then
                            ' ArrayList.ToArray with the element type produces the typed array
                            ' that GetGraphImageData takes.
                            Dim tmpGraphKinds As Zai.Kb.Data.ZaiKb2Const.SankiTsukibetsuGraph() = CType(graphKinds.ToArray(GetType(Zai.Kb.Data.ZaiKb2Const.SankiTsukibetsuGraph)), Zai.Kb.Data.ZaiKb2Const.SankiTsukibetsuGraph())

                            formDataCheck = True

                            'パラメータ
                            Dim kessanshiwake As Boolean = OutputStyle.TsukibetsuKessanShiwakeKbn

                            '図表の種類
                            Dim graphDataListList As List(Of Framework.UI.GraphImageDataHolder) = Me.GetGraphImageData( _
                                    "frmZaiKb2SankiTsukibetsu", "ZaiKb2SankiTsukibetsuData", _
                                    tsukiFrom, tsukiTo, _
                                    kessanshiwake, tmpGraphKinds)

                            outputInfos.Add(Me.UserContext, "ZaiKbSankiTsukibetsuOutputEdit", EditData.Busu, ReportSyurui.YoyakuShiryo, Nothing, graphDataListList)
                        End If

                    ' Five-period sales/profit graph, queued like the other graph cases with its
                    ' own closing-entry setting.
                    Case "ZaiKbGokiUriageRiekiKankeiOutputEdit"
                        formDataCheck = True

                        Dim gokikessanShiwakeKbn As Boolean = OutputStyle.GokiKessanShiwakeKbn

                        '図表の種類
                        Dim UriageRiekiList As List(Of Framework.UI.GraphImageDataHolder) = Me.GetGraphImageData( _
                                "frmZaiKb2GokiUriageRiekiKankei", "ZaiKb2GokiUriageRiekiKankeiData", _
                                tsukiFrom, tsukiTo, _
                                gokikessanShiwakeKbn, _
                        {Zai.Kb.Data.ZaiKb2Const.SankiTsukibetsuGraph.UriageDaka})

                        outputInfos.Add(Me.UserContext, "ZaiKbGokiUriageRiekiKankeiOutputEdit", EditData.Busu, ReportSyurui.YoyakuShiryo, Nothing, UriageRiekiList)

                    ' The cash-flow and diagnosis results are queued here, after the KeieiBunseki
                    ' report and the graphs when those rows come first on the sheet.
                    Case "ZaiKbShikinguriJikokinyu1OutputEdit"
                        '資金繰り（自己勘定／貸出）

                        If shikinguriJikokinyuResultData1.OutputDataFlg Then
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, False, Nothing, shikinguriJikokinyuResultData1)
                        End If

                    Case "ZaiKbShikinguriJikokinyu2OutputEdit"
                        '資金繰り（自己勘定／借入）

                        If shikinguriJikokinyuResultData2.OutputDataFlg Then
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, False, Nothing, shikinguriJikokinyuResultData2)
                        End If

                    Case "ZaiKbKessanKomokuOutputEdit"
                        '経営診断資料
                        '印刷対象としてadd
                        If KeieiShindanShiryouResultData.OutputDataFlg Then
                            outputInfos.Add(Me.UserContext, EditData.ClassName, EditData.Busu, ReportSyurui.YoyakuShiryo, False, Nothing, KeieiShindanShiryouResultData)
                        End If

                End Select

            Next EditData

            '処理中ダイアログを閉じる
            Me.CloseProgress()

            ' When no report had data, only the message is shown and ReportStartCalling is never
            ' called.
            If formDataCheck = False Then
                '出力対象データがありません。
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
            Else
                '印刷を起動する
                Me.ReportStartCalling(outputInfos)
            End If
            ' After a cash-flow calculation ran, basic info is reloaded into the held result.
            ' Later reads, such as the next F9's calculation flag, then use data fetched after the
            ' calculation.
            If shikinguriCalc Then
                m_YoyakuRenzokuResultData.BasicInfoData = (New ZaiFwBasicInfoLogicGW).GetBasicInfoData(Me.UserContext)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力開始が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        Finally
            '処理中ダイアログを閉じる
            Me.CloseProgress()
        End Try
    End Sub

#End Region

#Region " F12:終了               "
    ''' <summary>
    ''' F12:終了です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiGtYoyakuRenzokuOutput_F12KeyDown() Handles Me.F12KeyDown
        Try

            ' Closes only this form. SF12 closes every form.
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " SF2:案内前進           "
    ''' <summary>
    ''' SF2:案内前進です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiGtYoyakuRenzokuOutput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            ' Page scrolling applies only when the month editor has focus, and with focus
            ' elsewhere the key does nothing. True scrolls forward; SF3 passes False to scroll
            ' back.
            If TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " SF3:案内後退           "
    ''' <summary>
    ''' SF3:案内後退です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiGtYoyakuRenzokuOutput_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            If TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                ' Backward counterpart of SF2, with the same focus check.
                CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " SF12:全終了            "
    ''' <summary>
    ''' SF12:全終了です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiGtYoyakuRenzokuOutput_SF12KeyDown() Handles MyBase.SF12KeyDown
        Try
            ' Closes every form FormController manages, not just this one.
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " 出力月 Enterイベント "
    ''' <summary>
    ''' 出力月にフォーカスが移った時のイベントです。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclMonth_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclMonth.Enter
        Try
            ' The SF2 and SF3 keys become usable while the month editor has focus, for guide
            ' paging through the SF2 and SF3 handlers.
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " 出力月 Leaveイベント "
    ''' <summary>
    ''' 出力月からフォーカスが外れる時のイベントです。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclMonth_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclMonth.Leave
        Try
            ' Leaving the month editor hides and disables both keys again, so their handlers
            ' cannot run while focus is elsewhere.
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " 出力月 Validatedイベント "
    ''' <summary>
    ''' 出力月の検証後に発生するイベントです。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclMonth_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclMonth.Validated
        Try
            ' Only an edited month triggers a reload. Clearing Modified stops a later Validated
            ' without edits from rebuilding the list again.
            If Not Me.uclMonth.Modified Then Exit Sub

            uclMonth.Modified = False

            ' Rebuilds the list before deciding where focus goes, because the decision depends on
            ' whether the sheet ended up enabled.
            Me.ReSetReportList()

            '再取得しても対象が無くなり次の移動先が無い場合何もしない
            If Me.ReportListSheet.Enabled AndAlso Not Me.ActiveControl Is Me.ReportListSheet Then
            ElseIf Me.ReportListSheet.Enabled OrElse Me.ActiveControl Is Me.optPrintOut Then
            Else
                ' Reached only when the sheet stays disabled and focus is not on optPrintOut.
                ' Focus then moves to the next tab stop after the month editor. When the sheet is
                ' enabled, or focus is already on optPrintOut, focus stays where it is.
                Me.SelectNextControl(sender, True, True, True, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月の検証後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " 出力月 GuideSelectedイベント "
    ''' <summary>
    ''' 出力月のガイド選択後のイベントです。
    ''' </summary>
    ''' <param name="SelectData">選択されたデータ</param>
    ''' <remarks></remarks>
    Private Sub uclMonth_GuideSelected(ByVal SelectData As DataSet) Handles uclMonth.GuideSelected
        Try
            ' Guide selection always rebuilds, without the Modified check that Validated uses, and
            ' then moves focus forward.
            Me.ReSetReportList()

            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月のガイド選択後に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#End Region

#Region " 帳票一覧再取得 "
    ''' <summary>
    ''' 帳票一覧再取得
    ''' </summary>
    ''' <remarks>Guideselect、validate時に呼ばれる</remarks>
    Private Sub ReSetReportList()
        '予約の部数
        Dim yoyakuBusu As Integer

        ' The month count drives both the copy column read per reservation and the empty-list
        ' case. A value of -1 clears the list and disables F7 and F8.
        Dim tsukisu As Integer = Me.uclMonth.GetTsukisu()

        If tsukisu = -1 Then
            ' 明示的に設定しないと２回目以降ガイドキー押下でおかしくなる
            Me.ReportListSheet.MaxRows = 0
            Me.ReportListSheet.Enabled = False
            Me.SetEnabledReportSettingFunction(False)
            Exit Sub
        End If

        '予約ワークの一覧を取得する
        'その際は表示順にソートする
        Dim yoyakuView As DataView

        ' Filter and sort are set again on each call, so after F6 replaces the result the new
        ' table's view gets them too.
        yoyakuView = PrintYoyaku.DefaultView
        yoyakuView.RowFilter = Me.PrintYoyakuFilter
        yoyakuView.Sort = "SortNumber"

        yoyakuBusu = 0

        '件数分ループ
        Dim rowYoyaku As ZaiPrintYoyakuData.M_ZaiPrintYoyakuRow
        Dim tmpGroupCode As String
        Dim alGroupCode As New ArrayList
        Dim htGroupCodeBusu As New Hashtable
        Dim bufShisanhyoGroupCode As String = String.Empty
        ' Walks reservations in SortNumber order. Each one with copies for the month contributes
        ' one group code, and the Dummy codes are swapped for the concrete code chosen by
        ' OutputStyle and gyoshu.
        For Each rowView As DataRowView In yoyakuView
            rowYoyaku = rowView.Row
            yoyakuBusu = GetPrintYoyakuBusu(rowYoyaku, tsukisu)
            If (0 < yoyakuBusu) Then

                '取得した部数が0件を超えていたら、試算表を出力予定の一覧に追加
                If rowYoyaku.YoyakuGroupCode.Equals("DummyShisanhyo") Then
                    '報告式試算表
                    tmpGroupCode = GetShisanhyoGroupCode()
                    ' Remembers the resolved code so the end of this method renames trial-balance
                    ' rows only when such a reservation had copies and resolved to a known paper
                    ' kind.
                    bufShisanhyoGroupCode = tmpGroupCode
                ElseIf rowYoyaku.YoyakuGroupCode.Equals("DummyYosanKanri") Then
                    '予算管理表
                    tmpGroupCode = GetYosanKanriGroupCode()
                Else
                    tmpGroupCode = rowYoyaku.YoyakuGroupCode
                End If

                ' Hashtable.Add throws if two reservations resolve to the same group code. The
                ' exception reaches the calling handler, which shows its error message.
                htGroupCodeBusu.Add(tmpGroupCode, yoyakuBusu)
                alGroupCode.Add(tmpGroupCode)

            End If
        Next

        If 0 < alGroupCode.Count Then
            ' Group codes keep the reservation order, and GetReportList receives this array.
            Me.GroupCode = CType(alGroupCode.ToArray(GetType(String)), String())
        Else
            ' With no codes, a one-element array holding an empty string is passed instead of an
            ' empty array.
            ReDim Me.GroupCode(0)
            Me.GroupCode(0) = String.Empty
        End If
        '処理分岐決定できる最新の条件分岐
        Me.GetReportList(Me.GroupCode)

        ' The sheet, F7 and F8 are enabled only when GetReportList produced at least one row.
        Dim bufYoyakuEnabled As Boolean = 0 < Me.ReportListSheet.MaxRows
        Me.ReportListSheet.Enabled = bufYoyakuEnabled
        Me.SetEnabledReportSettingFunction(bufYoyakuEnabled)

        For Each dRowView As DataRowView In Me.m_ReportListView
            ' Writes the reserved copy count into Etc1 of each listed row, looked up by its group
            ' code. A code missing from the table yields Nothing.
            dRowView("Etc1") = htGroupCodeBusu(NullReplace.NStr(dRowView("GroupCode")))
        Next

        m_ReportListView.EndInit()

        If Not String.Empty.Equals(bufShisanhyoGroupCode) Then
            Call Me.SetShisanhyoChohyoName()
        End If

    End Sub

    ''' <summary>
    ''' Captions saved in Load, so SetEnabledReportSettingFunction can restore them after clearing
    ''' them.
    ''' </summary>
    Dim f7KeyText As String
    Dim f8KeyText As String
    ''' <summary>
    ''' F7,F8の設定を行う
    ''' </summary>
    ''' <param name="isEnabled"></param>
    ''' <remarks></remarks>
    Private Sub SetEnabledReportSettingFunction(ByVal isEnabled As Boolean)
        ' Caption and Enabled change together, so a disabled key never shows a caption and an
        ' enabled key always shows the saved one.
        If isEnabled Then
            Me.uclFunction.F7KeyText = f7KeyText
            Me.uclFunction.F8KeyText = f8KeyText
        Else
            Me.uclFunction.F7KeyText = ""
            Me.uclFunction.F8KeyText = ""
        End If
        Me.uclFunction.F7Enabled = isEnabled
        Me.uclFunction.F8Enabled = isEnabled
    End Sub

    ''' <summary>
    ''' 報告式試算表のグループコードを取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetShisanhyoGroupCode() As String
        ' Example: a paper setting of "3" gives "GtHokokushikiShisanhyoA4". A value outside "1" to
        ' "7" gives an empty code, which ReSetReportList still adds to its group-code list.
        Dim strKariGroupCode As String = OutputStyle.ShisanhyoPaperKbn
        Select Case strKariGroupCode
            Case PaperKbnHokokuHakushi
                Return "GtHokokushikiShisanhyo" '報告用試算表
            Case PaperKbnKanjoHakushi
                Return "GtKanjoshikiShisanhyo" '簡易用試算表
            Case PaperKbnHokokuA4
                Return "GtHokokushikiShisanhyoA4" '報告用試算表(A4)
            Case PaperKbnHokokuForm
                Return "GtHokokuShisanhyoForm" '報告用試算表(フォーム)
            Case PaperKbnKanjoForm
                Return "GtKanjoshikiShisanhyoForm" '簡易用試算表(フォーム)
            Case PaperKbnKojinForm
                Return "GtKojinShisanhyoForm" '個人用試算表(フォーム)
            Case PaperKbnEigyoForm
                Return "GtEigyoShushihyo" '営業収支表
            Case Else
                Return String.Empty
        End Select
    End Function

    ''' <summary>
    ''' 予算管理表のグループコードを取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetYosanKanriGroupCode() As String
        Dim strKariGroupCode As String = String.Empty

        ' Medical and construction clients always get the original budget report. Other clients
        ' follow the paper setting: "0" and "1" pick the two codes, and any other value returns an
        ' empty string.
        If Me.KomonsakiGyoshu = ZaiFw2BasicInfoUtility.GyoshuType.IGyo OrElse Me.KomonsakiGyoshu = ZaiFw2BasicInfoUtility.GyoshuType.KensetsuGyo Then

            strKariGroupCode = "KaYosanKanri"

        ElseIf OutputStyle.YosanKanriHyoPaperKbn = "0" Then '0.原本
            strKariGroupCode = "KaYosanKanri"

        ElseIf OutputStyle.YosanKanriHyoPaperKbn = "1" Then '1.通常フォーム
            strKariGroupCode = "KaYosanKanriForm"
        End If

        Return strKariGroupCode
    End Function

    ''' <summary>
    ''' 帳票情報部数を返します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetPrintYoyakuBusu(ByVal rowPrintYoyaku As ZaiPrintYoyakuData.M_ZaiPrintYoyakuRow, ByVal tsukisu As Integer) As Integer
        ' A month count from 1 to 13 selects the matching NumberOfCopy column; for example, 4
        ' returns NumberOfCopy4. Any other count returns 0, and ReSetReportList then leaves the
        ' reservation out.
        Select Case tsukisu
            Case 1
                Return rowPrintYoyaku.NumberOfCopy1
            Case 2
                Return rowPrintYoyaku.NumberOfCopy2
            Case 3
                Return rowPrintYoyaku.NumberOfCopy3
            Case 4
                Return rowPrintYoyaku.NumberOfCopy4
            Case 5
                Return rowPrintYoyaku.NumberOfCopy5
            Case 6
                Return rowPrintYoyaku.NumberOfCopy6
            Case 7
                Return rowPrintYoyaku.NumberOfCopy7
            Case 8
                Return rowPrintYoyaku.NumberOfCopy8
            Case 9
                Return rowPrintYoyaku.NumberOfCopy9
            Case 10
                Return rowPrintYoyaku.NumberOfCopy10
            Case 11
                Return rowPrintYoyaku.NumberOfCopy11
            Case 12
                Return rowPrintYoyaku.NumberOfCopy12
            Case 13
                Return rowPrintYoyaku.NumberOfCopy13
            Case Else
                Return 0
        End Select
    End Function

    ''' <summary>
    ''' 帳票一覧の帳票名を変更する(報告式試算表、個人用試算表)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetShisanhyoChohyoName()
        ' Renames list entries only for medical or construction clients. The literals "4" and "6"
        ' below match PaperKbnHokokuForm and PaperKbnKojinForm.
        If Me.KomonsakiGyoshu = ZaiFw2BasicInfoUtility.GyoshuType.IGyo Then
            ' Integer.Equals(Object) is True only for a boxed Integer of equal value, so both
            ' branches need Kubun to hold an Integer. A Kubun other than 0 or 1 renames nothing.
            If (0).Equals(Me.UserContext.Komonsaki.Kubun) Then
                '医業用法人試算表で「4.試算表（フォーム）」時は、帳票名を変えてあげる。
                If "4".Equals(OutputStyle.ShisanhyoPaperKbn) Then
                    Me.ChangeReportName(ReportEditClassHokokuForm) = "医業用法人試算表(フォーム)"
                End If
            ElseIf (1).Equals(Me.UserContext.Komonsaki.Kubun) Then
                '医業用個人試算表で「6.試算表（フォーム）」時は、帳票名を変えてあげる。
                If "6".Equals(OutputStyle.ShisanhyoPaperKbn) Then
                    Me.ChangeReportName(ReportEditClassKojinForm) = "医業用個人試算表(フォーム)"
                End If
            End If
        ElseIf Me.KomonsakiGyoshu = ZaiFw2BasicInfoUtility.GyoshuType.KensetsuGyo Then
            ' For construction clients only the report form is renamed; the personal form keeps
            ' its name.
            If "4".Equals(OutputStyle.ShisanhyoPaperKbn) Then
                Me.ChangeReportName(ReportEditClassHokokuForm) = "建設業用試算表(フォーム)"
            End If
        End If
    End Sub

    ''' <summary>
    ''' グラフイメージデータの生成をする。
    ''' </summary>
    ''' <returns>グラフデータリスト</returns>
    ''' <remarks>
    ''' </remarks>
    Private Function GetGraphImageData(ByVal formClassName As String, ByVal formDataName As String, ByVal fromTsukisu As Integer, ByVal toTsukisu As Integer, _
                                                  ByVal kessanKbn As Boolean, ByVal graphKind As Zai.Kb.Data.ZaiKb2Const.SankiTsukibetsuGraph()) As List(Of GraphImageDataHolder)
        Dim loopMax As Integer = ((toTsukisu - fromTsukisu) + 1) * graphKind.Length - 1

        Dim graphImageList As New List(Of GraphImageDataHolder)

        Dim i As Integer = 0
        ' Images come out kind by kind: every month of the first kind, then every month of the
        ' next, giving (toTsukisu - fromTsukisu + 1) images per kind. Months 4 to 4 with two kinds
        ' give two images. A toTsukisu below fromTsukisu gives an empty list.
        For graphSno As Integer = 0 To graphKind.Length - 1

            For sno As Integer = fromTsukisu To toTsukisu

                'グラフ画面とレポートデータを生成
                Dim gform As frmFwkGraphBase = Me.CreateInstanceGraphForm(formClassName)
                Dim gdata As GraphFormData = Me.CreateInstanceGraphData(formDataName)

                ' The holder carries the month, the closing-entry flag and the graph kind for this
                ' single image.
                Dim holder As New YoyakuShiryoDataHolder
                holder.SelectTsukisu = sno
                holder.IsKessanShiwake = kessanKbn
                holder.GraphKind = graphKind(graphSno)

                ' All properties are set before LoadProcessing runs, and GraphImageData is read
                ' only after it returns.
                gform.IsCreateGraphImage = True
                ' Each form gets its own copy of the user context from FormController instead of
                ' sharing this form's context.
                gform.UserContext = FormController.Instance.Copy2NewUserContext(Me.UserContext)
                gform.DataHolder = holder

                gform.LoadProcessing(gdata)

                graphImageList.Add(gform.GraphImageData)

                ' The form is disposed as soon as its image is in the list, so only one graph form
                ' exists at a time.
                gform.Dispose()

                i += 1
            Next sno

        Next graphSno

        Return graphImageList
    End Function

    ''' <summary>
    ''' グラフ画面のインスタンスを生成する。
    ''' </summary>
    ''' <param name="formClassName">画面クラス名</param>
    ''' <returns>グラフ画面</returns>
    ''' <remarks></remarks>
    Private Function CreateInstanceGraphForm(ByVal formClassName As String) As frmFwkGraphBase
        ' Creates the class by name from the Kb2 UI assembly with no constructor arguments.
        ' DirectCast throws InvalidCastException if the created object is not a frmFwkGraphBase.
        Return DirectCast(InstanceUtil.CreateInstance("Zai.Kb2.UI.dll", formClassName, New Object() {}), frmFwkGraphBase)
    End Function

    ''' <summary>
    ''' グラフデータのインスタンスを生成する。
    ''' </summary>
    ''' <param name="dataClassName">データクラス名</param>
    ''' <returns>グラフデータ</returns>
    ''' <remarks></remarks>
    Private Function CreateInstanceGraphData(ByVal dataClassName As String) As ZaiKb2GraphBaseData
        Dim graphData As ZaiKb2GraphBaseData = Nothing
        ' Names are matched against full type names in Jalnorex.Ixvorio.Zai.Kb.Data. A name
        ' with no branch below returns Nothing, so each new graph data class needs its own
        ' branch here.
        Dim fullClassName As String = "Jalnorex.Ixvorio.Zai.Kb.Data." & dataClassName

        ' Type.ToString returns the namespace-qualified name. The "ZaiKb2ZChartData" name passed
        ' from F9 therefore matches the ZaiKb2ZChartData branch.
        If fullClassName = GetType(ZaiKb2HikakuSonnekiBunkitenData).ToString() Then
            graphData = New ZaiKb2HikakuSonnekiBunkitenData
        ElseIf fullClassName = GetType(ZaiKb2BsPlKoseiData).ToString() Then
            graphData = New ZaiKb2BsPlKoseiData
        ElseIf fullClassName = GetType(ZaiKb2SankiHikakuBsKoseiData).ToString() Then
            graphData = New ZaiKb2SankiHikakuBsKoseiData
        ElseIf fullClassName = GetType(ZaiKb2SankiHikakuPlKoseiData).ToString() Then
            graphData = New ZaiKb2SankiHikakuPlKoseiData
        ElseIf fullClassName = GetType(ZaiKb2GyosekiSuiiData).ToString() Then
            graphData = New ZaiKb2GyosekiSuiiData
        ElseIf fullClassName = GetType(ZaiKb2ZChartData).ToString() Then
            graphData = New ZaiKb2ZChartData
        ElseIf fullClassName = GetType(ZaiKb2SankiTsukibetsuData).ToString() Then
            graphData = New ZaiKb2SankiTsukibetsuData
        ElseIf fullClassName = GetType(ZaiKb2GokiUriageRiekiKankeiData).ToString() Then
            graphData = New ZaiKb2GokiUriageRiekiKankeiData
        End If

        Return graphData
    End Function

#End Region


End Class
