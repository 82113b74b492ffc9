' Shows a modal dialog where the user picks which deductible purchase tax amount to apply for the
' client in the user context: ① the principle amount, ② special rule 1, or ③ special rule 2 over a
' chosen pair of businesses. The caller hands in the calculation data through KazeiKikankeiInfo
' before the form loads. Load finds the total row whose rate category is "0", InitForm fills the
' summary sheet and editors from it, and SetVisibleTekiyoTaisho decides which rules are offered
' and records which businesses have taxable sales. The two ③ editors check business codes against
' that record and recompute the ③ amount through GetKingaku3, with F5 toggling overwrite on the
' focused editor. The confirm button writes the pair, the chosen category and the chosen amount
' into each rate-category row it finds, and only that path makes Closing return OK.
Imports System.ComponentModel
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.UIUtil
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Framework.Library

<ClassVersionAttribute("11.1.0")> _
Partial Public Class frmZaiSh6ShuMinashiSelect
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "列挙"
    ''' <summary>行番号</summary>
    Private Enum SheetRowIndex
        ''' <summary>
        ''' These are sheet rows, not business codes. Each business takes every other row starting
        ''' at 1, so business n sits on row 2n−1 (business 4 is on row 7), followed by the total on
        ''' row 13 and the "of which other" row on row 14. SetKazeiKikanKeiInfo writes a name cell
        ''' only for rows up to Jigyo6.
        ''' </summary>
        Jigyo1 = 1
        Jigyo2 = 3
        Jigyo3 = 5
        Jigyo4 = 7
        Jigyo5 = 9
        Jigyo6 = 11
        Kei = 13
        UchiSonota = 14
    End Enum

    ''' <summary>列番号</summary>
    Private Enum SheetColumnIndex
        ''' <summary>
        ''' Column positions in shtKazeiKikanTotal, numbered from 0 in declaration order: name,
        ''' taxable sales, sales ratio, tax amount.
        ''' </summary>
        JigyoName = 0
        KazeiUriagedaka
        UriageWariai
        Shohizeigaku
    End Enum

#End Region

#Region "定数"
    ''' <summary>適用する控除対象仕入税額区分：①原則通り</summary>
    Private Const ZeigakuKbn1 As String = "1"
    ''' <summary>適用する控除対象仕入税額区分：②特例１</summary>
    Private Const ZeigakuKbn2 As String = "2"
    ''' <summary>適用する控除対象仕入税額区分：③特例２</summary>
    Private Const ZeigakuKbn3 As String = "3"

    ''' <summary>
    ''' Business codes as entered in the ③ editors, compared in GetKingaku3 and
    ''' GetUpdateKojoShohizei. They share names with SheetRowIndex members, but only Jigyo1 has the
    ''' same value in both, so the two sets cannot be used for each other.
    ''' </summary>
    Private Const Jigyo1 As Integer = 1
    Private Const Jigyo2 As Integer = 2
    Private Const Jigyo3 As Integer = 3
    Private Const Jigyo4 As Integer = 4
    Private Const Jigyo5 As Integer = 5
    Private Const Jigyo6 As Integer = 6

    '課税期間計の税率区分
    Private Const ZeiritsuKbnTotal As String = "0"
