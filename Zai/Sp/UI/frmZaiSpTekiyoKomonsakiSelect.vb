' Loads the client list through a business-logic gateway when the form opens, binds it to a grid
' and writes a formatted era-date range into the third column of each row. A key handler then
' keeps the grid's active cell in the first column and limits movement to up and down. Plain Enter
' on the last row passes focus to the selection text box. Grid redraw is turned off while the grid
' is filled and turned back on in Finally.
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.7.0")> _
Public Class frmZaiSpTekiyoKomonsakiSelect
    Inherits KomonsakiSelectBase
#Region "定数"
    '-------------定数------------------------
#End Region

#Region "メンバー変数"
    '-------------メンバー変数----------------
#End Region

#Region "プロパティ"
    '-------------プロパティ------------------
#End Region

#Region "コンストラクタ"
    '-------------コンストラクタ--------------
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
#End Region

#Region "イベント"
    '-------------イベント--------------------
    ''' <summary>
    ''' 起動時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpTekiyoKomonsakiSelect_Load(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                                        Handles MyBase.Load

        ' Any exception during loading shows an error and closes the form, and Finally still turns
        ' redraw back on.
        Try
            Dim resultData As ZaiSpTekiyoKomonsakiSelectResultData
            Dim komonsakiInfoData As CmmKomonsakiInfoData
            Dim kanjiEndYear As JapaneseEra
            Dim kanjiApplyFromYear As JapaneseEra

            ' ビジネスロジックの呼出し
            Dim bizLogic As New ZaiSpTekiyoKomonsakiSelectBusinessLogicGW()
            '顧問先情報取得
            resultData = bizLogic.GetKomonsakiInfo((Me.UserContext))

            'ラベルに法人名をセット
            lblKamokuTaikeiName.Text = resultData.KamokuTaikeiName

            komonsakiInfoData = resultData.KomonsakiInfo

            ' Redraw stays off while the grid is bound and filled, so the grid does not repaint
            ' after each change; the Finally block restores it even on failure.
            shtKomonsakiList.Redraw = False

            'GrapeCity Referenceに書いてあるDataBindingをするやり方に変更
            KomonsakiDataset = komonsakiInfoData
            ' The first table is renamed before the next lines look it up by this name; without
            ' the rename those lookups would find no table.
            KomonsakiDataset.Tables(0).TableName = "KomonsakiList"
            KomonsakiDataset.Tables("KomonsakiList").Columns.Add("FromBasicJigyoNendo", GetType(Date))
            KomonsakiDataset.Tables("KomonsakiList").Columns.Add("ToBasicJigyoNendo", GetType(Date))
            shtKomonsakiList.DataMember = String.Empty
            '             ---データマッピング
            shtKomonsakiList.Columns(0).DataField = "KomonsakiID"
            shtKomonsakiList.Columns(1).DataField = "HyojiName"
            KomonsakiDataview = KomonsakiDataset.Tables("KomonsakiList").DefaultView

            '表示用 ビュー
            shtKomonsakiList.DataBindingMode = GrapeCity.Win.ElTabelle.DataBindingMode.Bind
            shtKomonsakiList.DataSource = komonsakiInfoData.M_CmmKomonsakiInfo.DefaultView

            '2013/1/10 データバインドの後、InitSheetを呼ばないとロックをかけるコントロールが選択された時に落ちる
            Me.shtKomonsakiList.Controller.InitSheet()

            shtKomonsakiList.Columns(0).AlignHorizontal = GrapeCity.Win.ElTabelle.AlignHorizontal.Center
            shtKomonsakiList.Columns(2).AlignHorizontal = GrapeCity.Win.ElTabelle.AlignHorizontal.Center

            '2015/4/13 No.15-0192  【複数年度組織対応】 Sta↓
            Dim dateUtility = New DateUtil()
            Dim i As Integer = 0
            ' The counter i assumes that grid row i shows the i-th table row, so each range text
            ' lands on the matching client only while the bound view keeps the table's order.
            For Each kmsk In komonsakiInfoData.M_CmmKomonsakiInfo
                kanjiApplyFromYear = dateUtility.ToJapaneseEra(kmsk.FromJigyoNendo)
                kanjiEndYear = dateUtility.ToJapaneseEra(kmsk.ToJigyoNendo)

                ' Each era date is written as symbol, year, month and day joined by dots, and the
                ' start and end are joined by a wave dash, e.g. X5.4.1～X6.3.31, where X stands for
                ' each era's Symbol.
                shtKomonsakiList(2, i).Text = _
                    String.Format("{0}{1}.{2}.{3}～{4}{5}.{6}.{7}", kanjiApplyFromYear.Symbol, _
                                                                         kanjiApplyFromYear.Year, _
                                                                         kanjiApplyFromYear.Month, _
                                                                         kanjiApplyFromYear.Day, _
                                                                         kanjiEndYear.Symbol, _
                                                                         kanjiEndYear.Year, _
                                                                         kanjiEndYear.Month, _
                                                                         kanjiEndYear.Day)
                i += 1
            Next
            '2015/4/13 No.15-0192  【複数年度組織対応】 End↑
            shtKomonsakiList.Controller.IsFocusMoveOnEnter = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面起動時に例外が発生しました。", ex, Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Hand, False)
            Me.CloseMe()
        Finally
            shtKomonsakiList.Redraw = True
        End Try


    End Sub

    Private Sub shtKomonsakiList_KeyDown(ByVal sender As Object, _
                                ByVal e As System.Windows.Forms.KeyEventArgs) _
                                                     Handles shtKomonsakiList.KeyDown
        'アクティブセル位置取得
        Dim activePosition = shtKomonsakiList.ActivePosition
        Dim iRow As Integer = activePosition.Row

        ' Left and Right are swallowed, so the active cell never moves sideways.
        If e.KeyCode = Keys.Left OrElse e.KeyCode = Keys.Right Then
            e.Handled = True
        ElseIf e.KeyCode = Keys.Up AndAlso 0 < iRow Then
            shtKomonsakiList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, iRow - 1)
            e.Handled = True
        ElseIf e.KeyCode = Keys.Down AndAlso iRow < shtKomonsakiList.MaxRows - 1 Then
            shtKomonsakiList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, iRow + 1)
            e.Handled = True
        ElseIf e.KeyCode = Keys.Enter Then
            If e.Shift AndAlso 0 < iRow Then
                shtKomonsakiList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, iRow - 1)

            ElseIf e.Shift = False Then
                If iRow < shtKomonsakiList.MaxRows - 1 Then
                    shtKomonsakiList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, iRow + 1)
                Else
                    txtKomonsakiSelect.Focus()
                End If
            End If
        End If

    End Sub

#End Region

End Class
