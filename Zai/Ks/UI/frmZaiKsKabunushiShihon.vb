' Runs one page inside frmZaiKsInput that edits an equity-movement table in the grid
' shtKessanshoKabunushi (rows 0–22, item names in columns 0–1, amounts in columns 2–17) and a
' one-row grid, shtToukiHendouSagaku, that holds each column's row 0 plus row 21 minus row 22.
' PageAfterSelect copies the parent form's ResultData into both grids and sets the layout flag
' keisanshoMakeKbn. SumCell and CalcToukiHendouSagaku then recompute totals and differences
' whenever an edit starts or amounts are quoted. PageBeforeSelect checks the differences and,
' depending on the answer, writes the grid back into the shared data object through GetData.
' Function keys F5–F8 reset item names, rename two columns, quote amounts from a service and clear
' amounts. With flag "2", columns J (11) and O (16) are hidden and left out of totals and keyboard
' movement.
Option Explicit On
Option Strict On

Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' The page inherits TreePageBase2, whose PageAfterSelect and PageBeforeSelect it overrides and
''' whose MoveNext, IsLastNode and PageSave it calls. Every method that needs the host casts
''' ParentForm to frmZaiKsInput with DirectCast, so any other parent form would throw
''' InvalidCastException.
''' </summary>
Public Class frmZaiKsKabunushiShihon
    Inherits TreePageBase2
