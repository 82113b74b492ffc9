' Shows indirect-cost check results from a CZaiCheckKansetsuhiData set as a warning list and lets
' the user answer yes or no. The caller assigns CheckKansetsuhiData before the form loads. The
' load handler then calls InitData, which fills the sheet with one coloured, merged header row per
' check kind, followed by that kind's detail rows. At the same time it builds a tab-separated text
' copy in clipBorddata. Ctrl+C copies that text, Page Up/Down and the mouse wheel scroll the
' sheet, the Yes and No buttons set DialogResult, and the form disposes the data set when it
' closes.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
<Library.Attribute.ClassVersionAttribute("11.0.0")> _
Public Class frmZaiFwKansetsuhiWarningList

#Region "  定数定義  "
   ''' <summary>
   ''' Header messages chosen by CheckKbn in InitData: 0, 1 and 2 select msgData0, msgData1 and
   ''' msgData2.
   ''' </summary>
   Private Const msgData0 As String = "未配賦の間接費があります。"
   Private Const msgData1 As String = "資産科目、売上科目に間接費が設定された仕訳があります。"
   Private Const msgData2 As String = "勘定科目の開始残高とプロジェクトの合計開始残高が一致しません。"

   ''' <summary>
   ''' One colour per CheckKbn. It is applied to column 0 of a group's header row and of each of its
   ''' detail rows, so the group reads as one coloured band.
   ''' </summary>
   Private colorPattern0 As Color = Color.FromArgb(220, 210, 255)
   Private colorPattern1 As Color = Color.FromArgb(216, 228, 248)
   Private colorPattern2 As Color = Color.FromArgb(171, 202, 192)

#End Region

#Region "  変数定義  "
   Private checkKansetsuhi As CZaiCheckKansetsuhiData
   ''' <summary>
   ''' Text rebuilt by InitData in sheet order; Ctrl+C copies all of it, whatever the sheet
   ''' selection is.
   ''' </summary>
   Private clipBorddata As New Text.StringBuilder
#End Region

#Region "  プロパティ  "
   Public Property CheckKansetsuhiData() As CZaiCheckKansetsuhiData
      Get
         Return checkKansetsuhi
      End Get
      Set(ByVal Value As CZaiCheckKansetsuhiData)
         ' Must be set before the form loads, because InitData reads it during Load; the form
         ' disposes the object when it closes.
         checkKansetsuhi = Value
      End Set
   End Property
#End Region

#Region "  コンストラクタ  "
   Public Sub New()
      MyBase.New()

      'この呼び出しは、Windows フォーム デザイナで必要です。
      InitializeComponent()

   End Sub
#End Region

