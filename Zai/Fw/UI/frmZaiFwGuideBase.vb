' Shared base for the Zai guide controls: it holds the user context that subclasses pass to their
' data gateways, applies common display defaults, and does not show the guide while item help is
' active. On disposal it drops its references to the parent form and to target and narrowing
' controls and sheets, and its designer hides the guide setup properties that subclasses assign in
' code.
Imports Jalnorex.Ixvorio.Framework.UI
''' <summary>
''' myDesigner strips setup properties such as GuideTitle and ColumnFormats from the designer
''' property list, so they are set only in code, as the subclasses do in InitializeGuide.
''' </summary>
<System.ComponentModel.Designer(GetType(frmZaiFwGuideBase.myDesigner))> _
<Framework.Library.Attribute.ClassVersionAttribute("13.1.0")> _
Public Class frmZaiFwGuideBase
    Inherits JalnorexGuide2
#Region "メンバー"
    ''' <summary>
    ''' Set by each subclass's InitializeGuide from ParentForm before any data is loaded.
    ''' </summary>
    Private m_UserContext As Framework.Data.UserContextData
#End Region

#Region "プロパティ"
    Public Property UserContext() As Framework.Data.UserContextData
        Get
            Return m_UserContext
        End Get
        Set(ByVal value As Framework.Data.UserContextData)
            m_UserContext = value
        End Set
    End Property

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub
    Private Sub InitializeComponent()
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IsAddGuide = False
        Me.IsBigGuide = True
        Me.IsViewConnect = False
    End Sub

    ''' <summary>
    ''' True only when the DgdGuide grid exists.
    ''' </summary>
    Function IsShowGuide() As Boolean

        If Me.DgdGuide Is Nothing Then Return False

        Return True
    End Function

    Public Overloads Sub DisplayGuide(ByVal Guideds As DataSet)
        ' While HelpController reports item help, the call returns without showing the guide.
        If HelpController.Instance.IsItemHelp = True Then Return
        MyBase.DisplayGuide(Guideds)
    End Sub


    Private Sub frmZaiFwGuideBase_Disposed(sender As Object, e As EventArgs) Handles MyBase.Disposed
        Me.TargetControl = Nothing
        Me.NarrowControl = Nothing
        ParentForm = Nothing
        TargetMRowSheetPosition = Nothing
        TargetMRowSheet = Nothing
        NarrowMRowSheetPosition = Nothing
        NarrowMRowSheet = Nothing
        TargetWorkSheetPosition = Nothing
        TargetWorkSheet = Nothing
        NarrowWorkSheetPosition = Nothing
        NarrowWorkSheet = Nothing

    End Sub


    Friend Class myDesigner
        Inherits System.ComponentModel.Design.ComponentDesigner

        Protected Overrides Sub PostFilterProperties(ByVal Properties As System.Collections.IDictionary)
            ' ガイド基本情報を削除
            '-----------------------------------------------------------
            Properties.Remove("GuideTitle")
            Properties.Remove("ColumnFormats")
            Properties.Remove("DataIndexTargetCode")
            Properties.Remove("DataIndexTargetName")
            Properties.Remove("DataIndexNarrowCode")
            Properties.Remove("DataIndexNarrowName")
            Properties.Remove("GuideViewName")
            Properties.Remove("IsAddGuide")
            Properties.Remove("IsBigGuide")
            Properties.Remove("IsNarrow")
            Properties.Remove("IsViewConnect")
            Properties.Remove("NarrowControl")
            Properties.Remove("NarrowLock")
            Properties.Remove("NarrowMRowSheet")
            Properties.Remove("NarrowMRowSheetPosition")
            Properties.Remove("NarrowWorkSheet")
            Properties.Remove("NarrowWorkSheetPosition")

            ' The base filtering runs after the removals, on the reduced dictionary.
            MyBase.PostFilterProperties(Properties)
        End Sub
        Public Overrides Sub OnSetComponentDefaults()
            MyBase.OnSetComponentDefaults()
        End Sub

    End Class

End Class
