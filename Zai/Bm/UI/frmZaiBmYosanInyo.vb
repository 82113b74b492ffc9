' Lets the user quote budget amounts for one department from a chosen basis, scale each account's
' twelve monthly amounts by a percentage, and hand the result back to the caller. On load, the
' form reads basis options and settings for the term in KiKbn, labels the monthly columns from the
' fiscal months, and locks everything if department management is off. The Settei button fetches
' quoted rows into m_CZaiBumonKamokuYosanData and the sheet. Each edit to an account's ratio
' recalculates that row from those stored base amounts. F10 rebuilds BumonKamokuYosanData from the
' sheet and closes with OK; the caller must set KiKbn, BumonCode and BumonName before the form
' loads.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports GrapeCity.Win.ElTabelle.Editors
''' <summary>
''' Inherits the shared form base, which supplies UserContext, CloseMe and the function-key bar used
''' throughout.
''' </summary>
<ClassVersionAttribute("10.0.0")> Public Class frmZaiBmYosanInyo
    Inherits Zai.Fw.UI.frmZaiFwFormBase

    ''' <summary>
    ''' Sheet column order; FirstYosanGaku is the first of twelve consecutive monthly amount
    ''' columns, so month n (1 to 12) sits at column FirstYosanGaku + n - 1, i.e. indexes 4 to 15.
    ''' </summary>
    Public Enum ColumnIndex
        kamokuCode
        KamokuName
        KamokuZougenritsu
        NenkanYosan
        FirstYosanGaku
    End Enum

    '定数宣言
    Private Const HeaderTsukiRowIndex As Integer = 0        '月ヘッダーの行インデックス
    Private Const HeaderYosanGakuRowIndex As Integer = 1    '予算額ヘッダーの行インデックス

    Private Const BumonKbn As Integer = 0                   '部門ヘッダーの列インデックス

    ''' <summary>
    ''' Compared against KiKbn; Load and IsSameKijyunchi only recognise these two values.
    ''' </summary>
    Private Const Yokuki As Integer = 0                     '翌期区分
    Private Const Toki As Integer = 1                       '当期区分

    ''' <summary>
    ''' Passed to GetData to pick which basis list to load, and used by IsSameKijyunchi as the
    ''' KbnNameID filter for next-term lookups.
    ''' </summary>
    Private Const YokukiKbnNameID As Integer = 52           '翌期区分名ID
    Private Const ToukiKbnNameID As Integer = 51            '当期区分名ID

    Private Const DataSetFirstYosanGaku As Integer = 6     '画面(部門別予算登録)DataSet項目番号

    ''' <summary>
    ''' KbnNameItemID values for the two bases that also take a month; IsSameKijyunchi compares them
    ''' against the basis selected in the combo.
    ''' </summary>
    Private Const TokiZissekiAndZenkiZisseki As Integer = 4  '当期実績＋前期実績 基準値コードID
    Private Const TokiZissekiAndTokiYosan As Integer = 5  '当期実績＋当期予算 基準値コードID

    ''' <summary>
    ''' Applied to every data row after the quoted rows are loaded.
    ''' </summary>
    Private Const RowHeight As Integer = 20                 '一行の高さ

    ''' <summary>
    ''' Set by the caller through KiKbn before Load runs, because Load chooses the basis list and
    ''' month info from it.
    ''' </summary>
    Private m_KiKbn As Integer
    Private m_BumonCode As String

    Private m_BumonName As String

    ''' <summary>
    ''' Filled in SetYosanInyo from BumonCode and stamped on every row that
    ''' SetShtBumonYosanToDataSet builds, so it must be loaded before F10 or a ratio edit uses it.
    ''' </summary>
    Private bumonNaibuID As Integer

    ''' <summary>
    ''' Holds the quoted base amounts per sheet row; ValueChanged scales these, not the displayed
    ''' amounts, and F10 replaces the whole set with the rows read from the sheet.
    ''' </summary>
    Private m_CZaiBumonKamokuYosanData As CZaiBumonKamokuYosanData

    ''' <summary>
    ''' Loaded once in Load; supplies the basis names for the combo and the department-management
    ''' flag.
    ''' </summary>
    Private m_ZaiBmYosanInyoResultData As ZaiBmYosanInyoResultData

    ''' <summary>
    ''' Twelve fiscal-month rows read in Load; drive the month captions and which monthly columns
    ''' are enabled.
    ''' </summary>
    Private m_CZaiTsukisuData As CZaiTsukisuData

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Property YosanInyoResultData() As ZaiBmYosanInyoResultData
        Get
            YosanInyoResultData = m_ZaiBmYosanInyoResultData
        End Get
        Set(ByVal Value As ZaiBmYosanInyoResultData)
            m_ZaiBmYosanInyoResultData = Value
        End Set
    End Property

    Private Property TsukisuData() As CZaiTsukisuData
        Get
            TsukisuData = m_CZaiTsukisuData
        End Get
        Set(ByVal Value As CZaiTsukisuData)
            m_CZaiTsukisuData = Value
        End Set
    End Property

    ''' <summary>
    ''' Read in Load; a value other than Yokuki or Toki leaves YosanInyoResultData unset, so the
    ''' later access to it ends in Load's error message.
    ''' </summary>
    Public Property KiKbn As Integer
        Get
            Return m_KiKbn
        End Get
        Set(ByVal value As Integer)
            m_KiKbn = value
        End Set
    End Property

    Public Property BumonCode As String
        Get
            Return m_BumonCode
        End Get
        Set(ByVal value As String)
            m_BumonCode = value
        End Set
    End Property

    Public Property BumonName() As String
        Get
            Return m_BumonName
        End Get
        Set(ByVal value As String)
            m_BumonName = value
        End Set
    End Property

    ''' <summary>
    ''' Read by the caller after the form closes with OK; until then it holds the last quoted data,
    ''' or nothing if Settei was never run.
    ''' </summary>
    Public ReadOnly Property BumonKamokuYosanData() As CZaiBumonKamokuYosanData

        Get
            Return m_CZaiBumonKamokuYosanData
        End Get

    End Property

    ''' <summary>
    ''' Shows the month input and its trailing labels only when the chosen basis is one of the two
    ''' month-based ones; lblKijyunchiMonth4's text names which one. For the current term
    ''' IsSameKijyunchi returns False, so the controls are always hidden then.
    ''' </summary>
    Private Sub SetYosanSettei()
        Dim ctrlEnabled As Boolean

        If IsSameKijyunchi(TokiZissekiAndZenkiZisseki) Then
            Me.lblKijyunchiMonth4.Text = "月から前期実績)"
            ctrlEnabled = True
        ElseIf IsSameKijyunchi(TokiZissekiAndTokiYosan) Then
            Me.lblKijyunchiMonth4.Text = "月から当期予算)"
            ctrlEnabled = True
        Else
            ctrlEnabled = False
        End If
        Me.txtkijyunchiMonth.Enabled = ctrlEnabled
        ' The leading month label stays enabled whatever the basis, unlike the input and the other
        ' labels.
        Me.lblKijyunchiMonth.Enabled = True
        Me.lblKijyunchiMonth2.Visible = ctrlEnabled
        Me.lblKijyunchiMonth3.Visible = ctrlEnabled
        Me.lblKijyunchiMonth4.Visible = ctrlEnabled
    End Sub

    ''' <summary>
    ''' Runs the quotation after the user confirms: resolves the basis ID and the department's
    ''' internal ID, fetches the quoted amounts, and rebuilds the sheet from them. Declining the
    ''' prompt changes nothing.
    ''' </summary>
    Private Sub SetYosanInyo()
        If DialogResult.Yes = UIUtil.ShowMessage(MyBase.UserContext, "Zai_Con_YosanSetteiInfo") Then

            '----引用元部門を取得する
            Dim tempKijyunchiKbnNameID As Integer
            Dim YosanSetteiResults() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
            ' Single quotes are doubled so the combo text forms a valid DataTable.Select string
            ' literal; the combo was filled from this same table, so normally one row matches.
            YosanSetteiResults = CType(YosanInyoResultData.ZaiKbnNameDs.M_ZaiKbnNameInfo.Select(String.Format("KbnNameItemName1 = '{0}'", Me.cboKijyunchi.Text.Replace("'", "''"))), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            tempKijyunchiKbnNameID = CInt(YosanSetteiResults(0).KbnNameItemID)

            '3
            Dim bumonGW As ZaiFwBumonLogicGW = New ZaiFwBumonLogicGW
            ' Takes the first department row for the code; the ID is kept in bumonNaibuID for the
            ' rows built later.
            bumonNaibuID = bumonGW.GetBumonDataByBumonCode(Me.UserContext, Me.BumonCode).M_CmmZaiKomonsakiBumonInfo(0).BumonNaibuID
            If bumonGW IsNot Nothing Then bumonGW = Nothing

            '4
            Dim tempKijyunchiMonth As Integer = 0
            ' A blank month is sent as 0; the non-blank case is only reached after btnSettei or
            ' Validating has checked the number.
            If String.Empty.Equals(Me.txtkijyunchiMonth.Text.Trim) = False Then
                '基準値月を設定
                tempKijyunchiMonth = CInt(Me.txtkijyunchiMonth.Text)
            End If

            Dim gw As ZaiMsYosanJissekiInyoLogicGW = New ZaiMsYosanJissekiInyoLogicGW
            ' The last argument passes the thousands-unit option, so the service knows whether
            ' amounts are in thousands.
            m_CZaiBumonKamokuYosanData = gw.BumonJissekiInyo(MyBase.UserContext, m_KiKbn, tempKijyunchiKbnNameID, tempKijyunchiMonth, bumonNaibuID, Me.optKingakuTanni0.Checked)
            If gw IsNot Nothing Then gw = Nothing

            With Me.shtBumonYosan
                ''シートのデータを削除
                .Redraw = False
                .MaxRows = m_CZaiBumonKamokuYosanData.C_ZaiBumonKamokuYosan.Count
                ' With no rows, the guide-code box is disabled and the sheet is taken out of the
                ' tab order; the column locks below still run.
                If .MaxRows = 0 Then
                    SetEnableControll(False)
                Else
                    SetEnableControll(True)

                    'シートの初期設定
                    .Controller.InitSheet()
                    .Controller.IsCellMoveOnTab = True

                    'イメージのモードを保持するよう設定
                    .ImeMode = System.Windows.Forms.ImeMode.Disable

                    Dim eaitor As NumberEditor
                    For row As Integer = 0 To m_CZaiBumonKamokuYosanData.C_ZaiBumonKamokuYosan.Count - 1
                        'シートを初期設定
                        '行の高さ
                        .Rows(row).Height = Me.RowHeight
                        eaitor = CType(.Cell(ColumnIndex.KamokuZougenritsu, row).Editor, GrapeCity.Win.ElTabelle.Editors.NumberEditor)
                        ' The ratio editor rejects negative percentages; 0 is allowed and is
                        ' handled in ValueChanged.
                        eaitor.MinValue = 0
                        .Cell(ColumnIndex.KamokuZougenritsu, row).Editor = eaitor

                        'シートにデータセット
                        '科目毎の予算額を設定
                        SetShtBumonYosanByDataSet(row, row, m_CZaiBumonKamokuYosanData)
                        ' 100 means the quoted amounts are used unchanged, matching what
                        ' SetShtBumonYosanByDataSet just wrote.
                        .Cell(ColumnIndex.KamokuZougenritsu, row).Text = "100"
                    Next row
                End If

                '----シートの操作制御
                '非活性列
                .Columns(ColumnIndex.kamokuCode).CanActivate = False
                .Columns(ColumnIndex.KamokuName).CanActivate = False
                .Columns(ColumnIndex.NenkanYosan).CanActivate = False
                For i As Integer = 0 To 11
                    .Columns(ColumnIndex.FirstYosanGaku + i).CanActivate = False
                Next
                ' Turning drawing back on also re-arms ValueChanged for the user's edits.
                .Redraw = True
            End With
        End If

    End Sub

    ''' <summary>
    ''' Writes one dataset row into one sheet row; the indexes differ when ValueChanged writes back
    ''' a single-row dataset (row 0) into the edited sheet row.
    ''' </summary>
    Private Sub SetShtBumonYosanByDataSet(ByVal shtRowImdex As Integer, ByVal dsRowIndex As Integer, ByVal ds As CZaiBumonKamokuYosanData)
        '科目コード
        Me.shtBumonYosan.Controller.SetDBValue(New Position(ColumnIndex.kamokuCode, shtRowImdex), ds.C_ZaiBumonKamokuYosan(dsRowIndex).KamokuCode.ToString)
        '科目名
        Me.shtBumonYosan.Controller.SetDBValue(New Position(ColumnIndex.KamokuName, shtRowImdex), ds.C_ZaiBumonKamokuYosan(dsRowIndex).HyojiName)
        '年間予算額
        Me.shtBumonYosan.Controller.SetDBValue(New Position(ColumnIndex.NenkanYosan, shtRowImdex), ds.C_ZaiBumonKamokuYosan(dsRowIndex).NenYosanGaku)
        '1月～12月予算額
        For i As Integer = 0 To 11
            ' Dataset columns YosanGaku1 to YosanGaku12 map to FirstYosanGaku + 0 to + 11; e.g.
            ' YosanGaku3 goes to column 6.
            Me.shtBumonYosan.Controller.SetDBValue(New Position(ColumnIndex.FirstYosanGaku + i, shtRowImdex), ds.C_ZaiBumonKamokuYosan(dsRowIndex).Item(String.Format("YosanGaku{0}", (i + 1))))
        Next

    End Sub

    ''' <summary>
    ''' Reads one sheet row back into a new dataset row, appends it to ds and returns the same ds,
    ''' so callers can chain it per row. Blank code, annual or month cells are left unset on the new
    ''' row.
    ''' </summary>
    Private Function SetShtBumonYosanToDataSet(ByVal rowIndex As Integer, ByVal ds As CZaiBumonKamokuYosanData) As CZaiBumonKamokuYosanData
        Dim newRow As CZaiBumonKamokuYosanData.C_ZaiBumonKamokuYosanRow
        Dim cellValue As String
        newRow = ds.C_ZaiBumonKamokuYosan.NewC_ZaiBumonKamokuYosanRow

        '科目コード
        If String.Empty.Equals(Me.shtBumonYosan.Cell(ColumnIndex.kamokuCode, rowIndex).Text.Trim) = False Then
            newRow.KamokuCode = CInt(Me.shtBumonYosan.Cell(ColumnIndex.kamokuCode, rowIndex).Text)
        End If

        '科目名称
        newRow.HyojiName = Me.shtBumonYosan.Cell(ColumnIndex.KamokuName, rowIndex).Text 'Nullが入らない様修正

        '年間予算額
        If String.Empty.Equals(Me.shtBumonYosan.Cell(ColumnIndex.NenkanYosan, rowIndex).Text.Trim) = False Then
            newRow.NenYosanGaku = CDec(Me.shtBumonYosan.Cell(ColumnIndex.NenkanYosan, rowIndex).Text)
        End If

        '1月～12月予算額
        For i As Integer = 0 To 11
            cellValue = Me.shtBumonYosan.Cell(ColumnIndex.FirstYosanGaku + i, rowIndex).Text 'Nullが入らない様修正
            If String.Empty.Equals(cellValue.Trim) = False Then
                newRow.Item(String.Format("YosanGaku{0}", i + 1)) = CDec(cellValue)
            End If
        Next

        ' Department code and internal ID come from the form, not the sheet, so every row built
        ' here carries the same department.
        newRow.BumonCode = Me.BumonCode
        newRow.BumonNaibuID = bumonNaibuID
        ' The account's internal ID is taken from the first row of the guide control's account
        ' list with this code; the code must exist in that list for the lookup to return a row.
        newRow.KamokuNaibuID = (CType(uclAtamaDashiKamoku.GuideData.M_ZaiKanjoKamoku.Select(String.Format("KamokuCode = {0}", newRow.KamokuCode)), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()))(0).KamokuNaibuID

        '設定された行をデータセットに追加
        ds.C_ZaiBumonKamokuYosan.AddC_ZaiBumonKamokuYosanRow(newRow)

        Return ds
    End Function

    ''' <summary>
    ''' Returns True only for a next-term form whose combo text equals the name stored for
    ''' kbnNameItemID under the next-term name list; for a current-term form it returns False
    ''' without any lookup.
    ''' </summary>
    Private Function IsSameKijyunchi(ByVal kbnNameItemID As Integer) As Boolean
        '本メソッドで実施されている処理目的
        '基準値コードの値を取得し、条件を満たしているかを返す

        Dim isYosanSettei As Boolean = False
        If Yokuki.Equals(Me.KiKbn) Then
            Dim keyword As String = String.Empty
            Dim YosanSetteiResults() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
            ' Both IDs are inserted as quoted literals into the DataTable.Select filter; the first
            ' matching row's name is the one compared.
            YosanSetteiResults = CType(YosanInyoResultData.ZaiKbnNameDs.M_ZaiKbnNameInfo.Select(String.Format("KbnNameID = '{0}' AND KbnNameItemID = '{1}'", YokukiKbnNameID, kbnNameItemID)),  _
                                        ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
            keyword = YosanSetteiResults(0).KbnNameItemName1

            ' The comparison is exact and case-sensitive against the combo's displayed text.
            If keyword.Equals(Me.cboKijyunchi.Text) Then
                isYosanSettei = True
            End If
        End If
        Return isYosanSettei
    End Function

    ''' <summary>
    ''' Ties the SF2 and SF3 guide paging keys and their captions together; the captions are cleared
    ''' when disabled so the key bar shows nothing for them.
    ''' </summary>
    Private Sub SetEnableFanction(ByVal isEnabled As Boolean)
        'ポップップガイド
        With Me.uclBaseFunction
            .SF2Enabled = isEnabled
            .SF3Enabled = isEnabled
            If isEnabled = True Then
                .SF2KeyText = "案内前進"
                .SF3KeyText = "案内後退"
            Else
                .SF2KeyText = String.Empty
                .SF3KeyText = String.Empty
            End If
        End With
    End Sub

    ''' <summary>
    ''' Enables the guide-code box and puts the sheet in the tab order only when there are quoted
    ''' rows to work on.
    ''' </summary>
    Private Sub SetEnableControll(ByVal isEnabled As Boolean)
        uclAtamaDashiKamoku.Enabled = isEnabled
        shtBumonYosan.TabStop = isEnabled
    End Sub

    ''' <summary>
    ''' Used when department management is off: disables every input, the sheet and the F5, F10, SF6
    ''' and SF7 keys, and blanks all monthly column headers so no months appear.
    ''' </summary>
    Private Sub SetDoNotYosanInyo()
        Me.cboKijyunchi.Enabled = False
        Me.txtkijyunchiMonth.Enabled = False
        Me.uclAtamaDashiKamoku.Enabled = False
        Me.shtBumonYosan.Enabled = False
        Me.uclBaseFunction.F5Enabled = False
        Me.uclBaseFunction.F10Enabled = False
        Me.uclBaseFunction.SF6Enabled = False
        Me.uclBaseFunction.SF7Enabled = False
        Me.btnSettei.Enabled = False
        Me.pnlKingakuTanni.Enabled = False

        SetEnableFanction(False)

        With Me.shtBumonYosan
            For i As Integer = 0 To 11
                .ColumnHeaders(ColumnIndex.FirstYosanGaku + i, HeaderTsukiRowIndex).Caption = String.Empty
                .ColumnHeaders(ColumnIndex.FirstYosanGaku + i, HeaderYosanGakuRowIndex).Caption = String.Empty
            Next
        End With

    End Sub

    ''' <summary>
    ''' Moves the sheet to the row whose code text equals the guide-code text, placing the cursor in
    ''' the ratio column. With no match tagetRowIndex stays 0, so the first row is chosen. Does
    ''' nothing when the sheet is empty or the box is blank.
    ''' </summary>
    Private Sub SearchAtamaDashiKamokuCode()
        Dim tagetRowIndex As Integer

        '----頭出し科目コードから検索しシートのアクティ
        If 0 < Me.shtBumonYosan.MaxRows AndAlso String.Empty.Equals(Me.uclAtamaDashiKamoku.Text) = False Then

            Dim seachColumnIndex As Integer = ColumnIndex.KamokuZougenritsu

            '----行を検索
            For r As Integer = 0 To Me.shtBumonYosan.MaxRows - 1
                '科目コードを検索
                If Me.uclAtamaDashiKamoku.Text.Equals(Me.shtBumonYosan.Cell(ColumnIndex.kamokuCode, r).Text) Then
                    tagetRowIndex = r
                    Exit For
                End If
            Next

            ' The ratio column is used because it is the only column rows can be activated in.
            Me.shtBumonYosan.ActivePosition = New Position(seachColumnIndex, tagetRowIndex)
            ' Scrolls so the found row is at the top-left of the view.
            Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2GridUtility.ScrollTopLeft(Me.shtBumonYosan, New Position(seachColumnIndex, tagetRowIndex))

            'フォーカスを頭出し科目コードの次の項目にする
            Me.shtBumonYosan.Focus()
            '頭出し科目コードクリア
            Me.uclAtamaDashiKamoku.Text = String.Empty
        End If
    End Sub

#Region "実行処理"
#Region "フォーム固有イベント"

#End Region
#Region "フォームロードイベント"
    ''' <summary>
    ''' Prepares the form: loads basis and settings data for KiKbn, shows the department, fills the
    ''' basis combo, labels months, and leaves the sheet empty and the inputs disabled until Settei
    ''' is pressed.
    ''' </summary>
    Private Sub frmZaiBmYosanInyo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim tsukiSuGw As ZaiFwTsukisuCalcLogicGW
        Dim YosanInyoGW As ZaiBmYosanInyoBusinessLogicGW

        Try

            '年間予算設定データ取得
            YosanInyoGW = New ZaiBmYosanInyoBusinessLogicGW

            ' Picks the name list by term; other KiKbn values skip both branches.
            If Yokuki.Equals(Me.KiKbn) Then
                YosanInyoResultData = YosanInyoGW.GetData(MyBase.UserContext, YokukiKbnNameID)
            ElseIf Toki.Equals(Me.KiKbn) Then
                YosanInyoResultData = YosanInyoGW.GetData(MyBase.UserContext, ToukiKbnNameID)
            End If
            ''部門情報の部門コード、部門名称表示
            Me.lblBumonCode.Text = Me.BumonCode
            Me.lblBumonName.Text = Me.BumonName

            'シートを初期化
            Me.shtBumonYosan.MaxRows = 0

            '部門管理しない場合
            If YosanInyoResultData.ZaiBasicInfoDs.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False Then
                '項目使用できない
                SetDoNotYosanInyo()
                Exit Sub
            Else
                'シートの描画停止
                Me.shtBumonYosan.Redraw = False
                '予算設定基準値情報をセット
                Me.cboKijyunchi.Items.Clear()

                Dim allData As ZaiKbnNameInfoData = YosanInyoResultData.ZaiKbnNameDs
                ' Every row of the name table becomes a combo item, in table order, and the first
                ' item is selected by default.
                For Each data As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow In allData.M_ZaiKbnNameInfo.Rows
                    Me.cboKijyunchi.Items.Add(data.KbnNameItemName1)
                Next

                Me.cboKijyunchi.SelectedItem = Me.cboKijyunchi.Items(0)

                '予算設定のコントロールを設定
                Me.SetYosanSettei()

                '月数を取得
                tsukiSuGw = New ZaiFwTsukisuCalcLogicGW
                ' Month info for the form's term; the loop below expects at least twelve rows.
                Me.TsukisuData = tsukiSuGw.GetTsukiInfo(MyBase.UserContext, Me.KiKbn)

                '表示項目の設定
                With Me.shtBumonYosan
                    For i As Integer = 0 To 11
                        Dim tsukiSu As CZaiTsukisuData.C_ZaiTsukisuRow = Me.TsukisuData.C_ZaiTsukisu(i)
                        ' Valid months get a caption such as "4月" over "予算額"; invalid ones get
                        ' blank headers and a disabled column.
                        If tsukiSu.YukoKbn = True Then
                            ' 年度の月を表示
                            .ColumnHeaders(ColumnIndex.FirstYosanGaku + i, HeaderTsukiRowIndex).Caption = tsukiSu.Tsuki & "月"
                            ' セルの列見出し
                            .ColumnHeaders(ColumnIndex.FirstYosanGaku + i, HeaderYosanGakuRowIndex).Caption = "予算額"
                        Else
                            ' 年度の月を非表示
                            .ColumnHeaders(ColumnIndex.FirstYosanGaku + i, HeaderTsukiRowIndex).Caption = System.String.Empty
                            ' セルの列見出し
                            .ColumnHeaders(ColumnIndex.FirstYosanGaku + i, HeaderYosanGakuRowIndex).Caption = System.String.Empty
                            'セルの色指定
                            .Columns(ColumnIndex.FirstYosanGaku + i).DisabledBackColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.Control)
                            .Columns(ColumnIndex.FirstYosanGaku + i).DisabledForeColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.Control)
                        End If
                        .Columns(ColumnIndex.FirstYosanGaku + i).Enabled = tsukiSu.YukoKbn

                    Next
                End With

                'ボタンの設定
                Me.uclBaseFunction.F5Enabled = False
                Me.uclBaseFunction.F5KeyText = String.Empty

                ' ポップアップガイドの制御
                SetEnableFanction(False)

                '入力項目の制御
                SetEnableControll(False)

                'シートの描画開始
                Me.shtBumonYosan.Redraw = True

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門別予算実績引用画面読み込み処理でエラーが発生しました", ex)
        Finally
            ' Only the local references are cleared; the form keeps the loaded data in its fields.
            If YosanInyoGW IsNot Nothing Then YosanInyoGW = Nothing
            If tsukiSuGw IsNot Nothing Then tsukiSuGw = Nothing
        End Try

    End Sub
