' Shows the business-analysis report list as one page inside a frmZaiFw2PrintStyleInput parent,
' with report names in column 0 and output on/off checkboxes in column 1. Load must run first: it
' fetches the shared output style data from the parent, builds the ordered report keys, sizes the
' sheet and fills column 0 with names looked up through the report gateway. PageAfterSelect copies
' the output flags from the first output style row into column 1, and GetData (via PageSave, which
' PageBeforeSelect calls when the page is left) copies them back into that same row, so other
' pages see the latest choices. The row of each report depends on the industry: the
' general-industry monthly P&L row is inserted at index 8 only when isNeedRengetsuSoneikihyo is
' set, and every later row then moves down by one in all three methods. Key handling moves focus
' between the confirm button and the sheet with Tab, Shift+Tab and Shift+Enter.
Option Explicit On
Option Strict On
Imports Jalnorex.Ixvorio.Framework.Data.FwkConst
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.Core.ServiceGateway
Imports GrapeCity.Win.ElTabelle

''' <summary>経営分析資料出力帳表一覧を表す画面</summary>
''' <remarks>出力する帳表を選択する画面
''' ※ページ担当画面
''' </remarks>
<ClassVersionAttribute("1.8.50")> _
Public Class frmZaiFw2KeieiBunsekiOutputList

#Region "定数宣言"

    '経営分析
    Private Const KbKeieiBunseki As String = "KbKeieiBunseki"
    '営業内容調べ
    Private Const KbEigyoNaiyoShirabe As String = "KbEigyoNaiyoShirabe"
    '経営内容調べ
    Private Const KbKeieiNaiyoShirabe As String = "KbKeieiNaiyoShirabe"
    '資金繰時事項入力表１
    Private Const KbShikinguriJikokinyu1 As String = "KbShikinguriJikokinyu1"
    '資金繰時事項入力表２
    Private Const KbShikinguriJikokinyu2 As String = "KbShikinguriJikokinyu2"
    '月次・累計・現金利益
    Private Const KbRengetsuGenkaiRieki As String = "KbRengetsuGenkaiRieki"
    '月次損益経年比較
    Private Const KbGokiHikakuGenkaiRieki As String = "KbGokiHikakuGenkaiRieki"
    '5期予算BS・PL
    Private Const KbYoyakuGokiBSPL As String = "KbYoyakuGokiBSPL"

    '月別損益状況
    Private Const KbRengetsuSonnekihyo As String = "KbRengetsuSonnekihyo"
    '分析のポイント
    Private Const KbHikakuSonnekiBunkiten As String = "KbHikakuSonnekiBunkiten"
    '業績推移
    Private Const KbGyosekiSuii As String = "KbGyosekiSuii"
    '決算期BS・PL構成比率
    Private Const KbBsPlKosei As String = "KbBsPlKosei"
    '3期比較BS構成比率
    Private Const KbSankiHikakuBsKosei As String = "KbSankiHikakuBsKosei"
    '3期比較PL構成比率
    Private Const KbSankiHikakuPlKosei As String = "KbSankiHikakuPlKosei"
    'Z-Chart
    Private Const KbZChart As String = "KbZChart"
    '3期月別試算表
    Private Const KbSankiTsukibetsu As String = "KbSankiTsukibetsu"
    '5期売上高経常利益率・売上高総利益率
    Private Const KbGokiUriageRiekiKankei As String = "KbGokiUriageRiekiKankei"

#End Region

#Region "変数宣言"

    '出力スタイルデータ
    Private outputStyleData As ZaiOutputStyleData

    '出力スタイルデータ
    Private rowOutputStyleData As ZaiOutputStyleData.M_ZaiOutputStyleRow

    '残り行数を減算処理するフラグ
    Private isNeedRengetsuSoneikihyo As Boolean = False

#End Region

    '-----------------------------------------------------------------------------------------------------
#Region "画面プロパティ"
#End Region
    '-----------------------------------------------------------------------------------------------------

    '-----------------------------------------------------------------------------------------------------
