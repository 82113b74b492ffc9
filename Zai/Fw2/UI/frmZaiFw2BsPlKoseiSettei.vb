' Loads and saves three output settings for the BS/PL composition chart: the graph output flag,
' the amount unit and the closing-entry switch. All three live on the first M_ZaiOutputStyle row
' of the parent frmZaiFw2PrintStyleInput form's ResultData. PageAfterSelect copies the stored
' values into the check box and option buttons. PageBeforeSelect and PageSave go through GetData,
' which writes the control states back to the same row. If the table has no rows, neither
' direction touches anything, and errors are shown in a message box rather than propagated.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data


''' <summary>
''' BS_PL構成図出力様式設定を表す画面です。
''' </summary>
<ClassVersionAttribute("1.2.1")> _
Public Class frmZaiFw2BsPlKoseiSettei
    Inherits Framework.UI.TreePageBase2

#Region "定数"

    ''' <summary>
    ''' Amount-unit codes. "0" pairs with optBSPLKoseiTanniKbn0 (yen) and "1" with
    ''' optBSPLKoseiTanniKbn1 (thousand yen), both when loading and when saving.
    ''' </summary>
    Private Const Yen As String = "0"           '円
    Private Const Senyen As String = "1"        '千円
    ''' <summary>
    ''' Closing-entry values. False pairs with optBSPLKoseiKessanShiwakeKbn0 and True with
    ''' optBSPLKoseiKessanShiwakeKbn1.
    ''' </summary>
    Private Const Fukumani As Boolean = False   '含まない
    Private Const Fukumu As Boolean = True      '含む

#End Region

#Region "コンストラクタ"

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

#End Region

#Region "ページが選択された時の処理"

    Protected Overrides Sub PageAfterSelect()

        Try
            ' The cast requires the hosting form to be frmZaiFw2PrintStyleInput. Any other parent
            ' raises an InvalidCastException, which the Catch below reports.
            Dim outputStyleData As ZaiOutputStyleData = _
                CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData
            ' With no style row, the controls keep whatever state they already had.
            If outputStyleData.M_ZaiOutputStyle.Count <> 0 Then
                ' Only row 0 is read. For example, a stored unit of "1" checks the thousand-yen
                ' option.
                With outputStyleData.M_ZaiOutputStyle(0)
                    '経営分析出力資料出力するのNULL判定
                    If .KbBSPLKoseiGraphOutputKbn = True Then
                        Me.chkKbBSPLKoseiGraphOutputKbn.Checked = True       '経営分析資料出力する
                    ElseIf .KbBSPLKoseiGraphOutputKbn = False Then
                        Me.chkKbBSPLKoseiGraphOutputKbn.Checked = False      '経営分析資料出力しない
                    Else
                        Throw New Framework.Library.Pap05ArgumentException("予約印刷時の経営分析資料出力にエラーデータがあります。")
                    End If

                    '金額単位のNULL判定
                    If .BSPLKoseiTanniKbn.Equals(Yen) = True Then
                        Me.optBSPLKoseiTanniKbn0.Checked = True         '円
                    ElseIf .BSPLKoseiTanniKbn.Equals(Senyen) = True Then
                        Me.optBSPLKoseiTanniKbn1.Checked = True         '千円
                    Else
                        Throw New Framework.Library.Pap05ArgumentException("予約印刷時の金額単位にエラーデータがあります。")
                    End If

                    '決算仕訳のNULL判定
                    If .BSPLKoseiKessanShiwakeKbn.Equals(Fukumani) = True Then
                        Me.optBSPLKoseiKessanShiwakeKbn0.Checked = True     '含まない
                    ElseIf .BSPLKoseiKessanShiwakeKbn.Equals(Fukumu) = True Then
                        Me.optBSPLKoseiKessanShiwakeKbn1.Checked = True     '含む
                    Else
                        Throw New Framework.Library.Pap05ArgumentException("予約印刷時の決算仕訳にエラーデータがあります。")
                    End If

                End With
            End If
        Catch ex As Exception

            ' The error is shown but not rethrown, so the page still appears with partially filled
            ' controls.
            Framework.UI.UIUtil.ShowErrorMessage("ページに移動してきた時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "移動する前に呼ばれる関数"

    ''' <summary>
    ''' Leaving the page depends on the Boolean from PageSave, which is GetData's result.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean

        Try
            If PageSave() Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("ページ遷移前の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

#End Region

#Region "確定ボタンがクリックされた時の処理"

    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click

        Try
            Dim form As frmZaiFw2PrintStyleInput

            ' On the last page the confirm button closes the whole parent form; on any other page
            ' it advances to the next page.
            If Me.IsLastPage = True Then
                form = CType(Me.ParentForm, frmZaiFw2PrintStyleInput)
                form.Close()
            Else
                Me.MoveNext()
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("確認ボタンを押した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "ページを保存する時の処理"

    ''' <summary>
    ''' Saving is delegated entirely to GetData, so both share the same success value.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean

        If GetData() Then
            Return True
        Else
            Return False
        End If

    End Function

#End Region

#Region "ページで入力されたデータを返す処理"

    ''' <summary>
    ''' Mirrors PageAfterSelect in reverse: it reads the controls and overwrites the three fields on
    ''' row 0 of the parent's style data.
    ''' </summary>
    Friend Function GetData() As Boolean

        Try
            Dim outputStyleData As ZaiOutputStyleData = _
               CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData
            If outputStyleData.M_ZaiOutputStyle.Count <> 0 Then
                With outputStyleData.M_ZaiOutputStyle(0)
                    '経営分析資料出力チェック
                    If Me.chkKbBSPLKoseiGraphOutputKbn.Checked = True Then
                        .KbBSPLKoseiGraphOutputKbn = True   '経営分析資料出力する
                    ElseIf Me.chkKbBSPLKoseiGraphOutputKbn.Checked = False Then
                        .KbBSPLKoseiGraphOutputKbn = False  '経営分析資料出力しない
                    Else
                        Throw New Framework.Library.Pap05ArgumentException("経営分析資料出力にエラーデータがあります。")
                    End If

                    '金額単位
                    If Me.optBSPLKoseiTanniKbn0.Checked = True Then
                        .BSPLKoseiTanniKbn = Yen                    '円
                    ElseIf Me.optBSPLKoseiTanniKbn1.Checked = True Then
                        .BSPLKoseiTanniKbn = Senyen                 '千円
                    Else
                        Throw New Framework.Library.Pap05ArgumentException("金額単位にエラーデータがあります。")
                    End If

                    '決算仕訳
                    If Me.optBSPLKoseiKessanShiwakeKbn0.Checked = True Then
                        .BSPLKoseiKessanShiwakeKbn = Fukumani       '含まない
                    ElseIf Me.optBSPLKoseiKessanShiwakeKbn1.Checked = True Then
                        .BSPLKoseiKessanShiwakeKbn = Fukumu         '含む
                    Else
                        Throw New Framework.Library.Pap05ArgumentException("決算仕訳にエラーデータがあります。")
                    End If

                End With
            End If
        Catch ex As Exception
            ' As on loading, the exception is reported here and does not reach the caller.
            Framework.UI.UIUtil.ShowErrorMessage("データを取得時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

#End Region

End Class
