' A page of the print-style input form that edits four settings, all held on the first row of the
' M_ZaiOutputStyle table in the parent form's ResultData. PageAfterSelect copies that row into the
' check box and option buttons when the page is entered. Before the user leaves the page,
' PageBeforeSelect calls PageSave, which calls GetData to write the controls back into the same
' row. The confirm button either closes the host form or moves on to the next page. Every method
' casts ParentForm to frmZaiFw2PrintStyleInput, so the page must be hosted in that form.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' [5001-004]三期比較BS構成割合図出力様式設定画面
''' </summary>
''' <remarks></remarks>
<Framework.Library.Attribute.ClassVersionAttribute("1.8.50")> _
Public Class frmZaiFw2SankiHikakuBsKoseiSettei

#Region " コンストラクタ "
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub
#End Region

#Region " 定数定義 "
    ''' <summary>
    ''' Kimatu and Zennen are the stored codes for SankiBSKoseizuZenkiOutput: option button 0 maps
    ''' to "0" and option button 1 maps to "1".
    ''' </summary>
    Private Const Kimatu As String = "0"
    Private Const Zennen As String = "1"
    ''' <summary>
    ''' Yen and SenYen use the same "0" and "1" strings as the constants above, but they belong to a
    ''' different column, SankiBSKoseizuTanniKbn.
    ''' </summary>
    Private Const Yen As String = "0"
    Private Const SenYen As String = "1"
#End Region

#Region " 選択後処理 "
    ''' <summary>
    ''' 選択後処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' If the page sits in any other host form, this cast throws, and the catch below
            ' reports the error.
            Dim ZaiOutputStyleData As ZaiOutputStyleData = DirectCast(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

            ' Only row 0 is read, and when the table is empty the controls keep the state they
            ' already had.
            If ZaiOutputStyleData.M_ZaiOutputStyle.Count <> 0 Then
                Dim Row As ZaiOutputStyleData.M_ZaiOutputStyleRow = ZaiOutputStyleData.M_ZaiOutputStyle(0)

                If Row.KbSankiBSGraphOutputKbn = True Then
                    Me.chkKbSankiBSGraphOutputKbn.Checked = True
                ElseIf Row.KbSankiBSGraphOutputKbn = False Then
                    Me.chkKbSankiBSGraphOutputKbn.Checked = False
                End If

                ' The code is compared as a string, so a value other than "0" or "1" leaves both
                ' option buttons as they were.
                If Row.SankiBSKoseizuZenkiOutput.Equals(Kimatu) Then
                    Me.optSankiBSKoseizuZenkiOutput0.Checked = True
                ElseIf Row.SankiBSKoseizuZenkiOutput.Equals(Zennen) Then
                    Me.optSankiBSKoseizuZenkiOutput1.Checked = True
                End If

                ' This follows the same pattern for the unit: "0" selects button 0 and "1" selects
                ' button 1.
                If Row.SankiBSKoseizuTanniKbn.Equals(Yen) Then
                    Me.optSankiBSKoseizuTanniKbn0.Checked = True
                ElseIf Row.SankiBSKoseizuTanniKbn.Equals(SenYen) Then
                    Me.optSankiBSKoseizuTanniKbn1.Checked = True
                End If

                ' The flag maps False to button 0 and True to button 1, and GetData reverses this
                ' mapping.
                If Row.SankiBSKoseizuKessanShiwakeKbn = False Then
                    Me.optSankiBSKoseizuKessanShiwakeKbn0.Checked = True
                ElseIf Row.SankiBSKoseizuKessanShiwakeKbn = True Then
                    Me.optSankiBSKoseizuKessanShiwakeKbn1.Checked = True
                End If
            End If
        Catch ex As Exception
            ' The error is shown in a message box and not rethrown, so the page still appears.
            Framework.UI.UIUtil.ShowErrorMessage("ページに移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " 選択前処理 "
    ''' <summary>
    ''' 選択・前処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' Leaving the page is allowed only when PageSave reports success. If an exception
            ' escapes, the function reaches its end without Return, so VB gives the default False
            ' and the move is blocked.
            If Me.PageSave = True Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function
#End Region

#Region " 確認ボタンイベント "
    ''' <summary>
    ''' 確認ボタンクリックイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            ' On the last page the button closes the host form, and on any other page it advances
            ' through the base class's MoveNext.
            If Me.IsLastPage Then
                Dim ParentWork As frmZaiFw2PrintStyleInput = DirectCast(Me.ParentForm, frmZaiFw2PrintStyleInput)
                Me.ParentForm.Close()
            Else
                MyBase.MoveNext()
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " ページ単位 保存処理 "

    ''' <summary>
    ''' ページ単位保存処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        ' The result is simply the result of GetData, which writes the control values into the
        ' shared row.
        If Me.GetData = True Then
            Return True
        Else
            Return False
        End If
    End Function

#End Region

#Region " データの取得 "

    ''' <summary>
    ''' データ取得処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function GetData() As Boolean
        Try
            Dim ZaiOutputStyleData As ZaiOutputStyleData = DirectCast(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData
            ' This does the reverse of PageAfterSelect, and when the table has no rows nothing is
            ' written.
            If ZaiOutputStyleData.M_ZaiOutputStyle.Count <> 0 Then
                Dim Row As ZaiOutputStyleData.M_ZaiOutputStyleRow = ZaiOutputStyleData.M_ZaiOutputStyle(0)

                If Me.chkKbSankiBSGraphOutputKbn.Checked = True Then
                    Row.KbSankiBSGraphOutputKbn = True
                ElseIf Me.chkKbSankiBSGraphOutputKbn.Checked = False Then
                    Row.KbSankiBSGraphOutputKbn = False
                End If

                ' If neither option button is checked, the row keeps its existing code.
                If Me.optSankiBSKoseizuZenkiOutput0.Checked Then
                    Row.SankiBSKoseizuZenkiOutput = Kimatu
                ElseIf Me.optSankiBSKoseizuZenkiOutput1.Checked Then
                    Row.SankiBSKoseizuZenkiOutput = Zennen
                End If

                If Me.optSankiBSKoseizuTanniKbn0.Checked Then
                    Row.SankiBSKoseizuTanniKbn = Yen
                ElseIf Me.optSankiBSKoseizuTanniKbn1.Checked Then
                    Row.SankiBSKoseizuTanniKbn = SenYen
                End If

                If Me.optSankiBSKoseizuKessanShiwakeKbn0.Checked Then
                    Row.SankiBSKoseizuKessanShiwakeKbn = False
                ElseIf Me.optSankiBSKoseizuKessanShiwakeKbn1.Checked Then
                    Row.SankiBSKoseizuKessanShiwakeKbn = True
                End If
            End If
            Return False
        Catch ex As Exception
            ' After the message, the function ends without Return, so VB returns the default False
            ' to PageSave.
            Framework.UI.UIUtil.ShowErrorMessage("画面内データの取得処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

#End Region

End Class
