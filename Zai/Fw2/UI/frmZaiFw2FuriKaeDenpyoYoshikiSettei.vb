' Wizard page that edits the transfer-voucher print settings held in the first row of the
' output-style table, which it reaches through the parent input form. Load picks up the
' output-style, basic-info and client-info datasets from that form and disables options that the
' ledger setup does not use. PageAfterSelect must run after Load, since it reads the dataset Load
' stored, and it copies the row into paired radio buttons. Before the page is left,
' PageBeforeSelect calls PageSave, which calls GetData to write the buttons back into the same
' row. The output-kind buttons decide whether the compound-account name option can be changed.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data


<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.7.0")>
Public Class frmZaiFw2FuriKaeDenpyoYoshikiSettei
    Inherits TreePageBase2
    '固定値:定数化
    Const OutputKbnFukusuDenpyo As String = "0"               '振替伝票・出力区分・複数伝票
    ''' <summary>
    ''' These strings are the stored FurikaeOutputKbn values. PageAfterSelect reads against them and
    ''' GetData writes them, so both sides change together.
    ''' </summary>
    Const OutputKbnFukugoDenpyo As String = "1"               '振替伝票・出力区分・複合伝票
    ''' <summary>
    ''' GetData writes this for the third output option. PageAfterSelect never compares against it
    ''' and selects that option for any stored value other than "0" or "1", so a stored "9" is shown
    ''' as automatic and saved back as "2".
    ''' </summary>
    Const OutputKbnJido As String = "2"                       '振替伝票・出力区分・自動（複数＆複合）
    Const Menzei As String = "0"                              '基本情報:「免税事業者」の場合
    Const Kanikazei As String = "1"                           '基本情報:「簡易課税適用」の場合
    Const Honsokukazei As String = "2"                        '基本情報:「本則課税適用」の場合


    ''' <summary>
    ''' Set in Load from the parent form's result data. rowOutputStyleData is row 0 of its style
    ''' table, so GetData's writes land in this dataset.
    ''' </summary>
    Private outputStyleData As ZaiOutputStyleData
    ''' <summary>
    ''' Nothing until PageAfterSelect finds at least one style row. GetData returns early while it
    ''' is Nothing, so nothing is saved for an empty table.
    ''' </summary>
    Private rowOutputStyleData As ZaiOutputStyleData.M_ZaiOutputStyleRow
    Private basicInfoData As ZaiBasicInfoData
    Private komonsakiInfoData As CmmKomonsakiInfoData

#Region " フォーム初期処理 "
    ''' <summary>
    ''' Every later method reads the fields set here. If the parent form is not a
    ''' frmZaiFw2PrintStyleInput, the cast throws, the error message is shown, and the fields stay
    ''' Nothing.
    ''' </summary>
    Private Sub frmZaiFw2FuriKaeDenpyoYoshikiSettei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' 入力フォームを取得し、各種データからオブジェクト取得
            outputStyleData = CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiOutputStyleData
            basicInfoData = CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.ZaiBasicInfoData
            komonsakiInfoData = CType(Me.ParentForm, frmZaiFw2PrintStyleInput).ResultData.CmmKomonsakiInfoData

            'マスタ管理項目の設定
            SetEnabledKomoku()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面をロードするときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "他のページから移動してきた時の処理"
    ''' <summary>
    ''' Only row 0 of the style table is read. Extra rows are ignored, and an empty table leaves
    ''' every control as it was.
    ''' </summary>
    Protected Overrides Sub PageAfterSelect()
        Try
            'データソースの初期化
            '複数の伝票マスタ様式マスタにデータが存在する場合
            If outputStyleData.M_ZaiOutputStyle.Count <> 0 Then

                ' マスタの設定
                rowOutputStyleData = outputStyleData.M_ZaiOutputStyle(0)

                '------------------------------------------------------------------
                '伝票様式マスタ
                '------------------------------------------------------------------
                ' 顧問先名称出力区分（"False"=0:して出力しない、"True"=1：する）
                If rowOutputStyleData.FurikaeKomonNameKbn = True Then
                    ' Each Boolean flag maps to a pair of radio buttons: True checks the button
                    ' ending in 1, and False checks the button ending in 0.
                    optFurikaeKomonNameKbn1.Checked = True
                Else
                    optFurikaeKomonNameKbn0.Checked = True
                End If
                ' 伝票番号出力区分（"False"=0:して出力しない、"True"=1：する）
                If rowOutputStyleData.FurikaeDenBngKbn = True Then
                    optFurikaeDenBngKbn1.Checked = True
                Else
                    optFurikaeDenBngKbn0.Checked = True
                End If
                ' 科目コード出力区分（"False"=0:して出力しない、"True"=1：する）
                If rowOutputStyleData.FurikaeKamokuCodeKbn = True Then
                    optFurikaeKamokuCodeKbn1.Checked = True
                Else
                    optFurikaeKamokuCodeKbn0.Checked = True
                End If
                ' 部門コード出力区分（"False"=0:して出力しない、"True"=1：する）
                If rowOutputStyleData.FurikaeBumonCodeKbn = True Then
                    optFurikaeBumonCodeKbn1.Checked = True
                Else
                    optFurikaeBumonCodeKbn0.Checked = True
                End If
                ' 課税区分出力区分（"False"=0:して出力しない、"True"=1：する）
                If rowOutputStyleData.FurikaeKazeiKbn = True Then
                    optFurikaeKazeiKbn1.Checked = True
                Else
                    optFurikaeKazeiKbn0.Checked = True
                End If
                ' 出力区分（0:複数伝票／1:複合伝票／2:自動）
                If rowOutputStyleData.FurikaeOutputKbn = OutputKbnFukusuDenpyo Then
                    optFurikaeOutputKbn0.Checked = True
                ElseIf rowOutputStyleData.FurikaeOutputKbn = OutputKbnFukugoDenpyo Then
                    optFurikaeOutputKbn1.Checked = True
                Else
                    optFurikaeOutputKbn2.Checked = True
                End If
                ' 複合科目表示区分（"False"=0:して出力しない、"True"=1：する）
                If rowOutputStyleData.FurikaeFukugokanjoKbn = True Then
                    optFurikaeFukugokanjoKbn1.Checked = True
                Else
                    optFurikaeFukugokanjoKbn0.Checked = True
                End If
                ' 税込伝票の出力（ZEIKOMI_DEN_KBN:0=税込のまま出力／1=分離して出力）
                If rowOutputStyleData.FurikaeZeikomiDenKbn = True Then
                    optFurikaeZeikomiDenKbn1.Checked = True
                Else
                    optFurikaeZeikomiDenKbn0.Checked = True
                End If

                '複合伝票または自動を選択している時、複合科目名称の出力は使用可能にする
                If optFurikaeOutputKbn1.Checked = True OrElse optFurikaeOutputKbn2.Checked = True Then
                    ' Applies the same rule as optFurikaeOutputKbn_CheckedChanged, so the enabled
                    ' state matches the loaded value even when setting the button raised no change
                    ' event, for example when it was already checked.
                    uclFurikaeFukugokanjoKbn.Enabled = True
                    pnlFurikaeFukugokanjoKbn.Enabled = True
                Else
                    uclFurikaeFukugokanjoKbn.Enabled = False
                    pnlFurikaeFukugokanjoKbn.Enabled = False
                End If

                ' 金額文字サイズ（0:自動／1:大／2: 中／3: 小）
                Select Case rowOutputStyleData.FurikaeKingakuFontSizeKbn
                    ' A value outside "0" to "3" matches no case and leaves the size buttons
                    ' untouched. GetData then writes back whichever button was already checked, or
                    ' leaves the value unchanged if none is.
                    Case "0"
                        optAutoJudge.Checked = True
                    Case "1"
                        optLarge.Checked = True
                    Case "2"
                        optMidium.Checked = True
                    Case "3"
                        optSmall.Checked = True
                End Select

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("他のページから移動してきたときの処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Saving here keeps the edits in the shared row when switching pages, even if the confirm
    ''' button is never pressed.
    ''' </summary>
    Protected Overrides Function PageBeforeSelect() As Boolean
        Try
            ' Control values are copied into the style row before the page is left.
            PageSave()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ページ遷移前処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function
#End Region

    '-----------------------------------------------
    '出力方法チェックボックスが変更された時の処理
    '-----------------------------------------------
    Private Sub optFurikaeOutputKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optFurikaeOutputKbn0.CheckedChanged, optFurikaeOutputKbn1.CheckedChanged, optFurikaeOutputKbn2.CheckedChanged
        ' Wired to all three output buttons, so it runs both for the button being cleared and for
        ' the one being checked; the result depends only on the final state. Disabling the
        ' compound-name option keeps its checked button, and GetData still saves it.
        Try
            '複合伝票または自動を選択時は「複合科目名称の出力」が選択できる
            If optFurikaeOutputKbn1.Checked OrElse optFurikaeOutputKbn2.Checked Then
                uclFurikaeFukugokanjoKbn.Enabled = True
                pnlFurikaeFukugokanjoKbn.Enabled = True
            Else
                uclFurikaeFukugokanjoKbn.Enabled = False
                pnlFurikaeFukugokanjoKbn.Enabled = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力方法項目チェック変更時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


#Region " 確定後処理 "
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAffirmation.Click
        Try
            ' On the last page the whole wizard form closes; otherwise the wizard advances one
            ' page.
            If Me.IsLastPage Then
                Me.ParentForm.Close()
            Else
                Me.MoveNext()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "ページ情報を保存する"
    ''' <summary>
    ''' GetData writes into rowOutputStyleData, which is set only by PageAfterSelect when
    ''' M_ZaiOutputStyle has rows. Until then it is Nothing.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        '各コントロールの値を取得
        Call GetData()
    End Function

    '----------------------------------------------
    '各コントロールの値を取得する（振替伝票出力）
    '----------------------------------------------
    Friend Sub GetData()
        ' Guards the case where PageSave runs before PageAfterSelect has found a style row.
        If rowOutputStyleData Is Nothing Then
            Exit Sub
        End If

        '------------------------------------------------------------------
        '伝票様式マスタ
        '------------------------------------------------------------------
        ' 顧問先名称出力区分（"False"=0:して出力しない、"True"=1：する）
        If optFurikaeKomonNameKbn0.Checked Then
            ' Only the button ending in 0 is tested, so the flag becomes True whenever that button
            ' is unchecked, including when neither button of the pair is checked. The same holds
            ' for each flag below.
            rowOutputStyleData.FurikaeKomonNameKbn = False
        Else
            rowOutputStyleData.FurikaeKomonNameKbn = True
        End If

        ' 伝票番号出力区分（"False"=0:して出力しない、"True"=1：する）
        If optFurikaeDenBngKbn0.Checked Then
            rowOutputStyleData.FurikaeDenBngKbn = False
        Else
            rowOutputStyleData.FurikaeDenBngKbn = True
        End If
        ' 科目コード出力区分（"False"=0:して出力しない、"True"=1：する）
        If optFurikaeKamokuCodeKbn0.Checked Then
            rowOutputStyleData.FurikaeKamokuCodeKbn = False
        Else
            rowOutputStyleData.FurikaeKamokuCodeKbn = True
        End If
        ' 部門コード出力区分（"False"=0:して出力しない、"True"=1：する）
        If optFurikaeBumonCodeKbn0.Checked Then
            rowOutputStyleData.FurikaeBumonCodeKbn = False
        Else
            rowOutputStyleData.FurikaeBumonCodeKbn = True
        End If
        ' 課税区分出力区分（"False"=0:して出力しない、"True"=1：する）
        If optFurikaeKazeiKbn0.Checked Then
            rowOutputStyleData.FurikaeKazeiKbn = False
        Else
            rowOutputStyleData.FurikaeKazeiKbn = True
        End If
        ' 出力区分（0:複数伝票／1:複合伝票／2:自動）
        If optFurikaeOutputKbn0.Checked Then
            rowOutputStyleData.FurikaeOutputKbn = OutputKbnFukusuDenpyo
        ElseIf optFurikaeOutputKbn1.Checked Then
            rowOutputStyleData.FurikaeOutputKbn = OutputKbnFukugoDenpyo
        Else
            ' Reached when neither of the first two output buttons is checked, so the automatic
            ' value is the fallback.
            rowOutputStyleData.FurikaeOutputKbn = OutputKbnJido
        End If
        ' 複合科目表示区分（"False"=0:して出力しない、"True"=1：する）
        If optFurikaeFukugokanjoKbn0.Checked Then
            rowOutputStyleData.FurikaeFukugokanjoKbn = False
        Else
            rowOutputStyleData.FurikaeFukugokanjoKbn = True
        End If
        ' 税込伝票の出力（ZEIKOMI_DEN_KBN:0=税込のまま出力／1=分離して出力）
        If optFurikaeZeikomiDenKbn0.Checked Then
            rowOutputStyleData.FurikaeZeikomiDenKbn = False
        Else
            rowOutputStyleData.FurikaeZeikomiDenKbn = True
        End If


        '====================================================================
        '
        ' 金額文字サイズ（0:自動／1:大／2: 中／3: 小）
        '
        '====================================================================
        Select Case True
            ' Select Case True takes the first checked button in this order. If none is checked,
            ' the stored size is left as it was.
            Case optAutoJudge.Checked
                rowOutputStyleData.FurikaeKingakuFontSizeKbn = "0"
            Case optLarge.Checked
                rowOutputStyleData.FurikaeKingakuFontSizeKbn = "1"
            Case optMidium.Checked
                rowOutputStyleData.FurikaeKingakuFontSizeKbn = "2"
            Case optSmall.Checked
                rowOutputStyleData.FurikaeKingakuFontSizeKbn = "3"
        End Select
    End Sub
#End Region

#Region "項目別有効化・無効化設定処理"
    ''' <summary>
    ''' 項目別有効化・無効化設定処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEnabledKomoku()

        'マスタ管理を行わない場合は、『部門コード』を無効
        If basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False _
            AndAlso basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = False Then
            ' Department code output is disabled only when both department and project management
            ' are off. With either one on, it stays usable.
            uclFurikaeBumonCodeKbn.Enabled = False
            pnlFurikaeBumonCodeKbn.Enabled = False
        End If

        '課税区分管理が『しない』の場合、『課税区分の出力』を無効
        If komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn = "0" Then
            ' Both conditions must hold: the client's tax handling is "0" and the basic-info flag
            ' is False. The tax-type output and the tax-inclusive voucher option are then disabled
            ' together, but GetData still saves their current buttons.
            If basicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn = False Then
                uclFurikaeKazeiKbn.Enabled = False
                pnlFurikaeKazeiKbn.Enabled = False
                '税込みのまま出力　使えなくする
                uclFurikaeZeikomiDenKbn.Enabled = False
                pnlFurikaeZeikomiDenKbn.Enabled = False
            End If

        End If

    End Sub
#End Region


End Class
