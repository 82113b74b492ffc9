' Shows one basic check table for a month range in one read-only sheet. On load it takes the check
' holder from the base data holder, or makes a new one. If the holder carries a slip search with
' real start and end dates, it copies their months and shows the table at once; otherwise it marks
' the form as menu-opened and lays out empty full-year columns. F9 and that load path go through
' ShowCheck, which validates the months, gets tables from CheckTables while a progress display is
' up, and passes the CheckColumns header/field pairs to FillSheet. MonthName loads the term's
' month data into m_Tsukisu on first use, and m_FromMenu decides what closing disposes.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ka.Data
Imports Jalnorex.Ixvorio.Zai.Ka.UI.ServiceGateway

''' <summary>
''' 基本チェック画面。メニューと仕訳入力の画面が ZaiFwBasicCheckHolder の CheckType を決めて開き、
''' 表示月(自～至)の表を一つの一覧に出します。表の数字は、その表の帳表を作るロジックが作るもの
''' (合計残高・二期比較の試算表は二期比較試算表、科目残高連月表は連続貸借対照表、予算比連月表・
''' 予算実績比較は予算管理表の明細)で、チェックの決まりは足しません。閉じるときは受け取った
''' 保持データをそのまま返します(IsModified / ModifiedSerialNumber は開いた画面のまま)。メニューから開かれたときは、
''' メニューがこの画面に作った仕訳入力基本データを閉じるときに破棄します(他ユーザー更新の通知も終えます)。
''' </summary>
Public Class frmZaiKcBasicCheck

    ''' <summary>受け取ったチェックの保持データ(メニュー以外から開かれていなければ新しいもの)</summary>
    Private m_Holder As ZaiFwBasicCheckHolder
    ''' <summary>当期の月の区切り(月の名前に読みます)</summary>
    Private m_Tsukisu As CZaiTsukisuData
    ''' <summary>メニューから開かれたか(検索期間のない保持データ)</summary>
    Private m_FromMenu As Boolean

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>チェックの種類の名前(画面の表題)</summary>
    Private Shared Function CheckName(ByVal checkType As ZaiFwConst.BasicCheckType) As String
        Select Case checkType
            Case ZaiFwConst.BasicCheckType.NikiHikakuShisanDogetsu : Return "二期比較試算表（前年同月比較）チェック"
            Case ZaiFwConst.BasicCheckType.NikiHikakuShisanKimatsu : Return "二期比較試算表（前期末比較）チェック"
            Case ZaiFwConst.BasicCheckType.KamokuZandaka : Return "科目残高連月表チェック"
            Case ZaiFwConst.BasicCheckType.YosanhiRengetsu : Return "予算比連月表チェック"
            Case ZaiFwConst.BasicCheckType.YojitsuHikaku : Return "予算/実績比較チェック"
            ' Any type not listed above, GokeiZandaka included, gets the trial balance title;
            ' CheckTables also routes these types through its default branch.
            Case Else : Return "合計残高試算表（勘定集計）チェック"
        End Select
    End Function

    Private Sub frmZaiKcBasicCheck_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Try
            Dim baseHolder As ZaiFwShiwakeInputBaseDataHolder = TryCast(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder)
            ' If the inner holder is another type, TryCast yields Nothing, and the next line
            ' supplies a fresh holder so later code can always read CheckType.
            If baseHolder IsNot Nothing Then m_Holder = TryCast(baseHolder.DataHolder, ZaiFwBasicCheckHolder)
            If m_Holder Is Nothing Then m_Holder = New ZaiFwBasicCheckHolder()
            Me.Text = CheckName(m_Holder.CheckType)
            uclFromOutputMonth.KiKbn = ZaiFwConst.KiKbn.Toki
            uclToOutputMonth.KiKbn = ZaiFwConst.KiKbn.Toki
            ' The journal screens hand over their slip search's period: its months are shown at once.
            Dim search As ZaiSlipSearchData = m_Holder.SlipSearchData
            ' A year of 1900 or earlier, such as an unset DateTime in year 1, counts as no period.
            ' Only the month parts are used, so a start in month 4 and an end in month 6 give From
            ' 4 and To 6.
            If search IsNot Nothing AndAlso search.DenpyoDateStr.Year > 1900 AndAlso search.DenpyoDateEnd.Year > 1900 Then
                uclFromOutputMonth.Value = search.DenpyoDateStr.Month
                uclToOutputMonth.Value = search.DenpyoDateEnd.Month
                ShowCheck()
            Else
                ' Opened from the menu: the columns of the whole year until a period is chosen.
                m_FromMenu = True
                ' For the balance check this gives the three fixed columns plus months 1 to 12,
                ' fifteen in all; the empty table array yields zero rows.
                FillSheet(CheckColumns(1, 12), New DataTable() {})
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>メニューから開かれた画面は、メニューが作った仕訳入力基本データを破棄します(その通知の受信も止まります)</summary>
    Private Sub frmZaiKcBasicCheck_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' Only a menu-opened form disposes the base data holder; a holder passed in by a journal
        ' screen is left to that screen.
        If m_FromMenu Then ZaiFwUIUtil.ShiwakeInputBaseDataHolderDataDispose(TryCast(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder))
    End Sub

    Private Sub frmZaiKcBasicCheck_F9KeyDown() Handles Me.F9KeyDown
        Try
            ' When validation fails, the query is skipped and focus stays on the control that
            ' failed.
            If Me.Validate() = False Then Return
            ShowCheck()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:表示を押下した時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub frmZaiKcBasicCheck_F12KeyDown() Handles Me.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了を押下した時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>表示月の表を作り、一覧に並べます(月の指定が正しくなければそのメッセージだけ)</summary>
    Private Sub ShowCheck()
        Dim tsukisuFrom As Integer = uclFromOutputMonth.GetTsukisu()
        Dim tsukisuTo As Integer = uclToOutputMonth.GetTsukisu()
        ' GetTsukisu returns -1 for a month outside the term. This is checked before the order
        ' check so each fault gets its own message.
        If tsukisuFrom = -1 OrElse tsukisuTo = -1 Then
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni")
            Return
        End If
        ' Equal months pass, so From 5 To 5 is a one-month range.
        If tsukisuTo < tsukisuFrom Then
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver")
            Return
        End If
        Dim tables As IEnumerable(Of DataTable)
        ShowProgress()
        Try
            ' CloseProgress sits in Finally so a failing logic call still removes the progress
            ' display; the exception then reaches the Load or F9 handler's catch.
            tables = CheckTables(tsukisuFrom, tsukisuTo)
        Finally
            CloseProgress()
        End Try
        FillSheet(CheckColumns(tsukisuFrom, tsukisuTo), tables)
        ' MaxRows is the row count FillSheet just set, so the no-data message appears after the
        ' headers are already laid out.
        If shtBasicCheck.MaxRows = 0 Then UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData")
    End Sub

    ''' <summary>
    ''' チェックの種類の表を作るロジックの明細の表(データがなければ空)。合計残高・二期比較は二期比較試算表を
    ''' 月の累計で一つの表に(決算仕訳を含む、円、前期欄は同月(0)か前期末(1))、科目残高連月表は連続貸借対照表
    ''' (決算仕訳を含む「1」、円「0」)、予算の二つは予算管理表の月ごとの表(予算実績比較は期間の累計を持つ最後の月)。
    ''' </summary>
    Private Function CheckTables(ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer) As IEnumerable(Of DataTable)
        Select Case m_Holder.CheckType
            Case ZaiFwConst.BasicCheckType.KamokuZandaka
                Dim result = New ZaiGtRengetsuTaishakuOutputCreateLogicGW().CreateReportData(UserContext, tsukisuFrom, tsukisuTo, "1", "0")
                If Not result.OutputDataFlg Then Return New DataTable() {}
                ' One table a month (months with no line are left out), each with the balances up to its month: the last.
                Return result.RengetsuTaishakuOutputMeisaiDs.Where(Function(d) d IsNot Nothing).Select(Function(d) d.Tables(0)).Reverse().Take(1)
            Case ZaiFwConst.BasicCheckType.YosanhiRengetsu, ZaiFwConst.BasicCheckType.YojitsuHikaku
                Dim input As New ZaiKaYosanKanriInputData() With {.KiKbn = ZaiFwConst.KiKbn.Toki, .TsukiSuFrom = tsukisuFrom, .TsukiSuTo = tsukisuTo}
                Dim result As ZaiKaYosanKanriOutputResultData = DirectCast(New ZaiKaYosanKanriOutputCreateLogicGW().CreateReportData(UserContext, input), ZaiKaYosanKanriOutputResultData)
                If Not result.OutputDataFlg Then Return New DataTable() {}
                Dim months As List(Of DataTable) = result.YosanKanriOutputMeisaiData.Where(Function(d) d IsNot Nothing).Select(Function(d) d.Tables(0)).ToList()
                If m_Holder.CheckType = ZaiFwConst.BasicCheckType.YosanhiRengetsu Then Return months
                ' Skip(Count - 1) keeps only the last month's table; with three months it skips
                ' two. With no months, the negative count skips nothing and the result stays
                ' empty.
                Return months.Skip(months.Count - 1)
            Case Else
                ' 1 makes the prior-period column the previous term end; 0 makes it the same month
                ' a year earlier.
                Dim kimatsu As Integer = If(m_Holder.CheckType = ZaiFwConst.BasicCheckType.NikiHikakuShisanKimatsu, 1, 0)
                Dim result = New ZaiGtNikiHikakuShisanhyoOutputCreateLogicGW().CreateReportData(UserContext, 1, 1, tsukisuFrom, tsukisuTo, 0, 0, kimatsu, 0, 0, 0)
                If Not result.OutputDataFlg Then Return New DataTable() {}
                Return result.NikiHikakuShisanhyoOutputMeisaiDs.Select(Function(d) d.Tables(0))
        End Select
    End Function

    ''' <summary>一覧の列: 見出しと、明細の表のどの列を出すか(科目残高連月表は月ごとに一列)</summary>
    Private Function CheckColumns(ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer) As List(Of String())
        Dim columns As New List(Of String())()
        Select Case m_Holder.CheckType
            Case ZaiFwConst.BasicCheckType.KamokuZandaka
                columns.Add({"コード", "KamokuCode"})
                columns.Add({"科目名", "KamokuName"})
                columns.Add({"期首残高", "KishuZandaka"})
                For tsukisu As Integer = tsukisuFrom To tsukisuTo
                    ' The field name carries the month number, so month 4 reads column "Zandaka4"
                    ' under the header that MonthName gives for 4.
                    columns.Add({MonthName(tsukisu), "Zandaka" & tsukisu})
                Next
            Case ZaiFwConst.BasicCheckType.YosanhiRengetsu
                columns.Add({"月", "Tsukisu"})
                columns.Add({"科目名", "KamokuName"})
                columns.Add({"実績", "TogetsuHassei"})
                columns.Add({"予算", "TogetsuYosan"})
                columns.Add({"予算比(%)", "TogetsuShokaritsu"})
            Case ZaiFwConst.BasicCheckType.YojitsuHikaku
                columns.Add({"科目名", "KamokuName"})
                columns.Add({"当月実績", "TogetsuHassei"})
                columns.Add({"当月予算", "TogetsuYosan"})
                columns.Add({"当月達成率(%)", "TogetsuShokaritsu"})
                columns.Add({"累計実績", "TogetsuRuikei"})
                columns.Add({"累計予算", "RuikeiYosan"})
                columns.Add({"累計達成率(%)", "RuikeiShokaritsu"})
                columns.Add({"年間予算", "NenkanYosan"})
            ' Only GokeiZandaka uses this layout. Both two-period types fall to Case Else, where
            ' only the third header changes; both read ZennenDogetsuZandaka.
            Case ZaiFwConst.BasicCheckType.GokeiZandaka
                columns.Add({"科目名", "KamokuName"})
                columns.Add({"前月残高", "ZengetsuZandaka"})
                columns.Add({"借方", "Karikata"})
                columns.Add({"貸方", "Kashikata"})
                columns.Add({"残高", "Zandaka"})
                columns.Add({"構成比(%)", "Hiritsu1"})
            Case Else
                columns.Add({"科目名", "KamokuName"})
                columns.Add({"当期残高", "Zandaka"})
                columns.Add({If(m_Holder.CheckType = ZaiFwConst.BasicCheckType.NikiHikakuShisanKimatsu, "前期末残高", "前期同月残高"), "ZennenDogetsuZandaka"})
                columns.Add({"増減額", "Zogengaku"})
                columns.Add({"増減率(%)", "Zogenritsu"})
        End Select
        Return columns
    End Function

    ''' <summary>月数の月の名前(「4月」、決算月は「決算」)</summary>
    Private Function MonthName(ByVal tsukisu As Integer) As String
        ' Months 13 and above are settlement periods and are named without loading the month data.
        If tsukisu >= 13 Then Return "決算"
        If m_Tsukisu Is Nothing Then m_Tsukisu = New ZaiFwTsukisuCalcLogicGW().GetTsukiInfo(UserContext, ZaiFwConst.KiKbn.Toki)
        Dim rows As DataRow() = m_Tsukisu.C_ZaiTsukisu.Select("Tsukisu = " & tsukisu)
        ' A month with no row in the month data shows as its own number, e.g. "7".
        If rows.Length = 0 Then Return tsukisu.ToString()
        ' The name comes from the month of the period's end date, so a period ending in May reads
        ' "5月".
        Return CDate(rows(0)("KikanTo")).Month & "月"
    End Function

    ''' <summary>一覧に列の見出しと、明細の表の行を並べます(金額は 3 桁区切り)</summary>
    Private Sub FillSheet(ByVal columns As List(Of String()), ByVal tables As IEnumerable(Of DataTable))
        ' Rows of all tables are joined in table order, so the monthly budget comparison lists
        ' each month's rows after the previous month's.
        Dim rows As List(Of DataRow) = tables.SelectMany(Function(t) t.Rows.Cast(Of DataRow)()).ToList()
        shtBasicCheck.MaxRows = 0
        shtBasicCheck.MaxColumns = columns.Count
        For c As Integer = 0 To columns.Count - 1
            shtBasicCheck.ColumnHeaders(c).Caption = columns(c)(0)
            ' The account-name column is 200 pixels wide; every other column is 100.
            shtBasicCheck.Columns(c).Width = If(columns(c)(1) = "KamokuName", 200, 100)
        Next
        shtBasicCheck.MaxRows = rows.Count
        For r As Integer = 0 To rows.Count - 1
            For c As Integer = 0 To columns.Count - 1
                Dim name As String = columns(c)(1)
                ' A field the table lacks gives an empty cell instead of an exception, so tables
                ' of different shapes can share one column set.
                Dim value As Object = If(rows(r).Table.Columns.Contains(name), rows(r)(name), DBNull.Value)
                ' The budget-by-month check stores a month number here, shown through MonthName,
                ' e.g. 13 as "決算".
                If name = "Tsukisu" AndAlso Not IsDBNull(value) Then value = MonthName(CInt(value))
                ' Rate fields, whose names contain "ritsu", get one decimal: 12.345 becomes
                ' "12.3". Other Decimal values become whole numbers with separators: 1234567.8
                ' becomes "1,234,568". Negatives keep a minus sign, and non-Decimal values pass
                ' through unchanged.
                If TypeOf value Is Decimal Then value = CDec(value).ToString(If(name.Contains("ritsu") OrElse name.StartsWith("Hiritsu"), "#,##0.0", "#,##0"))
                ' DBNull becomes Nothing so the cell is blank.
                shtBasicCheck(c, r).Value = If(IsDBNull(value), Nothing, value)
            Next
        Next
    End Sub

End Class
