' Shared base of the graph screens: it builds the month entry, the closing-entry radio pair, one
' chart and the function keys in code, and leaves the per-screen work to NewData, Fill, Draw and
' EditClassName. F9 and F10 both check the month and call the framework's LoadProcessing with a
' fresh data object, which reaches LoadGraph. LoadGraph takes its inputs from a
' YoyakuShiryoDataHolder when one was set and otherwise from the controls, loads the output style,
' then runs Fill, clears the chart and runs Draw. F10 wraps that load in IsCreateGraphImage and
' passes the resulting GraphImageData to the print dialog. The region at the end reshapes the
' two-period statement reports into tables the subclasses copy from.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.UI

''' <summary>
''' グラフ画面の共通部分。指定月と決算仕訳を選び、F9 でその月のグラフのデータを作って描き、F10 でグラフを画像にして
''' 帳票(075)で印刷します。経営分析資料(055)・要約資料連続印刷(038)は画面を表示せずに作り、DataHolder
''' (YoyakuShiryoDataHolder: 月・決算仕訳・グラフ種類)を渡して LoadProcessing で画像を受け取ります。
''' データは各画面が、顧問先の残高から二期比較損益計算書・二期比較貸借対照表(046)が作る行で埋めます。
''' </summary>
Public MustInherit Class frmZaiKb2GraphBase
    Inherits frmFwkGraphBase

    ''' <summary>
    ''' Its GetTsukisu value is the month number for F9, F10 and LoadGraph's on-screen path;
    ''' IsValidMonth rejects anything not above 0.
    ''' </summary>
    Friend uclShiteiTsuki As ZaiFwTsukiAppointTextEditor
    ''' <summary>
    ''' Only optKessanShiwake0.Checked is read as the include-closing-entries flag; both buttons
    ''' share one panel, so checking 含まない clears it.
    ''' </summary>
    Friend optKessanShiwake0 As JalnorexRadioButton
    Friend optKessanShiwake1 As JalnorexRadioButton
    ''' <summary>
    ''' Target of Draw; subclasses may rename or move it, and by default it is the only control
    ''' turned into an image.
    ''' </summary>
    Friend uclGraph As ZaiKb2Chart
    Friend uclFunction As JalnorexFunctionControl

    ''' <summary>
    ''' Subclasses pass the window title and adjust uclGraph or add their own controls after this
    ''' returns, since all base controls exist by then.
    ''' </summary>
    Protected Sub New(ByVal title As String)
        MyBase.New()
        Me.Text = title
        Me.ClientSize = New Size(1016, 696)
        uclShiteiTsuki = New ZaiFwTsukiAppointTextEditor() With {.Name = "uclShiteiTsuki", .Location = New Point(96, 14), .Size = New Size(24, 20)}
        optKessanShiwake0 = New JalnorexRadioButton() With {.Name = "optKessanShiwake0", .Text = "含む", .Checked = True, .Location = New Point(0, 0), .Size = New Size(64, 24)}
        optKessanShiwake1 = New JalnorexRadioButton() With {.Name = "optKessanShiwake1", .Text = "含まない", .Location = New Point(72, 0), .Size = New Size(96, 24)}
        Dim pnlKessanShiwake As New JalnorexPanel() With {.Location = New Point(280, 12), .Size = New Size(180, 26)}
        pnlKessanShiwake.Controls.AddRange(New Control() {optKessanShiwake0, optKessanShiwake1})
        uclGraph = New ZaiKb2Chart() With {.Name = "uclGraph", .Location = New Point(16, 48), .Size = New Size(960, 560)}
        uclFunction = New JalnorexFunctionControl() With {.Name = "uclFunction", .Dock = DockStyle.Bottom, .F9KeyText = "表示", .F10KeyText = "印刷", .F12KeyText = "終了"}
        Me.Controls.AddRange(New Control() {
            New JalnorexLabel() With {.Text = "指定月", .Location = New Point(16, 14), .Size = New Size(72, 22)}, uclShiteiTsuki,
            New JalnorexLabel() With {.Text = "月", .Location = New Point(126, 14), .Size = New Size(24, 22)},
            New JalnorexLabel() With {.Text = "決算仕訳", .Location = New Point(190, 14), .Size = New Size(84, 22)}, pnlKessanShiwake,
            uclGraph, uclFunction})
    End Sub

    ''' <summary>この画面のグラフのデータ(新しい空のもの)</summary>
    Protected MustOverride Function NewData() As ZaiKb2GraphBaseData

    ''' <summary>この画面の帳票(075)の編集クラス</summary>
    Protected MustOverride ReadOnly Property EditClassName As String

    ''' <summary>データを月数・決算仕訳・グラフ種類について埋めます</summary>
    Protected MustOverride Sub Fill(ByVal data As ZaiKb2GraphBaseData, ByVal tsukisu As Integer, ByVal kessanShiwake As Boolean, ByVal kind As ZaiKb2Const.SankiTsukibetsuGraph)

    ''' <summary>データをグラフに描きます</summary>
    Protected MustOverride Sub Draw(ByVal data As ZaiKb2GraphBaseData)

    ''' <summary>画面で選ぶグラフ種類(選ぶものがない画面は売上高)</summary>
    Protected Overridable ReadOnly Property SelectedKind As ZaiKb2Const.SankiTsukibetsuGraph
        Get
            ' Reaches Fill only on the on-screen path; a holder supplies its own GraphKind
            ' instead.
            Return ZaiKb2Const.SankiTsukibetsuGraph.Uriagedaka
        End Get
    End Property

    ''' <summary>画像にするのはグラフだけ(月の入力やファンクションキーも UserControl のため)</summary>
    Protected Overrides Function GraphParts() As IEnumerable(Of Control)
        Return New Control() {uclGraph}
    End Function

    ''' <summary>月・決算仕訳・種類は渡された DataHolder から、なければ画面の入力から読みます</summary>
    Protected Overrides Sub LoadGraph(ByVal data As GraphFormData)
        ' TryCast gives Nothing when the form was not opened with a YoyakuShiryoDataHolder, which
        ' selects the on-screen inputs.
        Dim holder As YoyakuShiryoDataHolder = TryCast(Me.DataHolder, YoyakuShiryoDataHolder)
        Dim graphData As ZaiKb2GraphBaseData = DirectCast(data, ZaiKb2GraphBaseData)
        ' Style is set before Fill because Fill may read data.Style, as the monthly table does to
        ' choose a total or an average.
        graphData.Style = New Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.ZaiFw2OutputStyleLogicGW().GetData(Me.UserContext)
        If holder IsNot Nothing Then
            ' Holder values go to Fill unchecked; IsValidMonth runs only for F9 and F10.
            Fill(graphData, holder.SelectTsukisu, holder.IsKessanShiwake, holder.GraphKind)
        Else
            Fill(graphData, uclShiteiTsuki.GetTsukisu(), optKessanShiwake0.Checked, SelectedKind)
        End If
        ' Only uclGraph is cleared here, so Draw implementations only add to it, and a screen with
        ' a second chart must clear that one itself.
        uclGraph.Clear()
        Draw(graphData)
    End Sub

    Private Sub frmZaiKb2GraphBase_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        uclShiteiTsuki.KiKbn = Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.KiKbn.Toki
    End Sub

    ''' <summary>F9: 指定月のグラフを描きます</summary>
    Private Sub frmZaiKb2GraphBase_F9KeyDown() Handles Me.F9KeyDown
        Try
            ' IsValidMonth has already shown the message and moved focus, so nothing more is done.
            If Not IsValidMonth() Then Return
            ' A new data object per press, so Fill never sees tables from an earlier run.
            LoadProcessing(NewData())
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:表示を押下した時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>F10: 指定月のグラフを画像にして、帳票の印刷指示画面を開きます</summary>
    Private Sub frmZaiKb2GraphBase_F10KeyDown() Handles Me.F10KeyDown
        Try
            If Not IsValidMonth() Then Return
            ' Reset in Finally so a failure inside the load does not leave the flag set for later
            ' presses.
            IsCreateGraphImage = True
            Try
                LoadProcessing(NewData())
            Finally
                IsCreateGraphImage = False
            End Try
            ' GraphImageData is read after the load, so the dialog gets the image of this press as
            ' a one-item list; Using disposes the dialog once it closes.
            Using frm As New frmZaiKb2GraphPrint(EditClassName, Me.Text, New List(Of GraphImageDataHolder) From {GraphImageData})
                FormController.Instance.ShowDialog(frm, Me, Nothing)
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:印刷を押下した時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub frmZaiKb2GraphBase_F12KeyDown() Handles Me.F12KeyDown
        Me.Close()
    End Sub

    ''' <summary>
    ''' True for any month number above 0; otherwise it shows Zai_Err_TsukiHanni and puts focus back
    ''' on the month entry.
    ''' </summary>
    Private Function IsValidMonth() As Boolean
        If uclShiteiTsuki.GetTsukisu() > 0 Then Return True
        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni")
        uclShiteiTsuki.Focus()
        Return False
    End Function