#End Region
#Region "ボタンクリック処理"
#Region "項目複写ボタン押下時の処理"
    ''' <summary>
    ''' Copies the ratio from the row above into the active row, which raises ValueChanged and
    ''' rescales that row, then moves down. Repeated presses fill a column of ratios downward:
    ''' pressing on row 3 copies row 2, then pressing on row 4 copies the new row 3. The first row
    ''' has nothing above it and is skipped.
    ''' </summary>
    Private Sub uclBaseFunction_F5KeyDown() Handles uclBaseFunction.F5KeyDown
        Try
            If Me.uclBaseFunction.F5Enabled = True Then
                If 0 <> Me.shtBumonYosan.MaxRows Then
                    If 0 <> Me.shtBumonYosan.ActivePosition.Row Then
                        '選択行目に、一行前の増減率を設定
                        With Me.shtBumonYosan
                            .Cell(ColumnIndex.KamokuZougenritsu, .ActivePosition.Row).Text = .Cell(ColumnIndex.KamokuZougenritsu, .ActivePosition.Row - 1).Text
                            .ActiveCell.Text = .Cell(ColumnIndex.KamokuZougenritsu, .ActivePosition.Row - 1).Text
                            '行を移動
                            .KeyAction(KeyAction.NextRow)
                        End With

                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("項目複写ボタン押下時の処理でエラーが発生しました", ex)
        End Try
    End Sub

