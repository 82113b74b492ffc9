' Declares the input controls and the per-form state fields for a data-entry form that extends
' frmZaiSwShiwakeInputBase. It also supplies the form's constructor and disposal. The constructor
' delegates all control setup to InitializeComponent. Dispose releases the components container
' before handing off to the base form, so the base class's own cleanup always runs last.
Option Explicit On
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.UI


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZaiSwZaimu2InputBase
    Inherits frmZaiSwShiwakeInputBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets Handles clauses in other partial files of this class attach to these
    ''' controls, and assigning a new instance to a field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents pnlInputArea As Framework.UI.JalnorexPanel
    Friend WithEvents lblDenpyoNumber As Framework.UI.JalnorexLabel
    Friend WithEvents lblKari As Framework.UI.JalnorexLabel
    Friend WithEvents lblDenpyoDateDay As Framework.UI.JalnorexLabel
    Friend WithEvents txtKariKamokuHyojiName As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKariInputKbn As Framework.UI.JalnorexLabel
    Friend WithEvents txtKashiHojoHyojiName As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKingaku As Framework.UI.JalnorexLabel
    Friend WithEvents txtKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKariBumon As Framework.UI.JalnorexLabel
    Friend WithEvents lblTekiyo As Framework.UI.JalnorexLabel
    Friend WithEvents txtDenpyoDateDay As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblDenpyoDateMonth As Framework.UI.JalnorexLabel
    Friend WithEvents txtDenpyoNumber As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKashiInputKbn As Framework.UI.JalnorexLabel

#Region "変数宣言"

    ''' <summary>
    ''' Protected members such as this flag are read and set by derived forms, while the Private
    ''' flags stay inside this class and its partial files.
    ''' </summary>
    Protected m_mRowSheetSizeChanged As Boolean = False
    Private m_isReBindEnable As Boolean = False
    Private tabStopKariZeiritsuKbn As Boolean = False
    Private tabStopKariKazeiKbn As Boolean = False
    Private tabStopKashiZeiritsuKbn As Boolean = False
    Private tabStopKashiKazeiKbn As Boolean = False
    Protected isForwardTabMoveByEnter As Boolean = False
    Private myProgress As JalnorexProgressDialog
    ''' <summary>
    ''' Each of these six Decimal fields starts at zero because none has an initializer.
    ''' </summary>
    Private kariHasseigaku As Decimal
    Private kariKariUkeShohizei As Decimal
    Private kariKariBaraiShohizei As Decimal
    Private kashiHasseigaku As Decimal
    Private kashiKariUkeShohizei As Decimal
    Private kashiKariBaraiShohizei As Decimal
    Protected holderShiwakeListZaimu2 As ZaiMsShiwakeListZaimu2Holder
    Protected jigyoNendoData() As ZaiFw6JigyoNendoData
    ''' <summary>
    ''' Declared as Object and left uninitialized, so it holds Nothing until it is first assigned.
    ''' </summary>
    Private beforeInputKbn As Object
    Private tabStopShohizeiKbn As Boolean
    Protected isClosedEnd As Boolean = False
    Private isSeikyuKbnFocusMode As Boolean = False
    Private _TannitsuShiwakeData As CZaiTannitsuInfoData

    '----------------------------------------------------------------------------------
    ' 以降の変数を使用する場合はPartialを指定して別のVBファイルにて定義すること。
    ' 処理毎にファイルを作成することで以下の変数をわかりやすく管理する。
    '----------------------------------------------------------------------------------

#End Region

    ''' <summary>
    ''' Every control must exist before any handler or derived-class code touches it, so
    ''' InitializeComponent runs first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when no designer component needed a container, and this check
        ' keeps Dispose from failing in that case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
