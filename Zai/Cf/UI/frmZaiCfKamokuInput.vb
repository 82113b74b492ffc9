' Declares the fields and lifetime code of a tree-based form, frmZaiCfKamokuInput, which inherits
' frmZaiFwTreeFormBase. The fields are its labels, editors, combo boxes, grid, image list and
' guide controls, plus column indexes, caption texts, data objects, saved editors and state flags.
' The constructor builds the controls, and Dispose releases the component container before handing
' off to the base form.
Imports Infragistics
Imports Infragistics.Documents
Imports Infragistics.Shared
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinToolTip
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.Layout
Imports GrapeCity.Win
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.BaseGrid.Columns
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.ElTabelle.Editors
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Library.Jalnorex2Image
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Win.ElTabelle.Extenders
Imports Jalnorex.Ixvorio.Framework.Win.MultiRow.Extenders
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library.Extensions
Imports Jalnorex.Ixvorio.Framework.UI.Text

Partial Public Class frmZaiCfKamokuInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwTreeFormBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so that handler methods using Handles clauses can bind to each control's
    ''' events.
    ''' </summary>
    Private WithEvents lblCashFlowKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents lblMidashiMeisaiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents lblShukeisakiCfKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents txtCashFlowKamokuCode As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Private WithEvents txtCashFlowKamokuName As Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
    Private WithEvents cboMidashiMeisaiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Private WithEvents cboShukeisakiCfKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Private WithEvents dgdKamokuList As GrapeCity.Win.ElTabelle.WorkBook
    Private WithEvents imgIconList As System.Windows.Forms.ImageList
    Private WithEvents guiKamokuGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwKamokuGuide
    Private WithEvents guiHojoGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwHojoKamokuGuide
    Private WithEvents guiGokeiGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwGokeiKamokuGuide
    Private WithEvents guiChoseiInputGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwChoseiNyuryokuGuide
    Private WithEvents guiChoseiKamokuGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwChoseiKamokuGuide
    Private WithEvents shtKamokuList As Jalnorex.Ixvorio.Framework.UI.JalnorexSheetEx

    ''' <summary>
    ''' Named opposites, True and False, so that each of the two states of one Boolean flag can be
    ''' written by name.
    ''' </summary>
    Private Const Zenshin As Boolean = True
    Private Const Kotai As Boolean = False
    ''' <summary>
    ''' Zero-based grid column indexes 0 to 7 with no gaps. If the sheet's column order changes,
    ''' these must be changed together to keep every index on its column.
    ''' </summary>
    Private Const KamokuColumn As Integer = 0
    Private Const ZaimuChoseiCodeColumn As Integer = 1
    Private Const ZaimuChoseiNameColumn As Integer = 2
    Private Const HojoChoseiCodeColumn As Integer = 3
    Private Const HojoChoseiNameColumn As Integer = 4
    Private Const KagenColumn As Integer = 5
    Private Const InyoColumn As Integer = 6
    Private Const RenbanColumn As Integer = 7
    ''' <summary>
    ''' Fixed Japanese captions: item insert, item delete, row add, row insert and row delete.
    ''' Renaming a constant leaves the shown text unchanged.
    ''' </summary>
    Private Const ItemInsert As String = "項目挿入"
    Private Const ItemDelete As String = "項目削除"
    Private Const RowAdd As String = "行追加"
    Private Const RowInsert As String = "行挿入"
    Private Const RowDelete As String = "行削除"
    ''' <summary>
    ''' Column names for node key, node text, MeisaiKbn and parent node key. A parent-key column
    ''' alongside a key column lets a flat table record tree links.
    ''' </summary>
    Private Const NodeKeyColumn As String = "NodeKey"
    Private Const NodeTextColumn As String = "NodeText"
    Private Const MeisaiKbnColumn As String = "MeisaiKbn"
    Private Const ParentNodeKeyColumn As String = "ParentNodeKey"
    ''' <summary>
    ''' A constant height of 20, separate from copyRowHeight, which is a variable.
    ''' </summary>
    Private Const RowHeight As Integer = 20
    ''' <summary>
    ''' A message identifier kept as a string key rather than as literal message text.
    ''' </summary>
    Private Const ZaiErrTekiyoCodeNashi As String = "Zai_Err_TekiyoCodeNashi"

    ''' <summary>
    ''' Data objects held at form level, so that every method of the class shares one instance of
    ''' each.
    ''' </summary>
    Private cfKamokuData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiCFKamokuData
    Private cfKamokuInyoSetteiInfoData As Jalnorex.Ixvorio.Zai.Cf.Data.CZaiCfKamokuInyoSetteiInfoData
    Private cfKamokuInyoSetteiInfoMaxRenbanData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiCFKamokuInyoSetteiData
    Private kbnNameInfoData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKbnNameInfoData
    Private isGuideOpen As Boolean
    ''' <summary>
    ''' Editor instances, colors and a row height, held in fields so that they can be kept between
    ''' calls. copyInyoComboBoxClear is a second combo editor, distinct from copyInyoComboBox.
    ''' </summary>
    Private copyShikibetuComboBox As GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
    Private copyKamokuCodeEditor As GrapeCity.Win.ElTabelle.Editors.TextEditor
    Private copyKamokuNameEditor As GrapeCity.Win.ElTabelle.Editors.TextEditor
    Private copyHojoCodeEditor As GrapeCity.Win.ElTabelle.Editors.TextEditor
    Private copyHojoNameEditor As GrapeCity.Win.ElTabelle.Editors.TextEditor
    Private copyKagenComboBox As GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
    Private copyInyoComboBox As GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
    Private copyInyoComboBoxClear As GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
    Private copyKamokuNameColor As System.Drawing.Color
    Private copyHojoNameColor As System.Drawing.Color
    Private copyRowHeight As Integer
    ''' <summary>
    ''' oldNode holds a tree node reference across calls. It is Nothing until assigned.
    ''' </summary>
    Private nodeEventStopFlg As Boolean
    Private oldNode As Infragistics.Win.UltraWinTree.UltraTreeNode
    ''' <summary>
    ''' These marks and kbn names have no initializer, so each is Nothing until some method assigns
    ''' it.
    ''' </summary>
    Private kagenPlus As String
    Private kagenMinus As String
    Private kanjoKamokuMark As String
    Private gokeiKamokuMark As String
    Private choseiKamokuMark As String
    Private inyoKbnZoGenSagaku As String
    Private inyoKbnKarikataHassei As String
    Private inyoKbnKashikataHasse As String
    Private inyoKbnKishuZan As String
    Private inyoKbnKimathuZan As String
    Private midashiMeisaiMeisai As String
    Private midashiMeisaiShukei As String
    Private midashiMeisaiMidashiTitle As String
    Private midashiMeisaiMidashiInyo As String
    Private midashiMeisaiMidashiShukei As String
    ''' <summary>
    ''' State flags start at False and validatingCount starts at 0. Because they are instance
    ''' fields, they keep their values between event calls for the life of the form.
    ''' </summary>
    Private errorFlg As Boolean = False
    Private leaveCellOffFlg As Boolean = False
    Private delKbn As Boolean = False
    Private kakuninFlag As Boolean = False
    Private shukeisakiFlag As Boolean = False
    Private stopTextChangedFlg As Boolean = False
    Private scrollBarClickFlg As Boolean = False
    Private validatingCount As Integer = 0
    Private validatingErrorFlg As Boolean = False
    Private zeroErrerFlg As Boolean = False
    Private komokuAddFlg As Boolean = False
    Private komokuDeleteFlg As Boolean = False
    Private sheetLeaveFlg As Boolean = False
    Private sheetFocusFlg As Boolean = False
    Private sheetFocusReverseFlg As Boolean = False
    Private midashiChangeStopFlg As Boolean = False

    ''' <summary>
    ''' Builds the designer controls at construction, so the WithEvents fields are set before any
    ''' handler can run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are disposed only when disposing is True and the container exists. When
        ' disposing is False, or when no container was created, this step is skipped.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, after the components, so the base form always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
