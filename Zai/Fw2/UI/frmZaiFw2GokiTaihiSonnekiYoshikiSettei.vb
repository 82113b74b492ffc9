' Backs one page of the print-style wizard that sets up the five-period profit and loss report.
' The page's state is the first row of M_ZaiOutputStyle in the parent frmZaiFw2PrintStyleInput's
' ResultData. PageAfterSelect copies that row into four groups of option buttons when the page is
' shown. PageBeforeSelect goes through PageSave to GetData, which writes the checked buttons back
' into the same row. Errors in any handler are caught and shown with UIUtil.ShowErrorMessage
' rather than thrown out.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI

Public Class frmZaiFw2GokiTaihiSonnekiYoshikiSettei

#Region " Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

#End Region
#Region "定数"
    ''' <summary>含まない</summary>
    Const Fukumani As Boolean = False
    ''' <summary>含む</summary>
    Const Fukumu As Boolean = True
    ''' <summary>円</summary>
    Const Yen As String = "0"
    ''' <summary>千円</summary>
    Const Senyen As String = "1"
    ''' <summary>各期末残高</summary>
    Const Kakuki As String = "0"
    ''' <summary>各期同月残高</summary>
    Const Zennnen As String = "1"
    ''' <summary>前期</summary>
    Const Zennki As String = "0"
    ''' <summary>前々期</summary>
    Const Zennzennki As String = "1"
    ''' <summary>3期前</summary>
    Const Sankimae As String = "2"
    ''' <summary>4期前</summary>
    Const Yonnkimae As String = "3"

#End Region

    ''' <summary>
    ''' Each column value picks exactly one button in its group. For example, a unit code of "1"
    ''' checks optGokiPLTanniKbn1 (thousand yen). A code outside the listed values throws, and the
    ''' catch shows the error.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            Dim oData As ZaiOutputStyleData = CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData
            ' With no style row there is nothing to show, so the buttons keep their current state.
            If oData.M_ZaiOutputStyle.Count = 0 Then
                Return
            End If
            Dim row As ZaiOutputStyleData.M_ZaiOutputStyleRow = oData.M_ZaiOutputStyle(0)
            If row.NGokiPLKessanShiwakeKbn.Equals(True) Then
                optGokiPLKessanShiwakeKbn0.Checked = True
            ElseIf row.NGokiPLKessanShiwakeKbn.Equals(False) Then
                optGokiPLKessanShiwakeKbn1.Checked = True
            Else
                Throw New Pap05ArgumentException("予約印刷時の決算仕訳にエラーデータがあります。")
            End If
            If row.NGokiPLTanniKbn.Equals(Yen) Then
                optGokiPLTanniKbn0.Checked = True
            ElseIf row.NGokiPLTanniKbn.Equals(Senyen) Then
                optGokiPLTanniKbn1.Checked = True
            Else
                Throw New Pap05ArgumentException("予約印刷時の出力単位にエラーデータがあります。")
            End If
            ' The prior-period amount column uses the same "0"/"1" values as the unit column but
            ' maps them to period-end balance or same-month balance.
            If row.NGokiPLZennnenOutput.Equals(Kakuki) Then
                optGokiPLZennnenOutput0.Checked = True
            ElseIf row.NGokiPLZennnenOutput.Equals(Zennnen) Then
                optGokiPLZennnenOutput1.Checked = True
            Else
                Throw New Pap05ArgumentException("前期以前金額にエラーデータがあります。")
            End If
            If row.NGokiPLSuseiKijunNen.Equals(Zennki) Then
                optGokiPLSuseiKijunNen0.Checked = True
            ElseIf row.NGokiPLSuseiKijunNen.Equals(Zennzennki) Then
                optGokiPLSuseiKijunNen1.Checked = True
            ElseIf row.NGokiPLSuseiKijunNen.Equals(Sankimae) Then
                optGokiPLSuseiKijunNen2.Checked = True
            ElseIf row.GokiPLSuseiKijunNen.Equals(Yonnkimae) Then
                optGokiPLSuseiKijunNen3.Checked = True
            Else
                Throw New Pap05ArgumentException("すう勢基準にエラーデータがあります。")
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページに移動してきた時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' The function's result is whatever PageSave returns. If an exception is caught, there is no
    ''' Return, so VB gives the default False.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            If PageSave() = True Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            ' On the last page the button closes the whole parent wizard; otherwise it moves to
            ' the next page.
            If MyBase.IsLastPage Then
                Dim frm As frmZaiFw2PrintStyleInput = CType(Me.ParentForm, frmZaiFw2PrintStyleInput)
                frm.Close()
            Else
                Me.MoveNext()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' Saving consists entirely of GetData; its Boolean result is passed through unchanged.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        If GetData() Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' 画面内データの取得
    ''' </summary>
    ''' <returns>成功:true 失敗:false</returns>
    ''' <remarks>画面内データの取得処理を行う。</remarks>
    Friend Function GetData() As Boolean
        Try
            Dim oData As ZaiOutputStyleData = CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData
            ' With an empty table nothing is written and False is returned.
            If oData.M_ZaiOutputStyle.Count = 0 Then
                Return False
            End If
            Dim row As ZaiOutputStyleData.M_ZaiOutputStyleRow = oData.M_ZaiOutputStyle(0)
            ' Each group is written in the same order PageAfterSelect reads them. If a group has
            ' no checked button, the exception skips the remaining groups, leaving earlier columns
            ' already updated in the row.
            If optGokiPLKessanShiwakeKbn0.Checked Then
                row.GokiPLKessanShiwakeKbn = True
            ElseIf optGokiPLKessanShiwakeKbn1.Checked Then
                row.GokiPLKessanShiwakeKbn = False
            Else
                Throw New Pap05ArgumentException("予約印刷時の決算仕訳にエラーデータがあります。")
            End If
            If optGokiPLTanniKbn0.Checked Then
                row.GokiPLTanniKbn = Yen
            ElseIf optGokiPLTanniKbn1.Checked Then
                row.GokiPLTanniKbn = Senyen
            Else
                Throw New Pap05ArgumentException("予約印刷時の出力単位にエラーデータがあります。")
            End If
            If optGokiPLZennnenOutput0.Checked Then
                row.GokiPLZennnenOutput = Kakuki
            ElseIf optGokiPLZennnenOutput1.Checked Then
                row.GokiPLZennnenOutput = Zennnen
            Else
                Throw New Pap05ArgumentException("前期以前金額にエラーデータがあります。")
            End If
            ' Trend base year mapping: button 0 writes "0" (previous period) and button 3 writes
            ' "3" (four periods back), so the button index equals the stored code.
            If optGokiPLSuseiKijunNen0.Checked Then
                row.GokiPLSuseiKijunNen = Zennki
            ElseIf optGokiPLSuseiKijunNen1.Checked Then
                row.GokiPLSuseiKijunNen = Zennzennki
            ElseIf optGokiPLSuseiKijunNen2.Checked Then
                row.GokiPLSuseiKijunNen = Sankimae
            ElseIf optGokiPLSuseiKijunNen3.Checked Then
                row.GokiPLSuseiKijunNen = Yonnkimae
            Else
                Throw New Pap05ArgumentException("すう勢基準にエラーデータがあります。")
            End If
            Return False
        Catch ex As Exception
            ' After the error is shown, the function ends without a Return, so its value is the
            ' Boolean default False.
            UIUtil.ShowErrorMessage("画面内データの取得処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

End Class
