' Declares part of a form class derived from frmZaiFw2HyojiShijiBase: a few instance flags, a
' constructor that builds the designer controls, disposal of the designer component container, and
' WithEvents fields for the controls. Event handlers elsewhere in the partial class can bind to
' these fields.
Imports GrapeCity.Win.MultiRow
Imports jalnorex.Ixvorio.framework.UI
Imports jalnorex.Ixvorio.framework.Library
Imports jalnorex.Ixvorio.Framework.Report
Imports jalnorex.Ixvorio.Framework.Data
Imports jalnorex.Ixvorio.Framework.UI.UI.RptKihonDate
Imports jalnorex.Ixvorio.framework.UI.UI.RptKihonDate.frmRptKihonDate
Imports jalnorex.Ixvorio.Zai.Fw.UI
Imports jalnorex.Ixvorio.Zai.Fw2.UI
Imports jalnorex.Ixvorio.Zai.Sw.Data
Imports jalnorex.Ixvorio.Zai.Fw2.Data
Imports jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwNikkichoHyojiShiji
Imports jalnorex.Ixvorio.Zai.Fw.Data
Imports jalnorex.Ixvorio.Zai.Fw
Imports jalnorex.Ixvorio.zai.Fw.ZaiRptCrystalReport
Imports jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeGuide
Imports jalnorex.Ixvorio.Framework.Attribute
Imports jalnorex.Ixvorio.framework.UI.UI.RptKihonDate.ucoRptKihonDate

Partial Public Class frmZaiSwNikkichoHyojiShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw2.UI.frmZaiFw2HyojiShijiBase

#Region "クラス変数"
    ''' <summary>
    ''' Public flags with their starting values; other code may set them before or after the form is
    ''' shown.
    ''' </summary>
    Public isChagePattern As Boolean = True
    Public isAiteKamoku As Boolean = False
    ''' <summary>
    ''' Parsed with the current culture each time an instance is created.
    ''' </summary>
    Private errDate As Date = Date.Parse("1900/01/01")
    Private isDataModified As Boolean = False
    Private m_HasOptionLicenceVer27 As Boolean = False
#End Region

    ''' <summary>
    ''' InitializeComponent creates and assigns the control fields below, so any code that reads
    ''' them before this call gets Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Managed components are disposed only when disposing is True, that is, on an explicit Dispose
    ''' rather than finalization. The base call comes last so the base class can finish its own
    ''' cleanup.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region " Protected Friend Properties "
    ''' <summary>
    ''' Because these are WithEvents fields, assigning a new control moves any Handles-bound event
    ''' handlers to that control.
    ''' </summary>
    Protected Friend WithEvents gpbSort As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Protected Friend WithEvents uclSortNumberKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents pnlSortNumberKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel

    Protected Friend WithEvents uclDisdlayKamokuCode As ZaiFwKamokuIDTextEditor

    Protected Friend WithEvents lblHyojiName As JalnorexLabel

    Protected Friend WithEvents uclDisdlayKamoku As ZaiFwEqualLayoutWithColon

    Protected Friend WithEvents gbShiborikomi4 As JalnorexGroupBox

    Protected Friend WithEvents uclImportShiwake As ZaiFwEqualLayoutWithColon

    Protected Friend WithEvents uclKeigenZeiBackColor As ZaiFwEqualLayoutWithColon

    Protected Friend WithEvents uclKeigenZeiColorDisplayKbn As ZaiFwEqualLayoutWithColon

    Protected Friend WithEvents uclBackColor As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclColorSeikyuKbn As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclColorKazeiKbn As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclColorZeiritsuKbn As ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclColorInputKbn As ZaiFwEqualLayoutWithColon
    ''' <summary>
    ''' Public rather than Protected Friend, so code outside the form's assembly can reach it.
    ''' </summary>
    Public WithEvents FintechImageList As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwFintechImageList
#End Region

End Class
