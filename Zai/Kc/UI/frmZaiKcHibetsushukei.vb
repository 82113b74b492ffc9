' Shows daily debit, credit and running balance for one account or sub-account over one month. On
' load it takes an untyped holder from the base data holder and reads its members late-bound, with
' -1 meaning a value was not given. If an account and a month arrive, it shows the table at once.
' ShowShukei validates the account and month, builds the logic input, calls the logic while a
' progress display is up, and filters the returned rows by internal IDs. It then turns them into
' text lines, which FillSheet hands to ZaiKcShukeiSheet.Fill.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Hj.Data
Imports Jalnorex.Ixvorio.Zai.Hj.UI.ServiceGateway

''' <summary>
''' 日別集計表画面。仕訳入力の画面が表示メニュー(機能一覧)から 083 ZaiSwHibetsushukeiHolder を渡して開き、科目(補助)の
''' 表示月の日ごとの借方・貸方と、月初の残高から続く残高を一覧に出します。科目・表示月を受け取らなかったときは画面で指定して
''' F9 で表示します。数字は 04-52 日別集計表のロジック(借方発生・貸方発生・残高)のものです。閉じるときは受け取った保持データを
''' そのまま返します(IsModified は受け取ったまま)。保持データの型は 083 にあり(083 がこの部品を参照します)、項目は名前で読みます。
''' </summary>
Public Class frmZaiKcHibetsushukei

    ''' <summary>受け取った日別集計の保持データ(083 ZaiSwHibetsushukeiHolder)</summary>
    Private m_Holder As Object

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub frmZaiKcHibetsushukei_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Try
            Dim baseHolder As ZaiFwShiwakeInputBaseDataHolder = TryCast(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder)
            ' m_Holder is typed Object, so the member reads below are resolved at run time; a
            ' holder without them throws, and the catch reports it.
            If baseHolder IsNot Nothing Then m_Holder = baseHolder.DataHolder
            uclHyojiMonth.KiKbn = ZaiFwConst.KiKbn.Toki
            ' The sheet is laid out empty before any early return, so its headings show even
            ' without a holder.
            FillSheet(New List(Of Object())())
            If m_Holder Is Nothing Then Return
            ' The holder's term replaces the Toki default set above.
            uclHyojiMonth.KiKbn = CType(m_Holder.KiKbn, ZaiFwConst.KiKbn)
            If m_Holder.KamokuNaibuID <> -1 Then uclKamokuHojoCode.SetKamokuNaibuIDDBValue(m_Holder.KamokuNaibuID)
            If m_Holder.HojoNaibuID <> -1 Then uclKamokuHojoCode.SetHojoNaibuIDDBValue(m_Holder.HojoNaibuID)
            If m_Holder.Hyojitsuki <> -1 Then uclHyojiMonth.Value = m_Holder.Hyojitsuki
            ' The journal screen handed over its account and single month: the table is shown at once.
            If m_Holder.KamokuNaibuID <> -1 AndAlso m_Holder.Hyojitsuki <> -1 Then ShowShukei()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex)
        End Try
    End Sub

    Private Sub frmZaiKcHibetsushukei_F9KeyDown() Handles Me.F9KeyDown
        Try
            If Me.Validate() = False Then Return
            ShowShukei()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:表示を押下した時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub frmZaiKcHibetsushukei_F12KeyDown() Handles Me.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了を押下した時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 指定の科目(補助)と表示月の日別集計を 04-52 のロジックで作り、その科目の列(繰越・各日・合計)を一覧に並べます。
    ''' 補助の指定があれば補助科目の集計(その科目の補助すべて)から、なければ勘定科目の集計(すべて)から選びます。
    ''' </summary>
    Private Sub ShowShukei()
        Dim kamokuNaibuID As Integer = uclKamokuHojoCode.GetKamokuNaibuID()
        Dim kamokuRow As DataRow = uclKamokuHojoCode.GetSelectKamokuRow()
        If kamokuRow Is Nothing Then
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode")
            uclKamokuHojoCode.Focus()
            Return
        End If
        Dim tsukisu As Integer = uclHyojiMonth.GetTsukisu()
        If tsukisu = -1 Then
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni")
            uclHyojiMonth.Focus()
            Return
        End If
        ' Whether a sub-account code is typed, not its ID, decides sub-account totals; a code of
        ' only spaces counts as none.
        Dim hojo As Boolean = uclKamokuHojoCode.HojoCode.Trim().Length > 0
        lblKamokuName.Text = If(hojo, uclKamokuHojoCode.GetKamokuName() & "　" & uclKamokuHojoCode.GetHojoName(), uclKamokuHojoCode.GetKamokuName())

        Dim input As New ZaiHjHibetsuShukeiInputData()
        input.KiKbn = uclHyojiMonth.KiKbn
        input.Tsukisu = tsukisu
        ' Without a holder, or when KessanUmu is True, 0 is passed; only a holder with KessanUmu
        ' False passes 1.
        input.KessanShiwakeKbn = If(m_Holder Is Nothing OrElse m_Holder.KessanUmu, 0, 1)
        input.KingakuTanni = 0
        ' 借方発生・貸方発生・残高
        input.OutputType = 2
        input.OutputKamokuKbn = If(hojo, 1, 0)
        input.OutputKamokuHani = 0
        input.KanjoKamokuCode = CInt(kamokuRow("KamokuCode"))
        input.ShiteiKamokuCodeDs = New CZaiShiteiKamokuCodeData()
        Dim result As ZaiHjHibetsuShukeiOutputResultData
        ShowProgress()
        Try
            result = New ZaiHjHibetsuShukeiOutputCreateLogicGW().CreateReportData(Me.UserContext, input)
        Finally
            CloseProgress()
        End Try

        ' The logic returns every account (range 0), so this filter picks the one shown, e.g.
        ' "KamokuNaibuID = 12 AND HojoNaibuID = 3".
        Dim filter As String = "KamokuNaibuID = " & kamokuNaibuID
        If hojo Then filter &= " AND HojoNaibuID = " & uclKamokuHojoCode.GetHojoNaibuID()
        Dim names As CZaiHidukeData.C_ZaiHidukeDataTable = result.HidukeDs.C_ZaiHiduke
        Dim lines As New List(Of Object())()
        ' Sorting by GyoKbn first puts the carry-forward row (0) before the daily rows (1), then
        ' rows of other codes. Daily rows follow year, month and day.
        For Each row As CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow In result.HibetsuZandakaDs.C_ZaiHibetsuZandaka.Select(filter, "GyoKbn, Nen, Tsuki, Hi")
            If row.GyoKbn = 1 Then
                ' A day reads as "Tsuki/Hi", e.g. "5/12". The debit and credit columns use
                ' "#,###", so zero amounts are blank; the balance uses "#,##0", so zero shows as
                ' 0.
                lines.Add(New Object() {row.Tsuki & "/" & row.Hi, Amount(row.KarikataHasseiGaku, "#,###"), Amount(row.KashikataHasseiGaku, "#,###"), Amount(row.Zandaka, "#,##0")})
            Else
                ' 繰越 and 合計, named as the logic names its rows; the carry-forward row holds the opening balance alone.
                Dim name As String = CStr(names.Select("GyoKbn = " & row.GyoKbn)(0)("GyoName"))
                If row.GyoKbn = 0 Then
                    lines.Add(New Object() {name, Nothing, Nothing, Amount(row.Zandaka, "#,##0")})
                Else
                    lines.Add(New Object() {name, Amount(row.KarikataHasseiGaku, "#,###"), Amount(row.KashikataHasseiGaku, "#,###"), Amount(row.Zandaka, "#,##0")})
                End If
            End If
        Next
        FillSheet(lines)
        ' On no data the sheet keeps its headings and has no rows.
        If lines.Count = 0 Then UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData")
    End Sub

    ''' <summary>一覧に列の見出しと行を並べます</summary>
    Private Sub FillSheet(ByVal lines As List(Of Object()))
        ' The date column is 80 pixels wide; ZaiKcShukeiSheet.Fill right-aligns the three amount
        ' columns at 120.
        ZaiKcShukeiSheet.Fill(shtHibetsushukei, {"日付", "借方", "貸方", "残高"}, 80, lines)
    End Sub

End Class
