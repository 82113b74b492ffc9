' A page that lays out paired editors, a numeric amount editor beside a text name editor, for each
' line item, with labels, lines and a panel around them. It keeps four data objects and two
' Decimal totals as the page's shared state. Controls come from the designer-generated code in the
' other part of this partial class, and the constructor builds them through InitializeComponent.
<Framework.Library.Attribute.ClassVersion("1.8.64")> Partial Public Class frmZaiKsRiekikinShobun
    Inherits Framework.UI.TreePageBase2

#Region "Windows フォーム デザイナーで生成されたコード "

    Public Sub New()
        ' The base page is constructed first, so InitializeComponent creates and places the
        ' controls on an already set-up page.
        MyBase.New()
        InitializeComponent()
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Releases the designer container only on an explicit Dispose call, where disposing is True,
    ''' and not during finalization. The Nothing check covers a container that was never created.
    ''' The base Dispose always runs last, whatever the flag.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    ''' <summary>
    ''' With WithEvents, any Handles clause tied to these fields attaches its handler when
    ''' InitializeComponent assigns the control.
    ''' </summary>
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents line3 As Framework.UI.JalnorexLine
    Friend WithEvents lblKingaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblKamoku As Framework.UI.JalnorexLabel
    Friend WithEvents line4 As Framework.UI.JalnorexLine
    Friend WithEvents line2 As Framework.UI.JalnorexLine
    Friend WithEvents line7 As Framework.UI.JalnorexLine
    Friend WithEvents line6 As Framework.UI.JalnorexLine
    Friend WithEvents line9 As Framework.UI.JalnorexLine
    Friend WithEvents line8 As Framework.UI.JalnorexLine
    Friend WithEvents line5 As Framework.UI.JalnorexLine
    Friend WithEvents txtTitle As Framework.UI.JalnorexResultTextEditor
    Friend WithEvents uclTitle As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents line1 As Framework.UI.JalnorexLine
    Friend WithEvents pnlHyoshi As Framework.UI.JalnorexPanel
    ''' <summary>
    ''' Amount editors and name editors pair up by their shared middle part, for example
    ''' txtRiekiYakuinShoyoKingaku with txtRiekiYakuinShoyoName.
    ''' </summary>
    Friend WithEvents txtRiekiTokiMishobunRiekiKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiYakuinShoyoKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiSonotaNiniTsumitateKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiTaishokuKyufuKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiHaitoJunbiKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiAsshukuKanjoKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiBettoTsumitateKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiKaikaeShisanKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiKoteiShisanKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiTokuShokyakuKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiKaigaiToshiKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiNiniTsumitateKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiSonotaNiniTsumitateName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiBettoTsumitateName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiTaishokuKyufuName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiHaitoJunbiName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiAsshukuKanjoName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiKaikaeShisanName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiKoteiShisanName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiTokuShokyakuName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiKaigaiToshiName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiNiniTsumitateName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiYakuinShoyoName As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtRiekiRiekiJunbiKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtRiekiRiekiJunbiName As Framework.UI.JalnorexTextEditor
    ''' <summary>
    ''' This amount editor has no matching Name editor, unlike the other amount fields.
    ''' </summary>
    Friend WithEvents txtRiekiBettoTsumitateTorikuzushiKingaku As Framework.UI.JalnorexNumericEditor

#End Region

    ''' <summary>
    ''' These data objects start as Nothing, so code that reads them must run only after they are
    ''' assigned.
    ''' </summary>
    Private m_RiekikinData As Fw.Data.ZaiKessanshoRiekikinShobunData
    Private m_RiekikinNameData As Fw.Data.ZaiKessanshoRiekikinShobunNameData
    Private m_RiekikinNameGenponData As Fw.Data.ZaiKessanshoRiekikinShobunNameGenponData
    Private m_KessanData As Fw.Data.ZaiKessanshoData
    ''' <summary>
    ''' Both Decimal fields start at 0 until code sets them.
    ''' </summary>
    Private mishobunRieki As Decimal
    Private jikiKurikoshi As Decimal

End Class