#Region "データの元: 二期比較損益計算書・二期比較貸借対照表の行"

    ''' <summary>製造原価報告書の表区分(046 ZaiGtNikiHikakuSonnekiOutputCreateLogic の HyoKbnSeizo)</summary>
    Private Const HyoKbnSeizo As Integer = 5

    ''' <summary>
    ''' 二期比較損益計算書(046)の月ごとの明細の損益計算書の行(月数 from～to、決算仕訳を含むなら 1、円。明細が後に続ける
    ''' 製造原価報告書の行(HyoKbn 5)は除きます: その合計は当期製造原価の行)。列: KamokuName、当月・累計の
    ''' 当期(Toki)・前期(Zen)の金額(Kingaku)と構成比(Koseihi)、増減(Zogen)、前期比(Hiritsu)。データがなければ空。
    ''' </summary>
    Protected Function SonnekiMonths(ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer, ByVal kessanShiwake As Boolean) As List(Of DataTable)
        ' One call covers the whole range, with the flag passed as 1 or 0. Each element of
        ' NikiHikakuSonnekiMeisaiDs becomes one table in the order returned, and callers index the
        ' list as month number minus 1.
        Dim result = New Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway.ZaiGtNikiHikakuSonnekiOutputCreateLogicGW().CreateReportData(Me.UserContext, tsukisuFrom, tsukisuTo, If(kessanShiwake, 1, 0), 0)
        ' No detail data gives an empty list, so callers' month loops run zero times.
        If result.NikiHikakuSonnekiMeisaiDs Is Nothing Then Return New List(Of DataTable)()
        Dim months As List(Of DataTable) = result.NikiHikakuSonnekiMeisaiDs.Select(Function(d) DirectCast(d.C_ZaiNikiHikakuSonnekiMeisai, DataTable)).ToList()
        For Each month As DataTable In months
            ' DataTable.Select returns an array, so removing rows while looping over it does not
            ' disturb the enumeration.
            For Each row As DataRow In month.Select("HyoKbn = " & HyoKbnSeizo)
                month.Rows.Remove(row)
            Next
        Next
        Return months
    End Function

    ''' <summary>二期比較貸借対照表(046)の月の明細。列: KamokuName、TokiKingaku・TokiKoseihi、ZenZanKingaku・ZenZanKoseihi、ZenkihiZogen、Hiritsu</summary>
    Protected Function TaishakuMonth(ByVal tsukisu As Integer, ByVal kessanShiwake As Boolean) As DataTable
        ' From and to are the same month, so only the first detail set is used.
        Dim result = New Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway.ZaiGtNikiHikakuTaishakuOutputCreateLogicGW().CreateReportData(Me.UserContext, tsukisu, tsukisu, If(kessanShiwake, 1, 0), 0)
        ' An empty DataTable has no rows, so CopyRows adds nothing from it.
        If result.TaishakuOutputMeisaiDs Is Nothing OrElse result.TaishakuOutputMeisaiDs.Length = 0 Then Return New DataTable()
        Return result.TaishakuOutputMeisaiDs(0).C_ZaiNikiHikakuTaishakuOutputMeisai
    End Function

    ''' <summary>
    ''' 元の表の行ごとに一行を加えます: KomokuShikibetsuID は行の順番、HyojiName は科目名、ほかは {加える列, 元の列} の対応
    ''' (元の列がなければ空)。
    ''' </summary>
    Protected Shared Sub CopyRows(ByVal source As DataTable, ByVal target As DataTable, ParamArray map As String()())
        ' Numbering starts from the target's current row count, so repeated calls on one target
        ' continue it: with 5 rows present, the next added row gets 6.
        For Each row As DataRow In source.Rows
            Dim added As DataRow = target.NewRow()
            If target.Columns.Contains("KomokuShikibetsuID") Then added("KomokuShikibetsuID") = target.Rows.Count + 1
            If target.Columns.Contains("HyojiName") Then added("HyojiName") = row("KamokuName")
            For Each pair As String() In map
                ' A missing source column or DBNull leaves the target cell at its default; other
                ' values are converted to the target column's type.
                If source.Columns.Contains(pair(1)) AndAlso Not IsDBNull(row(pair(1))) Then added(pair(0)) = Convert.ChangeType(row(pair(1)), target.Columns(pair(0)).DataType)
            Next
            target.Rows.Add(added)
        Next
    End Sub

    ''' <summary>列の値(空は Nothing)</summary>
    Protected Shared Function Values(ByVal table As DataTable, ByVal column As String) As IEnumerable(Of Decimal?)
        ' Lazy: rows are read when the chart enumerates it. DBNull becomes Nothing, not 0.
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) If(IsDBNull(r(column)), New Decimal?(), CDec(r(column))))
    End Function

    ''' <summary>表の HyojiName の列</summary>
    Protected Shared Function Names(ByVal table As DataTable) As IEnumerable(Of String)
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) Convert.ToString(r("HyojiName")))
    End Function

    ''' <summary>当期の月数の暦の月(月数 1～12)</summary>
    Protected Function CalendarMonths() As Integer()
        ' For month numbers 1 to 12 takes the KikanTo month of the first row with that Tsukisu, or
        ' 0 when no row has it; if month number 1 ends in April, element 0 is 4.
        Dim tsuki As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTsukisuData = New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW().GetTsukiInfo(Me.UserContext, 1)
        Return Enumerable.Range(1, 12).Select(Function(t) tsuki.C_ZaiTsukisu.Cast(Of Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow)().Where(Function(r) r.Tsukisu = t).Select(Function(r) r.KikanTo.Month).FirstOrDefault()).ToArray()
    End Function

#End Region

End Class
