' Shows a modal dialog with per-business taxable sales, sales ratios and tax amounts for the
' period total, and lets the user choose which deductible purchase tax amount applies: option ①, ②
' or ③, where ③ is based on two chosen businesses. The caller must set KazeiKikankeiInfo before
' showing the form. Load fetches the komonsaki data and finds the total row (ZeiritsuKbn "0") in
' that data set. InitForm then fills the sheet and fields, and SetVisibleTekiyoTaisho decides
' which options are shown. Confirming writes the chosen businesses, Kbn code and applied amount
' back into that same row and returns OK. Every other close returns Cancel through the Closing
' handler.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' The form edits the caller's total row in place, so the caller sees the changes through
''' KazeiKikankeiInfo once the form returns OK.
''' </summary>
<Framework.Library.Attribute.ClassVersionAttribute("11.1.0")> Public Class frmZaiSh8PerMinashiSelect
    Inherits Zai.Fw.UI.frmZaiFwFormBase

#Region " 定数 "
    ''' <summary>
    ''' Column positions in shtKazeiKikanTotal that SetKazeiKikanKeiInfo writes to.
    ''' </summary>
    Private Enum SheetColumnIndex
        JigyoName = 0
        KazeiUriagedaka = 1
        UriageWariai = 2
        Shohizeigaku = 3
    End Enum

    ''' <summary>
    ''' Row positions in shtKazeiKikanTotal. The five businesses sit on odd rows with a row between
    ''' each. InitForm passes these same numbers as literals rather than through the enum.
    ''' </summary>
    Private Enum SheetRowIndex
        Jigyo1 = 1
        Jigyo2 = 3
        Jigyo3 = 5
        Jigyo4 = 7
        Jigyo5 = 9
        Kei = 11
        UchiSonota = 12
    End Enum

    ''' <summary>
    ''' Codes stored in TekiyoKojoTaishoShiireZeigakuKbn for options ①, ② and ③. InitForm reads them
    ''' and the confirm button writes them.
    ''' </summary>
    Private Const ZeigakuKbn1 As String = "1"
    Private Const ZeigakuKbn2 As String = "2"
    Private Const ZeigakuKbn3 As String = "3"
    ''' <summary>
    ''' Business numbers that the two ③ fields hold. GetKingaku3 and GetUpdateKojoShohizei compare
    ''' sorted pairs of fields against them.
    ''' </summary>
    Private Const Jigyo1 As Integer = 1
    Private Const Jigyo2 As Integer = 2
    Private Const Jigyo3 As Integer = 3
    Private Const Jigyo4 As Integer = 4
    Private Const Jigyo5 As Integer = 5
    ''' <summary>
    ''' ZeiritsuKbn key that Load uses to pick the total row out of the result table.
    ''' </summary>
    Private Const ZeiritsuKbnTotal As String = "0"
#End Region

#Region " 変数 "
    'クローズ時に呼び元へ返すDialogResult
    Private returnDialogResult As DialogResult

    '事務所
    Private m_komonsakiInfo As CmmKomonsakiInfoData

    '課税期間計
    Private m_kazeiKikankeiInfo As Jalnorex.Ixvorio.Zai.Sh.Data.CZaiJigyoBunruiCalcKekkaInfoData

    'Total情報行
    Private m_TotalkazeiKikankeiInfoRow As Jalnorex.Ixvorio.Zai.Sh.Data.CZaiJigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfoRow

    '課税売上高が存在するか否か
    Private isExsistKazeiUriage() As Boolean = New Boolean(5) {}
#End Region

#Region " コンストラクタ "
    ''' <summary>
    ''' The designer builds the controls here. Data is loaded later, in the Load handler.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region

