' Lets an input screen print or preview reports without going through the print-instruction
' screen. ReportStart narrows the requested output kind to the ones it passes through and stores
' the colour flag in the shared ReportCommonInfo. It then hands the items, together with this
' controller's preview and progress options, to ReportOutput.Execute.
Imports Jalnorex.Ixvorio.Framework.Data

Namespace Jalnorex.Ixvorio.Framework.Report.Engine

    ''' <summary>
    ''' 印刷指示画面を通さずに帳票を出力する（入力画面からの印刷・プレビュー）。
    ''' 出力種類 Print・Pdf・ExcelF はそのまま、その他（財務帳票・閲覧画面など）はプレビューで出す。
    ''' </summary>
    Public Class ReportController

        ''' <summary>呼び出した画面</summary>
        Private ReadOnly m_Owner As Form

        Public Sub New(ByVal owner As Form)
            m_Owner = owner
        End Sub

        ''' <summary>プレビューの画面でPDF出力を選べる場合True</summary>
        Public Property PDFButtonVisible As Boolean = True
        ''' <summary>プレビューの画面にページ一覧を出す場合True</summary>
        Public Property TreeViewVisible As Boolean
        ''' <summary>プレビューの画面に印刷のボタンを出す場合True</summary>
        Public Property PrintButtonVisible As Boolean = True
        ''' <summary>印刷中の取消を受け付ける場合True（この端末では画面のスレッドで印刷する）</summary>
        Public Property isSingleThreadPrintCancel As Boolean
        ''' <summary>出力を別スレッドで行う場合True（この端末では画面のスレッドで行う）</summary>
        Public Property isMultiThreadPrint As Boolean
        ''' <summary>進捗を帳票が自分で進める場合True</summary>
        Public Property isManualProgressPageUp As Boolean
        ''' <summary>サブシステムの参考フォントを使う場合True</summary>
        Public Property IsOriginalFont As Boolean

        ''' <summary>
        ''' 出力情報の帳票を出力する
        ''' </summary>
        ''' <param name="userContext">利用者情報</param>
        ''' <param name="kind">出力種類</param>
        ''' <param name="printKind">印刷の区分</param>
        ''' <param name="isColor">カラーで出力する場合True</param>
        ''' <param name="infos">出力する帳票</param>
        ''' <param name="isShowMaxPage">ページ番号に総ページ数を付ける場合True</param>
        ''' <param name="isDelayPreview">プレビューを帳票の作成後に開く場合True（この端末では常に作成後）</param>
        Public Sub ReportStart(ByVal userContext As UserContextData, ByVal kind As OutputSyurui, ByVal printKind As PrintSyurui, ByVal isColor As Boolean,
                               ByVal infos As OutputInfoCollection, ByVal isShowMaxPage As Boolean, ByVal isDelayPreview As Boolean)
            ' Nothing or an empty collection returns before any shared state changes, so the
            ' previous colour setting stays in place.
            If infos Is Nothing OrElse infos.Count = 0 Then
                Return
            End If
            ' Only Print, Pdf and ExcelF are kept, through the empty Case. For example, Zai, Ao,
            ' Browser and FormAnd2Pdf all become Preview.
            Select Case kind
                Case OutputSyurui.Print, OutputSyurui.Pdf, OutputSyurui.ExcelF
                Case Else
                    kind = OutputSyurui.Preview
            End Select
            ' Set before Execute because PrinterLocalSettings.GetPrintSetting reads this shared
            ' flag. It also stays set for any later run.
            ReportCommonInfo.Instance.Color = isColor
            ' isManualProgressPageUp, PrintButtonVisible and TreeViewVisible map to Execute's
            ' manualProgress, printButtonVisible and pageListVisible.
            ReportOutput.Execute(userContext, infos, kind, isShowMaxPage, isManualProgressPageUp, PrintButtonVisible, TreeViewVisible)
        End Sub

    End Class

End Namespace
