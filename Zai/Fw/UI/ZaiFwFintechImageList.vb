''' <summary>
''' A component that owns one ImageList, loads it at construction from the embedded resource stream,
''' names keys for indexes 0 to 7 starting with None2.gif, and exposes the list's live image
''' collection through Images. The container constructor registers the component, so disposing the
''' container disposes it. Dispose then releases the internal container, and with it the ImageList,
''' before the base cleanup runs.
''' </summary>
<System.ComponentModel.DesignerCategory("Component")> _
Public Class ZaiFwFintechImageList
    Inherits System.ComponentModel.Component

#Region " Windows Form Designer 生成コード "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        'Windows フォーム デザイナのサポートに必要です。
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'この呼び出しは、コンポーネント デザイナで必要です。
        InitializeComponent()

    End Sub

    'コンポーネントは dispose をオーバーライドしてコンポーネント リストをクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'コンポーネント デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Private WithEvents _ImageList As System.Windows.Forms.ImageList

    'メモ: 以下のプロシージャは コンポーネント デザイナで必要です。
    'コンポーネント デザイナを使って変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwFintechImageList))
        Me._ImageList = New System.Windows.Forms.ImageList(Me.components)
        '
        '_ImageList
        '
        Me._ImageList.ImageStream = CType(resources.GetObject("_ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me._ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me._ImageList.Images.SetKeyName(0, "None2.gif")
        Me._ImageList.Images.SetKeyName(1, "証憑.gif")
        Me._ImageList.Images.SetKeyName(2, "銀行.gif")
        Me._ImageList.Images.SetKeyName(3, "銀行File.gif")
        Me._ImageList.Images.SetKeyName(4, "証憑 - スマート・ストレージ.png")
        Me._ImageList.Images.SetKeyName(5, "証憑 - BillOne.png")
        Me._ImageList.Images.SetKeyName(6, "スマート請求.gif")
        Me._ImageList.Images.SetKeyName(7, "帳簿.png")

    End Sub

#End Region

    Public ReadOnly Property Images() As ImageList.ImageCollection
        Get
            Return Me._ImageList.Images
        End Get
    End Property

End Class
