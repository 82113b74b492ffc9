Partial Class frmZaiSwMotochoHyojiShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    '''<summary>
    '''cboSearchPatternName コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents cboSearchPatternName As Framework.UI.JalnorexComboEditor

    '''<summary>
    '''uclSearchPattern コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclSearchPattern As Fw.UI.ZaiFwEqualLayoutWithColon

    '''<summary>
    '''lblKiKbn コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblKiKbn As Framework.UI.JalnorexLabel

    '''<summary>
    '''uclKiKbn コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclKiKbn As Fw.UI.ZaiFwEqualLayoutWithColon

    '''<summary>
    '''lblKamokuHyojiName コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblKamokuHyojiName As Framework.UI.JalnorexLabel

    '''<summary>
    '''uclKessanShiwakeKbn コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclKessanShiwakeKbn As Fw.UI.ZaiFwEqualLayoutWithColon

    '''<summary>
    '''pnlKessanShiwakeKbn コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents pnlKessanShiwakeKbn As Framework.UI.JalnorexPanel

    '''<summary>
    '''optKessanShiwakeKbn0 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents optKessanShiwakeKbn0 As Framework.UI.JalnorexRadioButton

    '''<summary>
    '''optKessanShiwakeKbn1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents optKessanShiwakeKbn1 As Framework.UI.JalnorexRadioButton

    '''<summary>
    '''uclMotoChoKinoKbn コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclMotoChoKinoKbn As Fw.UI.ZaiFwEqualLayoutWithColon

    '''<summary>
    '''pnlMotoChoKinoKbn コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents pnlMotoChoKinoKbn As Framework.UI.JalnorexPanel

    '''<summary>
    '''optMotoChoKinoKbn1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents optMotoChoKinoKbn1 As Framework.UI.JalnorexRadioButton

    '''<summary>
    '''optMotoChoKinoKbn0 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents optMotoChoKinoKbn0 As Framework.UI.JalnorexRadioButton

    '''<summary>
    '''uclMonth コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclMonth As Fw.UI.ZaiFwEqualLayoutWithColon

    '''<summary>
    '''gpbSearch コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents gpbSearch As Framework.UI.JalnorexGroupBox

    '''<summary>
    '''uclSearchDenpyoNumber コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclSearchDenpyoNumber As Fw.UI.ZaiFwEqualLayoutWithColon

    '''<summary>
    '''uclSearchMonth コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclSearchMonth As Fw.UI.ZaiFwEqualLayoutWithColon

    '''<summary>
    '''uclSearchKamokuHojo コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclSearchKamokuHojo As Fw.UI.ZaiFwEqualLayoutWithColon

    '''<summary>
    '''pnlSearchKariKashiKbn コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents pnlSearchKariKashiKbn As Framework.UI.JalnorexPanel

    '''<summary>
    '''optSearchKariKashiKbn0 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents optSearchKariKashiKbn0 As Framework.UI.JalnorexRadioButton

    '''<summary>
    '''optSearchKariKashiKbn1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents optSearchKariKashiKbn1 As Framework.UI.JalnorexRadioButton

    '''<summary>
    '''optSearchKariKashiKbn2 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents optSearchKariKashiKbn2 As Framework.UI.JalnorexRadioButton

    '''<summary>
    '''uclSearchBumonCode コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclSearchBumonCode As Fw.UI.ZaiFwEqualLayoutWithColon

    '''<summary>
    '''uclSearchKingaku コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclSearchKingaku As Fw.UI.ZaiFwEqualLayoutWithColon

    '''<summary>
    '''txtSearchTekiyo コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtSearchTekiyo As Framework.UI.JalnorexTextEditor

    '''<summary>
    '''uclSearchTekiyo コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclSearchTekiyo As Fw.UI.ZaiFwEqualLayoutWithColon

    '''<summary>
    '''pnlSearchInputKbn コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents pnlSearchInputKbn As Framework.UI.JalnorexPanel

    '''<summary>
    '''optSearchInputKbnNull コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents optSearchInputKbnNull As Framework.UI.JalnorexRadioButton

    '''<summary>
    '''uclSearchInputKbn コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclSearchInputKbn As Fw.UI.ZaiFwEqualLayoutWithColon

    '''<summary>
    '''uclSearchZeiritsu コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclSearchZeiritsu As Fw.UI.ZaiFwEqualLayoutWithColon

    '''<summary>
    '''uclSearchZeiritsuKbn コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclSearchZeiritsuKbn As Fw.UI.ZaiFwZeiRitsuKbnComboEditor

    '''<summary>
    '''uclSearchKazeiKbn コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclSearchKazeiKbn As Fw.UI.ZaiFwEqualLayoutWithColon

    '''<summary>
    '''uclSearchSeikyuKbn コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclSearchSeikyuKbn As Fw.UI.ZaiFwEqualLayoutWithColon

    '''<summary>
    '''uclSearchZeikomiSanmanKbn コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclSearchZeikomiSanmanKbn As Fw.UI.ZaiFwEqualLayoutWithColon

    '''<summary>
    '''pnlSearchZeikomiSanmanKbn コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents pnlSearchZeikomiSanmanKbn As Framework.UI.JalnorexPanel

    '''<summary>
    '''uclSearchKakuninMarkName コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclSearchKakuninMarkName As Fw.UI.ZaiFwKakuninMarkComboEditor

    '''<summary>
    '''uclSearchKakuninMark コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclSearchKakuninMark As Fw.UI.ZaiFwEqualLayoutWithColon

    '''<summary>
    '''uclSearchFusen コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclSearchFusen As Fw.UI.ZaiFwEqualLayoutWithColon

    '''<summary>
    '''uclNarrowFusen コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclNarrowFusen As Fw.UI.ZaiFwNarrowClipNote

    '''<summary>
    '''pnlSearchNaibuTorihikiKbn コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents pnlSearchNaibuTorihikiKbn As Framework.UI.JalnorexPanel

    '''<summary>
    '''optSearchNaibuTorihikiKbn0 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents optSearchNaibuTorihikiKbn0 As Framework.UI.JalnorexRadioButton

    '''<summary>
    '''optSearchNaibuTorihikiKbn1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents optSearchNaibuTorihikiKbn1 As Framework.UI.JalnorexRadioButton

    '''<summary>
    '''optSearchNaibuTorihikiKbn2 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents optSearchNaibuTorihikiKbn2 As Framework.UI.JalnorexRadioButton

    '''<summary>
    '''uclSearchNaibuTorihikiKbn コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclSearchNaibuTorihikiKbn As Fw.UI.ZaiFwEqualLayoutWithColon

    '''<summary>
    '''uclSearchKaishiZandaka コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclSearchKaishiZandaka As Fw.UI.ZaiFwEqualLayoutWithColon

    '''<summary>
    '''txtSearchKaishiZandaka コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtSearchKaishiZandaka As Framework.UI.JalnorexNumericEditor

    '''<summary>
    '''lblSearchKaishiZandaka コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblSearchKaishiZandaka As Framework.UI.JalnorexLabel

    '''<summary>
    '''optSearchInputKbn2 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents optSearchInputKbn2 As Framework.UI.JalnorexRadioButton

    '''<summary>
    '''optSearchInputKbn1 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents optSearchInputKbn1 As Framework.UI.JalnorexRadioButton

    '''<summary>
    '''optSearchInputKbn0 コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents optSearchInputKbn0 As Framework.UI.JalnorexRadioButton

    '''<summary>
    '''lblFromMonth コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblFromMonth As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblToMonth コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblToMonth As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblFromToMonth コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblFromToMonth As Framework.UI.JalnorexLabel

    '''<summary>
    '''txtFromSearchMonth コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtFromSearchMonth As Framework.UI.JalnorexNumericEditor

    '''<summary>
    '''lblFromSearchMonth コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblFromSearchMonth As Framework.UI.JalnorexLabel

    '''<summary>
    '''txtFromSearchDay コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtFromSearchDay As Framework.UI.JalnorexNumericEditor

    '''<summary>
    '''uclToSearchKazeiKbn コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclToSearchKazeiKbn As Fw.UI.ZaiFwKazeiKbnTextEditor

    '''<summary>
    '''lblFromToSearchKazeiKbn コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblFromToSearchKazeiKbn As Framework.UI.JalnorexLabel

    '''<summary>
    '''uclFromSearchKazeiKbn コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents uclFromSearchKazeiKbn As Fw.UI.ZaiFwKazeiKbnTextEditor

    '''<summary>
    '''txtFromSearchKingaku コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtFromSearchKingaku As Framework.UI.JalnorexNumericEditor

    '''<summary>
    '''lblFromToSearchKingaku コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblFromToSearchKingaku As Framework.UI.JalnorexLabel

    '''<summary>
    '''txtToSearchKingaku コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents txtToSearchKingaku As Framework.UI.JalnorexNumericEditor

    '''<summary>
    '''lblFromSearchKingaku コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblFromSearchKingaku As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblToSearchKingaku コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblToSearchKingaku As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblFromToSearchBumonCode コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblFromToSearchBumonCode As Framework.UI.JalnorexLabel

    '''<summary>
    '''lblFromToKariKamokuHojo コントロール。
    '''</summary>
    '''<remarks>
    '''自動生成されたフィールド。
    '''変更するには、フィールドの宣言をデザイナー ファイルから code-behind ファイルに移動します。
    '''</remarks>
    Friend WithEvents lblFromToKariKamokuHojo As Framework.UI.JalnorexLabel

End Class
