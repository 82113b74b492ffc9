' Declares one part of a partial form class derived from frmZaiFw2HyojiShijiBase: its
' designer-placed controls, a few constants and its private state. The Friend WithEvents fields
' hold the form's controls: a processing-settings control, a search-pattern layout and combo, two
' sort-number radio buttons, an entry menu, colour-instruction group boxes with labels, an import
' combo and a guide form. The private fields hold a parent form ID, three holder objects and a
' maximum serial number. Each starts at its default, Nothing or zero.
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Constants
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Framework.UI.EnumSetting.ComboBox
Imports Jalnorex.Ixvorio.Zai.Fw.Data.FintechExtractConditionDao
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data.MstTaxMasterDao
Imports Jalnorex.Ixvorio.Framework.UI.EnumSetting.NumericEditor
Imports Jalnorex.Ixvorio.Framework.Library.Utilities
Imports Jalnorex.Ixvorio.Zai.Fw.Data.DenpyoDataDao
Imports Jalnorex.Ixvorio.Zai.Fw.Data.SysSystemSekidataDao
Imports Jalnorex.Ixvorio.Framework.Data.UserSecurityDao
''' --------------------------------------------------
''' <summary>
''' 日記帳ledgerform
''' </summary>
''' --------------------------------------------------
Partial Public Class frmZaiSwNikkichoHyojiShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw2.UI.frmZaiFw2HyojiShijiBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, a method with a Handles clause on one of them
    ''' receives that control's events. Assigning a new control to the field moves those handlers to
    ''' it, and setting the field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents uclShoriSettei As Jalnorex.Ixvorio.Zai.Fw2.UI.ZaiFw2ShoriSettei
    Friend WithEvents uclSearchPattern As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optSortNumberKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSortNumberKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclShiwakeMenu As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwShiwakeMenu
    Friend WithEvents cboSearchPatternName As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents gpbKeigenZeiColorShiji As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbColorShiji As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblBackColor As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblColorSeikyuKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblColorKazeiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblColorZeiritsuKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblColorInputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeigenZeiBackColor As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeigenZeiColorDisplayKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents cboImportShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents guiShiwakeGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeGuide

#Region "定数"

    Private Const EmptyCode As Integer = -1
    ''' <summary>
    ''' Const values are substituted at compile time. KazeiKbnMenzei is the String "0", so under
    ''' ordinary string comparison it equals only the text "0", not the number 0 or the text "00".
    ''' </summary>
    Private Const KazeiKbnMenzei As String = "0"
    Private Const KessanTsuki As Integer = 13
#End Region

#Region "変数"

    ''' <summary>
    ''' As an Integer field it holds 0 until something assigns it, so a read before assignment
    ''' returns zero rather than failing.
    ''' </summary>
    Private maxSerialNumber As Integer

    ''' --------------------------------------------------
    ''' <summary>
    ''' 親フォームID
    ''' </summary>
    ''' --------------------------------------------------
    Private parentFormID As String

    ''' --------------------------------------------------
    ''' <summary>
    ''' 日記帳入力画面holder
    ''' </summary>
    ''' --------------------------------------------------
    Private nikkichoInputHolder As ZaiSwNikkichoInputHolder

    ''' --------------------------------------------------
    ''' <summary>
    ''' 仕訳関連情報保持
    ''' </summary>
    ''' --------------------------------------------------
    Private m_ShiwakeInputBaseDataHolder As ZaiFwShiwakeInputBaseDataHolder

    ''' ----------------------------------------------------------
    ''' <summary>
    ''' 運用データHolder
    ''' </summary>
    ''' ----------------------------------------------------------
    Dim myDataHolder As ZaiSwNikkichoHyojiShijiHolder

#End Region

End Class
