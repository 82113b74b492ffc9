' Loads the tax-setting page: SetData copies stored row values into option buttons, check boxes
' and text fields while isSetting is True, then runs KomokuControl and, for past periods marked as
' not editable, hands the page to ZaiFwUIUtil.SetPastNoEdit. InvoiceBeginSetting picks the pre- or
' post-2023/10/01 layout from the client's fiscal period. The post layout hides calculation option
' 1 and uses CheckInvoiceShohizeiCalcMethodKbn to replace a stored "1" and flag the change on the
' error provider. CheckZeigakuGedanOutput shows or hides a warning balloon under the tax-amount
' output check box.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports System.Windows.Forms
Imports System.Drawing

Partial Public Class frmZaiMsBasicShohizeiSettei
    Inherits TreePageBase2


#Region "FIELD結果"

#End Region

#Region "FIELD設定"

#End Region

#Region "事績"

#End Region

#Region "PROP設定"

#End Region

#Region "ロード中"

    ''' <summary>
    ''' isSetting stays True while controls are filled and is cleared only just before
    ''' KomokuControl. KomokuControl therefore runs once on the complete loaded state. The page must
    ''' be hosted by a frmZaiMsBasicInfoInput, because ParentForm is cast with DirectCast further
    ''' down.
    ''' </summary>
    Friend Sub SetData()
        isSetting = True
        ' Any value other than "0" or "1", including an empty string, selects optKazeiKbn2.
        If Row_KazeiKbn = "0" Then '標準税率
            optKazeiKbn0.Checked = True
        Else
            If Row_KazeiKbn = "1" Then '軽減対象有
                optKazeiKbn1.Checked = True
            Else '軽減対象無し
                optKazeiKbn2.Checked = True
            End If
        End If
        If Row_MenzeiShohizeiCalcKbn = False Then '税抜
            optMenzeiShohizeiCalcKbn0.Checked = True
        Else '税込
            optMenzeiShohizeiCalcKbn1.Checked = True
        End If
        If Row_JigyobunruiKbn = True Then '事業分類有
            optJigyobunruiKbn1.Checked = True
        Else '事業分類無
            optJigyobunruiKbn0.Checked = True
        End If
        ' Only "1" selects the single-form option; every other value falls to
        ' optJigyobunruiHohoKbn0.
        If Row_JigyobunruiHohoKbn = "1" Then '事業分類方法　単一形態
            optJigyobunruiHohoKbn1.Checked = True
        Else '事業分類方法　区分形態
            optJigyobunruiHohoKbn0.Checked = True
        End If
        ' All six boxes are cleared first because the following blocks only ever set them True. A
        ' reload therefore cannot keep a tick left over from earlier data.
        chkJigyoKbn1.Checked = False
        chkJigyoKbn2.Checked = False
        chkJigyoKbn3.Checked = False
        chkJigyoKbn4.Checked = False
        chkJigyoKbn5.Checked = False
        chkJigyoKbn6.Checked = False
        If Row_JigyoKbn1 = True Then '業種１
            chkJigyoKbn1.Checked = True
        End If
        txtJigyoName1.DBValue = Row_NJigyoName1
        If Row_JigyoKbn2 = True Then '業種２
            chkJigyoKbn2.Checked = True
        End If
        txtJigyoName2.DBValue = Row_NJigyoName2
        If Row_JigyoKbn3 = True Then '業種３
            chkJigyoKbn3.Checked = True
        End If
        txtJigyoName3.DBValue = Row_NJigyoName3
        If Row_JigyoKbn4 = True Then '業種４
            chkJigyoKbn4.Checked = True
        End If
        txtJigyoName4.DBValue = Row_NJigyoName4
        If Row_JigyoKbn5 = True Then '業種５
            chkJigyoKbn5.Checked = True
        End If
        txtJigyoName5.DBValue = Row_NJigyoName5

        ' When the sixth category is not needed, its controls are hidden and the box stays
        ' unchecked from the reset above; its text field is not loaded.
        chkJigyoKbn6.Visible = m_isNeedDai6Shu
        txtJigyoName6.Visible = m_isNeedDai6Shu
        If m_isNeedDai6Shu Then
            chkJigyoKbn6.Checked = Row_JigyoKbn6 '業種６
            txtJigyoName6.DBValue = Row_NJigyoName6
        End If

        ' Only "0", "1" and "2" select an option here; any other value leaves the three buttons as
        ' they were.
        If Row_ShiwakeKazeiCheckLevelKbn = "0" Then '消費税
            optShiwakeKazeiCheckLevelKbn0.Checked = True
        Else
            If Row_ShiwakeKazeiCheckLevelKbn = "1" Then 'その他１
                optShiwakeKazeiCheckLevelKbn1.Checked = True
            Else 'その他２
                If Row_ShiwakeKazeiCheckLevelKbn = "2" Then
                    optShiwakeKazeiCheckLevelKbn2.Checked = True
                End If
            End If
        End If
        If Not BasicInfoRow.ZeinukiOmitZeiShiwakeKbn Then '消費税額を集計する
            optZeinukiOmitZeiShiwakeKbn0.Checked = True
        Else
            optZeinukiOmitZeiShiwakeKbn1.Checked = True
        End If
        ' furikaeCheckKbn keeps a reference to whichever button was selected: "0" gives opt0, "2"
        ' gives opt2, and anything else gives opt1.
        If Row_DirectDebitKbn = "0" Then '消費税　計上科目
            optDirectDebitKbn0.Checked = True
            furikaeCheckKbn = optDirectDebitKbn0
        Else
            If Row_DirectDebitKbn = "2" Then '売上税額控除／租税公課
                optDirectDebitKbn2.Checked = True
                furikaeCheckKbn = optDirectDebitKbn2
            Else '仮払消費税額／仮受消費税額
                optDirectDebitKbn1.Checked = True
                furikaeCheckKbn = optDirectDebitKbn1
            End If
        End If
        If Row_NenIkkatsuKeisanHoho = True Then
            optNenIkkatsuKeisanHoho1.Checked = True
        Else
            optNenIkkatsuKeisanHoho0.Checked = True
        End If
        If BasicInfoRow.NenIkkatsuKeisanType = True Then
            optNenIkkatsuKeisanType1.Checked = True
        Else
            optNenIkkatsuKeisanType0.Checked = True
        End If
        If Row_ShohizeiShoriHoho = "0" Then '消費税処理方法　税込処理
            optShohizeiShoriHoho0.Checked = True
        ElseIf Row_ShohizeiShoriHoho = "1" Then '税抜処理
            optShohizeiShoriHoho1.Checked = True
        Else '税込＆税抜処理
            optShohizeiShoriHoho2.Checked = True
        End If
        If Row_ShohizeiCalcMethodKbn = "0" Then '消費税計算方法　アドオン方式
            optShohizeiCalcMethodKbn0.Checked = True
        ElseIf Row_ShohizeiCalcMethodKbn = "1" Then '内税方式
            optShohizeiCalcMethodKbn1.Checked = True
        ElseIf Row_ShohizeiCalcMethodKbn = "3" Then '＜適格請求対応＞明細積上計算
            optShohizeiCalcMethodKbn3.Checked = True
        Else '割戻方式
            optShohizeiCalcMethodKbn2.Checked = True
        End If
        chkShohizeigakuOutput.Checked = BasicInfoRow.ShiwakeFirstInputKbn
        If Row_ShirekojoAnbunKbn = True Then '仕入控除分割
            optShirekojoAnbunKbn1.Checked = True
        Else
            optShirekojoAnbunKbn0.Checked = True
        End If
        ' The stored code and the option suffix do not match one-to-one: "0" selects option 2, "2"
        ' selects option 1, and any other value such as "1" selects option 0.
        If Row_ShohizeigakuHasuShori = "0" Then '消費税額端数処理　税抜時（１円未満の消費税端数処理）
            optShohizeigakuHasuShori2.Checked = True
        ElseIf Row_ShohizeigakuHasuShori = "2" Then '大きい端数処理
            optShohizeigakuHasuShori1.Checked = True
        Else '小さい端数処理
            optShohizeigakuHasuShori0.Checked = True
        End If
        txtKazeiUriageRitsu.DBValue = Row_NJunzuruWariai
        '消費税 仕訳計上月から施行日前の場合の集計
        If NullReplace.NInt(Row_NUseBeforeTermNewTax) = 0 Then
            ' With no stored value, option 1 is still chosen when the parent form lacks the Ver31
            ' license and its useShiwakeBeforeTermNewTaxMonth is nonzero. For example, no license
            ' and month 4 gives option 1, while a licensed parent gives option 0.
            If Not DirectCast(Me.ParentForm, frmZaiMsBasicInfoInput).haveVer31License _
                AndAlso DirectCast(Me.ParentForm, frmZaiMsBasicInfoInput).useShiwakeBeforeTermNewTaxMonth <> 0 Then
                optUseBeforeTermNewTax1.Checked = True
            Else
                optUseBeforeTermNewTax0.Checked = True
            End If
        Else
            optUseBeforeTermNewTax1.Checked = True
        End If
        ' The group shows when the license exists, when a value is stored, or when the rule above
        ' chose option 1. An unlicensed client with no stored setting and option 0 does not see
        ' it.
        grpUseBeforeTermNewTax.Visible = DirectCast(Me.ParentForm, frmZaiMsBasicInfoInput).haveVer31License _
            Or Not NullReplace.NInt(Row_NUseBeforeTermNewTax) = 0 _
            Or optUseBeforeTermNewTax1.Checked
        chkUseKeikasochiOutSide.Checked = Row_UseKeikasochiOutSide
        chkUseKeikasochiKimatsu.Checked = Row_UseKeikasochiKimatsu
        ' The flag is lowered before KomokuControl so the item control sees normal, non-loading
        ' state.
        isSetting = False
        ' 項目のコントロールを行う
        KomokuControl()
        If Owner.IsPastNoEdit = True Then
            ZaiFwUIUtil.SetPastNoEdit(Me, New List(Of String) _
            From {btnAffirmation.Name} _
            )
        End If
    End Sub