#End Region

    ''' <summary>ダイアログ戻り値</summary>
    Private returnDialogResult As DialogResult

    ''' <summary>顧問先情報データ</summary>
    Private m_komonsakiInfo As CmmKomonsakiInfoData

    ''' <summary>課税期間計データ</summary>
    Private m_kazeiKikankeiInfo As CZaiJigyoBunruiCalcKekkaInfo2Data

    ''' <summary>複数税率対応課税期間計データ</summary>
    Private m_TotalkazeiKikankeiInfoRow As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row

    ''' <summary>事業ごとの課税売上高の有無</summary>
    Private isExsistKazeiUriage(6) As Boolean

    ''' <summary>税率区分の一覧</summary>
    Private ReadOnly zeiritsuKbnList As String() = New String() {"0", "1", "2", "3", "4", "5", "9"}

    ''' <summary>課税期間計データ</summary>
    Public Property KazeiKikankeiInfo As CZaiJigyoBunruiCalcKekkaInfo2Data
        Get
            ' Must be set by the caller before the form is shown, because Load reads it at once.
            ' After an OK result the caller finds the applied amounts in this same object, since
            ' the confirm button assigns them to its rows.
            Return m_kazeiKikankeiInfo
        End Get
        Set(value As CZaiJigyoBunruiCalcKekkaInfo2Data)
            m_kazeiKikankeiInfo = value
        End Set
    End Property

    ''' <summary>複数税率対応課税期間計データ行</summary>
    Private ReadOnly Property TotalKazeiKikankeiInfoRow As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row
        Get
            ' Holds the row for rate category "0" found in Load. It is Nothing when no such row
            ' exists, in which case InitForm throws and the exception lands in Load's error
            ' handler.
            Return m_TotalkazeiKikankeiInfoRow
        End Get
    End Property

    ''' <summary>顧問先情報</summary>
    ''' <remarks>使用するとき以外は呼ばない</remarks>
    Private ReadOnly Property KomonsakiInfoRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
        Get
            ' Reads the first client row on each call. InitForm dereferences the result for every
            ' business name, so a Nothing or an empty table here also ends in Load's error
            ' handler.
            If m_komonsakiInfo IsNot Nothing Then
                Return m_komonsakiInfo.M_CmmKomonsakiInfo(0)
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' returnDialogResult starts as Cancel so that every close other than the confirm path reports
    ''' Cancel. The total row must be found before InitForm runs, because InitForm reads it for the
    ''' sheet and every control.
    ''' </summary>
    Private Sub frmZaiSh6ShuMinashiSelect_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' ダイアログ戻り値
            returnDialogResult = DialogResult.Cancel

            '顧問先情報を取得する
            m_komonsakiInfo = New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwKomonsakiInfoLogicGW().GetKomonsakiInfoData(Me.UserContext)

            '複数税率対応課税期間計のデータを取得する
            m_TotalkazeiKikankeiInfoRow = KazeiKikankeiInfo.C_ZaiJigyoBunruiCalcKekkaInfo2.FindByJimushoIDNaibuIDZeiritsuKbn(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, ZeiritsuKbnTotal)

            InitForm()

        Catch ex As Exception
            ' Any failure while loading, such as a missing total row or client row, shows this
            ' message and then calls CloseMe.
            ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
        End Try

    End Sub

    ''' <summary>
    ''' Copies the stored result into DialogResult on every close, whether it comes from F12, the
    ''' window's close box or the confirm button. Only btnBaseAffirmation_Click sets the result to
    ''' OK before closing.
    ''' </summary>
    Private Sub frmZaiSh6ShuMinashiSelect_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Try
            ' 終了前にダイアログ戻り値を設定する
            Me.DialogResult = returnDialogResult

        Catch ex As Exception
            ShowErrorMessage("画面終了時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "課税売上高３【事業１】"

    ''' <summary>
    ''' Entering either ③ editor offers F5 as the overwrite toggle, and Leave withdraws it. F5 is
    ''' therefore enabled only while one of these two editors has focus.
    ''' </summary>
    Private Sub txtTokurei2Jigyo1_Enter(sender As Object, e As EventArgs) Handles txtTokurei2Jigyo1.Enter
        Try
            EnabledFunctionUwagaki()
        Catch ex As Exception
            ShowErrorMessage("③事業1にフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtTokurei2Jigyo1_Leave(sender As Object, e As EventArgs) Handles txtTokurei2Jigyo1.Leave
        Try
            DisabledFunctionUwagaki()
        Catch ex As Exception
            ShowErrorMessage("③事業1からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtTokurei2Jigyo1_Validating(sender As Object, e As CancelEventArgs) Handles txtTokurei2Jigyo1.Validating
        Try
            ' Modified is set by the overwrite handler below and cleared in Validated, so an
            ' editor whose value has not changed since its last check is not checked again.
            If Not txtTokurei2Jigyo1.Modified Then
                Exit Sub
            End If

            ' isExsistKazeiUriage is indexed by business code and filled by
            ' SetVisibleTekiyoTaisho. A code whose business has no taxable sales in any rate row
            ' is rejected. Index 0 is never set and stays False, so a code of 0 is rejected too.
            ' Cancelling keeps focus in the editor.
            If Not isExsistKazeiUriage(NullReplace.NInt(txtTokurei2Jigyo1.DBValue)) Then
                txtTokurei2Jigyo1.SetError()
                ShowMessage(Me.UserContext, "Zai_Err_JigyoAppointment", "", "", "", "", "", "")
                txtTokurei2Jigyo1.Focus()
                e.Cancel = True
                Exit Sub
            End If

        Catch ex As Exception
            ShowErrorMessage("③事業1の検証時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtTokurei2Jigyo1_Validated(sender As Object, e As EventArgs) Handles txtTokurei2Jigyo1.Validated
        Try

            If Not txtTokurei2Jigyo1.Modified Then
                Exit Sub
            End If

            ' Cleared first, so later validation passes, for example from focus moves, do not
            ' recompute until the code changes again.
            txtTokurei2Jigyo1.Modified = False

            ' GetKingaku3 reads both editors, so a change in either one refreshes the ③ amount
            ' shown.
            txtKojoTaishoShiireZeigaku3.DBValue = GetKingaku3()      '③控除対象仕入税額を表示する

        Catch ex As Exception
            ShowErrorMessage("③事業1の値確定時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtTokurei2Jigyo1_OverWriteCheckedChanged() Handles txtTokurei2Jigyo1.OverWriteCheckedChanged
        Try

            ' Turning overwrite off discards the typed code and restores the stored NJigyo1.
            ' Modified is forced to True because the Validating and Validated handlers do nothing
            ' otherwise. Me.Validate then makes them check the restored code and recompute the ③
            ' amount.
            If txtTokurei2Jigyo1.IsOverWrite = False Then
                'データを戻す
                txtTokurei2Jigyo1.DBValue = TotalKazeiKikankeiInfoRow.NJigyo1
                txtTokurei2Jigyo1.Modified = True
                'コントロールのバリデートを行う
                Me.Validate()
            End If

        Catch ex As Exception
            ShowErrorMessage("③事業1の上書連動が切り替わった時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "課税売上高３【事業2】"

    Private Sub txtTokurei2Jigyo2_Enter(sender As Object, e As EventArgs) Handles txtTokurei2Jigyo2.Enter
        Try
            EnabledFunctionUwagaki()
        Catch ex As Exception
            ShowErrorMessage("③事業2にフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtTokurei2Jigyo2_Leave(sender As Object, e As EventArgs) Handles txtTokurei2Jigyo2.Leave
        Try
            DisabledFunctionUwagaki()
        Catch ex As Exception
            ShowErrorMessage("③事業2からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtTokurei2Jigyo2_Validating(sender As Object, e As CancelEventArgs) Handles txtTokurei2Jigyo2.Validating
        Try
            If Not txtTokurei2Jigyo2.Modified Then
                Exit Sub
            End If

            ' Same sales check as the first editor. Unlike the first editor, this one also rejects
            ' a code equal to the other editor's code.
            If Not isExsistKazeiUriage(NullReplace.NInt(txtTokurei2Jigyo2.DBValue)) Then
                txtTokurei2Jigyo2.SetError()
                ShowMessage(Me.UserContext, "Zai_Err_JigyoAppointment", "", "", "", "", "", "")
                txtTokurei2Jigyo2.Focus()
                e.Cancel = True
                Exit Sub
            End If

            ' The two businesses of special rule 2 must differ. The same check is repeated in
            ' IsValidForm, when ③ is chosen, for when this editor was never modified.
            If txtTokurei2Jigyo2.CalculateValue = txtTokurei2Jigyo1.CalculateValue Then
                txtTokurei2Jigyo2.SetError()
                ShowMessage(Me.UserContext, "Zai_Err_JigyoAppointment", "", "", "", "", "", "")
                txtTokurei2Jigyo2.Focus()
                e.Cancel = True
                Exit Sub
            End If
        Catch ex As Exception
            ShowErrorMessage("③事業2の検証時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtTokurei2Jigyo2_Validated(sender As Object, e As EventArgs) Handles txtTokurei2Jigyo2.Validated
        Try
            If Not txtTokurei2Jigyo2.Modified Then
                Exit Sub
            End If

            ' Cleared for the same reason as in the first editor's Validated handler.
            txtTokurei2Jigyo2.Modified = False

            txtKojoTaishoShiireZeigaku3.DBValue = GetKingaku3()     '③控除対象仕入税額を表示する

        Catch ex As Exception
            ShowErrorMessage("③事業2の値確定時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtTokurei2Jigyo2_OverWriteCheckedChanged() Handles txtTokurei2Jigyo2.OverWriteCheckedChanged
        Try

            ' Mirrors the first editor's handler, restoring NJigyo2 instead.
            If txtTokurei2Jigyo2.IsOverWrite = False Then
                'データを戻す
                txtTokurei2Jigyo2.DBValue = TotalKazeiKikankeiInfoRow.NJigyo2
                txtTokurei2Jigyo2.Modified = True
                'コントロールのバリデートを行う
                Me.Validate()
            End If

        Catch ex As Exception
            ShowErrorMessage("③事業2の上書連動が切り替わった時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

    Private Sub btnBaseAffirmation_Click(sender As Object, e As EventArgs) Handles btnBaseAffirmation.Click
        Dim kazeiKikankeiInfoRow As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row
        Dim zeiritsuKbn As String
        Try

            ' Returns before any row is changed, so a rejected pair leaves the data as it was. The
            ' message and focus are handled by IsValidForm.
            If Not IsValidForm() Then
                Exit Sub
            End If

            '各項目値をセットする
            TotalKazeiKikankeiInfoRow.NJigyo1 = txtTokurei2Jigyo1.DBValue
            ' Only the total row stores the pair and the category code. The rate-category rows
            ' receive just the amounts, in the loop below.
            TotalKazeiKikankeiInfoRow.NJigyo2 = txtTokurei2Jigyo2.DBValue

            '選択された控除対象仕入税額の区分をセットする
            If optTekiyoTaisho1.Checked Then
                ' The codes "1" to "3" must stay in step with the literals matched in InitForm's
                ' Select Case, which turns a stored code back into a checked option. If no option
                ' is checked, neither the category nor any amount changes, yet the dialog still
                ' returns OK.
                TotalKazeiKikankeiInfoRow.TekiyoKojoTaishoShiireZeigakuKbn = ZeigakuKbn1
            ElseIf optTekiyoTaisho2.Checked Then
                TotalKazeiKikankeiInfoRow.TekiyoKojoTaishoShiireZeigakuKbn = ZeigakuKbn2
            ElseIf optTekiyoTaisho3.Checked Then
                TotalKazeiKikankeiInfoRow.TekiyoKojoTaishoShiireZeigakuKbn = ZeigakuKbn3
            End If

            '税率区分ごとに、選択された控除対象仕入税額を適用する
            For Each zeiritsuKbn In zeiritsuKbnList
                ' zeiritsuKbnList includes "0", so the total row itself also receives the chosen
                ' amount. Categories with no row for this office and client are skipped by the
                ' check below.
                kazeiKikankeiInfoRow = KazeiKikankeiInfo.C_ZaiJigyoBunruiCalcKekkaInfo2.FindByJimushoIDNaibuIDZeiritsuKbn(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, zeiritsuKbn)
                If IsNothing(kazeiKikankeiInfoRow) Then
                    Continue For
                End If

                ' For ① and ② each row's own stored amount is copied. For ③ the amount is looked
                ' up in that row for the chosen pair through GetUpdateKojoShohizei, so each rate
                ' category gets its own value for the same pair.
                If optTekiyoTaisho1.Checked Then
                    '①原則通りに計算した場合
                    kazeiKikankeiInfoRow.TekiyoKojoTaishoShiireZeigaku = kazeiKikankeiInfoRow.GensokuKeisanZeigaku
                ElseIf optTekiyoTaisho2.Checked Then
                    '②みなし仕入率の特例１
                    kazeiKikankeiInfoRow.TekiyoKojoTaishoShiireZeigaku = kazeiKikankeiInfoRow.Sanshutsu21
                ElseIf optTekiyoTaisho3.Checked Then
                    '③みなし仕入率の特例２
                    kazeiKikankeiInfoRow.KojoShohizei = GetUpdateKojoShohizei(kazeiKikankeiInfoRow)
                    ' KojoShohizei is overwritten first, so the row keeps the ③ amount of the pair
                    ' now chosen and the applied amount equals it.
                    kazeiKikankeiInfoRow.TekiyoKojoTaishoShiireZeigaku = kazeiKikankeiInfoRow.KojoShohizei
                End If
            Next

            ' Set only after every row is updated. An exception earlier in this method leaves the
            ' result as Cancel and the dialog open.
            returnDialogResult = DialogResult.OK

            'ウインドウを閉じる
            Me.Close()

        Catch ex As Exception
            ShowErrorMessage("確認ボタンクリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclBaseFunction_F5KeyDown() Handles uclBaseFunction.F5KeyDown
        Try

            ' F5 acts only on whichever ③ editor has focus. With focus anywhere else the handler
            ' does nothing.
            If Me.ActiveControl Is txtTokurei2Jigyo1 Then
                '上書切替
                txtTokurei2Jigyo1.IsOverWrite = Not txtTokurei2Jigyo1.IsOverWrite
                Exit Sub
            End If

            If Me.ActiveControl Is txtTokurei2Jigyo2 Then
                '上書切替
                txtTokurei2Jigyo2.IsOverWrite = Not txtTokurei2Jigyo2.IsOverWrite
                Exit Sub
            End If

        Catch ex As Exception
            ShowErrorMessage("F5:上書切替を押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Moves focus only and does not confirm; the user still has to press the button.
    ''' </summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try

            ' 確認ボタンにフォーカスを移す
            btnBaseAffirmation.Focus()

        Catch ex As Exception
            ShowErrorMessage("F10:確認へを押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Closes without writing anything, so Closing reports the Cancel set in Load.
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try

            ' 終了
            Me.Close()

        Catch ex As Exception
            ShowErrorMessage("F12:終了を押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "TS -> VB.NET 参考"

    ' -------------------------------------------------------------------------------   
    ' 概要：初期表示処理
    ' -------------------------------------------------------------------------------   
    Private Sub InitForm()

        '============================================================================
        ' 課税期間計シートを作成する
        '============================================================================

        ' 事業１～６の事業名、課税売上高、売上割合、消費税額をシートに表示する。

        ' < 1行目（事業１）>
        SetKazeiKikanKeiInfo(SheetRowIndex.Jigyo1, KomonsakiInfoRow.JigyoName1, TotalKazeiKikankeiInfoRow.NKazeiUriage1, TotalKazeiKikankeiInfoRow.NUriageRate1, TotalKazeiKikankeiInfoRow.NShohizei1)

        ' < 3行目（事業2）>
        SetKazeiKikanKeiInfo(SheetRowIndex.Jigyo2, KomonsakiInfoRow.JigyoName2, TotalKazeiKikankeiInfoRow.NKazeiUriage2, TotalKazeiKikankeiInfoRow.NUriageRate2, TotalKazeiKikankeiInfoRow.NShohizei2)

        ' < 5行目（事業3）>
        SetKazeiKikanKeiInfo(SheetRowIndex.Jigyo3, KomonsakiInfoRow.JigyoName3, TotalKazeiKikankeiInfoRow.NKazeiUriage3, TotalKazeiKikankeiInfoRow.NUriageRate3, TotalKazeiKikankeiInfoRow.NShohizei3)

        ' < 7行目（事業4）>
        SetKazeiKikanKeiInfo(SheetRowIndex.Jigyo4, KomonsakiInfoRow.JigyoName4, TotalKazeiKikankeiInfoRow.NKazeiUriage4, TotalKazeiKikankeiInfoRow.NUriageRate4, TotalKazeiKikankeiInfoRow.NShohizei4)

        ' < 9行目（事業5）>
        SetKazeiKikanKeiInfo(SheetRowIndex.Jigyo5, KomonsakiInfoRow.JigyoName5, TotalKazeiKikankeiInfoRow.NKazeiUriage5, TotalKazeiKikankeiInfoRow.NUriageRate5, TotalKazeiKikankeiInfoRow.NShohizei5)

        ' < 11行目（事業6）>
        SetKazeiKikanKeiInfo(SheetRowIndex.Jigyo6, KomonsakiInfoRow.JigyoName6, TotalKazeiKikankeiInfoRow.NKazeiUriage6, TotalKazeiKikankeiInfoRow.NUriageRate6, TotalKazeiKikankeiInfoRow.NShohizei6)

        '< 13行目（合計） >
        SetKazeiKikanKeiInfo(SheetRowIndex.Kei, String.Empty, TotalKazeiKikankeiInfoRow.NGokeiKazeiUriage, TotalKazeiKikankeiInfoRow.NGokeiUriageRate, TotalKazeiKikankeiInfoRow.NGokeiShouhizei)

        '< 14行目（うち、その他） >
        SetKazeiKikanKeiInfo(SheetRowIndex.UchiSonota, String.Empty, TotalKazeiKikankeiInfoRow.NSonotaKazeiUriage, DBNull.Value, TotalKazeiKikankeiInfoRow.NSonotaShohizei)


        '===============================================================================
        ' 複数税率対応課税期間計のデータをもとに画面を初期化する
        '===============================================================================

        '①原則通りに計算した場合
        txtKojoTaishoShiireZeigaku1.DBValue = TotalKazeiKikankeiInfoRow.NGensokuKeisanZeigaku

        '②みなし仕入率の特例１（課税売上高が全体の75％以上を占める事業）
        txtTokurei1Jigyo.DBValue = TotalKazeiKikankeiInfoRow.NTekiyoMinashiShiireRate

        '②みなし仕入率の特例１の控除対象仕入税額
        txtKojoTaishoShiireZeigaku2.DBValue = TotalKazeiKikankeiInfoRow.NSanshutsu21

        '③みなし仕入率の特例２（課税売上高の合計が全体の75％以上を占める２事業）
        txtTokurei2Jigyo1.DBValue = TotalKazeiKikankeiInfoRow.NJigyo1
        ' The ③ editors show the stored pair. The amount beside them is the stored NKojoShohizei,
        ' not a GetKingaku3 result, so it is recomputed only after an editor's value changes.
        txtTokurei2Jigyo2.DBValue = TotalKazeiKikankeiInfoRow.NJigyo2

        '③みなし仕入率の特例２の控除対象仕入税額
        txtKojoTaishoShiireZeigaku3.DBValue = TotalKazeiKikankeiInfoRow.NKojoShohizei

        ' 適用する控除対象仕入税額のラジオボタンを選択する
        Select Case TotalKazeiKikankeiInfoRow.TekiyoKojoTaishoShiireZeigakuKbn
            ' An unknown or empty category leaves every option unchecked. SetVisibleTekiyoTaisho,
            ' called below, forces ① only when a hidden ② or ③ is checked, so it does not change
            ' this case. It must run after the options are set so that it can reset a hidden
            ' choice.
            Case "1"
                optTekiyoTaisho1.Checked = True
            Case "2"
                optTekiyoTaisho2.Checked = True
            Case "3"
                optTekiyoTaisho3.Checked = True
        End Select

        ' 特例の表示・非表示を設定する
        SetVisibleTekiyoTaisho()

    End Sub

    ' -------------------------------------------------------------------------------   
    ' 概要：課税期間計のシート（shtKazeiKikanTotal）に１行分の値を設定する
    ' -------------------------------------------------------------------------------   
    Private Sub SetKazeiKikanKeiInfo(ByVal rowIndex As Integer, ByVal jigyoName As String, ByVal kazeiUriage As Object, ByVal uriageWari As Object, ByVal shohizeigaku As Object)

        ' Rows up to Jigyo6 are business rows and get a name; the total and "other" rows are
        ' passed an empty name and skip this. The name is padded with half-width spaces to 22
        ' Shift_JIS bytes, where a full-width character counts as two. For example, a
        ' three-character full-width name is 6 bytes and gets 16 spaces, so every name fills the
        ' same byte width inside the brackets.
        If rowIndex <= SheetRowIndex.Jigyo6 Then
            ' 事業名をシートに設定
            Dim byteCount As Integer = Encoding.GetEncoding("Shift_JIS").GetByteCount(jigyoName) '全角は２バイトで、半角は１バイト
            ' 事業名の不足分のスペースを補う
            Dim spaces As String = Space(22 - byteCount)
            shtKazeiKikanTotal.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumnIndex.JigyoName, rowIndex), String.Format("（{0}{1}）", jigyoName, spaces), False, False, "オーバーフローが発生しました。")
        End If

        ' 課税売上高をシートに設定
        shtKazeiKikanTotal.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumnIndex.KazeiUriagedaka, rowIndex), kazeiUriage, False, False, "オーバーフローが発生しました。")

        ' 売上割合をシートに設定
        shtKazeiKikanTotal.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumnIndex.UriageWariai, rowIndex), uriageWari, False, False, "オーバーフローが発生しました。")

        ' 消費税額をシートに設定
        shtKazeiKikanTotal.SetDBValue(New GrapeCity.Win.ElTabelle.Position(SheetColumnIndex.Shohizeigaku, rowIndex), shohizeigaku, False, False, "オーバーフローが発生しました。")

    End Sub

    ' -------------------------------------------------------------------------------   
    ' 概要：③欄の控除対象仕入税額を算出する
    ' -------------------------------------------------------------------------------   
    Private Function GetKingaku3() As Decimal
        ' Looks up the ③ amount for the current pair in the total row. The codes are ordered so
        ' the smaller comes first, and the 15 pairs from (1,2) to (5,6) map in order to
        ' Sanshutsu22 through Sanshutsu36. For example, codes 5 and 2 become (2,5) and return
        ' Sanshutsu29. Equal codes, or any code outside 1 to 6, match no branch and return the
        ' default 0.
        Dim kingaku3 As Decimal

        Dim jigyoCode1 As Integer = NullReplace.NInt(txtTokurei2Jigyo1.DBValue)
        Dim jigyoCode2 As Integer = NullReplace.NInt(txtTokurei2Jigyo2.DBValue)

        'コードの小さい方を事業1とする
        If jigyoCode2 < jigyoCode1 Then
            Dim work As Integer = jigyoCode1
            jigyoCode1 = jigyoCode2
            jigyoCode2 = work
        End If

        If jigyoCode1 = Jigyo1 AndAlso jigyoCode2 = Jigyo2 Then
            ' 事業１と事業２を選択した場合
            Return TotalKazeiKikankeiInfoRow.Sanshutsu22

        ElseIf jigyoCode1 = Jigyo1 AndAlso jigyoCode2 = Jigyo3 Then
            ' 事業１と事業３を選択した場合
            Return TotalKazeiKikankeiInfoRow.Sanshutsu23

        ElseIf jigyoCode1 = Jigyo1 AndAlso jigyoCode2 = Jigyo4 Then
            ' 事業１と事業４を選択した場合
            Return TotalKazeiKikankeiInfoRow.Sanshutsu24

        ElseIf jigyoCode1 = Jigyo1 AndAlso jigyoCode2 = Jigyo5 Then
            ' 事業１と事業５を選択した場合
            Return TotalKazeiKikankeiInfoRow.Sanshutsu25

        ElseIf jigyoCode1 = Jigyo1 AndAlso jigyoCode2 = Jigyo6 Then
            ' 事業１と事業６を選択した場合
            Return TotalKazeiKikankeiInfoRow.Sanshutsu26

        ElseIf jigyoCode1 = Jigyo2 AndAlso jigyoCode2 = Jigyo3 Then
            ' 事業２と事業３を選択した場合
            Return TotalKazeiKikankeiInfoRow.Sanshutsu27

        ElseIf jigyoCode1 = Jigyo2 AndAlso jigyoCode2 = Jigyo4 Then
            ' 事業２と事業４を選択した場合
            Return TotalKazeiKikankeiInfoRow.Sanshutsu28

        ElseIf jigyoCode1 = Jigyo2 AndAlso jigyoCode2 = Jigyo5 Then
            ' 事業２と事業５を選択した場合
            Return TotalKazeiKikankeiInfoRow.Sanshutsu29

        ElseIf jigyoCode1 = Jigyo2 AndAlso jigyoCode2 = Jigyo6 Then
            ' 事業２と事業６を選択した場合
            Return TotalKazeiKikankeiInfoRow.Sanshutsu30

        ElseIf jigyoCode1 = Jigyo3 AndAlso jigyoCode2 = Jigyo4 Then
            ' 事業３と事業４を選択した場合
            Return TotalKazeiKikankeiInfoRow.Sanshutsu31

        ElseIf jigyoCode1 = Jigyo3 AndAlso jigyoCode2 = Jigyo5 Then
            ' 事業３と事業５を選択した場合
            Return TotalKazeiKikankeiInfoRow.Sanshutsu32

        ElseIf jigyoCode1 = Jigyo3 AndAlso jigyoCode2 = Jigyo6 Then
            ' 事業３と事業６を選択した場合
            Return TotalKazeiKikankeiInfoRow.Sanshutsu33

        ElseIf jigyoCode1 = Jigyo4 AndAlso jigyoCode2 = Jigyo5 Then
            ' 事業４と事業５を選択した場合
            Return TotalKazeiKikankeiInfoRow.Sanshutsu34

        ElseIf jigyoCode1 = Jigyo4 AndAlso jigyoCode2 = Jigyo6 Then
            ' 事業４と事業６を選択した場合
            Return TotalKazeiKikankeiInfoRow.Sanshutsu35

        ElseIf jigyoCode1 = Jigyo5 AndAlso jigyoCode2 = Jigyo6 Then
            ' 事業５と事業６を選択した場合
            Return TotalKazeiKikankeiInfoRow.Sanshutsu36

        End If

        Return kingaku3

    End Function

    ' -------------------------------------------------------------------------------   
    ' 概要：指定された税率区分の行から③欄の控除対象仕入税額を取得する
    ' -------------------------------------------------------------------------------   
    Private Function GetUpdateKojoShohizei(ByVal kazeiKikankeiInfoRow As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row) As Decimal
        ' Uses the same ordering and pair-to-field mapping as GetKingaku3, but applied to the row
        ' passed in instead of the total row. A change to the mapping must be made in both
        ' functions. When no pair matches, it returns 0.
        Dim updateKojoShohizei As Decimal

        Dim jigyoCode1 As Integer = NullReplace.NInt(txtTokurei2Jigyo1.DBValue)
        Dim jigyoCode2 As Integer = NullReplace.NInt(txtTokurei2Jigyo2.DBValue)

        'コードの小さい方を事業1とする
        If jigyoCode2 < jigyoCode1 Then
            Dim work As Integer = jigyoCode1
            jigyoCode1 = jigyoCode2
            jigyoCode2 = work
        End If

        If jigyoCode1 = Jigyo1 AndAlso jigyoCode2 = Jigyo2 Then
            ' 事業１と事業２を選択した場合
            Return kazeiKikankeiInfoRow.Sanshutsu22

        ElseIf jigyoCode1 = Jigyo1 AndAlso jigyoCode2 = Jigyo3 Then
            ' 事業１と事業３を選択した場合
            Return kazeiKikankeiInfoRow.Sanshutsu23

        ElseIf jigyoCode1 = Jigyo1 AndAlso jigyoCode2 = Jigyo4 Then
            ' 事業１と事業４を選択した場合
            Return kazeiKikankeiInfoRow.Sanshutsu24

        ElseIf jigyoCode1 = Jigyo1 AndAlso jigyoCode2 = Jigyo5 Then
            ' 事業１と事業５を選択した場合
            Return kazeiKikankeiInfoRow.Sanshutsu25

        ElseIf jigyoCode1 = Jigyo1 AndAlso jigyoCode2 = Jigyo6 Then
            ' 事業１と事業６を選択した場合
            Return kazeiKikankeiInfoRow.Sanshutsu26

        ElseIf jigyoCode1 = Jigyo2 AndAlso jigyoCode2 = Jigyo3 Then
            ' 事業２と事業３を選択した場合
            Return kazeiKikankeiInfoRow.Sanshutsu27

        ElseIf jigyoCode1 = Jigyo2 AndAlso jigyoCode2 = Jigyo4 Then
            ' 事業２と事業４を選択した場合
            Return kazeiKikankeiInfoRow.Sanshutsu28

        ElseIf jigyoCode1 = Jigyo2 AndAlso jigyoCode2 = Jigyo5 Then
            ' 事業２と事業５を選択した場合
            Return kazeiKikankeiInfoRow.Sanshutsu29

        ElseIf jigyoCode1 = Jigyo2 AndAlso jigyoCode2 = Jigyo6 Then
            ' 事業２と事業６を選択した場合
            Return kazeiKikankeiInfoRow.Sanshutsu30

        ElseIf jigyoCode1 = Jigyo3 AndAlso jigyoCode2 = Jigyo4 Then
            ' 事業３と事業４を選択した場合
            Return kazeiKikankeiInfoRow.Sanshutsu31

        ElseIf jigyoCode1 = Jigyo3 AndAlso jigyoCode2 = Jigyo5 Then
            ' 事業３と事業５を選択した場合
            Return kazeiKikankeiInfoRow.Sanshutsu32

        ElseIf jigyoCode1 = Jigyo3 AndAlso jigyoCode2 = Jigyo6 Then
            ' 事業３と事業６を選択した場合
            Return kazeiKikankeiInfoRow.Sanshutsu33

        ElseIf jigyoCode1 = Jigyo4 AndAlso jigyoCode2 = Jigyo5 Then
            ' 事業４と事業５を選択した場合
            Return kazeiKikankeiInfoRow.Sanshutsu34

        ElseIf jigyoCode1 = Jigyo4 AndAlso jigyoCode2 = Jigyo6 Then
            ' 事業４と事業６を選択した場合
            Return kazeiKikankeiInfoRow.Sanshutsu35

        ElseIf jigyoCode1 = Jigyo5 AndAlso jigyoCode2 = Jigyo6 Then
            ' 事業５と事業６を選択した場合
            Return kazeiKikankeiInfoRow.Sanshutsu36

        End If

        Return updateKojoShohizei

    End Function

    ' -------------------------------------------------------------------------------   
    ' 概要：フォームの正当性をチェック
    ' -------------------------------------------------------------------------------   
    Private Function IsValidForm() As Boolean

        ' The rule ③ check applies only while its controls are shown and ③ is chosen. Otherwise
        ' the form is valid and the stored pair is still written back.
        If txtTokurei2Jigyo2.Visible AndAlso optTekiyoTaisho3.Checked Then
            ' 事業２が表示されている場合

            txtTokurei2Jigyo2.ClearError()

            ' 選択された事業のデータに誤りがないこと（事業１と事業２は異なること）
            If txtTokurei2Jigyo2.CalculateValue = txtTokurei2Jigyo1.CalculateValue Then
                txtTokurei2Jigyo2.SetError()
                ShowMessage(Me.UserContext, "Zai_Err_JigyoAppointment", "", "", "", "", "", "")
                txtTokurei2Jigyo2.Focus()
                Return False
            End If

            ' A zero result from GetKingaku3 also fails. This covers codes outside 1 to 6 and any
            ' pair whose stored amount is zero.
            If 0 = GetKingaku3() Then
                txtTokurei2Jigyo2.SetError()
                ShowMessage(Me.UserContext, "Zai_Err_JigyoAppointment", "", "", "", "", "", "")
                txtTokurei2Jigyo2.Focus()
                Return False
            End If

        End If

        ' Also reached when ③ is hidden or when ① or ② is chosen. Nothing else on the form is
        ' checked.
        Return True

    End Function

    ' -------------------------------------------------------------------------------   
    ' 概要：課税売上高のある事業数と売上割合から、特例１・特例２の表示を切り替える
    ' -------------------------------------------------------------------------------   
    Private Sub SetVisibleTekiyoTaisho()
        ' The ratios come from the total row only, while the count of businesses with sales comes
        ' from every row of the table. Example: ratios 80, 15 and 5 with three businesses having
        ' sales offer both rules, since 80 ≥ 75 and 80 + 15 ≥ 75. Ratios 60 and 40 with two
        ' businesses offer neither: no single ratio reaches 75, and ③ needs at least three
        ' businesses. In that case the whole panel is hidden.
        Dim uriageRateList() As Decimal = {TotalKazeiKikankeiInfoRow.UriageRate1, TotalKazeiKikankeiInfoRow.UriageRate2, TotalKazeiKikankeiInfoRow.UriageRate3, TotalKazeiKikankeiInfoRow.UriageRate4, TotalKazeiKikankeiInfoRow.UriageRate5, TotalKazeiKikankeiInfoRow.UriageRate6}

        Dim jigyoCnt As Integer = 0

        Dim isVisibleTokurei1 As Boolean = False
        Dim isVisibleTokurei2 As Boolean = False

        For jigyoNo As Integer = 1 To 6
            ' DataTable.Select with a filter such as KazeiUriage3<>0 returns every row, of any
            ' rate category, that has sales for that business; one matching row is enough to count
            ' it. The flags recorded here drive the ③ editors' Validating checks, which is why
            ' this runs during Load, before the user can edit.
            If KazeiKikankeiInfo.C_ZaiJigyoBunruiCalcKekkaInfo2.Select(String.Format("KazeiUriage{0}<>0", jigyoNo)).Length <> 0 Then

                jigyoCnt += 1
                isExsistKazeiUriage(jigyoNo) = True
            Else
                isExsistKazeiUriage(jigyoNo) = False
            End If
        Next
        Dim isTokurei2Jigyo1 As Boolean = False
        Dim isTokurei2Jigyo2 As Boolean = False

        ' With fewer than two businesses having sales, neither rule is offered and both flags stay
        ' False.
        If 2 <= jigyoCnt Then
            '2つ以上ある場合

            For Each uriageRate As Decimal In uriageRateList
                'いずれかの事業の売上割合が75%以上の場合、特例１が適用可能
                If 75 <= uriageRate Then
                    isVisibleTokurei1 = True
                    Exit For
                End If
            Next

            ' Tries each unordered pair once, with index2 starting after index1. Exit For leaves
            ' only the inner loop, so the check after it is what stops the outer loop at the first
            ' qualifying pair.
            For index1 As Integer = 0 To uriageRateList.Length - 1
                For index2 As Integer = index1 + 1 To uriageRateList.Length - 1
                    'いずれか２事業の売上割合の合計が75%以上の場合、特例２が適用可能
                    If 75 <= uriageRateList(index1) + uriageRateList(index2) Then
                        isVisibleTokurei2 = True
                        Exit For
                    End If
                Next
                If isVisibleTokurei2 Then
                    Exit For
                End If
            Next

            ' isTokurei2Jigyo1 decides the ② controls and isTokurei2Jigyo2 the ③ controls. ③
            ' additionally requires three or more businesses with sales.
            If 2 <= jigyoCnt Then
                If isVisibleTokurei1 Then
                    isTokurei2Jigyo1 = True
                End If
            End If
            If 3 <= jigyoCnt Then
                If isVisibleTokurei2 Then
                    isTokurei2Jigyo2 = True
                End If
            End If

        End If

        SetVisibleTokurei1(isTokurei2Jigyo1)
        SetVisibleTokurei2(isTokurei2Jigyo2)
        ' A hidden option cannot stay chosen. If ② or ③ is checked but not offered, the choice
        ' falls back to ①, so the confirm button never applies a rule whose row is hidden.
        If (optTekiyoTaisho2.Checked AndAlso Not isTokurei2Jigyo1) OrElse (optTekiyoTaisho3.Checked AndAlso Not isTokurei2Jigyo2) Then
            optTekiyoTaisho2.Checked = False
            optTekiyoTaisho3.Checked = False
            optTekiyoTaisho1.Checked = True
        End If

        ' The panel is only ever hidden here, never shown, so when at least one rule is offered
        ' its visibility stays as it already was.
        If Not isTokurei2Jigyo1 AndAlso Not isTokurei2Jigyo2 Then
            pnlTekiyoTaisho.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Shows or hides every control of the rule ② row, its radio button included.
    ''' SetVisibleTekiyoTaisho resets the choice to ① when this hides a checked option.
    ''' </summary>
    Private Sub SetVisibleTokurei1(ByVal isVisible As Boolean)

        'visible
        lblKojoMessage2.Visible = isVisible
        lblKojoMessage21.Visible = isVisible
        lblKojoMessage22.Visible = isVisible
        txtTokurei1Jigyo.Visible = isVisible

        ' ②の控除対象仕入税額とラジオボタン
        txtKojoTaishoShiireZeigaku2.Visible = isVisible
        optTekiyoTaisho2.Visible = isVisible

    End Sub


    ''' <summary>
    ''' Shows or hides every control of the rule ③ row, including its radio button. IsValidForm
    ''' checks txtTokurei2Jigyo2.Visible and option ③ to decide whether to validate ③.
    ''' </summary>
    Private Sub SetVisibleTokurei2(ByVal isVisible As Boolean)

        'visible
        lblKojoMessage3.Visible = isVisible
        lblKojoMessage31.Visible = isVisible
        lblKojoMessage32.Visible = isVisible
        lblKojoMessage33.Visible = isVisible
        lblKojoMessage34.Visible = isVisible
        txtTokurei2Jigyo1.Visible = isVisible
        txtTokurei2Jigyo2.Visible = isVisible
        txtKojoTaishoShiireZeigaku3.Visible = isVisible

        ' ③のラジオボタン
        optTekiyoTaisho3.Visible = isVisible

    End Sub

    ' -------------------------------------------------------------------------------   
    ' 概要：F5: 上書切替ボタンを有効化する
    ' -------------------------------------------------------------------------------   
    Private Sub EnabledFunctionUwagaki()
        ' The F5 caption and enabled state are always changed together. DisabledFunctionUwagaki
        ' clears both when focus leaves a ③ editor.
        uclBaseFunction.F5KeyText = "上書切替"
        uclBaseFunction.F5Enabled = True
    End Sub

    ' -------------------------------------------------------------------------------   
    ' 概要：F5: 上書切替ボタンを無効化する
    ' -------------------------------------------------------------------------------   
    Private Sub DisabledFunctionUwagaki()
        uclBaseFunction.F5KeyText = String.Empty
        uclBaseFunction.F5Enabled = False
    End Sub

#End Region


End Class
