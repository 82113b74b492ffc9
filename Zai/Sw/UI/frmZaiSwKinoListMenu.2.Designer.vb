Partial Class frmZaiSwKinoListMenu
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    Friend WithEvents txtShoriSelect As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblShoriSelect As Framework.UI.JalnorexLabel
    Friend WithEvents btnmnuClose As Framework.UI.JalnorexMenuButton
    Friend WithEvents pnlmnuDisplay As Framework.UI.JalnorexPanel
    Friend WithEvents btnmnuSwRenzokuSearch As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuKcKamokubetsuRengetsuShukei As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuKcHibetsushukei As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuSwMotochoInput As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuSwNikkichoInput As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuKcGokeiZandaka1 As Framework.UI.JalnorexMenuButton
    Friend WithEvents lblDisplay As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents pnlmnuKaikeiCheck As Framework.UI.JalnorexPanel
    Friend WithEvents btnmnuKcYosanJissekiHikaku As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuKcYosanhiRengetsu As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuKcKamokuZandakaRengetsu As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuKcNikiHikakuShisanKimatsu As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuKcNikiHikakuShisanDogetsu As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuKcGokeiZandaka2 As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuKcShiwakeErrorCheck As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuKcShohizeiUchiwakeCheck As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuKcShohizeiErrorCheck As Framework.UI.JalnorexMenuButton
    Friend WithEvents lblKaikeiCheck As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents pnlmnuTorokuTeisei As Framework.UI.JalnorexPanel
    Friend WithEvents btnmnuMsKakuninMarkInput As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuMsKazeiKubunSortSettei As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuMsShiwakeJishoInput As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuMsTekiyoInput As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuMsHojoKamokuInput As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuMsKanjoKamokuInput As Framework.UI.JalnorexMenuButton
    Friend WithEvents lblTorokuTeisei As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents pnlmnuInputModeSelect As Framework.UI.JalnorexPanel
    Friend WithEvents btnmnuSwFukugoInput As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuSwSuitochoInput As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuSwZaimu2Input As Framework.UI.JalnorexMenuButton
    Friend WithEvents lblInputModeSelect As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine4 As Framework.UI.JalnorexLine
    Friend WithEvents pnlmnuInputSetteiKakunin As Framework.UI.JalnorexPanel
    Friend WithEvents btnmnuSwKinoSelect As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuShiwakeMaisu As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuInputItemSelect As Framework.UI.JalnorexMenuButton
    Friend WithEvents lblInputSetteiKakunin As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine5 As Framework.UI.JalnorexLine
    Friend WithEvents pnlmnuCheckShiryo As Framework.UI.JalnorexPanel
    Friend WithEvents btnmnuSwNikkeihyoOutput As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuSwFurikaeDenpyoOutput As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuSwCheckListOutput As Framework.UI.JalnorexMenuButton
    Friend WithEvents lblCheckShiryo As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine6 As Framework.UI.JalnorexLine
    Friend WithEvents pnlmnuMonthShiryo As Framework.UI.JalnorexPanel
    Friend WithEvents btnmnuGtRengetsuSonekiOutput As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuGtNikiHikakuShisanhyoOutput As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuGtShisanhyoOutput As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuGtHojoMotochoOutput As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuGtMotochoOutput As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuGtShiwakeNikkichoOutput As Framework.UI.JalnorexMenuButton
    Friend WithEvents lblMonthShiryo As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine7 As Framework.UI.JalnorexLine
    Friend WithEvents pnlmnuGtHojoShukeihyoOutput As Framework.UI.JalnorexPanel
    Friend WithEvents btnmnuGtHojoShukeihyoOutput As Framework.UI.JalnorexMenuButton
    Friend WithEvents lblGtHojoShukeihyoOutput As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine8 As Framework.UI.JalnorexLine
    Friend WithEvents pnlmnuKsKanren As Framework.UI.JalnorexPanel
    Friend WithEvents btnmnuKsSankiHikakuSonekiOutput As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuKsHikakuKessanshoOutput As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuKsKessanshoOutput As Framework.UI.JalnorexMenuButton
    Friend WithEvents lblKsKanren As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine9 As Framework.UI.JalnorexLine
    Friend WithEvents pnlmnuKbGraph As Framework.UI.JalnorexPanel
    Friend WithEvents btnmnuKbGokiHikakuGraph As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuKbSankiTsukiBetuGraph As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuKbZChartGraph As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuKbSankiHikakuSonekiGraph As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuKbSankiHikakuTaishakuGraph As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuKbBsPlGraph As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuKbGyosekiSuiiGraph As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuKbHikakuSonekiGraph As Framework.UI.JalnorexMenuButton
    Friend WithEvents lblKbGraph As Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine10 As Framework.UI.JalnorexLine
    Friend WithEvents btnmnuGtSuitochoOutput As Framework.UI.JalnorexMenuButton
    Friend WithEvents btnmnuInvoiceKeikasochi As Framework.UI.JalnorexMenuButton

    Public Property ZaiMenuBarControl As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiMenuBarControlData
        Get
            Return m_ZaiMenuBarControl
        End Get
        Set(value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiMenuBarControlData)
            m_ZaiMenuBarControl = value
        End Set
    End Property
End Class