#Region "  イベントハンドラ  "
   ''' <summary>
   ''' 間接費警告リストのフォームロード時の処理
   ''' </summary>
   Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      Try
         ' 画面初期処理
         InitData()

         ' ビープ音を鳴らす
         UIUtil.JalnorexBeep()
      Catch ex As Exception
         UIUtil.ShowErrorMessage("間接費警告リストのフォームロード時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
      End Try
   End Sub

   ''' <summary>
   ''' 間接費警告リストのフォームクローズ時の処理
   ''' </summary>
   Private Sub frmZaiFwKansetsuhiWarningList_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
      Try
         ' フォームクローズ
         checkKansetsuhi.Dispose()
      Catch ex As Exception
         UIUtil.ShowErrorMessage("間接費警告リストのフォームクローズ時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
      End Try
   End Sub

   ''' <summary>
   ''' 間接費警告リストのキー押下時の処理
   ''' </summary>
   Private Sub frmZaiFwKansetsuhiWarningList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
      Try
         Dim visibleRowCount As Integer
         Dim sheetVisibleRowCount As Integer
         With shtWarningList
            If e.KeyCode = System.Windows.Forms.Keys.PageDown Then
               ' Page size is the number of rows now visible; e.g. TopLeft row 0 and BottomRight
               ' row 9 give 10, so the new top row becomes 10.
               sheetVisibleRowCount = (.BottomRight.Row - .TopLeft.Row) + 1
               visibleRowCount = (.TopLeft.Row + sheetVisibleRowCount)
               ' Clamp so the last page stays full: with MaxRows 25 and 10 visible rows, a
               ' computed top of 20 becomes 15.
               If (visibleRowCount > (.MaxRows - sheetVisibleRowCount)) Then visibleRowCount = (.MaxRows - sheetVisibleRowCount)
               .TopLeft = New GrapeCity.Win.ElTabelle.Position(0, visibleRowCount)

               ' Marking the key handled stops any default Page Down handling from acting on it as
               ' well.
               e.Handled = True
            ElseIf e.KeyCode = System.Windows.Forms.Keys.PageUp Then
               sheetVisibleRowCount = (.BottomRight.Row - .TopLeft.Row) + 1
               visibleRowCount = (.TopLeft.Row - sheetVisibleRowCount)
               ' Clamp at the first row, e.g. top 4 with 10 visible rows gives -6, which becomes
               ' 0.
               If (visibleRowCount < 0) Then visibleRowCount = 0
               .TopLeft = New GrapeCity.Win.ElTabelle.Position(0, visibleRowCount)


               e.Handled = True
            ElseIf e.KeyCode = System.Windows.Forms.Keys.C AndAlso e.Control Then
               ' Copies the prebuilt text of the whole list: header messages as lines of their own
               ' and detail rows as tab-prefixed fields.
               Clipboard.SetDataObject(clipBorddata.ToString)
            End If
         End With
      Catch ex As Exception
         UIUtil.ShowErrorMessage("間接費警告リストのキー押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
      End Try
   End Sub

   ''' <summary>
   ''' 間接費警告リストのマウスホイールの処理
   ''' </summary>
   Private Sub frmZaiFwKansetsuhiWarningList_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
      Try
         ' マウスカーソルが各シートコントロール上にあればホイールによるスクロールを行う
         If UIUtil.IsMouseOnControl(shtWarningList) Then
            UIUtil.MouseWheelScroll(shtWarningList, e.Delta)
         End If
      Catch ex As Exception
         UIUtil.ShowErrorMessage("間接費警告リストのマウスホイールの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
      End Try
   End Sub

   ''' <summary>
   ''' ヘルプリンク押下時の処理
   ''' </summary>
   Private Sub llbHelp_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llbHelp.LinkClicked
      Try
         ' Opens topic ZaiPjCk.htm in Zai.chm under the help path, anchored to the link label.
         HelpController.Instance.ShowHelp(llbHelp, PathInfo.GetHelpChmPath(False) + "Zai.chm", "ZaiPjCk.htm")
      Catch ex As Exception
         UIUtil.ShowErrorMessage("ヘルプリンク押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
      End Try
   End Sub

   ''' <summary>
   ''' はいボタン押下時の処理
   ''' </summary>
   Private Sub btnYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYes.Click
      Try
         ' フォームをYes側で閉じる
         Me.DialogResult = System.Windows.Forms.DialogResult.Yes
      Catch ex As Exception
         UIUtil.ShowErrorMessage("間接費警告リストのボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
      End Try
   End Sub

   ''' <summary>
   ''' いいえボタン押下時の処理
   ''' </summary>
   Private Sub btnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click
      Try
         ' フォームをNo側で閉じる
         Me.DialogResult = System.Windows.Forms.DialogResult.No
      Catch ex As Exception
         UIUtil.ShowErrorMessage("間接費警告リストのボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
      End Try
   End Sub
#End Region

#Region "  独自メソッド  "

   Private Sub InitData()

      ''シートの再描画をさせない
      With Me.shtWarningList
         ' Redraw stays off while cells, merges and colours are set, and is switched back on at
         ' the end.
         .Redraw = False

         Dim msgRowCount As Integer
         ' Counts how many of the three check kinds have at least one row, since each needs one
         ' header row. E.g. three rows of kind 0 and two of kind 2 give 2, so MaxRows becomes 5 +
         ' 2 = 7.
         For checkKbnIdx As Integer = 0 To 2
            If NullReplace.NInt(CheckKansetsuhiData.C_ZaiCheckKansetsuhi.Compute("count(CheckKbn)", String.Format("CheckKbn={0}", checkKbnIdx))) <> 0 Then
               msgRowCount = msgRowCount + 1
            End If
         Next

         '表示するデータの行数を指定
         .MaxRows = (CheckKansetsuhiData.C_ZaiCheckKansetsuhi.Rows.Count + msgRowCount)
         '列数を指定
         .MaxColumns = 7

         'セルの初期化
         shtWarningList.Controller.InitCell()

         Const BREAK_TIMING_INIT As String = ""
         ' Emptying the buffer stops text from an earlier fill being copied again.
         clipBorddata.Length = 0

         '初期化
         Dim breakTiming As String = BREAK_TIMING_INIT
         Dim rowIdx As Integer = 0I
         For Each row As CZaiCheckKansetsuhiData.C_ZaiCheckKansetsuhiRow In CheckKansetsuhiData.C_ZaiCheckKansetsuhi

            '警告内容ごとの行
            If row.CheckKbn <> breakTiming Then
               ' A header row is added whenever CheckKbn differs from the previous row's. Rows
               ' must therefore arrive grouped by CheckKbn for the headers to fit the rows
               ' reserved in MaxRows. Each header spans all seven columns.
               .Merge(New GrapeCity.Win.ElTabelle.Range(0, rowIdx, 6, rowIdx))
               Select Case row.CheckKbn
                  Case "0"
                     .Cells(0, rowIdx).Value = msgData0  '未配賦の間接費があります。
                     Me.shtWarningList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(0, rowIdx), colorPattern0)
                  Case "1"
                     .Cells(0, rowIdx).Value = msgData1  '資産科目、売上科目に間接費が設定された仕訳があります。
                     Me.shtWarningList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(0, rowIdx), colorPattern1)
                  Case "2"
                     .Cells(0, rowIdx).Value = msgData2  '勘定科目の開始残高とプロジェクトの合計開始残高が一致しません。
                     Me.shtWarningList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(0, rowIdx), colorPattern2)
               End Select
               ' The header message enters the clipboard text as its own CRLF-terminated line.
               clipBorddata.Append(CStr(.Cells(0, rowIdx).Value) & Constants.vbCrLf)
               rowIdx = rowIdx + 1
               ' Remembering the kind lets later rows of the same kind skip the header.
               breakTiming = row.CheckKbn
            End If

            '警告内容の下の行
            Select Case row.CheckKbn
               Case "0"
                  Me.shtWarningList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(0, rowIdx), colorPattern0)
                  .Cells(1, rowIdx).Value = row.BumonCode            '部門コード（発生）
                  .Cells(2, rowIdx).Value = row.BumonName            '部門名（発生）
                  .Cells(3, rowIdx).Value = row.KiKbn                '期(間接費発生)
                  .Cells(4, rowIdx).Value = row.Tsuki                '月(間接費発生)
                  .Cells(5, rowIdx).Value = row.KamokuCodeChar       '科目コード
                  .Cells(6, rowIdx).Value = row.HyojiName            '科目名
                  ' Each field is preceded by a tab ({7}) and the line ends with CRLF ({6}). The
                  ' text therefore lines up under sheet columns 1 to 6, with column 0 left empty.
                  clipBorddata.AppendFormat("{7}{0}{7}{1}{7}{2}{7}{3}{7}{4}{7}{5}{6}", row.BumonCode, row.BumonName, row.KiKbn, row.Tsuki, row.KamokuCodeChar, row.HyojiName, Constants.vbCrLf, Constants.vbTab)
               Case "1"
                  Me.shtWarningList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(0, rowIdx), colorPattern1)
                  .Cells(1, rowIdx).Value = row.BumonCode            '部門コード（配賦）
                  .Cells(2, rowIdx).Value = row.BumonName            '部門名（配賦）
                  .Cells(3, rowIdx).Value = row.KiKbn                '期(間接費発生)
                  .Cells(4, rowIdx).Value = row.Tsuki                '月(間接費発生)
                  .Cells(5, rowIdx).Value = row.KamokuCodeChar       '科目コード
                  .Cells(6, rowIdx).Value = row.HyojiName            '科目名
                  clipBorddata.AppendFormat("{7}{0}{7}{1}{7}{2}{7}{3}{7}{4}{7}{5}{6}", row.BumonCode, row.BumonName, row.KiKbn, row.Tsuki, row.KamokuCodeChar, row.HyojiName, Constants.vbCrLf, Constants.vbTab)
               Case "2"
                  Me.shtWarningList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(0, rowIdx), colorPattern2)
                  .Cells(1, rowIdx).Value = row.KamokuCodeChar       '科目コード
                  .Cells(2, rowIdx).Value = row.HyojiName            '科目名
                  ' Kind 2 rows show two balances instead of department and period. Columns 3 to 5
                  ' are merged for the account's opening balance, and column 6 holds the projects'
                  ' total opening balance.
                  .Merge(New GrapeCity.Win.ElTabelle.Range(3, rowIdx, 5, rowIdx))
                  .Cells(3, rowIdx).AlignHorizontal = GrapeCity.Win.ElTabelle.AlignHorizontal.Right
                  ' Right-aligned, thousands-separated and padded to 13 characters, e.g. -1234567
                  ' becomes three spaces and then -1,234,567.
                  .Cells(3, rowIdx).Value = String.Format("{0,13:#,##0}", row.MiseikojiKishuZandaka)
                  If row.MiseikojiKishuZandaka < 0 Then
                     .Cells(3, rowIdx).ForeColor = Drawing.Color.Red
                  End If
                  .Cells(6, rowIdx).AlignHorizontal = GrapeCity.Win.ElTabelle.AlignHorizontal.Right
                  ' Same 13-character formatting as the account balance, with red text when the
                  ' total is negative.
                  .Cells(6, rowIdx).Value = String.Format("{0,13:#,##0}", row.ProjectSummryZandaka)
                  If row.ProjectSummryZandaka < 0 Then
                     .Cells(6, rowIdx).ForeColor = Drawing.Color.Red
                  End If
                  ' The clipboard text takes the balances as they are, not the padded and
                  ' separated strings shown in the sheet.
                  clipBorddata.AppendFormat("{5}{0}{5}{1}{5}{2}{5}{3}{4}", row.KamokuCodeChar, row.HyojiName, row.MiseikojiKishuZandaka, row.ProjectSummryZandaka, Constants.vbCrLf, Constants.vbTab)
            End Select
            ' Each data row takes one sheet row, placed after any header row added for it.
            rowIdx = rowIdx + 1
         Next
         ' Sheet protection is turned on only after every cell has been written.
         .Protect = True

         ''シートの再描画を可能にする
         .Redraw = True
      End With
   End Sub
#End Region

End Class
