' Shows the Zenki and Zenzenki figures side by side in one grid, lets the user edit them, and
' writes them back when the form closes. On Load a new business-logic gateway returns a result
' object holding two datasets. Each dataset is drawn into its own grid column, with one row per
' SheetRow value. As the user leaves a cell, LeaveCell recomputes three derived rows: one sum of
' three components and two totals. On Closing the editable cells are copied back into the first
' row of each dataset and the whole result is passed to the gateway's SetData, while the key
' handlers keep focus cycling between the grid and the confirm button.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway

''' <summary>
''' 前期末・前々期末実績一覧	入力画面
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.9.60")> Partial Public Class frmZaiShZenkiZenzenkiInput

    ''' <summary>
    ''' Grid column for the Zenki dataset. A blank row created for it gets KiKbn "2" through
    ''' CStr(columnIndex), so changing this value changes the stored period code as well as the
    ''' layout. Row 0 of this column is also the first cell of the focus loop.
    ''' </summary>
    Private Const ColumnZenki As Integer = 2
    ''' <summary>
    ''' Grid column for the Zenzenki dataset. By the same CStr rule, a blank row created for it gets
    ''' KiKbn "3".
    ''' </summary>
    Private Const ColumnZenzenki As Integer = 3

#Region " Properties "

    ''' <summary>
    ''' Holds the gateway's result from Load and stays Nothing until then. Both public properties
    ''' below dereference it directly, so reading them before Load raises NullReferenceException.
    ''' Closing hands this same object to SetData.
    ''' </summary>
    Private m_ZenkiZenZenkiInputResultData As ZaiShZenkiZenzenkiInputResultData

    ''' <summary>受渡データ</summary>
    Private Property ZenkiZenZenkiInputResultData() As ZaiShZenkiZenzenkiInputResultData
        Get
            Return m_ZenkiZenZenkiInputResultData
        End Get
        Set(ByVal value As ZaiShZenkiZenzenkiInputResultData)
            m_ZenkiZenZenkiInputResultData = value
        End Set
    End Property

    ''' <summary>
    ''' Reads or replaces the Zenki dataset inside the held result. Replacing it after Load does not
    ''' redraw the grid. Closing will still overwrite its first row from column 2, so that row must
    ''' exist.
    ''' </summary>
    Public Property ZenkiShohizeigakuData() As ZaiZenkiZenzenkiShohizeigakuData
        Get
            Return m_ZenkiZenZenkiInputResultData.ZaiZenkiShohizeigaku
        End Get
        Set(ByVal value As ZaiZenkiZenzenkiShohizeigakuData)
            m_ZenkiZenZenkiInputResultData.ZaiZenkiShohizeigaku = value
        End Set
    End Property

    ''' <summary>
    ''' Same pairing as the property above, for the Zenzenki dataset and grid column 3.
    ''' </summary>
    Public Property ZenzenkiShohizeigakuData() As ZaiZenkiZenzenkiShohizeigakuData
        Get
            Return m_ZenkiZenZenkiInputResultData.ZaiZenzenkiShohizeigaku
        End Get
        Set(ByVal value As ZaiZenkiZenzenkiShohizeigakuData)
            m_ZenkiZenZenkiInputResultData.ZaiZenzenkiShohizeigaku = value
        End Set
    End Property

#End Region

#Region " コンストラクタ "

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub

#End Region

#Region " イベントハンドラ "

    ''' <summary>
    ''' Load時イベントハンドラ
    ''' </summary>
    ''' <param name="sender">送り主</param>
    ''' <param name="e">イベント引数</param>
    Private Sub frmZaiShZenkiZenzenkiInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The order matters: data is fetched before the properties are used, the sheet is
        ' initialised before values are written, and InitCell runs only after both columns are
        ' filled. Any failure shows the message and closes the form.
        Try
            '処理制御フラグセット
            Dim blg As New ZaiShZenkiZenzenkiInputBusinessLogicGW
            ZenkiZenZenkiInputResultData = blg.GetData(UserContext)
            dgdZenkiZenzenkiShohizei.Controller.InitSheet()                     'スプレッドの初期化
            ' With the grid's own Enter and Tab movement turned off, the KeyDown handler moves the
            ' cursor itself. Enter goes down a row, and focus passes to the confirm button at
            ' either end of the grid.
            dgdZenkiZenzenkiShohizei.Controller.IsFocusMoveOnEnter = False      'Enter時フォーカス移動OFF
            dgdZenkiZenzenkiShohizei.Controller.IsMoveOnTab = False             'スイッチリング処理ON

            'シート表示をセット
            SetZenkiZenzenkiShohizei(ZenkiShohizeigakuData, ColumnZenki)
            SetZenkiZenzenkiShohizei(ZenzenkiShohizeigakuData, ColumnZenzenki)


            dgdZenkiZenzenkiShohizei.Controller.InitCell()                      'セルの初期化
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            MyBase.CloseMe()
        End Try
    End Sub

    ''' <summary>
    ''' Closing時イベントハンドラ
    ''' </summary>
    ''' <param name="sender">送り主</param>
    ''' <param name="e">イベント引数</param>
    Private Sub frmZaiShZenkiZenzenkiInput_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Copies the grid into both datasets, then saves through a fresh gateway instance.
        ' e.Cancel is never set, so the form still closes after the error message if copying or
        ' saving fails.
        Try
            Dim blg As New ZaiShZenkiZenzenkiInputBusinessLogicGW

            '前期前々期実績一覧をセット
            SaveZenkiZenzenkiShohizei(ZenkiShohizeigakuData, ColumnZenki)
            SaveZenkiZenzenkiShohizei(ZenzenkiShohizeigakuData, ColumnZenzenki)

            '更新処理
            blg.SetData(UserContext, ZenkiZenZenkiInputResultData)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' dgdZenkiZenzenkiShohizeiのキー押下時イベントハンドラ
    ''' </summary>
    ''' <param name="sender">送り主</param>
    ''' <param name="e">イベント引数</param>
    Private Sub dgdZenkiZenzenkiShohizei_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdZenkiZenzenkiShohizei.KeyDown
        Try
            ' Tab or Enter on the grid's BottomRight cell leaves the grid for the confirm button.
            ' Elsewhere Enter moves down one row, while a plain Tab is left to the grid.
            If e.KeyData = Keys.Tab OrElse e.KeyData = Keys.Enter Then
                If dgdZenkiZenzenkiShohizei.ActivePosition.Equals(dgdZenkiZenzenkiShohizei.BottomRight) Then
                    '最終行
                    btnBaseAffirmation.Focus()
                ElseIf e.KeyData = Keys.Enter Then
                    dgdZenkiZenzenkiShohizei.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.Down)
                End If
            ElseIf (e.KeyData = (Keys.Shift Or Keys.Tab)) OrElse (e.KeyData = (Keys.Shift Or Keys.Enter)) Then
                ' Row 0 of the Zenki column is the start of the loop, so Shift+Tab or Shift+Enter
                ' there returns to the confirm button. Elsewhere only Shift+Enter is turned into
                ' an Up move, and Shift+Tab is left to the grid.
                If dgdZenkiZenzenkiShohizei.ActivePosition.Equals(New GrapeCity.Win.ElTabelle.MPosition(0, ColumnZenki, 0)) Then
                    '先頭行
                    btnBaseAffirmation.Focus()
                Else
                    If e.KeyData = (Keys.Shift Or Keys.Enter) Then
                        dgdZenkiZenzenkiShohizei.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.Up)
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("前期末・前々期末実績一覧のセル上でキー押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Row index of each figure, passed as the third MPosition argument by the fill, save and
    ''' LeaveCell code, so the values must match the sheet layout row for row. KazeiShiiredaka (5),
    ''' ShohizeiHonsokuGokei (15) and ShohizeiKaniGokei (16) are computed rows. They are filled on
    ''' display and on LeaveCell but never copied back on save.
    ''' </summary>
    Private Enum SheetRow
        ''' <summary>02.課税品売上の価格に20%または17%または15%の税率を乗じて得た額の算出根拠となった金額・・・課税標準額</summary>
        KazeiHyojungaku = 0
        ''' <summary>02.上記　課税標準額について消費を行ったときに課されるべき消費税額・・・課税標準額に対する消費税額</summary>
        KazeiHyojungakuShohizei = 1
        ''' <summary>02.課税品売上に係る消費税額から課税品仕入に係る消費税額を控除した金額・・・（Ａ）課税売上割合に準ずる(Ａ)</summary>
        KazeiUriageKazeiShiire = 2
        ''' <summary>02.非課税品売上に係る消費税額から非課税品仕入に係る消費税額を控除した金額・・・（Ａ）課税売上割合に準ずる(Ｂ)</summary>
        HikazeiUriageKazeiShiire = 3
        ''' <summary>02.課税・非課税共通売上に係る消費税額から課税・非課税共通仕入に係る消費税額を控除した金額・・・（Ａ）課税売上割合に準ずる(Ｃ)</summary>
        KazeiHikazeiUriageKazeiShiire = 4
        ''' <summary>03.課税品仕入の価格に20%または17%または15%の税率を乗じて得た額の算出根拠となった金額・・・課税仕入高</summary>
        KazeiShiiredaka = 5
        ''' <summary>03.返品・値引及び割戻し等に係る金額（特例法第35条の調整対象固定資産と国又は独立行政法人に対する売上げ等に係る金額を除く）・・・返還等対価に係る税額</summary>
        HenkantoTaika = 6
        ''' <summary>03.貸倒れ（国又は独立行政法人に対するものを除く）・・・貸倒れに係わる税額</summary>
        KashidaoreSonshitsu = 7
        ''' <summary>03.上記　課税仕入高、特例法第35条の調整対象固定資産購入価格、国又は独立行政法人に対する売上げ等に係る金額及び①の売上品の帳簿・原始記録の隠匿や虚偽記載に該当する仕入等の金額を控除対象消費税額の計算対象から除外すること・・・控除対象仕入税額等の計算の基礎となる金額(控除対象消費税額)</summary>
        KojoTaishoShiireZeigaku = 8
        ''' <summary>03.上記　返品・値引及び割戻し等に係る金額（特例法第35条の調整対象固定資産と国又は独立行政法人に対する売上げ等に係る金額を除く）（返還等対価に係る税額の控除対象額）に相当する消費税額の総額（返還等対価に相当する修正対象消費税額の総額）を①の売上げ控除対象仕入などに含まれる消費税額の総額から差し引くこと</summary>
        HenkantoTaikaZeigaku = 9
        ''' <summary>03.上記　貸倒れ（国又は独立行政法人に対する貸倒れを除く）（貸倒れに係る税額の控除対象額）に相当する消費税額の総額（貸倒れに相当する修正対象消費税額の総額）を①の売上げ控除対象仕入などに含まれる消費税額の総額から差し引くこと・・・貸倒れに相当する消費税額</summary>
        KashidaoreZeigaku = 10
        ''' <summary>06.消費税額（付表6-3▲1若しくは▲2の全ての欄に21%を乗じて得た額又は11の⑩ａ若しくは⑪ａのいずれか少ない方の金額＋付表6-3▲1若しくは▲2の全ての欄に21%を乗じて得た額又は11の⑩ｃ若しくは⑪ｃのいずれか少ない方の金額＋6.の①）・・・消費税額（本則課税）</summary>
        ShohizeiHonsoku = 11
        ''' <summary>06.消費税額（「実額」によらず全て「みなし仕入率」を適用して計算する場合には、（5.から14.の合計額）に78%（第4種事業)の場合は60%）を乗ずる）・・・消費税額（簡易課税）</summary>
        ShohizeiKanni = 12
        ''' <summary>06.地方消費税額（付表6-3▲1若しくは▲2の全ての欄に6.3%を乗じて得た額又は11の⑩ａ若しくは⑪ａのいずれか少ない方の額＋付表6-3▲1若しくは▲2の全ての欄に6.3%を乗じて得た額又は11の⑩ｃ若しくは⑪ｃのいずれか少ない方の金額＋6.の②）・・・地方消費税額（本則課税）</summary>
        ChihoShohizeiHonsoku = 13
        ''' <summary>06.地方消費税額（「実額」によらず全て「みなし仕入率」を適用して計算する場合には、（5.から14.の合計額）に78%（第4種事業)の場合は60%）を乗ずる）・・・地方消費税額（簡易課税）</summary>
        ChihoShohizeiKanni = 14
        ''' <summary>06.消費税額　本則課税金額　合計</summary>
        ShohizeiHonsokuGokei = 15
        ''' <summary>06.消費税額　簡易課税金額　合計</summary>
        ShohizeiKaniGokei = 16
        ''' <summary>(ア)課税売上割合の分母</summary>
        KazeiUriagedaka = 17
        ''' <summary>輸出売上高</summary>
        YushutuUriagedaka = 18
        ''' <summary>非課税資産の輸出等の金額(イ)</summary>
        HikazeiShisanYushutsu = 19
        ''' <summary>(Ⅰ)(ｲ)非課税売上高</summary>
        HiKazeiUriagedaka = 20
    End Enum

    ''' <summary>
    '''  セルに値を設定
    ''' </summary>
    ''' <param name="shohizeigakuData">前期前々期当年度の追加控除額明細</param>
    Private Sub SetZenkiZenzenkiShohizei(ByVal shohizeigakuData As ZaiZenkiZenzenkiShohizeigakuData, ByVal columnIndex As Integer)


        ' Decimal scratch value, reused in turn for the three derived rows written below.
        Dim intKazeiHiritsuBunshi As Decimal
        ' Guarantees a row 0, both for the With block below and for the save on close. The new row
        ' takes the user's JimushoID, UserContext.Komonsaki's NaibuID, and KiKbn equal to the
        ' column number as text.
        If shohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku.Count = 0 Then
            Dim NewDr As ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow
            NewDr = shohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku.NewM_ZaiZenkiZenzenkiShohizeigakuRow
            NewDr.JimushoID = UserContext.JimushoID
            NewDr.NaibuID = UserContext.Komonsaki.NaibuID
            NewDr.KiKbn = CStr(columnIndex)
            shohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku.AddM_ZaiZenkiZenzenkiShohizeigakuRow(NewDr)
        End If
        ' Only the first row of the table is displayed. Any further rows are ignored here and in
        ' SaveZenkiZenzenkiShohizei.
        With shohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku(0)
            ' Each editable row is filled from its N-prefixed field. Every cell gets the same two
            ' False flags and the same overflow message.
            dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.KazeiHyojungaku), .NKazeiHyojungaku, False, False, "オーバーフローが発生しました。")
            dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.KazeiHyojungakuShohizei), .NKazeiHyojungakuShohizei, False, False, "オーバーフローが発生しました。")
            dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.KazeiUriageKazeiShiire), .NKazeiUriageKazeiShiire, False, False, "オーバーフローが発生しました。")
            dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.HikazeiUriageKazeiShiire), .NHikazeiUriageKazeiShiire, False, False, "オーバーフローが発生しました。")
            dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.KazeiHikazeiUriageKazeiShiire), .NKazeiHikazeiUriageKazeiShiire, False, False, "オーバーフローが発生しました。")
            ' Row 5 is not read from a stored field. It is the sum of the unprefixed
            ' KazeiUriageKazeiShiire, HikazeiUriageKazeiShiire and KazeiHikazeiUriageKazeiShiire
            ' values, each passed through NullReplace.NDec; for example, 1,000 + 250 + 0 gives
            ' 1,250. LeaveCell recomputes the same sum from the grid cells.
            intKazeiHiritsuBunshi = NullReplace.NDec(.KazeiUriageKazeiShiire) + NullReplace.NDec(.HikazeiUriageKazeiShiire) + NullReplace.NDec(.KazeiHikazeiUriageKazeiShiire)
            dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.KazeiShiiredaka), intKazeiHiritsuBunshi, False, False, "オーバーフローが発生しました。")
            dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.HenkantoTaika), .NHenkantoTaika, False, False, "オーバーフローが発生しました。")
            dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.KashidaoreSonshitsu), .NKashidaoreSonshitsu, False, False, "オーバーフローが発生しました。")
            dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.KojoTaishoShiireZeigaku), .NKojoTaishoShiireZeigaku, False, False, "オーバーフローが発生しました。")
            dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.HenkantoTaikaZeigaku), .NHenkantoTaikaZeigaku, False, False, "オーバーフローが発生しました。")
            dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.KashidaoreZeigaku), .NKashidaoreZeigaku, False, False, "オーバーフローが発生しました。")
            dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.ShohizeiHonsoku), .NShohizeiHonsoku, False, False, "オーバーフローが発生しました。")
            dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.ShohizeiKanni), .NShohizeiKanni, False, False, "オーバーフローが発生しました。")
            dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.ChihoShohizeiHonsoku), .NChihoShohizeiHonsoku, False, False, "オーバーフローが発生しました。")
            dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.ChihoShohizeiKanni), .NChihoShohizeiKanni, False, False, "オーバーフローが発生しました。")
            '本則課税合計
            intKazeiHiritsuBunshi = Decimal.Add(.ShohizeiHonsoku, .ChihoShohizeiHonsoku)
            dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.ShohizeiHonsokuGokei), intKazeiHiritsuBunshi, False, False, "オーバーフローが発生しました。")
            '簡易課税合計
            intKazeiHiritsuBunshi = Decimal.Add(.ShohizeiKanni, .ChihoShohizeiKanni)
            dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.ShohizeiKaniGokei), intKazeiHiritsuBunshi, False, False, "オーバーフローが発生しました。")
            dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.KazeiUriagedaka), .NKazeiUriagedaka, False, False, "オーバーフローが発生しました。")
            dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.YushutuUriagedaka), .NYushutuUriagedaka, False, False, "オーバーフローが発生しました。")
            ' The HikazeiShisanYushutsu row is paired with the NHiKazeiYushutuUriagedaka field.
            ' Save uses the same pairing, so the two methods stay symmetric despite the differing
            ' names.
            dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.HikazeiShisanYushutsu), .NHiKazeiYushutuUriagedaka, False, False, "オーバーフローが発生しました。")
            dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.HiKazeiUriagedaka), .NHiKazeiUriagedaka, False, False, "オーバーフローが発生しました。")
        End With
    End Sub

    ''' <summary>
    '''  前期前々期実績一覧をセット
    ''' </summary>
    ''' <param name="shohizeigakuData">前期前々期当年度の追加控除額明細</param>
    Private Sub SaveZenkiZenzenkiShohizei(ByVal shohizeigakuData As ZaiZenkiZenzenkiShohizeigakuData, ByVal columnIndex As Integer)
        ' Mirror of SetZenkiZenzenkiShohizei. It copies each editable row of the given column into
        ' row 0, which must already exist; Load adds it when missing. Rows 5, 15 and 16 are
        ' skipped, so this form never stores the derived sums.
        With shohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku(0)
            'データ更新処理の実装
            .NKazeiHyojungaku = dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.KazeiHyojungaku))
            .NKazeiHyojungakuShohizei = dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.KazeiHyojungakuShohizei))
            .NKazeiUriageKazeiShiire = dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.KazeiUriageKazeiShiire))
            .NHikazeiUriageKazeiShiire = dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.HikazeiUriageKazeiShiire))
            .NKazeiHikazeiUriageKazeiShiire = dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.KazeiHikazeiUriageKazeiShiire))
            .NHenkantoTaika = dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.HenkantoTaika))
            .NKashidaoreSonshitsu = dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.KashidaoreSonshitsu))
            .NKojoTaishoShiireZeigaku = dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.KojoTaishoShiireZeigaku))
            .NHenkantoTaikaZeigaku = dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.HenkantoTaikaZeigaku))
            .NKashidaoreZeigaku = dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.KashidaoreZeigaku))
            .NShohizeiHonsoku = dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.ShohizeiHonsoku))
            .NShohizeiKanni = dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.ShohizeiKanni))
            .NChihoShohizeiHonsoku = dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.ChihoShohizeiHonsoku))
            .NChihoShohizeiKanni = dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.ChihoShohizeiKanni))
            '(表示列)
            .NKazeiUriagedaka = dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.KazeiUriagedaka))
            .NYushutuUriagedaka = dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.YushutuUriagedaka))
            .NHiKazeiYushutuUriagedaka = dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.HikazeiShisanYushutsu))
            .NHiKazeiUriagedaka = dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, columnIndex, SheetRow.HiKazeiUriagedaka))
        End With
    End Sub

#End Region

#Region " キー動作 "

#Region " ダイアログキー処理 "
    ''' <summary>
    ''' キー処理
    ''' </summary>
    ''' <param name="keyData">キー情報</param>
    ''' <returns>成否</returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Applies only while the confirm button is focused. Tab jumps to row 0 of column 2, and
        ' Shift+Tab or Shift+Enter jumps to the grid's BottomRight, which closes the loop with the
        ' grid's KeyDown handler. All other keys go to the base class.
        If Me.ActiveControl Is btnBaseAffirmation Then
            If keyData = Keys.Tab Then
                dgdZenkiZenzenkiShohizei.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, ColumnZenki, 0)
                dgdZenkiZenzenkiShohizei.Focus()
            ElseIf (keyData = (Keys.Shift Or Keys.Tab)) OrElse (keyData = (Keys.Shift Or Keys.Enter)) Then
                dgdZenkiZenzenkiShohizei.ActivePosition = dgdZenkiZenzenkiShohizei.BottomRight
                dgdZenkiZenzenkiShohizei.Focus()
            Else
                Return MyBase.ProcessDialogKey(keyData)
            End If
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If

        ' Returning True marks the key as handled, so WinForms does not also run its default focus
        ' move.
        Return True
    End Function

    ''' <summary>
    ''' dgdZenkiZenzenkiShohizeiのセルから離れた時に発生
    ''' </summary>
    ''' <param name="sender">送り主</param>
    ''' <param name="e">イベント引数</param>
    Private Sub dgdZenkiZenzenkiShohizei_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MLeaveCellEventArgs) Handles dgdZenkiZenzenkiShohizei.LeaveCell
        Try
            '現在のポジションを保持しておく
            Dim intCurrentColumn As Integer = dgdZenkiZenzenkiShohizei.ActivePosition.Column
            Select Case dgdZenkiZenzenkiShohizei.ActivePosition.Row
                ' Leaving any of rows 2 to 4 recomputes row 5 from the three grid cells; for
                ' example, 1,000 + 250 + 0 gives 1,250.
                Case SheetRow.KazeiUriageKazeiShiire, SheetRow.HikazeiUriageKazeiShiire, SheetRow.KazeiHikazeiUriageKazeiShiire
                    Dim intKazeiHiritsuBunshi As Decimal
                    intKazeiHiritsuBunshi = NullReplace.NDec(dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, intCurrentColumn, SheetRow.KazeiUriageKazeiShiire)))
                    intKazeiHiritsuBunshi += NullReplace.NDec(dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, intCurrentColumn, SheetRow.HikazeiUriageKazeiShiire)))
                    intKazeiHiritsuBunshi += NullReplace.NDec(dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, intCurrentColumn, SheetRow.KazeiHikazeiUriageKazeiShiire)))
                    dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, intCurrentColumn, SheetRow.KazeiShiiredaka), intKazeiHiritsuBunshi, False, False, "オーバーフローが発生しました。")
                ' Leaving row 11 or 13 refreshes total row 15, and leaving row 12 or 14 refreshes
                ' row 16. Edits to any other row change no total.
                Case SheetRow.ShohizeiHonsoku, SheetRow.ChihoShohizeiHonsoku
                    Dim intShohizeiBunshi As Decimal
                    intShohizeiBunshi = NullReplace.NDec(dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, intCurrentColumn, SheetRow.ShohizeiHonsoku)))
                    intShohizeiBunshi += NullReplace.NDec(dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, intCurrentColumn, SheetRow.ChihoShohizeiHonsoku)))
                    dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, intCurrentColumn, SheetRow.ShohizeiHonsokuGokei), intShohizeiBunshi, False, False, "オーバーフローが発生しました。")
                Case SheetRow.ShohizeiKanni, SheetRow.ChihoShohizeiKanni
                    Dim intShohizeiBunshi As Decimal
                    intShohizeiBunshi = NullReplace.NDec(dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, intCurrentColumn, SheetRow.ShohizeiKanni)))
                    intShohizeiBunshi += NullReplace.NDec(dgdZenkiZenzenkiShohizei.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, intCurrentColumn, SheetRow.ChihoShohizeiKanni)))
                    dgdZenkiZenzenkiShohizei.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(0, intCurrentColumn, SheetRow.ShohizeiKaniGokei), intShohizeiBunshi, False, False, "オーバーフローが発生しました。")
                Case Else
            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("前期末・前々期末実績一覧で他のセルに移る前に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 確認
    ''' ボタン押下
    ''' </summary>
    ''' <param name="sender">送り主</param>
    ''' <param name="e">イベント引数</param>
    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            ' The button saves nothing itself. Closing the form raises the Closing handler, which
            ' copies the grid back and calls SetData.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンクリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' F10:確認へ Event
    ''' </summary>
    ''' <remarks>Sender item.</remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' Each function-key handler does nothing when its key is disabled on uclBaseFunction.
            If uclBaseFunction.F10Enabled = False Then
                Exit Sub
            End If
            ' F10 only moves focus to the confirm button. From there, Tab re-enters the grid
            ' through ProcessDialogKey.
            Me.btnBaseAffirmation.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認へが押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12:終了 Event
    ''' </summary>
    ''' <remarks>Sender Item.</remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            If uclBaseFunction.F12Enabled = False Then
                Exit Sub
            End If
            ' Follows the same path as the confirm button: Close raises the Closing handler and
            ' its save.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12:全終了 Event
    ''' </summary>
    ''' <remarks>Sender item.</remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            If uclBaseFunction.SF12Enabled = False Then
                Exit Sub
            End If
            ' Hands closing to FormController.Instance.AllClose instead of calling Me.Close on
            ' this form.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下されたときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#End Region

End Class
