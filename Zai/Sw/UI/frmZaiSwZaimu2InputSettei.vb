' Declares the designer-managed part of a settings form: the controls and the constants and data
' fields that the class's other members share. The controls nest as group box, then one panel per
' setting, then a colon-aligned layout control, then numbered radio buttons. Because the buttons
' in a panel are one exclusive group, each setting row holds one choice at a time. The private
' data fields hold the form's state across its members. Option Strict Off applies to this whole
' file, so implicit narrowing conversions and late binding compile here without casts.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Attribute
Imports Jalnorex.Ixvorio.Framework.UI.Control

Partial Public Class frmZaiSwZaimu2InputSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Group box for the basic items. The rows from the document number through the summary
    ''' (Tekiyo) sit under it, each as its own panel.
    ''' </summary>
    Friend WithEvents gpbBasicItem As Framework.UI.JalnorexGroupBox
    ''' <summary>
    ''' Each setting repeats the same triple: a panel, a layout control and radio buttons suffixed
    ''' from 0. WithEvents lets Handles clauses elsewhere in the class bind to these controls'
    ''' events by name.
    ''' </summary>
    Friend WithEvents pnlTanitsuDenpyoNumberInputSettei As Framework.UI.JalnorexPanel
    Friend WithEvents uclTanitsuDenpyoNumberInputSettei As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optTanitsuDenpyoNumberInputSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTanitsuDenpyoNumberInputSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlTanitsuMonthInputSettei As Framework.UI.JalnorexPanel
    Friend WithEvents uclTanitsuMonthInputSettei As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optTanitsuMonthInputSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTanitsuMonthInputSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlTanitsuDayInputSettei As Framework.UI.JalnorexPanel
    Friend WithEvents uclTanitsuDayInputSettei As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optTanitsuDayInputSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTanitsuDayInputSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlTanitsuKariKamokuInputSettei As Framework.UI.JalnorexPanel
    Friend WithEvents uclTanitsuKariKamokuInputSettei As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optTanitsuKariKamokuInputSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTanitsuKariKamokuInputSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlTanitsuKariHojoInputSettei As Framework.UI.JalnorexPanel
    Friend WithEvents uclTanitsuKariHojoInputSettei As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optTanitsuKariHojoInputSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTanitsuKariHojoInputSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlTanitsuKariBumonInputSettei As Framework.UI.JalnorexPanel
    Friend WithEvents uclTanitsuKariBumonInputSettei As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optTanitsuKariBumonInputSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTanitsuKariBumonInputSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlTanitsuKashiKamokuInputSettei As Framework.UI.JalnorexPanel
    Friend WithEvents uclTanitsuKashiKamokuInputSettei As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optTanitsuKashiKamokuInputSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTanitsuKashiKamokuInputSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlTanitsuKashiHojoInputSettei As Framework.UI.JalnorexPanel
    Friend WithEvents uclTanitsuKashiHojoInputSettei As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optTanitsuKashiHojoInputSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTanitsuKashiHojoInputSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlTanitsuKashiBumonInputSettei As Framework.UI.JalnorexPanel
    Friend WithEvents uclTanitsuKashiBumonInputSettei As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optTanitsuKashiBumonInputSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTanitsuKashiBumonInputSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlTanitsuTekiyoInputSettei As Framework.UI.JalnorexPanel
    Friend WithEvents uclTanitsuTekiyoInputSettei As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optTanitsuTekiyoInputSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTanitsuTekiyoInputSettei1 As Framework.UI.JalnorexRadioButton
    ''' <summary>
    ''' The Tekiyo row is the only one with a third radio button. Its suffixes 0, 1 and 2 line up
    ''' with the three string codes declared below.
    ''' </summary>
    Friend WithEvents optTanitsuTekiyoInputSettei2 As Framework.UI.JalnorexRadioButton
    ''' <summary>
    ''' Second group box, for the Kari side. It holds the InputKbn and SeikyuKbn rows, each with a
    ''' two-button pair.
    ''' </summary>
    Friend WithEvents gpbKariSyohizeiKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlTanitsuKariInputKbnInputSettei As Framework.UI.JalnorexPanel
    Friend WithEvents uclTanitsuKariInputKbnInputSettei As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optTanitsuKariInputKbnInputSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTanitsuKariInputKbnInputSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlTanitsuKariSeikyuKbnInputSettei As Framework.UI.JalnorexPanel
    Friend WithEvents uclTanitsuKariSeikyuKbnInputSettei As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optTanitsuKariSeikyuKbnInputSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTanitsuKariSeikyuKbnInputSettei1 As Framework.UI.JalnorexRadioButton
    ''' <summary>
    ''' Third group box, for the Kashi side. It starts the same panel-per-row pattern with a
    ''' SeikyuKbn panel.
    ''' </summary>
    Friend WithEvents gpbKashiSyohizeiKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlTanitsuKashiSeikyuKbnInputSettei As Framework.UI.JalnorexPanel

    '*******************************************************************************
    '*** 1.クラス定数宣言
    '*******************************************************************************
    ''' <summary>
    '''　0:入力項目、1:固定コピー、2:スキップ項目
    ''' </summary>
    ''' <remarks></remarks>
    Private Const NyuuryokuKoumoku As String = "0"
    ''' <summary>
    ''' The codes are strings, not numbers. Comparisons against them are string comparisons, so a
    ''' stored value must match exactly, for example "1" rather than " 1".
    ''' </summary>
    Private Const KoteiCopy As String = "1"
    Private Const SkipKoumoku As String = "2"

    ''' <summary>
    ''' A second, two-valued code set that reuses the strings "0" and "1" from the three-valued set
    ''' above. Which meaning applies is decided by the field being compared, not by the value
    ''' itself.
    ''' </summary>
    Private Const NyuuryokuShinai As String = "0"
    Private Const NyuuryokuSuru As String = "1"

    ''' <summary>
    ''' Also "0", the same string as NyuuryokuKoumoku and NyuuryokuShinai. A value equal to "0" can
    ''' only be told apart by the setting it belongs to.
    ''' </summary>
    Private Const Menzei As String = "0"
    ''' <summary>パラメータに「使用しない」を指定</summary>
    ''' <remarks></remarks>
    Private Const Shinai As Boolean = False


    '初期表示時の色セット用
    Private Const ShiyoShinai As Boolean = False


    ''' <summary>
    ''' These private fields make up the state shared by the form's members. Object fields start as
    ''' Nothing in Visual Basic, so any member that reads them must run after they are assigned.
    ''' </summary>
    Private m_DataHolder As ZaiSwZaimu2InputSetteiHolder
    Private m_InputSetteiResultData As Jalnorex.Ixvorio.Zai.Sw.Data.ZaiSwZaimu2InputSetteiResultData
    Private m_KomonsakiInfoData As Jalnorex.Ixvorio.Zai.Fw.Data.CmmKomonsakiInfoData
    Private m_BasicInfoData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBasicInfoData
    ''' <summary>
    ''' The holder, the result data and the three Fw.Data objects are separate references. Replacing
    ''' one does not update the others.
    ''' </summary>
    Private m_InputSetteiData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiInputSetteiData

End Class
