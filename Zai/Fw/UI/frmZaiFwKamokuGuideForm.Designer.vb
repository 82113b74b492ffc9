<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFwKamokuGuideForm
    Inherits Jalnorex.Ixvorio.Framework.UI.JalnorexGuideForm2

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFwKamokuGuideForm))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnShisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnFusai = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnJunshisan = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnHiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnShueki = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnSeizo = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnAll = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.pic1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.JalnorexButton1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.JalnorexButton2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.JalnorexButton3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.JalnorexButton4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.JalnorexButton5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.pic2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.cmbNarrow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdBook.SuspendLayout()
        CType(Me.dgdGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbNarrow
        '
        Me.cmbNarrow.Location = New System.Drawing.Point(0, 0)
        Me.cmbNarrow.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cmbNarrow.Size = New System.Drawing.Size(8, 24)
        Me.cmbNarrow.Visible = False
        '
        'btnAddGuide
        '
        Me.btnAddGuide.Location = New System.Drawing.Point(288, 0)
        Me.btnAddGuide.Size = New System.Drawing.Size(8, 24)
        Me.btnAddGuide.Visible = False
        '
        'dgdBook
        '
        Me.dgdBook.Location = New System.Drawing.Point(16, 30)
        Me.dgdBook.Size = New System.Drawing.Size(271, 278)
        '
        'dgdGuide
        '
        Me.dgdGuide.Data = CType(resources.GetObject("dgdGuide.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.dgdGuide.Size = New System.Drawing.Size(250, 257)
        '
        'btnShisan
        '
        Me.btnShisan.AcceptsFocus = False
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.BackColor2 = System.Drawing.Color.Silver
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.btnShisan.Appearance = Appearance1
        Me.btnShisan.BackColorInternal = System.Drawing.Color.Transparent
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Me.btnShisan.HotTrackAppearance = Appearance2
        Me.btnShisan.Location = New System.Drawing.Point(46, 6)
        Me.btnShisan.Name = "btnShisan"
        Me.btnShisan.ShapeImage = CType(resources.GetObject("btnShisan.ShapeImage"), System.Drawing.Image)
        Me.btnShisan.ShowFocusRect = False
        Me.btnShisan.ShowOutline = False
        Me.btnShisan.Size = New System.Drawing.Size(39, 24)
        Me.btnShisan.TabIndex = 9
        Me.btnShisan.Text = "資産"
        Me.btnShisan.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnShisan.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnFusai
        '
        Me.btnFusai.AcceptsFocus = False
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.BackColor2 = System.Drawing.Color.Silver
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.btnFusai.Appearance = Appearance3
        Me.btnFusai.BackColorInternal = System.Drawing.Color.Transparent
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Me.btnFusai.HotTrackAppearance = Appearance4
        Me.btnFusai.Location = New System.Drawing.Point(79, 6)
        Me.btnFusai.Name = "btnFusai"
        Me.btnFusai.ShapeImage = CType(resources.GetObject("btnFusai.ShapeImage"), System.Drawing.Image)
        Me.btnFusai.ShowFocusRect = False
        Me.btnFusai.ShowOutline = False
        Me.btnFusai.Size = New System.Drawing.Size(39, 24)
        Me.btnFusai.TabIndex = 10
        Me.btnFusai.Text = "負債"
        Me.btnFusai.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnFusai.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnJunshisan
        '
        Me.btnJunshisan.AcceptsFocus = False
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.BackColor2 = System.Drawing.Color.Silver
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.btnJunshisan.Appearance = Appearance5
        Me.btnJunshisan.BackColorInternal = System.Drawing.Color.Transparent
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Me.btnJunshisan.HotTrackAppearance = Appearance6
        Me.btnJunshisan.Location = New System.Drawing.Point(113, 6)
        Me.btnJunshisan.Name = "btnJunshisan"
        Me.btnJunshisan.ShapeImage = CType(resources.GetObject("btnJunshisan.ShapeImage"), System.Drawing.Image)
        Me.btnJunshisan.ShowFocusRect = False
        Me.btnJunshisan.ShowOutline = False
        Me.btnJunshisan.Size = New System.Drawing.Size(50, 24)
        Me.btnJunshisan.TabIndex = 11
        Me.btnJunshisan.Text = "純資産"
        Me.btnJunshisan.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnJunshisan.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnHiyo
        '
        Me.btnHiyo.AcceptsFocus = False
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.BackColor2 = System.Drawing.Color.Silver
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.btnHiyo.Appearance = Appearance7
        Me.btnHiyo.BackColorInternal = System.Drawing.Color.Transparent
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Me.btnHiyo.HotTrackAppearance = Appearance8
        Me.btnHiyo.Location = New System.Drawing.Point(157, 6)
        Me.btnHiyo.Name = "btnHiyo"
        Me.btnHiyo.ShapeImage = CType(resources.GetObject("btnHiyo.ShapeImage"), System.Drawing.Image)
        Me.btnHiyo.ShowFocusRect = False
        Me.btnHiyo.ShowOutline = False
        Me.btnHiyo.Size = New System.Drawing.Size(39, 24)
        Me.btnHiyo.TabIndex = 12
        Me.btnHiyo.Text = "費用"
        Me.btnHiyo.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnHiyo.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnShueki
        '
        Me.btnShueki.AcceptsFocus = False
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.BackColor2 = System.Drawing.Color.Silver
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.btnShueki.Appearance = Appearance9
        Me.btnShueki.BackColorInternal = System.Drawing.Color.Transparent
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Me.btnShueki.HotTrackAppearance = Appearance10
        Me.btnShueki.Location = New System.Drawing.Point(189, 6)
        Me.btnShueki.Name = "btnShueki"
        Me.btnShueki.ShapeImage = CType(resources.GetObject("btnShueki.ShapeImage"), System.Drawing.Image)
        Me.btnShueki.ShowFocusRect = False
        Me.btnShueki.ShowOutline = False
        Me.btnShueki.Size = New System.Drawing.Size(39, 24)
        Me.btnShueki.TabIndex = 13
        Me.btnShueki.Text = "収益"
        Me.btnShueki.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnShueki.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnSeizo
        '
        Me.btnSeizo.AcceptsFocus = False
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.BackColor2 = System.Drawing.Color.Silver
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.btnSeizo.Appearance = Appearance11
        Me.btnSeizo.BackColorInternal = System.Drawing.Color.Transparent
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Me.btnSeizo.HotTrackAppearance = Appearance12
        Me.btnSeizo.Location = New System.Drawing.Point(220, 6)
        Me.btnSeizo.Name = "btnSeizo"
        Me.btnSeizo.ShapeImage = CType(resources.GetObject("btnSeizo.ShapeImage"), System.Drawing.Image)
        Me.btnSeizo.ShowFocusRect = False
        Me.btnSeizo.ShowOutline = False
        Me.btnSeizo.Size = New System.Drawing.Size(59, 24)
        Me.btnSeizo.TabIndex = 14
        Me.btnSeizo.Text = "製造原価"
        Me.btnSeizo.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnSeizo.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnAll
        '
        Me.btnAll.AcceptsFocus = False
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.BackColor2 = System.Drawing.Color.WhiteSmoke
        Appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance13.BackHatchStyle = Infragistics.Win.BackHatchStyle.None
        Me.btnAll.Appearance = Appearance13
        Me.btnAll.BackColorInternal = System.Drawing.Color.White
        Appearance14.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(189, Byte), Integer))
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Me.btnAll.HotTrackAppearance = Appearance14
        Me.btnAll.Location = New System.Drawing.Point(15, 6)
        Me.btnAll.Name = "btnAll"
        Me.btnAll.ShapeImage = CType(resources.GetObject("btnAll.ShapeImage"), System.Drawing.Image)
        Me.btnAll.ShowFocusRect = False
        Me.btnAll.ShowOutline = False
        Me.btnAll.Size = New System.Drawing.Size(37, 24)
        Me.btnAll.TabIndex = 15
        Me.btnAll.Text = "全て"
        Me.btnAll.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnAll.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'pic1
        '
        Appearance15.BackColor = System.Drawing.Color.Transparent
        Appearance15.BackColor2 = System.Drawing.Color.Transparent
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Me.pic1.Appearance = Appearance15
        Me.pic1.BackColorInternal = System.Drawing.Color.Transparent
        Me.pic1.Location = New System.Drawing.Point(17, 25)
        Me.pic1.Name = "pic1"
        Me.pic1.Size = New System.Drawing.Size(261, 5)
        Me.pic1.TabIndex = 16
        Me.pic1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexButton1
        '
        Me.JalnorexButton1.AcceptsFocus = False
        Appearance16.BackColor = System.Drawing.Color.White
        Appearance16.BackColor2 = System.Drawing.Color.Gray
        Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.JalnorexButton1.Appearance = Appearance16
        Me.JalnorexButton1.BackColorInternal = System.Drawing.Color.Transparent
        Me.JalnorexButton1.Location = New System.Drawing.Point(88, 9)
        Me.JalnorexButton1.Name = "JalnorexButton1"
        Me.JalnorexButton1.ShapeImage = CType(resources.GetObject("JalnorexButton1.ShapeImage"), System.Drawing.Image)
        Me.JalnorexButton1.ShowFocusRect = False
        Me.JalnorexButton1.ShowOutline = False
        Me.JalnorexButton1.Size = New System.Drawing.Size(39, 24)
        Me.JalnorexButton1.TabIndex = 10
        Me.JalnorexButton1.Text = "負債"
        Me.JalnorexButton1.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.JalnorexButton1.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'JalnorexButton2
        '
        Me.JalnorexButton2.AcceptsFocus = False
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.BackColor2 = System.Drawing.Color.Gray
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.JalnorexButton2.Appearance = Appearance17
        Me.JalnorexButton2.BackColorInternal = System.Drawing.Color.Transparent
        Me.JalnorexButton2.Location = New System.Drawing.Point(120, 9)
        Me.JalnorexButton2.Name = "JalnorexButton2"
        Me.JalnorexButton2.ShapeImage = CType(resources.GetObject("JalnorexButton2.ShapeImage"), System.Drawing.Image)
        Me.JalnorexButton2.ShowFocusRect = False
        Me.JalnorexButton2.ShowOutline = False
        Me.JalnorexButton2.Size = New System.Drawing.Size(50, 24)
        Me.JalnorexButton2.TabIndex = 11
        Me.JalnorexButton2.Text = "純資産"
        Me.JalnorexButton2.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.JalnorexButton2.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'JalnorexButton3
        '
        Me.JalnorexButton3.AcceptsFocus = False
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.BackColor2 = System.Drawing.Color.Gray
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.JalnorexButton3.Appearance = Appearance18
        Me.JalnorexButton3.BackColorInternal = System.Drawing.Color.Transparent
        Me.JalnorexButton3.Location = New System.Drawing.Point(168, 9)
        Me.JalnorexButton3.Name = "JalnorexButton3"
        Me.JalnorexButton3.ShapeImage = CType(resources.GetObject("JalnorexButton3.ShapeImage"), System.Drawing.Image)
        Me.JalnorexButton3.ShowFocusRect = False
        Me.JalnorexButton3.ShowOutline = False
        Me.JalnorexButton3.Size = New System.Drawing.Size(39, 24)
        Me.JalnorexButton3.TabIndex = 12
        Me.JalnorexButton3.Text = "費用"
        Me.JalnorexButton3.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.JalnorexButton3.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'JalnorexButton4
        '
        Me.JalnorexButton4.AcceptsFocus = False
        Appearance19.BackColor = System.Drawing.Color.White
        Appearance19.BackColor2 = System.Drawing.Color.Gray
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.JalnorexButton4.Appearance = Appearance19
        Me.JalnorexButton4.BackColorInternal = System.Drawing.Color.Transparent
        Me.JalnorexButton4.Location = New System.Drawing.Point(200, 9)
        Me.JalnorexButton4.Name = "JalnorexButton4"
        Me.JalnorexButton4.ShapeImage = CType(resources.GetObject("JalnorexButton4.ShapeImage"), System.Drawing.Image)
        Me.JalnorexButton4.ShowFocusRect = False
        Me.JalnorexButton4.ShowOutline = False
        Me.JalnorexButton4.Size = New System.Drawing.Size(39, 24)
        Me.JalnorexButton4.TabIndex = 13
        Me.JalnorexButton4.Text = "収益"
        Me.JalnorexButton4.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.JalnorexButton4.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'JalnorexButton5
        '
        Me.JalnorexButton5.AcceptsFocus = False
        Appearance20.BackColor = System.Drawing.Color.White
        Appearance20.BackColor2 = System.Drawing.Color.Gray
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Me.JalnorexButton5.Appearance = Appearance20
        Me.JalnorexButton5.BackColorInternal = System.Drawing.Color.Transparent
        Me.JalnorexButton5.Location = New System.Drawing.Point(56, 9)
        Me.JalnorexButton5.Name = "JalnorexButton5"
        Me.JalnorexButton5.ShapeImage = CType(resources.GetObject("JalnorexButton5.ShapeImage"), System.Drawing.Image)
        Me.JalnorexButton5.ShowFocusRect = False
        Me.JalnorexButton5.ShowOutline = False
        Me.JalnorexButton5.Size = New System.Drawing.Size(39, 24)
        Me.JalnorexButton5.TabIndex = 9
        Me.JalnorexButton5.Text = "資産"
        Me.JalnorexButton5.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.JalnorexButton5.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'pic2
        '
        Appearance21.BackColor = System.Drawing.Color.Transparent
        Appearance21.BackColor2 = System.Drawing.Color.Transparent
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.None
        Me.pic2.Appearance = Appearance21
        Me.pic2.BackColorInternal = System.Drawing.Color.Transparent
        Me.pic2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.pic2.Location = New System.Drawing.Point(16, 25)
        Me.pic2.Name = "pic2"
        Me.pic2.Size = New System.Drawing.Size(263, 6)
        Me.pic2.TabIndex = 17
        Me.pic2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'frmZaiFwKamokuGuideForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(296, 366)
        Me.Controls.Add(Me.pic1)
        Me.Controls.Add(Me.pic2)
        Me.Controls.Add(Me.btnSeizo)
        Me.Controls.Add(Me.btnShueki)
        Me.Controls.Add(Me.btnHiyo)
        Me.Controls.Add(Me.btnJunshisan)
        Me.Controls.Add(Me.btnFusai)
        Me.Controls.Add(Me.btnShisan)
        Me.Controls.Add(Me.btnAll)
        Me.Controls.Add(Me.JalnorexButton1)
        Me.Controls.Add(Me.JalnorexButton2)
        Me.Controls.Add(Me.JalnorexButton3)
        Me.Controls.Add(Me.JalnorexButton4)
        Me.Controls.Add(Me.JalnorexButton5)
        Me.Name = "frmZaiFwKamokuGuideForm"
        Me.Text = "frmZaiFwKamokuGuideForm"
        Me.Controls.SetChildIndex(Me.JalnorexButton5, 0)
        Me.Controls.SetChildIndex(Me.JalnorexButton4, 0)
        Me.Controls.SetChildIndex(Me.JalnorexButton3, 0)
        Me.Controls.SetChildIndex(Me.JalnorexButton2, 0)
        Me.Controls.SetChildIndex(Me.JalnorexButton1, 0)
        Me.Controls.SetChildIndex(Me.cmbNarrow, 0)
        Me.Controls.SetChildIndex(Me.btnAddGuide, 0)
        Me.Controls.SetChildIndex(Me.dgdBook, 0)
        Me.Controls.SetChildIndex(Me.btnOK, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.lblReset, 0)
        Me.Controls.SetChildIndex(Me.guideTipLabel, 0)
        Me.Controls.SetChildIndex(Me.btnAll, 0)
        Me.Controls.SetChildIndex(Me.btnShisan, 0)
        Me.Controls.SetChildIndex(Me.btnFusai, 0)
        Me.Controls.SetChildIndex(Me.btnJunshisan, 0)
        Me.Controls.SetChildIndex(Me.btnHiyo, 0)
        Me.Controls.SetChildIndex(Me.btnShueki, 0)
        Me.Controls.SetChildIndex(Me.btnSeizo, 0)
        Me.Controls.SetChildIndex(Me.pic2, 0)
        Me.Controls.SetChildIndex(Me.pic1, 0)
        CType(Me.cmbNarrow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdBook.ResumeLayout(False)
        CType(Me.dgdGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnShisan As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnFusai As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnJunshisan As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnHiyo As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnShueki As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnSeizo As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnAll As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents pic1 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexButton1 As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents JalnorexButton2 As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents JalnorexButton3 As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents JalnorexButton4 As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents pic2 As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexButton5 As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
End Class
