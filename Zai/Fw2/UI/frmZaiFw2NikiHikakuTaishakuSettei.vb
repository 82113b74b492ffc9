' A tree-wizard page for three settings in the first row of a print-style record. The page gets
' that record from its parent input form when it loads. Arriving at the page sets one radio button
' in each of three groups from row 0: one boolean flag and two coded strings. Leaving the page
' runs PageSave, which calls GetData to write the checked buttons back into the same row. The
' confirm button closes the parent form on the last page and otherwise moves to the next page.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersionAttribute("1.8.50")> _
Public Class frmZaiFw2NikiHikakuTaishakuSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

#Region " 定数"
    ''' <summary>
    ''' Codes stored in NikiHikakuTaishakuTanniKbn. Only "0" selects the first unit button, and any
    ''' other stored value selects the second.
    ''' </summary>
    Private Const TanniKbnYen As String = "0"
    Private Const TanniKbnSenYen As String = "1"

    ''' <summary>
    ''' Codes stored in NikiHikakuTaishakuZenkiOutput, matched the same way: only "0" selects the
    ''' first button.
    ''' </summary>
    Private Const ZenkiOutputKimatu As String = "0"
    Private Const ZenkiOutputDougetu As String = "1"
#End Region

#Region " 変数(メンバー)"

    ''' <summary>
    ''' Set in the Load handler and read by PageAfterSelect. GetData writes into this same object,
    ''' so the page edits the record it got from the parent form rather than keeping values of its
    ''' own.
    ''' </summary>
    Private m_outputStyleData As ZaiOutputStyleData

#End Region

#Region " コンストラクタ"

    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

#Region " プロパティ"

    ''' <summary>
    ''' 様式マスタデータ
    ''' </summary>
    Private Property OutputStyleData() As ZaiOutputStyleData
        Get
            Return Me.m_outputStyleData
        End Get
        Set(ByVal value As ZaiOutputStyleData)
            Me.m_outputStyleData = value
        End Set
    End Property

#End Region

#Region " ページ固有のユーティリティ関数"

#End Region

#Region " イベント"

#Region " ページロードイベント"

    ''' <summary>
    ''' ページロードイベント
    ''' </summary>
    Private Sub frmZaiFw2NikiHikakuTaishakuSettei_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles MyBase.Load
        ' DirectCast throws if the parent form is not frmZaiFw2PrintStyleInput. The error is shown
        ' and the field stays Nothing, which PageAfterSelect checks before reading.
        Try
            ' 親フォームを保持
            Me.OutputStyleData = DirectCast(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

        Catch ex As Exception
            ' 処理を継続
            UIUtil.ShowErrorMessage("画面をロード時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " ページ内部のイベントではなく外部からの呼び出し関数イベント(PageSelectやPageParamSetなど)"
    ''' <summary>
    ''' 他のページから移動してきたときの処理
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' Returns without changing any button when there is no record or no row, so the
            ' designer defaults stay.
            If Me.OutputStyleData Is Nothing _
                    OrElse Me.OutputStyleData.M_ZaiOutputStyle.Count = 0 Then
                Return
            End If


            If Me.OutputStyleData.M_ZaiOutputStyle(0).NikiHikakuTaishakuKessanShiwakeKbn Then
                optNikiHikakuTaishakuKessanShiwakeKbn0.Checked = True
            Else
                optNikiHikakuTaishakuKessanShiwakeKbn1.Checked = True
            End If

            ' Equals is called on the constant, so a Nothing value in the row does not throw and
            ' selects the second button.
            If TanniKbnYen.Equals(Me.OutputStyleData.M_ZaiOutputStyle(0).NikiHikakuTaishakuTanniKbn) Then
                Me.optNikiHikakuTaishakuTanniKbn0.Checked = True
            Else
                Me.optNikiHikakuTaishakuTanniKbn1.Checked = True
            End If

            If ZenkiOutputKimatu.Equals(Me.OutputStyleData.M_ZaiOutputStyle(0).NikiHikakuTaishakuZenkiOutput) Then
                Me.optNikiHikakuTaishakuZenkiOutput0.Checked = True
            Else
                Me.optNikiHikakuTaishakuZenkiOutput1.Checked = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("他のページから移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 他のページに移動する前処理
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' Saving here stores the current selections in the record every time the user leaves
            ' this page.
            Me.PageSave()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

#End Region

#Region " コントロールイベント"

#Region " 次へボタン押下"

    ''' <summary>
    ''' 確認ボタンが押されたときのイベント
    ''' </summary>
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles btnAffirmation.Click

        Try
            ' IsLastPage comes from the base page, so on the final page confirm ends the whole
            ' input form instead of moving on.
            If MyBase.IsLastPage Then
                Me.ParentForm.Close()
            Else
                MyBase.MoveNext()
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#End Region

#End Region

#Region " データの取得・設定"
    ''' <summary>
    ''' ページデータのセーブ処理(固定の場合は不要)
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        ' ユーザー入力データ取得
        GetData()

    End Function

    ''' <summary>
    ''' Writes nothing when OutputStyleData holds no row 0. When neither button in a group is checked,
    ''' the Else branch stores the second option: False, TanniKbnSenYen, ZenkiOutputDougetu.
    ''' </summary>
    Friend Sub GetData()
        If Me.OutputStyleData.M_ZaiOutputStyle.Count = 0 Then
            Exit Sub
        End If
        ' Each group maps back the same way PageAfterSelect read it. For example, a stored unit
        ' code "5" shows the second button and is saved back as "1", so any code other than "0"
        ' becomes TanniKbnSenYen after a round trip.
        If optNikiHikakuTaishakuKessanShiwakeKbn0.Checked = True Then
            Me.OutputStyleData.M_ZaiOutputStyle(0).NikiHikakuTaishakuKessanShiwakeKbn = True
        Else
            Me.OutputStyleData.M_ZaiOutputStyle(0).NikiHikakuTaishakuKessanShiwakeKbn = False
        End If
        If optNikiHikakuTaishakuTanniKbn0.Checked = True Then
            Me.OutputStyleData.M_ZaiOutputStyle(0).NikiHikakuTaishakuTanniKbn = TanniKbnYen
        Else
            Me.OutputStyleData.M_ZaiOutputStyle(0).NikiHikakuTaishakuTanniKbn = TanniKbnSenYen
        End If
        If optNikiHikakuTaishakuZenkiOutput0.Checked = True Then
            Me.OutputStyleData.M_ZaiOutputStyle(0).NikiHikakuTaishakuZenkiOutput = ZenkiOutputKimatu
        Else
            Me.OutputStyleData.M_ZaiOutputStyle(0).NikiHikakuTaishakuZenkiOutput = ZenkiOutputDougetu
        End If

    End Sub
#End Region

End Class