#Region " プロパティ "
    '課税期間計
    Public Property KazeiKikankeiInfo() As Jalnorex.Ixvorio.Zai.Sh.Data.CZaiJigyoBunruiCalcKekkaInfoData
        Get
            ' Returns the caller's data set. Load, SetVisibleTekiyoTaisho and confirmation all
            ' work on it directly, so it must be set before the form is shown.
            Return m_kazeiKikankeiInfo
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Sh.Data.CZaiJigyoBunruiCalcKekkaInfoData)
            m_kazeiKikankeiInfo = value
        End Set
    End Property

    'Total用の課税期間計 
    Private ReadOnly Property TotalKazeiKikankeiInfoRow() As Jalnorex.Ixvorio.Zai.Sh.Data.CZaiJigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfoRow
        Get
            ' Stays Nothing until Load has looked up the total row. Every handler that reads it
            ' depends on that lookup having run.
            Return Me.m_TotalkazeiKikankeiInfoRow
        End Get
    End Property

    '事務所
    Private ReadOnly Property KomonsakiInfoRow() As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
        Get
            ' Only the first komonsaki row is used. InitForm reads business names from it with no
            ' Nothing check, so it relies on Load having fetched the data first.
            If Me.m_komonsakiInfo IsNot Nothing Then
                Return Me.m_komonsakiInfo.M_CmmKomonsakiInfo(0)
            Else
                Return Nothing
            End If
        End Get
    End Property

#End Region

