' Lets the user view and edit the Z-chart output settings held in the first row of the parent
' print-style form's M_ZaiOutputStyle table. When the page is entered, PageAfterSelect copies that
' row's flags and codes into one checkbox and three pairs of option buttons. When the page is
' left, PageBeforeSelect calls PageSave, which calls GetData to copy the controls back into the
' same row. The row belongs to the parent form's ResultData, so this page keeps no copy of its
' own. Both directions cast ParentForm to frmZaiFw2PrintStyleInput and do nothing when the table
' has no rows.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' 比較Ｚチャート出力様式設定画面クラス *
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.2.1")>
Public Class frmZaiFw2ZChartSettei

#Region "クラス内定数"

    ''' <summary>
    ''' 前期
    ''' </summary>
    Const Zenki As String = "0"

    ''' <summary>
    ''' 限界
    ''' </summary>
    Const Genkai As String = "1"

    ''' <summary>
    ''' 円
    ''' </summary>
    Const Yen As String = "0"

    ''' <summary>
    ''' 千円
    ''' </summary>
    Const SenYen As String = "1"

#End Region

#Region "<Form Method>"

    ''' <summary>
    ''' ページ遷移後処理 *
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try

            '出力様式データ
            Dim outPrintStyleData As ZaiOutputStyleData = DirectCast(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData
            ' With no rows, every control keeps its designer default, and GetData returns early on
            ' the same check, so nothing is written back either.
            If outPrintStyleData.M_ZaiOutputStyle.Rows.Count = 0 Then
                '取得データが存在しない場合Exit
                Exit Sub
            End If

            Dim paramDr As ZaiOutputStyleData.M_ZaiOutputStyleRow = outPrintStyleData.M_ZaiOutputStyle.Item(0)
            '経営分析資料出力
            If paramDr.KbZchartGraphOutputKbn = True Then
                chkKbZchartGraphOutputKbn.Checked = True
            Else
                chkKbZchartGraphOutputKbn.Checked = False
            End If

            '予測計算
            If paramDr.ZchartYosokuchiKbn.Equals(Zenki) Then
                ' A code other than "0" or "1" matches neither branch, so both option buttons stay
                ' as they were; the amount unit group below behaves the same way.
                optZchartYosokuchiKbn0.Checked = True
            ElseIf paramDr.ZchartYosokuchiKbn.Equals(Genkai) Then
                optZchartYosokuchiKbn1.Checked = True
            End If

            '金額単位
            If paramDr.ZchartTanniKbn.Equals(Yen) Then
                '円
                optZchartTanniKbn0.Checked = True
            ElseIf paramDr.ZchartTanniKbn.Equals(SenYen) Then
                '千円
                optZchartTanniKbn1.Checked = True
            End If

            '決算仕訳
            If paramDr.ZchartKessanShiwakeKbn = False Then
                optZchartKessanShiwakeKbn0.Checked = True
            Else
                optZchartKessanShiwakeKbn1.Checked = True
            End If
        Catch ex As Exception
            ' Any failure here, including the DirectCast when the parent is not
            ' frmZaiFw2PrintStyleInput, is shown to the user instead of being passed up.
            UIUtil.ShowErrorMessage("ページに移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページ遷移前処理 *
    ''' </summary>
    ''' <returns>ページの更新が成功したかどうか。</returns>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' The result is what PageSave returns, which is False after GetData runs; if an
            ' exception is caught below, the function reaches its end without Return and so also
            ' yields False.
            Return PageSave()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' 次へボタンの時の処理 *
    ''' </summary>
    Private Sub btnAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            '最終画面だったら親画面を閉じる
            If Me.IsLastPage = True Then

                ' On the last page the parent form is closed; on any other page MoveNext moves on
                ' instead.
                Me.ParentForm.Close()

            Else
                '次の画面へ進む
                Me.MoveNext()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' DB操作
    ''' </summary>
    ''' <returns>false</returns>
    Protected Overrides Function PageSave() As Boolean

        'データの更新
        GetData()

        Return False
    End Function

    ''' <summary>
    ''' 画面に入力されているデータをテーブルへ格納する。
    ''' </summary>
    Friend Sub GetData()

        '出力様式データ
        Dim outPrintStyleData As ZaiOutputStyleData = DirectCast(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData
        If outPrintStyleData.M_ZaiOutputStyle.Rows.Count = 0 Then
            '取得データが存在しない場合Exit
            Exit Sub
        End If


        ' Only row 0 is read and written; any other rows are left untouched.
        Dim paramDr As ZaiOutputStyleData.M_ZaiOutputStyleRow = outPrintStyleData.M_ZaiOutputStyle.Item(0)
        '経営分析資料出力
        If chkKbZchartGraphOutputKbn.Checked = True Then
            ' The two branches cover both Checked states, so this flag is always overwritten from
            ' the checkbox.
            paramDr.KbZchartGraphOutputKbn = True
        ElseIf chkKbZchartGraphOutputKbn.Checked = False Then
            paramDr.KbZchartGraphOutputKbn = False
        End If


        '予測計算
        If optZchartYosokuchiKbn0.Checked = True Then
            ' If neither option button in a group is checked, the stored code keeps its earlier
            ' value; the amount unit and closing-entry groups below follow the same rule.
            paramDr.ZchartYosokuchiKbn = Zenki
        ElseIf optZchartYosokuchiKbn1.Checked = True Then
            paramDr.ZchartYosokuchiKbn = Genkai
        End If

        '金額単位
        If optZchartTanniKbn0.Checked = True Then
            '円
            paramDr.ZchartTanniKbn = Zenki
        ElseIf optZchartTanniKbn1.Checked = True Then
            '千円
            paramDr.ZchartTanniKbn = Genkai
        End If

        '決算仕訳
        If optZchartKessanShiwakeKbn0.Checked = True Then
            paramDr.ZchartKessanShiwakeKbn = False
        ElseIf optZchartKessanShiwakeKbn1.Checked = True Then
            paramDr.ZchartKessanShiwakeKbn = True
        End If
    End Sub

#End Region

    ''' <summary>
    ''' InitializeComponent must run before the page handlers, because they read and set these
    ''' controls directly.
    ''' </summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub
End Class
