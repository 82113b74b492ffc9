' 入力項目設定(単一伝票入力): InitializeComponent(.3.Designer.vb)が呼ぶ、無かった InitializeComponentPart2。
' .3 が作ったコントロールのうち、配置の済んでいない消費税区分(借方の続き・貸方)と支援情報の各行、初期値ボタン、
' 入力欄イメージの見出しと枠を並べる。行の並びは帳簿入力の設定画面(frmZaiSwSuitochoInputSettei)と同じ。
Partial Class frmZaiSwZaimu2InputSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim appearanceKashi As New Infragistics.Win.Appearance()
        Dim appearanceShien As New Infragistics.Win.Appearance()

        SetteiRow(gpbKariSyohizeiKbn, pnlTanitsuKariInputKbnInputSettei, uclTanitsuKariInputKbnInputSettei, optTanitsuKariInputKbnInputSettei0, optTanitsuKariInputKbnInputSettei1, "入力区分", 0)
        SetteiRow(gpbKariSyohizeiKbn, pnlTanitsuKariZeiritsuKbnInputSettei, uclTanitsuKariZeiritsuKbnInputSettei, optTanitsuKariZeiritsuKbnInputSettei0, optTanitsuKariZeiritsuKbnInputSettei1, "税率区分", 1)
        SetteiRow(gpbKariSyohizeiKbn, pnlTanitsuKariKazeiKbnInputSettei, uclTanitsuKariKazeiKbnInputSettei, optTanitsuKariKazeiKbnInputSettei0, optTanitsuKariKazeiKbnInputSettei1, "課税区分", 2)
        SetteiRow(gpbKariSyohizeiKbn, pnlTanitsuKariSeikyuKbnInputSettei, uclTanitsuKariSeikyuKbnInputSettei, optTanitsuKariSeikyuKbnInputSettei0, optTanitsuKariSeikyuKbnInputSettei1, "請求区分", 3)
        '
        'gpbKashiSyohizeiKbn
        '
        Me.gpbKashiSyohizeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearanceKashi.ForeColor = System.Drawing.Color.Blue
        Me.gpbKashiSyohizeiKbn.HeaderAppearance = appearanceKashi
        Me.gpbKashiSyohizeiKbn.Location = New System.Drawing.Point(508, 184)
        Me.gpbKashiSyohizeiKbn.Name = "gpbKashiSyohizeiKbn"
        Me.gpbKashiSyohizeiKbn.Size = New System.Drawing.Size(356, 128)
        Me.gpbKashiSyohizeiKbn.TabIndex = 3
        Me.gpbKashiSyohizeiKbn.Text = "貸方消費税区分"
        SetteiRow(gpbKashiSyohizeiKbn, pnlTanitsuKashiInputKbnInputSettei, uclTanitsuKashiInputKbnInputSettei, optTanitsuKashiInputKbnInputSettei0, optTanitsuKashiInputKbnInputSettei1, "入力区分", 0)
        SetteiRow(gpbKashiSyohizeiKbn, pnlTanitsuKashiZeiritsuKbnInputSettei, uclTanitsuKashiZeiritsuKbnInputSettei, optTanitsuKashiZeiritsuKbnInputSettei0, optTanitsuKashiZeiritsuKbnInputSettei1, "税率区分", 1)
        SetteiRow(gpbKashiSyohizeiKbn, pnlTanitsuKashiKazeiKbnInputSettei, uclTanitsuKashiKazeiKbnInputSettei, optTanitsuKashiKazeiKbnInputSettei0, optTanitsuKashiKazeiKbnInputSettei1, "課税区分", 2)
        SetteiRow(gpbKashiSyohizeiKbn, pnlTanitsuKashiSeikyuKbnInputSettei, uclTanitsuKashiSeikyuKbnInputSettei, optTanitsuKashiSeikyuKbnInputSettei0, optTanitsuKashiSeikyuKbnInputSettei1, "請求区分", 3)
        '
        'gpbShienInfo
        '
        Me.gpbShienInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearanceShien.ForeColor = System.Drawing.Color.Blue
        Me.gpbShienInfo.HeaderAppearance = appearanceShien
        Me.gpbShienInfo.Location = New System.Drawing.Point(508, 320)
        Me.gpbShienInfo.Name = "gpbShienInfo"
        Me.gpbShienInfo.Size = New System.Drawing.Size(356, 120)
        Me.gpbShienInfo.TabIndex = 4
        Me.gpbShienInfo.Text = "支援情報"
        SetteiRow(gpbShienInfo, pnlTanitsuNaibuTorihikiInputSettei, uclTanitsuNaibuTorihikiInputSettei, optTanitsuNaibuTorihikiInputSettei0, optTanitsuNaibuTorihikiInputSettei1, "内部取引", 0)
        SetteiRow(gpbShienInfo, pnlTanitsuKakuchoTekiyoInputSettei, uclTanitsuKakuchoTekiyoInputSettei, optTanitsuKakuchoTekiyoInputSettei0, optTanitsuKakuchoTekiyoInputSettei1, "拡張摘要", 1)
        SetteiRow(gpbShienInfo, pnlTanitsuFusenInputSettei, uclTanitsuFusenInputSettei, optTanitsuFusenInputSettei0, optTanitsuFusenInputSettei1, "付箋紙", 2)
        SetteiRow(gpbShienInfo, pnlTanitsuKakuninMarkInputSettei, uclTanitsuKakuninMarkInputSettei, optTanitsuKakuninMarkInputSettei0, optTanitsuKakuninMarkInputSettei1, "確認ﾏｰｸ", 3)
        '
        'btnClear
        '
        Me.btnClear.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnClear.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.btnClear.Location = New System.Drawing.Point(888, 56)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(112, 32)
        Me.btnClear.TabIndex = 44
        Me.btnClear.Text = "初期値へ戻す"
        '
        'lblShiwakeDenpyoInputImage
        '
        Me.lblShiwakeDenpyoInputImage.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiwakeDenpyoInputImage.Location = New System.Drawing.Point(8, 420)
        Me.lblShiwakeDenpyoInputImage.Name = "lblShiwakeDenpyoInputImage"
        Me.lblShiwakeDenpyoInputImage.Size = New System.Drawing.Size(200, 20)
        Me.lblShiwakeDenpyoInputImage.TabIndex = 5
        Me.lblShiwakeDenpyoInputImage.Text = "≪仕訳伝票入力欄イメージ≫"
        '
        'pnlShiwakeDenpyoInputImage
        '
        Me.pnlShiwakeDenpyoInputImage.BackColor = System.Drawing.SystemColors.Control
        Me.pnlShiwakeDenpyoInputImage.Controls.AddRange(New System.Windows.Forms.Control() {
            Me.lblDeleteKbn, Me.lblKessanKbn, Me.lblDenpyoNumber, Me.lblDenpyoDateMonth, Me.lblDenpyoDateDay, Me.lblNaibuTorihikiKbn,
            Me.lblKari, Me.lblKariBumon, Me.lblKariInputKbn, Me.lblKariZeiritsuKbn, Me.lblKariKazeiKbn, Me.lblKariSeikyuKbn,
            Me.lblKashi, Me.lblKashiBumon, Me.lblKashiInputKbn, Me.lblKashiZeiritsuKbn, Me.lblKashiKazeiKbn, Me.lblKashiSeikyuKbn,
            Me.lblKingaku, Me.lblSyohizeiGaku, Me.lblTekiyo, Me.lblKakuchoTekiyo, Me.lblAdditionalInfo, Me.lblFusen, Me.lblKakuninMark,
            Me.linBox, Me.linKari, Me.linKashi, Me.linShohizeiKbn,
            Me.lblInputDeleteKbn, Me.lblInputKessanKbn, Me.lblInputDenpyoNumber, Me.lblInputDenpyoDateMonth, Me.lblInputDenpyoDateDay,
            Me.lblInputNaibuTorihikiKbn, Me.lblInputKariKamokuCode, Me.lblInputKariKamokuHyojiName, Me.lblInputKariHojoCode,
            Me.lblInputKariHojoHyojiName, Me.lblInputKariBumonCode, Me.lblInputKariInputKbn, Me.lblInputKariZeiritsuKbn,
            Me.lblInputKariKazeiKbn, Me.lblInputKariSeikyuKbn, Me.lblInputKashiKamokuCode, Me.lblInputKashiKamokuHyojiName,
            Me.lblInputKashiHojoCode, Me.lblInputKashiHojoHyojiName, Me.lblInputKashiBumonCode, Me.lblInputKashiInputKbn,
            Me.lblInputKashiZeiritsuKbn, Me.lblInputKashiKazeiKbn, Me.lblInputKashiSeikyuKbn, Me.lblInputKingaku,
            Me.lblInputShohizeiKbn, Me.lblInputSyohizeiGaku, Me.lblInputTekiyo, Me.lblInputKakuchoTekiyo,
            Me.lblAdditionalInfoInput, Me.lblInputFusen, Me.lblInputKakuninMark})
        Me.pnlShiwakeDenpyoInputImage.Location = New System.Drawing.Point(8, 444)
        Me.pnlShiwakeDenpyoInputImage.Name = "pnlShiwakeDenpyoInputImage"
        Me.pnlShiwakeDenpyoInputImage.Size = New System.Drawing.Size(1000, 117)
        Me.pnlShiwakeDenpyoInputImage.TabIndex = 6
    End Sub

    ''' <summary>
    ''' 入力設定の一行(見出し・入力項目・スキップ項目)を、グループの row 行目(24 ドットおき)に置く。
    ''' </summary>
    Private Sub SetteiRow(group As System.Windows.Forms.Control, pnl As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel,
                          ucl As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon, opt0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton,
                          opt1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton, caption As String, row As Integer)
        If Not group.Controls.Contains(pnl) Then group.Controls.Add(pnl)
        pnl.Controls.Clear()
        pnl.Controls.AddRange(New System.Windows.Forms.Control() {ucl, opt0, opt1})
        pnl.Location = New System.Drawing.Point(16, 24 + 24 * row)
        pnl.Size = New System.Drawing.Size(328, 20)
        pnl.TabIndex = row + 1
        ucl.Location = New System.Drawing.Point(0, 0)
        ucl.Size = New System.Drawing.Size(88, 20)
        ucl.TabStop = False
        ucl.Text = caption
        opt0.Location = New System.Drawing.Point(96, 0)
        opt0.Size = New System.Drawing.Size(88, 20)
        opt0.TabIndex = 2
        opt0.Text = "入力項目"
        opt1.Checked = True
        opt1.Location = New System.Drawing.Point(192, 0)
        opt1.Size = New System.Drawing.Size(96, 20)
        opt1.TabIndex = 3
        opt1.Text = "ｽｷｯﾌﾟ項目"
    End Sub

End Class