#Region "初期処理"

    ''' <summary>Loadイベント</summary>
    ''' <remarks>初期処理を行う
    ''' </remarks>
    Private Sub frmZaiFw2KeieiBunsekiOutputList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The parent form is cast directly to frmZaiFw2PrintStyleInput, so a different parent type
        ' raises InvalidCastException here. That exception, like any other failure during loading,
        ' goes to the Catch block below, which only shows an error message and leaves the sheet
        ' partly set up.
        Try
            '出力スタイルクラスを取得（すべてのページで共通のデータであるため、
            '他のページで変更を行った場合も常にフォームクラス内の変数で
            '最新の列数を保持しておく。）
            outputStyleData = CType(CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData, ZaiOutputStyleData)

            ' Only the first row of M_ZaiBasicInfo is read for the industry check below, so that
            ' row must already exist when this page loads.
            Dim KbZaiFw2BasicInfo As ZaiBasicInfoData = CType(CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiBasicInfoData, ZaiBasicInfoData)

            ' The order in which keys are added here sets each report's row index in the sheet.
            ' That index must stay in step with the fixed Position rows used in PageAfterSelect
            ' and GetData, so any insertion or reordering must be repeated in all three places.
            Dim KbList As New ArrayList()

            '経営分析
            KbList.Add(KbKeieiBunseki)
            '営業内容調べ
            KbList.Add(KbEigyoNaiyoShirabe)
            '経営内容調べ
            KbList.Add(KbKeieiNaiyoShirabe)
            '資金繰時事項入力表１
            KbList.Add(KbShikinguriJikokinyu1)
            '資金繰時事項入力表２
            KbList.Add(KbShikinguriJikokinyu2)
            '月次・累計・現金利益
            KbList.Add(KbRengetsuGenkaiRieki)
            '月次損益経年比較
            KbList.Add(KbGokiHikakuGenkaiRieki)
            '5期予算BS・PL
            KbList.Add(KbYoyakuGokiBSPL)

            '業種により月次損益状況が異なるため分離代入する

            If ZaiFw2BasicInfoUtility.IsMatchGyoshu(KbZaiFw2BasicInfo.M_ZaiBasicInfo(0), ZaiFw2BasicInfoUtility.GyoshuType.Ippan) Then
                ' Only the general (Ippan) industry gets this row, at index 8. The list is then 17
                ' keys long instead of 16.
                KbList.Add(KbRengetsuSonnekihyo)
                ' The flag starts False and is only ever set here. PageAfterSelect and GetData
                ' both read it to decide whether row 8 exists and whether the later rows shift
                ' down by one.
                isNeedRengetsuSoneikihyo = True
            End If

            '分析のポイント
            KbList.Add(KbHikakuSonnekiBunkiten)
            '業績推移
            KbList.Add(KbGyosekiSuii)
            '決算期BS・PL構成比率
            KbList.Add(KbBsPlKosei)
            '3期比較BS構成比率
            KbList.Add(KbSankiHikakuBsKosei)
            '3期比較PL構成比率
            KbList.Add(KbSankiHikakuPlKosei)
            'Z-Chart
            KbList.Add(KbZChart)
            '3期月別試算表
            KbList.Add(KbSankiTsukibetsu)
            '5期売上高経常利益率・売上高総利益率
            KbList.Add(KbGokiUriageRiekiKankei)

            '帳票一覧シート設定の初期処理を行う
            shtKeieiBunsekiOutputList.MaxRows = KbList.Count
            shtKeieiBunsekiOutputList.Controller.InitCell()
            ' The user context comes from the parent cast as TreeInputBase2, and the full key list
            ' goes to the gateway in one call so that all report names are fetched together.
            Dim dsReports As Jalnorex.Ixvorio.Framework.Data.PrintShijiResultData = New FwkPrintShijiLogicGW().GetReportList(CType(Me.ParentForm, TreeInputBase2).UserContext, KbList)

            ' Row Pos of the sheet takes FormName from row Pos of the first result table. This
            ' relies on the gateway returning at least KbList.Count rows in the same order as the
            ' keys; if it returns fewer, Rows(Pos) throws and the Catch below reports it.
            For Pos As Integer = 0 To KbList.Count - 1
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(0, Pos), dsReports.ReportList.Tables(0).Rows(Pos)("FormName"))
            Next

        Catch ex As Exception
            ' The error is shown but not rethrown, so the page can stay open with an empty or
            ' partly filled list.
            UIUtil.ShowErrorMessage("画面をロードするときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>PageAfterSelectイベント</summary>
    ''' <remarks>ページ遷移後に実行される
    ''' </remarks>
    Protected Overrides Sub PageAfterSelect()
        '業種に応じて行位置をずらすためのインデックス
        Dim intNum As Integer

        ' Runs each time this page is entered. It loads the current flags from the shared style
        ' row into the checkbox column, so changes made on other pages or on earlier visits show
        ' up here.
        Try
            '出力スタイルデータを使用してユーザーコントロールを初期化する

            '前回画面で入力された行数保持している
            If outputStyleData.M_ZaiOutputStyle.Count = 0 Then Exit Sub

            ' The first row is kept in a field so that GetData later writes back into the same row
            ' object that was displayed. If the Exit Sub above was taken, the field stays Nothing
            ' and GetData does nothing.
            rowOutputStyleData = CType(outputStyleData.M_ZaiOutputStyle(0), ZaiOutputStyleData.M_ZaiOutputStyleRow)

            '//	2. 帳表出力区分：「表紙」欄
            If rowOutputStyleData.KbHyoshiOutputKbn Then
                ' Rows 0 to 7 always have the same positions, because those eight keys are always
                ' added first in Load. Column 1 holds the checkbox and column 0 holds the report
                ' name.
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 0), True)

            Else
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 0), False)

            End If

            '//	3. 帳表出力区分：「営業内容調べ」欄
            If rowOutputStyleData.KbEigyoShirabeOutputKbn Then
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 1), True)

            Else
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 1), False)

            End If

            '//	4. 帳表出力区分：「経営内容調べ」欄
            If rowOutputStyleData.KbKeieiShirabeOutputKbn Then
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 2), True)

            Else
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 2), False)

            End If

            '//	5. 帳表出力区分：「資金繰事実1」欄
            If rowOutputStyleData.KbShikinguri1OutputKbn Then
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 3), True)

            Else
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 3), False)

            End If

            '//	6. 帳表出力区分：「資金繰事実2」欄
            If rowOutputStyleData.KbShikinguri2OutputKbn Then
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 4), True)

            Else
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 4), False)

            End If

            '//	7. 帳表出力区分：「月次・累計・現金利益」欄
            If rowOutputStyleData.KbRengetsuGenkaiOutputKbn Then
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 5), True)

            Else
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 5), False)

            End If

            '//	8. 帳表出力区分：「5期現金利益 」欄
            If rowOutputStyleData.Kb5kiGenkaiOutputKbn Then
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 6), True)

            Else
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 6), False)

            End If

            '//	9. 帳表出力区分：「5期予算案」欄
            If rowOutputStyleData.KbYoyaku5kiOutputKbn Then
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 7), True)

            Else
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 7), False)

            End If

            'AccessとExcelで質が異なる部分は前処理状態として残り行数を設定する
            intNum = 0

            '//	10. 帳表出力区分：「月次損益状況（一般業種用)（Access03のみ）」欄
            'IF条件をネストしないようにフラグを作る
            If isNeedRengetsuSoneikihyo Then

                ' KbRengetsuSonnekiOutputKbn is shown only when row 8 exists. For other industries
                ' that flag is never shown here and never changed.
                If rowOutputStyleData.KbRengetsuSonnekiOutputKbn Then
                    shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 8), True)

                Else
                    shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 8), False)

                End If

                ' When the optional row is present, every row after index 7 moves down by one.
                ' intNum carries that shift for the rest of the method.
                intNum = 1

            End If

            '//	 「分析のポイント」欄
            If rowOutputStyleData.KbBunkiGraphOutputKbn Then
                ' Worked example: for the general industry intNum is 1, so this report sits at row
                ' 9 and the last report at row 16 (MaxRows 17). Otherwise intNum is 0, this report
                ' is at row 8 and the last report at row 15 (MaxRows 16).
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 8 + intNum), True)

            Else
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 8 + intNum), False)

            End If

            '//	 帳表出力区分：「業績推移」欄
            If rowOutputStyleData.KbGyosekiGraphOutputKbn Then
                ' The row is 9 + intNum, one below the analysis-point row. The same offset rule
                ' applies to all the remaining rows.
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 9 + intNum), True)

            Else
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 9 + intNum), False)

            End If

            '//	11. 帳表出力区分：「決算期BS・PL構成比率」欄
            If rowOutputStyleData.KbBSPLKoseiGraphOutputKbn Then
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 10 + intNum), True)

            Else
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 10 + intNum), False)

            End If

            '//	13. 帳表出力区分：「3期比較BS構成比率」欄
            If rowOutputStyleData.KbSankiBSGraphOutputKbn Then
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 11 + intNum), True)

            Else
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 11 + intNum), False)

            End If

            '//	12. 帳表出力区分：「3期比較PL構成比率」欄
            If rowOutputStyleData.KbSankiPLGraphOutputKbn Then
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 12 + intNum), True)

            Else
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 12 + intNum), False)

            End If

            '//	14. 帳表出力区分：「Z-Chart」欄
            If rowOutputStyleData.KbZchartGraphOutputKbn Then
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 13 + intNum), True)

            Else
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 13 + intNum), False)

            End If

            '//	 帳表出力区分：「3期月別試算表」欄
            If rowOutputStyleData.KbTsukibetsuGraphOutputKbn Then
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 14 + intNum), True)

            Else
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 14 + intNum), False)

            End If

            '//	15. 帳表出力区分：「5期売上高経常利益率・売上高総利益率」欄
            If rowOutputStyleData.KbGokiGraphOutputKbn Then
                ' The last report row. 15 + intNum always equals MaxRows - 1 as set in Load,
                ' because both depend on the same industry flag.
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 15 + intNum), True)

            Else
                shtKeieiBunsekiOutputList.Controller.SetDBValue(New Position(1, 15 + intNum), False)

            End If
        Catch ex As Exception
            ' An exception here (for example if outputStyleData is still Nothing because Load
            ' failed) is reported, and the flags that were already copied stay in the sheet.
            UIUtil.ShowErrorMessage("他のページから移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>PageBeforeSelectイベント</summary>
    ''' <remarks>ページ情報遷移前に実行される
    ''' </remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try

            ' Saving before the page changes writes the checkbox states into the shared style row,
            ' so the next page and the final output read the current choices.
            PageSave()

        Catch ex As Exception
            ' Save errors are shown to the user and not rethrown.
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function
#End Region


#Region "ボタン押下処理（Click）"

    '「確認」ボタン押下
    ''' <summary>btnAffirmation_Clickイベント</summary>
    ''' <remarks>ページを遷移するか、画面を閉じる
    '''
    ''' </remarks>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try

            ''最終ページだったら確定押下で画面を閉じる
            If Me.IsLastPage Then
                ' On the last page the confirm button closes the whole parent form instead of
                ' moving to another page.
                Me.ParentForm.Close()
            Else
                '//	次ページへ
                MoveNext()
            End If
        Catch ex As Exception
            ' Errors from closing the form or moving to the next page are only shown to the user.
            UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region
    '-----------------------------------------------------------------------------------------------------
#Region "キー押下処理（KeyDown）"

    ''' <summary>確認ボタン上でのキーが押下された時の処理</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>キーが押された時の処理   SHIFT+ENTERの火入れチェック機能追加
    ''' </remarks>
    Private Sub btnAffirmation_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnAffirmation.KeyDown
        Try
            ' Shift+Enter on the confirm button moves the active cell to the bottom-right cell
            ' (last column, last row; with 17 rows that is row 16) and focuses the sheet. This is
            ' the same target that Shift+Tab uses in ProcessDialogKey.
            If e.Shift AndAlso e.KeyCode = Keys.Enter Then
                '2015.03.10 SHIFT+ENTER時火入れ位置の修正 開始
                shtKeieiBunsekiOutputList.ActivePosition = New Position(shtKeieiBunsekiOutputList.MaxColumns - 1, shtKeieiBunsekiOutputList.MaxRows - 1)
                '2015.03.10 SHIFT+ENTER時火入れ位置の修正 終了
                shtKeieiBunsekiOutputList.Select()
                ' Marking the key as handled stops the button from also treating the Enter key as
                ' a click.
                e.Handled = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンでキーが押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "セル通知時処理(CellNotify)"

    ''' <summary>経営分析資料出力一覧シート上でセル通知があった時の処理</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>セル通知処理
    ''' </remarks>
    Private Sub shtKeieiBunsekiOutputList_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.CellNotifyEventArgs) Handles shtKeieiBunsekiOutputList.CellNotify

        'データ更新通知以外抜ける
        If e.Name <> GrapeCity.Win.ElTabelle.CellNotifyEvents.DataValueChanged Then Exit Sub

        ' Only DataValueChanged notifications reach this line. It copies the active cell's value
        ' into the cell that raised the notification, using the column and row from the event's
        ' Position.
        shtKeieiBunsekiOutputList(e.Position.Column, e.Position.Row).Value = Me.shtKeieiBunsekiOutputList.ActiveCell.Value

    End Sub

#End Region


#Region "ページを保存(PageSave)"

    ''' <summary>
    ''' Saving this page means only copying the sheet's checkbox values into the shared style row;
    ''' no other checks or writes happen here.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean

        ' All the work is done in GetData, which can also be called directly as a Friend member.
        GetData()

    End Function


    ''' <summary>
    ''' Reads the checkbox column back into rowOutputStyleData. It uses the same fixed rows and the
    ''' same intNum offset as PageAfterSelect, so each flag comes back from the row where it was
    ''' shown.
    ''' </summary>
    Friend Sub GetData()
        ' rowOutputStyleData is Nothing until PageAfterSelect has found at least one style row. In
        ' that case nothing is written, so leaving the page before it was ever shown keeps the
        ' stored flags unchanged.
        If rowOutputStyleData Is Nothing Then
            Exit Sub
        End If
        '業種に応じて行位置をずらすためのインデックス
        Dim intNum As Integer

        '入力チェックが終わった時点でデータクラス(Data)に設定する
        '出力スタイルデータに値をセットする

        '//	2. 帳表出力区分：「表紙」欄
        If (NBool(shtKeieiBunsekiOutputList.Controller.GetDBValue(New Position(1, 0))) = True) Then
            ' Each cell value passes through NBool and is compared with True. The flag is set True
            ' only on that match and False in every other case.
            rowOutputStyleData.KbHyoshiOutputKbn = True

        Else
            rowOutputStyleData.KbHyoshiOutputKbn = False

        End If


        '//	3. 帳表出力区分：「営業内容調べ」欄
        If (NBool(shtKeieiBunsekiOutputList.Controller.GetDBValue(New Position(1, 1))) = True) Then
            rowOutputStyleData.KbEigyoShirabeOutputKbn = True

        Else
            rowOutputStyleData.KbEigyoShirabeOutputKbn = False

        End If

        '//	4. 帳表出力区分：「経営内容調べ」欄
        If (NBool(shtKeieiBunsekiOutputList.Controller.GetDBValue(New Position(1, 2))) = True) Then
            rowOutputStyleData.KbKeieiShirabeOutputKbn = True

        Else
            rowOutputStyleData.KbKeieiShirabeOutputKbn = False

        End If

        '//	5. 帳表出力区分：「資金繰事実1」欄
        If (NBool(shtKeieiBunsekiOutputList.Controller.GetDBValue(New Position(1, 3))) = True) Then
            rowOutputStyleData.KbShikinguri1OutputKbn = True

        Else
            rowOutputStyleData.KbShikinguri1OutputKbn = False

        End If

        '//	6. 帳表出力区分：「資金繰事実2」欄
        If (NBool(shtKeieiBunsekiOutputList.Controller.GetDBValue(New Position(1, 4))) = True) Then
            rowOutputStyleData.KbShikinguri2OutputKbn = True

        Else
            rowOutputStyleData.KbShikinguri2OutputKbn = False

        End If

        '//	7. 帳表出力区分：「月次・累計・現金利益」欄
        If (NBool(shtKeieiBunsekiOutputList.Controller.GetDBValue(New Position(1, 5))) = True) Then
            rowOutputStyleData.KbRengetsuGenkaiOutputKbn = True

        Else
            rowOutputStyleData.KbRengetsuGenkaiOutputKbn = False

        End If

        '//	8. 帳表出力区分：「5期現金利益 」欄
        If (NBool(shtKeieiBunsekiOutputList.Controller.GetDBValue(New Position(1, 6))) = True) Then
            rowOutputStyleData.Kb5kiGenkaiOutputKbn = True

        Else
            rowOutputStyleData.Kb5kiGenkaiOutputKbn = False

        End If

        '//	9. 帳表出力区分：「5期予算案」欄
        If (NBool(shtKeieiBunsekiOutputList.Controller.GetDBValue(New Position(1, 7))) = True) Then
            rowOutputStyleData.KbYoyaku5kiOutputKbn = True

        Else
            rowOutputStyleData.KbYoyaku5kiOutputKbn = False

        End If

        'AccessとExcelで質が異なる部分は前処理状態として残り行数を設定する
        intNum = 0

        '//	10. 帳表出力区分：「月次損益状況（一般業種用)（Access03のみ）」欄
        'IF条件をネストしないようにフラグを作る
        If isNeedRengetsuSoneikihyo Then

            ' Row 8 is read as the monthly P&L flag only when the general-industry row was added.
            ' Otherwise row 8 belongs to the analysis-point report and is read further down.
            If (NBool(shtKeieiBunsekiOutputList.Controller.GetDBValue(New Position(1, 8))) = True) Then
                rowOutputStyleData.KbRengetsuSonnekiOutputKbn = True

            Else
                rowOutputStyleData.KbRengetsuSonnekiOutputKbn = False

            End If

            ' This applies the same one-row shift as PageAfterSelect, so each later flag is read
            ' from the row it was displayed in.
            intNum = 1
        End If

        '//	 「分析のポイント」欄
        If (NBool(shtKeieiBunsekiOutputList.Controller.GetDBValue(New Position(1, 8 + intNum))) = True) Then
            ' This reads row 8 + intNum, which is 9 for the general industry and 8 otherwise, as
            ' in PageAfterSelect.
            rowOutputStyleData.KbBunkiGraphOutputKbn = True

        Else
            rowOutputStyleData.KbBunkiGraphOutputKbn = False

        End If

        '//	 帳表出力区分：「業績推移」欄
        If (NBool(shtKeieiBunsekiOutputList.Controller.GetDBValue(New Position(1, 9 + intNum))) = True) Then
            rowOutputStyleData.KbGyosekiGraphOutputKbn = True

        Else
            rowOutputStyleData.KbGyosekiGraphOutputKbn = False

        End If

        '//	11. 帳表出力区分：「決算期BS・PL構成比率」欄
        If (NBool(shtKeieiBunsekiOutputList.Controller.GetDBValue(New Position(1, 10 + intNum))) = True) Then
            rowOutputStyleData.KbBSPLKoseiGraphOutputKbn = True

        Else
            rowOutputStyleData.KbBSPLKoseiGraphOutputKbn = False

        End If

        '//	13. 帳表出力区分：「3期比較BS構成比率」欄
        If (NBool(shtKeieiBunsekiOutputList.Controller.GetDBValue(New Position(1, 11 + intNum))) = True) Then
            rowOutputStyleData.KbSankiBSGraphOutputKbn = True

        Else
            rowOutputStyleData.KbSankiBSGraphOutputKbn = False

        End If

        '//	12. 帳表出力区分：「3期比較PL構成比率」欄
        If (NBool(shtKeieiBunsekiOutputList.Controller.GetDBValue(New Position(1, 12 + intNum))) = True) Then
            rowOutputStyleData.KbSankiPLGraphOutputKbn = True

        Else
            rowOutputStyleData.KbSankiPLGraphOutputKbn = False

        End If

        '//	14. 帳表出力区分：「Z-Chart」欄
        If (NBool(shtKeieiBunsekiOutputList.Controller.GetDBValue(New Position(1, 13 + intNum))) = True) Then
            rowOutputStyleData.KbZchartGraphOutputKbn = True

        Else
            rowOutputStyleData.KbZchartGraphOutputKbn = False

        End If

        '//	 帳表出力区分：「3期月別試算表」欄
        If (NBool(shtKeieiBunsekiOutputList.Controller.GetDBValue(New Position(1, 14 + intNum))) = True) Then
            rowOutputStyleData.KbTsukibetsuGraphOutputKbn = True

        Else
            rowOutputStyleData.KbTsukibetsuGraphOutputKbn = False

        End If

        '//	15. 帳表出力区分：「5期売上高経常利益率・売上高総利益率」欄
        If (NBool(shtKeieiBunsekiOutputList.Controller.GetDBValue(New Position(1, 15 + intNum))) = True) Then
            ' The last row read is 15 + intNum, which equals MaxRows - 1 from Load.
            rowOutputStyleData.KbGokiGraphOutputKbn = True

        Else
            ' Every flag is assigned either True or False, so after GetData the row exactly
            ' mirrors the sheet, apart from the monthly P&L flag when its row is absent.
            rowOutputStyleData.KbGokiGraphOutputKbn = False

        End If


    End Sub

#End Region

#Region "画面内のオブジェクトにフォーカスがある時の動作処理"
    ''' <summary>
    ''' 画面内のオブジェクトにフォーカスがある時の動作処理
    ''' </summary>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        '確認ボタンからTabキーの時処理を飛ばす
        If Me.ActiveControl.Name = btnAffirmation.Name _
            AndAlso keyData = Keys.Tab Then
            'Tabキーが押された時の処理
            shtKeieiBunsekiOutputList.ActivePosition = New Position(1, 0)
            ' Tab on the confirm button goes to the first checkbox cell (column 1, row 0), not to
            ' the next control in tab order. Returning True stops the base class from also
            ' handling the key.
            shtKeieiBunsekiOutputList.Select()
            'Trueを返し元の処理を停止する
            Return True
        End If

        '確認ボタンからSHIFT+Tabキーの時処理を飛ばす
        If Me.ActiveControl.Name = btnAffirmation.Name _
                AndAlso keyData = (Keys.Shift Or Keys.Tab) Then
            'Tabキーが押された時の処理
            shtKeieiBunsekiOutputList.ActivePosition = New Position(shtKeieiBunsekiOutputList.MaxColumns - 1, shtKeieiBunsekiOutputList.MaxRows - 1)
            ' Shift+Tab on the confirm button goes to the bottom-right cell (last column, last
            ' row), the same cell that Shift+Enter selects in btnAffirmation_KeyDown. Any other
            ' key or control falls through to the base handling.
            shtKeieiBunsekiOutputList.Select()
            'Trueを返し元の処理を停止する
            Return True
        End If

        'それ以外の時は元の処理
        Return MyBase.ProcessDialogKey(keyData)
    End Function
#End Region

End Class
