Partial Public Class ZaiFwShiwakeMenu
    Inherits Jalnorex.Ixvorio.Framework.UI.JalnorexMainMenu

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mnuDisplayItem = New System.Windows.Forms.MenuItem
        Me.mnuKcGokeiZandaka1Item = New System.Windows.Forms.MenuItem
        Me.mnuSwNikkichoInputItem = New System.Windows.Forms.MenuItem
        Me.mnuSwMotochoInputItem = New System.Windows.Forms.MenuItem
        Me.mnuKcHibetsushukeiItem = New System.Windows.Forms.MenuItem
        Me.mnuKcKamokubetsuRengetsuShukeiItem = New System.Windows.Forms.MenuItem
        Me.mnuSwRenzokuSearchItem = New System.Windows.Forms.MenuItem
        Me.mnuKaikeiCheckItem = New System.Windows.Forms.MenuItem
        Me.mnuKcShohizeiErrorCheckItem = New System.Windows.Forms.MenuItem
        Me.mnuKcShohizeiUchiwakeCheckItem = New System.Windows.Forms.MenuItem
        Me.mnuKcShiwakeErrorCheckItem = New System.Windows.Forms.MenuItem
        Me.mnuKcGokeiZandaka2Item = New System.Windows.Forms.MenuItem
        Me.mnuKcNikiHikakuShisanDogetsuItem = New System.Windows.Forms.MenuItem
        Me.mnuKcNikiHikakuShisanKimatsuItem = New System.Windows.Forms.MenuItem
        Me.mnuKcKamokuZandakaRengetsuItem = New System.Windows.Forms.MenuItem
        Me.mnuKcYosanhiRengetsuItem = New System.Windows.Forms.MenuItem
        Me.mnuKcYosanJissekiHikakuItem = New System.Windows.Forms.MenuItem
        Me.mnuTorokuTeiseiItem = New System.Windows.Forms.MenuItem
        Me.mnuMsKanjoKamokuInputItem = New System.Windows.Forms.MenuItem
        Me.mnuMsHojoKamokuInputItem = New System.Windows.Forms.MenuItem
        Me.mnuMsTekiyoInputItem = New System.Windows.Forms.MenuItem
        Me.mnuMsShiwakeJishoInputItem = New System.Windows.Forms.MenuItem
        Me.mnuMsKazeiKubunSortSetteiItem = New System.Windows.Forms.MenuItem
        Me.mnuMsKakuninMarkInputItem = New System.Windows.Forms.MenuItem
        Me.mnuInputModeSelectItem = New System.Windows.Forms.MenuItem
        Me.mnuSwZaimu2InputItem = New System.Windows.Forms.MenuItem
        Me.mnuSwSuitochoInputItem = New System.Windows.Forms.MenuItem
        Me.mnuSwFukugoInputItem = New System.Windows.Forms.MenuItem
        Me.mnuInputItemSelectItem = New System.Windows.Forms.MenuItem
        Me.mnuShiwakeMaisuItem = New System.Windows.Forms.MenuItem
        Me.mnuSwKinoSelectItem = New System.Windows.Forms.MenuItem
        Me.mnuChohyoSelectItem = New System.Windows.Forms.MenuItem
        Me.mnuCheckShiryoItem = New System.Windows.Forms.MenuItem
        Me.mnuSwCheckListOutputItem = New System.Windows.Forms.MenuItem
        Me.mnuSwFurikaeDenpyoOutputItem = New System.Windows.Forms.MenuItem
        Me.mnuSwNikkeihyoOutputItem = New System.Windows.Forms.MenuItem
        Me.mnuMonthShiryoItem = New System.Windows.Forms.MenuItem
        Me.mnuGtShiwakeNikkichoOutputItem = New System.Windows.Forms.MenuItem
        Me.mnuGtMotochoOutputItem = New System.Windows.Forms.MenuItem
        Me.mnuGtHojoMotochoOutputItem = New System.Windows.Forms.MenuItem
        Me.mnuGtShisanhyoOutputItem = New System.Windows.Forms.MenuItem
        Me.mnuGtNikiHikakuShisanhyoOutputItem = New System.Windows.Forms.MenuItem
        Me.mnuGtRengetsuSonekiOutputItem = New System.Windows.Forms.MenuItem
        Me.mnuGtSuitochoOutputItem = New System.Windows.Forms.MenuItem
        Me.mnuGtHojoShukeihyoOutputItem = New System.Windows.Forms.MenuItem
        Me.mnuKsKanrenItem = New System.Windows.Forms.MenuItem
        Me.mnuKsKessanshoOutputItem = New System.Windows.Forms.MenuItem
        Me.mnuKsHikakuKessanshoOutputItem = New System.Windows.Forms.MenuItem
        Me.mnuKsSankiHikakuSonekiOutputItem = New System.Windows.Forms.MenuItem
        Me.mnuKbGraphItem = New System.Windows.Forms.MenuItem
        Me.mnuKbHikakuSonekiGraphItem = New System.Windows.Forms.MenuItem
        Me.mnuKbGyosekiSuiiGraphItem = New System.Windows.Forms.MenuItem
        Me.mnuKbBsPlGraphItem = New System.Windows.Forms.MenuItem
        Me.mnuKbSankiHikakuTaishakuGraphItem = New System.Windows.Forms.MenuItem
        Me.mnuKbSankiHikakuSonekiGraphItem = New System.Windows.Forms.MenuItem
        Me.mnuKbZChartGraphItem = New System.Windows.Forms.MenuItem
        Me.mnuKbSankiTsukiBetuGraphItem = New System.Windows.Forms.MenuItem
        Me.mnuKbGokiHikakuGraphItem = New System.Windows.Forms.MenuItem
        Me.mnuSwKinoListMenuItem = New System.Windows.Forms.MenuItem
        Me.mnuSwOtherFunctionsMenuItem = New System.Windows.Forms.MenuItem
        Me.mnuSepalet1Item = New System.Windows.Forms.MenuItem
        Me.mnuSwInvoiceKeikasochiMenuItem = New System.Windows.Forms.MenuItem
        Me.mnuSepalet2Item = New System.Windows.Forms.MenuItem
        Me.mnuSwStackerDuplicateMenuItem = New System.Windows.Forms.MenuItem
        Me.mnuSwStackerQuoteMenuItem = New System.Windows.Forms.MenuItem
        Me.mnuSwStackerClearMenuItem = New System.Windows.Forms.MenuItem
        '
        'mnuDisplayItem
        '
        Me.mnuDisplayItem.Index = 0
        Me.mnuDisplayItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuKcGokeiZandaka1Item, Me.mnuSwNikkichoInputItem, Me.mnuSwMotochoInputItem, Me.mnuKcHibetsushukeiItem, Me.mnuKcKamokubetsuRengetsuShukeiItem, Me.mnuSwRenzokuSearchItem})
        Me.mnuDisplayItem.Text = "mnuDisplay"
        '
        'mnuKcGokeiZandaka1Item
        '
        Me.mnuKcGokeiZandaka1Item.Index = 0
        Me.mnuKcGokeiZandaka1Item.Text = "mnuKcGokeiZandaka1"
        '
        'mnuSwNikkichoInputItem
        '
        Me.mnuSwNikkichoInputItem.Index = 1
        Me.mnuSwNikkichoInputItem.Text = "mnuSwNikkichoInput"
        '
        'mnuSwMotochoInputItem
        '
        Me.mnuSwMotochoInputItem.Index = 2
        Me.mnuSwMotochoInputItem.Text = "mnuSwMotochoInput"
        '
        'mnuKcHibetsushukeiItem
        '
        Me.mnuKcHibetsushukeiItem.Index = 3
        Me.mnuKcHibetsushukeiItem.Text = "mnuKcHibetsushukei"
        '
        'mnuKcKamokubetsuRengetsuShukeiItem
        '
        Me.mnuKcKamokubetsuRengetsuShukeiItem.Index = 4
        Me.mnuKcKamokubetsuRengetsuShukeiItem.Text = "mnuKcKamokubetsuRengetsuShukei"
        '
        'mnuSwRenzokuSearchItem
        '
        Me.mnuSwRenzokuSearchItem.Index = 5
        Me.mnuSwRenzokuSearchItem.Text = "mnuSwRenzokuSearch"
        '
        'mnuKaikeiCheckItem
        '
        Me.mnuKaikeiCheckItem.Index = 1
        Me.mnuKaikeiCheckItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuKcShohizeiErrorCheckItem, Me.mnuKcShohizeiUchiwakeCheckItem, Me.mnuKcShiwakeErrorCheckItem, Me.mnuKcGokeiZandaka2Item, Me.mnuKcNikiHikakuShisanDogetsuItem, Me.mnuKcNikiHikakuShisanKimatsuItem, Me.mnuKcKamokuZandakaRengetsuItem, Me.mnuKcYosanhiRengetsuItem, Me.mnuKcYosanJissekiHikakuItem})
        Me.mnuKaikeiCheckItem.Text = "mnuKaikeiCheck"
        '
        'mnuKcShohizeiErrorCheckItem
        '
        Me.mnuKcShohizeiErrorCheckItem.Index = 0
        Me.mnuKcShohizeiErrorCheckItem.Text = "mnuKcShohizeiErrorCheck"
        '
        'mnuKcShohizeiUchiwakeCheckItem
        '
        Me.mnuKcShohizeiUchiwakeCheckItem.Index = 1
        Me.mnuKcShohizeiUchiwakeCheckItem.Text = "mnuKcShohizeiUchiwakeCheck"
        '
        'mnuKcShiwakeErrorCheckItem
        '
        Me.mnuKcShiwakeErrorCheckItem.Index = 2
        Me.mnuKcShiwakeErrorCheckItem.Text = "mnuKcShiwakeErrorCheck"
        '
        'mnuKcGokeiZandaka2Item
        '
        Me.mnuKcGokeiZandaka2Item.Index = 3
        Me.mnuKcGokeiZandaka2Item.Text = "mnuKcGokeiZandaka2"
        '
        'mnuKcNikiHikakuShisanDogetsuItem
        '
        Me.mnuKcNikiHikakuShisanDogetsuItem.Index = 4
        Me.mnuKcNikiHikakuShisanDogetsuItem.Text = "mnuKcNikiHikakuShisanDogetsu"
        '
        'mnuKcNikiHikakuShisanKimatsuItem
        '
        Me.mnuKcNikiHikakuShisanKimatsuItem.Index = 5
        Me.mnuKcNikiHikakuShisanKimatsuItem.Text = "mnuKcNikiHikakuShisanKimatsu"
        '
        'mnuKcKamokuZandakaRengetsuItem
        '
        Me.mnuKcKamokuZandakaRengetsuItem.Index = 6
        Me.mnuKcKamokuZandakaRengetsuItem.Text = "mnuKcKamokuZandakaRengetsu"
        '
        'mnuKcYosanhiRengetsuItem
        '
        Me.mnuKcYosanhiRengetsuItem.Index = 7
        Me.mnuKcYosanhiRengetsuItem.Text = "mnuKcYosanhiRengetsu"
        '
        'mnuKcYosanJissekiHikakuItem
        '
        Me.mnuKcYosanJissekiHikakuItem.Index = 8
        Me.mnuKcYosanJissekiHikakuItem.Text = "mnuKcYosanJissekiHikaku"
        '
        'mnuTorokuTeiseiItem
        '
        Me.mnuTorokuTeiseiItem.Index = 2
        Me.mnuTorokuTeiseiItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuMsKanjoKamokuInputItem, Me.mnuMsHojoKamokuInputItem, Me.mnuMsTekiyoInputItem, Me.mnuMsShiwakeJishoInputItem, Me.mnuMsKazeiKubunSortSetteiItem, Me.mnuMsKakuninMarkInputItem})
        Me.mnuTorokuTeiseiItem.Text = "mnuTorokuTeisei"
        '
        'mnuMsKanjoKamokuInputItem
        '
        Me.mnuMsKanjoKamokuInputItem.Index = 0
        Me.mnuMsKanjoKamokuInputItem.Text = "mnuMsKanjoKamokuInput"
        '
        'mnuMsHojoKamokuInputItem
        '
        Me.mnuMsHojoKamokuInputItem.Index = 1
        Me.mnuMsHojoKamokuInputItem.Text = "mnuMsHojoKamokuInput"
        '
        'mnuMsTekiyoInputItem
        '
        Me.mnuMsTekiyoInputItem.Index = 2
        Me.mnuMsTekiyoInputItem.Text = "mnuMsTekiyoInput"
        '
        'mnuMsShiwakeJishoInputItem
        '
        Me.mnuMsShiwakeJishoInputItem.Index = 3
        Me.mnuMsShiwakeJishoInputItem.Text = "mnuMsShiwakeJishoInput"
        '
        'mnuMsKazeiKubunSortSetteiItem
        '
        Me.mnuMsKazeiKubunSortSetteiItem.Index = 4
        Me.mnuMsKazeiKubunSortSetteiItem.Text = "mnuMsKazeiKubunSortSettei"
        '
        'mnuMsKakuninMarkInputItem
        '
        Me.mnuMsKakuninMarkInputItem.Index = 5
        Me.mnuMsKakuninMarkInputItem.Text = "mnuMsKakuninMarkInput"
        '
        'mnuInputModeSelectItem
        '
        Me.mnuInputModeSelectItem.Index = 3
        Me.mnuInputModeSelectItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSwZaimu2InputItem, Me.mnuSwSuitochoInputItem, Me.mnuSwFukugoInputItem})
        Me.mnuInputModeSelectItem.Text = "mnuInputModeSelect"
        '
        'mnuSwZaimu2InputItem
        '
        Me.mnuSwZaimu2InputItem.Index = 0
        Me.mnuSwZaimu2InputItem.Text = "mnuSwZaimu2Input"
        '
        'mnuSwSuitochoInputItem
        '
        Me.mnuSwSuitochoInputItem.Index = 1
        Me.mnuSwSuitochoInputItem.Text = "mnuSwSuitochoInput"
        '
        'mnuSwFukugoInputItem
        '
        Me.mnuSwFukugoInputItem.Index = 2
        Me.mnuSwFukugoInputItem.Text = "mnuSwFukugoInput"
        '
        'mnuInputItemSelectItem
        '
        Me.mnuInputItemSelectItem.Index = 4
        Me.mnuInputItemSelectItem.Text = "mnuInputItemSelect"
        '
        'mnuSwOtherFunctionsMenuItem
        '
        Me.mnuSwOtherFunctionsMenuItem.Index = 5
        Me.mnuSwOtherFunctionsMenuItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuShiwakeMaisuItem, Me.mnuSepalet1Item, Me.mnuSwInvoiceKeikasochiMenuItem, Me.mnuSepalet2Item, Me.mnuSwStackerDuplicateMenuItem, Me.mnuSwStackerQuoteMenuItem, Me.mnuSwStackerClearMenuItem})
        Me.mnuSwOtherFunctionsMenuItem.Text = "mnuOtherFunctions"
        '
        'mnuShiwakeMaisuItem
        '
        Me.mnuShiwakeMaisuItem.Index = 0
        Me.mnuShiwakeMaisuItem.Text = "mnuShiwakeMaisu"
        '
        'mnuSepalet1Item
        '
        Me.mnuSepalet1Item.Index = 1
        Me.mnuSepalet1Item.Text = "-"
        '
        'mnuSwInvoiceKeikasochiMenuItem
        '
        Me.mnuSwInvoiceKeikasochiMenuItem.Index = 2
        Me.mnuSwInvoiceKeikasochiMenuItem.Text = "mnuInvoiceKeikasochi"
        '
        'mnuSepalet2Item
        '
        Me.mnuSepalet2Item.Index = 3
        Me.mnuSepalet2Item.Text = "-"
        '
        'mnuSwStackerDuplicateMenuItem
        '
        Me.mnuSwStackerDuplicateMenuItem.Index = 4
        Me.mnuSwStackerDuplicateMenuItem.Text = "mnuSwStackerDuplicate"
        '
        'mnuSwStackerQuoteMenuItem
        '
        Me.mnuSwStackerQuoteMenuItem.Index = 5
        Me.mnuSwStackerQuoteMenuItem.Text = "mnuSwStackerQuote"
        '
        'mnuSwStackerClearMenuItem
        '
        Me.mnuSwStackerClearMenuItem.Index = 6
        Me.mnuSwStackerClearMenuItem.Text = "mnuSwStackerClear"
        '
        'mnuSwKinoSelectItem
        '
        Me.mnuSwKinoSelectItem.Index = 6
        Me.mnuSwKinoSelectItem.Text = "mnuSwKinoSelect"
        '
        'mnuChohyoSelectItem
        '
        Me.mnuChohyoSelectItem.Index = 7
        Me.mnuChohyoSelectItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuCheckShiryoItem, Me.mnuMonthShiryoItem, Me.mnuGtHojoShukeihyoOutputItem, Me.mnuKsKanrenItem, Me.mnuKbGraphItem})
        Me.mnuChohyoSelectItem.Text = "mnuChohyoSelect"
        '
        'mnuCheckShiryoItem
        '
        Me.mnuCheckShiryoItem.Index = 0
        Me.mnuCheckShiryoItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuSwCheckListOutputItem, Me.mnuSwFurikaeDenpyoOutputItem, Me.mnuSwNikkeihyoOutputItem})
        Me.mnuCheckShiryoItem.Text = "mnuCheckShiryo"
        '
        'mnuSwCheckListOutputItem
        '
        Me.mnuSwCheckListOutputItem.Index = 0
        Me.mnuSwCheckListOutputItem.Text = "mnuSwCheckListOutput"
        '
        'mnuSwFurikaeDenpyoOutputItem
        '
        Me.mnuSwFurikaeDenpyoOutputItem.Index = 1
        Me.mnuSwFurikaeDenpyoOutputItem.Text = "mnuSwFurikaeDenpyoOutput"
        '
        'mnuSwNikkeihyoOutputItem
        '
        Me.mnuSwNikkeihyoOutputItem.Index = 2
        Me.mnuSwNikkeihyoOutputItem.Text = "mnuSwNikkeihyoOutput"
        '
        'mnuMonthShiryoItem
        '
        Me.mnuMonthShiryoItem.Index = 1
        Me.mnuMonthShiryoItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuGtShiwakeNikkichoOutputItem, Me.mnuGtMotochoOutputItem, Me.mnuGtHojoMotochoOutputItem, Me.mnuGtShisanhyoOutputItem, Me.mnuGtNikiHikakuShisanhyoOutputItem, Me.mnuGtRengetsuSonekiOutputItem, Me.mnuGtSuitochoOutputItem})
        Me.mnuMonthShiryoItem.Text = "mnuMonthShiryo"
        '
        'mnuGtShiwakeNikkichoOutputItem
        '
        Me.mnuGtShiwakeNikkichoOutputItem.Index = 0
        Me.mnuGtShiwakeNikkichoOutputItem.Text = "mnuGtShiwakeNikkichoOutput"
        '
        'mnuGtMotochoOutputItem
        '
        Me.mnuGtMotochoOutputItem.Index = 1
        Me.mnuGtMotochoOutputItem.Text = "mnuGtMotochoOutput"
        '
        'mnuGtHojoMotochoOutputItem
        '
        Me.mnuGtHojoMotochoOutputItem.Index = 2
        Me.mnuGtHojoMotochoOutputItem.Text = "mnuGtHojoMotochoOutput"
        '
        'mnuGtShisanhyoOutputItem
        '
        Me.mnuGtShisanhyoOutputItem.Index = 3
        Me.mnuGtShisanhyoOutputItem.Text = "mnuGtShisanhyoOutput"
        '
        'mnuGtNikiHikakuShisanhyoOutputItem
        '
        Me.mnuGtNikiHikakuShisanhyoOutputItem.Index = 4
        Me.mnuGtNikiHikakuShisanhyoOutputItem.Text = "mnuGtNikiHikakuShisanhyoOutput"
        '
        'mnuGtRengetsuSonekiOutputItem
        '
        Me.mnuGtRengetsuSonekiOutputItem.Index = 5
        Me.mnuGtRengetsuSonekiOutputItem.Text = "mnuGtRengetsuSonekiOutput"
        '
        'mnuGtSuitochoOutputItem
        '
        Me.mnuGtSuitochoOutputItem.Index = 6
        Me.mnuGtSuitochoOutputItem.Text = "mnuGtSuitochoOutput"
        '
        'mnuGtHojoShukeihyoOutputItem
        '
        Me.mnuGtHojoShukeihyoOutputItem.Index = 2
        Me.mnuGtHojoShukeihyoOutputItem.Text = "mnuGtHojoShukeihyoOutput"
        '
        'mnuKsKanrenItem
        '
        Me.mnuKsKanrenItem.Index = 3
        Me.mnuKsKanrenItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuKsKessanshoOutputItem, Me.mnuKsHikakuKessanshoOutputItem, Me.mnuKsSankiHikakuSonekiOutputItem})
        Me.mnuKsKanrenItem.Text = "mnuKsKanren"
        '
        'mnuKsKessanshoOutputItem
        '
        Me.mnuKsKessanshoOutputItem.Index = 0
        Me.mnuKsKessanshoOutputItem.Text = "mnuKsKessanshoOutput"
        '
        'mnuKsHikakuKessanshoOutputItem
        '
        Me.mnuKsHikakuKessanshoOutputItem.Index = 1
        Me.mnuKsHikakuKessanshoOutputItem.Text = "mnuKsHikakuKessanshoOutput"
        '
        'mnuKsSankiHikakuSonekiOutputItem
        '
        Me.mnuKsSankiHikakuSonekiOutputItem.Index = 2
        Me.mnuKsSankiHikakuSonekiOutputItem.Text = "mnuKsSankiHikakuSonekiOutput"
        '
        'mnuKbGraphItem
        '
        Me.mnuKbGraphItem.Index = 4
        Me.mnuKbGraphItem.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuKbHikakuSonekiGraphItem, Me.mnuKbGyosekiSuiiGraphItem, Me.mnuKbBsPlGraphItem, Me.mnuKbSankiHikakuTaishakuGraphItem, Me.mnuKbSankiHikakuSonekiGraphItem, Me.mnuKbZChartGraphItem, Me.mnuKbSankiTsukiBetuGraphItem, Me.mnuKbGokiHikakuGraphItem})
        Me.mnuKbGraphItem.Text = "mnuKbGraph"
        '
        'mnuKbHikakuSonekiGraphItem
        '
        Me.mnuKbHikakuSonekiGraphItem.Index = 0
        Me.mnuKbHikakuSonekiGraphItem.Text = "mnuKbHikakuSonekiGraph"
        '
        'mnuKbGyosekiSuiiGraphItem
        '
        Me.mnuKbGyosekiSuiiGraphItem.Index = 1
        Me.mnuKbGyosekiSuiiGraphItem.Text = "mnuKbGyosekiSuiiGraph"
        '
        'mnuKbBsPlGraphItem
        '
        Me.mnuKbBsPlGraphItem.Index = 2
        Me.mnuKbBsPlGraphItem.Text = "mnuKbBsPlGraph"
        '
        'mnuKbSankiHikakuTaishakuGraphItem
        '
        Me.mnuKbSankiHikakuTaishakuGraphItem.Index = 3
        Me.mnuKbSankiHikakuTaishakuGraphItem.Text = "mnuKbSankiHikakuTaishakuGraph"
        '
        'mnuKbSankiHikakuSonekiGraphItem
        '
        Me.mnuKbSankiHikakuSonekiGraphItem.Index = 4
        Me.mnuKbSankiHikakuSonekiGraphItem.Text = "mnuKbSankiHikakuSonekiGraph"
        '
        'mnuKbZChartGraphItem
        '
        Me.mnuKbZChartGraphItem.Index = 5
        Me.mnuKbZChartGraphItem.Text = "mnuKbZChartGraph"
        '
        'mnuKbSankiTsukiBetuGraphItem
        '
        Me.mnuKbSankiTsukiBetuGraphItem.Index = 6
        Me.mnuKbSankiTsukiBetuGraphItem.Text = "mnuKbSankiTsukiBetuGraph"
        '
        'mnuKbGokiHikakuGraphItem
        '
        Me.mnuKbGokiHikakuGraphItem.Index = 7
        Me.mnuKbGokiHikakuGraphItem.Text = "mnuKbGokiHikakuGraph"
        '
        'mnuSwKinoListMenuItem
        '
        Me.mnuSwKinoListMenuItem.Index = 8
        Me.mnuSwKinoListMenuItem.Text = "mnuSwKinoListMenu"
        '
        'ZaiFwShiwakeMenu
        '
        Me.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuDisplayItem, Me.mnuKaikeiCheckItem, Me.mnuTorokuTeiseiItem, Me.mnuInputModeSelectItem, Me.mnuInputItemSelectItem, Me.mnuSwOtherFunctionsMenuItem, Me.mnuSwKinoSelectItem, Me.mnuChohyoSelectItem, Me.mnuSwKinoListMenuItem})

    End Sub

    Friend WithEvents mnuDisplayItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKcGokeiZandaka1Item As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSwNikkichoInputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSwMotochoInputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSwRenzokuSearchItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKaikeiCheckItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKcShohizeiErrorCheckItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKcShohizeiUchiwakeCheckItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKcShiwakeErrorCheckItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKcGokeiZandaka2Item As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKcNikiHikakuShisanDogetsuItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKcNikiHikakuShisanKimatsuItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKcKamokuZandakaRengetsuItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKcYosanhiRengetsuItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKcYosanJissekiHikakuItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTorokuTeiseiItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMsKanjoKamokuInputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMsHojoKamokuInputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMsTekiyoInputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMsShiwakeJishoInputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMsKazeiKubunSortSetteiItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMsKakuninMarkInputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuInputModeSelectItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSwZaimu2InputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSwSuitochoInputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSwFukugoInputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuInputItemSelectItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuShiwakeMaisuItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSwKinoSelectItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuChohyoSelectItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCheckShiryoItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSwCheckListOutputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSwFurikaeDenpyoOutputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSwNikkeihyoOutputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMonthShiryoItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuGtShiwakeNikkichoOutputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuGtMotochoOutputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuGtHojoMotochoOutputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuGtShisanhyoOutputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuGtNikiHikakuShisanhyoOutputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuGtRengetsuSonekiOutputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuGtHojoShukeihyoOutputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKsKanrenItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKsKessanshoOutputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKsHikakuKessanshoOutputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKsSankiHikakuSonekiOutputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKbGraphItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKbHikakuSonekiGraphItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKbGyosekiSuiiGraphItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKbBsPlGraphItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKbSankiHikakuTaishakuGraphItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKbSankiHikakuSonekiGraphItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKbZChartGraphItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKbSankiTsukiBetuGraphItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKbGokiHikakuGraphItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKcHibetsushukeiItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuKcKamokubetsuRengetsuShukeiItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuGtSuitochoOutputItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSwKinoListMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSwOtherFunctionsMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSepalet1Item As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSwInvoiceKeikasochiMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSepalet2Item As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSwStackerDuplicateMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSwStackerQuoteMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSwStackerClearMenuItem As System.Windows.Forms.MenuItem
End Class
