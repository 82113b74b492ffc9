' Designer-generated part of a print-instruction form built on frmZaiFwPrintShijiBase. It declares
' the controls for an alternative search: two option buttons and month/day numeric editors with
' labels for a from–to date range. It also holds the basic-info and account-item data, a
' month-count calculation gateway, and the previous from/to months used when checking the range.
' The constructor builds the controls, and Dispose releases the designer's component container
' before handing off to the base form.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Report.Engine

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZaiSpDenshiChoboHistoryOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The "to" side of the range has only a month editor, while the "from" side has both month and
    ''' day editors.
    ''' </summary>
    Friend WithEvents lblOtherSearchToMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtOtherSearchToMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblOtherSearchFromDay As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtOtherSearchFromDay As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblOtherSearchFromMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtOtherSearchFromMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblOtherSearchFromToDate As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    ''' <summary>
    ''' WithEvents lets event handlers attach to these option buttons through Handles clauses.
    ''' </summary>
    Friend WithEvents optOtherSearch1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOtherSearch0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton

#Region "変数"
    '基本情報データビュークラス
    Private basicInfoData As ZaiBasicInfoData
    '勘定科目データビュークラス
    Private kanjoKamokuData As ZaiKanjoKamokuData
    '月数計算ロジック
    Private TsukisuCalcLogicGW As New ZaiFwTsukisuCalcLogicGW
    '処理前の開始月(終了月チェック処理に使用)
    Private beforeFromTsuki As Int32
    '処理前の終了月(開始月チェック処理に使用)
    Private beforeToTsuki As Int32

#End Region

    ''' <summary>
    ''' InitializeComponent creates and lays out the declared controls, so it must run before
    ''' anything uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when no container-owned components exist; disposing is False on
        ' finalizer calls, when managed objects must be left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form disposes its own resources after this form's components are released.
        MyBase.Dispose(disposing)
    End Sub

End Class
