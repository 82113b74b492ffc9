' Validation and helper routines for the search-pattern settings form. Each Check function tests a
' from/to pair of controls. When the pair is bad, it shows a message, marks the controls in error,
' focuses one of them and returns True. When the pair is fine, it falls through and returns the
' default False. Two subs switch the SF2/SF3 guide keys on or off together. SetCmbTokurei fills
' the special-case combo from the Tokurei rows held in the result data.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Kc.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports WK = GrapeCity.Win.WorkBook
Imports Jalnorex.Ixvorio.Framework.Report.Engine


Partial Public Class frmZaiKcShiwakeErrorSearchPatternSettei
    Inherits frmZaiFwFormBase

#Region "メッセージ定数"
#End Region

#Region "フォームプロパティ"

#Region "UI"

#End Region

#End Region

#Region "内部変数"

#End Region

#Region "Initializeイベント"
#End Region

#Region "フォームイベント"
#End Region


#Region "ユーザー関数"

#Region "整合性チェック"


    ''' <summary>
    ''' 起動時検索 エラーチェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' <para></para>
    ''' </history>
    Private Function CheckBumonCodeOver() As Boolean

        ' The codes are compared as Text strings rather than as numbers, and the check is skipped
        ' whenever the To control is disabled.
        If uclToBumonCode.Text < uclFromBumonCode.Text Then
            If uclToBumonCode.Enabled = True Then
                ShowMessage(Me.UserContext, ErrJiOver, "", "", "", "", "", "")

                'コントロールにエラーをセット
                Call uclFromBumonCode.SetError()
                Call uclToBumonCode.SetError()
                Me.uclFromBumonCode.Focus()

                Return True
            End If
        End If
    End Function
    Private Function CheckFromKazeiKbnEmpty() As Boolean

        ' This fails only when From is empty (DBNull) while To holds a value; leaving both empty
        ' passes, and only the From control gets the error mark.
        If uclFromKazeiKbn.DBValue Is DBNull.Value AndAlso Not uclToKazeiKbn.Value Is Nothing Then
            ShowMessage(Me.UserContext, ErrSyohizeiKazeiKbn, "", "", "", "", "", "")

            'コントロールにエラーをセット
            Call uclFromKazeiKbn.SetError()
            Me.uclFromKazeiKbn.Focus()

            Return True       '早期リターン
        End If
    End Function
    Private Function CheckToKazeiKbnEmpty() As Boolean

        ' This mirrors the From check: it fails when From has a value but To is Nothing, and it
        ' flags and focuses only the To control.
        If Not uclFromKazeiKbn.DBValue Is DBNull.Value AndAlso uclToKazeiKbn.Value Is Nothing Then
            ShowMessage(Me.UserContext, ErrSyohizeiKazeiKbn, "", "", "", "", "", "")

            'コントロールにエラーをセット
            Call uclToKazeiKbn.SetError()
            Me.uclToKazeiKbn.Focus()

            Return True       '早期リターン
        End If
    End Function
    Private Function CheckKazeiKbnOver() As Boolean


        ' Both values go through NInt before the comparison, so this range is compared with an
        ' integer less-than, unlike the text comparison of the department codes.
        If NInt(uclToKazeiKbn.Value) < NInt(uclFromKazeiKbn.Value) Then
            ShowMessage(Me.UserContext, ErrJiOver, "", "", "", "", "", "")

            'コントロールにエラーをセット
            Call uclFromKazeiKbn.SetError()
            Call uclToKazeiKbn.SetError()
            Me.uclFromKazeiKbn.Focus()

            Return True       '早期リターン
        End If
    End Function
#End Region

#Region "規定ファンクション制御"

    ''' <summary>
    ''' 検索項目用ファンクション有効化
    ''' </summary>
    Protected Sub EnabledFunction_Guide()
        ' The function bar may be Nothing, and the guard then skips the update; otherwise the SF2
        ' and SF3 labels and enabled flags always change as a pair.
        If Not IsNothing(uclBaseFunction) Then
            uclBaseFunction.SF2KeyText = "案内前進"
            uclBaseFunction.SF2Enabled = True
            uclBaseFunction.SF3KeyText = "案内後退"
            uclBaseFunction.SF3Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 検索項目用ファンクション無効化
    ''' </summary>
    Protected Sub DisabledFunction_Guide()
        ' This undoes EnabledFunction_Guide, blanking both labels so no stale guide text stays on
        ' disabled keys.
        If Not IsNothing(uclBaseFunction) Then
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF2Enabled = False
            uclBaseFunction.SF3KeyText = String.Empty
            uclBaseFunction.SF3Enabled = False
        End If
    End Sub

#End Region
    ''' <summary>
    ''' '''  特例 の combo に Item を セットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCmbTokurei()
        ' Clearing first keeps repeated calls from duplicating entries; the blank item and " :未設定"
        ' always occupy the first two positions.
        Me.cmbTokurei.Items.Clear()
        Me.cmbTokurei.Items.Add("")
        Me.cmbTokurei.Items.Add(" :未設定")
        ' DBから取得した特例のリストを表示
        For Each tRow As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow In Me.ShiwakeErrorSearchPatternSetteiResultData.TokureiData.M_ZaiInvoiceTokureiInfo.Rows
            ' Each DB row becomes "Renban:TokureiName", so a row with Renban 3 and name A shows as
            ' "3:A".
            Me.cmbTokurei.Items.Add(tRow.Renban.ToString + ":" + tRow.TokureiName)
        Next
        ' "*:その他" is added after all the DB rows, so it is always the last item.
        Me.cmbTokurei.Items.Add("*:その他")
    End Sub


#End Region

#Region "コントロールイベント"
#End Region

End Class
