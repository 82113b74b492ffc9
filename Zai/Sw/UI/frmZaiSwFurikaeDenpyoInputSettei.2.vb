' Lets the user choose, one setting at a time, which fields of a compound journal-slip entry
' screen take input, and previews each choice by recolouring a mock-up label. On load, the shared
' holder's settings are copied into InputSetteiData, and LoadData turns each stored code into a
' radio-button choice; the settings the company's basic info does not apply are disabled first.
' While the form is open only the controls change. On closing, SaveData writes the choices back
' into the copy and IsChanged compares it with the holder's row. Only a real difference is
' persisted through the business-logic gateway and then published to the holder with HasUpdateData
' set.
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class frmZaiSwFurikaeDenpyoInputSettei
    Inherits frmZaiFwFormBase

#Region "プロパティ"
    ''' <summary>
    ''' Typed view of the shared data holder, backed by m_DataHolder. It is set in the Load handler,
    ''' and every later handler reads company info, the tax flag and the saved settings through it,
    ''' so none of them works before Load has run.
    ''' </summary>
    Private Property MyHolder As ZaiSwZaimu2InputSetteiHolder
        Get
            Return m_DataHolder
        End Get
        Set(value As ZaiSwZaimu2InputSetteiHolder)
            m_DataHolder = value
        End Set
    End Property

    ''' <summary>
    ''' The editable copy of the settings, backed by m_InputSetteiData. It is filled in Load,
    ''' changed only by SaveData, and compared against the holder's original in IsChanged.
    ''' </summary>
    Public Property InputSetteiData As ZaiInputSetteiData
        Get
            Return m_InputSetteiData
        End Get
        Set(value As ZaiInputSetteiData)
            m_InputSetteiData = value
        End Set
    End Property

#End Region

#Region "フォームロードイベント"
    Private Sub frmZaiSwFurikaeDenpyoInputSettei_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any failure here is only reported. The form stays open with whatever state was reached,
        ' so InputSetteiData may still be Nothing if the copy failed.
        Try
            '«共有データホルダーのキャスト
            MyHolder = DataHolder
            '«編集用データの読込
            InputSetteiData = MyHolder.ZaiInputSettei.Copy

            '«データセット処理
            LoadData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "フォームクロージングイベント"
    Private Sub frmZaiSwFurikaeDenpyoInputSettei_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ' Exceptions are reported but e.Cancel is never set, so a failure while saving still lets
        ' the form close.
        Try
            '«データの格納
            SaveData()
            If IsChanged() Then
                '«データの更新処理
                If MyHolder.MainInputKbn = True Then
                    Dim bl As New ZaiSwFurikaeDenpyoInputSetteiBusinessLogicGW
                    bl.SetData(UserContext, InputSetteiData)
                End If
                ' Marks the holder so its owner can tell that the settings were updated, and the
                ' edited copy then becomes the holder's current settings.
                MyHolder.HasUpdateData = True

                MyHolder.ZaiInputSettei = InputSetteiData

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了中に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Runs on every path, including when nothing changed or when an exception was
            ' reported.
            InputSetteiData.Dispose()
        End Try

    End Sub
#End Region

#Region "フォームのキーイベント"
    ''' <summary>
    ''' F10 only moves focus to the confirm button; the user still has to press it to close.
    ''' </summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            '«確認へボタン
            btnBaseAffirmation.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認へ実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            '«終了
            Me.CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "確認ボタン"
    ''' <summary>
    ''' Confirming does nothing except close the form. The settings are written back only by the
    ''' Closing handler.
    ''' </summary>
    Private Sub btnBaseAffirmation_Click(sender As Object, e As EventArgs) Handles btnBaseAffirmation.Click
        Try
            '«終了
            Me.CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタン実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "初期値へ戻すボタン"
    ''' <summary>
    ''' Resets the options to their defaults after the user answers Yes to the message identified by
    ''' the key Zai_Con_BackDefaultZenKomoku; any other answer changes nothing. The slip-number
    ''' option is not reset. The month option goes to option 1, while day and summary go to option
    ''' 0. The tax options and the extended-summary option are reset only while their container is
    ''' enabled, so settings fixed by LoadData keep their values.
    ''' </summary>
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Try
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_BackDefaultZenKomoku", "", "", "", "", "", "") = DialogResult.Yes Then
                ' Checking a button unchecks its partner when both share a container, and that
                ' raises the partner's CheckedChanged handler, which repaints the matching preview
                ' label.
                optFukugoMonthInputSettei1.Checked = True
                optFukugoDayInputSettei0.Checked = True
                optFukugoTekiyoInputSettei0.Checked = True
                If gpbSyohizeiKbn.Enabled = True Then
                    optFukugoInputKbnInputSettei1.Checked = True
                    optFukugoKazeiKbnInputSettei1.Checked = True
                    optFukugoZeiritsuKbnInputSettei1.Checked = True
                    optFukugoSeikyuKbnInputSettei1.Checked = True
                End If
                optFukugoNaibuTorihikiInputSettei1.Checked = True
                If pnlFukugoKakuchoTekiyoInputSettei.Enabled = True Then
                    optFukugoKakuchoTekiyoInputSettei1.Checked = True
                End If
                optFukugoFusenInputSettei1.Checked = True
                optFukugoKakuninMarkInputSettei1.Checked = True

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("初期値へ戻すボタン実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "伝票番号設定"
    ''' <summary>
    ''' Each of these handlers repaints the mock-up label for one field: white (the system window
    ''' colour) when option 0 is checked, and the light tint from GetInputBackColor otherwise. Only
    ''' the option-0 button is handled, because its Checked state alone decides the colour.
    ''' </summary>
    Private Sub optFukugoDenpyoNumberInputSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optFukugoDenpyoNumberInputSettei0.CheckedChanged
        Try
            lblInputDenpyoNumber.BackColor = GetInputBackColor(optFukugoDenpyoNumberInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "月入力設定"
    Private Sub optFukugoMonthInputSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optFukugoMonthInputSettei0.CheckedChanged
        Try
            lblInputDenpyoDateMonth.BackColor = GetInputBackColor(optFukugoMonthInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "日入力設定"
    Private Sub optFukugoDayInputSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optFukugoDayInputSettei0.CheckedChanged
        Try
            lblInputDenpyoDateDay.BackColor = GetInputBackColor(optFukugoDayInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "摘要入力設定"
    Private Sub optFukugoTekiyoInputSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optFukugoTekiyoInputSettei0.CheckedChanged
        Try
            lblInputTekiyo.BackColor = GetInputBackColor(optFukugoTekiyoInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "入力区分設定"
    ''' <summary>
    ''' Entry category applies to both the debit and the credit side, so both preview labels follow
    ''' option 0.
    ''' </summary>
    Private Sub optFukugoInputKbnInputSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optFukugoInputKbnInputSettei0.CheckedChanged
        Try
            lblInputKariInputKbn.BackColor = GetInputBackColor(optFukugoInputKbnInputSettei0.Checked)
            lblInputKashiInputKbn.BackColor = GetInputBackColor(optFukugoInputKbnInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "税率区分設定"
    ''' <summary>
    ''' Tax-rate category likewise repaints both the debit and the credit label from the same
    ''' option.
    ''' </summary>
    Private Sub optFukugoZeiritsuKbnInputSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optFukugoZeiritsuKbnInputSettei0.CheckedChanged
        Try
            lblInputKariZeiritsuKbn.BackColor = GetInputBackColor(optFukugoZeiritsuKbnInputSettei0.Checked)
            lblInputKashiZeiritsuKbn.BackColor = GetInputBackColor(optFukugoZeiritsuKbnInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "課税区分設定"
    ''' <summary>
    ''' Taxation category, debit and credit labels together. These handlers do not check whether
    ''' gpbSyohizeiKbn is enabled, so LoadData avoids touching these buttons while the group is
    ''' disabled, which keeps its deactivated colours in place.
    ''' </summary>
    Private Sub optFukugoKazeiKbnInputSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optFukugoKazeiKbnInputSettei0.CheckedChanged
        Try
            lblInputKariKazeiKbn.BackColor = GetInputBackColor(optFukugoKazeiKbnInputSettei0.Checked)
            lblInputKashiKazeiKbn.BackColor = GetInputBackColor(optFukugoKazeiKbnInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "請求区分設定"
    ''' <summary>
    ''' Billing category, debit and credit labels together.
    ''' </summary>
    Private Sub optFukugoSeikyuKbnInputSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optFukugoSeikyuKbnInputSettei0.CheckedChanged
        Try
            lblInputKariSeikyuKbn.BackColor = GetInputBackColor(optFukugoSeikyuKbnInputSettei0.Checked)
            lblInputKashiSeikyuKbn.BackColor = GetInputBackColor(optFukugoSeikyuKbnInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "内部取引・外部取引"
    Private Sub optFukugoNaibuTorihikiInputSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optFukugoNaibuTorihikiInputSettei0.CheckedChanged
        Try
            lblInputNaibuTorihikiKbn.BackColor = GetInputBackColor(optFukugoNaibuTorihikiInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "拡張摘要入力設定"
    ''' <summary>
    ''' Unlike the other handlers, the extended summary uses m_DeActiveColor rather than the light
    ''' tint when option 0 is not checked. The unchecked state therefore looks the same as the
    ''' unavailable state that LoadData sets.
    ''' </summary>
    Private Sub optFukugoKakuchoTekiyoInputSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optFukugoKakuchoTekiyoInputSettei0.CheckedChanged
        Try
            If optFukugoKakuchoTekiyoInputSettei0.Checked Then
                lblInputKakuchoTekiyo.BackColor = GetInputBackColor(True)
            Else
                lblInputKakuchoTekiyo.BackColor = Me.m_DeActiveColor
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "付箋"
    Private Sub optFukugoFusenInputSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optFukugoFusenInputSettei0.CheckedChanged
        Try
            lblInputFusen.BackColor = GetInputBackColor(optFukugoFusenInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "確認マーク"
    Private Sub optFukugoKakuninMarkInputSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optFukugoKakuninMarkInputSettei0.CheckedChanged
        Try
            lblInputKakuninMark.BackColor = GetInputBackColor(optFukugoKakuninMarkInputSettei0.Checked)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力欄イメージの背景色変更時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "データのセット処理"
    ''' <summary>
    ''' Applies company-level restrictions first and then maps each stored code to a radio button.
    ''' The order matters: the mapping reads gpbSyohizeiKbn.Enabled and
    ''' pnlFukugoKakuchoTekiyoInputSettei.Enabled, which the first blocks may have just turned off.
    ''' For every field except the extended summary, "0" selects option 0 and any other value, such
    ''' as "1", "2" or an unexpected code, selects option 1. The method reads only row 0 of each
    ''' table and assumes that row exists.
    ''' </summary>
    Private Sub LoadData()

        '課税区分が"0"、免税事業者の組織詳細Falseの場合、消費税区分Ｇ.ＢとKのコントロール制御を行う
        If "0".Equals(MyHolder.KazeiKbn) AndAlso MyHolder.ZaiBasicInfo.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn = False Then
            gpbSyohizeiKbn.Enabled = False
            lblInputKariInputKbn.BackColor = m_DeActiveColor
            lblInputKariKazeiKbn.BackColor = m_DeActiveColor
            lblInputKariZeiritsuKbn.BackColor = m_DeActiveColor
            lblInputKariSeikyuKbn.BackColor = m_DeActiveColor
            lblInputKashiInputKbn.BackColor = m_DeActiveColor
            lblInputKashiKazeiKbn.BackColor = m_DeActiveColor
            lblInputKashiZeiritsuKbn.BackColor = m_DeActiveColor
            lblInputKashiSeikyuKbn.BackColor = m_DeActiveColor
        End If

        '部門管理使用区分、プロジェクト管理使用区分がいずれも"0"(未使用）の場合、
        '部門Ｇ・ＭのコントロールのBackColorを読み取り専用色にする
        If (Not MyHolder.ZaiBasicInfo.M_ZaiBasicInfo(0).BumonKanriShiyoKbn) _
            AndAlso (Not MyHolder.ZaiBasicInfo.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn) Then
            ' These two department labels are only coloured as unavailable. No option controls
            ' them on this form.
            lblInputKariBumonCode.BackColor = Me.m_DeActiveColor
            lblInputKashiBumonCode.BackColor = Me.m_DeActiveColor
        End If

        '内訳書表示区分、支払調書区分のいずれも使用しない場合、KのコントロールをＤ未使用色にする。
        If (Not MyHolder.ZaiBasicInfo.M_ZaiBasicInfo(0).UchiwakeshoShiyoKbn) AndAlso (Not MyHolder.ZaiBasicInfo.M_ZaiBasicInfo(0).ShiharaiChoshoShiyoKbn) Then
            ' When neither breakdown nor payment-record use is enabled, the panel is locked to
            ' option 1 and the label is greyed. Setting Checked comes before the colour, so the
            ' final colour is always the inactive one, whichever way the handler fires.
            pnlFukugoKakuchoTekiyoInputSettei.Enabled = False
            optFukugoKakuchoTekiyoInputSettei1.Checked = True
            lblInputKakuchoTekiyo.BackColor = m_DeActiveColor
        End If


        '伝票番号設定
        If "0".Equals(InputSetteiData.M_ZaiInputSettei(0).FukugoDenpyoNumberInputSettei) Then
            optFukugoDenpyoNumberInputSettei0.Checked = True
        Else
            optFukugoDenpyoNumberInputSettei1.Checked = True
        End If

        '月入力設定
        If "0".Equals(InputSetteiData.M_ZaiInputSettei(0).FukugoMonthInputSettei) Then
            optFukugoMonthInputSettei0.Checked = True
        Else
            optFukugoMonthInputSettei1.Checked = True
        End If

        '日入力設定
        If "0".Equals(InputSetteiData.M_ZaiInputSettei(0).FukugoDayInputSettei) Then
            optFukugoDayInputSettei0.Checked = True
        Else
            optFukugoDayInputSettei1.Checked = True
        End If

        '摘要入力設定
        If "0".Equals(InputSetteiData.M_ZaiInputSettei(0).FukugoTekiyoInputSettei) Then
            optFukugoTekiyoInputSettei0.Checked = True
        Else
            optFukugoTekiyoInputSettei1.Checked = True
        End If

        ' A disabled tax group keeps its radio buttons as designed, so SaveData must also skip
        ' these four settings, or it would overwrite the stored codes with whatever the untouched
        ' buttons happen to show.
        If gpbSyohizeiKbn.Enabled = True Then

            '入力区分設定
            If "0".Equals(InputSetteiData.M_ZaiInputSettei(0).FukugoInputKbnInputSettei) Then
                optFukugoInputKbnInputSettei0.Checked = True
            Else
                optFukugoInputKbnInputSettei1.Checked = True
            End If

            '課税区分設定
            If "0".Equals(InputSetteiData.M_ZaiInputSettei(0).FukugoKazeiKbnInputSettei) Then
                optFukugoKazeiKbnInputSettei0.Checked = True
            Else
                optFukugoKazeiKbnInputSettei1.Checked = True
            End If

            '税率区分設定
            If "0".Equals(InputSetteiData.M_ZaiInputSettei(0).FukugoZeiritsuKbnInputSettei) Then
                optFukugoZeiritsuKbnInputSettei0.Checked = True
            Else
                optFukugoZeiritsuKbnInputSettei1.Checked = True
            End If

            '請求区分設定
            If "0".Equals(InputSetteiData.M_ZaiInputSettei(0).FukugoSeikyuKbnInputSettei) Then
                optFukugoSeikyuKbnInputSettei0.Checked = True
            Else
                optFukugoSeikyuKbnInputSettei1.Checked = True
            End If
        End If

        '内部取引
        If "0".Equals(InputSetteiData.M_ZaiInputSettei(0).FukugoNaibuTorihikiInputSettei) Then
            optFukugoNaibuTorihikiInputSettei0.Checked = True
        Else
            optFukugoNaibuTorihikiInputSettei1.Checked = True
        End If

        '拡張摘要入力設定
        If pnlFukugoKakuchoTekiyoInputSettei.Enabled = True Then
            If "0".Equals(InputSetteiData.M_ZaiInputSettei(0).FukugoKakuchoTekiyoInputSettei) Then
                optFukugoKakuchoTekiyoInputSettei1.Checked = True
            Else
                optFukugoKakuchoTekiyoInputSettei0.Checked = True
            End If
        End If

        '付箋
        If "0".Equals(InputSetteiData.M_ZaiInputSettei(0).FukugoFusenInputSettei) Then
            optFukugoFusenInputSettei0.Checked = True
        Else
            optFukugoFusenInputSettei1.Checked = True
        End If

        '確認マーク
        If "0".Equals(InputSetteiData.M_ZaiInputSettei(0).FukugoKakuninMarkInputSettei) Then
            optFukugoKakuninMarkInputSettei0.Checked = True
        Else
            optFukugoKakuninMarkInputSettei1.Checked = True
        End If

    End Sub

#End Region

#Region "データの格納処理"
    ''' <summary>
    ''' Turns the radio buttons back into stored codes on row 0 of the edit copy. Option 0 always
    ''' maps to "0". Option 1 maps to "1" for slip number and month, to "2" for the other fields,
    ''' and the extended summary is reversed. For example, a stored summary code of "1" loads as
    ''' option 1 and is saved as "2", which IsChanged then counts as a difference.
    ''' </summary>
    Private Sub SaveData()

        Dim row As ZaiInputSetteiData.M_ZaiInputSetteiRow = InputSetteiData.M_ZaiInputSettei(0)

        '伝票番号設定
        If optFukugoDenpyoNumberInputSettei0.Checked = True Then
            InputSetteiData.M_ZaiInputSettei(0).FukugoDenpyoNumberInputSettei = "0"
        Else
            InputSetteiData.M_ZaiInputSettei(0).FukugoDenpyoNumberInputSettei = "1"
        End If

        '月入力設定
        If optFukugoMonthInputSettei0.Checked = True Then
            InputSetteiData.M_ZaiInputSettei(0).FukugoMonthInputSettei = "0"
        Else
            InputSetteiData.M_ZaiInputSettei(0).FukugoMonthInputSettei = "1"
        End If

        '日入力設定
        If optFukugoDayInputSettei0.Checked = True Then
            InputSetteiData.M_ZaiInputSettei(0).FukugoDayInputSettei = "0"
        Else
            InputSetteiData.M_ZaiInputSettei(0).FukugoDayInputSettei = "1"
        End If

        '摘要入力設定
        If optFukugoTekiyoInputSettei0.Checked = True Then
            InputSetteiData.M_ZaiInputSettei(0).FukugoTekiyoInputSettei = "0"
        Else
            InputSetteiData.M_ZaiInputSettei(0).FukugoTekiyoInputSettei = "2"
        End If

        ' The same guard as in LoadData. While the tax group is disabled, the four tax codes keep
        ' the values copied from the holder, so they always compare equal in IsChanged.
        If gpbSyohizeiKbn.Enabled = True Then

            '入力区分設定
            If optFukugoInputKbnInputSettei0.Checked = True Then
                InputSetteiData.M_ZaiInputSettei(0).FukugoInputKbnInputSettei = "0"
            Else
                InputSetteiData.M_ZaiInputSettei(0).FukugoInputKbnInputSettei = "2"
            End If

            '課税区分設定
            If optFukugoKazeiKbnInputSettei0.Checked = True Then
                InputSetteiData.M_ZaiInputSettei(0).FukugoKazeiKbnInputSettei = "0"
            Else
                InputSetteiData.M_ZaiInputSettei(0).FukugoKazeiKbnInputSettei = "2"
            End If

            '税率区分設定
            If optFukugoZeiritsuKbnInputSettei0.Checked = True Then
                InputSetteiData.M_ZaiInputSettei(0).FukugoZeiritsuKbnInputSettei = "0"
            Else
                InputSetteiData.M_ZaiInputSettei(0).FukugoZeiritsuKbnInputSettei = "2"
            End If

            '請求区分設定
            If optFukugoSeikyuKbnInputSettei0.Checked = True Then
                InputSetteiData.M_ZaiInputSettei(0).FukugoSeikyuKbnInputSettei = "0"
            Else
                InputSetteiData.M_ZaiInputSettei(0).FukugoSeikyuKbnInputSettei = "2"
            End If
        End If

        '内部取引
        If optFukugoNaibuTorihikiInputSettei0.Checked = True Then
            InputSetteiData.M_ZaiInputSettei(0).FukugoNaibuTorihikiInputSettei = "0"
        Else
            InputSetteiData.M_ZaiInputSettei(0).FukugoNaibuTorihikiInputSettei = "2"
        End If

        '拡張摘要入力設定
        If optFukugoKakuchoTekiyoInputSettei0.Checked = True Then
            InputSetteiData.M_ZaiInputSettei(0).FukugoKakuchoTekiyoInputSettei = "1"
        Else
            InputSetteiData.M_ZaiInputSettei(0).FukugoKakuchoTekiyoInputSettei = "0"
        End If

        '付箋
        If optFukugoFusenInputSettei0.Checked = True Then
            InputSetteiData.M_ZaiInputSettei(0).FukugoFusenInputSettei = "0"
        Else
            InputSetteiData.M_ZaiInputSettei(0).FukugoFusenInputSettei = "2"
        End If

        '確認マーク
        If optFukugoKakuninMarkInputSettei0.Checked = True Then
            InputSetteiData.M_ZaiInputSettei(0).FukugoKakuninMarkInputSettei = "0"
        Else
            InputSetteiData.M_ZaiInputSettei(0).FukugoKakuninMarkInputSettei = "2"
        End If

    End Sub

#End Region

#Region "データ比較処理"
    ''' <summary>
    ''' Compares the twelve settings that SaveData writes, field by field, between the holder's
    ''' original row and the edit row. The result is True unless all twelve match as strings.
    ''' Because the comparison uses string Equals, "1" and "2" count as different even when both
    ''' select the same option.
    ''' </summary>
    Private Function IsChanged() As Boolean

        Dim savedRow As ZaiInputSetteiData.M_ZaiInputSetteiRow = MyHolder.ZaiInputSettei.M_ZaiInputSettei(0)
        Dim editRow As ZaiInputSetteiData.M_ZaiInputSetteiRow = InputSetteiData.M_ZaiInputSettei(0)

        ' Starts as True, so the result is False only when every comparison in the chain succeeds.
        Dim blnIsChanged As Boolean = True

        If editRow.FukugoDenpyoNumberInputSettei.Equals(savedRow.FukugoDenpyoNumberInputSettei) AndAlso
                editRow.FukugoMonthInputSettei.Equals(savedRow.FukugoMonthInputSettei) AndAlso
                editRow.FukugoDayInputSettei.Equals(savedRow.FukugoDayInputSettei) AndAlso
                editRow.FukugoTekiyoInputSettei.Equals(savedRow.FukugoTekiyoInputSettei) AndAlso
                editRow.FukugoInputKbnInputSettei.Equals(savedRow.FukugoInputKbnInputSettei) AndAlso
                editRow.FukugoZeiritsuKbnInputSettei.Equals(savedRow.FukugoZeiritsuKbnInputSettei) AndAlso
                editRow.FukugoKazeiKbnInputSettei.Equals(savedRow.FukugoKazeiKbnInputSettei) AndAlso
                editRow.FukugoSeikyuKbnInputSettei.Equals(savedRow.FukugoSeikyuKbnInputSettei) AndAlso
                editRow.FukugoNaibuTorihikiInputSettei.Equals(savedRow.FukugoNaibuTorihikiInputSettei) AndAlso
                editRow.FukugoKakuchoTekiyoInputSettei.Equals(savedRow.FukugoKakuchoTekiyoInputSettei) AndAlso
                editRow.FukugoFusenInputSettei.Equals(savedRow.FukugoFusenInputSettei) AndAlso
                editRow.FukugoKakuninMarkInputSettei.Equals(savedRow.FukugoKakuninMarkInputSettei) Then

            blnIsChanged = False
        End If

        Return blnIsChanged

    End Function

#End Region

#Region "背景色取得"
    ''' <summary>
    ''' Returns the colour of a field preview label: the system window colour when the field is
    ''' selected for input, and otherwise the fixed light tint with RGB values 226, 244 and 246. The
    ''' inner Byte casts do not change these values; each is simply passed on as an Integer.
    ''' </summary>
    Private Function GetInputBackColor(ByVal optFlag As Boolean) As Color

        If optFlag = True Then
            Return SystemColors.Window
        Else
            Return System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        End If

    End Function

#End Region
End Class
