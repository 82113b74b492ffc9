' A settings page inside frmZaiFw2PrintStyleInput that maps four radio-button pairs onto the first
' row of M_ZaiOutputStyle. The four settings are the closing-entry flag, the unit (yen or thousand
' yen), the prior-period amount (period-end or same-month balance) and the denominator for the
' manufacturing cost report ratio. Load takes the output style data from the parent form's
' ResultData. PageAfterSelect copies the stored values into the buttons, and PageBeforeSelect runs
' PageSave, which calls GetData to write the button states back into that same data. Load must run
' first, or neither page event has data to act on.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersionAttribute("1.8.50")> _
Public Class frmZaiFw2NikiHikakuSonnekiSettei

#Region "定数"

    ''' <summary>単位区分(円)</summary>
    Private Const TanniKbnYen As String = "0"
    ''' <summary>単位区分(千円)</summary>
    Private Const TanniKbnSenYen As String = "1"

    ''' <summary>前期金額(期末残高)</summary>
    Private Const ZenkiOutputKimatu As String = "0"
    ''' <summary>前期金額(同月残高)</summary>
    Private Const ZenkiOutputDougetu As String = "1"

    ''' <summary>製造原価報告書の構成比の分母(売上高)</summary>
    Private Const SeizoGenkaKoseihiBunboUriage As String = "0"
    ''' <summary>製造原価報告書の構成比の分母(製造合計)</summary>
    Private Const SeizoGenkaKoseihiBunboSeizo As String = "1"

#End Region

#Region "変数宣言"

    ''' <summary>
    ''' Set once in Load and read by both PageAfterSelect and GetData. It stays Nothing if Load
    ''' fails.
    ''' </summary>
    Private m_outputStyleData As ZaiOutputStyleData

#End Region

#Region "プロパティ"

    ''' <summary>出力様式データ</summary>
    Private Property OutputStyleData() As ZaiOutputStyleData
        Get
            Return m_outputStyleData
        End Get
        Set(ByVal value As ZaiOutputStyleData)
            m_outputStyleData = value
        End Set
    End Property

#End Region

#Region "フォームイベント"

    Private Sub frmZaiFw2NikiHikakuSonnekiSettei_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' CType throws if ParentForm is not a frmZaiFw2PrintStyleInput. The Catch then shows
            ' the message and OutputStyleData stays Nothing, so PageAfterSelect leaves the buttons
            ' as they are.
            Me.OutputStyleData = (CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロード時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "ページ制御"

    ''' <summary>
    ''' ページ移動(他ページから)
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' Both guards skip all loading when there is no data or no row, because only row 0 is
            ' ever read.
            If Not (OutputStyleData Is Nothing) Then
                If Not OutputStyleData.M_ZaiOutputStyle.Count = 0 Then
                    If OutputStyleData.M_ZaiOutputStyle(0).NikiHikakuSonnekiKessanShiwakeKbn = True Then
                        optNikiHikakuSonnekiKessanShiwakeKbn0.Checked = True
                    Else
                        optNikiHikakuSonnekiKessanShiwakeKbn1.Checked = True
                    End If

                    ' Only an exact "0" selects the yen button. "1", any other code or Nothing
                    ' falls to the thousand-yen button, since Equals on the constant returns False
                    ' for them.
                    If TanniKbnYen.Equals(OutputStyleData.M_ZaiOutputStyle(0).NikiHikakuSonnekiTanniKbn) Then
                        optNikiHikakuSonnekiTanniKbn0.Checked = True
                    Else
                        optNikiHikakuSonnekiTanniKbn1.Checked = True
                    End If

                    ' Same rule: only "0" picks the period-end button, and everything else picks
                    ' same-month.
                    If ZenkiOutputKimatu.Equals(OutputStyleData.M_ZaiOutputStyle(0).NikiHikakuSonnekiZenkiOutput) Then
                        optNikiHikakuSonnekiZenkiOutput0.Checked = True
                    Else
                        optNikiHikakuSonnekiZenkiOutput1.Checked = True
                    End If

                    ' Only "0" picks the sales denominator, and any other value picks the
                    ' manufacturing total.
                    If SeizoGenkaKoseihiBunboUriage.Equals(OutputStyleData.M_ZaiOutputStyle(0).NikiHikakuSonnekiSeizoGenkaKoseihiBunbo) Then
                        optNikiHikakuSonnekiSeizoGenkaKoseihiBunbo0.Checked = True
                    Else
                        optNikiHikakuSonnekiSeizoGenkaKoseihiBunbo1.Checked = True
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("他のページから移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページ移動(他ページへ)
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' Saving on leave keeps the edits in the shared data before another page or the final
            ' close reads it. Errors are shown, not propagated.
            PageSave()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Function

    ''' <summary>
    ''' 確定ボタン
    ''' </summary>
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click
        Try
            ' On the last page, confirming closes the host form. Otherwise it moves on to the next
            ' page.
            If IsLastPage Then
                Me.ParentForm.Close()
            Else
                MoveNext()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 次ページへ
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        ' ページデータを設定
        GetData()
    End Function

#End Region

#Region "データ取得"

    ''' <summary>
    ''' データをセットして返す
    ''' </summary>
    Friend Sub GetData()
        ' Writes only to row 0 and does nothing when the collection is empty. OutputStyleData must
        ' already be set, since Count is read without a Nothing check.
        If Me.OutputStyleData.M_ZaiOutputStyle.Count = 0 Then
            Exit Sub
        End If
        ' 決算仕訳
        If optNikiHikakuSonnekiKessanShiwakeKbn0.Checked Then
            Me.OutputStyleData.M_ZaiOutputStyle(0).NikiHikakuSonnekiKessanShiwakeKbn = True
        Else
            Me.OutputStyleData.M_ZaiOutputStyle(0).NikiHikakuSonnekiKessanShiwakeKbn = False
        End If

        ' 単位区分
        If optNikiHikakuSonnekiTanniKbn0.Checked Then
            ' Each pair is exclusive, so the Else branch stores the second option's code. For
            ' example, checking option 1 of the unit pair writes "1" (thousand yen).
            Me.OutputStyleData.M_ZaiOutputStyle(0).NikiHikakuSonnekiTanniKbn = TanniKbnYen
        Else
            Me.OutputStyleData.M_ZaiOutputStyle(0).NikiHikakuSonnekiTanniKbn = TanniKbnSenYen
        End If

        ' 前期金額
        If optNikiHikakuSonnekiZenkiOutput0.Checked Then
            Me.OutputStyleData.M_ZaiOutputStyle(0).NikiHikakuSonnekiZenkiOutput = ZenkiOutputKimatu
        Else
            Me.OutputStyleData.M_ZaiOutputStyle(0).NikiHikakuSonnekiZenkiOutput = ZenkiOutputDougetu
        End If

        ' 製造原価報告書の構成比の分母
        If optNikiHikakuSonnekiSeizoGenkaKoseihiBunbo0.Checked Then
            ' These codes match the ones PageAfterSelect tests, so saving and then re-entering the
            ' page restores the same buttons.
            Me.OutputStyleData.M_ZaiOutputStyle(0).NikiHikakuSonnekiSeizoGenkaKoseihiBunbo = SeizoGenkaKoseihiBunboUriage
        Else
            Me.OutputStyleData.M_ZaiOutputStyle(0).NikiHikakuSonnekiSeizoGenkaKoseihiBunbo = SeizoGenkaKoseihiBunboSeizo
        End If

    End Sub

#End Region

End Class
