' Copies the slip search form's current control values into the m_SlipSearch condition object and
' fills the special-measure (tokurei) combo box from a service gateway. IntoProperty reads ranges,
' tax, billing, department and tag settings control by control, turning radio buttons into code
' strings or numbers and empty selections into fixed fallback values. Its tokurei step parses the
' combo text that SetCmbTokurei builds in "key:name" form, so SetCmbTokurei must fill the combo
' before IntoProperty runs.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class frmZaiFwDetailedSlipSearch
    Inherits Framework.UI.FormBase

#Region "プロパティ"

    'Essam詳細化

#End Region

#Region "その他のメソッド"
    ''' <summary>
    ''' プロパティの値をメンバ変数に設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub IntoProperty()

        '番号自動採番 伝票番号FROM TO
        m_SlipSearch.DenpyoNumberFrom = NInt(txtDenpyoNumberFrom.CalculateValue)
        m_SlipSearch.DenpyoNumberTo = NInt(txtDenpyoNumberTo.CalculateValue)
        '金額FROM TO
        '実体の方を取得
        m_SlipSearch.KingakuFrom = CType(txtKingakuFrom, GrapeCity.Win.Input.Number).Value
        m_SlipSearch.KingakuTo = CType(txtKingakuTo, GrapeCity.Win.Input.Number).Value
        '摘要
        m_SlipSearch.Tekiyo1 = txtTekiyo1.Text
        m_SlipSearch.Tekiyo2 = txtTekiyo2.Text
        m_SlipSearch.Tekiyo3 = txtTekiyo3.Text
        '摘要ラジオボタン
        If optTekiyoRonriKbnAnd.Checked = True Then
            ' Any state other than AND checked, including none checked, stores "0".
            m_SlipSearch.TekiyoRonriKbn = "1"
        Else
            m_SlipSearch.TekiyoRonriKbn = "0"
        End If
        '部門貸借区分
        'Essam詳細化
        m_SlipSearch.BumonKariKashiKbn = NStr(cboBumonKariKashiKbn.SelectedItem.Value)
        '部門ID　貸借区分
        m_SlipSearch.BumonNaibuIDFrom = NInt(uclBumonCodeFrom.GetBumonNaibuID())

        ' When the To department control is disabled, the range collapses to one department: From
        ' ID 12 gives From 12 and To 12.
        If uclBumonCodeTo.Enabled = False Then
            m_SlipSearch.BumonNaibuIDTo = m_SlipSearch.BumonNaibuIDFrom
        Else
            m_SlipSearch.BumonNaibuIDTo = NInt(uclBumonCodeTo.GetBumonNaibuID())
        End If
        '部門コード貸借区分
        m_SlipSearch.BumonCodeFrom = NStr(uclBumonCodeFrom.txtBumonCode.Text)

        ' The code range follows the same rule as the ID range above, so code and ID stay on the
        ' same single-or-range setting.
        If uclBumonCodeTo.Enabled = False Then
            m_SlipSearch.BumonCodeTo = m_SlipSearch.BumonCodeFrom
        Else
            m_SlipSearch.BumonCodeTo = NStr(uclBumonCodeTo.txtBumonCode.Text)
        End If

        '入力区分
        'Essam詳細化
        m_SlipSearch.InputKariKashiKbn = NStr(cboInputKariKashiKbn.SelectedItem.Value)
        m_SlipSearch.InputMatchKbn = NStr(cboInputMatchKbn.SelectedItem.Value)
        '入力区分ラジオボタン
        If optInputKbnNonSetting.Checked = True Then
            ' These four checks are independent, so if none is checked InputKbn keeps whatever
            ' value m_SlipSearch already held.
            m_SlipSearch.InputKbn = "0"
        End If
        If optInputKbnZeigai.Checked = True Then
            m_SlipSearch.InputKbn = "1"
        End If
        If optInputKbnZeinuki.Checked = True Then
            m_SlipSearch.InputKbn = "2"
        End If
        If optInputKbnZeikomi.Checked = True Then
            m_SlipSearch.InputKbn = "3"
        End If
        '税率貸借区分
        'Essam詳細化
        m_SlipSearch.ZeiritsuKariKashiKbn = NStr(cboZeiritsuKariKashiKbn.SelectedItem.Value)
        m_SlipSearch.ZeiritsuMatchKbn = NStr(cboZeiritsuMatchKbn.SelectedItem.Value)
        m_SlipSearch.ZeiritsuKbn = NStr(uclZeiritsuKbn.SelectedItem.Value)
        'Essam詳細化
        m_SlipSearch.KazeiKariKashiKbn = NStr(cboKazeiKariKashiKbn.SelectedItem.Value)
        m_SlipSearch.KazeiMatchKbn = NStr(cboKazeiMatchKbn.SelectedItem.Value)
        ' An empty selection is stored as -1, which keeps it apart from a real tax category whose
        ' value is 0.
        If uclKazeiKbnFrom.Value Is Nothing Then
            m_SlipSearch.KazeiKbnFrom = -1
        Else
            m_SlipSearch.KazeiKbnFrom = NInt(uclKazeiKbnFrom.Value)
        End If

        If uclKazeiKbnTo.Value Is Nothing Then
            m_SlipSearch.KazeiKbnTo = -1
        Else
            m_SlipSearch.KazeiKbnTo = NInt(uclKazeiKbnTo.Value)
        End If

        '請求区分
        'Essam詳細化
        m_SlipSearch.SeikyuKariKashiKbn = NStr(cboSeikyuKariKashiKbn.SelectedItem.Value)
        m_SlipSearch.SeikyuMatchKbn = NStr(cboSeikyuMatchKbn.SelectedItem.Value)
        m_SlipSearch.SeikyuKbn = uclSeikyuKbn.GetSeikyuKbn()
        '消費税三万円区分
        If optSearchZeikomiKbn4.Checked = True Then
            ' The mapping runs in reverse of the control names, so Kbn4 gives 1 and Kbn1 gives 4;
            ' no checked button gives 0.
            m_SlipSearch.ZeikomiSanmanKbn = 1
        ElseIf optSearchZeikomiKbn3.Checked = True Then
            m_SlipSearch.ZeikomiSanmanKbn = 2
        ElseIf optSearchZeikomiKbn2.Checked = True Then
            m_SlipSearch.ZeikomiSanmanKbn = 3
        ElseIf optSearchZeikomiKbn1.Checked = True Then
            m_SlipSearch.ZeikomiSanmanKbn = 4
        Else
            m_SlipSearch.ZeikomiSanmanKbn = 0
        End If
        '特例措置コード
        'Essam詳細化
        If cmbTokurei.SelectedIndex = 0 Then
            m_SlipSearch.TokureiName = String.Empty
        Else
            ' Each item is "key:name", so the name comes out of text(1). Example: "3:Name" gives
            ' "Name". A name with its own colon is kept whole.
            Dim text As String() = cmbTokurei.SelectedItem.Content.ToString().Split(New Char() {":"c}, 2)
            Dim key As String = text(0)
            ' The fixed entries " :未設定" and "*:その他" yield keys " " and "*"; for these the key
            ' itself is stored instead of the name text.
            If key = Space(1) OrElse key = "*" Then
                m_SlipSearch.TokureiName = text(0)
            Else
                m_SlipSearch.TokureiName = text(1)
            End If
        End If
        '確認マーク　内部ID
        m_SlipSearch.KakuninMarkNaibuID = uclKakuninMark.GetKakuninMarkNaibuID()
        'Essam詳細化
        m_SlipSearch.KakuninMarkIndex = uclKakuninMark.SelectedIndex

        '付箋　色区分
        m_SlipSearch.FusenColorKbn = uclNarrowFusen.ColorType
        '付箋　テキスト
        m_SlipSearch.FusenText = NStr(uclNarrowFusen.InputText)

        '内部取引区分
        'Essam詳細化
        If optNaibuTorihikiNashi.Checked = True Then
            ' As with the input category, no checked button here leaves NaibuTorihikiKbn
            ' unchanged.
            m_SlipSearch.NaibuTorihikiKbn = "1"
        End If
        If optNaibuTorihikiOnly.Checked = True Then
            m_SlipSearch.NaibuTorihikiKbn = "2"
        End If
        If optNaibuTorihikiFukumu.Checked = True Then
            m_SlipSearch.NaibuTorihikiKbn = "3"
        End If
        '削除区分
        If optDeleteKbnNashi.Checked = True Then
            ' No checked button leaves DeleteKbn unchanged as well.
            m_SlipSearch.DeleteKbn = "1"
        End If
        If optDeleteKbnOnly.Checked = True Then
            m_SlipSearch.DeleteKbn = "2"
        End If
        If optDeleteKbnFukumu.Checked = True Then
            m_SlipSearch.DeleteKbn = "3"
        End If
    End Sub

    ''' <summary>
    ''' 特例措置コード選択項目読み込み(オプション)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCmbTokurei()
        ' The special-measure rows are fetched through the gateway with the form's user context.
        Dim gateway As New ServiceGateway.ZaiFwInvoiceTokureiInfoLogicGW
        Dim data As ZaiInvoiceTokureiInfoData = gateway.GetInvoiceTokureiInfo(Me.UserContext)
        ' Clearing first keeps repeated calls from stacking duplicate items.
        cmbTokurei.Items.Clear()

        '空白行追加
        cmbTokurei.Items.Add("")
        ' The space before the colon gives this item the single-space key that IntoProperty tests
        ' for.
        cmbTokurei.Items.Add(" :未設定")

        '連番と特例措置名を追加
        For Each item As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow In data.M_ZaiInvoiceTokureiInfo.Rows
            ' Each row becomes "Renban:TokureiName", so row 3 with name "A" gives "3:A" and
            ' IntoProperty later takes "A".
            cmbTokurei.Items.Add(item.Renban.ToString() & ":" & item.TokureiName)
        Next item

        ' This entry is always added last, after every fetched row, and its "*" key is stored as
        ' the name as it stands.
        cmbTokurei.Items.Add("*:その他")
    End Sub
#End Region  '※イベントより下にその他のメソッドを書く↑

End Class
