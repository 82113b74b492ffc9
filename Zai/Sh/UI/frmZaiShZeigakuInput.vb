' Shows per-business KazeiUriage, UriageRate and Shohizei figures from a calculation result row
' supplied by the caller, lets the user choose one of up to three txtKojoTaishoShiireZeigaku
' amounts, and writes that choice back into the same row. On Load the client settings are fetched
' through a gateway. InitForm then fills the grid, decides which of the two Tokurei sections are
' visible from the sales counts and ratios, and restores the stored values and the selected
' option. For Tokurei 2 the user enters two business numbers; their Validating handlers check
' them, and their Validated handlers look up the third amount among ten precomputed pair amounts
' through GetKingaku3. F5 toggles overwrite mode only while one of those two fields has focus, and
' confirming stores the results and closes with OK, while every other way of closing ends as
' Cancel.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Partial Public Class frmZaiShZeigakuInput
    Inherits frmZaiFwFormBase

    ''' <summary>
    ''' Column indices in shtKazeiKikanTotal for the name, KazeiUriage, UriageRate and Shohizei
    ''' values, in that order; SetKazeiKikanKeiInfo writes one cell per column.
    ''' </summary>
    Private Const ColJigyoName As Integer = 0
    Private Const ColKazeiUriagedaka As Integer = 1
    Private Const ColUriageWariai As Integer = 2
    Private Const ColShohizeigaku As Integer = 3

    ''' <summary>
    ''' Businesses 1 to 5 sit on every other grid row (1, 3, 5, 7, 9), followed by the total row and
    ''' the Sonota row; SetKazeiKikanKeiInfo writes a name cell only for rows up to RowJigyo5.
    ''' </summary>
    Private Const RowJigyo1 As Integer = 1
    Private Const RowJigyo2 As Integer = 3
    Private Const RowJigyo3 As Integer = 5
    Private Const RowJigyo4 As Integer = 7
    Private Const RowJigyo5 As Integer = 9
    Private Const RowKei As Integer = 11
    Private Const RowUchiSonota As Integer = 12

    ''' <summary>
    ''' Wraps the already padded business name in full-width parentheses before it goes into the
    ''' name column.
    ''' </summary>
    Private Const JigyoNameFormat As String = "（{0}）"
    ''' <summary>
    ''' Label shown on the F5 key, and only while one of the two Tokurei 2 business fields has
    ''' focus.
    ''' </summary>
    Private Const F5KeyString As String = "上書切替"
    ''' <summary>
    ''' Codes stored in TekiyoKojoTaishoShiireZeigakuKbn for options 1, 2 and 3; the confirm handler
    ''' writes them and InitForm maps them back to the radio buttons.
    ''' </summary>
    Private Const ZaigakuKbn1 As String = "1"
    Private Const ZaigakuKbn2 As String = "2"
    Private Const ZaigakuKbn3 As String = "3"
    ''' <summary>
    ''' Business numbers accepted by IsExsistKazeiUriage; any other number counts as having no
    ''' taxable sales.
    ''' </summary>
    Private Const Jigyo1 As Integer = 1
    Private Const Jigyo2 As Integer = 2
    Private Const Jigyo3 As Integer = 3
    Private Const Jigyo4 As Integer = 4
    Private Const Jigyo5 As Integer = 5

    ''' <summary>
    ''' Shift_JIS byte length that names are padded against; SetKazeiKikanKeiInfo shows the exact
    ''' resulting length.
    ''' </summary>
    Private Const JigyoNameLength As Integer = 22

    ''' <summary>
    ''' Threshold compared directly against the UriageRate values, so those rates are held as
    ''' percentages (75, not 0.75).
    ''' </summary>
    Private Const Percent75 As Decimal = 75D

#Region "メンバー変数定義"

    ''' <summary>
    ''' Client settings fetched on Load; row 0 supplies the five business names shown in the grid.
    ''' </summary>
    Private m_komonsakiInfo As CmmKomonsakiInfoData
    ''' <summary>
    ''' Result set assigned by the caller before the form loads; the dialog reads row 0 of it and,
    ''' on confirm, writes into that same row.
    ''' </summary>
    Private m_kazeiKikankeiInfo As CZaiJigyoBunruiCalcKekkaInfoData

#End Region

#Region "プロパティ定義"
    ''' <summary>
    ''' 課税期間計計算結果情報データセットプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns>課税期間計計算結果情報データセット</returns>
    ''' <remarks></remarks>
    Public Property KazeiKikankeiInfo() As CZaiJigyoBunruiCalcKekkaInfoData
        Set(ByVal value As CZaiJigyoBunruiCalcKekkaInfoData)
            ' Only the reference is stored. InitForm reads it during Load, so it must be set
            ' before the dialog is shown, and the caller sees confirmed changes in its own object.
            m_kazeiKikankeiInfo = value
        End Set
        Get
            Return m_kazeiKikankeiInfo
        End Get
    End Property

    ''' <summary>
    ''' 課税期間計計算結果情報プロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns>課税期間計計算結果情報行</returns>
    ''' <remarks></remarks>
    Private ReadOnly Property KazeiKikankeiInfoRow As CZaiJigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfoRow
        Get
            ' Uses only the first row of the table; returns Nothing when no set is assigned, which
            ' makes InitForm leave the form unpopulated.
            If Not m_kazeiKikankeiInfo Is Nothing Then
                Return m_kazeiKikankeiInfo.C_ZaiJigyoBunruiCalcKekkaInfo(0)
            End If
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' 控除対象仕入税額計算、入力補助モード時 税務署設定情報行プロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns>税務署設定情報行プロパティ</returns>
    ''' <remarks></remarks>
    Private ReadOnly Property KomonsakiInfoRow() As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
        Get
            ' The same single-row access for the client settings; Nothing when the gateway
            ' returned no data set.
            If Not m_komonsakiInfo Is Nothing Then
                Return m_komonsakiInfo.M_CmmKomonsakiInfo(0)
            End If
            Return Nothing
        End Get
    End Property


