' Edits the three-period comparison PL composition chart settings as one page of the print style
' input form. On entering the page, PageAfterSelect copies the first output style row in the
' parent form's ResultData into the check box and option buttons. On leaving, PageBeforeSelect
' calls PageSave, which calls GetData to write the controls back into that same row. The row is
' shared with the parent form, so the page must be hosted by frmZaiFw2PrintStyleInput.
Option Strict On
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.2.1")> _
Public Class frmZaiFw2SankiHikakuPlKoseiSettei
    Inherits Framework.UI.TreePageBase2
#Region "定数"
    '*****************************************************
    '決算仕訳区分
    '*****************************************************
    Const Kimatu As String = "0"     '決算仕訳は期末を表す。
    Const Zennen As String = "1"     '決算仕訳は前年を表す。

    '*****************************************************
    '金額単位区分
    '*****************************************************
    Const Yen As String = "0"     '単位は円を表す。
    Const SenYen As String = "1"     '単位は千円を表す。
#End Region

#Region " コードはここから "
#Region "コンストラクタ"
    ''' <summary>
    ''' 画面を生成します。
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region

#Region "画面初期表示イベント"
#End Region

#Region "ページ遷移時処理"
    ''' <summary>
    ''' ページに移動してきた時の画面処理を行います。
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        ' Any failure here is reported in a message box and leaves the controls unchanged,
        ' including a parent form that is not frmZaiFw2PrintStyleInput.
        Try

            Dim outputStyleData As ZaiOutputStyleData _
               = CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

            ' With no output style row nothing is loaded, and the controls keep their previous
            ' state.
            If outputStyleData.M_ZaiOutputStyle.Count > 0 Then
                Dim outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow _
                    = outputStyleData.M_ZaiOutputStyle(0)

                '三期比較ＰＬ構成図グラフ出力区分
                If outputStyleRow.KbSankiPLGraphOutputKbn = True Then
                    Me.chkKbSankiPLGraphOutputKbn.Checked = True
                ElseIf outputStyleRow.KbSankiPLGraphOutputKbn = False Then
                    Me.chkKbSankiPLGraphOutputKbn.Checked = False
                End If

                '三期比較ＰＬ構成図（前期以前金額）
                If outputStyleRow.NSankiPLKoseizuZenkiOutput.Equals(Kimatu) Then
                    Me.optSankiPLKoseizuZenkiOutput0.Checked = True
                ElseIf outputStyleRow.NSankiPLKoseizuZenkiOutput.Equals(Zennen) Then
                    Me.optSankiPLKoseizuZenkiOutput1.Checked = True
                End If

                '三期比較ＰＬ構成図（印刷時の金額単位区分）
                If outputStyleRow.NSankiPLKoseizuTanniKbn.Equals(Yen) Then
                    Me.optSankiPLKoseizuTanniKbn0.Checked = True
                ElseIf outputStyleRow.NSankiPLKoseizuTanniKbn.Equals(SenYen) Then
                    Me.optSankiPLKoseizuTanniKbn1.Checked = True
                End If

                '三期比較ＰＬ構成図（決算仕訳区分）
                If NBool(outputStyleRow.NSankiPLKoseizuKessanShiwakeKbn) = False Then
                    Me.optSankiPLKoseizuKessanShiwakeKbn0.Checked = True
                ElseIf NBool(outputStyleRow.NSankiPLKoseizuKessanShiwakeKbn) = True Then
                    Me.optSankiPLKoseizuKessanShiwakeKbn1.Checked = True
                End If

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページに移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページを遷移する前の処理を行います。
    ''' </summary>
    ''' <returns>True:正常終了　、　False:異常終了</returns>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' Leaving the page depends on PageSave's result. An exception shows a message and ends
            ' the function with no explicit return, which in VB yields False.
            If (PageSave() = True) Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function
#End Region

#Region "ボタン処理"
    ''' <summary>
    ''' 確定ボタンが押された時の処理を行います。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAffirmation.Click
        Try
            ' On the last page the confirm button ends the whole input form instead of advancing.
            ' Otherwise MoveNext passes control to the next page.
            If Me.IsLastPage = True Then
                Dim frmParent As frmZaiFw2PrintStyleInput _
                  = CType(Me.ParentForm, frmZaiFw2PrintStyleInput)
                '親フォームのデータ設定を行わせてからCloseする
                frmParent.Close()
            Else
                MoveNext()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region
#Region "データ処理"
    ''' <summary>
    ''' 現在表示されているデータを保存します。
    ''' </summary>
    ''' <returns>True:保存で きた　,　False:保存できない</returns>
    Protected Overrides Function PageSave() As Boolean
        '画面データを取得
        GetData()
    End Function

    ''' <summary>
    ''' 画面データを取得し変数に格納します。
    ''' </summary>
    Friend Sub GetData()
        ' GetData has no Try of its own, so a failed cast or row write propagates through PageSave
        ' to PageBeforeSelect's handler.
        Dim outputStyleData As ZaiOutputStyleData = _
            CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

        ' With an empty table the control values are not stored anywhere.
        If outputStyleData.M_ZaiOutputStyle.Count > 0 Then

            Dim outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow = outputStyleData.M_ZaiOutputStyle(0)

            '三期比較ＰＬ構成図グラフ出力区分
            If Me.chkKbSankiPLGraphOutputKbn.Checked = True Then
                outputStyleRow.KbSankiPLGraphOutputKbn = True
            ElseIf Me.chkKbSankiPLGraphOutputKbn.Checked = False Then
                outputStyleRow.KbSankiPLGraphOutputKbn = False
            End If

            '三期比較ＰＬ構成図（前期以前金額）
            If Me.optSankiPLKoseizuZenkiOutput0.Checked = True Then
                outputStyleRow.NSankiPLKoseizuZenkiOutput = Kimatu
            ElseIf Me.optSankiPLKoseizuZenkiOutput1.Checked = True Then
                outputStyleRow.NSankiPLKoseizuZenkiOutput = Zennen
            End If

            '三期比較ＰＬ構成図（印刷時の金額単位区分）
            If Me.optSankiPLKoseizuTanniKbn0.Checked = True Then
                outputStyleRow.NSankiPLKoseizuTanniKbn = Yen
            ElseIf Me.optSankiPLKoseizuTanniKbn1.Checked = True Then
                outputStyleRow.NSankiPLKoseizuTanniKbn = SenYen
            End If

            '三期比較ＰＬ構成図（決算仕訳区分）
            If Me.optSankiPLKoseizuKessanShiwakeKbn0.Checked = True Then
                ' Unlike the other two option pairs, this setting is written as a Boolean,
                ' matching the NBool test used when loading.
                outputStyleRow.NSankiPLKoseizuKessanShiwakeKbn = False
            ElseIf Me.optSankiPLKoseizuKessanShiwakeKbn1.Checked = True Then
                outputStyleRow.NSankiPLKoseizuKessanShiwakeKbn = True
            End If
        End If
    End Sub
#End Region
#End Region
End Class