#Region "定数"
    '列の位置
    '項目名称
    Const LineName As Integer = 4
    '資本金
    Const Sihonkin As Integer = 5
    '資本準備金
    Const SihonJunbikin As Integer = 6
    'その他資本剰余金
    Const SonotaSihonjoyokin As Integer = 7
    '資本剰余金合計
    Const ShihonjoyokinGokei As Integer = 8
    '利益準備金
    Const RiekiJunbikin As Integer = 9
    '積立金1
    Const Tumitatekin1 As Integer = 10
    '積立金2
    Const Tumitatekin2 As Integer = 11
    '繰越利益剰余金
    Const KurikosiRiekiJouyokin As Integer = 12
    '利益剰余金合計
    Const RiekiJoyokinGokei As Integer = 13
    '自己株式
    Const JikoKabusiki As Integer = 14
    '株主資本 合計
    Const KabunushiShihonGokei As Integer = 15
    '評価・換算差額等 その他有価証券評価差額金
    Const SonotaYukashokenHyokasagakukin As Integer = 16
    '評価・換算差額等 繰越ヘッジ損益
    Const KurinobeHedgeSonneki As Integer = 17
    '評価・換算差額等 合計
    Const HyokaKansanSagakutoGokei As Integer = 18
    '新株予約権
    Const SinkabuYoyakuken As Integer = 19
    '純資産 合計
    Const JunShisanGokei As Integer = 20
    'テキストボックスの数
    Const Retumei1 As Integer = 7
    ''' <summary>
    ''' Together with Retumei1, these values equal the sheet columns 7 and 8 whose header-row-3
    ''' captions F6 renames and GetData saves as KabunushiShihonRowName1 and
    ''' KabunushiShihonRowName2.
    ''' </summary>
    Const Retumei2 As Integer = 8

    '行の位置
    Const RetumeiChangeRow As Integer = 3

    '最初の列と最後の列の定数
    Const ColumnFirst As Integer = 0
    ''' <summary>
    ''' The grid coordinates are zero-based. Column 0 and column 1 hold item names, and columns 2 to
    ''' 17 hold amounts.
    ''' </summary>
    Const ColumnLast As Integer = 22

    '最初の行と最後の行の定数
    Const RowFirst As Integer = 0
    ''' <summary>
    ''' Sheet rows run from 0 to 22. F8 and GetData loop to RowLast, while PageAfterSelect loops to
    ''' its own MAXROW of 22, so both limits describe the same rows.
    ''' </summary>
    Const RowLast As Integer = 22

    '非表示にする行
    Const RowReadOnly1 As Integer = 1
    ''' <summary>
    ''' Rows 1 and 21 are handled specially. Their item name sits in column 0, Enter-key movement
    ''' jumps over them, and row 1 gets no amounts on load. Row 21 is overwritten by SumCell with
    ''' the sums of rows 1–20.
    ''' </summary>
    Const RowReadOnly2 As Integer = 21

    '当期変動額合計人名用剰余金　資本剰余金計
    Const SihonJouyoKinGoukeiRetu As Integer = 5
    '当期変動額各項目　利益剰余金計
    Const RiekiJouyokinGoukeiRetu As Integer = 10
    '当期変動額各項目　自己株式
    Const JikoShihon As Integer = 11
    '当期変動額　株主資本　合計
    Const KabunusiSihonGoukei As Integer = 12
    '当期変動額　評価・換算差額等　合計
    Const HyoukaKansanSagakuGoukei As Integer = 15
    '当期変動額　純資産　合計
    Const JunSisanGoukei As Integer = 17

    '項目入力シートの列の定数
    Const LineItemName As Integer = 1
    ''' <summary>
    ''' Columns A to P are sheet columns 2 to 17, and their letters are also the letter part of the
    ''' F7 hashtable keys. The total constants above are the same column numbers: 5 = D, 10 = I, 12
    ''' = K, 15 = N and 17 = P, with JikoShihon (11) being J.
    ''' </summary>
    Const AColumn As Integer = 2
    Const BColumn As Integer = 3
    Const CColumn As Integer = 4
    Const DColumn As Integer = 5
    Const EColumn As Integer = 6
    Const FColumn As Integer = 7
    Const GColumn As Integer = 8
    Const HColumn As Integer = 9
    Const IColumn As Integer = 10
    Const JColumn As Integer = 11
    Const KColumn As Integer = 12
    Const LColumn As Integer = 13
    Const MColumn As Integer = 14
    Const NColumn As Integer = 15
    Const OColumn As Integer = 16
    Const PColumn As Integer = 17
    '項目入力シートのタブの始まり終わりの定数
    Const TColumnFirst As Integer = 2
    Const TColumnLast As Integer = 17

    '内部取引額のレコード数
    Const UtiToukiRecordIndex As Integer = 14
    '内部取引額の項目数
    Const UtiToukiItemIndex As Integer = 14

    '決算区分
    Const SihankiKessanKbn As Integer = 3

    '行数
    Const ZeroRow As Integer = 0
    ''' <summary>
    ''' Named row numbers. The F7 hashtable keys use the row number plus one, so row 14 is addressed
    ''' as "…15".
    ''' </summary>
    Const OneRow As Integer = 1
    Const TwoRow As Integer = 2
    Const FiveRow As Integer = 5
    Const SixRow As Integer = 6
    Const SevenRow As Integer = 7
    Const NineRow As Integer = 9
    Const TenRow As Integer = 10
    Const TwelveRow As Integer = 12
    Const FourteenRow As Integer = 14
    Const SixteenRow As Integer = 16
    Const SeventeenRow As Integer = 17
    Const NineteenRow As Integer = 19
    Const TwentyRow As Integer = 20
    Const TwentyOneRow As Integer = 21
    Const TwentyTwoRow As Integer = 22

    'エラーフラグ
    Const ErrFlg1Off = 0
    Const ErrFlg1On = 1
    Const ErrFlg2Off = 0
    Const ErrFlg2On = 1
#End Region
#Region "定数宣言"
    'IDの定数宣言
    Private MessageBackDefaultKomokuName As String = "Zai_Con_BackDefaultKomokuName"
    ''' <summary>
    ''' These are message IDs handed to UIUtil.ShowMessage, used in order by the confirmations of
    ''' F5, F7, F8 and the difference prompt in HendouCheck.
    ''' </summary>
    Private MessageInnyoDenpyoZandakaKingaku As String = "Zai_Con_InnyoDenpyoZandakaKingaku"
    Private MessageKingakuClear As String = "Zai_Con_KingakuClear"
    Private MessageTokiHendoSagaku As String = "Zai_Con_TokiHendoSagaku"
#End Region
#Region "フィールド"
    ''' <summary>
    ''' PageAfterSelect sets this from the parent's ResultData. Its DefaultView, filtered by
    ''' JimushoID and NaibuID, feeds the grid on load and receives the grid in GetData, so both
    ''' methods rely on view position k being sheet row k.
    ''' </summary>
    Private m_ZaiKessanshoKabunushi As ZaiKessanshoKabunushiData
    ''' <summary>
    ''' This flag is copied from the first basic-info row in PageAfterSelect. KeyDown, SumCell and
    ''' CalcToukiHendouSagaku all call Equals on it, so it must be set by a page visit before any
    ''' key press or recalculation, or the call throws on Nothing.
    ''' </summary>
    Dim keisanshoMakeKbn As String
#End Region
#Region "コンストラクタ"
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub
#End Region

#Region "プロパティ"

#Region "ZaiKessanshoKabunushi"

    ''' <summary>
    ''' PageAfterSelect reassigns the backing field from ResultData on every visit, so a value set
    ''' through this property is replaced at the next page entry.
    ''' </summary>
    Public Property ZaiKessanshoKabunushi() As ZaiKessanshoKabunushiData

        Get
            Return m_ZaiKessanshoKabunushi
        End Get
        Set(ByVal Value As ZaiKessanshoKabunushiData)
            m_ZaiKessanshoKabunushi = Value
        End Set

    End Property

#End Region

#End Region

#Region "イベント メソッド"


    ''' <summary>
    ''' 画面ロード後の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiKsKabunushiShihon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Try

            ' Enter and Tab are kept from moving the cell because shtKessanshoKabunushi_KeyDown
            ' performs all Enter/Tab movement itself. The built-in move would otherwise run in
            ' addition to it.
            shtKessanshoKabunushi.Controller.IsFocusMoveOnEnter = False
            shtKessanshoKabunushi.Controller.IsMoveOnTab = False

            ' The grid's current cell is initialised before the function-key labels are set.
            shtKessanshoKabunushi.Controller.InitCell()

            Call Me.SetFunctionText()

        Catch ex As Exception
            '画面をロードするときにエラーが発生しました。
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    ''' <summary>
    ''' ページに移動してきた時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        ' Rebuilds the whole page from the parent form on every entry, in this order: function
        ' keys, layout, title, checkbox, custom captions, the 23 grid rows, then the difference
        ' row. Nothing here calls SumCell, so totals are shown as they were stored.
        Dim k As Integer
        Dim frmZaiKsInput As frmZaiKsInput
        Dim userContextData As Framework.Data.UserContextData
        Dim zaiKessanshoData As ZaiKessanshoData

        ' This is the last sheet row and is equal to RowLast.
        Const MAXROW As Integer = 22

        Try

            frmZaiKsInput = DirectCast(ParentForm, frmZaiKsInput)
            ' UserContext supplies JimushoID and Komonsaki.NaibuID for the row filter below.
            userContextData = frmZaiKsInput.UserContext

            Call Me.SetFunctionText() 'ファンクションキーの設定

            '各データークラスより取得する
            zaiKessanshoData = frmZaiKsInput.ResultData.ZaiKessanshoData
            ' The page keeps the parent's data object, so GetData later writes into the same
            ' object the parent holds.
            m_ZaiKessanshoKabunushi = frmZaiKsInput.ResultData.ZaiKessanshoKabunushiData
            ' Only the first basic-info row is consulted. Its KabunushiShihontoKeisanshoMakeKbn
            ' value decides the layout for the whole page.
            keisanshoMakeKbn = frmZaiKsInput.ResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn

            ' For layout "2", columns 11 (J) and 16 (O) are hidden in both grids so the two grids
            ' stay column-aligned for the scroll sync. The group and total captions are also
            ' changed. Other values keep the designer layout.
            If keisanshoMakeKbn.Equals("2") Then
                lblTitle.Text = "社員資本等変動計算書の作成・出力"
                shtKessanshoKabunushi.Columns(11).Hidden = True
                shtToukiHendouSagaku.Columns(11).Hidden = True
                shtKessanshoKabunushi.Columns(16).Hidden = True
                shtToukiHendouSagaku.Columns(16).Hidden = True
                shtKessanshoKabunushi.ColumnHeaders(2, 0).Caption = "社員資本"
                shtKessanshoKabunushi.ColumnHeaders(12, 1).Caption = "社員資本合計"
            End If

            'タイトルをセット
            txtTitle.Text = zaiKessanshoData.M_ZaiKessansho(0).KabunushiShihontoHendoKeisanshoTitle

            '金額引用しない
            chkKabunushiShihonInyoKaijoKbn.Checked = zaiKessanshoData.M_ZaiKessansho(0).KabunushiShihonInyoKaijoKbn

            '列名称のセット
            shtKessanshoKabunushi.ColumnHeaders(7, 3).Caption = zaiKessanshoData.M_ZaiKessansho(0).KabunushiShihonRowName1
            ' SetFontSize shrinks the header font step by step until the stored caption fits the
            ' column header width.
            shtKessanshoKabunushi.ColumnHeaders(7, 3).Font = SetFontSize(zaiKessanshoData.M_ZaiKessansho(0).KabunushiShihonRowName1, shtKessanshoKabunushi.ColumnHeaders.Font)
            shtKessanshoKabunushi.ColumnHeaders(8, 3).Caption = zaiKessanshoData.M_ZaiKessansho(0).KabunushiShihonRowName2
            shtKessanshoKabunushi.ColumnHeaders(8, 3).Font = SetFontSize(zaiKessanshoData.M_ZaiKessansho(0).KabunushiShihonRowName2, shtKessanshoKabunushi.ColumnHeaders.Font)

            ' This narrows the view to the current JimushoID (quoted as text) and NaibuID
            ' (inserted bare). The loop reads view positions 0–22, so the filtered view needs at
            ' least 23 rows in sheet-row order, or DefaultView(k) throws.
            m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.RowFilter = "JimushoID = '" & userContextData.JimushoID & _
                                                                                    "' AND NaibuID = " & userContextData.Komonsaki.NaibuID

            'シートにデータをバインドする
            For k = 0 To MAXROW
                ' Item names go to column 0 for rows 0, 1, 21 and 22 and to column 1 for the other
                ' rows. Row 20 gets fixed text instead of a stored name. The name is read from the
                ' table by index k, while the amounts are read from the filtered view by position
                ' k.
                If k = ZeroRow Or k = OneRow Or k = TwentyOneRow Or k = TwentyTwoRow Then

                    shtKessanshoKabunushi.Item(0, k).Text = m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi(k).LineItemName

                ElseIf k = TwentyRow Then

                    ' Row 20's label wording follows the layout flag, and GetData later saves
                    ' whatever this cell shows as the row's name.
                    If keisanshoMakeKbn.Equals("2") Then
                        shtKessanshoKabunushi.Item(1, k).Text = "社員資本以外の項目の当期変動額(純額)"
                    Else
                        shtKessanshoKabunushi.Item(1, k).Text = "株主資本以外の項目の当期変動額(純額)"
                    End If

                Else
                    shtKessanshoKabunushi.Item(1, k).Text = m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi(k).LineItemName

                End If

                ' Row 1 receives no amounts. View fields 5–20 go to sheet columns 2–17, that is
                ' field minus 3; for example, field 12 lands in column 9 (H). Field 18 is
                ' addressed through HyokaKansanSagakutoGokei, whose value is 18.
                If k <> 1 Then
                    shtKessanshoKabunushi.Item(2, k).Text = NullReplace.NStr(m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView(k).Item(5))
                    shtKessanshoKabunushi.Item(3, k).Text = NullReplace.NStr(m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView(k).Item(6))
                    shtKessanshoKabunushi.Item(4, k).Text = NullReplace.NStr(m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView(k).Item(7))
                    shtKessanshoKabunushi.Item(5, k).Text = NullReplace.NStr(m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView(k).Item(8))
                    shtKessanshoKabunushi.Item(6, k).Text = NullReplace.NStr(m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView(k).Item(9))
                    shtKessanshoKabunushi.Item(7, k).Text = NullReplace.NStr(m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView(k).Item(10))
                    shtKessanshoKabunushi.Item(8, k).Text = NullReplace.NStr(m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView(k).Item(11))
                    shtKessanshoKabunushi.Item(9, k).Text = NullReplace.NStr(m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView(k).Item(12))
                    shtKessanshoKabunushi.Item(10, k).Text = NullReplace.NStr(m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView(k).Item(13))
                    shtKessanshoKabunushi.Item(11, k).Text = NullReplace.NStr(m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView(k).Item(14))
                    shtKessanshoKabunushi.Item(12, k).Text = NullReplace.NStr(m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView(k).Item(15))
                    shtKessanshoKabunushi.Item(13, k).Text = NullReplace.NStr(m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView(k).Item(16))
                    shtKessanshoKabunushi.Item(14, k).Text = NullReplace.NStr(m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView(k).Item(17))
                    shtKessanshoKabunushi.Item(15, k).Text = NullReplace.NStr(m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView(k).Item(HyokaKansanSagakutoGokei))
                    shtKessanshoKabunushi.Item(16, k).Text = NullReplace.NStr(m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView(k).Item(19))
                    shtKessanshoKabunushi.Item(17, k).Text = NullReplace.NStr(m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView(k).Item(20))
                End If

            Next k

            ' The difference row is built from the values just loaded. Totals are not recomputed
            ' until SumCell runs on the next edit.
            Me.CalcToukiHendouSagaku()

            '「前回選択シート」-「今回選択シート」＝0にならない場合でも処理の制御で移動してきている
            'のかもしれないのでここで代入しておく
            shtKessanshoKabunushi.TopLeft = New Position("A1")

        Catch ex As Exception
            '列構成を取得するときにエラーが発生しました。 
            UIUtil.ShowErrorMessage("ページに移動してきた時の処理に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub


    ''' <summary>
    ''' Keeps the one-row difference grid horizontally in step with the main grid, always at its row
    ''' 0. This works because both grids share column numbering and the same hidden columns.
    ''' </summary>
    Private Sub shtKbunushiShihonList_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKessanshoKabunushi.Scroll

        Try
            'IMは動きに合わせてスクロール
            shtToukiHendouSagaku.TopLeft = New Position(shtKessanshoKabunushi.TopLeft.Column, ZeroRow)

        Catch ex As Exception
            '部科目シートのスクロールイベントに例外が発生しました。
            UIUtil.ShowErrorMessage("上下グリッドの同期処理に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' シート上でエンターキーが押された場合の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtKessanshoKabunushi_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles shtKessanshoKabunushi.EnteredCell
        ' When the active cell is two columns from the right edge, the view scrolls so the
        ' leftmost visible column is four from the right. For example, with 18 columns, entering
        ' column 16 makes column 14 the leftmost, so the final columns stay in sight.
        Dim SelColumn, SelRowIndex As Integer
        Try
            SelColumn = shtKessanshoKabunushi.ActivePosition.Column()
            SelRowIndex = shtKessanshoKabunushi.ActivePosition.Row

            If SelColumn = shtKessanshoKabunushi.MaxColumns - 2 Then
                shtKessanshoKabunushi.TopLeft = New Position(shtKessanshoKabunushi.MaxColumns - 4, shtKessanshoKabunushi.TopLeft.Row)
            End If

        Catch ex As Exception
            'スクロール処理に例外が発生しました。
            UIUtil.ShowErrorMessage("シート上Enter押下時処理に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' Totals are recomputed each time editing starts in a cell, so values committed by earlier
    ''' edits are already reflected in row 21, the total columns and the difference row.
    ''' </summary>
    Private Sub shtKessanshoKabunushi_Enter(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.EnterEditEventArgs) Handles shtKessanshoKabunushi.EnterEdit
        Try
            'セルを合計する
            Call SumCell()

        Catch ex As Exception
            'シート上Enter押下時処理に例外が発生しました。
            UIUtil.ShowErrorMessage("株主資本等変動計算書シートへのデータ設定処理に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub


    ''' <summary>
    ''' ファンクションキーF5が押された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsKabunushiShihon_F5KeyDown() Handles Me.F5KeyDown

        ' F5 resets item names to the template rows returned by GetData. After confirmation it
        ' builds a table shaped like M_ZaiKessanshoKabunushi from the template, saves it through
        ' UpdateInfo, and writes the names into the grid.
        Dim DataAccess As ZaiKsKabunushiShihonBusinessLogicGW
        Dim frmZaiKsInput As frmZaiKsInput
        Dim dt As DataTable
        Dim UserContextData As Framework.Data.UserContextData
        Dim resultdata As ZaiKessanshoKabunushiGenponData
        Dim primaryKeyColumns(2) As DataColumn

        Dim DataAccess2 As ZaiKsKabunushiShihonBusinessLogicGW
        Dim intRowCnt As Integer
        Dim intColumnCnt As Integer
        Dim i As Integer
        Dim dr As DataRow

        Try

            frmZaiKsInput = DirectCast(ParentForm, frmZaiKsInput)
            UserContextData = frmZaiKsInput.UserContext

            'データ取得
            DataAccess = New ZaiKsKabunushiShihonBusinessLogicGW
            ' The template is fetched before the user is asked. Answering No exits with neither
            ' the grid nor the stored data changed.
            resultdata = DataAccess.GetData(UserContextData)
            DataAccess = Nothing

            dt = New DataTable
            'メッセージを表示
            If UIUtil.ShowMessage(UserContextData, MessageBackDefaultKomokuName, "", "", "", "", "", "") = Windows.Forms.DialogResult.No Then Exit Sub


            ' The table carries only key, name and version columns, so the dataset passed to
            ' UpdateInfo contains item names but no amounts.
            dt.TableName = "M_ZaiKessanshoKabunushi"
            dt.Columns.Add("JimushoID")
            dt.Columns.Add("NaibuID")
            dt.Columns.Add("Renban")
            dt.Columns.Add("LineItemName")
            dt.Columns.Add("RowVersion")
            dt.Columns.Add("LastUpdateUserID")
            dt.Columns.Add("LastUpdateTime")

            ' An empty template produces an empty table and leaves every grid name untouched.
            For k As Integer = 0 To resultdata.M_ZaiKessanshoKabunushiGenpon.Count - 1

                dr = dt.NewRow()

                ' Template columns 0 to 5 map to JimushoID, Renban, LineItemName, RowVersion,
                ' LastUpdateUserID and LastUpdateTime. NaibuID is replaced by the current client's
                ' value, so every row is addressed to this client.
                dr("JimushoID") = resultdata.M_ZaiKessanshoKabunushiGenpon(k)(0)
                dr("NaibuID") = UserContextData.Komonsaki.NaibuID
                dr("Renban") = resultdata.M_ZaiKessanshoKabunushiGenpon(k)(1)
                dr("LineItemName") = resultdata.M_ZaiKessanshoKabunushiGenpon(k)(2)
                dr("RowVersion") = resultdata.M_ZaiKessanshoKabunushiGenpon(k)(3)
                dr("LastUpdateUserID") = resultdata.M_ZaiKessanshoKabunushiGenpon(k)(4)
                dr("LastUpdateTime") = resultdata.M_ZaiKessanshoKabunushiGenpon(k)(5)

                dt.Rows.Add(dr)
            Next

            ' JimushoID, NaibuID and Renban form the key. Two template rows with the same
            ' JimushoID and Renban would make the PrimaryKey assignment throw, and the catch below
            ' would report it.
            primaryKeyColumns(0) = dt.Columns("JimushoID")
            primaryKeyColumns(1) = dt.Columns("NaibuID")
            primaryKeyColumns(2) = dt.Columns("Renban")

            dt.PrimaryKey = primaryKeyColumns

            Dim dsData As DataSet
            dsData = New DataSet
            dsData.Tables.Add(dt)

            DataAccess2 = New ZaiKsKabunushiShihonBusinessLogicGW

            ' Saving happens before the grid is updated, so an exception here leaves the names on
            ' screen unchanged.
            DataAccess2.UpdateInfo(UserContextData, dsData)
            DataAccess2 = Nothing

            '現在のセル座標を保持しておく
            intRowCnt = shtKessanshoKabunushi.ActivePosition.Row
            ' The cursor position is remembered so that the cell under it can be updated through
            ' its editor below.
            intColumnCnt = shtKessanshoKabunushi.ActivePosition.Column


            ' Result row i goes to sheet row i with the same placement as PageAfterSelect: rows 0,
            ' 1, 21 and 22 in column 0, others in column 1, and row 20 keeps its fixed text. Item
            ' 3 is LineItemName in the table built above.
            For i = 0 To dsData.Tables(0).Rows.Count - 1
                If NullReplace.NStr(dsData.Tables(0).Rows(i).Item(3)).Equals(Nothing) Then
                    shtKessanshoKabunushi.Item(1, i).Text = ""
                Else
                    ' If the cursor is in that row's column-1 name cell, the text is replaced
                    ' through its TextEditor (undo, clear, append) so the editor itself shows the
                    ' new name.
                    If intColumnCnt = 1 And intRowCnt = i Then
                        CType(shtKessanshoKabunushi.ActiveCell.Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor).Undo()
                        shtKessanshoKabunushi.ActiveCell.Text = ""
                        CType(shtKessanshoKabunushi.ActiveCell.Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor).AppendText(NullReplace.NStr(dsData.Tables(0).Rows(i).Item(3)))
                    ElseIf i = 0 Or i = 1 Or i = 21 Or i = 22 Then
                        shtKessanshoKabunushi.Item(0, i).Text = NullReplace.NStr(dsData.Tables(0).Rows(i).Item(3))
                    ElseIf i <> 20 Then
                        shtKessanshoKabunushi.Item(1, i).Text = NullReplace.NStr(dsData.Tables(0).Rows(i).Item(3))
                    End If
                End If
            Next
        Catch ex As Exception
            '「項目初期」に例外が発生しました。
            UIUtil.ShowErrorMessage("項目初期処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' ファンクションキーF6が押された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsKabunushiShihon_F6KeyDown() Handles Me.F6KeyDown
        Try
            ' F6 lets the user rename the two custom columns, 7 and 8, in header row 3. The new
            ' captions live only in the grid headers until GetData stores them.
            Using frmDialog As New frmZaiKsRetsumeiChange()
                'データをダイアログに引き継ぐ
                frmDialog.ColumnName1 = shtKessanshoKabunushi.ColumnHeaders(7, 3).Caption
                ' The dialog starts with the current captions so the user edits the existing
                ' names.
                frmDialog.ColumnName2 = shtKessanshoKabunushi.ColumnHeaders(8, 3).Caption

                'ダイアログを開く
                Dim frmZaiKsInput As frmZaiKsInput
                frmZaiKsInput = DirectCast(ParentForm, frmZaiKsInput)
                ' The dialog is shown with the parent frmZaiKsInput as owner through
                ' FormController. Its DialogResult is read after it closes.
                FormController.Instance.ShowDialog(frmDialog, frmZaiKsInput, Nothing)

                'OK・changeボタン以外なら処理を抜ける
                If frmDialog.DialogResult = Windows.Forms.DialogResult.Cancel Then Exit Sub

                '取得した値を移しかえる
                shtKessanshoKabunushi.ColumnHeaders(7, 3).Caption = frmDialog.txtAfterCoulmn0.Text
                ' Any result other than Cancel copies both texts, even an unchanged one, and
                ' refits each caption's font with SetFontSize.
                shtKessanshoKabunushi.ColumnHeaders(7, 3).Font = SetFontSize(frmDialog.txtAfterCoulmn0.Text, shtKessanshoKabunushi.ColumnHeaders.Font)
                shtKessanshoKabunushi.ColumnHeaders(8, 3).Caption = frmDialog.txtAfterCoulmn1.Text
                shtKessanshoKabunushi.ColumnHeaders(8, 3).Font = SetFontSize(frmDialog.txtAfterCoulmn1.Text, shtKessanshoKabunushi.ColumnHeaders.Font)

            End Using

        Catch ex As Exception
            '「列名変更」に例外が発生しました。
            UIUtil.ShowErrorMessage("列名変更処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' ファンクションキーF7が押された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsKabunushiShihon_F7KeyDown() Handles Me.F7KeyDown

        'キー
        Dim hashKey As System.Collections.Hashtable
        ' F7 quotes amounts: after confirmation it asks ZaiKsKessanHokokushoLogicGW for a
        ' hashtable of values, writes them into fixed cells, and reruns SumCell.
        Dim frmZaiKsInput As frmZaiKsInput
        Dim userContextData As Framework.Data.UserContextData
        '引用元
        Dim DataAccess As ZaiKsKessanHokokushoLogicGW
        Dim zaiKsInputHolder As ZaiKsInputHolder

        Try

            frmZaiKsInput = DirectCast(ParentForm, frmZaiKsInput)
            ' The user context is needed both for the confirmation message and for the service
            ' call.
            userContextData = frmZaiKsInput.UserContext

            '株主資本返還元用データ
            hashKey = New Hashtable

            '注：MSG 表示
            If UIUtil.ShowMessage(userContextData, MessageInnyoDenpyoZandakaKingaku, "", "", "", "", "", "") = Windows.Forms.DialogResult.No Then

                Exit Sub
            End If

            zaiKsInputHolder = New ZaiKsInputHolder

            '引用元
            DataAccess = New ServiceGateway.ZaiKsKessanHokokushoLogicGW

            ' The closing kind (KessanKbn) and the output month range come from the parent form's
            ' InputHolder. This replaces the holder created just above.
            zaiKsInputHolder = frmZaiKsInput.InputHolder

            If zaiKsInputHolder.KessanKbn <> SihankiKessanKbn Then
                'データの取得
                hashKey = DataAccess.KabunushiShihonInnyo(userContextData, zaiKsInputHolder.KessanKbn, zaiKsInputHolder.FromOutputMonth, zaiKsInputHolder.ToOutputMonth)
            Else
                'データの取得
                hashKey = DataAccess.KabunushiShihonInnyo(userContextData, zaiKsInputHolder.KessanKbn, zaiKsInputHolder.FromOutputMonth, zaiKsInputHolder.ToOutputMonth)
            End If

            ' The gateway is no longer needed once the hashtable is returned.
            DataAccess = Nothing


            ' Keys are a column letter plus sheet row plus one, with A meaning sheet column 2. So
            ' "A1" goes to column 2 row 0, "H15" to column 9 row 14, and "O23" to column 16 row
            ' 22. Total columns (D, I, K, N, P) and row 21 are never written here because SumCell
            ' derives them.
            shtKessanshoKabunushi.Item(2, ZeroRow).Text = CStr(hashKey("A1")) '資本金
            shtKessanshoKabunushi.Item(3, ZeroRow).Text = CStr(hashKey("B1")) '資本準備金
            shtKessanshoKabunushi.Item(4, ZeroRow).Text = CStr(hashKey("C1")) 'その他資本剰余金
            shtKessanshoKabunushi.Item(6, ZeroRow).Text = CStr(hashKey("E1")) '利益準備金
            shtKessanshoKabunushi.Item(7, ZeroRow).Text = CStr(hashKey("F1")) '積立金1 ()内は定数
            shtKessanshoKabunushi.Item(8, ZeroRow).Text = CStr(hashKey("G1")) '積立金2 ()内は定数
            shtKessanshoKabunushi.Item(9, ZeroRow).Text = CStr(hashKey("H1")) '繰越利益剰余金
            shtKessanshoKabunushi.Item(11, ZeroRow).Text = CStr(hashKey("J1")) '自己株式
            shtKessanshoKabunushi.Item(13, ZeroRow).Text = CStr(hashKey("L1")) 'その他有価証券評価差額金
            shtKessanshoKabunushi.Item(14, ZeroRow).Text = CStr(hashKey("M1")) '繰越ヘッジ損益
            shtKessanshoKabunushi.Item(16, ZeroRow).Text = CStr(hashKey("O1")) '新株予約権

            ' Rows 2 to 20 receive only the listed cells. Every other amount cell keeps its
            ' previous value rather than being cleared.
            shtKessanshoKabunushi.Item(2, TwoRow).Text = CStr(hashKey("A3")) '当期首残高 資本金
            shtKessanshoKabunushi.Item(3, TwoRow).Text = CStr(hashKey("B3")) '当期首残高 資本準備金
            shtKessanshoKabunushi.Item(2, FiveRow).Text = CStr(hashKey("A6")) '当期変動額変動額 剰余金の配当 資本金
            shtKessanshoKabunushi.Item(4, FiveRow).Text = CStr(hashKey("C6")) '当期変動額変動額 剰余金の配当 その他資本剰余金
            shtKessanshoKabunushi.Item(2, SixRow).Text = CStr(hashKey("A7")) '当期変動額変動額 剰余金の配当 資本金
            shtKessanshoKabunushi.Item(3, SixRow).Text = CStr(hashKey("B7")) '当期変動額変動額 剰余金の配当 資本準備金
            shtKessanshoKabunushi.Item(3, SevenRow).Text = CStr(hashKey("B8")) '当期変動額変動額 剰余金の配当 資本準備金
            shtKessanshoKabunushi.Item(4, SevenRow).Text = CStr(hashKey("C8")) '当期変動額変動額 剰余金の配当 その他資本剰余金
            shtKessanshoKabunushi.Item(4, NineRow).Text = CStr(hashKey("C10")) '当期変動額変動額 剰余金の配当 その他資本剰余金
            shtKessanshoKabunushi.Item(6, NineRow).Text = CStr(hashKey("E10")) '当期変動額変動額 剰余金の配当 利益準備金
            shtKessanshoKabunushi.Item(9, NineRow).Text = CStr(hashKey("H10")) '当期変動額変動額 剰余金の配当 繰越利益剰余金
            shtKessanshoKabunushi.Item(7, TenRow).Text = CStr(hashKey("F11")) '当期変動額変動額 剰余金の配当 積立金1
            shtKessanshoKabunushi.Item(8, TenRow).Text = CStr(hashKey("G11")) '当期変動額変動額 剰余金の配当 積立金2
            shtKessanshoKabunushi.Item(9, TenRow).Text = CStr(hashKey("H11")) '当期変動額変動額 剰余金の配当 繰越利益剰余金
            shtKessanshoKabunushi.Item(9, FourteenRow).Text = CStr(hashKey("H15")) '当期変動額 株主資本 自己株式 自己株式の処分
            shtKessanshoKabunushi.Item(11, SixteenRow).Text = CStr(hashKey("J17")) '当期変動額 株主資本 自己株式 自己株式の処分
            shtKessanshoKabunushi.Item(4, SeventeenRow).Text = CStr(hashKey("C18")) '当期変動額 株主資本 自己株式 自己株式の処分
            shtKessanshoKabunushi.Item(11, SeventeenRow).Text = CStr(hashKey("J18")) '当期変動額 株主資本 自己株式 自己株式の処分
            shtKessanshoKabunushi.Item(11, NineteenRow).Text = CStr(hashKey("J20")) '当期変動額 株主資本 自己株式 自己株式の処分
            shtKessanshoKabunushi.Item(13, TwentyRow).Text = CStr(hashKey("L21")) 'その他有価証券評価差額金
            shtKessanshoKabunushi.Item(14, TwentyRow).Text = CStr(hashKey("M21")) '繰越ヘッジ損益
            shtKessanshoKabunushi.Item(16, TwentyRow).Text = CStr(hashKey("O21")) '新株予約権
            shtKessanshoKabunushi.Item(2, TwentyTwoRow).Text = CStr(hashKey("A23")) '当期末残高　資本金
            shtKessanshoKabunushi.Item(3, TwentyTwoRow).Text = CStr(hashKey("B23")) '当期末残高　資本準備金
            shtKessanshoKabunushi.Item(4, TwentyTwoRow).Text = CStr(hashKey("C23")) '当期末残高　その他資本剰余金
            shtKessanshoKabunushi.Item(6, TwentyTwoRow).Text = CStr(hashKey("E23")) '当期末残高　利益準備金
            shtKessanshoKabunushi.Item(7, TwentyTwoRow).Text = CStr(hashKey("F23")) '当期末残高　積立金1
            shtKessanshoKabunushi.Item(8, TwentyTwoRow).Text = CStr(hashKey("G23")) '当期末残高　積立金2
            shtKessanshoKabunushi.Item(9, TwentyTwoRow).Text = CStr(hashKey("H23")) '当期末残高　繰越利益剰余金
            shtKessanshoKabunushi.Item(11, TwentyTwoRow).Text = CStr(hashKey("J23")) '当期末残高　自己株式
            shtKessanshoKabunushi.Item(13, TwentyTwoRow).Text = CStr(hashKey("L23")) '当期末残高　その他有価証券評価差額金
            shtKessanshoKabunushi.Item(14, TwentyTwoRow).Text = CStr(hashKey("M23")) '当期末残高　繰越ヘッジ損益
            shtKessanshoKabunushi.Item(16, TwentyTwoRow).Text = CStr(hashKey("O23")) '当期末残高　新株予約権

            ' The active cell is reassigned from the grid text just written, so the cell under the
            ' cursor carries the quoted value as well.
            If Not shtKessanshoKabunushi.ActiveCell Is Nothing Then
                shtKessanshoKabunushi.ActiveCell.Value = shtKessanshoKabunushi.Item(shtKessanshoKabunushi.ActivePosition.Column, shtKessanshoKabunushi.ActivePosition.Row).Text
            End If

            ' Row 21, the total columns and the difference row are rebuilt from the quoted cells.
            Call SumCell()

        Catch ex As Exception
            '「金額引用」に例外が発生しました。
            UIUtil.ShowErrorMessage("金額引用処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' ファンクションキーF8が押された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiKsKabunushiShihon_F8KeyDown() Handles Me.F8KeyDown

        ' F8 clears amounts after confirmation: first the active cell, then columns A–P of rows
        ' 0–22 (totals included), then the difference row. Item names in columns 0 and 1 are kept.
        ' No recalculation follows, so everything reads empty afterwards.
        Dim frmZaiKsInput As frmZaiKsInput
        Dim userContextData As Framework.Data.UserContextData

        Try

            frmZaiKsInput = DirectCast(ParentForm, frmZaiKsInput)
            userContextData = frmZaiKsInput.UserContext

            '注：MSG 表示
            If UIUtil.ShowMessage(userContextData, MessageKingakuClear, "", "", "", "", "", "") = Windows.Forms.DialogResult.No Then

                Exit Sub
            End If

            '現在のセルをクリア
            If Not shtKessanshoKabunushi.ActiveCell Is Nothing Then
                shtKessanshoKabunushi.ActiveCell.Value = Nothing
            End If

            ' The loop runs from row 0 to RowLast (22) across AColumn (2) to PColumn (17), which
            ' is 23 × 16 cells.
            For intLineCount As Integer = 0 To RowLast
                For intColumnCount As Integer = AColumn To PColumn
                    'クリアする
                    shtKessanshoKabunushi.Item(intColumnCount, intLineCount).Value = Nothing
                Next
            Next

            ' The difference grid has a single row, and its row 0 is cleared across the same
            ' columns.
            For intColumnCount As Integer = AColumn To PColumn
                'クリアする
                shtToukiHendouSagaku.Item(intColumnCount, ZeroRow).Value = Nothing
            Next

        Catch ex As Exception
            '「一括クリア」に例外が発生しました。
            UIUtil.ShowErrorMessage("一括クリア処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 「確認へ」ボタンが押されたときの処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Dim frmZaiKsInput As frmZaiKsInput
        Try

            frmZaiKsInput = DirectCast(ParentForm, frmZaiKsInput)

            ' On the last page of the tree the parent form is closed; otherwise the base class
            ' moves to the next page.
            If IsLastNode Then
                frmZaiKsInput.Close()
            Else
                Call MoveNext()
            End If

        Catch ex As Exception
            '「確認へ」ボタンが押された時の処理
            UIUtil.ShowErrorMessage("確認ボタンが押されたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' Implements Enter/Tab movement over the amount grid in two modes chosen by radio buttons:
    ''' optCursorIdoSettei0 moves across rows and optCursorIdoSettei1 moves down columns, with Shift
    ''' reversing direction. Movement skips rows 1 and 21, vertical movement also skips the total
    ''' columns, and leaving the first or last cell moves focus to the neighbouring control.
    ''' </summary>
    Private Sub shtKessanshoKabunushi_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles shtKessanshoKabunushi.KeyDown
        Dim intSelRowIndex As Integer
        Dim intSelColumnIndex As Integer
        Dim lastColumn As Integer
        Dim intSelRowIndexp As Position = shtKessanshoKabunushi.ActivePosition
        Dim intSelColumnIndexp As Position = shtKessanshoKabunushi.ActivePosition

        intSelColumnIndex = intSelColumnIndexp.Column
        intSelRowIndex = intSelRowIndexp.Row
        ' This is the last enterable column: M (14) when J and O are hidden, otherwise O (16). P
        ' (17) is always computed by SumCell.
        If keisanshoMakeKbn.Equals("2") Then
            lastColumn = MColumn    '社員資本
        Else
            lastColumn = OColumn    '合計
        End If

        With e
            If .KeyCode = Keys.Enter OrElse .KeyCode = Keys.Tab Then

                If e.Modifiers = Keys.Shift Then        'モディファイヤキーが押されていた場合(Shiftキーが押されていた場合)

                    ' Shift at column A of row 0 hands focus to the previous control on the form.
                    If intSelColumnIndex = AColumn And (intSelRowIndex - 1) < 0 Then              'セル座標が最後のTAB手前であればフォームに遷移
                        Me.shtKessanshoKabunushi.FindForm().SelectNextControl(Me.shtKessanshoKabunushi, False, True, True, True)
                    End If

                    If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                        If e.KeyCode = Keys.Tab Then
                            ' Marking Tab as handled stops its default move, since the movement
                            ' below replaces it.
                            e.Handled = True
                        End If

                        If optCursorIdoSettei0.Checked Then                         '横移動
                            ' Moving backward across rows from column A goes to lastColumn of the
                            ' previous row, jumping over rows 1 and 21. For example, row 22 column
                            ' A goes to row 20, and row 2 column A goes to row 0.
                            If intSelColumnIndex = AColumn And (intSelRowIndex - 1) >= 0 Then 'セル座標が最後のTAB手前であればフォームに遷移
                                If intSelRowIndex - 1 = 1 Or intSelRowIndex - 1 = 21 Then
                                    shtKessanshoKabunushi.ActivePosition = New Position(lastColumn, intSelRowIndex - 2)               '一番行末方向の列番号に移動する
                                Else
                                    shtKessanshoKabunushi.ActivePosition = New Position(lastColumn, intSelRowIndex - 1)               '一番行末方向の列番号に移動する
                                End If
                            ElseIf intSelColumnIndex = LineItemName Then
                                ' From the name column (1), row 2 also jumps back to row 0 at
                                ' lastColumn, skipping row 1. Other rows go to the previous row.
                                If intSelColumnIndex = LineItemName And (intSelRowIndex) = 2 Then
                                    shtKessanshoKabunushi.ActivePosition = New Position(lastColumn, intSelRowIndex - 2)               '一番行末方向の列番号に移動する
                                Else
                                    shtKessanshoKabunushi.ActivePosition = New Position(lastColumn, intSelRowIndex - 1)               '一番行末方向の列番号に移動する
                                End If
                            Else
                                shtKessanshoKabunushi.KeyAction(KeyAction.PreviousCell)   '本来のキーアクションを返す
                            End If

                        ElseIf optCursorIdoSettei1.Checked Then                     '縦移動

                            ' Moving backward down columns from row 0 goes to row 22 of the
                            ' previous column, stepping over totals. From E (6) the previous
                            ' column is D (5), so the cursor lands on C (4). From L (13) it lands
                            ' on J (11), or on H (9) in layout "2" because J is hidden.
                            If intSelRowIndex = ZeroRow And intSelColumnIndex - 1 >= 0 Then

                                Select Case intSelColumnIndex - 1
                                    '合計列の時他のセルに行く処理
                                    Case SihonJouyoKinGoukeiRetu, RiekiJouyokinGoukeiRetu, HyoukaKansanSagakuGoukei
                                        shtKessanshoKabunushi.ActivePosition = New Position(intSelColumnIndex - 2, 22)

                                        Exit Sub
                                        '「株主資本合計」の列の時他のセルに行く処理
                                    Case KabunusiSihonGoukei
                                        If keisanshoMakeKbn.Equals("2") Then   '社員資本等変動計算書
                                            shtKessanshoKabunushi.ActivePosition = New Position(intSelColumnIndex - 4, 22)

                                            Exit Sub
                                        End If
                                        shtKessanshoKabunushi.ActivePosition = New Position(intSelColumnIndex - 2, 22)

                                        Exit Sub
                                    Case Else
                                        shtKessanshoKabunushi.ActivePosition = New Position(intSelColumnIndex - 1, 22)

                                        Exit Sub

                                End Select

                            End If

                            ' From the name column at row 2, Shift moves focus to the previous
                            ' control instead of moving up.
                            If intSelColumnIndex = LineItemName And (intSelRowIndex) = 2 Then 'セル座標が最後のTAB手前であればフォームに遷移'

                                Me.shtKessanshoKabunushi.FindForm().SelectNextControl(Me.shtKessanshoKabunushi, False, True, True, True)
                            Else
                                shtKessanshoKabunushi.KeyAction(KeyAction.PreviousRow)   '本来のキーアクションを返す
                            End If
                        End If
                    End If
                Else
                    ' Forward at lastColumn on the last row hands focus to the next control on the
                    ' form.
                    If lastColumn = intSelColumnIndex And shtKessanshoKabunushi.MaxRows <= intSelRowIndex + 1 Then    'セル座標が最後のTAB手前であればフォームに遷移
                        Me.shtKessanshoKabunushi.FindForm().SelectNextControl(Me.shtKessanshoKabunushi, True, True, True, True)
                    End If
                    If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                        If e.KeyCode = Keys.Tab Then
                            e.Handled = True
                        End If

                        If optCursorIdoSettei0.Checked Then                                 '横移動
                            ' Moving forward across rows from lastColumn goes to column A of the
                            ' next row, jumping over rows 1 and 21. For example, row 0 goes to row
                            ' 2, and row 20 goes to row 22.
                            If lastColumn = intSelColumnIndex And shtKessanshoKabunushi.MaxRows > intSelRowIndex + 1 Then    'セル座標が最後のTAB手前であればフォームに遷移
                                If intSelRowIndex + 1 = 1 Or intSelRowIndex + 1 = 21 Then
                                    shtKessanshoKabunushi.ActivePosition = New Position(AColumn, intSelRowIndex + 2)
                                Else
                                    shtKessanshoKabunushi.ActivePosition = New Position(AColumn, intSelRowIndex + 1)
                                End If
                            Else
                                shtKessanshoKabunushi.KeyAction(KeyAction.NextCell)   '本来のキーアクションを返す
                            End If

                        ElseIf optCursorIdoSettei1.Checked Then                             '縦移動

                            ' Moving forward down columns from row 22 goes to row 0 of the next
                            ' column. D, K and N are stepped over (+2). I (10) leads to J (11), or
                            ' in layout "2" straight to L (13) since J is hidden and K is a total.
                            ' For example, from H (9) row 22 the cursor lands on column 13 in that
                            ' layout.
                            If intSelRowIndex = TwentyTwoRow And shtKessanshoKabunushi.MaxColumns > intSelColumnIndex + 1 Then

                                Select Case intSelColumnIndex + 1
                                    Case SihonJouyoKinGoukeiRetu, KabunusiSihonGoukei, HyoukaKansanSagakuGoukei
                                        shtKessanshoKabunushi.ActivePosition = New Position(intSelColumnIndex + 2, 0)
                                        Exit Sub
                                    Case RiekiJouyokinGoukeiRetu

                                        If keisanshoMakeKbn.Equals("2") Then     '社員資本等変動計算書
                                            shtKessanshoKabunushi.ActivePosition = New Position(intSelColumnIndex + 4, 0)

                                            Exit Sub
                                        End If

                                        shtKessanshoKabunushi.ActivePosition = New Position(intSelColumnIndex + 2, 0)

                                        Exit Sub
                                    Case Else
                                        shtKessanshoKabunushi.ActivePosition = New Position(intSelColumnIndex + 1, 0)

                                        Exit Sub
                                End Select

                            Else

                                ' From the name column at row 19, forward movement jumps to column
                                ' 2 row 0 instead of the next row.
                                If intSelColumnIndex = LineItemName And intSelRowIndex = NineteenRow Then
                                    shtKessanshoKabunushi.ActivePosition = New Position(intSelColumnIndex + 1, 0)
                                Else
                                    shtKessanshoKabunushi.KeyAction(KeyAction.NextRow)   '本来のキーアクションを返す

                                End If

                            End If
                        End If
                    End If
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Moves the grid's top row by one for each wheel event: down for a negative Delta, up
    ''' otherwise. It never goes past row 0 or the last row, and exceptions are ignored without a
    ''' message.
    ''' </summary>
    Private Sub shtKessanshoKabunushi_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles shtKessanshoKabunushi.MouseWheel
        Try
            If e.Delta < 0 Then
                If shtKessanshoKabunushi.TopLeft.Row = shtKessanshoKabunushi.MaxRows - 1 Then
                    Exit Sub
                Else
                    shtKessanshoKabunushi.TopLeft = New Position(shtKessanshoKabunushi.TopLeft.Column, shtKessanshoKabunushi.TopLeft.Row + 1)
                End If
            Else
                If shtKessanshoKabunushi.TopLeft.Row = ZeroRow Then Exit Sub
                shtKessanshoKabunushi.TopLeft = New Position(shtKessanshoKabunushi.TopLeft.Column, shtKessanshoKabunushi.TopLeft.Row - 1)
            End If

        Catch ex As Exception
            '株主資本等変動計算書シートのマウスホイールのイベントに例外が発生しました。
        End Try
    End Sub

    ''' <summary>
    ''' セルを合計する
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub SumCell()
        ' Recomputes every derived cell of the main grid and then the difference row. Row 21 is
        ' first filled with the sums of rows 1–20 for the eleven input columns A, B, C, E, F, G,
        ' H, J, L, M and O. Only after that are the total columns worked out for rows 0–22, so row
        ' 21's totals come from those sums.
        Dim totalColumnSum0 As Decimal
        Dim totalColumnSum1 As Decimal
        Dim totalColumnSum2 As Decimal
        Dim totalColumnSum3 As Decimal
        Dim totalColumnSum4 As Decimal
        Dim totalColumnSum5 As Decimal
        Dim totalColumnSum6 As Decimal
        Dim totalColumnSum7 As Decimal
        Dim totalColumnSum9 As Decimal
        Dim totalColumnSum10 As Decimal
        Dim totalColumnSum11 As Decimal

        Try

            ' Rows 0 and 22 are not part of the sum. Each running sum is read through
            ' NullReplace.NDec and passed to DecimalUtil.CutDecimal with limits ±9999999999999
            ' after every addition.
            For i As Integer = OneRow To TwentyRow
                totalColumnSum0 = DecimalUtil.CutDecimal(totalColumnSum0 + NullReplace.NDec(shtKessanshoKabunushi.Item(AColumn, i).Text), 9999999999999D, -9999999999999D)                       '資本金
                totalColumnSum1 = DecimalUtil.CutDecimal(totalColumnSum1 + NullReplace.NDec(shtKessanshoKabunushi.Item(BColumn, i).Text), 9999999999999D, -9999999999999D)                     '資本剰余金　資本準備金
                totalColumnSum2 = DecimalUtil.CutDecimal(totalColumnSum2 + NullReplace.NDec(shtKessanshoKabunushi.Item(CColumn, i).Text), 9999999999999D, -9999999999999D)                     'その他資本剰余金
                totalColumnSum3 = DecimalUtil.CutDecimal(totalColumnSum3 + NullReplace.NDec(shtKessanshoKabunushi.Item(EColumn, i).Text), 9999999999999D, -9999999999999D)
                totalColumnSum4 = DecimalUtil.CutDecimal(totalColumnSum4 + NullReplace.NDec(shtKessanshoKabunushi.Item(FColumn, i).Text), 9999999999999D, -9999999999999D)
                totalColumnSum5 = DecimalUtil.CutDecimal(totalColumnSum5 + NullReplace.NDec(shtKessanshoKabunushi.Item(GColumn, i).Text), 9999999999999D, -9999999999999D)
                totalColumnSum6 = DecimalUtil.CutDecimal(totalColumnSum6 + NullReplace.NDec(shtKessanshoKabunushi.Item(HColumn, i).Text), 9999999999999D, -9999999999999D)
                totalColumnSum7 = DecimalUtil.CutDecimal(totalColumnSum7 + NullReplace.NDec(shtKessanshoKabunushi.Item(JColumn, i).Text), 9999999999999D, -9999999999999D)
                totalColumnSum9 = DecimalUtil.CutDecimal(totalColumnSum9 + NullReplace.NDec(shtKessanshoKabunushi.Item(LColumn, i).Text), 9999999999999D, -9999999999999D)
                totalColumnSum10 = DecimalUtil.CutDecimal(totalColumnSum10 + NullReplace.NDec(shtKessanshoKabunushi.Item(MColumn, i).Text), 9999999999999D, -9999999999999D)
                totalColumnSum11 = DecimalUtil.CutDecimal(totalColumnSum11 + NullReplace.NDec(shtKessanshoKabunushi.Item(OColumn, i).Text), 9999999999999D, -9999999999999D)
            Next

            ' Row 21 must be written before the next loop, because that loop derives row 21's D,
            ' I, K, N and P from these cells.
            shtKessanshoKabunushi.Item(AColumn, TwentyOneRow).Text = NullReplace.NStr(totalColumnSum0)
            shtKessanshoKabunushi.Item(BColumn, TwentyOneRow).Text = NullReplace.NStr(totalColumnSum1)
            shtKessanshoKabunushi.Item(CColumn, TwentyOneRow).Text = NullReplace.NStr(totalColumnSum2)
            shtKessanshoKabunushi.Item(EColumn, TwentyOneRow).Text = NullReplace.NStr(totalColumnSum3)
            shtKessanshoKabunushi.Item(FColumn, TwentyOneRow).Text = NullReplace.NStr(totalColumnSum4)
            shtKessanshoKabunushi.Item(GColumn, TwentyOneRow).Text = NullReplace.NStr(totalColumnSum5)
            shtKessanshoKabunushi.Item(HColumn, TwentyOneRow).Text = NullReplace.NStr(totalColumnSum6)
            shtKessanshoKabunushi.Item(JColumn, TwentyOneRow).Text = NullReplace.NStr(totalColumnSum7)
            shtKessanshoKabunushi.Item(LColumn, TwentyOneRow).Text = NullReplace.NStr(totalColumnSum9)
            shtKessanshoKabunushi.Item(MColumn, TwentyOneRow).Text = NullReplace.NStr(totalColumnSum10)
            shtKessanshoKabunushi.Item(OColumn, TwentyOneRow).Text = NullReplace.NStr(totalColumnSum11)


            ' For each row: D = B + C, I = E + F + G + H, K = A + B + C + E + F + G + H + J, N = L
            ' + M, and P = K + N + O, with J and O counted as 0 in layout "2". K and N are written
            ' before P reads them. For example, A 1000, B 200, C 50 and E 30 give D 250, I 30, K
            ' 1280 and P 1280.
            For i As Integer = 0 To TwentyTwoRow

                '資本剰余金　合計に計算結果を表示
                shtKessanshoKabunushi.Item(DColumn, i).Text = NullReplace.NStr(DecimalUtil.CutDecimal(NullReplace.NDec(shtKessanshoKabunushi.Item(BColumn, i).Text) +
                                                                                                 NullReplace.NDec(shtKessanshoKabunushi.Item(CColumn, i).Text), 9999999999999D, -9999999999999D))

                '利益剰余金　合計に計算結果を表示
                shtKessanshoKabunushi.Item(IColumn, i).Text = NullReplace.NStr(DecimalUtil.CutDecimal(NullReplace.NDec(shtKessanshoKabunushi.Item(EColumn, i).Text) +
                                                                                                     NullReplace.NDec(shtKessanshoKabunushi.Item(FColumn, i).Text) +
                                                                                                     NullReplace.NDec(shtKessanshoKabunushi.Item(GColumn, i).Text) +
                                                                                                     NullReplace.NDec(shtKessanshoKabunushi.Item(HColumn, i).Text), 9999999999999D, -9999999999999D))



                '株主資本　合計に計算結果を表示
                shtKessanshoKabunushi.Item(KColumn, i).Text = NullReplace.NStr(DecimalUtil.CutDecimal(NullReplace.NDec(shtKessanshoKabunushi.Item(AColumn, i).Text) +
                                                                                                       NullReplace.NDec(shtKessanshoKabunushi.Item(BColumn, i).Text) +
                                                                                                       NullReplace.NDec(shtKessanshoKabunushi.Item(CColumn, i).Text) +
                                                                                                       NullReplace.NDec(shtKessanshoKabunushi.Item(EColumn, i).Text) +
                                                                                                       NullReplace.NDec(shtKessanshoKabunushi.Item(FColumn, i).Text) +
                                                                                                       NullReplace.NDec(shtKessanshoKabunushi.Item(GColumn, i).Text) +
                                                                                                       NullReplace.NDec(shtKessanshoKabunushi.Item(HColumn, i).Text) +
                                                                                                       If(keisanshoMakeKbn.Equals("2"), 0D, NullReplace.NDec(shtKessanshoKabunushi.Item(JColumn, i).Text)), 9999999999999D, -9999999999999D))


                '評価・換算額等　合計に計算結果を表示
                shtKessanshoKabunushi.Item(NColumn, i).Text = NullReplace.NStr(DecimalUtil.CutDecimal(NullReplace.NDec(shtKessanshoKabunushi.Item(LColumn, i).Text) +
                                                                                                       NullReplace.NDec(shtKessanshoKabunushi.Item(MColumn, i).Text), 9999999999999D, -9999999999999D))

                '純資産　合計に計算結果を表示
                shtKessanshoKabunushi.Item(PColumn, i).Text = NullReplace.NStr(DecimalUtil.CutDecimal(NullReplace.NDec(shtKessanshoKabunushi.Item(KColumn, i).Text) +
                                                                                                       NullReplace.NDec(shtKessanshoKabunushi.Item(NColumn, i).Text) +
                                                                                                       If(keisanshoMakeKbn.Equals("2"), 0D, NullReplace.NDec(shtKessanshoKabunushi.Item(OColumn, i).Text)), 9999999999999D, -9999999999999D))

            Next

            ' The difference row reads rows 0, 21 and 22 as just computed, so it runs last.
            CalcToukiHendouSagaku()

        Catch ex As Exception
            'セルの計算処理でエラーが発生しました。
            UIUtil.ShowErrorMessage("株主資本等変動計算書の計算処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Fills row 0 of shtToukiHendouSagaku with, per column, the main grid's row 0 plus row 21
    ''' minus row 22. For example, 1000, 200 and 1200 give 0. HendouCheck treats any result other
    ''' than "0" or empty as a difference to report.
    ''' </summary>
    Private Sub CalcToukiHendouSagaku()
        '当期変動差額の算出
        For i As Integer = AColumn To PColumn
            ' In layout "2", the hidden columns J (11) and O (16) are left untouched in the
            ' difference row.
            If (i = JikoShihon OrElse _
                i = OColumn) AndAlso _
                keisanshoMakeKbn.Equals("2") Then
                'Do nothing.
            Else
                Select Case i
                    ' Total columns D, I, K, N and P are skipped in the loop. They are filled
                    ' afterwards from their component columns in rows 0, 21 and 22, with J and O
                    ' counted as 0 in layout "2". The P difference is assigned through Value
                    ' rather than Text.
                    Case SihonJouyoKinGoukeiRetu, RiekiJouyokinGoukeiRetu, KabunusiSihonGoukei, HyoukaKansanSagakuGoukei, JunSisanGoukei
                    Case Else
                        ' Each difference goes through DecimalUtil.CutDecimal with the same
                        ' ±9999999999999 limits that SumCell uses.
                        shtToukiHendouSagaku.Item(i, 0).Text = NullReplace.NStr(DecimalUtil.CutDecimal(NullReplace.NDec(shtKessanshoKabunushi.Item(i, 0).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(i, TwentyOneRow).Text) - NullReplace.NDec(shtKessanshoKabunushi.Item(i, TwentyTwoRow).Text), 9999999999999D, -9999999999999D))
                End Select
            End If
        Next
        '資本剰余金額　当期変動額計
        shtToukiHendouSagaku.Item(SihonJouyoKinGoukeiRetu, 0).Text = NullReplace.NStr(DecimalUtil.CutDecimal(NullReplace.NDec(shtKessanshoKabunushi.Item(BColumn, ZeroRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(CColumn, ZeroRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(BColumn, TwentyOneRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(CColumn, TwentyOneRow).Text) - (NullReplace.NDec(shtKessanshoKabunushi.Item(BColumn, TwentyTwoRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(CColumn, TwentyTwoRow).Text)), 9999999999999D, -9999999999999D))
        '利益剰余金額　当期変動額　計
        shtToukiHendouSagaku.Item(RiekiJouyokinGoukeiRetu, 0).Text = NullReplace.NStr(DecimalUtil.CutDecimal(NullReplace.NDec(shtKessanshoKabunushi.Item(EColumn, ZeroRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(FColumn, ZeroRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(GColumn, ZeroRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(HColumn, ZeroRow).Text) + (NullReplace.NDec(shtKessanshoKabunushi.Item(EColumn, TwentyOneRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(FColumn, TwentyOneRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(GColumn, TwentyOneRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(HColumn, TwentyOneRow).Text)) - (NullReplace.NDec(shtKessanshoKabunushi.Item(EColumn, TwentyTwoRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(FColumn, TwentyTwoRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(GColumn, TwentyTwoRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(HColumn, TwentyTwoRow).Text)), 9999999999999D, -9999999999999D))
        '株主資本　当期変動額　計
        shtToukiHendouSagaku.Item(KabunusiSihonGoukei, 0).Text = NullReplace.NStr(DecimalUtil.CutDecimal(NullReplace.NDec(shtKessanshoKabunushi.Item(AColumn, ZeroRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(BColumn, ZeroRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(CColumn, ZeroRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(EColumn, ZeroRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(FColumn, ZeroRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(GColumn, ZeroRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(HColumn, ZeroRow).Text) + If(keisanshoMakeKbn.Equals("2"), 0D, NullReplace.NDec(shtKessanshoKabunushi.Item(JColumn, ZeroRow).Text)) + (NullReplace.NDec(shtKessanshoKabunushi.Item(AColumn, TwentyOneRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(BColumn, TwentyOneRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(CColumn, TwentyOneRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(EColumn, TwentyOneRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(FColumn, TwentyOneRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(GColumn, TwentyOneRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(HColumn, TwentyOneRow).Text) + If(keisanshoMakeKbn.Equals("2"), 0D, NullReplace.NDec(shtKessanshoKabunushi.Item(JColumn, TwentyOneRow).Text))) - (NullReplace.NDec(shtKessanshoKabunushi.Item(AColumn, TwentyTwoRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(BColumn, TwentyTwoRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(CColumn, TwentyTwoRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(EColumn, TwentyTwoRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(FColumn, TwentyTwoRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(GColumn, TwentyTwoRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(HColumn, TwentyTwoRow).Text) + If(keisanshoMakeKbn.Equals("2"), 0D, NullReplace.NDec(shtKessanshoKabunushi.Item(JColumn, TwentyTwoRow).Text))), 9999999999999D, -9999999999999D))
        '評価・換算差額等 合計　当期変動額　計
        shtToukiHendouSagaku.Item(HyoukaKansanSagakuGoukei, 0).Text = NullReplace.NStr(DecimalUtil.CutDecimal(NullReplace.NDec(shtKessanshoKabunushi.Item(LColumn, ZeroRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(MColumn, ZeroRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(LColumn, TwentyOneRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(MColumn, TwentyOneRow).Text) - (NullReplace.NDec(shtKessanshoKabunushi.Item(LColumn, TwentyTwoRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(MColumn, TwentyTwoRow).Text)), 9999999999999D, -9999999999999D))
        '純資産　合計　当期変動額　計
        shtToukiHendouSagaku.Item(JunSisanGoukei, 0).Value = NullReplace.NStr(DecimalUtil.CutDecimal(NullReplace.NDec(shtKessanshoKabunushi.Item(KColumn, ZeroRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(NColumn, ZeroRow).Text) + If(keisanshoMakeKbn.Equals("2"), 0D, NullReplace.NDec(shtKessanshoKabunushi.Item(OColumn, ZeroRow).Text)) + NullReplace.NDec(shtKessanshoKabunushi.Item(KColumn, TwentyOneRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(NColumn, TwentyOneRow).Text) + If(keisanshoMakeKbn.Equals("2"), 0D, NullReplace.NDec(shtKessanshoKabunushi.Item(OColumn, TwentyOneRow).Text)) - (NullReplace.NDec(shtKessanshoKabunushi.Item(KColumn, TwentyTwoRow).Text) + NullReplace.NDec(shtKessanshoKabunushi.Item(NColumn, TwentyTwoRow).Text) + If(keisanshoMakeKbn.Equals("2"), 0D, NullReplace.NDec(shtKessanshoKabunushi.Item(OColumn, TwentyTwoRow).Text))), 9999999999999D, -9999999999999D))
    End Sub
#End Region

#Region "オーバーライド メソッド"
    ''' <summary>
    ''' 前のページに移動する直前の処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' Runs before leaving the page. It commits the active cell, recomputes totals and calls
        ' SagakuSonekiCheck. A False result saves the page (PageSave, then GetData) and returns
        ' False. A True result returns True without saving here. After an exception the message is
        ' shown and the function returns its default, False.
        Try
            Dim successFlg As Boolean = False
            ' The active cell's text is copied into its grid item so that SumCell and GetData,
            ' which read grid items, include the value just typed.
            If Not shtKessanshoKabunushi.ActiveCell Is Nothing Then
                shtKessanshoKabunushi.Item(shtKessanshoKabunushi.ActivePosition.Column, shtKessanshoKabunushi.ActivePosition.Row).Text = shtKessanshoKabunushi.ActiveCell.Text
            End If
            Call SumCell()
            If Not SagakuSonekiCheck() Then
                Call PageSave()
                GetData()
            Else
                successFlg = True
            End If
            Return successFlg
        Catch ex As Exception
            '前ページへ移動する際のチェックに例外が発生しました。
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

#End Region

#Region "内部メソッド"
    ''' <summary>
    ''' 当期変動額差額
    ''' </summary>
    ''' <remarks></remarks>
    Friend Function SagakuSonekiCheck() As Boolean
        ' Returns True unless both checks give False. HendouCheck gives False when no difference
        ' is nonzero or the user answers other than No. In that case the parent's SonekiCheck
        ' judges the value from GetTokiJunSonekiJunshisanGoukei, and only its False makes this
        ' function return False.
        Dim returnValue As Boolean = True

        If Not HendouCheck() Then
            Dim form As frmZaiKsInput = DirectCast(ParentForm, frmZaiKsInput)
            If Not form.SonekiCheck(GetTokiJunSonekiJunshisanGoukei()) Then
                returnValue = False
            End If
        End If

        Return returnValue
    End Function

    ''' <summary>
    ''' 当期変動額のチェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Function HendouCheck() As Boolean
        ' Scans the difference row from A to P and stops at the first cell whose text is neither
        ' "0" nor empty. It shows MessageTokiHendoSagaku with that column's header-row-3 caption
        ' as RetsuName, returning True for No and False for any other answer. With no such cell,
        ' or after an exception, it returns False.
        Try
            Dim form As frmZaiKsInput = DirectCast(ParentForm, frmZaiKsInput)
            Dim userContext As UserContextData = form.UserContext

            For i As Integer = AColumn To PColumn
                ' The test compares text, so only the exact strings "0" and "" count as no
                ' difference, and only the first differing column is ever shown.
                If Not shtToukiHendouSagaku.Item(i, 0).Text.Equals("0") And Not shtToukiHendouSagaku.Item(i, 0).Text.Equals("") Then
                    Dim msgParam(0) As MessageParameter

                    msgParam(0) = New MessageParameter
                    msgParam(0).Parameter = "RetsuName"
                    msgParam(0).ChangeString = shtKessanshoKabunushi.ColumnHeaders(i, 3).Caption

                    If UIUtil.ShowMessage(userContext, MessageTokiHendoSagaku, msgParam) = Windows.Forms.DialogResult.No Then

                        Return True

                    Else

                        Return False

                    End If
                End If
            Next

            Return False

        Catch ex As Exception
            '当期変動差額をチェックしている時に例外が発生しました。
            UIUtil.ShowErrorMessage("当期変動差額のチェック処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' Labels and enables the parent form's function keys for this page. The bar is found by the
    ''' name "uclBaseFunction" among the form's direct child controls, so a bar nested inside
    ''' another container is not found and nothing changes.
    ''' </summary>
    Private Sub SetFunctionText()
        Dim form As frmZaiKsInput = DirectCast(ParentForm, frmZaiKsInput)

        For Each c As Control In form.Controls
            If c.Name.Equals("uclBaseFunction") Then
                Dim func As JalnorexFunctionControl = DirectCast(c, JalnorexFunctionControl)
                ' F5 to F8 correspond to the F5KeyDown–F8KeyDown handlers in this class. The
                ' Shift+F5 to Shift+F7 labels are blanked.
                func.F5KeyText = "項目初期"
                func.F5Enabled = True
                func.F6KeyText = "列名変更"
                func.F6Enabled = True
                func.F7KeyText = "金額引用"
                func.F7Enabled = True
                func.F8KeyText = "一括ｸﾘｱ"
                func.F8Enabled = True
                func.F9KeyText = "出力指示"
                func.F9Enabled = True
                func.F10KeyText = "確認へ"
                func.F10Enabled = True
                func.F12KeyText = "終了"
                func.F12Enabled = True
                func.SF5KeyText = String.Empty
                func.SF6KeyText = String.Empty
                func.SF7KeyText = String.Empty
                func.SF12KeyText = "全終了"
            End If
        Next

    End Sub

    ''' <summary>
    ''' データ保持データクラスにデータを設定する
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub GetData()

        ' Writes the page back into the parent's data. The title and checkbox go to the first
        ' M_ZaiKessansho row, then the two custom captions are stored. For rows 0–22 the item name
        ' goes to field 4 and the amounts of sheet columns 2–17 go to fields 5–20. The active
        ' cell's text is committed first so the last edit is included.
        If Not shtKessanshoKabunushi.ActiveCell Is Nothing Then
            shtKessanshoKabunushi.Item(shtKessanshoKabunushi.ActivePosition.Column, shtKessanshoKabunushi.ActivePosition.Row).Text = shtKessanshoKabunushi.ActiveCell.Text
        End If

        Dim form As frmZaiKsInput = DirectCast(ParentForm, frmZaiKsInput)
        Dim userContext As UserContextData = form.UserContext
        Dim zaiKessanshoData As ZaiKessanshoData = form.ResultData.ZaiKessanshoData
        ' The title and the checkbox state go into the first M_ZaiKessansho row, the same row
        ' PageAfterSelect read them from.
        zaiKessanshoData.M_ZaiKessansho(0).KabunushiShihontoHendoKeisanshoTitle = txtTitle.Text
        zaiKessanshoData.M_ZaiKessansho(0).KabunushiShihonInyoKaijoKbn = chkKabunushiShihonInyoKaijoKbn.Checked

        ' This uses the same filter as PageAfterSelect, so view position i again corresponds to
        ' sheet row i.
        m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.RowFilter = "JimushoID = '" & userContext.JimushoID & _
                                                                                "' AND NaibuID = " & userContext.Komonsaki.NaibuID

        ' The captions of header row 3, columns 7 and 8, are persisted here. F6 changes only the
        ' screen.
        zaiKessanshoData.M_ZaiKessansho(0).KabunushiShihonRowName1 = shtKessanshoKabunushi.ColumnHeaders(7, 3).Caption
        zaiKessanshoData.M_ZaiKessansho(0).KabunushiShihonRowName2 = shtKessanshoKabunushi.ColumnHeaders(8, 3).Caption

        'データを設定する
        For i As Integer = 0 To RowLast
            Dim strItem As String
            Dim strA As String
            Dim strB As String
            Dim strC As String
            Dim strD As String
            Dim strE As String
            Dim strF As String
            Dim strG As String
            Dim strH As String
            Dim strI As String
            Dim strJ As String
            Dim strK As String
            Dim strL As String
            Dim strM As String
            Dim strN As String
            Dim strO As String
            Dim strP As String

            ' Names are read from column 0 for rows 0, 1, 21 and 22 and from column 1 otherwise,
            ' mirroring the load. Row 20 therefore saves the fixed text that PageAfterSelect put
            ' there.
            If i = ZeroRow Or i = OneRow Or i = TwentyOneRow Or i = TwentyTwoRow Then        'OneRow,TwentyOneRow,TwentyTwoRowはデータ入力はしない
                strItem = shtKessanshoKabunushi.Item(0, i).Text
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(4) = strItem
            Else
                strItem = shtKessanshoKabunushi.Item(1, i).Text
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(4) = strItem
            End If

            ' Empty cells are stored as 0, and other text is converted with NullReplace.NDec.
            ' Sheet column c goes to field c + 3; for example, column 9 (H) goes to field 12.
            strA = shtKessanshoKabunushi.Item(2, i).Text
            If Not strA.Equals("") Then
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(5) = NullReplace.NDec(strA)
            Else
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(5) = 0
            End If

            strB = shtKessanshoKabunushi.Item(3, i).Text
            If Not strB.Equals("") Then
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(6) = NullReplace.NDec(strB)
            Else
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(6) = 0
            End If

            strC = shtKessanshoKabunushi.Item(4, i).Text
            If Not strC.Equals("") Then
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(7) = NullReplace.NDec(strC)
            Else
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(7) = 0
            End If


            strD = shtKessanshoKabunushi.Item(5, i).Text
            If Not strD.Equals("") Then
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(8) = NullReplace.NDec(strD)
            Else
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(8) = 0
            End If

            strE = shtKessanshoKabunushi.Item(6, i).Text
            If Not strE.Equals("") Then
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(9) = NullReplace.NDec(strE)
            Else
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(9) = 0
            End If

            strF = shtKessanshoKabunushi.Item(7, i).Text
            If Not strF.Equals("") Then
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(10) = NullReplace.NDec(strF)
            Else
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(10) = 0
            End If

            strG = shtKessanshoKabunushi.Item(8, i).Text
            If Not strG.Equals("") Then
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(11) = NullReplace.NDec(strG)
            Else
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(11) = 0
            End If

            strH = shtKessanshoKabunushi.Item(9, i).Text
            If Not strH.Equals("") Then
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(12) = NullReplace.NDec(strH)
            Else
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(12) = 0
            End If

            strI = shtKessanshoKabunushi.Item(10, i).Text
            If Not strI.Equals("") Then
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(13) = NullReplace.NDec(strI)
            Else
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(13) = 0
            End If

            strJ = shtKessanshoKabunushi.Item(11, i).Text
            If Not strJ.Equals("") Then
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(14) = NullReplace.NDec(strJ)
            Else
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(14) = 0
            End If

            strK = shtKessanshoKabunushi.Item(12, i).Text
            If Not strK.Equals("") Then
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(15) = NullReplace.NDec(strK)
            Else
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(15) = 0
            End If

            strL = shtKessanshoKabunushi.Item(13, i).Text
            If Not strL.Equals("") Then
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(16) = NullReplace.NDec(strL)
            Else
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(16) = 0
            End If

            strM = shtKessanshoKabunushi.Item(14, i).Text
            If Not strM.Equals("") Then
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(17) = NullReplace.NDec(strM)
            Else
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(17) = 0
            End If

            strN = shtKessanshoKabunushi.Item(15, i).Text
            If Not strN.Equals("") Then
                ' Field 18 is addressed through HyokaKansanSagakutoGokei (18) and is given the
                ' cell text as it stands.
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(HyokaKansanSagakutoGokei) = strN
            Else
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(HyokaKansanSagakutoGokei) = 0
            End If

            strO = shtKessanshoKabunushi.Item(16, i).Text
            If Not strO.Equals("") Then
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(19) = NullReplace.NDec(strO)
            Else
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(19) = 0
            End If

            strP = shtKessanshoKabunushi.Item(17, i).Text
            If Not strP.Equals("") Then
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(20) = NullReplace.NDec(strP)
            Else
                m_ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.DefaultView.Item(i).Item(20) = 0

            End If

        Next i

    End Sub

    ''' <summary>
    ''' フォントの文字サイズセット
    ''' </summary>
    ''' <param name="value"></param>
    ''' <param name="TargetFont"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetFontSize(ByVal value As String, ByVal TargetFont As System.Drawing.Font) As System.Drawing.Font

        ' Returns a font at which the text measures at most 138 wide on the grid's Graphics. If
        ' the text is wider, the size drops by one point and the check repeats recursively. For
        ' example, a caption measuring 150 at 9 pt is re-measured at 8 pt and returned once it
        ' fits. If the size reaches zero, the Font constructor throws, and the callers' Try blocks
        ' report it.
        Dim g As System.Drawing.Graphics = Drawing.Graphics.FromHwnd(shtKessanshoKabunushi.Handle)

        '文字列の幅を取得する
        Dim w As Single = g.MeasureString(value, TargetFont).Width
        g.Dispose()
        Dim strFont As System.Drawing.Font
        ' Each shrink step creates a new Font from the same family name, so style settings of the
        ' incoming font are not carried over.
        If w > 138 Then
            TargetFont = New Font(TargetFont.Name, TargetFont.SizeInPoints - 1)
            '幅が収まらない時再帰呼び出し
            strFont = SetFontSize(value, TargetFont)
        Else
            strFont = TargetFont
        End If
        Return strFont
    End Function

    ''' <summary>
    ''' Reads sheet column 17 (P, the computed total) at row 14 as a decimal. SagakuSonekiCheck
    ''' passes this value to the parent's SonekiCheck.
    ''' </summary>
    Friend Function GetTokiJunSonekiJunshisanGoukei() As Decimal
        Return NullReplace.NDec(shtKessanshoKabunushi.Item(17, 14).Text)
    End Function

#End Region '内部メソッド

End Class
