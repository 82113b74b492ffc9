' Defines the layout of a section report that lists aggregation-destination departments grouped by
' OyaBumonCode, with their child departments as detail rows. ReportStart takes the output info
' from OutputInfo.Customize, binds the report to its C_ZaiBumonHaifuShukeiOutput table and resets
' the per-run counters. DataInitialize then binds the group header and fields to table columns.
' Each detail row's Format event uses the shared counters and the previous parent code to show a
' closing rule only under the last row of each parent group. ReportEnd drops the output info
' reference.
Imports System
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.Document
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 部門別任意集計先一覧表のレイアウト定義クラス
''' </summary>
''' <remarks>
''' <para>更新履歴</para>
''' <list type="table">
''' <listheader>
''' <term>日付</term>
''' <description>内容</description>
''' </listheader>
''' <item>
''' <term>2011/05/23</term>
''' <description>新規作成</description>
''' </item>
''' </list>
''' </remarks>
Partial Public Class ZaiBmNinniShukeisakiOutputEdit
    Inherits ZaiFwAREditBase


    '''帳票出力情報
    Private customInfo As ZaiBmHaifuShukeiOutputResultData

    '''明細件数
    Private detailCount As Integer
    '''出力件数（帳票出力している件数）
    Private outputCount As Integer
    '''前行の共通費部門コード
    Private prevKyoTsuhiBumonCode As String
    '''帳票出力対象データ
    Private outputData As CZaiBumonHaifuShukeiOutputData

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' レポート開始処理です。
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>DataViewで設定したレイアウト状態等のオブジェクトの
    ''' プロパティを変更します。</remarks>
    Private Sub ZaiBmNinniShukeisakiOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Try


            ' 出力情報
            customInfo = DirectCast(OutputInfo.Customize, ZaiBmHaifuShukeiOutputResultData)

            '帳票出力対象データのセット
            outputData = customInfo.HaifuShukeiOutputDs
            '任意集計先別配賦集計テーブルをOutputData（帳票データDataTable)へはめる
            Me.DataSource = customInfo.HaifuShukeiOutputDs.C_ZaiBumonHaifuShukeiOutput

            '頁番号の要約設定
            Page.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
            ' Running the PageCount summary over the whole report makes the page-number field show
            ' the total number of pages.
            Page.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount

            '初期化
            detailCount = 0
            ' Counters are reset at the start of each run so that counts left from an earlier run
            ' of the same instance do not carry over.
            outputCount = 0
            prevKyoTsuhiBumonCode = String.Empty

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' データの初期設定処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>GroupHeaderと各フィールドのデータフィールドを設定します</remarks>
    Private Sub ZaiBmNinniShukeisakiOutputEdit_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Me.DataInitialize
        Try
            'GroupHeader１(再表示併）のデータソース設定
            GroupHeader1.DataField = "OyaBumonCode"
            ' The group header breaks whenever OyaBumonCode changes between consecutive rows, so
            ' the bound table must be ordered by that column for each parent to appear as one
            ' group.
            Me.NiniShukeisakiBumonCode.DataField = "OyaBumonCode"
            Me.NiniShukeisakiBumonName.DataField = "OyaBumonName"
            Me.NiniShukeisakiFurigana.DataField = "Furigana"

            Me.ShukeiKoBumonCode.DataField = "KoBumonCode"
            Me.ShukeiKoBumonName.DataField = "KoBumonName"

        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub PageHeader_Format(sender As Object, e As System.EventArgs) Handles PageHeader.Format
        Try
            ' These values come from UserContext rather than from the data source, so every page
            ' header shows the same values.
            KomonsakiID.Value = Me.UserContext.Komonsaki.KomonsakiID
            KomonsakiName.Value = Me.UserContext.Komonsaki.Name

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' When the parent code differs from the previous row's code, the handler counts all table rows
    ''' with that code and restarts the per-group counter. Single quotes are doubled so the value
    ''' can sit inside the Select filter literal. For a parent with 3 rows, outputCount reaches 1, 2
    ''' and 3, and Line4 appears only on the third row. The group must be contiguous; if it is
    ''' split, the count restarts partway through and the rule lands in the wrong place.
    ''' </summary>
    Private Sub Detail_Format1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        '改頁
        If prevKyoTsuhiBumonCode.Equals(NStr(Me.Fields("OyaBumonCode").Value)) = False Then
            '集計先部門コードに紐づく明細数が異なる場合
            detailCount = Me.outputData.C_ZaiBumonHaifuShukeiOutput.Select("OyaBumonCode = '" & NStr(Me.Fields("OyaBumonCode").Value).Replace("'", "''") & "'").Length
            outputCount = 0 '初期化
        End If

        '部門ごとの出力件数カウントアップ
        outputCount = outputCount + 1
        ' The rule is shown when the counted total is zero or when this row is the last one
        ' counted for its parent.
        If (detailCount = 0) OrElse (detailCount = outputCount) Then
            '明細データがない場合は罫線１行出力
            '紐づく済の子部門の出力が全て終わっていれば罫線を１行出力
            Line4.Visible = True
        Else
            ' Rows before the last row of their group are shown without the rule.
            Line4.Visible = False
        End If

        '集計先部門コードを取得
        prevKyoTsuhiBumonCode = NStr(Me.Fields("OyaBumonCode").Value)
    End Sub


    ''' <summary>
    ''' レポート終了処理です。
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>出力対象データにnullをセットします。</remarks>
    Private Sub ZaiBmNinniShukeisakiOutputEdit_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportEnd
        ' Clearing the reference after the report ends releases the output info.
        Try

            '出力対象(帳票データ)にnullをセット
            customInfo = Nothing

        Catch ex As Exception
            Throw
        End Try
    End Sub
End Class
