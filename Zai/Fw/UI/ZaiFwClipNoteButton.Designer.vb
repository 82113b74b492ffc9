Imports Jalnorex.Ixvorio.Framework.UI

Partial Class ZaiFwClipNoteButton
    Inherits JalnorexButton

    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Private components As System.ComponentModel.IContainer

    'メモ: Windows フォームデザイナで必要です。
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwClipNoteButton))
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        '
        'ZaiFwClipNoteButton
        '
        Me.AlphaBlendMode = Infragistics.Win.AlphaBlendMode.Disabled
        Appearance19.Image = 3
        Appearance19.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance19.ImageVAlign = Infragistics.Win.VAlign.Middle
        Me.Appearance = Appearance19
        Me.BackColorInternal = System.Drawing.Color.White
        Me.ImageList = Me.ImageList1
        Me.ImageSize = New System.Drawing.Size(40, 14)
        Me.ShowFocusRect = False
        Me.ShowOutline = False
        Me.Size = New System.Drawing.Size(50, 20)
        Me.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UseHotTracking = Infragistics.Win.DefaultableBoolean.[False]
        Me.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.ResumeLayout(False)

    End Sub

End Class