#Region " フォームイベント "

    ''' <summary>
    ''' Order matters here. The Cancel result is set first so that any close, including the error
    ''' path, reports Cancel. The komonsaki data and total row must exist before InitForm reads
    ''' them.
    ''' </summary>
    Private Sub frmZaiSh8PerMinashiSelect_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'フォーム表示前に時間のかかる処理を行う
            returnDialogResult = Windows.Forms.DialogResult.Cancel

            Me.m_komonsakiInfo = New Zai.Fw.UI.ServiceGateway.ZaiFwKomonsakiInfoLogicGW().GetKomonsakiInfoData(Me.UserContext)

            '課税期間計
            Me.m_TotalkazeiKikankeiInfoRow = Me.KazeiKikankeiInfo.C_ZaiJigyoBunruiCalcKekkaInfo.FindByJimushoIDNaibuIDZeiritsuKbn(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, ZeiritsuKbnTotal)

            '画面初期化
            Call InitForm()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            CloseMe()

        End Try
    End Sub
    ''' <summary>
    ''' Every close path passes through here, so the dialog returns OK only when the confirm button
    ''' has set returnDialogResult beforehand.
    ''' </summary>
    Private Sub frmZaiSh8PerMinashiSelect_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            '画面クローズ時にダイアログ戻り値を設定する
            Me.DialogResult = returnDialogResult

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("画面終了時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

#End Region

#Region " コントロールイベント "

#Region "（第3） "

    ''' <summary>
    ''' F5 overwrite toggling is enabled only while a ③ business field has focus. The Leave handler
    ''' turns it off again.
    ''' </summary>
    Private Sub txtTokurei2Jigyo1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTokurei2Jigyo1.Enter
        Try
            '上書きを有効化する
            Call Me.EnabledFunctionUwagaki()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("③事業1にフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub txtTokurei2Jigyo1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTokurei2Jigyo1.Leave
        Try
            '上書きを無効化する
            Call Me.DisabledFunctionUwagaki()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("③事業1からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' The Modified guard skips values the user has not touched. Otherwise, the number is checked
    ''' against the flags SetVisibleTekiyoTaisho filled. For example, 3 with no row where
    ''' KazeiUriage3 is nonzero is rejected, and e.Cancel keeps focus in the field. A value of 0
    ''' indexes slot 0, which is never set True, so it is rejected too.
    ''' </summary>
    Private Sub txtTokurei2Jigyo1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTokurei2Jigyo1.Validating
        Try
            If txtTokurei2Jigyo1.Modified = False Then Exit Sub

            If Me.isExsistKazeiUriage(NullReplace.NInt(txtTokurei2Jigyo1.DBValue)) = False Then
                Call txtTokurei2Jigyo1.SetError()
                Call UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_JigyoAppointment", "", "", "", "", "", "")
                Call txtTokurei2Jigyo1.Focus()
                e.Cancel = True
                Exit Sub
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("③事業1の検証時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' Modified is cleared before the amount is recomputed, so later Validated events skip until
    ''' the next edit. For example, fields 4 and 2 are sorted to (2,4) by GetKingaku3, which returns
    ''' Sanshutsu25 into amount ③.
    ''' </summary>
    Private Sub txtTokurei2Jigyo1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTokurei2Jigyo1.Validated
        Try
            If txtTokurei2Jigyo1.Modified = False Then Exit Sub

            '事業1の値が変更された時に事業1～2から算出された課税売上割合を取得し③金額を更新する
            '値を全て確定する
            txtTokurei2Jigyo1.Modified = False

            txtKojoTaishoShiireZeigaku3.DBValue = GetKingaku3()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("③事業1の値確定時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' When overwrite is switched off, the field goes back to the stored NJigyo1. Setting Modified
    ''' lets the Validating and Validated guards pass, so the restored number is checked and amount
    ''' ③ is recomputed when Validate runs.
    ''' </summary>
    Private Sub txtTokurei2Jigyo1_OverWriteCheckedChanged() Handles txtTokurei2Jigyo1.OverWriteCheckedChanged
        Try
            If txtTokurei2Jigyo1.IsOverWrite = False Then
                txtTokurei2Jigyo1.DBValue = TotalKazeiKikankeiInfoRow.NJigyo1
                txtTokurei2Jigyo1.Modified = True
                MyBase.Validate()
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("③事業1の上書連動が切り替わった時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region " （第4） "
    Private Sub txtTokurei2Jigyo2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTokurei2Jigyo2.Enter
        Try
            '上書きを有効化する
            Call Me.EnabledFunctionUwagaki()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("③事業2にフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    Private Sub txtTokurei2Jigyo2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTokurei2Jigyo2.Leave
        Try
            '上書きを無効化する
            Call Me.DisabledFunctionUwagaki()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("③事業2からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' This runs the same existence check as the first field, then rejects the case where both
    ''' fields hold the same CalculateValue.
    ''' </summary>
    Private Sub txtTokurei2Jigyo2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTokurei2Jigyo2.Validating
        Try
            If txtTokurei2Jigyo2.Modified = False Then Exit Sub

            If Me.isExsistKazeiUriage(NullReplace.NInt(txtTokurei2Jigyo2.DBValue)) = False Then
                Call txtTokurei2Jigyo2.SetError()
                Call UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_JigyoAppointment", "", "", "", "", "", "")
                Call txtTokurei2Jigyo2.Focus()
                e.Cancel = True
                Exit Sub
            End If
            ' Picking the same category twice is rejected. This check is only made when the second
            ' field is validated, so IsValidForm repeats it at confirmation when option ③ is chosen.
            If txtTokurei2Jigyo2.CalculateValue = txtTokurei2Jigyo1.CalculateValue Then
                Call txtTokurei2Jigyo2.SetError()
                Call UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_JigyoAppointment", "", "", "", "", "", "")
                Call txtTokurei2Jigyo2.Focus()
                e.Cancel = True
                Exit Sub
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("③事業2の検証時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' This mirrors the first field's handler. GetKingaku3 sorts the pair, so which field changed
    ''' does not affect the amount chosen.
    ''' </summary>
    Private Sub txtTokurei2Jigyo2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTokurei2Jigyo2.Validated
        Try
            If txtTokurei2Jigyo2.Modified = False Then Exit Sub

            '事業2の値が変更された時に事業1～2から算出された課税売上割合を取得し③金額を更新する
            '値を全て確定する
            txtTokurei2Jigyo2.Modified = False

            txtKojoTaishoShiireZeigaku3.DBValue = GetKingaku3()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("③事業2の値確定時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' This restores NJigyo2 from the total row and forces revalidation, in the same way as the
    ''' first field's handler.
    ''' </summary>
    Private Sub txtTokurei2Jigyo2_OverWriteCheckedChanged() Handles txtTokurei2Jigyo2.OverWriteCheckedChanged
        Try
            If txtTokurei2Jigyo2.IsOverWrite = False Then
                txtTokurei2Jigyo2.DBValue = TotalKazeiKikankeiInfoRow.NJigyo2
                txtTokurei2Jigyo2.Modified = True
                MyBase.Validate()
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("③事業2の上書連動が切り替わった時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' NJigyo1 and NJigyo2 are written whichever option is chosen. Option ① copies
    ''' GensokuKeisanZeigaku and option ② copies Sanshutsu19. Option ③ first recomputes KojoShohizei
    ''' from the current fields, then applies it. If no option is checked, the Kbn and applied
    ''' amount stay unchanged.
    ''' </summary>
    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            '入力チェック処理
            If IsValidForm() = False Then Exit Sub

            '控除対象仕入部分の変更を呼び元へ登録する
            TotalKazeiKikankeiInfoRow.NJigyo1 = txtTokurei2Jigyo1.DBValue
            TotalKazeiKikankeiInfoRow.NJigyo2 = txtTokurei2Jigyo2.DBValue
            If optTekiyoTaisho1.Checked = True Then
                TotalKazeiKikankeiInfoRow.TekiyoKojoTaishoShiireZeigakuKbn = ZeigakuKbn1
                TotalKazeiKikankeiInfoRow.TekiyoKojoTaishoShiireZeigaku = TotalKazeiKikankeiInfoRow.GensokuKeisanZeigaku
            ElseIf optTekiyoTaisho2.Checked = True Then
                TotalKazeiKikankeiInfoRow.TekiyoKojoTaishoShiireZeigakuKbn = ZeigakuKbn2
                TotalKazeiKikankeiInfoRow.TekiyoKojoTaishoShiireZeigaku = TotalKazeiKikankeiInfoRow.Sanshutsu19
            ElseIf optTekiyoTaisho3.Checked = True Then
                TotalKazeiKikankeiInfoRow.KojoShohizei = GetUpdateKojoShohizei(TotalKazeiKikankeiInfoRow)
                TotalKazeiKikankeiInfoRow.TekiyoKojoTaishoShiireZeigakuKbn = ZeigakuKbn3
                TotalKazeiKikankeiInfoRow.TekiyoKojoTaishoShiireZeigaku = TotalKazeiKikankeiInfoRow.KojoShohizei
            End If

            '画面クローズ
            returnDialogResult = Windows.Forms.DialogResult.OK
            Me.Close()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("確認ボタンクリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' This acts only when a ③ business field is the active control, which matches where the Enter
    ''' and Leave handlers enable F5.
    ''' </summary>
    Private Sub uclBaseFunction_F5KeyDown() Handles uclBaseFunction.F5KeyDown
        Try
            '上書きの切り替え
            If Me.ActiveControl Is txtTokurei2Jigyo1 Then
                txtTokurei2Jigyo1.IsOverWrite = Not txtTokurei2Jigyo1.IsOverWrite
            ElseIf Me.ActiveControl Is txtTokurei2Jigyo2 Then
                txtTokurei2Jigyo2.IsOverWrite = Not txtTokurei2Jigyo2.IsOverWrite
            End If

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("F5:上書切替を押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' This only moves focus to the confirm button. It does not confirm. Leaving the current field
    ''' lets its validation run first.
    ''' </summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            MyBase.btnBaseAffirmation.Focus()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("F10:確認へを押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' This closes without setting OK, so the Closing handler returns Cancel.
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            Me.Close()

        Catch ex As Exception
            Call UIUtil.ShowErrorMessage("F12:終了を押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region " Privateメソッド "

    ''' <summary>
    ''' This fills the sheet first, then the amounts and business fields, then the option buttons
    ''' from the stored Kbn. SetVisibleTekiyoTaisho must run last because it may override the option
    ''' just selected. A Kbn other than "1", "2" or "3" leaves the options as designed.
    ''' </summary>
    Private Sub InitForm()
        '事業名称の設定
        '①
        Call SetKazeiKikanKeiInfo(1, KomonsakiInfoRow.JigyoName1, TotalKazeiKikankeiInfoRow.NKazeiUriage1, TotalKazeiKikankeiInfoRow.NUriageRate1, TotalKazeiKikankeiInfoRow.NShohizei1)
        '②
        Call SetKazeiKikanKeiInfo(3, KomonsakiInfoRow.JigyoName2, TotalKazeiKikankeiInfoRow.NKazeiUriage2, TotalKazeiKikankeiInfoRow.NUriageRate2, TotalKazeiKikankeiInfoRow.NShohizei2)
        '③
        Call SetKazeiKikanKeiInfo(5, KomonsakiInfoRow.JigyoName3, TotalKazeiKikankeiInfoRow.NKazeiUriage3, TotalKazeiKikankeiInfoRow.NUriageRate3, TotalKazeiKikankeiInfoRow.NShohizei3)
        '④
        Call SetKazeiKikanKeiInfo(7, KomonsakiInfoRow.JigyoName4, TotalKazeiKikankeiInfoRow.NKazeiUriage4, TotalKazeiKikankeiInfoRow.NUriageRate4, TotalKazeiKikankeiInfoRow.NShohizei4)
        '⑤
        Call SetKazeiKikanKeiInfo(9, KomonsakiInfoRow.JigyoName5, TotalKazeiKikankeiInfoRow.NKazeiUriage5, TotalKazeiKikankeiInfoRow.NUriageRate5, TotalKazeiKikankeiInfoRow.NShohizei5)

        '計
        Call SetKazeiKikanKeiInfo(11, String.Empty, TotalKazeiKikankeiInfoRow.NGokeiKazeiUriage, TotalKazeiKikankeiInfoRow.NGokeiUriageRate, TotalKazeiKikankeiInfoRow.NGokeiShouhizei)
        'うちその他
        Call SetKazeiKikanKeiInfo(12, String.Empty, TotalKazeiKikankeiInfoRow.NSonotaKazeiUriage, DBNull.Value, TotalKazeiKikankeiInfoRow.NSonotaShohizei)

        '（1）
        txtKojoTaishoShiireZeigaku1.DBValue = Me.TotalKazeiKikankeiInfoRow.NGensokuKeisanZeigaku
        '（2）・事業1
        txtTokurei1Jigyo.DBValue = Me.TotalKazeiKikankeiInfoRow.NTekiyoMinashiShiireRate
        '（2）
        txtKojoTaishoShiireZeigaku2.DBValue = Me.TotalKazeiKikankeiInfoRow.NSanshutsu19

        '（3）・事業1
        txtTokurei2Jigyo1.DBValue = Me.TotalKazeiKikankeiInfoRow.NJigyo1
        '（3）・事業2
        txtTokurei2Jigyo2.DBValue = Me.TotalKazeiKikankeiInfoRow.NJigyo2
        '（3）
        txtKojoTaishoShiireZeigaku3.DBValue = Me.TotalKazeiKikankeiInfoRow.NKojoShohizei

        '適用対象
        Select Case Me.TotalKazeiKikankeiInfoRow.TekiyoKojoTaishoShiireZeigakuKbn
            Case ZeigakuKbn1
                optTekiyoTaisho1.Checked = True
            Case ZeigakuKbn2
                optTekiyoTaisho2.Checked = True
            Case ZeigakuKbn3
                optTekiyoTaisho3.Checked = True
        End Select

        '表示非表示
        Call SetVisibleTekiyoTaisho()
    End Sub

    ''' <summary>
    ''' Business names are padded to 22 Shift_JIS bytes, where full-width characters count as 2, so
    ''' the closing parentheses line up. For example, a name of 5 full-width characters is 10 bytes
    ''' and gets 12 spaces. Rows above 9 (the total and the "other" row) get no name cell. A DBNull
    ''' argument leaves that cell blank, as for the ratio in row 12.
    ''' </summary>
    Private Sub SetKazeiKikanKeiInfo(ByVal rowIndex As Integer, ByVal jigyoName As String, ByVal kazeiUriage As Object, _
                                        ByVal uriageWari As Object, ByVal shohizeigaku As Object)
        If rowIndex <= 9 Then
            Dim length As Integer = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(jigyoName)
            Dim JigyoSpace As String = Space(22 - length)
            shtKazeiKikanTotal.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumnIndex.JigyoName, rowIndex), String.Format("（{0}{1}）", jigyoName, JigyoSpace), False, False, "オーバーフローが発生しました。")
        End If
        shtKazeiKikanTotal.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumnIndex.KazeiUriagedaka, rowIndex), kazeiUriage, False, False, "オーバーフローが発生しました。")
        shtKazeiKikanTotal.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumnIndex.UriageWariai, rowIndex), uriageWari, False, False, "オーバーフローが発生しました。")
        shtKazeiKikanTotal.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumnIndex.Shohizeigaku, rowIndex), shohizeigaku, False, False, "オーバーフローが発生しました。")
    End Sub

    ''' <summary>
    ''' The two field numbers are sorted so that the order of entry does not matter. The 10 pairs of
    ''' 1–5 map in order to Sanshutsu20 through Sanshutsu29. For example, (5,2) becomes (2,5), which
    ''' maps to Sanshutsu26. Equal numbers or numbers outside 1–5 match no branch and return 0.
    ''' </summary>
    Private Function GetKingaku3() As Decimal
        Dim kingaku As Decimal
        Dim jigyoNo1 As Integer = NullReplace.NInt(txtTokurei2Jigyo1.DBValue)
        Dim jigyoNo2 As Integer = NullReplace.NInt(txtTokurei2Jigyo2.DBValue)
        If jigyoNo2 < jigyoNo1 Then
            Dim temp As Integer = jigyoNo1
            jigyoNo1 = jigyoNo2
            jigyoNo2 = temp
        End If

        If jigyoNo1 = Jigyo1 AndAlso jigyoNo2 = Jigyo2 Then
            kingaku = TotalKazeiKikankeiInfoRow.Sanshutsu20
        ElseIf jigyoNo1 = Jigyo1 AndAlso jigyoNo2 = Jigyo3 Then
            kingaku = TotalKazeiKikankeiInfoRow.Sanshutsu21
        ElseIf jigyoNo1 = Jigyo1 AndAlso jigyoNo2 = Jigyo4 Then
            kingaku = TotalKazeiKikankeiInfoRow.Sanshutsu22
        ElseIf jigyoNo1 = Jigyo1 AndAlso jigyoNo2 = Jigyo5 Then
            kingaku = TotalKazeiKikankeiInfoRow.Sanshutsu23
        ElseIf jigyoNo1 = Jigyo2 AndAlso jigyoNo2 = Jigyo3 Then
            kingaku = TotalKazeiKikankeiInfoRow.Sanshutsu24
        ElseIf jigyoNo1 = Jigyo2 AndAlso jigyoNo2 = Jigyo4 Then
            kingaku = TotalKazeiKikankeiInfoRow.Sanshutsu25
        ElseIf jigyoNo1 = Jigyo2 AndAlso jigyoNo2 = Jigyo5 Then
            kingaku = TotalKazeiKikankeiInfoRow.Sanshutsu26
        ElseIf jigyoNo1 = Jigyo3 AndAlso jigyoNo2 = Jigyo4 Then
            kingaku = TotalKazeiKikankeiInfoRow.Sanshutsu27
        ElseIf jigyoNo1 = Jigyo3 AndAlso jigyoNo2 = Jigyo5 Then
            kingaku = TotalKazeiKikankeiInfoRow.Sanshutsu28
        ElseIf jigyoNo1 = Jigyo4 AndAlso jigyoNo2 = Jigyo5 Then
            kingaku = TotalKazeiKikankeiInfoRow.Sanshutsu29
        End If
        Return kingaku
    End Function

    ''' <summary>
    ''' This uses the same pair-to-field mapping as GetKingaku3 but reads the row it is given. The
    ''' confirm button passes the total row, so both functions return the same amount for the same
    ''' fields.
    ''' </summary>
    Private Function GetUpdateKojoShohizei(ByVal kazeiKikankeiInfoRow As Jalnorex.Ixvorio.Zai.Sh.Data.CZaiJigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfoRow) As Decimal
        Dim kingaku As Decimal
        Dim jigyoNo1 As Integer = NullReplace.NInt(txtTokurei2Jigyo1.DBValue)
        Dim jigyoNo2 As Integer = NullReplace.NInt(txtTokurei2Jigyo2.DBValue)
        If jigyoNo2 < jigyoNo1 Then
            Dim temp As Integer = jigyoNo1
            jigyoNo1 = jigyoNo2
            jigyoNo2 = temp
        End If

        If jigyoNo1 = Jigyo1 AndAlso jigyoNo2 = Jigyo2 Then
            kingaku = kazeiKikankeiInfoRow.Sanshutsu20
        ElseIf jigyoNo1 = Jigyo1 AndAlso jigyoNo2 = Jigyo3 Then
            kingaku = kazeiKikankeiInfoRow.Sanshutsu21
        ElseIf jigyoNo1 = Jigyo1 AndAlso jigyoNo2 = Jigyo4 Then
            kingaku = kazeiKikankeiInfoRow.Sanshutsu22
        ElseIf jigyoNo1 = Jigyo1 AndAlso jigyoNo2 = Jigyo5 Then
            kingaku = kazeiKikankeiInfoRow.Sanshutsu23
        ElseIf jigyoNo1 = Jigyo2 AndAlso jigyoNo2 = Jigyo3 Then
            kingaku = kazeiKikankeiInfoRow.Sanshutsu24
        ElseIf jigyoNo1 = Jigyo2 AndAlso jigyoNo2 = Jigyo4 Then
            kingaku = kazeiKikankeiInfoRow.Sanshutsu25
        ElseIf jigyoNo1 = Jigyo2 AndAlso jigyoNo2 = Jigyo5 Then
            kingaku = kazeiKikankeiInfoRow.Sanshutsu26
        ElseIf jigyoNo1 = Jigyo3 AndAlso jigyoNo2 = Jigyo4 Then
            kingaku = kazeiKikankeiInfoRow.Sanshutsu27
        ElseIf jigyoNo1 = Jigyo3 AndAlso jigyoNo2 = Jigyo5 Then
            kingaku = kazeiKikankeiInfoRow.Sanshutsu28
        ElseIf jigyoNo1 = Jigyo4 AndAlso jigyoNo2 = Jigyo5 Then
            kingaku = kazeiKikankeiInfoRow.Sanshutsu29
        End If
        Return kingaku
    End Function

    ''' <summary>
    ''' This checks only when ③ is shown and chosen, because the Validating checks run only after an
    ''' edit. Any earlier error mark is cleared first. A 0 from GetKingaku3 rejects both an unpaired
    ''' selection and a pair whose stored amount is 0.
    ''' </summary>
    Private Function IsValidForm() As Boolean
        '事業の重複を確認する
        If txtTokurei2Jigyo2.Visible = True AndAlso optTekiyoTaisho3.Checked = True Then
            txtTokurei2Jigyo2.ClearError()
            If txtTokurei2Jigyo2.CalculateValue = txtTokurei2Jigyo1.CalculateValue Then
                txtTokurei2Jigyo2.SetError()
                Call UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_JigyoAppointment", "", "", "", "", "", "")
                Call txtTokurei2Jigyo2.Focus()
                Return False
            End If

            If Decimal.Zero = GetKingaku3() Then
                txtTokurei2Jigyo2.SetError()
                Call UIUtil.ShowMessage(MyBase.UserContext, "Zai_Err_JigyoAppointment", "", "", "", "", "", "")
                Call txtTokurei2Jigyo2.Focus()
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' The number of businesses comes from sales in any row of the table, while the ratios come
    ''' from the total row. Option ② is shown when at least 2 businesses have sales and one ratio is
    ''' at least 75. Option ③ is shown when at least 3 businesses have sales and some pair of ratios
    ''' sums to at least 75. For example, ratios 50, 30 and 20 show ③ (50+30=80) but not ②. Ratios
    ''' 40, 30, 20 and 10 show neither, and the panel is hidden.
    ''' </summary>
    Private Sub SetVisibleTekiyoTaisho()
        'すべての課税売上割合の事業を使うことも出来るため、課税売上割合に事業が含まれているかのみでも選択することができる
        'そのため、課税売上割合の有無で[使用するみなし消費税額]の表示を決定する

        '存在する課税売上割合を確認する
        Dim kazeiUriageList As Decimal() = {TotalKazeiKikankeiInfoRow.UriageRate1, _
                                            TotalKazeiKikankeiInfoRow.UriageRate2, _
                                            TotalKazeiKikankeiInfoRow.UriageRate3, _
                                            TotalKazeiKikankeiInfoRow.UriageRate4, _
                                            TotalKazeiKikankeiInfoRow.UriageRate5}
        Dim kazeiUriageKakuninCount As Integer = 0    '課税売上割合を持っている事業が2以上あるかを確認するカウント

        Dim isExsistkazeiUriage75 As Boolean = False    '課税売上割合が75％以上が存在する
        Dim isExsistkazeiUriage2_75 As Boolean = False    '課税売上割合が2つ以上の事業から75％以上を含む

        '課税売上高があるかどうかを確認する
        For i As Integer = 1 To 5
            ' For i=3 the filter is "KazeiUriage3<>0". A business counts when any row has nonzero
            ' sales for it. This also sets the flags that the Validating handlers index by
            ' business number.
            If KazeiKikankeiInfo.C_ZaiJigyoBunruiCalcKekkaInfo.Select(String.Format("KazeiUriage{0}<>0", i)).Length <> 0 Then
                kazeiUriageKakuninCount += 1
                isExsistKazeiUriage(i) = True
            Else
                '存在しない場合は無効化チェック用にfalseセットする
                isExsistKazeiUriage(i) = False
            End If
        Next

        '課税売上割合を持っている事業が2つ以上の場合にtrueとする
        If 2 <= kazeiUriageKakuninCount Then

            ' The loop stops at the first single ratio of 75 or more. The pair loop below runs
            ' only inside the same count guard.
            For Each kazeiUriage As Decimal In kazeiUriageList
                '75以上があるか確認
                If 75 <= kazeiUriage Then
                    isExsistkazeiUriage75 = True
                    Exit For
                End If
            Next

            ' This checks each unordered pair once, 10 pairs in all, with index always greater
            ' than i. Exit For leaves only the inner loop, so the check after it is what stops the
            ' outer loop.
            For i As Integer = 0 To kazeiUriageList.Length - 1
                For index As Integer = i + 1 To kazeiUriageList.Length - 1
                    '2つ以上の項目から75以上があるか確認
                    If 75 <= kazeiUriageList(i) + kazeiUriageList(index) Then
                        isExsistkazeiUriage2_75 = True
                        Exit For
                    End If
                Next
                If isExsistkazeiUriage2_75 = True Then
                    Exit For
                End If
            Next

        End If

        Dim isDisplayTokurei1 As Boolean = False
        Dim isDisplayTokurei2 As Boolean = False
        '課税売上割合が2以上あり、75以上の項目が存在するかの判定
        If 2 <= kazeiUriageKakuninCount Then
            If isExsistkazeiUriage75 = True Then
                isDisplayTokurei1 = True
            End If
            '課税売上割合が3つ以上ある場合に実行
            If 3 <= kazeiUriageKakuninCount Then
                If isExsistkazeiUriage2_75 = True Then
                    isDisplayTokurei2 = True
                End If
            End If
        End If

        '布石とした情報により画面の表示を定義
        Call SetVisibleTokurei1(isDisplayTokurei1)
        Call SetVisibleTokurei2(isDisplayTokurei2)
        ' If the stored choice is now hidden, the selection falls back to option ①, so
        ' confirmation never applies a hidden option.
        If (optTekiyoTaisho2.Checked = True AndAlso isDisplayTokurei1 = False) OrElse (optTekiyoTaisho3.Checked = True AndAlso isDisplayTokurei2 = False) Then
            optTekiyoTaisho2.Checked = False
            optTekiyoTaisho3.Checked = False
            optTekiyoTaisho1.Checked = True
        End If
        'みなし選択が全てできない場合（課税売上高がないものしか含まれていない場合）は適用対象を非表示にする
        If isDisplayTokurei1 = False AndAlso isDisplayTokurei2 = False Then
            ' The panel is only ever hidden here, never re-shown. It relies on its design-time
            ' visibility, and with it hidden option ① is in effect.
            pnlTekiyoTaisho.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shows or hides all controls that belong to option ② together, including its option button.
    ''' </summary>
    Private Sub SetVisibleTokurei1(ByVal isVisible As Boolean)
        lblKojoMessage2.Visible = isVisible
        lblKojoMessage21.Visible = isVisible
        lblKojoMessage22.Visible = isVisible
        txtTokurei1Jigyo.Visible = isVisible
        txtKojoTaishoShiireZeigaku2.Visible = isVisible
        optTekiyoTaisho2.Visible = isVisible
    End Sub

    ''' <summary>
    ''' Shows or hides both ③ business fields, amount ③ and option ③ together. IsValidForm relies on
    ''' the second field's visibility to tell whether ③ is offered.
    ''' </summary>
    Private Sub SetVisibleTokurei2(ByVal isVisible As Boolean)
        lblKojoMessage3.Visible = isVisible
        lblKojoMessage31.Visible = isVisible
        lblKojoMessage32.Visible = isVisible
        lblKojoMessage33.Visible = isVisible
        lblKojoMessage34.Visible = isVisible
        txtTokurei2Jigyo1.Visible = isVisible
        txtTokurei2Jigyo2.Visible = isVisible
        txtKojoTaishoShiireZeigaku3.Visible = isVisible
        optTekiyoTaisho3.Visible = isVisible
    End Sub

    '上書きを有効化する
    Private Sub EnabledFunctionUwagaki()
        ' Labels and enables F5 while a ③ business field has focus. DisabledFunctionUwagaki below
        ' clears both again on Leave.
        uclBaseFunction.F5KeyText = "上書切替"
        uclBaseFunction.F5Enabled = True
    End Sub

    '上書きを無効化する
    Private Sub DisabledFunctionUwagaki()
        uclBaseFunction.F5KeyText = String.Empty
        uclBaseFunction.F5Enabled = False
    End Sub

#End Region

End Class
