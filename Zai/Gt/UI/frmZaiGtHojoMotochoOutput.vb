' Declares the controls, constants and fields of a print-instruction form built on
' frmZaiFwPrintShijiBase, whose base supplies the shared print workflow. Its settings cover an
' output choice, a from/to month range, a closing-entries choice and an output-subject group. Each
' paper-kind code constant has a report-name constant with the same suffix. Fields hold the chosen
' output style, a printing flag and the report list master.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library.CSV
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Report.Library
Imports Jalnorex.Ixvorio.Framework.UI.Grid
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.Grid
Imports Jalnorex.Ixvorio.Zai.Fw.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Validation
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Framework.Common.UI.Grid
Partial Public Class frmZaiGtHojoMotochoOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    ''' <summary>
    ''' InitializeComponent must run first so the WithEvents controls below exist before anything
    ''' touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the form holds no components, so the check avoids a null
        ' call; nothing is released on finalizer calls.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base dispose runs on every path, so its resources are released even when components
        ' is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers attach to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents pnlOutputKbn As JalnorexPanel
    Friend WithEvents optOutputKbn0 As JalnorexRadioButton
    Friend WithEvents optOutputKbn1 As JalnorexRadioButton
    Friend WithEvents uclOutputKbn As ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputMonth As JalnorexPanel
    Friend WithEvents uclOutputMonth As ZaiFwEqualLayoutWithColon
    Friend WithEvents lblToOutputMonth As JalnorexLabel
    Friend WithEvents lblFromToOutputMonth As JalnorexLabel
    Friend WithEvents lblFromOutputMonth As JalnorexLabel
    ''' <summary>
    ''' The from and to month editors form the range, joined by lblFromToOutputMonth.
    ''' </summary>
    Friend WithEvents uclToOutputMonth As ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromOutputMonth As ZaiFwTsukiAppointTextEditor
    Friend WithEvents pnlKessanShiwake As JalnorexPanel
    Friend WithEvents optKessanShiwake1 As JalnorexRadioButton
    Friend WithEvents optKessanShiwake0 As JalnorexRadioButton
    Friend WithEvents uclKessanShiwake As ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbOutputKamoku As JalnorexGroupBox
    Friend WithEvents optOutputKamoku0 As JalnorexRadioButton

#Region "定数"

    ' 意味のない内部ID
    Private Const InvalidNaibuId As Integer = -1

    ' 科目区分
    Private Const JogaiKamoku As String = "除外科目"
    ''' <summary>
    ''' Used with JogaiKamoku as the two subject-kind labels.
    ''' </summary>
    Private Const ShiteiKamoku As String = "指定科目"

    'フッタガイダンス名
    Private Const SF2Text As String = "案内前進"
    Private Const SF3Text As String = "案内後退"

    ' 用紙区分(eBASE帳票)
    Private Const PaperKbnHakushiA4 As String = "0"
    ''' <summary>
    ''' Paper codes are strings, so comparisons must use "1", not the integer 1.
    ''' </summary>
    Private Const PaperKbnTeikeiA4 As String = "1"
    Private Const PaperKbnHakushiB5 As String = "2"
    Private Const PaperKbnTeikeiB5 As String = "3"

    ' 帳票名(eBASE帳票)
    Private Const ChohyoNameHakushiA4 As String = "Ａ４白紙補助元帳"
    Private Const ChohyoNameTeikeiA4 As String = "Ａ４定型補助元帳"
    Private Const ChohyoNameHakushiB5 As String = "Ｂ５白紙補助元帳"
    Private Const ChohyoNameTeikeiB5 As String = "Ｂ５定型補助元帳"

    'イベントID 
    Private Const HojoMotochoEdit As String = "ZaiGtHojoMotochoOutputEditControl"

#End Region

#Region "フィールド"

    '出力様式（科目計、補助科目計、簿価額計）
    Private m_OutputStyle As ZaiOutputStyleData

    'プリンタ印字中フラグ（印字中なら印刷メニュー中の処理は行わない）
    Private m_PrintingFlag As Boolean = False

    '帳票一覧マスタ
    Private reportListMaster As DataSet
    ''' <summary>
    ''' Starts False, so anything gated on it stays off until it is set to True.
    ''' </summary>
    Private isEnableR03License As Boolean = False

#End Region

End Class
