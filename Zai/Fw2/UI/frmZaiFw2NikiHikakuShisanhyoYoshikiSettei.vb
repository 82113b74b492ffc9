' Loads comparison trial balance output settings into pairs of option buttons, and writes the
' user's choices back to the first M_ZaiOutputStyle row of the ZaiOutputStyleData taken from the
' parent form. Load fetches the dataset, PageAfterSelect caches row 0 and checks one option per
' pair, and PageBeforeSelect goes through PageSave to GetData to store the options into that same
' cached row. The pairs do not share one mapping: for most of them option 1 stands for True or
' "1", but for GensonSonshitsu, Fukugokanjo and ZandakaNashiHojo option 0 does. The zero-balance
' auxiliary group is enabled only when auxiliary detail output is chosen.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.8.50")> _
Public Class frmZaiFw2NikiHikakuShisanhyoYoshikiSettei
    Inherits TreePageBase2

    ''' <summary>減損損失累計額（「0：いいえ」（減価償却累計額と合算しない））</summary>
    Private Const GensonSonshitsuKbnGassanShinai As String = "0"
    ''' <summary>減損損失累計額（「1：はい」（減価償却累計額と合算する））</summary>
    Private Const GensonSonshitsuKbnGassanSuru As String = "1"
    ''' <summary>損益計算書小計欄の貸借金額（「0:相殺して出力」）</summary>
    Private Const SonnekiKariKashiKbnSousatsu As String = "0"
    ''' <summary>損益計算書小計欄の貸借金額（「1:借方貸方の発生金額を出力」）</summary>
    Private Const SonnekiKariKashiKbnHasseiKingaku As String = "1"

