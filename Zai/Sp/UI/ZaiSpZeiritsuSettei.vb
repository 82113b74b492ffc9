' Partial user control that declares eight rows of paired text, numeric and check editors, plus
' labels and dividing lines. Its constant maxRowCount of 8 equals the number of rows declared. The
' constructor builds the child controls before it turns off the control's own Selectable style, so
' focus goes to the child editors rather than the container. Dispose releases the component
' container before the base class cleans up.
Option Explicit On

Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Data.Util
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Util
Imports Jalnorex.Ixvorio.Framework.Library.CSV
Imports Jalnorex.Ixvorio.Framework.Report.Report
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data.Util.TableDefineUtility
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.Validations
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports System.Windows.Forms.Control

Partial Public Class ZaiSpZeiritsuSettei
    Inherits Zai.Fw.UI.ZaiFwUserControlBase

    'UserControl はコンポーネント一覧をクリーンアップするために Dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed cleanup runs only on an explicit Dispose, not from the finalizer. The Nothing
        ' check covers the case where no container-owned components were created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths, so the base class always gets to release its own resources,
        ' whether or not the container existed.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach with Handles clauses, and assigning a new instance to a
    ''' field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents lblNumber As Framework.UI.JalnorexLabel
    Friend WithEvents lblTekiyoKaishiDate As Framework.UI.JalnorexLabel
    Friend WithEvents lblZeiritsu As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Row n is made of txtZeiritsuKbnn, txtZeiritsun and chkDisplayn. Rows 1 to 6 are declared
    ''' here, and rows 7 and 8 follow further down.
    ''' </summary>
    Friend WithEvents txtZeiritsuKbn1 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtZeiritsuKbn2 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtZeiritsuKbn3 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtZeiritsuKbn4 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtZeiritsuKbn5 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtZeiritsuKbn6 As Framework.UI.JalnorexTextEditor
    ''' <summary>
    ''' These are numeric editors, unlike the text editors above, so each row pairs a free-text
    ''' value with a numeric one.
    ''' </summary>
    Friend WithEvents txtZeiritsu1 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeiritsu2 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeiritsu3 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeiritsu4 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeiritsu5 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeiritsu6 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine1 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Framework.UI.JalnorexLine
    Friend WithEvents lblReducedTax As Framework.UI.JalnorexLabel
    Friend WithEvents lblDisplay As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The check editors are declared in descending order. Only the digit suffix ties each one to
    ''' its row.
    ''' </summary>
    Friend WithEvents chkDisplay6 As Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkDisplay5 As Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkDisplay4 As Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkDisplay3 As Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkDisplay2 As Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkDisplay1 As Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkDisplay8 As Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkDisplay7 As Framework.UI.JalnorexCheckEditor
    ''' <summary>
    ''' Rows 7 and 8 complete the set, giving the eight rows that maxRowCount counts. Code that
    ''' walks rows 1 to maxRowCount needs all three controls of each row declared.
    ''' </summary>
    Friend WithEvents txtZeiritsu7 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeiritsu8 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeiritsuKbn7 As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtZeiritsuKbn8 As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblNationalTexRate As Framework.UI.JalnorexLabel

#Region "定数宣言"
    '------------------------------------------------------------
    '定数宣言
    '------------------------------------------------------------
    Private Const maxRowCount As Integer = 8

#End Region

#Region "変数宣言"
    '------------------------------------------------------------
    '変数宣言
    '------------------------------------------------------------
    Private fromData As DateTime = DateTime.Parse("1901/1/1")

#End Region

#Region "初期処理"
    ''' <summary>
    ''' フォームロード
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.SetStyle(ControlStyles.Selectable, False)
    End Sub

#End Region

End Class