#End Region

#Region "初期設定"

    ''' <summary>
    ''' The error provider is cleared first so a previous invoice-change notice does not stay on a
    ''' rebuilt page.
    ''' </summary>
    Private Sub InvoiceBeginSetting()

        epdShohizeiCalcMethodKbn.Clear()
        ' AndAlso binds tighter than OrElse. The pre-invoice layout is used when the period ends
        ' before 2023/10/01, or when isEarlySetting is on and the period straddles that date. For
        ' example, 2023/04/01–2024/03/31 uses the pre layout only in early setting.
        If userContext.Komonsaki.ToJigyoNendo < #10/1/2023# _
            OrElse Me.isEarlySetting AndAlso userContext.Komonsaki.FromJigyoNendo < #10/1/2023# AndAlso userContext.Komonsaki.ToJigyoNendo >= #10/1/2023# _
            Then
            SetInvoiceBefore()
        Else
            SetInvoiceAfter()
        End If

    End Sub

#End Region

#Region "適格請求書開始前"

    ''' <summary>適格請求書開始前の画面初期化</summary>
    Private Sub SetInvoiceBefore()

        '開始前制御
        optShohizeiCalcMethodKbn1.Visible = True
        ' In early setting the tax-amount output box cannot be changed under the pre-invoice
        ' layout; SetInvoiceAfter re-enables it.
        If isEarlySetting Then
            chkShohizeigakuOutput.Enabled = False
        End If

        KomokuControl()
    End Sub

#End Region

#Region "適格請求書開始後"

    ''' <summary>適格請求書開始後の画面初期化</summary>
    Private Sub SetInvoiceAfter()

        '開始前制御
        optShohizeiCalcMethodKbn1.Visible = False
        chkShohizeigakuOutput.Enabled = True

        '適格請求書処理追加
        CheckInvoiceShohizeiCalcMethodKbn()

        KomokuControl()
    End Sub

    ''' <summary>
    ''' Runs when the stored method is "1" or a previous call already raised
    ''' isDisableCalcMethodKbn1Select. That flag stops the row from being overwritten again, while
    ''' the error icon is still set again on later calls.
    ''' </summary>
    Private Sub CheckInvoiceShohizeiCalcMethodKbn()

        '売上、仕入の計算方法(内税方式)はインポート時に旧設定を補完するので、が更新される場合がある
        If Row_ShohizeiCalcMethodKbn = "1" OrElse Me.isDisableCalcMethodKbn1Select Then

            '適格請求書処理追加
            If userContext.Komonsaki.ToJigyoNendo >= #10/1/2023# Then '次ヘッダ：期間To >= 2023/10/01
                ' The replacement depends on the invoice registration date. With period end
                ' 2024/03/31 and registration 2023/12/01, "1" becomes "0". With registration
                ' 2024/06/01 it becomes "2".
                If userContext.Komonsaki.ToJigyoNendo >= Me.InvoiceRegistrationDate Then '前ヘッダ：期間To >= 2023/10/01
                    If Not Me.isDisableCalcMethodKbn1Select Then
                        Row_ShohizeiCalcMethodKbn = "0" '前ヘッダが旧でもここで強制的に新ヘッダをセットする
                        '次期間前期間起動時、前期間の消費税計算方法が内税方式の場合、次期間起動時に計算方法を変更する
                        If Me.KomonsakiEarlyShohizeiRow.ShohizeiCalcMethodKbn = "1" AndAlso userContext.Komonsaki.FromJigyoNendo >= #10/1/2023# Then
                            Me.KomonsakiEarlyShohizeiRow.ShohizeiCalcMethodKbn = "0"
                        End If
                    End If
                    ' In early setting the value is still replaced, but no icon is shown and the
                    ' flag is not raised.
                    If Not Me.isEarlySetting Then
                        epdShohizeiCalcMethodKbn.BlinkStyle = ErrorBlinkStyle.NeverBlink
                        epdShohizeiCalcMethodKbn.SetIconAlignment(optShohizeiCalcMethodKbn0, ErrorIconAlignment.TopLeft)
                        epdShohizeiCalcMethodKbn.SetError(optShohizeiCalcMethodKbn0, "令和5年10月1日より「売上:積上計算、仕入:割戻計算」は使用できない為、「積上計算」に変更しました。" + Environment.NewLine + "設定内容を見直してください。")
                        Me.isDisableCalcMethodKbn1Select = True
                    End If
                Else '令和5年10月1日以降の前回期間ヘッダのみ内税方式だった場合
                    If Not Me.isDisableCalcMethodKbn1Select Then Row_ShohizeiCalcMethodKbn = "2" '前ヘッダが旧でもここで強制的に新ヘッダをセットする
                    If Not Me.isEarlySetting Then
                        epdShohizeiCalcMethodKbn.BlinkStyle = ErrorBlinkStyle.NeverBlink
                        epdShohizeiCalcMethodKbn.SetIconAlignment(optShohizeiCalcMethodKbn2, ErrorIconAlignment.TopLeft)
                        epdShohizeiCalcMethodKbn.SetError(optShohizeiCalcMethodKbn2, "令和5年10月1日より「売上:積上計算、仕入:割戻計算」は使用できない為、「割戻計算」に変更しました。" + Environment.NewLine + "設定内容を見直してください。")
                        Me.isDisableCalcMethodKbn1Select = True
                    End If
                End If
            End If
        End If


    End Sub

#End Region

    ''' <summary>適格請求開始後・消費税額の表示なし時の注意画面</summary>
    ''' <remarks></remarks>
    Private Sub CheckZeigakuGedanOutput()
        ' The balloon appears only when every guard passes: box unchecked, period ending on or
        ' after 2023/10/01, not early setting, and calculation method other than option 2.
        If chkShohizeigakuOutput.Checked Then
            myballoonTip.Hide()
            Exit Sub
        End If

        If userContext.Komonsaki.ToJigyoNendo < #10/1/2023# OrElse isEarlySetting Then
            myballoonTip.Hide()
            Exit Sub
        End If

        If optShohizeiCalcMethodKbn2.Checked Then
            myballoonTip.Hide()
            Exit Sub
        End If

        ' Parsed as (KazeiKbn0 AndAlso MenzeiShohizeiCalcKbn1) OrElse KazeiKbn2, so KazeiKbn2
        ' alone is enough to show the warning.
        If optKazeiKbn0.Checked AndAlso optMenzeiShohizeiCalcKbn1.Checked OrElse optKazeiKbn2.Checked Then

            myTipInfo.Icon = IconType.Error
            myTipInfo.Caption = "＜注意＞"
            myTipInfo.Text = "適格請求書等保存方式では、帳簿に税込仕訳の消費税額を出力しない場合は、" + Environment.NewLine + "消費税申告書で仕入の「積上計算方式」は認められない場合があります。"
            myTipInfo.CaptionForeColor = Color.Red
            myTipInfo.TextForeColor = Color.Red
            myTipInfo.TextFont = New System.Drawing.Font(myTipInfo.TextFont.Name, 12, FontStyle.Bold)
            myTipInfo.Span = 20000
            myballoonTip.Show(chkShohizeigakuOutput, TipPosition.BottomRight, myTipInfo)

        Else
            myballoonTip.Hide()
        End If

    End Sub

    ''' <summary>
    ''' Returns True only when the editor is both visible and checked; a hidden box counts as
    ''' unchecked even if its Checked value is True.
    ''' </summary>
    Private Shared Function IsVisibleAndChecked(ByVal c As JalnorexCheckEditor) As Boolean
        If Not c.Visible OrElse Not c.Checked Then
            Return False
        End If
        Return True
    End Function

End Class
