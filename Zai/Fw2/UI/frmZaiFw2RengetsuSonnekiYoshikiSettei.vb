' Edits four print settings whose fields begin with RengetsuPL, moving them between radio buttons
' on one tree page and the first row of the style data taken from the parent input form. Load
' fetches that style data. Each time the page is shown, PageAfterSelect copies the first row into
' the buttons. When the page is left, PageBeforeSelect calls PageSave, which writes the buttons
' back through GetData. Each setting is stored as a one-character code string.
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersion("1.8.50")> _
Public Class frmZaiFw2RengetsuSonnekiYoshikiSettei
    Inherits Framework.UI.TreePageBase2

    '決算仕訳含まない
    Private Const KessanShiwakekbnFukumanai As String = "0"
    '決算仕訳含む    
    Private Const KessanShiwakeKbnFukumu As String = "1"

    '予約印刷出力単位 円
    Private Const TanniKbnEn As String = "0"
    '予約印刷出力単位 千円(前期累計)
    Private Const TanniKbnSenenRuikei As String = "1"
    '予約印刷出力単位 千円(月平均)
    Private Const TanniKbnSenenHeikin As String = "2"

    '製造原価報告書の構成比の分母 売上高計
    Private Const KoseihiBunboJunUriagedaka As String = "0"
    '製造原価報告書の構成比の分母 報告書合計
    Private Const KoseihiBunboHokokushoGokei As String = "1"

    '決算月の金額の出力 別枠で出力
    Private Const KessanKingakuOutputBetsuwaku As String = "0"
    Private Const KessanKingakuOutput12Kagetsu As String = "1"

    ''' <summary>
    ''' Set in Load from the parent form; if the parent is not a frmZaiFw2PrintStyleInput, the
    ''' DirectCast throws and this stays Nothing, so PageAfterSelect fails on Count and shows its
    ''' own error message.
    ''' </summary>
    Private outputStyleData As Zai.Fw.Data.ZaiOutputStyleData
    ''' <summary>
    ''' The row being edited; it stays Nothing as long as the style table is empty whenever
    ''' PageAfterSelect runs.
    ''' </summary>
    Private rowOutputStyleData As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmZaiFw2RengetsuSonnekiYoshikiSettei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            '分割パラメータを読み込み
            outputStyleData = DirectCast(ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

        Catch ex As Exception
            ' The error is shown and not rethrown, so the page still opens with outputStyleData
            ' unset.
            UIUtil.ShowErrorMessage("画面をロードするときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Protected Overrides Sub PageAfterSelect()
        Try
            ' outDataが存在する場合
            If outputStyleData.M_ZaiOutputStyle.Count <> 0 Then
                ' Only the first style row is shown and edited. rowOutputStyleData is assigned
                ' only here; until then GetData writes nothing.
                rowOutputStyleData = outputStyleData.M_ZaiOutputStyle(0)

                '表示処理（部分）
                '予約印刷時の決算仕訳
                If rowOutputStyleData.RengetsuPLPrintYoyakuKessanShiwakeKbn = KessanShiwakeKbnFukumu Then
                    ' Code "1" checks option 0 and anything else checks option 1, so the button
                    ' numbers run opposite to the stored codes; GetData reverses this, so option 1
                    ' saves "0".
                    Me.optRengetsuPLPrintYoyakuKessanShiwakeKbn0.Checked = True
                Else
                    Me.optRengetsuPLPrintYoyakuKessanShiwakeKbn1.Checked = True
                End If
                '予約印刷時の出力単位
                If rowOutputStyleData.RengetsuPLPrintYoyakuTanniKbn = TanniKbnEn Then
                    ' Code "0" checks option 0 and "1" checks option 1; any other value, including
                    ' an empty string, falls through to option 2, which GetData then saves as "2".
                    Me.optRengetsuPLPrintYoyakuTanniKbn0.Checked = True
                ElseIf rowOutputStyleData.RengetsuPLPrintYoyakuTanniKbn = TanniKbnSenenRuikei Then
                    Me.optRengetsuPLPrintYoyakuTanniKbn1.Checked = True
                Else
                    Me.optRengetsuPLPrintYoyakuTanniKbn2.Checked = True
                End If
                '製造原価報告書の構成比の分母
                If rowOutputStyleData.RengetsuPLSeizoGenkaKoseihiBunbo = KoseihiBunboHokokushoGokei Then
                    ' Only "1" selects option 1; every other stored value shows option 0 and is
                    ' written back as "0" when the page is left.
                    Me.optRengetsuPLSeizoGenkaKoseihiBunbo1.Checked = True
                Else
                    Me.optRengetsuPLSeizoGenkaKoseihiBunbo0.Checked = True
                End If
                '決算月の金額の出力
                If rowOutputStyleData.RengetsuPLKessanKingakuOutput = KessanKingakuOutput12Kagetsu Then
                    ' Same pattern: only "1" selects option 1, and an unknown value is shown as
                    ' option 0, which saves as "0".
                    Me.optRengetsuPLKessanKingakuOutput1.Checked = True
                Else
                    Me.optRengetsuPLKessanKingakuOutput0.Checked = True
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("他のページから移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' Writes the buttons into the row before another page is shown; an exception is
            ' reported in a message rather than rethrown.
            PageSave()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            ' On the last page, the confirm button closes the parent form instead of advancing to
            ' the next page.
            If Me.IsLastPage Then
                ParentForm.Close()
            Else
                MoveNext()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Protected Overrides Function PageSave() As Boolean
        ' Delegates to GetData, the only place where the buttons are written back to the row.
        GetData()
    End Function

    '-------------------------------------------------------------------------------
    ' <summary>
    ' 入力情報の取得
    ' </summary>
    '-------------------------------------------------------------------------------
    Friend Sub GetData()
        If rowOutputStyleData Is Nothing Then
            Exit Sub
        End If
        '予約印刷時の決算仕訳
        If Me.optRengetsuPLPrintYoyakuKessanShiwakeKbn1.Checked Then
            rowOutputStyleData.RengetsuPLPrintYoyakuKessanShiwakeKbn = KessanShiwakekbnFukumanai
        Else
            rowOutputStyleData.RengetsuPLPrintYoyakuKessanShiwakeKbn = KessanShiwakeKbnFukumu
        End If

        '予約印刷時の出力単位
        If Me.optRengetsuPLPrintYoyakuTanniKbn0.Checked Then
            rowOutputStyleData.RengetsuPLPrintYoyakuTanniKbn = TanniKbnEn
        ElseIf Me.optRengetsuPLPrintYoyakuTanniKbn1.Checked Then
            rowOutputStyleData.RengetsuPLPrintYoyakuTanniKbn = TanniKbnSenenRuikei
        Else
            rowOutputStyleData.RengetsuPLPrintYoyakuTanniKbn = TanniKbnSenenHeikin
        End If

        '製造原価報告書の構成比の分母
        If Me.optRengetsuPLSeizoGenkaKoseihiBunbo0.Checked Then
            rowOutputStyleData.RengetsuPLSeizoGenkaKoseihiBunbo = KoseihiBunboJunUriagedaka
        Else
            rowOutputStyleData.RengetsuPLSeizoGenkaKoseihiBunbo = KoseihiBunboHokokushoGokei
        End If

        '決算月の金額の出力
        If Me.optRengetsuPLKessanKingakuOutput0.Checked Then
            rowOutputStyleData.RengetsuPLKessanKingakuOutput = KessanKingakuOutputBetsuwaku
        Else
            rowOutputStyleData.RengetsuPLKessanKingakuOutput = KessanKingakuOutput12Kagetsu
        End If
    End Sub
End Class
