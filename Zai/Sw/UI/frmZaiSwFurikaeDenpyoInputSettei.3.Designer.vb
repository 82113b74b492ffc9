' 入力項目設定(複合伝票入力): 無かった InitializeComponent。コードが宣言して使うコントロールを作り、単一伝票入力の
' 設定画面(frmZaiSwZaimu2InputSettei)と同じ並び(基本項目・消費税区分・支援情報の各行、初期値ボタン、入力欄イメージ)に置く。
' 各行の選択肢の呼び名は、保存(.2.vb の SaveData)が書く値のもの: 伝票番号は手入力/自動採番、月・日は入力項目/固定ｺﾋﾟｰ、
' その他は入力項目/ｽｷｯﾌﾟ項目。
Partial Class frmZaiSwFurikaeDenpyoInputSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.gpbBasicItem = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.gpbSyohizeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.gpbShienInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.btnClear = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.lblShiwakeDenpyoInputImage = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlShiwakeDenpyoInputImage = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblAdditionalInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblAdditionalInfoInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDeleteKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDenpyoDateDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDenpyoDateMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFusen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputDeleteKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputDenpyoDateDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputDenpyoDateMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputFusen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKakuchoTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKakuninMark = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKariBumonCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKariHojoCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKariHojoHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKariInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKariKamokuCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKariKamokuHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKariKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKariSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKariZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKashiBumonCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKashiHojoCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKashiHojoHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKashiInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKashiKamokuCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKashiKamokuHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKashiKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKashiSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKashiZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKessanKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputNaibuTorihikiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputShohizeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputSyohizeiGaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblInputTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKakuchoTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKakuninMark = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKari = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKariBumon = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKariInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKariKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKariSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKariZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKashi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKashiBumon = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKashiInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKashiKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKashiSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKashiZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKessanKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblNaibuTorihikiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblSyohizeiGaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.linBox = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.linKari = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.linKashi = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.linShohizeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine()
        Me.pnlFukugoDenpyoNumberInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclFukugoDenpyoNumberInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optFukugoDenpyoNumberInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFukugoDenpyoNumberInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlFukugoMonthInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclFukugoMonthInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optFukugoMonthInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFukugoMonthInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlFukugoDayInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclFukugoDayInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optFukugoDayInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFukugoDayInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlFukugoTekiyoInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclFukugoTekiyoInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optFukugoTekiyoInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFukugoTekiyoInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlFukugoInputKbnInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclFukugoInputKbnInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optFukugoInputKbnInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFukugoInputKbnInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlFukugoZeiritsuKbnInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclFukugoZeiritsuKbnInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optFukugoZeiritsuKbnInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFukugoZeiritsuKbnInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlFukugoKazeiKbnInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclFukugoKazeiKbnInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optFukugoKazeiKbnInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFukugoKazeiKbnInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlFukugoSeikyuKbnInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclFukugoSeikyuKbnInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optFukugoSeikyuKbnInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFukugoSeikyuKbnInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlFukugoNaibuTorihikiInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclFukugoNaibuTorihikiInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optFukugoNaibuTorihikiInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFukugoNaibuTorihikiInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlFukugoKakuchoTekiyoInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclFukugoKakuchoTekiyoInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optFukugoKakuchoTekiyoInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFukugoKakuchoTekiyoInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlFukugoFusenInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclFukugoFusenInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optFukugoFusenInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFukugoFusenInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlFukugoKakuninMarkInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclFukugoKakuninMarkInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optFukugoKakuninMarkInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optFukugoKakuninMarkInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.SuspendLayout()
        '
        'gpbBasicItem, gpbSyohizeiKbn, gpbShienInfo and their rows
        '
        SetteiGroup(Me.gpbBasicItem, "基本項目", 16, 48, 432, 128, 1)
        SetteiGroup(Me.gpbSyohizeiKbn, "消費税区分", 508, 48, 356, 128, 2)
        SetteiGroup(Me.gpbShienInfo, "支援情報", 16, 184, 432, 128, 3)
        SetteiRow(Me.gpbBasicItem, Me.pnlFukugoDenpyoNumberInputSettei, Me.uclFukugoDenpyoNumberInputSettei, Me.optFukugoDenpyoNumberInputSettei0, Me.optFukugoDenpyoNumberInputSettei1, "伝票番号", "手入力", "自動採番", 0)
        SetteiRow(Me.gpbBasicItem, Me.pnlFukugoMonthInputSettei, Me.uclFukugoMonthInputSettei, Me.optFukugoMonthInputSettei0, Me.optFukugoMonthInputSettei1, "伝票月", "入力項目", "固定ｺﾋﾟｰ", 1)
        SetteiRow(Me.gpbBasicItem, Me.pnlFukugoDayInputSettei, Me.uclFukugoDayInputSettei, Me.optFukugoDayInputSettei0, Me.optFukugoDayInputSettei1, "伝票日", "入力項目", "固定ｺﾋﾟｰ", 2)
        SetteiRow(Me.gpbBasicItem, Me.pnlFukugoTekiyoInputSettei, Me.uclFukugoTekiyoInputSettei, Me.optFukugoTekiyoInputSettei0, Me.optFukugoTekiyoInputSettei1, "摘要", "入力項目", "ｽｷｯﾌﾟ項目", 3)
        SetteiRow(Me.gpbSyohizeiKbn, Me.pnlFukugoInputKbnInputSettei, Me.uclFukugoInputKbnInputSettei, Me.optFukugoInputKbnInputSettei0, Me.optFukugoInputKbnInputSettei1, "入力区分", "入力項目", "ｽｷｯﾌﾟ項目", 0)
        SetteiRow(Me.gpbSyohizeiKbn, Me.pnlFukugoZeiritsuKbnInputSettei, Me.uclFukugoZeiritsuKbnInputSettei, Me.optFukugoZeiritsuKbnInputSettei0, Me.optFukugoZeiritsuKbnInputSettei1, "税率区分", "入力項目", "ｽｷｯﾌﾟ項目", 1)
        SetteiRow(Me.gpbSyohizeiKbn, Me.pnlFukugoKazeiKbnInputSettei, Me.uclFukugoKazeiKbnInputSettei, Me.optFukugoKazeiKbnInputSettei0, Me.optFukugoKazeiKbnInputSettei1, "課税区分", "入力項目", "ｽｷｯﾌﾟ項目", 2)
        SetteiRow(Me.gpbSyohizeiKbn, Me.pnlFukugoSeikyuKbnInputSettei, Me.uclFukugoSeikyuKbnInputSettei, Me.optFukugoSeikyuKbnInputSettei0, Me.optFukugoSeikyuKbnInputSettei1, "請求区分", "入力項目", "ｽｷｯﾌﾟ項目", 3)
        SetteiRow(Me.gpbShienInfo, Me.pnlFukugoNaibuTorihikiInputSettei, Me.uclFukugoNaibuTorihikiInputSettei, Me.optFukugoNaibuTorihikiInputSettei0, Me.optFukugoNaibuTorihikiInputSettei1, "内部取引", "入力項目", "ｽｷｯﾌﾟ項目", 0)
        SetteiRow(Me.gpbShienInfo, Me.pnlFukugoKakuchoTekiyoInputSettei, Me.uclFukugoKakuchoTekiyoInputSettei, Me.optFukugoKakuchoTekiyoInputSettei0, Me.optFukugoKakuchoTekiyoInputSettei1, "拡張摘要", "入力項目", "ｽｷｯﾌﾟ項目", 1)
        SetteiRow(Me.gpbShienInfo, Me.pnlFukugoFusenInputSettei, Me.uclFukugoFusenInputSettei, Me.optFukugoFusenInputSettei0, Me.optFukugoFusenInputSettei1, "付箋紙", "入力項目", "ｽｷｯﾌﾟ項目", 2)
        SetteiRow(Me.gpbShienInfo, Me.pnlFukugoKakuninMarkInputSettei, Me.uclFukugoKakuninMarkInputSettei, Me.optFukugoKakuninMarkInputSettei0, Me.optFukugoKakuninMarkInputSettei1, "確認ﾏｰｸ", "入力項目", "ｽｷｯﾌﾟ項目", 3)
        '
        'btnClear
        '
        Me.btnClear.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnClear.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.btnClear.Location = New System.Drawing.Point(888, 56)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(112, 32)
        Me.btnClear.TabIndex = 4
        Me.btnClear.Text = "初期値へ戻す"
        '
        'lblShiwakeDenpyoInputImage
        '
        Me.lblShiwakeDenpyoInputImage.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiwakeDenpyoInputImage.Location = New System.Drawing.Point(8, 408)
        Me.lblShiwakeDenpyoInputImage.Name = "lblShiwakeDenpyoInputImage"
        Me.lblShiwakeDenpyoInputImage.Size = New System.Drawing.Size(200, 20)
        Me.lblShiwakeDenpyoInputImage.Text = "≪仕訳伝票入力欄イメージ≫"
        '
        'pnlShiwakeDenpyoInputImage: the input line as the transfer-slip screen shows it, at the places of 単一伝票入力's image
        '
        Me.pnlShiwakeDenpyoInputImage.BackColor = System.Drawing.SystemColors.Control
        Me.pnlShiwakeDenpyoInputImage.Location = New System.Drawing.Point(8, 432)
        Me.pnlShiwakeDenpyoInputImage.Name = "pnlShiwakeDenpyoInputImage"
        Me.pnlShiwakeDenpyoInputImage.Size = New System.Drawing.Size(1000, 117)
        ImageItem(Me.lblAdditionalInfo, "付加情報", 798, 28, 84, 23)
        ImageItem(Me.lblAdditionalInfoInput, "", 798, 94, 84, 23)
        ImageItem(Me.lblDeleteKbn, "削", 0, 0, 21, 29)
        ImageItem(Me.lblDenpyoDateDay, "日", 96, 0, 24, 29)
        ImageItem(Me.lblDenpyoDateMonth, "月", 73, 0, 24, 29)
        ImageItem(Me.lblDenpyoNumber, "No.", 20, 0, 54, 51)
        ImageItem(Me.lblFusen, "付箋", 881, 28, 40, 23)
        ImageItem(Me.lblInputDeleteKbn, "", 0, 50, 21, 23)
        ImageItem(Me.lblInputDenpyoDateDay, "", 96, 50, 24, 45)
        ImageItem(Me.lblInputDenpyoDateMonth, "", 73, 50, 24, 45)
        ImageItem(Me.lblInputDenpyoNumber, "", 20, 50, 54, 67)
        ImageItem(Me.lblInputFusen, "", 881, 94, 40, 23)
        ImageItem(Me.lblInputKakuchoTekiyo, "", 676, 94, 123, 23)
        ImageItem(Me.lblInputKakuninMark, "", 920, 94, 50, 23)
        ImageItem(Me.lblInputKariBumonCode, "", 119, 94, 40, 23)
        ImageItem(Me.lblInputKariHojoCode, "", 119, 72, 40, 23)
        ImageItem(Me.lblInputKariHojoHyojiName, "", 158, 72, 173, 23)
        ImageItem(Me.lblInputKariInputKbn, "", 158, 94, 40, 23)
        ImageItem(Me.lblInputKariKamokuCode, "", 119, 50, 40, 23)
        ImageItem(Me.lblInputKariKamokuHyojiName, "", 158, 50, 173, 23)
        ImageItem(Me.lblInputKariKazeiKbn, "", 252, 94, 40, 23)
        ImageItem(Me.lblInputKariSeikyuKbn, "", 291, 94, 40, 23)
        ImageItem(Me.lblInputKariZeiritsuKbn, "", 197, 94, 56, 23)
        ImageItem(Me.lblInputKashiBumonCode, "", 330, 94, 40, 23)
        ImageItem(Me.lblInputKashiHojoCode, "", 330, 72, 40, 23)
        ImageItem(Me.lblInputKashiHojoHyojiName, "", 369, 72, 173, 23)
        ImageItem(Me.lblInputKashiInputKbn, "", 369, 94, 40, 23)
        ImageItem(Me.lblInputKashiKamokuCode, "", 330, 50, 40, 23)
        ImageItem(Me.lblInputKashiKamokuHyojiName, "", 369, 50, 173, 23)
        ImageItem(Me.lblInputKashiKazeiKbn, "", 463, 94, 40, 23)
        ImageItem(Me.lblInputKashiSeikyuKbn, "", 502, 94, 40, 23)
        ImageItem(Me.lblInputKashiZeiritsuKbn, "", 408, 94, 56, 23)
        ImageItem(Me.lblInputKessanKbn, "", 0, 94, 21, 23)
        ImageItem(Me.lblInputKingaku, "", 541, 50, 136, 45)
        ImageItem(Me.lblInputNaibuTorihikiKbn, "", 73, 94, 47, 23)
        ImageItem(Me.lblInputShohizeiKbn, "", 541, 94, 20, 23)
        ImageItem(Me.lblInputSyohizeiGaku, "", 560, 94, 117, 23)
        ImageItem(Me.lblInputTekiyo, "", 676, 50, 294, 45)
        ImageItem(Me.lblKakuchoTekiyo, "帳簿のみ保存の特例", 676, 28, 123, 23)
        ImageItem(Me.lblKakuninMark, "確ﾏｰｸ", 920, 28, 50, 23)
        ImageItem(Me.lblKari, "借方", 119, 0, 212, 29)
        ImageItem(Me.lblKariBumon, "ｺｰﾄﾞ", 119, 28, 40, 23)
        ImageItem(Me.lblKariInputKbn, "入力", 158, 28, 40, 23)
        ImageItem(Me.lblKariKazeiKbn, "課区", 252, 28, 40, 23)
        ImageItem(Me.lblKariSeikyuKbn, "請求", 291, 28, 40, 23)
        ImageItem(Me.lblKariZeiritsuKbn, "税率", 197, 28, 56, 23)
        ImageItem(Me.lblKashi, "貸方", 330, 0, 212, 29)
        ImageItem(Me.lblKashiBumon, "ｺｰﾄﾞ", 330, 28, 40, 23)
        ImageItem(Me.lblKashiInputKbn, "入力", 369, 28, 40, 23)
        ImageItem(Me.lblKashiKazeiKbn, "課区", 463, 28, 40, 23)
        ImageItem(Me.lblKashiSeikyuKbn, "請求", 502, 28, 40, 23)
        ImageItem(Me.lblKashiZeiritsuKbn, "税率", 408, 28, 56, 23)
        ImageItem(Me.lblKessanKbn, "決", 0, 28, 21, 23)
        ImageItem(Me.lblKingaku, "金額", 541, 0, 136, 29)
        ImageItem(Me.lblNaibuTorihikiKbn, "内部取", 73, 28, 47, 23)
        ImageItem(Me.lblSyohizeiGaku, "消費税額", 541, 28, 136, 23)
        ImageItem(Me.lblTekiyo, "摘要", 676, 0, 294, 29)
        ImageItem(Me.linBox, "", 0, 72, 21, 23)
        ImageItem(Me.linKari, "", 158, 50, 1, 45)
        ImageItem(Me.linKashi, "", 369, 50, 1, 45)
        ImageItem(Me.linShohizeiKbn, "", 541, 116, 20, 1)
        '
        'frmZaiSwFurikaeDenpyoInputSettei
        '
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlShiwakeDenpyoInputImage)
        Me.Controls.Add(Me.lblShiwakeDenpyoInputImage)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.gpbShienInfo)
        Me.Controls.Add(Me.gpbSyohizeiKbn)
        Me.Controls.Add(Me.gpbBasicItem)
        Me.Name = "frmZaiSwFurikaeDenpyoInputSettei"
        Me.Text = "入力項目設定（複合伝票入力）"
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.ResumeLayout(False)
    End Sub

    Private Sub SetteiGroup(group As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox, text As String, x As Integer, y As Integer,
                            width As Integer, height As Integer, tabIndex As Integer)
        Dim appearance As New Infragistics.Win.Appearance()
        appearance.ForeColor = System.Drawing.Color.Blue
        group.HeaderAppearance = appearance
        group.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        group.Location = New System.Drawing.Point(x, y)
        group.Size = New System.Drawing.Size(width, height)
        group.TabIndex = tabIndex
        group.Text = text
    End Sub

    ''' <summary>入力設定の一行(見出しと二つの選択肢)を、グループの row 行目(24 ドットおき)に置く。</summary>
    Private Sub SetteiRow(group As System.Windows.Forms.Control, pnl As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel,
                          ucl As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon, opt0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton,
                          opt1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton, caption As String, text0 As String, text1 As String, row As Integer)
        ucl.Location = New System.Drawing.Point(0, 0)
        ucl.Size = New System.Drawing.Size(88, 20)
        ucl.TabStop = False
        ucl.Text = caption
        opt0.Location = New System.Drawing.Point(96, 0)
        opt0.Size = New System.Drawing.Size(88, 20)
        opt0.TabIndex = 1
        opt0.Text = text0
        opt1.Location = New System.Drawing.Point(192, 0)
        opt1.Size = New System.Drawing.Size(96, 20)
        opt1.TabIndex = 2
        opt1.Text = text1
        pnl.Controls.AddRange(New System.Windows.Forms.Control() {ucl, opt0, opt1})
        pnl.Location = New System.Drawing.Point(16, 24 + 24 * row)
        pnl.Size = New System.Drawing.Size(328, 20)
        pnl.TabIndex = row
        group.Controls.Add(pnl)
    End Sub

    ''' <summary>入力欄イメージの一つ: 見出し(文字のあるラベル: 緑地に白字)、入力欄(白地のラベル)、区切り線。</summary>
    Private Sub ImageItem(item As System.Windows.Forms.Control, text As String, x As Integer, y As Integer, width As Integer, height As Integer)
        Dim label As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel = TryCast(item, Jalnorex.Ixvorio.Framework.UI.JalnorexLabel)
        If label IsNot Nothing Then
            Dim appearance As New Infragistics.Win.Appearance()
            appearance.TextHAlignAsString = "Center"
            appearance.TextVAlignAsString = "Middle"
            appearance.ForeColor = If(text.Length = 0, System.Drawing.Color.Black, System.Drawing.Color.White)
            label.Appearance = appearance
            label.BackColorInternal = If(text.Length = 0, System.Drawing.SystemColors.Window, System.Drawing.Color.FromArgb(0, 102, 0))
            label.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
            label.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            label.Text = text
        End If
        item.Location = New System.Drawing.Point(x, y)
        item.Size = New System.Drawing.Size(width, height)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(item)
    End Sub

End Class