#Region "Variables"
    ''' <summary>
    ''' Set once on Load from the parent form's ResultData and read again on every page select.
    ''' </summary>
    Private outputStyleData As ZaiOutputStyleData
    ''' <summary>
    ''' Row cached by PageAfterSelect and written by GetData. It stays Nothing until a select finds
    ''' at least one row.
    ''' </summary>
    Private rowOutputStyleData As ZaiOutputStyleData.M_ZaiOutputStyleRow
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Event handlers"
    ''' <summary>
    ''' ページロード時
    ''' </summary>
    Private Sub frmZaiFw2NikiHikakuShisanhyoYoshikiSettei_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' If the parent form is not a frmZaiFw2PrintStyleInput, the DirectCast throws, the error
        ' is shown, and outputStyleData stays Nothing.
        Try
            'データ受取
            outputStyleData = DirectCast(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロード時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページ選択時
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            ' With an empty table the options are left as they are and no row is cached. GetData
            ' then writes nothing, unless a row was cached on an earlier select.
            If outputStyleData.M_ZaiOutputStyle.Count = 0 Then
                Exit Sub
            End If
            ' Only the first row is used; any further rows are neither shown nor saved.
            rowOutputStyleData = outputStyleData.M_ZaiOutputStyle(0)

            If rowOutputStyleData.NikiHikakuShisanhyoKomonsakiNumberOutputKbn Then
                optNikiHikakuShisanhyoKomonsakiNumberOutputKbn1.Checked = True  'checked
            Else
                optNikiHikakuShisanhyoKomonsakiNumberOutputKbn0.Checked = True  'checked
            End If

            If rowOutputStyleData.NikiHikakuShisanhyoJimushoNameOutputKbn Then
                optNikiHikakuShisanhyoJimushoNameOutputKbn1.Checked = True  'checked
            Else
                optNikiHikakuShisanhyoJimushoNameOutputKbn0.Checked = True  'checked
            End If

            If rowOutputStyleData.NikiHikakuShisanhyoZandakaNashiKamokuKbn Then
                optNikiHikakuShisanhyoZandakaNashiKamokuKbn1.Checked = True  'checked
            Else
                optNikiHikakuShisanhyoZandakaNashiKamokuKbn0.Checked = True  'checked
            End If

            ' The mapping here is inverted: only the string "1" (merge with accumulated
            ' depreciation) checks option 0. Any other value, such as "0" or an empty string,
            ' checks option 1, and GetData would then save "0".
            If rowOutputStyleData.NikiHikakuShisanhyoGensonSonshitsuKbn = GensonSonshitsuKbnGassanSuru Then
                optNikiHikakuShisanhyoGensonSonshitsuKbn0.Checked = True  'checked
            Else
                optNikiHikakuShisanhyoGensonSonshitsuKbn1.Checked = True  'checked
            End If

            ' Only "1" selects option 1. Any other stored value shows option 0 and is saved back
            ' as "0", for example an empty string becomes "0".
            If rowOutputStyleData.NikiHikakuShisanhyoSonnekiKariKashiKbn = SonnekiKariKashiKbnHasseiKingaku Then
                optNikiHikakuShisanhyoSonnekiKariKashiKbn1.Checked = True  'checked
            Else
                optNikiHikakuShisanhyoSonnekiKariKashiKbn0.Checked = True  'checked
            End If

            ' True is shown on option 0 here, the reverse of the output-flag pairs above.
            If rowOutputStyleData.NikiHikakuShisanhyoFukugokanjoKbn Then
                optNikiHikakuShisanhyoFukugokanjoKbn0.Checked = True  'checked
            Else
                optNikiHikakuShisanhyoFukugokanjoKbn1.Checked = True  'checked
            End If

            If rowOutputStyleData.NikiHikakuShisanhyoHojoMeisaiKbn Then
                optNikiHikakuShisanhyoHojoMeisaiKbn1.Checked = True  'checked
            Else
                optNikiHikakuShisanhyoHojoMeisaiKbn0.Checked = True  'checked
            End If

            ' As with Fukugokanjo, True maps to option 0.
            If rowOutputStyleData.NikiHikakuShisanhyoZandakaNashiHojoKbn Then
                optNikiHikakuShisanhyoZandakaNashiHojoKbn0.Checked = True  'checked
            Else
                optNikiHikakuShisanhyoZandakaNashiHojoKbn1.Checked = True  'checked
            End If

            ' Done after all options are set so that the enabled state matches the loaded
            ' auxiliary detail value. A disabled group keeps its checked option, and GetData still
            ' saves it.
            If optNikiHikakuShisanhyoHojoMeisaiKbn0.Checked Then   'いいえ
                uclNikiHikakuShisanhyoZandakaNashiHojoKbn.Enabled = False
                pnlNikiHikakuShisanhyoZandakaNashiHojoKbn.Enabled = False
            Else
                uclNikiHikakuShisanhyoZandakaNashiHojoKbn.Enabled = True
                pnlNikiHikakuShisanhyoZandakaNashiHojoKbn.Enabled = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("他のページから移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ページ遷移前処理
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        ' The function has no Return, so it yields the Boolean default False whether or not the
        ' save succeeded or raised an error.
        Try
            Call PageSave()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' 補助明細項目のチェック変更時
    ''' </summary>
    Private Sub optNikiHikakuShisanhyoHojoMeisaiKbn_CheckedChanged(sender As Object, e As EventArgs) Handles optNikiHikakuShisanhyoHojoMeisaiKbn0.CheckedChanged, optNikiHikakuShisanhyoZandakaNashiHojoKbn1.CheckedChanged
        ' Subscribed to HojoMeisaiKbn0, which raises CheckedChanged both when it gains and when it
        ' loses its check. It is also subscribed to ZandakaNashiHojoKbn1, whose change does not
        ' alter the outcome because only HojoMeisaiKbn0 is read.
        Try
            If optNikiHikakuShisanhyoHojoMeisaiKbn0.Checked Then   'いいえ
                uclNikiHikakuShisanhyoZandakaNashiHojoKbn.Enabled = False
                pnlNikiHikakuShisanhyoZandakaNashiHojoKbn.Enabled = False
            Else
                uclNikiHikakuShisanhyoZandakaNashiHojoKbn.Enabled = True
                pnlNikiHikakuShisanhyoZandakaNashiHojoKbn.Enabled = True
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("補助明細項目のチェック変更時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 確認ボタンが押下時
    ''' </summary>
    Private Sub btnAffirmation_Click(sender As Object, e As EventArgs) Handles btnAffirmation.Click
        Try
            ' On the last page, confirming closes the whole parent form instead of moving to
            ' another page.
            If Me.IsLastPage Then
                Me.ParentForm.Close()
            Else
                Me.MoveNext()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "Methods"

    ''' <summary>
    ''' 内部データにこのページの内容を格納する
    ''' </summary>
    ''' <returns>問題がある場合true</returns>
    Protected Overrides Function PageSave() As Boolean
        ' The result of GetData is not used; PageSave yields the Boolean default False.
        Call GetData()
    End Function

    ''' <summary>
    ''' Without rowOutputStyleData set by PageAfterSelect nothing is written. Each value is decided only by
    ''' whether option 0 is checked, so if neither option is checked the other branch's value is
    ''' stored.
    ''' </summary>
    Friend Sub GetData()
        If rowOutputStyleData Is Nothing Then
            Exit Sub
        End If
        If optNikiHikakuShisanhyoKomonsakiNumberOutputKbn0.Checked Then
            rowOutputStyleData.NikiHikakuShisanhyoKomonsakiNumberOutputKbn = False      'いいえ
        Else
            rowOutputStyleData.NikiHikakuShisanhyoKomonsakiNumberOutputKbn = True
        End If

        If optNikiHikakuShisanhyoJimushoNameOutputKbn0.Checked Then
            rowOutputStyleData.NikiHikakuShisanhyoJimushoNameOutputKbn = False      'いいえ
        Else
            rowOutputStyleData.NikiHikakuShisanhyoJimushoNameOutputKbn = True
        End If

        If optNikiHikakuShisanhyoZandakaNashiKamokuKbn0.Checked Then
            rowOutputStyleData.NikiHikakuShisanhyoZandakaNashiKamokuKbn = False      'いいえ
        Else
            rowOutputStyleData.NikiHikakuShisanhyoZandakaNashiKamokuKbn = True
        End If

        ' This is the reverse of the mapping in PageAfterSelect: option 0 stores "1". For example,
        ' a loaded "1" checks option 0, and if left unchanged it is saved as "1" again.
        If optNikiHikakuShisanhyoGensonSonshitsuKbn0.Checked Then
            rowOutputStyleData.NikiHikakuShisanhyoGensonSonshitsuKbn = GensonSonshitsuKbnGassanSuru  'はい（１）
        Else
            rowOutputStyleData.NikiHikakuShisanhyoGensonSonshitsuKbn = GensonSonshitsuKbnGassanShinai  'いいえ（０）
        End If

        ' Option 0 stores "0" (offset), and anything else stores "1" (separate debit and credit
        ' amounts).
        If optNikiHikakuShisanhyoSonnekiKariKashiKbn0.Checked Then
            rowOutputStyleData.NikiHikakuShisanhyoSonnekiKariKashiKbn = SonnekiKariKashiKbnSousatsu  '相殺して出力（０）
        Else
            rowOutputStyleData.NikiHikakuShisanhyoSonnekiKariKashiKbn = SonnekiKariKashiKbnHasseiKingaku  '借方貸方の発生金額を出力（１）
        End If

        ' Option 0 means True for this flag, matching how PageAfterSelect displays it.
        If optNikiHikakuShisanhyoFukugokanjoKbn0.Checked Then
            rowOutputStyleData.NikiHikakuShisanhyoFukugokanjoKbn = True      'はい
        Else
            rowOutputStyleData.NikiHikakuShisanhyoFukugokanjoKbn = False
        End If

        ' The auxiliary detail choice is saved even though it also governs whether the next group
        ' is editable.
        If optNikiHikakuShisanhyoHojoMeisaiKbn0.Checked Then
            rowOutputStyleData.NikiHikakuShisanhyoHojoMeisaiKbn = False      '出力しない
        Else
            rowOutputStyleData.NikiHikakuShisanhyoHojoMeisaiKbn = True      '出力する
        End If

        ' This value is saved even while the group is disabled, so it keeps the last option shown.
        If optNikiHikakuShisanhyoZandakaNashiHojoKbn0.Checked Then
            rowOutputStyleData.NikiHikakuShisanhyoZandakaNashiHojoKbn = True      'はい
        Else
            rowOutputStyleData.NikiHikakuShisanhyoZandakaNashiHojoKbn = False
        End If
    End Sub
#End Region

End Class
