' Shows two settings of the departmental comparison report as radio-button pairs, backed by the
' first M_ZaiOutputStyle row in the result data of the parent frmZaiFw2PrintStyleInput form. When
' the page is entered, PageAfterSelect copies the stored codes into the buttons. Before the page
' is left, PageBeforeSelect calls PageSave, which calls GetData to write the buttons back as the
' codes "0" or "1". The confirm button closes the parent form on the last page and otherwise moves
' to the next page.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersionAttribute("10.2.0")> _
Partial Public Class frmZaiFw2BumonNikiHikakuSonnekiSettei
    Inherits TreePageBase2

#Region "定数定義"
    '期末
    Private Const Kimatu As String = "0"
    '同月残高
    Private Const Dougetu As String = "1"
    '売上高計
    Private Const Uriage As String = "0"
    '製造原価報告書合計
    Private Const Goukei As String = "1"
#End Region

#Region "Constructor"

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        'InitializeComponentの後に初期処理を書く
    End Sub

#End Region

#Region "OVERRIDE:ページ遷移後の処理"
    ''' <summary>
    ''' ページ遷移後の処理
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()

        Const msgTitle As String = "ページ遷移後処理"

        ' Any failure is caught and shown as a message instead of being raised, including a parent
        ' form that is not a frmZaiFw2PrintStyleInput, which makes the cast throw.
        Try
            '親フォーム情報設定
            Dim pform As frmZaiFw2PrintStyleInput = CType(Me.ParentForm, frmZaiFw2PrintStyleInput)

            Dim zaiOutputStyleDt As ZaiOutputStyleData = pform.ResultData.ZaiOutputStyleData

            ' With no style row the buttons keep whatever state they already had, and only row 0
            ' is ever read.
            If zaiOutputStyleDt.M_ZaiOutputStyle.Count = 0 Then

            Else
                ' Each pair is chosen by one exact code test. For the prior-period setting, option
                ' 0 is checked only for "0", so an empty or unknown code such as "2" checks option
                ' 1. For the denominator, option 1 is checked only for "1", and anything else
                ' checks option 0.
                With zaiOutputStyleDt.M_ZaiOutputStyle(0)
                    '部門別损益比較書前期金額
                    If .BumonNikiHikakuSonnekiZenkiOutput.Equals(Kimatu) Then
                        '  .期末残高
                        Me.optBumonNikiHikakuSonnekiZenkiOutput0.Checked = True
                    Else
                        '  .「同期対比」   
                        Me.optBumonNikiHikakuSonnekiZenkiOutput1.Checked = True

                    End If

                    '部門別损益比較書製造原価報告書の構成比の分母
                    If .BumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo.Equals(Dougetu) Then
                        '「製造原価報告書合計」   
                        Me.optBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo1.Checked = True
                    Else
                        '「売上高計」   
                        Me.optBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo0.Checked = True

                    End If

                End With
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("ページに移動してきたときの処理でエラーが発生しました。", _
                        ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region "OVERRIDE:ページ遷移前の処理"
    ''' <summary>
    ''' ページ遷移前の処理
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean

        Dim msgTitle As String = "ページ遷移前処理"

        Try

            ' The result of PageSave decides whether leaving the page goes ahead.
            If Me.PageSave() Then

                Return True
            Else
                '登録に失敗した場合
                Return False
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", _
                        ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
        ' Reached only after an exception, so an error while saving still lets the page change.
        Return True

    End Function
#End Region

#Region "確認ボタンのクリック："
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAffirmation.Click

        Try

            ' On the last page confirming ends the whole input by closing the parent form; on
            ' earlier pages it moves on instead.
            If Me.IsLastPage Then
                Dim pform As frmZaiFw2PrintStyleInput = CType(Me.ParentForm, frmZaiFw2PrintStyleInput)

                pform.Close()
            Else
                Me.MoveNext()
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", _
                        ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region "OVERRIDE:ページ内容項目保存処理"

    Protected Overrides Function PageSave() As Boolean

        ' PageSave succeeds exactly when GetData returns True.
        If GetData() Then

            Return True

        End If

        Return False

    End Function

#End Region

#Region "画面内データの取得"

    Friend Function GetData() As Boolean

        Try


            '親フォーム情報設定
            Dim pform As frmZaiFw2PrintStyleInput = CType(Me.ParentForm, frmZaiFw2PrintStyleInput)

            '設定結果用データテーブルオブジェクト取得
            Dim zaiOutputStyleDt As ZaiOutputStyleData = pform.ResultData.ZaiOutputStyleData


            ' Writing mirrors PageAfterSelect and touches only row 0. The first pair stores "0"
            ' for option 0, otherwise "1". The second pair stores "1" (Goukei) for option 1,
            ' otherwise "0" (Uriage). A code "0" or "1" read in and saved unchanged comes back as
            ' the same code, while unknown codes are replaced by one of the two.
            If zaiOutputStyleDt.M_ZaiOutputStyle.Count = 0 Then


            Else

                '設定結果用行オブジェクト取得
                With zaiOutputStyleDt.M_ZaiOutputStyle(0)
                    '部門別损益比較書前期金額
                    If Me.optBumonNikiHikakuSonnekiZenkiOutput0.Checked Then

                        '  .期末残高
                        .BumonNikiHikakuSonnekiZenkiOutput = Kimatu
                    Else

                        '  .「同期対比」   
                        .BumonNikiHikakuSonnekiZenkiOutput = Dougetu
                    End If

                    '部門別损益比較書製造原価報告書の構成比の分母
                    If Me.optBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo1.Checked Then

                        '「製造原価報告書合計」   
                        .BumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo = Goukei
                    Else
                        '「売上高計」   
                        .BumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo = Uriage
                    End If


                End With
            End If

            Return False

        Catch ex As Exception
            ' After the message the function ends without an explicit Return, so it yields the
            ' Boolean default False.
            UIUtil.ShowErrorMessage("画面内データの取得処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

#End Region
End Class
