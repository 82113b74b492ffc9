' Designer-side part of a settings form: the constructor builds the controls, Dispose releases the
' designer's component container, and the WithEvents fields hold the panels, group boxes, radio
' buttons, check editors, numeric editors, labels and a multi-threshold slider editor that make up
' the screen. Because the fields are declared WithEvents, any Handles clause in the class binds to
' whichever control instance is currently stored in the field. The form also keeps two Boolean
' flags and a ZaiFintechInfoData reference, none of which this part reads or writes after
' declaring them.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZaiMsFintechSetting
    Inherits Fw.UI.frmZaiFwFormBase


#Region "メンバ変数"

    ''' <summary>排他の有無</summary>
    Private hasExclusion As Boolean = False
    ''' <summary>
    ''' Starts False like hasExclusion, so a newly constructed form carries no set flag until other
    ''' code in the class assigns one.
    ''' </summary>
    Private hasErrorExclusion As Boolean = False

#End Region

#Region "メンバ変数(非表示項目値)"

    ''' <summary>紐付きデータ保持用</summary>
    Private fintechData As ZaiFintechInfoData


#End Region

    ''' <summary>
    ''' InitializeComponent must run before anything touches the control fields; until it does,
    ''' every WithEvents field below is Nothing, and any Handles-bound handler stays unattached.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'メイン フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing when no container-owned component was created, hence the
        ' check. When disposing is False the call comes from finalization, so managed components
        ' are left alone and only the base cleanup below runs.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the base form always releases its own resources, even when the
        ' container was skipped.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared Friend, so code elsewhere in the same assembly can reach these controls. Assigning
    ''' a new instance to a field moves its Handles-bound event wiring to that instance.
    ''' </summary>
    Friend WithEvents pnlKikanFromDefault As JalnorexPanel
    Friend WithEvents optKikanFromDefaultKbn0 As JalnorexRadioButton
    Friend WithEvents optKikanFromDefaultKbn1 As JalnorexRadioButton
    Friend WithEvents pnlKikanToDefault As JalnorexPanel
    Friend WithEvents lblKikanToDefault As ZaiFwEqualLayoutWithColon
    Friend WithEvents optKikanToDefaultKbn0 As JalnorexRadioButton
    Friend WithEvents optKikanToDefaultKbn1 As JalnorexRadioButton
    Friend WithEvents lblKikanFromDefault As ZaiFwEqualLayoutWithColon
    ''' <summary>
    ''' Group boxes such as this one sit beside the panels in the declarations, and each panel field
    ''' is declared together with a layout label and its radio buttons.
    ''' </summary>
    Friend WithEvents gpbInputAreaSetting As JalnorexGroupBox
    Friend WithEvents pnlShohizeiFocus As JalnorexPanel
    Friend WithEvents lblShohizeiFocus As ZaiFwEqualLayoutWithColon
    Friend WithEvents optShohizeiFocus0 As JalnorexRadioButton
    Friend WithEvents optShohizeiFocus1 As JalnorexRadioButton
    Friend WithEvents pnlGuideDisplay As JalnorexPanel
    Friend WithEvents lblGuideDisplay As ZaiFwEqualLayoutWithColon
    Friend WithEvents optGuideDisplayKbn0 As JalnorexRadioButton
    Friend WithEvents optGuideDisplayKbn1 As JalnorexRadioButton
    Friend WithEvents gpbCreditDate As JalnorexGroupBox
    Friend WithEvents pnlCreditDate As JalnorexPanel
    Friend WithEvents lblCreditDate As ZaiFwEqualLayoutWithColon
    Friend WithEvents optCreditDateKbn0 As JalnorexRadioButton
    Friend WithEvents optCreditDateKbn1 As JalnorexRadioButton
    Friend WithEvents gpbKomonsakiLocalFolder As JalnorexGroupBox
    Friend WithEvents pnlKomonsakiLocalFolder As JalnorexPanel
    Friend WithEvents lblKomonsakiLocalFolder As ZaiFwEqualLayoutWithColon
    Friend WithEvents optKomonsakiLocalFolder0 As JalnorexRadioButton
    Friend WithEvents pnlImageLock As JalnorexPanel
    Friend WithEvents lblImageLock As ZaiFwEqualLayoutWithColon
    Friend WithEvents optImageLock0 As JalnorexRadioButton
    Friend WithEvents optImageLock1 As JalnorexRadioButton
    Friend WithEvents lblImageLockComment As JalnorexLabel
    Friend WithEvents pnlTekiyoSetItem As JalnorexPanel
    Friend WithEvents lblTekiyoSetItem As ZaiFwEqualLayoutWithColon
    Friend WithEvents optTekiyoSetItem0 As JalnorexRadioButton
    Friend WithEvents optTekiyoSetItem1 As JalnorexRadioButton
    Friend WithEvents gpbSmartStrage As JalnorexGroupBox
    Friend WithEvents pnlStrageOrder As JalnorexPanel
    Friend WithEvents lblStrageOrder As ZaiFwEqualLayoutWithColon
    Friend WithEvents optStrageOrder0 As JalnorexRadioButton
    Friend WithEvents optStrageOrder1 As JalnorexRadioButton
    Friend WithEvents gpbSuitocho As JalnorexGroupBox
    Friend WithEvents pnlNameMatchThresholds As JalnorexPanel
    ''' <summary>
    ''' Four labels with suffixes 1 to 4 follow. They are matched by the "Per" labels, the numeric
    ''' editors and the transparent labels further down, so adding or removing one threshold level
    ''' means touching each of these sets together.
    ''' </summary>
    Friend WithEvents lblNameMatchThreshold4Circle As JalnorexLabel
    Friend WithEvents lblNameMatchThreshold3Circle As JalnorexLabel
    Friend WithEvents lblNameMatchThreshold2Circle As JalnorexLabel
    Friend WithEvents lblNameMatchThreshold1Circle As JalnorexLabel
    Friend WithEvents lblNameMatchThresholds As ZaiFwEqualLayoutWithColon
    ''' <summary>
    ''' A single slider editor type declared alongside the four numeric threshold editors. This part
    ''' defines no link between their values; any syncing has to be done by handlers.
    ''' </summary>
    Friend WithEvents mtsNameMatchThresholds As ZaiMsMultiThresholdSliderEditor
    Friend WithEvents pnlUseNameMatch As JalnorexPanel
    Friend WithEvents lblNameMatchKbn As ZaiFwEqualLayoutWithColon
    Friend WithEvents optNameMatchKbn0 As JalnorexRadioButton
    Friend WithEvents optNameMatchKbn1 As JalnorexRadioButton
    Friend WithEvents lblNameMatchThreshold4Per As JalnorexLabel
    Friend WithEvents lblNameMatchThreshold3Per As JalnorexLabel
    Friend WithEvents lblNameMatchThreshold2Per As JalnorexLabel
    Friend WithEvents lblNameMatchThreshold1Per As JalnorexLabel
    Friend WithEvents txtNameMatchThreshold4 As JalnorexNumericEditor
    Friend WithEvents txtNameMatchThreshold3 As JalnorexNumericEditor
    Friend WithEvents lblNameMatchThreshold4 As ZaiFwEqualLayoutWithColon
    Friend WithEvents lblNameMatchThreshold3 As ZaiFwEqualLayoutWithColon
    Friend WithEvents txtNameMatchThreshold2 As JalnorexNumericEditor
    Friend WithEvents lblNameMatchThreshold2 As ZaiFwEqualLayoutWithColon
    Friend WithEvents lblNameMatchThreshold1 As ZaiFwEqualLayoutWithColon
    Friend WithEvents txtNameMatchThreshold1 As JalnorexNumericEditor
    Friend WithEvents crlNameMatchThreshold4 As JalnorexTransparentLabel
    Friend WithEvents crlNameMatchThreshold3 As JalnorexTransparentLabel
    Friend WithEvents crlNameMatchThreshold2 As JalnorexTransparentLabel
    Friend WithEvents crlNameMatchThreshold1 As JalnorexTransparentLabel
    ''' <summary>
    ''' Check editors appear in this list in addition to the radio buttons, so on/off options here
    ''' are held by JalnorexCheckEditor instances rather than by radio pairs.
    ''' </summary>
    Friend WithEvents chkUseNameMatch As JalnorexCheckEditor
    Friend WithEvents pnlSuitochoDenpyoNumbering As JalnorexPanel
    Friend WithEvents lblSuitochoDenpyoNumbering As ZaiFwEqualLayoutWithColon
    Friend WithEvents optSuitochoDenpyoNumbering0 As JalnorexRadioButton
    Friend WithEvents optSuitochoDenpyoNumbering1 As JalnorexRadioButton
    Friend WithEvents chkUseNameMatchTekiyo As JalnorexCheckEditor
    Friend WithEvents pnlNameMatchTekiyoThreshold As JalnorexPanel
    Friend WithEvents lblNameMatchTekiyoThresholdPer As JalnorexLabel
    ''' <summary>
    ''' Written with the Fw.UI prefix, while other fields use the bare name
    ''' ZaiFwEqualLayoutWithColon. Both forms name the same label type as long as the imports
    ''' resolve it.
    ''' </summary>
    Friend WithEvents lblNameMatchTekiyoThreshold As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtNameMatchTekiyoThreshold As JalnorexNumericEditor
    Friend WithEvents btnDetail As JalnorexButton
    Friend WithEvents lblNameMatchTekiyo As Fw.UI.ZaiFwEqualLayoutWithColon
    ''' <summary>
    ''' Qualified as Framework.UI.JalnorexPanel, while most panels use the unqualified JalnorexPanel
    ''' brought in by the Imports at the top.
    ''' </summary>
    Friend WithEvents pnlBorder As Framework.UI.JalnorexPanel
    Friend WithEvents pnlNameMatchKbn As Framework.UI.JalnorexPanel
    Friend WithEvents chkNameMatchForUnUsedSummary As JalnorexCheckEditor
    Friend WithEvents chkUnIdentifiedNotNameMatch As JalnorexCheckEditor
    ''' <summary>
    ''' Last of the control fields. Any new control added in the designer gets its own WithEvents
    ''' field here.
    ''' </summary>
    Friend WithEvents chkUnKamokuSelectJiMapDivert As JalnorexCheckEditor

End Class