#End Region

#Region "イベント"

#Region "form_Loadイベント"
    ''' <summary>
    ''' form_Loadイベント
    ''' </summary>
    ''' <param name="sender">イベントの発生元コントロール</param>
    ''' <param name="e">EventArgsオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub frmZaiShZeigakuInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' 税務署設定情報データの取得
            Dim gw As New ZaiFwKomonsakiInfoLogicGW()
            ' Must be loaded before InitForm runs, because the grid names come from it; if it is
            ' missing, InitForm fills nothing at all.
            Me.m_komonsakiInfo = gw.GetKomonsakiInfoData(UserContext)
            InitForm()
        Catch ex As Exception
            ' エラーメッセージの表示
            UIUtil.ShowErrorMessage("画面を読み込む時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "form_Closingイベント"
    ''' <summary>
    ''' form_Closingイベント
    ''' </summary>
    ''' <param name="sender">イベントの発生元コントロール</param>
    ''' <param name="e">EventArgsオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub frmZaiShZeigakuInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' The confirm handler sets OK before calling Close. F12 and the window's close box reach
        ' here without a result, so the caller only ever sees OK after a real confirm.
        Try
            ' ダイアログの終了状態がOK以外の場合、終了状態をキャンセルにする
            If Me.DialogResult <> Windows.Forms.DialogResult.OK Then
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
            End If
        Catch ex As Exception
            ' エラーメッセージの表示
            UIUtil.ShowErrorMessage("画面を終了する時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "【事業1】txtTokurei2Jigyo1_Enterイベント"
    ''' <summary>
    ''' 【事業1】txtTokurei2Jigyo1_Enterイベント
    ''' </summary>
    ''' <param name="sender">イベントの発生元コントロール</param>
    ''' <param name="e">EventArgsオブジェクト</param>
    ''' <remarks>
    ''' <para>【処理内容】</para>
    ''' <para>・F5:上書切替の有効化</para>
    ''' </remarks>
    Private Sub txtTokurei2Jigyo1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTokurei2Jigyo1.Enter
        ' F5 is enabled only here and in the business 2 Enter handler, and
        ' uclBaseFunction_F5KeyDown depends on that when it casts ActiveControl to the numeric
        ' editor type.
        Try
            ' F5:上書切替の有効化
            uclBaseFunction.F5Enabled = True
            uclBaseFunction.F5KeyText = F5KeyString
        Catch ex As Exception
            ' エラーメッセージの表示
            UIUtil.ShowErrorMessage("③事業1にフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "【事業1】txtTokurei2Jigyo1_Leaveイベント"
    ''' <summary>
    ''' 【事業1】txtTokurei2Jigyo1_Leaveイベント
    ''' </summary>
    ''' <param name="sender">イベントの発生元コントロール</param>
    ''' <param name="e">EventArgsオブジェクト</param>
    ''' <remarks>
    ''' <para>【処理内容】</para>
    ''' <para>・F5:上書切替の無効化</para>
    ''' </remarks>
    Private Sub txtTokurei2Jigyo1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTokurei2Jigyo1.Leave
        ' Turning F5 off on leave keeps the F5 handler from acting on some other focused control,
        ' whose cast would not succeed.
        Try
            ' F5:上書切替の無効化
            uclBaseFunction.F5Enabled = False
            uclBaseFunction.F5KeyText = String.Empty
        Catch ex As Exception
            ' エラーメッセージの表示
            UIUtil.ShowErrorMessage("③事業1からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "【事業1】txtTokurei2Jigyo1_Validatingイベント"
    ''' <summary>
    ''' 【事業1】txtTokurei2Jigyo1_Validatingイベント
    ''' </summary>
    ''' <param name="sender">イベントの発生元コントロール</param>
    ''' <param name="e">EventArgsオブジェクト</param>
    ''' <remarks>
    ''' <para>【処理内容】</para>
    ''' <para>・必須の検証</para>
    ''' <para>・事業別課税売上の存在検証</para>
    ''' </remarks>
    Private Sub txtTokurei2Jigyo1_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTokurei2Jigyo1.Validating
        ' Unchanged values are not checked here, so a value loaded by InitForm passes through;
        ' IsValidForm repeats the required and duplicate checks at confirm time.
        Try
            ' 値が変更されている場合のみ検証を行う
            If Not Me.txtTokurei2Jigyo1.Modified Then
                Exit Sub
            End If

            ' 必須検証
            If Me.txtTokurei2Jigyo1.Text.Equals(String.Empty) Then
                ' SetError marks the field and the event is cancelled, so focus stays in it until
                ' the value is corrected; every failure in this handler uses the same message key.
                Me.txtTokurei2Jigyo1.SetError()

                'メッセージ表示
                UIUtil.ShowMessage(UserContext, "Zai_Err_JigyoAppointment", "", "", "", "", "", "")

                'フォーカス遷移
                Me.txtTokurei2Jigyo1.Focus()

                ' イベントをキャンセルする
                e.Cancel = True

                Exit Sub
            End If


            ' A business is accepted only if its KazeiUriage is non-zero. IsExsistKazeiUriage also
            ' rejects any number outside 1 to 5.
            If Not IsExsistKazeiUriage(NullReplace.NInt((Me.txtTokurei2Jigyo1.DBValue))) Then
                Me.txtTokurei2Jigyo1.SetError()

                'メッセージ表示
                UIUtil.ShowMessage(UserContext, "Zai_Err_JigyoAppointment", "", "", "", "", "", "")

                'フォーカス遷移
                Me.txtTokurei2Jigyo1.Focus()

                ' イベントをキャンセルする
                e.Cancel = True
            End If

        Catch ex As Exception
            ' エラーメッセージの表示
            UIUtil.ShowErrorMessage("③事業1の検証時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "【事業1】txtTokurei2Jigyo1_Validatedイベント"
    ''' <summary>
    ''' 【事業1】txtTokurei2Jigyo1_Validatedイベント
    ''' </summary>
    ''' <param name="sender">イベントの発生元コントロール</param>
    ''' <param name="e">EventArgsオブジェクト</param>
    ''' <remarks>
    ''' <para>【処理内容】</para>
    ''' <para>・Modifiedの手動書き込み</para>
    ''' </remarks>
    Private Sub txtTokurei2Jigyo1_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTokurei2Jigyo1.Validated
        Try
            ' 値が変更されていない場合は何もしない
            If Not Me.txtTokurei2Jigyo1.Modified Then
                Exit Sub
            End If

            'Modifiedの手動書き込み
            Me.txtTokurei2Jigyo1.Modified = True

            ' Recomputes the third amount from the pair now held in both fields. For an equal
            ' pair, or a number outside 1 to 5, GetKingaku3 returns 0.
            txtKojoTaishoShiireZeigaku3.CalculateValue = GetKingaku3()

        Catch ex As Exception
            ' エラーメッセージの表示
            UIUtil.ShowErrorMessage("③事業1の値確定時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "【事業1】txtTokurei2Jigyo1_OverWriteCheckedChangedイベント"
    ''' <summary>
    ''' 【事業1】txtTokurei2Jigyo1_OverWriteCheckedChangedイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTokurei2Jigyo1_OverWriteCheckedChanged() Handles txtTokurei2Jigyo1.OverWriteCheckedChanged
        Try
            ' 上書切替が切り替えられた場合のみ処理を行う
            If Me.txtTokurei2Jigyo1.IsOverWrite Then
                Exit Sub
            End If

            ' Reached only when overwrite has just been switched off. The field goes back to the
            ' stored NJigyo1 value and is marked modified, so the Validating and Validated
            ' handlers do not exit early. Validate then runs those handlers, which re-check the
            ' restored value and recompute the third amount.
            Me.txtTokurei2Jigyo1.DBValue = KazeiKikankeiInfoRow.NJigyo1
            'Modifiedの手動書き込み
            Me.txtTokurei2Jigyo1.Modified = True

            '検証の強制実行
            Me.Validate()

        Catch ex As Exception
            ' エラーメッセージの表示
            UIUtil.ShowErrorMessage("③事業1の上書連動が切り替わった時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "【事業2】txtTokurei2Jigyo2_Enterイベント"
    ''' <summary>
    ''' 【事業2】txtTokurei2Jigyo2_Enterイベント
    ''' </summary>
    ''' <param name="sender">イベントの発生元コントロール</param>
    ''' <param name="e">EventArgsオブジェクト</param>
    ''' <remarks>
    ''' <para>【処理内容】</para>
    ''' <para>・F5:上書切替の有効化</para>
    ''' </remarks>
    Private Sub txtTokurei2Jigyo2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTokurei2Jigyo2.Enter
        ' Same F5 enabling as for business 1, so the F5 toggle works on either Tokurei 2 field.
        Try
            ' F5:上書切替の有効化
            uclBaseFunction.F5Enabled = True
            uclBaseFunction.F5KeyText = F5KeyString
        Catch ex As Exception
            ' エラーメッセージの表示
            UIUtil.ShowErrorMessage("③事業2にフォーカスした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "【事業2】txtTokurei2Jigyo2_Leaveイベント"
    ''' <summary>
    ''' 【事業2】txtTokurei2Jigyo2_Leaveイベント
    ''' </summary>
    ''' <param name="sender">イベントの発生元コントロール</param>
    ''' <param name="e">EventArgsオブジェクト</param>
    ''' <remarks>
    ''' <para>【処理内容】</para>
    ''' <para>・F5:上書切替の無効化</para>
    ''' </remarks>
    Private Sub txtTokurei2Jigyo2_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTokurei2Jigyo2.Leave
        ' Mirrors the business 1 Leave handler, turning F5 off once focus leaves this field.
        Try
            ' F5:上書切替の無効化
            uclBaseFunction.F5Enabled = False
            uclBaseFunction.F5KeyText = String.Empty
        Catch ex As Exception
            ' エラーメッセージの表示
            UIUtil.ShowErrorMessage("③事業2からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "【事業2】txtTokurei2Jigyo2_Validatingイベント"
    ''' <summary>
    ''' 【事業2】txtTokurei2Jigyo2_Validatingイベント
    ''' </summary>
    ''' <param name="sender">イベントの発生元コントロール</param>
    ''' <param name="e">EventArgsオブジェクト</param>
    ''' <remarks>
    ''' <para>【処理内容】</para>
    ''' <para>・必須の検証</para>
    ''' <para>・事業1と値が重複していないかの検証</para>
    ''' </remarks>
    Private Sub txtTokurei2Jigyo2_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTokurei2Jigyo2.Validating
        Try
            ' 値が変更されている場合のみ検証を行う
            If Not Me.txtTokurei2Jigyo2.Modified Then
                Exit Sub
            End If

            ' 必須検証
            If Me.txtTokurei2Jigyo2.Text.Equals(String.Empty) Then
                ' An empty field fails first, with the same message key and cancellation as
                ' business 1.
                Me.txtTokurei2Jigyo2.SetError()

                'メッセージ表示
                UIUtil.ShowMessage(UserContext, "Zai_Err_JigyoAppointment", "", "", "", "", "", "")

                'フォーカス遷移
                Me.txtTokurei2Jigyo2.Focus()

                ' イベントをキャンセルする
                e.Cancel = True

                Exit Sub
            End If

            ' Uses the same KazeiUriage check as business 1. After it passes, the value is also
            ' compared with business 1, because GetKingaku3 has no amount for two equal numbers.
            If Not IsExsistKazeiUriage(NullReplace.NInt((Me.txtTokurei2Jigyo2.DBValue))) Then
                Me.txtTokurei2Jigyo2.SetError()

                'メッセージ表示
                UIUtil.ShowMessage(UserContext, "Zai_Err_JigyoAppointment", "", "", "", "", "", "")

                'フォーカス遷移
                Me.txtTokurei2Jigyo2.Focus()

                ' イベントをキャンセルする
                e.Cancel = True

                Exit Sub
            End If

            ' 前項目と値が重複していないかの検証
            If Me.txtTokurei2Jigyo2.CalculateValue.Equals(Me.txtTokurei2Jigyo1.CalculateValue) Then
                ' Equality is tested on CalculateValue of both editors. A duplicate leaves the
                ' error on this second field rather than on business 1.
                Me.txtTokurei2Jigyo2.SetError()

                'メッセージ表示
                UIUtil.ShowMessage(UserContext, "Zai_Err_JigyoAppointment", "", "", "", "", "", "")

                'フォーカス遷移
                Me.txtTokurei2Jigyo2.Focus()

                ' イベントをキャンセルする
                e.Cancel = True
            End If

        Catch ex As Exception
            ' エラーメッセージの表示
            UIUtil.ShowErrorMessage("③事業2の検証時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "【事業2】txtTokurei2Jigyo2_Validatedイベント"
    ''' <summary>
    ''' 【事業2】txtTokurei2Jigyo2_Validatedイベント
    ''' </summary>
    ''' <param name="sender">イベントの発生元コントロール</param>
    ''' <param name="e">EventArgsオブジェクト</param>
    ''' <remarks>
    ''' <para>【処理内容】</para>
    ''' <para>・Modifiedの手動書き込み</para>
    ''' </remarks>
    Private Sub txtTokurei2Jigyo2_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTokurei2Jigyo2.Validated
        Try
            ' 値が変更されていない場合は何もしない
            If Not Me.txtTokurei2Jigyo2.Modified Then
                Exit Sub
            End If
            'Modifiedの手動書き込み
            Me.txtTokurei2Jigyo2.Modified = True

            ' A change to either field alters the pair, so both Validated handlers recompute the
            ' third amount the same way.
            txtKojoTaishoShiireZeigaku3.CalculateValue = GetKingaku3()

        Catch ex As Exception
            ' エラーメッセージの表示
            UIUtil.ShowErrorMessage("③事業2の値確定時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "【事業2】txtTokurei2Jigyo2_OverWriteCheckedChangedイベント"
    ''' <summary>
    ''' 【事業2】txtTokurei2Jigyo2_OverWriteCheckedChangedイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtTokurei2Jigyo2_OverWriteCheckedChanged() Handles txtTokurei2Jigyo2.OverWriteCheckedChanged
        Try
            ' 上書切替が切り替えられた場合のみ処理を行う
            If Me.txtTokurei2Jigyo2.IsOverWrite Then
                Exit Sub
            End If
            ' Restores the stored NJigyo2 value and forces validation, just as the business 1
            ' overwrite handler does.
            Me.txtTokurei2Jigyo2.DBValue = KazeiKikankeiInfoRow.NJigyo2
            'Modifiedの手動書き込み
            Me.txtTokurei2Jigyo2.Modified = True

            '検証の強制実行
            Me.Validate()

        Catch ex As Exception
            ' エラーメッセージの表示
            UIUtil.ShowErrorMessage("③事業2の上書連動が切り替わった時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "btnBaseAffirmation_Clickイベント"
    ''' <summary>
    ''' btnBaseAffirmation_Clickイベント
    ''' </summary>
    ''' <param name="sender">イベントの発生元コントロール</param>
    ''' <param name="e">EventArgsオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            ' IsValidForm checks the Tokurei 2 fields whenever they are visible, regardless of
            ' which option is selected. A failure leaves the row untouched and the dialog open.
            If Not IsValidForm() Then
                Exit Sub
            End If

            ' If no option is checked, the stored code and amount keep the values they were loaded
            ' with.
            If optTekiyoTaisho1.Checked Then
                ' For example, with option 1 checked the row gets code "1" and the value of
                ' txtKojoTaishoShiireZeigaku1.
                KazeiKikankeiInfoRow.TekiyoKojoTaishoShiireZeigakuKbn = ZaigakuKbn1
                KazeiKikankeiInfoRow.NTekiyoKojoTaishoShiireZeigaku = txtKojoTaishoShiireZeigaku1.DBValue
            ElseIf optTekiyoTaisho2.Checked Then
                KazeiKikankeiInfoRow.TekiyoKojoTaishoShiireZeigakuKbn = ZaigakuKbn2
                KazeiKikankeiInfoRow.NTekiyoKojoTaishoShiireZeigaku = txtKojoTaishoShiireZeigaku2.DBValue
            ElseIf optTekiyoTaisho3.Checked Then
                KazeiKikankeiInfoRow.TekiyoKojoTaishoShiireZeigakuKbn = ZaigakuKbn3
                KazeiKikankeiInfoRow.NTekiyoKojoTaishoShiireZeigaku = txtKojoTaishoShiireZeigaku3.DBValue
            End If

            ' The pair and the third amount are written back whichever option was chosen, even
            ' when the Tokurei 2 section is hidden.
            KazeiKikankeiInfoRow.NJigyo1 = Me.txtTokurei2Jigyo1.DBValue
            KazeiKikankeiInfoRow.NJigyo2 = Me.txtTokurei2Jigyo2.DBValue
            KazeiKikankeiInfoRow.NKojoShohizei = txtKojoTaishoShiireZeigaku3.DBValue

            ' ダイアログの終了状態に確定を設定し、画面を閉じる
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            ' DialogResult is set before Close, so the Closing handler leaves it as OK.
            Me.Close()
        Catch ex As Exception
            ' エラーメッセージの表示
            UIUtil.ShowErrorMessage("確認ボタンクリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "uclBaseFunction_F5KeyDownイベント"
    ''' <summary>
    ''' uclBaseFunction_F5KeyDownイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F5KeyDown() Handles uclBaseFunction.F5KeyDown
        Try

            ' ファンクションキーが無効ならば何もしない
            If Not uclBaseFunction.F5Enabled Then
                Exit Sub
            End If

            'ActiveコントロールをResultNumericEditorにキャストし、上書フラグを反転する
            Dim editor As JalnorexResultNumericEditor = CType(Me.ActiveControl, JalnorexResultNumericEditor)
            ' This cast works because F5 is enabled only from the Enter handlers of the two
            ' Tokurei 2 fields. When overwrite is switched off, the OverWriteCheckedChanged
            ' handlers restore the stored values.
            editor.IsOverWrite = Not editor.IsOverWrite

        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage("F5:上書切替を押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "uclBaseFunction_F10KeyDownイベント"
    ''' <summary>
    ''' uclBaseFunction_F10KeyDownイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' Moves focus to the confirm button without clicking it, so the focused field's
            ' Validating handler runs before the user confirms.
            btnBaseAffirmation.Focus()
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage("F10:確認へを押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "uclBaseFunction_F12KeyDownイベント"
    ''' <summary>
    ''' uclBaseFunction_F12KeyDownイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' Closes without setting a result. The Closing handler turns this into Cancel, and
            ' nothing is written to the row.
            Me.Close()
        Catch ex As Exception
            ' エラーメッセージを表示
            UIUtil.ShowErrorMessage("F12:終了を押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#End Region

#Region "private関数"

    ''' <summary>
    ''' Fills the grid, sets which sections are visible, restores the stored values and selects the
    ''' stored option; it is called once from Load after the client settings are fetched.
    ''' </summary>
    Private Sub InitForm()
        ' F5 starts disabled, and only the Enter handlers of the two Tokurei 2 fields turn it on.
        uclBaseFunction.F5Enabled = False
        uclBaseFunction.F5KeyText = String.Empty

        ' Both rows are needed. If either is missing, the method returns with the grid, fields and
        ' options left at their initial state.
        If Not KomonsakiInfoRow Is Nothing Then
            If KazeiKikankeiInfoRow Is Nothing Then
                Exit Sub
            End If

            SetKazeiKikanKeiInfo(RowJigyo1, KomonsakiInfoRow.JigyoName1, KazeiKikankeiInfoRow.KazeiUriage1, KazeiKikankeiInfoRow.UriageRate1, KazeiKikankeiInfoRow.Shohizei1)
            SetKazeiKikanKeiInfo(RowJigyo2, KomonsakiInfoRow.JigyoName2, KazeiKikankeiInfoRow.KazeiUriage2, KazeiKikankeiInfoRow.UriageRate2, KazeiKikankeiInfoRow.Shohizei2)
            SetKazeiKikanKeiInfo(RowJigyo3, KomonsakiInfoRow.JigyoName3, KazeiKikankeiInfoRow.KazeiUriage3, KazeiKikankeiInfoRow.UriageRate3, KazeiKikankeiInfoRow.Shohizei3)
            SetKazeiKikanKeiInfo(RowJigyo4, KomonsakiInfoRow.JigyoName4, KazeiKikankeiInfoRow.KazeiUriage4, KazeiKikankeiInfoRow.UriageRate4, KazeiKikankeiInfoRow.Shohizei4)
            SetKazeiKikanKeiInfo(RowJigyo5, KomonsakiInfoRow.JigyoName5, KazeiKikankeiInfoRow.KazeiUriage5, KazeiKikankeiInfoRow.UriageRate5, KazeiKikankeiInfoRow.Shohizei5)
            ' The total and Sonota rows pass an empty name, which SetKazeiKikanKeiInfo ignores for
            ' rows past RowJigyo5. The Sonota row also has no ratio and gets DBNull in that
            ' column.
            SetKazeiKikanKeiInfo(RowKei, String.Empty, KazeiKikankeiInfoRow.GokeiKazeiUriage, KazeiKikankeiInfoRow.GokeiUriageRate, KazeiKikankeiInfoRow.GokeiShouhizei)
            SetKazeiKikanKeiInfo(RowUchiSonota, String.Empty, KazeiKikankeiInfoRow.SonotaKazeiUriage, DBNull.Value, KazeiKikankeiInfoRow.SonotaShohizei)

            ' Visibility is decided before the values are loaded, and hidden fields still receive
            ' their stored values.
            SetVisibleTekiyoTaisho()

            txtKojoTaishoShiireZeigaku1.DBValue = KazeiKikankeiInfoRow.NGensokuKeisanZeigaku
            txtTokurei1Jigyo.DBValue = KazeiKikankeiInfoRow.NTekiyoMinashiShiireRate
            txtKojoTaishoShiireZeigaku2.DBValue = KazeiKikankeiInfoRow.NSanshutsu19
            Me.txtTokurei2Jigyo1.DBValue = KazeiKikankeiInfoRow.NJigyo1
            Me.txtTokurei2Jigyo2.DBValue = KazeiKikankeiInfoRow.NJigyo2
            txtKojoTaishoShiireZeigaku3.DBValue = KazeiKikankeiInfoRow.NKojoShohizei

            ' An empty or unknown code leaves all three options unchecked.
            Select Case KazeiKikankeiInfoRow.TekiyoKojoTaishoShiireZeigakuKbn
                Case ZaigakuKbn1
                    optTekiyoTaisho1.Checked = True
                Case ZaigakuKbn2
                    optTekiyoTaisho2.Checked = True
                Case ZaigakuKbn3
                    optTekiyoTaisho3.Checked = True
            End Select

        End If

    End Sub

    ''' <summary>
    ''' Writes one grid row: the padded name for business rows only, then KazeiUriage, ratio and tax
    ''' for every row. The same overflow message is passed to each cell write.
    ''' </summary>
    Private Sub SetKazeiKikanKeiInfo(ByVal row As Integer, ByVal jigyoName As String, ByVal kazeiUriage As Object, ByVal uriageWari As Object, ByVal shohizeigaku As Object)

        If row <= RowJigyo5 Then
            ' The width is measured in Shift_JIS bytes, so a full-width character counts as two
            ' and a half-width one as one.
            Dim byteCount As Integer = System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(jigyoName)
            ' The loop runs from byteCount up to 22 inclusive. A 10-byte name therefore gets 13
            ' spaces and reaches 23 bytes, a 22-byte name gets one space, and a longer name gets
            ' none.
            For i As Integer = byteCount To JigyoNameLength
                jigyoName = jigyoName & " "
            Next
            ' The cell receives the padded name inside full-width parentheses, for example "（" +
            ' 23 bytes + "）".
            shtKazeiKikanTotal.SetDBValue(New GrapeCity.Win.ElTabelle.Position(ColJigyoName, row), String.Format(JigyoNameFormat, jigyoName), False, False, "オーバーフローが発生しました。")
        End If
        shtKazeiKikanTotal.SetDBValue(New GrapeCity.Win.ElTabelle.Position(ColKazeiUriagedaka, row), kazeiUriage, False, False, "オーバーフローが発生しました。")
        shtKazeiKikanTotal.SetDBValue(New GrapeCity.Win.ElTabelle.Position(ColUriageWariai, row), uriageWari, False, False, "オーバーフローが発生しました。")
        shtKazeiKikanTotal.SetDBValue(New GrapeCity.Win.ElTabelle.Position(ColShohizeigaku, row), shohizeigaku, False, False, "オーバーフローが発生しました。")

    End Sub

    ''' <summary>
    ''' Confirm-time checks for the Tokurei 2 fields, run only while they are visible. The first
    ''' failure marks the field, shows the shared message, moves focus there and returns False.
    ''' </summary>
    Private Function IsValidForm() As Boolean
        ' 必須検証のチェックがあればそれを入力にする
        If Me.txtTokurei2Jigyo1.Visible Then
            ' 必須検証
            If Me.txtTokurei2Jigyo1.Text.Equals(String.Empty) Then
                Me.txtTokurei2Jigyo1.SetError()

                'メッセージ表示
                UIUtil.ShowMessage(UserContext, "Zai_Err_JigyoAppointment", "", "", "", "", "", "")

                'フォーカス遷移
                Me.txtTokurei2Jigyo1.Focus()

                Return False
            End If

        End If

        ' 必須検証のチェックがあればそれを入力にする
        If Me.txtTokurei2Jigyo2.Visible Then
            ' 必須検証
            If Me.txtTokurei2Jigyo2.Text.Equals(String.Empty) Then
                Me.txtTokurei2Jigyo2.SetError()

                'メッセージ表示
                UIUtil.ShowMessage(UserContext, "Zai_Err_JigyoAppointment", "", "", "", "", "", "")

                'フォーカス遷移
                Me.txtTokurei2Jigyo2.Focus()

                Return False
            End If

            ' This repeats the duplicate check from Validating, because Validating skips values
            ' that were loaded and never edited.
            If Me.txtTokurei2Jigyo2.CalculateValue.Equals(Me.txtTokurei2Jigyo1.CalculateValue) Then
                Me.txtTokurei2Jigyo2.SetError()

                'メッセージ表示
                UIUtil.ShowMessage(UserContext, "Zai_Err_JigyoAppointment", "", "", "", "", "", "")

                'フォーカス遷移
                Me.txtTokurei2Jigyo2.Focus()

                Return False
            End If

            ' A zero from GetKingaku3 means the pair has no amount, for example equal numbers or a
            ' number outside 1 to 5. A pair whose precomputed amount is itself zero is also
            ' refused. Non-zero KazeiUriage is checked only in the Validating handlers, not here.
            Dim kingaku3 As Decimal = 0D
            If kingaku3.Equals(GetKingaku3()) Then
                Me.txtTokurei2Jigyo2.SetError()

                'メッセージ表示
                UIUtil.ShowMessage(UserContext, "Zai_Err_JigyoAppointment", "", "", "", "", "", "")

                'フォーカス遷移
                Me.txtTokurei2Jigyo2.Focus()

                Return False
            End If


        End If

        Return True
    End Function

    ''' <summary>
    ''' Maps the two entered business numbers to one of ten precomputed pair amounts on the result
    ''' row; it is used both for the displayed third amount and for the check in IsValidForm.
    ''' </summary>
    Private Function GetKingaku3() As Decimal

        ' 事業の選択値の小さい方をjigyo1に、大きい方をjigyo2に入れる
        Dim jigyo1 As Integer = NullReplace.NInt(Me.txtTokurei2Jigyo1.DBValue)
        Dim jigyo2 As Integer = NullReplace.NInt(Me.txtTokurei2Jigyo2.DBValue)

        ' Sorting makes the lookup independent of order. For example, (4, 2) becomes (2, 4) and
        ' returns Sanshutsu25.
        If jigyo2 < jigyo1 Then
            Dim tmp As Integer = jigyo1
            jigyo1 = jigyo2
            jigyo2 = tmp
        End If

        ' The ten pairs map in order 1-2, 1-3, 1-4, 1-5, 2-3, 2-4, 2-5, 3-4, 3-5, 4-5 to
        ' Sanshutsu20 through Sanshutsu29.
        If jigyo1 = 1 AndAlso jigyo2 = 2 Then
            Return KazeiKikankeiInfoRow.Sanshutsu20
        ElseIf jigyo1 = 1 AndAlso jigyo2 = 3 Then
            Return KazeiKikankeiInfoRow.Sanshutsu21
        ElseIf jigyo1 = 1 AndAlso jigyo2 = 4 Then
            Return KazeiKikankeiInfoRow.Sanshutsu22
        ElseIf jigyo1 = 1 AndAlso jigyo2 = 5 Then
            Return KazeiKikankeiInfoRow.Sanshutsu23
        ElseIf jigyo1 = 2 AndAlso jigyo2 = 3 Then
            Return KazeiKikankeiInfoRow.Sanshutsu24
        ElseIf jigyo1 = 2 AndAlso jigyo2 = 4 Then
            Return KazeiKikankeiInfoRow.Sanshutsu25
        ElseIf jigyo1 = 2 AndAlso jigyo2 = 5 Then
            Return KazeiKikankeiInfoRow.Sanshutsu26
        ElseIf jigyo1 = 3 AndAlso jigyo2 = 4 Then
            Return KazeiKikankeiInfoRow.Sanshutsu27
        ElseIf jigyo1 = 3 AndAlso jigyo2 = 5 Then
            Return KazeiKikankeiInfoRow.Sanshutsu28
        ElseIf jigyo1 = 4 AndAlso jigyo2 = 5 Then
            Return KazeiKikankeiInfoRow.Sanshutsu29
        End If

        ' An equal pair, or any number outside 1 to 5, falls through to 0, which IsValidForm
        ' treats as invalid.
        Return 0D

    End Function

    ''' <summary>
    ''' True only for business numbers 1 to 5 whose KazeiUriage is non-zero; it is used by the
    ''' Validating handlers of both Tokurei 2 fields.
    ''' </summary>
    Private Function IsExsistKazeiUriage(ByVal jigyo As Integer) As Boolean

        Select Case jigyo
            Case Jigyo1
                Return Not KazeiKikankeiInfoRow.KazeiUriage1 = 0
            Case Jigyo2
                Return Not KazeiKikankeiInfoRow.KazeiUriage2 = 0
            Case Jigyo3
                Return Not KazeiKikankeiInfoRow.KazeiUriage3 = 0
            Case Jigyo4
                Return Not KazeiKikankeiInfoRow.KazeiUriage4 = 0
            Case Jigyo5
                Return Not KazeiKikankeiInfoRow.KazeiUriage5 = 0
            Case Else
                Return False
        End Select

    End Function

    Private Sub SetVisibleTekiyoTaisho()

        ' Counts the businesses with non-zero KazeiUriage; Tokurei 1 needs at least two of them
        ' and Tokurei 2 at least three.
        Dim cnt As Integer = 0

        If Not KazeiKikankeiInfoRow.KazeiUriage1.Equals(0D) Then
            cnt += 1
        End If
        If Not KazeiKikankeiInfoRow.KazeiUriage2.Equals(0D) Then
            cnt += 1
        End If
        If Not KazeiKikankeiInfoRow.KazeiUriage3.Equals(0D) Then
            cnt += 1
        End If
        If Not KazeiKikankeiInfoRow.KazeiUriage4.Equals(0D) Then
            cnt += 1
        End If
        If Not KazeiKikankeiInfoRow.KazeiUriage5.Equals(0D) Then
            cnt += 1
        End If

        ' True when any single UriageRate is at least 75, which is the negation of all five being
        ' below 75.
        Dim isExsistOver75PerUriage1 As Boolean = False
        If Not (KazeiKikankeiInfoRow.UriageRate1 < Percent75 _
            AndAlso KazeiKikankeiInfoRow.UriageRate2 < Percent75 _
            AndAlso KazeiKikankeiInfoRow.UriageRate3 < Percent75 _
            AndAlso KazeiKikankeiInfoRow.UriageRate4 < Percent75 _
            AndAlso KazeiKikankeiInfoRow.UriageRate5 < Percent75) Then

            isExsistOver75PerUriage1 = True
        End If

        ' True when the sum of any of the ten pairs of rates is at least 75.
        Dim isExsistOver75PerUriage2 As Boolean = False
        If Not (KazeiKikankeiInfoRow.UriageRate1 + KazeiKikankeiInfoRow.UriageRate2 < Percent75 _
            AndAlso KazeiKikankeiInfoRow.UriageRate1 + KazeiKikankeiInfoRow.UriageRate3 < Percent75 _
            AndAlso KazeiKikankeiInfoRow.UriageRate1 + KazeiKikankeiInfoRow.UriageRate4 < Percent75 _
            AndAlso KazeiKikankeiInfoRow.UriageRate1 + KazeiKikankeiInfoRow.UriageRate5 < Percent75 _
            AndAlso KazeiKikankeiInfoRow.UriageRate2 + KazeiKikankeiInfoRow.UriageRate3 < Percent75 _
            AndAlso KazeiKikankeiInfoRow.UriageRate2 + KazeiKikankeiInfoRow.UriageRate4 < Percent75 _
            AndAlso KazeiKikankeiInfoRow.UriageRate2 + KazeiKikankeiInfoRow.UriageRate5 < Percent75 _
            AndAlso KazeiKikankeiInfoRow.UriageRate3 + KazeiKikankeiInfoRow.UriageRate4 < Percent75 _
            AndAlso KazeiKikankeiInfoRow.UriageRate3 + KazeiKikankeiInfoRow.UriageRate5 < Percent75 _
            AndAlso KazeiKikankeiInfoRow.UriageRate4 + KazeiKikankeiInfoRow.UriageRate5 < Percent75) Then

            isExsistOver75PerUriage2 = True
        End If

        ' For example, with rates 60, 30 and 10 on three businesses, no single rate reaches 75, so
        ' Tokurei 1 is hidden, but 60 + 30 = 90, so Tokurei 2 is shown.
        Dim isVisibleTokurei1 As Boolean = cnt >= 2 AndAlso isExsistOver75PerUriage1
        SetVisibleTokurei1(isVisibleTokurei1)
        optTekiyoTaisho2.Visible = isVisibleTokurei1

        Dim isVisibleTokurei2 As Boolean = cnt >= 3 AndAlso isExsistOver75PerUriage2
        SetVisibleTokurei2(isVisibleTokurei2)

        ' The panel is only ever hidden here, never shown, so when either section is visible the
        ' panel keeps the form's initial setting.
        If Not isVisibleTokurei1 AndAlso Not isVisibleTokurei2 Then
            pnlTekiyoTaisho.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Shows or hides the whole Tokurei 1 block together: its labels, txtTokurei1Jigyo, the second
    ''' amount field and option 2.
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
    ''' Shows or hides the Tokurei 2 block, including the two business fields whose Visible flag
    ''' decides whether IsValidForm checks them, the third amount field and option 3.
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

#End Region

End Class
