' Declares the state and the WithEvents controls of a partial form class that inherits
' frmZaiSwZaimu2InputBase, together with its constructor and Dispose override. Field initializers
' run before the constructor body, so every instance gets its own DataColumns, serial-number list,
' logic gateway object and ID properties preset to -1. The constructor then calls
' InitializeComponent before any other work. Dispose releases the components container, then
' always hands off to the base class.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZaiSwMotochoInput
    Inherits frmZaiSwZaimu2InputBase

    ''' <summary>
    ''' 取引種別_損益勘定未成工事
    ''' </summary>
    ''' <remarks></remarks>
    Const ShubetsuSonekiKanjoMiseiKoji As Integer = 13

    ''' <summary>
    ''' 取引種別_仮受消費税区分
    ''' </summary>
    ''' <remarks></remarks>
    Const ShubetsuKariUkeShohizei As Integer = 15

    ''' <summary>
    ''' Declared without an initializer, so it stays Nothing until something assigns it; any read
    ''' before that must handle Nothing.
    ''' </summary>
    Private m_MotochoResultData As CZaiMotochoResultData

    ''' <summary>
    ''' Holds tax-rate rows as a List, starting as Nothing rather than an empty list, so callers
    ''' cannot assume Count is available.
    ''' </summary>
    Private m_KeigenZeiritsuData As List(Of ZaiZeiritsuData.M_ZaiZeiritsuRow)

    ''' <summary>
    ''' Starts as True for each new form instance.
    ''' </summary>
    Private isCloseAt As Boolean = True

    ''' <summary>
    ''' A fresh Integer column named TannitsuIndex is created per form. A DataColumn can belong to
    ''' only one DataTable at a time, so adding this same object to a second table while it is still
    ''' in the first throws.
    ''' </summary>
    Private indexColumn As New DataColumn("TannitsuIndex", GetType(Integer))

    ''' <summary>
    ''' 表示区分カラム
    ''' </summary>
    Private dispColumn As New DataColumn("DispKbn", GetType(Integer))
    ''' <summary>
    ''' 変更対象連番
    ''' </summary>
    Private modifiedSerialNumber As New List(Of Integer)

    ''' <summary>
    ''' Starts as False for each new form instance.
    ''' </summary>
    Private isItemHelpMode As Boolean = False
    ''' <summary>
    ''' Like the other reference fields without an initializer, this is Nothing until assigned.
    ''' </summary>
    Private m_outputStyleData As ZaiOutputStyleData

    ''' <summary>
    ''' A DataView only filters and sorts a DataTable's rows, so whatever this view is bound to
    ''' keeps owning the data.
    ''' </summary>
    Private m_shiwakeDataView As DataView

    ''' <summary>
    ''' 科目内部ID
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property ChoboKamokuNaibuID As Integer = -1

    ''' <summary>
    ''' 補助内部ID
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property ChoboHojoNaibuID As Integer = -1

    ''' <summary>
    ''' 部門内部ID
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property ChoboBumonNaibuID As Integer = -1

    ''' <summary>
    ''' 挿入位置
    ''' </summary>
    '''後へ挿入：True
    '''前へ挿入：False
    ''' <remarks></remarks>
    Private isInsertPositionAfter As Boolean = False

    ''' <summary>
    ''' Starts as Nothing, not an empty string, so comparisons against it should allow for Nothing.
    ''' </summary>
    Private _ChoboKamokuKariKashiKbn As String

    ' REQT1503-136 対応 START --- 

    Private gwMotochoLogic As ZaiGtMotochoLogicGW = New ZaiGtMotochoLogicGW()
    ''' <summary>
    ''' Declared without an initializer and starts as Nothing, while the gateway on the line above
    ''' is created immediately with the form.
    ''' </summary>
    Private motoZanReCalcData As ZaiGtMotoZanReCalcData

    ''' <summary>
    ''' Starts as Nothing until a holder object is assigned.
    ''' </summary>
    Private backupDataHolder As ZaiSwMotochoInputHolder

    ' REQT1503-136 対応 END --- 

    Public Sub New()
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the container throws.
        Try
            ' AndAlso short-circuits, so components is only touched on an explicit Dispose call
            ' (disposing True) and never when it is Nothing. On the finalizer path, with disposing
            ' False, other managed objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs last in every case so the base class can release its own resources after this
            ' class's container.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class attach to the control's events through Handles
    ''' clauses, and those handlers are rebound whenever the field is reassigned.
    ''' </summary>
    Friend WithEvents dgdMotochoList As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents lblKazeiKbnHyojiName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromDenpyoMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblToDenpyoMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblToMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromToMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclDenpyoDate As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblBumonName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblBumonCode As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclBumon As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblHyphen As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKamokuHyojiName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblHojoCode As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKamokuCode As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents btnBack As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    ''' <summary>
    ''' Typed with a fully qualified name from a namespace that none of the Imports at the top bring
    ''' in.
    ''' </summary>
    Friend WithEvents ZaiFw2ShoriSettei1 As Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ShoriSettei
    ''' <summary>
    ''' Typed as the filter panel class from the Fw.UI namespace; the filter controls declared below
    ''' share that namespace.
    ''' </summary>
    Friend WithEvents pnlFilter As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterPanel
    ''' <summary>
    ''' Twenty-one filter controls numbered 01 to 21 follow, declared out of numeric order, so code
    ''' that walks them must go by name, not by position here.
    ''' </summary>
    Friend WithEvents uclFilter05 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter04 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter01 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter03 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter02 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter06 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter07 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter08 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter09 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter16 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter17 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter18 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl
    ''' <summary>
    ''' The Ji and Aite labels sit between filter controls 18 and 10 in this list.
    ''' </summary>
    Friend WithEvents lblFilterJi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFilterAite As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclFilter10 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter11 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter12 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter13 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter14 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter15 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter19 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter20 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl
    Friend WithEvents uclFilter21 As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeFilterControl
    ''' <summary>
    ''' The clear and apply filter buttons are the last controls declared.
    ''' </summary>
    Friend WithEvents btnFilterClear As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnFilter As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
End Class