#End Region
#Region "開始ボタン押下時の処理"
    ''' <summary>
    ''' Accepts the quotation after confirmation; an empty sheet shows a no-data message instead.
    ''' </summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try

            If Me.uclBaseFunction.F10Enabled = True Then
                Dim row As Integer
                If 0 = Me.shtBumonYosan.MaxRows Then
                    '件数0件の場合
                    'メッセージこのデータは反映できません
                    UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_HanneiNoData")
                Else
                    ' DialogResult is set after the rows are collected. The caller reads
                    ' BumonKamokuYosanData, which is replaced here by the sheet rows,
                    ' including the ratio-adjusted amounts.
                    If DialogResult.Yes = UIUtil.ShowMessage(MyBase.UserContext, "Zai_Con_YosanInnyoInfo") Then
                        '2
                        'データセットを追加する処理
                        Dim newData As CZaiBumonKamokuYosanData = New CZaiBumonKamokuYosanData
                        'データセットへ追加
                        For row = 0 To Me.shtBumonYosan.MaxRows - 1
                            ' Every sheet row is appended in sheet order to one new dataset, so
                            ' the result mirrors what is displayed.
                            newData = SetShtBumonYosanToDataSet(row, newData)
                        Next
                        Me.m_CZaiBumonKamokuYosanData = newData

                        '1
                        MyBase.DialogResult = DialogResult.OK
                        ' DialogResult is OK only on this path; closing with F12 leaves it unset.
                        Me.CloseMe()
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("開始ボタン押下時の処理でエラーが発生しました", ex)
        End Try
    End Sub

#End Region
#Region "終了ボタン押下時の処理"
    ''' <summary>
    ''' Closes without touching BumonKamokuYosanData or DialogResult.
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            If Me.uclBaseFunction.F12Enabled = True Then
                Me.CloseMe()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました", ex)
        End Try
    End Sub

#End Region

#Region "案内前進キー押下時の処理"
    ''' <summary>
    ''' Pages the guide-code popup forward; the key is only enabled while the guide box has focus.
    ''' </summary>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            If Me.uclBaseFunction.SF2Enabled = True Then
                Me.uclAtamaDashiKamoku.PageScroll(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ポップアップガイドの前進処理でエラーが発生しました", ex)
        End Try
    End Sub
#End Region
#Region "案内後退キー押下時の処理"
    ''' <summary>
    ''' Pages the guide-code popup back, under the same focus rule as SF2.
    ''' </summary>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            If Me.uclBaseFunction.SF3Enabled = True Then
                Me.uclAtamaDashiKamoku.PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ポップアップガイドの後退処理でエラーが発生しました", ex)
        End Try
    End Sub
#End Region
#Region "明細行前進キー押下時処理"
    ''' <summary>
    ''' Pages the sheet's rows forward.
    ''' </summary>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            If Me.uclBaseFunction.SF6Enabled = True Then
                Me.shtBumonYosan.Controller.PageScroll(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("明細行前進処理でエラーが発生しました", ex)
        End Try
    End Sub
#End Region
#Region "明細行後退キー押下時処理"
    ''' <summary>
    ''' Pages the sheet's rows back.
    ''' </summary>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            If Me.uclBaseFunction.SF7Enabled = True Then
                Me.shtBumonYosan.Controller.PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("明細行後退処理でエラーが発生しました", ex)
        End Try
    End Sub
#End Region

#End Region
#Region "コントロールイベント"
#Region "共通"

    ''' <summary>
    ''' Tab out of the basis combo lands on the last row's ratio cell instead of the next control;
    ''' the guide box is only enabled when rows exist, so MaxRows - 1 is a valid row.
    ''' </summary>
    Private Sub cboKijyunchi_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles cboKijyunchi.KeyExit
        'TABキーで離れる場合
        If Me.uclAtamaDashiKamoku.Enabled = True Then
            If ExitKeys.Tab.Equals(e.Key) Then
                Me.shtBumonYosan.ActivePosition = New Position(ColumnIndex.KamokuZougenritsu, Me.shtBumonYosan.MaxRows - 1)
                Me.shtBumonYosan.Focus()
            End If
        End If

        Try
        Catch ex As Exception
            UIUtil.ShowErrorMessage("キー操作によりフォーカスが離れる場合の処理でエラーが発生しました", ex)
        End Try
    End Sub

#Region "頭出し科目コード"

    ''' <summary>
    ''' Guide paging keys are on only while the guide box has focus.
    ''' </summary>
    Private Sub uclAtamaDashiKamoku_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclAtamaDashiKamoku.Enter
        Try
            SetEnableFanction(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("案内前進・案内後退ボタンの活性化処理でエラーが発生しました", ex)
        End Try
    End Sub

    Private Sub uclAtamaDashiKamoku_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclAtamaDashiKamoku.Leave
        Try
            SetEnableFanction(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("案内前進・案内後退ボタンの無効化処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' When focus moves into the sheet with an empty box, the cursor goes to row 0; then the search
    ''' runs, and the previously active control is restored because the search moves focus to the
    ''' sheet.
    ''' </summary>
    Private Sub uclAtamaDashiKamoku_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclAtamaDashiKamoku.Validated
        Dim activeCtrl As Control

        Try
            If Me.ActiveControl.Name.Equals(Me.shtBumonYosan.Name) = True Then
                If String.Empty.Equals(Me.uclAtamaDashiKamoku.Text) Then
                    '科目コードに空白を入力した時は一行目をアクティブにする
                    Me.shtBumonYosan.ActivePosition = New Position(ColumnIndex.KamokuZougenritsu, 0)
                End If
            End If

            activeCtrl = Me.ActiveControl
            SearchAtamaDashiKamokuCode()
            Me.ActiveControl = activeCtrl

        Catch ex As Exception
            UIUtil.ShowErrorMessage("頭出し科目コードでフォーカスが離れる時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' A pick from the guide popup jumps straight to that account's row.
    ''' </summary>
    Private Sub uclAtamaDashiKamoku_GuideSelected(ByVal selectData As System.Data.DataSet) Handles uclAtamaDashiKamoku.GuideSelected
        Try
            SearchAtamaDashiKamokuCode()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コードを選択時の処理でエラーが発生しました", ex)
        End Try
    End Sub
#End Region
#End Region
#Region "シート(部門別予算実績登録)共通"
    ''' <summary>
    ''' F5 copying only makes sense inside the sheet, so it is enabled on enter and disabled on
    ''' leave.
    ''' </summary>
    Private Sub shtBumonYosan_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtBumonYosan.Enter
        Try
            '項目複写ボタンの有効化
            Me.uclBaseFunction.F5Enabled = True
            Me.uclBaseFunction.F5KeyText = "項目複写"
        Catch ex As Exception
            UIUtil.ShowErrorMessage("項目複写ボタンの活性化処理でエラーが発生しました", ex)
        End Try
    End Sub

    Private Sub shtBumonYosan_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtBumonYosan.Leave
        Try
            '項目複写ボタン押下時の処理を無効
            Me.uclBaseFunction.F5Enabled = False
            Me.uclBaseFunction.F5KeyText = String.Empty
        Catch ex As Exception
            UIUtil.ShowErrorMessage("項目複写ボタンの非活性化処理でエラーが発生しました", ex)
        End Try
    End Sub

#End Region

#Region "科目"
#Region "値変更後の処理"
    ''' <summary>
    ''' Recalculates one row when its ratio changes: each month is the stored base amount times
    ''' ratio / 100, rounded down, bounded, optionally cut to thousands, then the annual total is
    ''' recomputed and written back.
    ''' </summary>
    Private Sub shtBumonYosan_ValueChanged(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.ValueChangedEventArgs) Handles shtBumonYosan.ValueChanged
        Dim calcLogic As ZaiMsYosanCalcLogicGW


        Try
            With Me.shtBumonYosan
                ' The Redraw check stops recursion, because the method turns drawing off before
                ' writing to the sheet; it also skips bulk loading in SetYosanInyo.
                If .Redraw = True Then
                    .Redraw = False

                    Dim pos As New Position(ColumnIndex.KamokuZougenritsu, e.Range.Position.Row)
                    ' The ratio is always read from the ratio column of the changed row; a blank
                    ' cell is read as 0.
                    Dim ratio As Decimal = NullReplace.NDec(.Controller.GetDBValue(pos))

                    ' A 0 ratio is shown as a blank cell rather than "0".
                    If ratio = 0 Then
                        .Cell(ColumnIndex.KamokuZougenritsu, e.Range.Position.Row).Text = String.Empty
                    End If

                    Dim yosanGakuData As New Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsGetsugakuYosanData

                    'シートから行データ取得
                    yosanGakuData.BumonKamokuYosanDs = Me.SetShtBumonYosanToDataSet(e.Range.Position.Row, yosanGakuData.BumonKamokuYosanDs)

                    ' 予算額の再計算
                    For i As Integer = 0 To 11
                        ' When the ratio cell holds no value, each month keeps the amount read
                        ' back from the sheet.
                        If .Controller.GetDBValue(pos) Is Nothing = False Then
                            ' Base amounts come from the quoted data, not the sheet, so ratios do
                            ' not compound: base 50,000 at ratio 120 gives 60,000, and changing
                            ' the ratio to 90 gives 45,000, not 54,000.
                            Dim yosanGaku As Decimal = NullReplace.NDec(Me.m_CZaiBumonKamokuYosanData.C_ZaiBumonKamokuYosan(e.Range.Position.Row). _
                                                                Item(String.Format("YosanGaku{0}", i + 1)))

                            ' Named as a multiply and divide to 10 decimal places, then rounding
                            ' down to whole units: base 12,345 at ratio 110 gives 13,579.5, which
                            ' becomes 13,579.
                            Dim data As Decimal = Math.RoundDown(Math.Multiply(yosanGaku, Math.Divide(ratio, 100, 10), 10), 0)
                            ' The result is held within plus or minus 99,999,999,999.
                            data = DecimalUtil.CutDecimal(data, 99999999999D, -99999999999D)
                            If Me.optKingakuTanni0.Checked Then
                                ' With the thousands option, the amount is rounded down at the
                                ' thousands place, e.g. 13,579 becomes 13,000.
                                data = Math.RoundDown(data, -3)
                            End If
                            '値をセット
                            yosanGakuData.BumonKamokuYosanDs.C_ZaiBumonKamokuYosan(0). _
                                Item(String.Format("YosanGaku{0}", i + 1)) = data
                        End If
                    Next

                    calcLogic = New ZaiMsYosanCalcLogicGW

                    ' The returned data replaces yosanGakuData, so its first row carries the
                    ' recalculated annual amount written to the sheet next.
                    yosanGakuData = calcLogic.TsukigakuToNenkanGoukeiCalc(Me.UserContext, 0, yosanGakuData)

                    'シートへ渡す
                    Me.SetShtBumonYosanByDataSet(e.Range.Position.Row, 0, yosanGakuData.BumonKamokuYosanDs)

                    .Redraw = True

                End If
            End With

        Catch ex As Exception
            ' Drawing is restored on error so later ratio edits still trigger recalculation.
            Me.shtBumonYosan.Redraw = True
            UIUtil.ShowErrorMessage("科目別増減率変更時の処理でエラーが発生しました", ex)
        Finally
            calcLogic = Nothing
        End Try
    End Sub
#End Region
#End Region

#Region "予算設定"
    ''' <summary>
    ''' Switching basis clears the month, since the month only applies to the month-based bases,
    ''' then shows or hides the month controls to match.
    ''' </summary>
    Private Sub cboKijyunchi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboKijyunchi.SelectedIndexChanged
        Try
            Me.txtkijyunchiMonth.Text = String.Empty

            ' 予算設定のコントロールを設定
            Me.SetYosanSettei()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("基準値の値が変更された時の処理でエラーが発生しました", ex)
        End Try
    End Sub

#End Region
#End Region

#Region "クリックイベント"
#Region "設定ボタン"
    ''' <summary>
    ''' For the month-based bases, requires a month that passes the fiscal-year check before
    ''' quoting; for any other basis it quotes straight away.
    ''' </summary>
    Private Sub btnSettei_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSettei.Click

        Dim gw As ZaiFwTsukisuCalcLogicGW

        Try

            If Me.IsSameKijyunchi(TokiZissekiAndZenkiZisseki) OrElse Me.IsSameKijyunchi(TokiZissekiAndTokiYosan) Then
                '1
                gw = New ZaiFwTsukisuCalcLogicGW
                ' AndAlso means a blank month never reaches CInt or the check service.
                If String.Empty.Equals(Me.txtkijyunchiMonth.Text.Trim) = False AndAlso _
                    gw.HasTsukiInputCheck(MyBase.UserContext, Toki, CInt(Me.txtkijyunchiMonth.Text)) = True Then

                    'YES
                    Me.SetYosanInyo()
                Else
                    '月が空白で入力されている場合、または事業年度の範囲外の場合、エラー表示
                    '対象となる月は当年度の月数を超えてはいけません。
                    Me.txtkijyunchiMonth.SetError()
                    UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_JigyonendoHanni")
                    Me.txtkijyunchiMonth.Focus()
                    Me.txtkijyunchiMonth.ClearError()
                End If
            Else
                ' 引用処理
                Me.SetYosanInyo()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("設定ボタン押下時の処理でエラーが発生しました", ex)
        Finally
            If gw IsNot Nothing Then gw = Nothing
        End Try

    End Sub
#End Region
#End Region

#Region "ValidatiのEvent"

    ''' <summary>
    ''' A non-empty month outside the current fiscal year cancels validation, keeping focus in the
    ''' box, and shows the range error.
    ''' </summary>
    Private Sub txtkijyunchiMonth_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtkijyunchiMonth.Validating
        Dim gw As ZaiFwTsukisuCalcLogicGW

        Try
            If Not String.Empty.Equals(Me.txtkijyunchiMonth.Text) Then
                gw = New ZaiFwTsukisuCalcLogicGW
                If gw.HasTsukiInputCheck(MyBase.UserContext, Toki, CInt(Me.txtkijyunchiMonth.Text)) = False Then
                    'NO
                    'キャンセルされる
                    e.Cancel = True
                    Me.txtkijyunchiMonth.SetError()
                    UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_JigyonendoHanni")
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("当期実績を反映する最後の月の入力処理でエラーが発生しました", ex)
        Finally
            If gw IsNot Nothing Then gw = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Updates the "from next month" labels: if the entered month is the year's final month (the
    ''' row with Tsukisu = 12), nothing follows and the labels are hidden; otherwise the next month
    ''' is shown, e.g. 7 shows 8, and 12 wraps to 1.
    ''' </summary>
    Private Sub txtkijyunchiMonth_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtkijyunchiMonth.Validated
        Dim gw As ZaiFwTsukisuCalcLogicGW

        Try
            If String.Empty.Equals(Me.txtkijyunchiMonth.Text.Trim) = False Then
                Dim tsukiData As CZaiTsukisuData
                gw = New ZaiFwTsukisuCalcLogicGW
                ' Month info is read with term value 1, the same value as Toki.
                tsukiData = gw.GetTsukiInfo(MyBase.UserContext, 1)
                If gw IsNot Nothing Then gw = Nothing
                Dim selectRow() As CZaiTsukisuData.C_ZaiTsukisuRow
                selectRow = CType(tsukiData.C_ZaiTsukisu.Select("Tsukisu = 12"), CZaiTsukisuData.C_ZaiTsukisuRow())
                '最終月まで引用の場合
                If Not (selectRow(0).Tsuki.Equals(CInt(Me.txtkijyunchiMonth.Text))) = True Then
                    Me.lblKijyunchiMonth2.Visible = True
                    Me.lblKijyunchiMonth3.Visible = True
                    Me.lblKijyunchiMonth4.Visible = True
                    If Me.txtkijyunchiMonth.Text.Equals("12") Then
                        Me.lblKijyunchiMonth3.Text = "1"
                    Else
                        Dim monthp As Integer = CInt(Me.txtkijyunchiMonth.Text)
                        ' Values above 12 show a blank next month instead of 13 or more.
                        If monthp > 12 Then
                            Me.lblKijyunchiMonth3.Text = String.Empty
                        Else
                            Me.lblKijyunchiMonth3.Text = CStr(monthp + 1)
                        End If
                    End If
                Else
                    Me.lblKijyunchiMonth2.Visible = False
                    Me.lblKijyunchiMonth3.Visible = False
                    Me.lblKijyunchiMonth4.Visible = False
                End If
            Else
                '月の入力がない場合、コンボボックスの値に連動してラベル表示
                Me.lblKijyunchiMonth2.Visible = True
                Me.lblKijyunchiMonth3.Visible = True
                Me.lblKijyunchiMonth4.Visible = True
                Me.lblKijyunchiMonth3.Text = String.Empty
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("当期実績を反映する最後の月の入力処理でエラーが発生しました", ex)
        Finally
            If gw IsNot Nothing Then gw = Nothing
        End Try
    End Sub

#End Region
    ''' <summary>
    ''' Closes the tab loop around the sheet while the guide box is enabled: Shift+Tab from the
    ''' basis combo goes to the last row's ratio cell, and Tab from the guide box goes to the first
    ''' row's ratio cell. Every other key, or any key while the guide box is disabled, gets the
    ''' default handling.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        '特殊キー操作時にデフォルト動作を優先するようにする処理を行う

        Try
            If Me.uclAtamaDashiKamoku.Enabled = True Then
                If Me.ActiveControl.Name.Equals(Me.cboKijyunchi.Name) Then
                    If (Keys.Shift Or Keys.Tab).Equals(keyData) Then
                        '最終行にフォーカスを設定
                        Me.shtBumonYosan.ActivePosition = New Position(ColumnIndex.KamokuZougenritsu, Me.shtBumonYosan.MaxRows - 1)
                        Me.shtBumonYosan.Focus()
                        Return True
                    Else
                        Return MyBase.ProcessDialogKey(keyData)
                    End If
                ElseIf Me.ActiveControl.Name.Equals(Me.uclAtamaDashiKamoku.Name) Then
                    If Keys.Tab.Equals(keyData) Then
                        '先頭の行にフォーカスを設定
                        Me.shtBumonYosan.ActivePosition = New Position(ColumnIndex.KamokuZougenritsu, 0)
                        Me.shtBumonYosan.Focus()
                        Return True
                    Else
                        Return MyBase.ProcessDialogKey(keyData)
                    End If
                Else
                    Return MyBase.ProcessDialogKey(keyData)
                End If
            Else
                Return MyBase.ProcessDialogKey(keyData)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("特殊キーが押下された時の処理でエラーが発生しました。", ex)
        End Try
    End Function

#End Region
End Class
