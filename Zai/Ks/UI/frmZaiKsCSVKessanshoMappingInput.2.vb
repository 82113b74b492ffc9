' Declares the controls and row accessors for one part of the partial class
' frmZaiKsCSVKessanshoMappingInput, which inherits frmZaiFwFormBase. The controls are declared
' WithEvents so the class can bind event handlers to them with Handles clauses. Each of the three
' properties reads the first row of a table reached through resultData.KessanshoResultData, so
' that object must be populated before any property is read.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Utility
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Utility
Imports Jalnorex.Ixvorio.Zai.Ks.Data


Partial Public Class frmZaiKsCSVKessanshoMappingInput
    Inherits frmZaiFwFormBase

    Private WithEvents gpbIndustry As Framework.UI.JalnorexGroupBox
    Private WithEvents cboIndustry As Framework.UI.JalnorexComboEditor
    Private WithEvents lblKamokuTaikei As Framework.UI.JalnorexLabel
    Private WithEvents mstMapping As Framework.UI.JalnorexTabControl
    ''' <summary>
    ''' Infragistics page type that hosts controls shown on every tab of a tab control, unlike the
    ''' per-tab UltraTabPageControl fields below.
    ''' </summary>
    Private WithEvents tscTabSharedControls As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Private WithEvents dgdZaimu As GrapeCity.Win.ElTabelle.WorkBook
    Private WithEvents shtTaishaku As Framework.UI.JalnorexSheetEx
    Private WithEvents shtSoneki As Framework.UI.JalnorexSheetEx
    Private WithEvents shtSeizo As Framework.UI.JalnorexSheetEx
    Private WithEvents shtKabunushi As Framework.UI.JalnorexSheetEx
    Private WithEvents shtChuki As Framework.UI.JalnorexSheetEx
    Private WithEvents lblTreeTitle As Framework.UI.JalnorexLabelForUserControl
    Private WithEvents treTaxonomy As Framework.UI.JalnorexTree
    Private WithEvents gpbTaxonomySearch As Framework.UI.JalnorexGroupBox
    Private WithEvents btnSearch As Framework.UI.JalnorexButton
    Private WithEvents txtSearch As Framework.UI.JalnorexTextEditor
    Private WithEvents gpbKamokuHenshu As Framework.UI.JalnorexGroupBox
    Private WithEvents btnSet As Framework.UI.JalnorexButton
    Private WithEvents tpcTaishaku As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Private WithEvents tpcSoneki As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Private WithEvents tpcChuki As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Private WithEvents tpcKabunushi As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Private WithEvents tpcSeizo As Infragistics.Win.UltraWinTabControl.UltraTabPageControl

#Region "メンバ変数"

    ''' <summary>
    ''' Reads row 0 with no count check, so it relies on M_ZaiBasicInfo holding at least one row.
    ''' Each call walks resultData again, and nothing is cached.
    ''' </summary>
    Private ReadOnly Property BasicInfoRow() As ZaiBasicInfoData.M_ZaiBasicInfoRow
        Get
            Return resultData.KessanshoResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0)
        End Get
    End Property
    ''' <summary>
    ''' Like BasicInfoRow, it takes the first row of M_ZaiKessansho in KessanshoDs and needs that
    ''' table to be non-empty.
    ''' </summary>
    Private ReadOnly Property KessanshoRow() As ZaiKessanshoData.M_ZaiKessanshoRow
        Get
            Return resultData.KessanshoResultData.KessanshoDs.M_ZaiKessansho(0)
        End Get
    End Property

    ''' <summary>
    ''' Reads the first row of M_ZaiOutputStyle in OutputStyleDs and needs at least one row to be
    ''' present.
    ''' </summary>
    Private ReadOnly Property OutputStyleRow() As ZaiOutputStyleData.M_ZaiOutputStyleRow
        Get
            Return resultData.KessanshoResultData.OutputStyleDs.M_ZaiOutputStyle(0)
        End Get
    End Property

#End Region


End Class
