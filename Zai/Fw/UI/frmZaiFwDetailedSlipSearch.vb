' Partial designer half of a detailed slip search form: it declares the form's controls as
' WithEvents fields, holds a slip search object, a tax setting record, a target date and a
' basic-info gateway, and disposes the designer component container. The constructor must run
' InitializeComponent before any control field is used, because until then every control field is
' Nothing. Dispose releases the container only on the explicit path and then always hands off to
' FormBase.
Imports Jalnorex.Ixvorio.Zai.Fw.UI.Common
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.Common

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZaiFwDetailedSlipSearch
    Inherits FormBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these controls WithEvents lets handler methods bind to their events through
    ''' Handles clauses, and it rewires those handlers whenever a field is reassigned.
    ''' </summary>
    Friend WithEvents JalnorexLabel14 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexPanel8 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexPanel9 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexPanel7 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexPanel1 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLabel23 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel48 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexPanel3 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLabel38 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel3 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel4 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents ZaiFwEqualLayoutWithColon1 As ZaiFwEqualLayoutWithColon
    Friend WithEvents ZaiFwEqualLayoutWithColon2 As ZaiFwEqualLayoutWithColon
    Friend WithEvents ZaiFwEqualLayoutWithColon3 As ZaiFwEqualLayoutWithColon
    Friend WithEvents ZaiFwEqualLayoutWithColon4 As ZaiFwEqualLayoutWithColon
    Friend WithEvents ZaiFwEqualLayoutWithColon5 As ZaiFwEqualLayoutWithColon
    Friend WithEvents ZaiFwEqualLayoutWithColon6 As ZaiFwEqualLayoutWithColon
    Friend WithEvents ZaiFwEqualLayoutWithColon7 As ZaiFwEqualLayoutWithColon
    Friend WithEvents ZaiFwEqualLayoutWithColon8 As ZaiFwEqualLayoutWithColon
    Friend WithEvents ZaiFwEqualLayoutWithColon9 As ZaiFwEqualLayoutWithColon
    Friend WithEvents ZaiFwEqualLayoutWithColon10 As ZaiFwEqualLayoutWithColon
    Friend WithEvents ZaiFwEqualLayoutWithColon11 As ZaiFwEqualLayoutWithColon
    Friend WithEvents ZaiFwEqualLayoutWithColon12 As ZaiFwEqualLayoutWithColon
    Friend WithEvents ZaiFwEqualLayoutWithColon13 As ZaiFwEqualLayoutWithColon
    Friend WithEvents JalnorexPictureBox1 As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
    Friend WithEvents JalnorexLabel1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLabel2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbSearch1 As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbSearch2 As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents cboZeiritsuKariKashiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents cboInputKariKashiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents cboBumonKariKashiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents txtTekiyo3 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtTekiyo2 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtTekiyo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Friend WithEvents cboKazeiKariKashiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents cboSeikyuKariKashiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    ''' <summary>
    ''' The optInputKbn buttons and the optNaibuTorihiki buttons share a name prefix per option set.
    ''' Keep a new option in the same naming pattern so its set stays recognisable.
    ''' </summary>
    Friend WithEvents optInputKbnNonSetting As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optInputKbnZeikomi As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optInputKbnZeinuki As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optInputKbnZeigai As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    ''' <summary>
    ''' These two fields use the framework's own composite control types rather than the generic
    ''' Jalnorex editors declared above.
    ''' </summary>
    Friend WithEvents uclNarrowFusen As ZaiFwNarrowClipNote
    Friend WithEvents optNaibuTorihikiOnly As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optNaibuTorihikiNashi As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optNaibuTorihikiFukumu As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclZeiritsuKbn As ZaiFwZeiRitsuKbnComboEditor

    '<Jalnorex_0181> sta
    Private m_SlipSearch As ZaiFwSlipSearch
    ''' <summary>
    ''' The nested ShohizeiInfo type holds the tax setting record. The field starts as the type's
    ''' default until it is assigned.
    ''' </summary>
    Private shohizeiSetting As ZaiShohizeiSetting.ShohizeiInfo
    '<Jalnorex_0181> end
    Private _TargetDate As Date = Nothing
    ''' <summary>
    ''' The New initializer runs when the form is constructed, before the constructor body calls
    ''' InitializeComponent, so each form instance owns its own gateway.
    ''' </summary>
    Private ZaiBasicInfoGW As New ZaiFwBasicInfoLogicGW

    ''' <summary>
    ''' This is the only constructor shown, and it builds the designer controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only on an explicit Dispose call. The Nothing test covers a
        ' form whose designer added nothing to the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This call runs on both paths, so FormBase and the underlying form can release their own
        ' resources even when the component container was skipped.
        MyBase.Dispose(disposing)
    End Sub

End Class
