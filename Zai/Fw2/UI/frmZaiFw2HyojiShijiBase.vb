' Partial form built on the shared base form: the constructor runs InitializeComponent to create
' its controls, and Dispose releases the designer container before handing off to the base class.
' It keeps result, basic-info and tax data in private fields, while its controls are exposed to
' subclasses and the assembly so derived screens can reuse and handle them.
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmZaiFw2HyojiShijiBase
    Inherits Zai.Fw.UI.frmZaiFwFormBase

#Region "コンストラクタ・デストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' この呼び出しは Windows フォーム デザイナで必要です。
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' Dispose runs both on explicit disposal (disposing True) and during finalization (False), and
    ''' only explicit disposal releases the managed component container.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container field can still be Nothing if nothing was assigned to it, so this check
        ' prevents a null reference.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs whichever way the branch went, so the base form always frees its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub
#End Region

#Region "内部変数宣言"

    ''' <summary>表示指示ベース結果Data</summary>
    Private m_HyojiShijiBaseResultData As Fw2.Data.ZaiFw2HyojiShijiBaseResultData

    ''' <summary>会計基本情報Data</summary>
    Private _basicInfoData As Zai.Fw.Data.ZaiBasicInfoData

    ''' <summary>消費税情報データ</summary>
    Private _TokureiData As Zai.Fw.Data.ZaiInvoiceTokureiInfoData

#End Region

#Region "コントロール宣言"

    ''' <summary> 
    ''' 必要なデザイナー変数です。
    ''' </summary>
    ''' <remarks></remarks>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these WithEvents and Protected Friend lets derived forms attach handlers to them
    ''' through Handles clauses.
    ''' </summary>
    Protected Friend WithEvents optInputKbnNull As JalnorexRadioButton
    Protected Friend WithEvents optSearchZeikomiKbn0 As JalnorexRadioButton
    Protected Friend WithEvents optSearchZeikomiKbn1 As JalnorexRadioButton
    Protected Friend WithEvents optTekiyoRonriKbn0 As JalnorexRadioButton
    Protected Friend WithEvents optTekiyoRonriKbn1 As JalnorexRadioButton
    Protected Friend WithEvents optKessanShiwakeKbn0 As JalnorexRadioButton
    Protected Friend WithEvents optKessanShiwakeKbn1 As JalnorexRadioButton
    Protected Friend WithEvents optKariRonriKbn0 As JalnorexRadioButton
    Protected Friend WithEvents optKariRonriKbn1 As JalnorexRadioButton
    Protected Friend WithEvents optNaibuTorihikiKbn0 As JalnorexRadioButton
    Protected Friend WithEvents optNaibuTorihikiKbn1 As JalnorexRadioButton
    Protected Friend WithEvents optNaibuTorihikiKbn2 As JalnorexRadioButton
    Protected Friend WithEvents optDeleteKbn1 As JalnorexRadioButton
    Protected Friend WithEvents optDeleteKbn0 As JalnorexRadioButton
    Protected Friend WithEvents optDeleteKbn2 As JalnorexRadioButton
    Protected Friend WithEvents pnlBaseUserArea As JalnorexPanel
    Protected Friend WithEvents pnlBaseInput As JalnorexPanel
    Protected Friend WithEvents uclZeiritsuKbn As Fw.UI.ZaiFwZeiRitsuKbnComboEditor
    Protected Friend WithEvents txtDenpyoNumberFrom As JalnorexNumericEditor
    Protected Friend WithEvents uclKazeiKbnFrom As Fw.UI.ZaiFwKazeiKbnTextEditor
    Protected Friend WithEvents lblBumonCodeFromTo As JalnorexLabel
    Protected Friend WithEvents uclBumonCodeFrom As Fw.UI.ZaiFwBumonIDTextEditor
#End Region

End Class
