''' <summary>
''' 業績推移様式設定フォームクラス
''' </summary>
''' <remarks></remarks>
<Framework.Library.Attribute.ClassVersionAttribute("1.8.50")> _
Public Class frmZaiFw2GyosekiSuiiSettei
    Inherits Framework.UI.TreePageBase2

#Region "定数定義"

    '「0」…出力しない 
    Private Const OutputShinai As String = "0"
    '「1」…出力する（但し、経営分析資料＝出力する以外
    Private Const OutputSuru As String = "1"

    '「0」…円
    Private Const Yen As String = "0"
    '「1」…千円
    Private Const SenYen As String = "1"

#End Region

#Region "ユーザーコントロール定義"

    '****************************
    '* コンストラクタ
    '****************************
    Public Sub New()
        Me.InitializeComponent()
    End Sub

#End Region

#Region "イベント処理"

    ''' <summary>
    ''' ページ移動した後の処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub PageAfterSelect()

        ' Reads the first row of the output-style data held by the parent form and copies each
        ' setting into this page's controls. The parent must be a frmZaiFw2PrintStyleInput;
        ' otherwise DirectCast throws, and the Catch below reports the error.
        Try

            'データを作成します
            Dim data As Zai.Fw.Data.ZaiOutputStyleData = DirectCast(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

            ' With an empty table, no control is touched and the page keeps whatever state its
            ' controls already had.
            If data.M_ZaiOutputStyle.Count > 0 Then

                Dim res As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow = data.M_ZaiOutputStyle(0)


                '経営分析資料出力区分
                If res.KbGyosekiGraphOutputKbn = True Then
                    chkKbGyosekiGraphOutputKbn.Checked = True
                ElseIf res.KbGyosekiGraphOutputKbn = False Then
                    chkKbGyosekiGraphOutputKbn.Checked = False
                End If

                '業績推移予測値区分
                If res.NGyosekiYosokuchiKbn.Equals(OutputShinai) Then
                    optGyosekiYosokuchiKbn0.Checked = True
                ElseIf res.NGyosekiYosokuchiKbn.Equals(OutputSuru) Then
                    optGyosekiYosokuchiKbn1.Checked = True
                End If

                '業績推移単位区分
                If res.NGyosekiTanniKbn.Equals(Yen) Then
                    optGyosekiTanniKbn0.Checked = True
                ElseIf res.NGyosekiTanniKbn.Equals(SenYen) Then
                    optGyosekiTanniKbn1.Checked = True
                End If

                '業績推移決算仕訳区分
                If res.GyosekiKessanShiwakeKbn = False Then
                    optGyosekiKessanShiwakeKbn0.Checked = True
                ElseIf res.GyosekiKessanShiwakeKbn = True Then
                    optGyosekiKessanShiwakeKbn1.Checked = True
                Else
                    ' The exception thrown here is caught by this method's own Catch and shown
                    ' through ShowErrorMessage, so it never leaves PageAfterSelect.
                    Throw New Framework.Library.Pap05ArgumentException("予約印刷時の決算仕訳にエラーデータがあります。")
                End If

            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("ページに移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページから移動する前に実行するイベント
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageBeforeSelect() As Boolean

        ' Leaving the page is allowed only when PageSave, and so GetData, returns True. If an
        ' exception occurs, the function reaches End Function without a Return and yields the
        ' default False, which keeps the user on the page.
        Try
            '前提条件の有無判定
            If Me.PageSave = True Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' 確認ボタンが押された時に実行する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try

            '最後のページでない場合は、次のページへ
            If Me.IsLastPage = True Then
                Dim ParentForm As frmZaiFw2PrintStyleInput = DirectCast(Me.ParentForm, frmZaiFw2PrintStyleInput)

                Me.ParentForm.Close()
            Else
                Me.MoveNext()
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' データの保存を行います
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Function PageSave() As Boolean
        Return Me.GetData
    End Function

    ''' <summary>
    ''' データの取得処理
    ''' </summary>
    ''' <remarks></remarks>
    Friend Function GetData() As Boolean
        ' Does the reverse of PageAfterSelect: it writes the control states back into the same
        ' first row of the parent's shared data, so the parent form's ResultData holds the edits.
        ' For the radio pairs, a pair with neither button checked leaves its field unchanged.
        Try

            'データを作成します
            Dim data As Zai.Fw.Data.ZaiOutputStyleData = DirectCast(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

            ' With no row there is nothing to write into, so this branch is empty and the code
            ' falls through to the Return.
            If data.M_ZaiOutputStyle.Count = 0 Then
            Else
                Dim res As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow = data.M_ZaiOutputStyle(0)

                '経営分析資料出力区分
                If chkKbGyosekiGraphOutputKbn.Checked = True Then
                    res.KbGyosekiGraphOutputKbn = True
                ElseIf chkKbGyosekiGraphOutputKbn.Checked = False Then
                    res.KbGyosekiGraphOutputKbn = False
                End If

                '業績推移予測値区分
                If optGyosekiYosokuchiKbn0.Checked = True Then
                    res.GyosekiYosokuchiKbn = OutputShinai
                ElseIf optGyosekiYosokuchiKbn1.Checked = True Then
                    res.GyosekiYosokuchiKbn = OutputSuru
                End If

                '業績推移単位区分
                If optGyosekiTanniKbn0.Checked = True Then
                    res.GyosekiTanniKbn = Yen
                ElseIf optGyosekiTanniKbn1.Checked = True Then
                    res.GyosekiTanniKbn = SenYen
                End If

                '業績推移決算仕訳区分
                If optGyosekiKessanShiwakeKbn0.Checked = True Then
                    ' The decision-entry setting is stored as a Boolean, not a code string: the
                    ' first option maps to False and the second to True, the same mapping
                    ' PageAfterSelect uses when reading.
                    res.GyosekiKessanShiwakeKbn = False
                ElseIf optGyosekiKessanShiwakeKbn1.Checked = True Then
                    res.GyosekiKessanShiwakeKbn = True
                End If
            End If

            ' The method returns False whether or not the row was updated, and the Catch path also
            ' ends with the default False. PageSave and PageBeforeSelect pass this value on
            ' unchanged.
            Return False
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面内データの取得処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function
#End Region


End Class
