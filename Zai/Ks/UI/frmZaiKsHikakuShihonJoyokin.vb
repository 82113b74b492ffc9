' Declares the designer-side part of a partial form class built on TreePageBase2: its WithEvents
' controls, constants and private state fields, plus the constructor and the Dispose override. The
' constructor calls InitializeComponent. Dispose frees the components container only on the
' managed-dispose path, then defers to the base class.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
<ClassVersion("1.8.67")> Partial Public Class frmZaiKsHikakuShihonJoyokin
    Inherits TreePageBase2

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are WithEvents, Handles clauses elsewhere in the class can attach to their
    ''' events.
    ''' </summary>
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents pnlZenkiKingaku As Framework.UI.JalnorexPanel
    Friend WithEvents optZenkidogetsu As Framework.UI.JalnorexRadioButton
    Friend WithEvents optZenkimatsu As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclZenkiKingaku As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents pnlHyoshi As Framework.UI.JalnorexPanel
    ''' <summary>
    ''' The three groups that follow each have four numeric editors (Zenkihi, Sagaku, Zenki amount,
    ''' Toki amount) and one text editor for the Name.
    ''' </summary>
    Friend WithEvents txtSonotaSonotaNiniTsumitateZenkihi As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaSonotaNiniTsumitateSagaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaZenkiSonotaNiniTsumitateKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaTokiSonotaNiniTsumitateKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaSonotaNiniTsumitateName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonotaBettoTsumitateZenkihi As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaBettoTsumitateSagaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaZenkiBettoTsumitateKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaTokiBettoTsumitateKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaBettoTsumitateName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtSonotaTaishokuKyufuZenkihi As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaTaishokuKyufuSagaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaZenkiTaishokuKyufuKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaTokiTaishokuKyufuKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSonotaTaishokuKyufuName As Framework.UI.JalnorexTextEditor

#Region "クラスプロパティ"

    ''' <summary>
    ''' Friend makes this message ID visible across the whole assembly, not just this form.
    ''' </summary>
    Friend Const ErrorMessageID As String = "Zai_Err_SonotaShihonJoyokinZanMinusData"
    ''' <summary>
    ''' Fixed period labels, Private by default, so they can be used only inside this class.
    ''' </summary>
    Const Toki As String = "当期"
    Const Zenki As String = "前期"
    Const Zenzenki As String = "前々期"

    ''' <summary>
    ''' These references stay Nothing until some other member of the class assigns them.
    ''' </summary>
    Private m_RiekikinData As ZaiKessanshoRiekikinShobunData
    Private m_RiekikinNameData As ZaiKessanshoRiekikinShobunNameData
    Private m_RiekikinNameGenponData As ZaiKessanshoRiekikinShobunNameGenponData
    Private m_OutputStyle As ZaiOutputStyleData
    Private m_usercontext As UserContextData
    Private kikbn1 As Integer
    Private kikbn2 As Integer

    ''' <summary>
    ''' A class-level Dim is Private, and these Decimal values start at 0 until they are set.
    ''' </summary>
    Dim tokiShihonJoyokin As Decimal
    Dim zenkiShihonJoyokin As Decimal
    Dim tokiJikiKurikoshi As Decimal
    Dim zenkiJikiKurikoshi As Decimal

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing if the designer created no components, and disposing is False on
        ' the finalizer path, where managed objects must not be touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
