<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSpNumbering
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblCountList = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclKiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclNumberingMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclSort = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclRenbanShitei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclStartNo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlKiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optKiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.lblFromToMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblToMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFromMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclToMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.uclFromMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.pnlSort = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optSort1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSort0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.txtStartNo = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
        Me.pnlRenbanShitei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optRenbanShitei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optRenbanShitei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclShiwakeList = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwInnerShiwakeGuide
        Me.pnlKiKbn.SuspendLayout()
        Me.pnlSort.SuspendLayout()
        CType(Me.txtStartNo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRenbanShitei.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "開始"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'lblCountList
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblCountList.Appearance = Appearance1
        Me.lblCountList.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblCountList.Location = New System.Drawing.Point(16, 48)
        Me.lblCountList.Name = "lblCountList"
        Me.lblCountList.Size = New System.Drawing.Size(80, 20)
        Me.lblCountList.TabIndex = 62
        Me.lblCountList.Text = "仕訳伝票"
        '
        'uclKiKbn
        '
        Me.uclKiKbn.Location = New System.Drawing.Point(248, 80)
        Me.uclKiKbn.Name = "uclKiKbn"
        Me.uclKiKbn.Size = New System.Drawing.Size(120, 20)
        Me.uclKiKbn.TabIndex = 73
        Me.uclKiKbn.TabStop = False
        Me.uclKiKbn.Text = "当期・翌期"
        '
        'uclNumberingMonth
        '
        Me.uclNumberingMonth.Location = New System.Drawing.Point(248, 120)
        Me.uclNumberingMonth.Name = "uclNumberingMonth"
        Me.uclNumberingMonth.Size = New System.Drawing.Size(120, 20)
        Me.uclNumberingMonth.TabIndex = 74
        Me.uclNumberingMonth.TabStop = False
        Me.uclNumberingMonth.Text = "処理月"
        '
        'uclSort
        '
        Me.uclSort.Location = New System.Drawing.Point(208, 160)
        Me.uclSort.Name = "uclSort"
        Me.uclSort.Size = New System.Drawing.Size(160, 20)
        Me.uclSort.TabIndex = 75
        Me.uclSort.TabStop = False
        Me.uclSort.Text = "ナンバリング順序"
        '
        'uclRenbanShitei
        '
        Me.uclRenbanShitei.Location = New System.Drawing.Point(208, 200)
        Me.uclRenbanShitei.Name = "uclRenbanShitei"
        Me.uclRenbanShitei.Size = New System.Drawing.Size(160, 20)
        Me.uclRenbanShitei.TabIndex = 76
        Me.uclRenbanShitei.TabStop = False
        Me.uclRenbanShitei.Text = "複数月のナンバリング方法"
        '
        'uclStartNo
        '
        Me.uclStartNo.Location = New System.Drawing.Point(248, 240)
        Me.uclStartNo.Name = "uclStartNo"
        Me.uclStartNo.Size = New System.Drawing.Size(120, 20)
        Me.uclStartNo.TabIndex = 77
        Me.uclStartNo.TabStop = False
        Me.uclStartNo.Text = "開始伝票番号"
        '
        'pnlKiKbn
        '
        Me.pnlKiKbn.Controls.Add(Me.optKiKbn1)
        Me.pnlKiKbn.Controls.Add(Me.optKiKbn0)
        Me.pnlKiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKiKbn.Location = New System.Drawing.Point(384, 80)
        Me.pnlKiKbn.Name = "pnlKiKbn"
        Me.pnlKiKbn.Size = New System.Drawing.Size(184, 20)
        Me.pnlKiKbn.TabIndex = 1
        '
        'optKiKbn1
        '
        Me.optKiKbn1.Location = New System.Drawing.Point(104, 0)
        Me.optKiKbn1.Name = "optKiKbn1"
        Me.optKiKbn1.Size = New System.Drawing.Size(64, 20)
        Me.optKiKbn1.TabIndex = 1
        Me.optKiKbn1.Text = "翌期"
        '
        'optKiKbn0
        '
        Me.optKiKbn0.Checked = True
        Me.optKiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optKiKbn0.Name = "optKiKbn0"
        Me.optKiKbn0.Size = New System.Drawing.Size(64, 20)
        Me.optKiKbn0.TabIndex = 0
        Me.optKiKbn0.TabStop = True
        Me.optKiKbn0.Text = "当期"
        '
        'lblFromToMonth
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFromToMonth.Appearance = Appearance2
        Me.lblFromToMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromToMonth.Location = New System.Drawing.Point(432, 120)
        Me.lblFromToMonth.Name = "lblFromToMonth"
        Me.lblFromToMonth.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToMonth.TabIndex = 81
        Me.lblFromToMonth.Text = "～"
        '
        'lblToMonth
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblToMonth.Appearance = Appearance3
        Me.lblToMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToMonth.Location = New System.Drawing.Point(480, 120)
        Me.lblToMonth.Name = "lblToMonth"
        Me.lblToMonth.Size = New System.Drawing.Size(24, 20)
        Me.lblToMonth.TabIndex = 83
        Me.lblToMonth.Text = "月"
        '
        'lblFromMonth
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblFromMonth.Appearance = Appearance4
        Me.lblFromMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromMonth.Location = New System.Drawing.Point(408, 120)
        Me.lblFromMonth.Name = "lblFromMonth"
        Me.lblFromMonth.Size = New System.Drawing.Size(24, 20)
        Me.lblFromMonth.TabIndex = 80
        Me.lblFromMonth.Text = "月"
        '
        'uclToMonth
        '
        Me.uclToMonth.GuideData = Nothing
        Me.uclToMonth.IsDrawGuideFlg = False
        Me.uclToMonth.Location = New System.Drawing.Point(456, 120)
        Me.uclToMonth.Modified = False
        Me.uclToMonth.Name = "uclToMonth"
        Me.uclToMonth.ShiwakeStartCheck = True
        Me.uclToMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclToMonth.TabIndex = 3
        Me.uclToMonth.Value = Nothing
        '
        'uclFromMonth
        '
        Me.uclFromMonth.GuideData = Nothing
        Me.uclFromMonth.IsDrawGuideFlg = False
        Me.uclFromMonth.Location = New System.Drawing.Point(384, 120)
        Me.uclFromMonth.Modified = False
        Me.uclFromMonth.Name = "uclFromMonth"
        Me.uclFromMonth.ShiwakeStartCheck = True
        Me.uclFromMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclFromMonth.TabIndex = 2
        Me.uclFromMonth.Value = Nothing
        '
        'pnlSort
        '
        Me.pnlSort.Controls.Add(Me.optSort1)
        Me.pnlSort.Controls.Add(Me.optSort0)
        Me.pnlSort.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlSort.Location = New System.Drawing.Point(384, 160)
        Me.pnlSort.Name = "pnlSort"
        Me.pnlSort.Size = New System.Drawing.Size(192, 20)
        Me.pnlSort.TabIndex = 4
        '
        'optSort1
        '
        Me.optSort1.Location = New System.Drawing.Point(104, 0)
        Me.optSort1.Name = "optSort1"
        Me.optSort1.Size = New System.Drawing.Size(72, 20)
        Me.optSort1.TabIndex = 1
        Me.optSort1.Text = "日付順"
        '
        'optSort0
        '
        Me.optSort0.Checked = True
        Me.optSort0.Location = New System.Drawing.Point(0, 0)
        Me.optSort0.Name = "optSort0"
        Me.optSort0.Size = New System.Drawing.Size(104, 20)
        Me.optSort0.TabIndex = 0
        Me.optSort0.TabStop = True
        Me.optSort0.Text = "月別入力順"
        '
        'txtStartNo
        '
        Me.txtStartNo.CalculateValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtStartNo.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtStartNo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtStartNo.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtStartNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtStartNo.Format = New GrapeCity.Win.Input.NumberDisplayFormat("######", "", "", "-", "", "", "")
        Me.txtStartNo.Location = New System.Drawing.Point(384, 240)
        Me.txtStartNo.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtStartNo.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtStartNo.Name = "txtStartNo"
        Me.txtStartNo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtStartNo.Size = New System.Drawing.Size(56, 20)
        Me.txtStartNo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtStartNo.TabIndex = 6
        Me.txtStartNo.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'pnlRenbanShitei
        '
        Me.pnlRenbanShitei.Controls.Add(Me.optRenbanShitei1)
        Me.pnlRenbanShitei.Controls.Add(Me.optRenbanShitei0)
        Me.pnlRenbanShitei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlRenbanShitei.Location = New System.Drawing.Point(384, 200)
        Me.pnlRenbanShitei.Name = "pnlRenbanShitei"
        Me.pnlRenbanShitei.Size = New System.Drawing.Size(224, 20)
        Me.pnlRenbanShitei.TabIndex = 5
        '
        'optRenbanShitei1
        '
        Me.optRenbanShitei1.Location = New System.Drawing.Point(104, 0)
        Me.optRenbanShitei1.Name = "optRenbanShitei1"
        Me.optRenbanShitei1.Size = New System.Drawing.Size(104, 20)
        Me.optRenbanShitei1.TabIndex = 1
        Me.optRenbanShitei1.Text = "複数月通し"
        '
        'optRenbanShitei0
        '
        Me.optRenbanShitei0.Checked = True
        Me.optRenbanShitei0.Location = New System.Drawing.Point(0, 0)
        Me.optRenbanShitei0.Name = "optRenbanShitei0"
        Me.optRenbanShitei0.Size = New System.Drawing.Size(104, 20)
        Me.optRenbanShitei0.TabIndex = 0
        Me.optRenbanShitei0.TabStop = True
        Me.optRenbanShitei0.Text = "各月別連番"
        '
        'uclShiwakeList
        '
        Me.uclShiwakeList.GuideData = Nothing
        Me.uclShiwakeList.Location = New System.Drawing.Point(16, 72)
        Me.uclShiwakeList.Name = "uclShiwakeList"
        Me.uclShiwakeList.ShiwakeStartCheck = True
        Me.uclShiwakeList.ShowYokki = True
        Me.uclShiwakeList.Size = New System.Drawing.Size(165, 338)
        Me.uclShiwakeList.TabIndex = 85
        Me.uclShiwakeList.TabStop = False
        '
        'frmZaiSpNumbering
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.uclShiwakeList)
        Me.Controls.Add(Me.txtStartNo)
        Me.Controls.Add(Me.pnlSort)
        Me.Controls.Add(Me.lblFromToMonth)
        Me.Controls.Add(Me.lblToMonth)
        Me.Controls.Add(Me.lblFromMonth)
        Me.Controls.Add(Me.uclToMonth)
        Me.Controls.Add(Me.uclFromMonth)
        Me.Controls.Add(Me.pnlKiKbn)
        Me.Controls.Add(Me.uclStartNo)
        Me.Controls.Add(Me.uclRenbanShitei)
        Me.Controls.Add(Me.uclSort)
        Me.Controls.Add(Me.uclNumberingMonth)
        Me.Controls.Add(Me.uclKiKbn)
        Me.Controls.Add(Me.lblCountList)
        Me.Controls.Add(Me.pnlRenbanShitei)
        Me.Name = "frmZaiSpNumbering"
        Me.Text = "仕訳伝票番号ナンバリング"
        Me.UseConfirmArea = False
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.pnlRenbanShitei, 0)
        Me.Controls.SetChildIndex(Me.lblCountList, 0)
        Me.Controls.SetChildIndex(Me.uclKiKbn, 0)
        Me.Controls.SetChildIndex(Me.uclNumberingMonth, 0)
        Me.Controls.SetChildIndex(Me.uclSort, 0)
        Me.Controls.SetChildIndex(Me.uclRenbanShitei, 0)
        Me.Controls.SetChildIndex(Me.uclStartNo, 0)
        Me.Controls.SetChildIndex(Me.pnlKiKbn, 0)
        Me.Controls.SetChildIndex(Me.uclFromMonth, 0)
        Me.Controls.SetChildIndex(Me.uclToMonth, 0)
        Me.Controls.SetChildIndex(Me.lblFromMonth, 0)
        Me.Controls.SetChildIndex(Me.lblToMonth, 0)
        Me.Controls.SetChildIndex(Me.lblFromToMonth, 0)
        Me.Controls.SetChildIndex(Me.pnlSort, 0)
        Me.Controls.SetChildIndex(Me.txtStartNo, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.uclShiwakeList, 0)
        Me.pnlKiKbn.ResumeLayout(False)
        Me.pnlSort.ResumeLayout(False)
        CType(Me.txtStartNo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRenbanShitei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblCountList As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents pnlKiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKiKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKiKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclSort As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclStartNo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlSort As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblFromToMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblToMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclToMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclKiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents txtStartNo As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents uclNumberingMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclShiwakeList As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwInnerShiwakeGuide
    Friend WithEvents uclRenbanShitei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optSort1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSort0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlRenbanShitei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optRenbanShitei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optRenbanShitei0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
End Class
