' Lets the user choose options for the balance list report and prints it in one of two styles,
' single-month or consecutive-month. On load, it fills the period combo from the business-year
' data returned by the gateway. It also presets the combo, style and month from the three
' properties the caller sets, and asks the base form for the report list that matches the style.
' F9 validates, turns the combo index into a period code, reads the amount unit and month, and
' calls the gateway for the chosen style. The result goes to the base form's report start only
' when it flags output data. The combo and option handlers keep the month control's period kind,
' enabled state and report list in step with the selection.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway

Public Class frmZaiMsZandakaOutput

    Private Const MsTangetsuCode As Integer = 0
    Private Const MsRengetsuCode As Integer = 1
    ''' <summary>
    ''' Report codes passed to GetReportList, one per output style; Load and the style handler pick
    ''' between them.
    ''' </summary>
    Private Const MsTangetsu As String = "MsZandakaTangetsu" '月別処理帳票
    Private Const MsRengetsu As String = "MsZandakaRengetsu" '連月処理帳票
    ''' <summary>
    ''' Combo positions; each position n maps to the period code n+1 in the constants below when F9
    ''' builds its request.
    ''' </summary>
    Private Const CboIndexToki As Integer = 0 '当期
    Private Const CboIndexZenki As Integer = 1 '前期
    Private Const CboIndexZenzenki As Integer = 2 '前々期
    Private Const CboIndexSankimae As Integer = 3 '３期前
    Private Const CboIndexYonkiMae As Integer = 4 '4期前
    ''' <summary>
    ''' Period codes sent to the report gateways; Toki is also compared with an item's Value to
    ''' detect the current period.
    ''' </summary>
    Private Const Toki As Integer = 1
    Private Const Zenki As Integer = 2
    Private Const Zenzenki As Integer = 3
    Private Const Sankimae As Integer = 4
    Private Const YonkiMae As Integer = 5

    ''' <summary>
    ''' One-based period code set by the caller; Load selects combo index value minus one, so 1
    ''' selects the first item.
    ''' </summary>
    Private m_OutputYearMonthKbn As Integer
    ''' <summary>
    ''' 0 presets the single-month style and 1 the consecutive style; any other value checks neither
    ''' option.
    ''' </summary>
    Private m_OutputStyleKbn As Integer
    ''' <summary>
    ''' Month preset for the single-month style; -1 means leave the month control untouched.
    ''' </summary>
    Private m_KeikaMonth As Integer

#Region "プロパティー"
    Public Property OutputYearMonthKbn() As Integer
        Get
            Return m_OutputYearMonthKbn
        End Get
        Set(ByVal value As Integer)
            m_OutputYearMonthKbn = value
        End Set
    End Property

    Public Property OutputStyleKbn() As Integer
        Get
            Return m_OutputStyleKbn
        End Get
        Set(ByVal value As Integer)
            m_OutputStyleKbn = value
        End Set
    End Property
    Public Property KeikaMonth() As Integer
        Get
            Return m_KeikaMonth
        End Get
        Set(ByVal Value As Integer)
            m_KeikaMonth = Value
        End Set
    End Property

#End Region

#Region "フォーム初期処理"

    Private Sub frmZaiMsZandakaOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            '-------------------
            '事業年度
            '-------------------
            Dim tsukisuCalc As New ZaiFwTsukisuCalcLogicGW
            Dim jigyoNenArray As ZaiFw6JigyoNendoData() = tsukisuCalc.GetJigyoNendo(Me.UserContext)

            Dim dateU As New DateUtil
            Dim strWarekishimemasu As String
            ' Walks backward from the second-to-last element, skipping the last one; with six
            ' entries, elements 4 down to 0 fill combo positions 0 to 4, matching the five index
            ' constants.
            For i As Integer = jigyoNenArray.Length - 2 To 0 Step -1
                Dim fromWareki As JapaneseEra = dateU.ToJapaneseEra(jigyoNenArray(i).FromJigyoNendo)
                Dim toWareki As JapaneseEra = dateU.ToJapaneseEra(jigyoNenArray(i).ToJigyoNendo)
                strWarekishimemasu = String.Format("{0}{1}年{2}月{3}日～{4}{5}年{6}月{7}日", fromWareki.Era, fromWareki.Year, fromWareki.Month, fromWareki.Day, toWareki.Era, toWareki.Year, toWareki.Month, toWareki.Day)

                Dim item As New GrapeCity.Win.Input.ComboItem
                ' The item's Value holds the period kind, which the SelectedIndexChanged handler
                ' reads.
                item.Value = jigyoNenArray(i).KiKbn
                item.Content = strWarekishimemasu
                cboOutputMonthYear.Items.Add(item)
            Next
            cboOutputMonthYear.SelectedIndex = Me.OutputYearMonthKbn - 1

            ' One-element array; if the style is neither 0 nor 1 the element stays Nothing.
            Dim reportCode As String() = New String(0) {}
            If Me.OutputStyleKbn.Equals(0) Then
                optOutputStyle0.Checked = True
                reportCode(0) = MsTangetsu
            ElseIf Me.OutputStyleKbn.Equals(1) Then
                optOutputStyle1.Checked = True
                reportCode(0) = MsRengetsu
            End If

            ' The consecutive style takes no month, so its month control is disabled rather than
            ' preset.
            If Me.OutputStyleKbn.Equals(0) AndAlso Me.KeikaMonth <> -1 Then
                Me.uclMonthShitei.DBValue = Me.KeikaMonth
            ElseIf Me.OutputStyleKbn.Equals(1) Then
                Me.uclMonthShitei.Enabled = False
            End If
            MyBase.GetReportList(reportCode)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("残高一覧表出力画面：Load処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "コントロールイベント"


    '------------------------------------------------------
    '処理名　 ：F9キー押下時処理
    '機能　　 ：
    '------------------------------------------------------
    Private Sub frmZaiMsZandakaOutput_F9KeyDown() Handles Me.F9KeyDown
        Try

            ' Stops before the progress display is shown, so nothing needs closing on this path.
            If Me.Validate = False Then
                Exit Sub
            End If

            MyBase.ShowProgress()

            ' Stays 0 if no combo index from 0 to 4 is selected; e.g. index 2 sends Zenzenki, 3.
            Dim intOutputYearMonth As Integer
            ' Amount unit: 0 or 1 from the option buttons, left 0 if neither is checked.
            Dim intKingaku As Integer
            Dim blnDataFlg As Boolean
            Dim resultData As ResultData

            '出力年月
            If cboOutputMonthYear.SelectedIndex = CboIndexToki Then
                intOutputYearMonth = Toki
            ElseIf cboOutputMonthYear.SelectedIndex = CboIndexZenki Then
                intOutputYearMonth = Zenki
            ElseIf cboOutputMonthYear.SelectedIndex = CboIndexZenzenki Then
                intOutputYearMonth = Zenzenki
            ElseIf cboOutputMonthYear.SelectedIndex = CboIndexSankimae Then
                intOutputYearMonth = Sankimae
            ElseIf cboOutputMonthYear.SelectedIndex = CboIndexYonkiMae Then
                intOutputYearMonth = YonkiMae
            End If

            '金額単位
            If optKingakuTanni0.Checked Then
                intKingaku = 0
            ElseIf optKingakuTanni1.Checked Then
                intKingaku = 1
            End If

            '月指定
            Dim intKeikaTsukisu As Integer = Me.uclMonthShitei.GetTsukisu()

            Dim reportCode As String = String.Empty
            If optOutputStyle0.Checked Then
                ' GetTsukisu gives -1 here even for a typed 0, so the raw value is checked to
                ' treat 0 as a real month.
                If intKeikaTsukisu = -1 AndAlso CInt(Me.uclMonthShitei.Value) = 0 Then
                    '月指定に0を設定してエンターキーを押下したとき
                    intKeikaTsukisu = 0
                End If

                ' With no usable month, no data is built and reportCode stays empty, so neither a
                ' message nor a print follows.
                If intKeikaTsukisu <> -1 Then
                    '月別処理の場合
                    Dim zandakaTangetsuData As ZaiMsZandakaTangetsuOutputResultData
                    Dim tangetsuOutputCreateLogic As New ServiceGateway.ZaiMsZandakaTangetsuOutputCreateLogicGW
                    zandakaTangetsuData = tangetsuOutputCreateLogic.CreatereportData(Me.UserContext, intOutputYearMonth, intKeikaTsukisu, intKingaku)
                    reportCode = "ZaiMsZandakaTangetsuOutputEdit"
                    resultData = zandakaTangetsuData
                    blnDataFlg = zandakaTangetsuData.OutputDataFlg
                End If
            ElseIf optOutputStyle1.Checked Then
                '連月処理の場合
                Dim msZandakaRengetsuOutputLogic As New ServiceGateway.ZaiMsZandakaRengetsuOutputCreateLogicGW
                Dim zandakaRengetsuData As ZaiMsZandakaRengetsuOutputResultData
                zandakaRengetsuData = msZandakaRengetsuOutputLogic.CreateReportData(Me.UserContext, intOutputYearMonth, intKingaku)
                reportCode = "ZaiMsZandakaRengetsuOutputEdit"
                resultData = zandakaRengetsuData
                blnDataFlg = zandakaRengetsuData.OutputDataFlg
            End If

            'プログレスバーを閉じる
            MyBase.CloseProgress()

            ' An empty code means no gateway ran; this can happen for the single-month style.
            If String.Empty.Equals(reportCode) = False Then
                ' OutputDataFlg false means the gateway found nothing to print, so the no-data
                ' message is shown instead.
                If blnDataFlg = False Then
                    ' 該当データがなかった場合
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
                Else
                    Dim printShijiData As New PrintShijiDataInfo
                    ' The edit code is paired with the result data; the second argument is passed
                    ' as Nothing.
                    printShijiData.Add(reportCode, Nothing, resultData)
                    MyBase.ReportStartCallingAuto(printShijiData)
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("残高一覧表出力画面：F9KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Runs again here so the progress display also closes when an exception is thrown; on
            ' success it has already closed once above.
            MyBase.CloseProgress()

        End Try
    End Sub


    ''' <summary>
    ''' F12キー押下時処理 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiMsZandakaOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' Closes only this form; Shift+F12 below closes every form through FormController.
            MyBase.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("残高一覧表出力画面：F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shift+F12キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiMsZandakaOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("残高一覧表出力画面：SF12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力年月のインデックス変更時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboOutputMonthYear_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOutputMonthYear.SelectedIndexChanged
        Dim index As Integer = cboOutputMonthYear.SelectedIndex
        ' Compares the item's stored period kind, not its position, with Toki; the current period
        ' gets the Toki kind and every other period gets Zentoki.
        If NullReplace.NInt(cboOutputMonthYear.Items.Item(index).Value).Equals(Toki) Then
            '当期を選択した場合
            Me.uclMonthShitei.KiKbn = CType(ZaiFwConst.KiKbn.Toki, Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.KiKbn)
        Else
            '当期以外を選択した場合
            Me.uclMonthShitei.KiKbn = CType(ZaiFwConst.KiKbn.Zentoki, Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.KiKbn)
        End If
    End Sub

    ''' <summary>
    ''' 出力形式の選択時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optOutputStyle0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optOutputStyle1.CheckedChanged, optOutputStyle0.CheckedChanged
        ' Wired to both options, so a switch runs this once for the option being unchecked and
        ' once for the one being checked; each run refreshes the report list and the month
        ' control's enabled state.
        Dim reportCode As String() = New String(0) {}
        If optOutputStyle0.Checked Then
            '月別を選択した場合
            uclMonthShitei.Enabled = True
            reportCode(0) = MsTangetsu
        ElseIf optOutputStyle1.Checked Then
            '連月を選択した場合
            uclMonthShitei.Enabled = False
            reportCode(0) = MsRengetsu
        End If
        MyBase.GetReportList(reportCode)
    End Sub

#End Region

End Class
