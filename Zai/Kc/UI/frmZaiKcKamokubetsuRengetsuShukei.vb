' Shows a month-by-month table for one account or sub-account: opening balance, debits, credits
' and closing balance. On load, the late-bound holder taken from the form's DataHolder presets the
' account IDs, and the table is built at once when an account ID is given. Otherwise the user
' selects an account and presses F9, which validates and then runs the same ShowShukei. ShowShukei
' fetches the period's balance rows and month calendar through service gateways, keeps the first
' row matching the selected IDs and builds one grid line per valid month. F12 closes the form.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway

''' <summary>
''' 科目別連月集計表画面。仕訳入力の画面が表示メニュー(機能一覧)から 083 ZaiSwKamokubetsuRengetsuShukeiHolder を渡して開き、
''' 科目(補助)の当期の月ごとの前月残高・借方・貸方・当月残高を一覧に出します。科目を受け取らなかったときは画面で指定して F9 で
''' 表示します。数字は科目(補助)残高のロジック(ZaiFw2ZandakaLogic、科目残高連月表・元帳と同じ月の残高)のものです。閉じるときは
''' 受け取った保持データをそのまま返します。保持データの型は 083 にあり(083 がこの部品を参照します)、項目は名前で読みます。
''' </summary>
Public Class frmZaiKcKamokubetsuRengetsuShukei

    ''' <summary>受け取った連月集計の保持データ(083 ZaiSwKamokubetsuRengetsuShukeiHolder)</summary>
    Private m_Holder As Object

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub frmZaiKcKamokubetsuRengetsuShukei_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Try
            Dim baseHolder As ZaiFwShiwakeInputBaseDataHolder = TryCast(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder)
            If baseHolder IsNot Nothing Then m_Holder = baseHolder.DataHolder
            ' The grid gets its headers before any early return, so it is laid out even with no
            ' holder.
            FillSheet(New List(Of Object())())
            If m_Holder Is Nothing Then Return
            ' The value -1 means no ID was handed over, and the field is then left as it is.
            If m_Holder.KamokuNaibuID <> -1 Then uclKamokuHojoCode.SetKamokuNaibuIDDBValue(m_Holder.KamokuNaibuID)
            If m_Holder.HojoNaibuID <> -1 Then uclKamokuHojoCode.SetHojoNaibuIDDBValue(m_Holder.HojoNaibuID)
            ' The journal screen handed over its account: the table is shown at once.
            If m_Holder.KamokuNaibuID <> -1 Then ShowShukei()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub frmZaiKcKamokubetsuRengetsuShukei_F9KeyDown() Handles Me.F9KeyDown
        Try
            ' A failed validation stops here, so the table is never built from a rejected entry.
            If Me.Validate() = False Then Return
            ShowShukei()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:表示を押下した時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub frmZaiKcKamokubetsuRengetsuShukei_F12KeyDown() Handles Me.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了を押下した時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 指定の科目(補助があれば補助科目)の残高の行から、期の各月(決算を含む)の前月残高(1 月目は期首残高)・借方・貸方・当月残高を
    ''' 並べます。決算仕訳を含まない保持データのときは決算なしの列を読みます。
    ''' </summary>
    Private Sub ShowShukei()
        If uclKamokuHojoCode.GetSelectKamokuRow() Is Nothing Then
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode")
            uclKamokuHojoCode.Focus()
            Return
        End If
        ' A blank sub-account code means totals are read from the account level, and the filter
        ' below uses only the account ID.
        Dim hojo As Boolean = uclKamokuHojoCode.HojoCode.Trim().Length > 0
        lblKamokuName.Text = If(hojo, uclKamokuHojoCode.GetKamokuName() & "　" & uclKamokuHojoCode.GetHojoName(), uclKamokuHojoCode.GetKamokuName())
        Dim kiKbn As Integer = If(m_Holder Is Nothing, ZaiFwConst.KiKbn.Toki, CInt(m_Holder.KiKbn))
        ' The suffix picks the column set without closing entries: month 4 reads
        ' "Zandaka4KessanNashi" when KessanUmu is false and "Zandaka4" otherwise.
        Dim suffix As String = If(m_Holder Is Nothing OrElse m_Holder.KessanUmu, "", "KessanNashi")

        Dim zandaka As CZaiKamokuZandakaData
        Dim tsuki As CZaiTsukisuData
        ShowProgress()
        Try
            Dim logic As New ZaiFw2ZandakaLogicGW()
            zandaka = If(hojo, logic.GetHojoZandakaInfo(Me.UserContext, kiKbn, Nothing, Nothing, 0), logic.GetKamokuZandakaInfo(Me.UserContext, kiKbn, Nothing, Nothing, 0))
            tsuki = New ZaiFwTsukisuCalcLogicGW().GetTsukiInfo(Me.UserContext, kiKbn)
        Finally
            ' The progress display closes even when a gateway call throws, and the exception still
            ' goes to the caller's handler.
            CloseProgress()
        End Try

        Dim filter As String = "KamokuNaibuID = " & uclKamokuHojoCode.GetKamokuNaibuID()
        If hojo Then filter &= " AND HojoNaibuID = " & uclKamokuHojoCode.GetHojoNaibuID()
        ' Only rows(0) is used, and no match leaves the list empty.
        Dim rows As DataRow() = zandaka.C_ZaiKamokuZandaka.Select(filter)
        Dim lines As New List(Of Object())()
        If rows.Length > 0 Then
            Dim row As DataRow = rows(0)
            For Each month As CZaiTsukisuData.C_ZaiTsukisuRow In tsuki.C_ZaiTsukisu.Select("KiKbn = " & kiKbn & " AND Tsukisu <= 13", "Tsukisu")
                ' A skipped month still counts in the numbering, so the month after it reads the
                ' balance column of the skipped month.
                If Not month.YukoKbn Then Continue For
                Dim n As Integer = month.Tsukisu
                ' Month 1 starts from the opening balance. Month n starts from column n-1; for
                ' example, n = 5 reads "Zandaka4".
                Dim zengetsu As Object = If(n = 1, row("KishuZandaka"), row("Zandaka" & (n - 1) & suffix))
                lines.Add(New Object() {If(n = 13, "決算", month.KikanTo.Month & "月"),
                                        Amount(zengetsu, "#,##0"), Amount(row("KarikataHasseiGaku" & n & suffix), "#,###"),
                                        Amount(row("KashikataHasseiGaku" & n & suffix), "#,###"), Amount(row("Zandaka" & n & suffix), "#,##0")})
            Next
        End If
        ' The grid is refilled even when empty, so the rows of an earlier account do not remain.
        FillSheet(lines)
        If lines.Count = 0 Then UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData")
    End Sub

    ''' <summary>一覧に列の見出しと行を並べます</summary>
    Private Sub FillSheet(ByVal lines As List(Of Object()))
        ' The five headers must stay in the order of the values in each line built by ShowShukei.
        ZaiKcShukeiSheet.Fill(shtRengetsuShukei, {"月", "前月残高", "借方", "貸方", "当月残高"}, 60, lines)
    End Sub

End Class
