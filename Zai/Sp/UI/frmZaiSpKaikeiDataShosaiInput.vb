' Declares the detail-input form's part of a partial class that derives from frmZaiFwFormBase: its
' label, button, text-editor, multi-row sheet, layout and guide control fields, fixed settings,
' private state, constructor and Dispose override. The constants hold function-key captions, grid
' and guide-column sizes, row-move direction values and message identifier strings. The state
' fields hold input, export-instruction and code-setting objects, load and sheet flags, and
' per-guide DataSet arrays. Control wiring starts in the constructor through InitializeComponent,
' and teardown goes through Dispose, which releases components before the base class.
Option Strict On
Option Explicit On
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports GrapeCity.FormulaEngine
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports GrapeCity.Win.Input
Imports Enumerable = System.Linq.Enumerable
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class frmZaiSpKaikeiDataShosaiInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so handler methods can attach with Handles clauses, and assigning a new
    ''' instance to a field moves those handlers onto it.
    ''' </summary>
    Private WithEvents lblDataKbnName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents lblKessanShiwakeName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents btnDataKbnSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Private WithEvents btnTop As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Private WithEvents txtFileNameShitei As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Private WithEvents btnBottom As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Private WithEvents lblHyodaiNo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Friend rather than Private, so code elsewhere in the same assembly can reach this editor and
    ''' the four guide fields below.
    ''' </summary>
    Friend WithEvents txtHyodaiName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Private WithEvents dgdKaikeiDataShosai As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Private WithEvents lblMeisaiGokeiName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents uclHyodai As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclDataKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclKessanShiwake As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclMeisaiGokeiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclDataKbnSettei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclFileNameShitei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents guiZengetsuKbn As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwGuideBase
    Friend WithEvents guiTsukisu As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwGuideBase
    Friend WithEvents guiNendoKbn As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwGuideBase
    Friend WithEvents guiDataType As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwGuideBase

#Region "定数"
    Private Const GridFixRowCount As Integer = 36
    Private Const TsukiShitei As Integer = 1

    Private Const F6KeyText As String = "行追加"
    Private Const F7KeyText As String = "行挿入"
    Private Const F8KeyText As String = "行削除"
    Private Const SF2KeyText As String = "案内前進"
    Private Const SF3KeyText As String = "案内後退"
    Private Const SF8KeyText As String = "行複写"

    Private Const GuideColumnWidthCode As Integer = 40
    Private Const GuideColumnWidthName As Integer = 203

    '行移動の定数
    Private Const MoveUp As Integer = 1
    Private Const MoveDown As Integer = 2

    Private Const MsgHyodaiName As String = "Zai_Con_KaikeiDataShosaiHyodaiName"
    Private Const MsgDelete As String = "Zai_Con_Delete"

    Private Const ErrMsgFileName As String = "Zai_Err_KaikeiDataShosaiInputFileName"
    Private Const ErrMsgDuplicationFileName As String = "Zai_Err_KaikeiDataShosaiDuplicationFileName"
    Private Const ErrMsgOutUseFileName As String = "Zai_Err_KaikeiDataShosaiOutUseFileName"
    Private Const ErrMsgDataShubetsu As String = "Zai_Err_KaikeiDataShosaiDataShubetsu"
    Private Const ErrMsgBumonCode As String = "Zai_Err_KaikeiDataShosaiInputBumonCode"
    Private Const ErrMsgNendoKbn As String = "Zai_Err_KaikeiDataShosaiNendoKbn"
    Private Const ErrMsgTsukisu As String = "Zai_Err_KaikeiDataShosaiInputTsukisu"
    Private Const ErrMsgTsukisuMismatch As String = "Zai_Err_KaikeiDataShosaiTsukisu"

    Private Const TsukiSu12And13 As Integer = 15
#End Region

#Region "プロパティ"
    Private shosaiInputData As ZaiSpKaikeiDataShosaiInputResultData
    Private m_ShosaiInputHolder As ZaiSpKaikeiDataShosaiInputHolder
    Private kaikeiDataExportShiji As ZaiKaikeiDataExportShijiData
    Private kaikeiDataExportShijiShosai As ZaiKaikeiDataExportShijiShosaiData
    Private codeKubunSettei As ZaiSpCodeKbnSetteiHolder
    ''' <summary>
    ''' Boolean fields start False, so this flag stays False until code sets it.
    ''' </summary>
    Private isCompletedFormLoad As Boolean
    Private isSheetControl As Boolean
    ''' <summary>
    ''' In VB the bound is the upper index, so New DataSet(3) {} makes four slots (0 to 3), each
    ''' Nothing until filled.
    ''' </summary>
    Private guideDataTypeDs As DataSet() = New DataSet(3) {}
    Private guideNendoKbnDs As DataSet() = New DataSet(3) {}
    ''' <summary>
    ''' Upper bound 1 gives two slots, indexes 0 and 1.
    ''' </summary>
    Private guideTsukisuDs As DataSet() = New DataSet(1) {}
    ''' <summary>
    ''' Unlike the arrays above, this single DataSet stays Nothing until it is assigned.
    ''' </summary>
    Private guideZengetsuKubunDs As DataSet
    Private guideDataType As String = String.Empty
    Private guideNendoKbn As String = String.Empty
#End Region

    ''' <summary>
    ''' InitializeComponent runs first, so the control fields are set before any other code in this
    ''' form uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call, and components can be Nothing when
        ' no container was created, so both are checked.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Called whether or not disposing is True, so the base form always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
