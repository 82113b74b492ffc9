Imports Infragistics.Win

Partial Class frmZaiCfKeisanKikanSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase


    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Private WithEvents optKeisanKikankbn3 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optKeisanKikankbn2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optKeisanKikankbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optKeisanKikankbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents pnlKeisanKikankbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlKeisanTsuki As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Private WithEvents txtKeisanTsukiFrom As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Private WithEvents pnlOutputMonthShihanki As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Private WithEvents optOutputMonthShihanki1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optOutputMonthShihanki2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optOutputMonthShihanki3 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optOutputMonthShihanki0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents lblKeisanKikanToTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents lblKeisanKikanFromTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents uclKeisanKikanTo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Private WithEvents uclOutputMonthShihanki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclKeisanKikankbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclKeisanTsuki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents lblKeisanKikanFromTo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

    ''' 注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    '''フォーム デザイナーを使用して変更できます。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlKeisanKikankbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKeisanKikankbn3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKeisanKikankbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKeisanKikankbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKeisanKikankbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKeisanKikankbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputMonthShihanki = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optOutputMonthShihanki3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputMonthShihanki2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclOutputMonthShihanki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optOutputMonthShihanki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputMonthShihanki0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.txtKeisanTsukiFrom = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.uclKeisanKikanTo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.lblKeisanKikanFromTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblKeisanKikanToTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclKeisanTsuki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblKeisanKikanFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlKeisanTsuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.pnlKeisanKikankbn.SuspendLayout()
        Me.pnlOutputMonthShihanki.SuspendLayout()
        CType(Me.txtKeisanTsukiFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKeisanTsuki.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "開始"
        Me.uclBaseFunction.SF2KeyText = "案内前進"
        Me.uclBaseFunction.SF3KeyText = "案内後退"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'pnlKeisanKikankbn
        '
        Me.pnlKeisanKikankbn.Controls.Add(Me.optKeisanKikankbn3)
        Me.pnlKeisanKikankbn.Controls.Add(Me.optKeisanKikankbn2)
        Me.pnlKeisanKikankbn.Controls.Add(Me.optKeisanKikankbn1)
        Me.pnlKeisanKikankbn.Controls.Add(Me.optKeisanKikankbn0)
        Me.pnlKeisanKikankbn.Controls.Add(Me.uclKeisanKikankbn)
        Me.pnlKeisanKikankbn.Location = New System.Drawing.Point(16, 48)
        Me.pnlKeisanKikankbn.Name = "pnlKeisanKikankbn"
        Me.pnlKeisanKikankbn.Size = New System.Drawing.Size(560, 36)
        Me.pnlKeisanKikankbn.TabIndex = 0
        '
        'optKeisanKikankbn3
        '
        Me.optKeisanKikankbn3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.optKeisanKikankbn3.Location = New System.Drawing.Point(336, 8)
        Me.optKeisanKikankbn3.Name = "optKeisanKikankbn3"
        Me.optKeisanKikankbn3.Size = New System.Drawing.Size(60, 20)
        Me.optKeisanKikankbn3.TabIndex = 3
        Me.optKeisanKikankbn3.Text = "月次"
        '
        'optKeisanKikankbn2
        '
        Me.optKeisanKikankbn2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.optKeisanKikankbn2.Location = New System.Drawing.Point(264, 8)
        Me.optKeisanKikankbn2.Name = "optKeisanKikankbn2"
        Me.optKeisanKikankbn2.Size = New System.Drawing.Size(72, 20)
        Me.optKeisanKikankbn2.TabIndex = 2
        Me.optKeisanKikankbn2.Text = "四半期"
        '
        'optKeisanKikankbn1
        '
        Me.optKeisanKikankbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.optKeisanKikankbn1.Location = New System.Drawing.Point(204, 8)
        Me.optKeisanKikankbn1.Name = "optKeisanKikankbn1"
        Me.optKeisanKikankbn1.Size = New System.Drawing.Size(60, 20)
        Me.optKeisanKikankbn1.TabIndex = 1
        Me.optKeisanKikankbn1.Text = "半期"
        '
        'optKeisanKikankbn0
        '
        Me.optKeisanKikankbn0.Checked = True
        Me.optKeisanKikankbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.optKeisanKikankbn0.Location = New System.Drawing.Point(144, 8)
        Me.optKeisanKikankbn0.Name = "optKeisanKikankbn0"
        Me.optKeisanKikankbn0.Size = New System.Drawing.Size(60, 20)
        Me.optKeisanKikankbn0.TabIndex = 0
        Me.optKeisanKikankbn0.TabStop = True
        Me.optKeisanKikankbn0.Text = "通期"
        '
        'uclKeisanKikankbn
        '
        Me.uclKeisanKikankbn.Location = New System.Drawing.Point(8, 8)
        Me.uclKeisanKikankbn.Name = "uclKeisanKikankbn"
        Me.uclKeisanKikankbn.Size = New System.Drawing.Size(125, 24)
        Me.uclKeisanKikankbn.TabIndex = 62
        Me.uclKeisanKikankbn.TabStop = False
        Me.uclKeisanKikankbn.Text = "計算期間"
        '
        'pnlOutputMonthShihanki
        '
        Me.pnlOutputMonthShihanki.Controls.Add(Me.optOutputMonthShihanki3)
        Me.pnlOutputMonthShihanki.Controls.Add(Me.optOutputMonthShihanki2)
        Me.pnlOutputMonthShihanki.Controls.Add(Me.uclOutputMonthShihanki)
        Me.pnlOutputMonthShihanki.Controls.Add(Me.optOutputMonthShihanki1)
        Me.pnlOutputMonthShihanki.Controls.Add(Me.optOutputMonthShihanki0)
        Me.pnlOutputMonthShihanki.Location = New System.Drawing.Point(16, 88)
        Me.pnlOutputMonthShihanki.Name = "pnlOutputMonthShihanki"
        Me.pnlOutputMonthShihanki.Size = New System.Drawing.Size(560, 36)
        Me.pnlOutputMonthShihanki.TabIndex = 61
        '
        'optOutputMonthShihanki3
        '
        Me.optOutputMonthShihanki3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputMonthShihanki3.Location = New System.Drawing.Point(440, 8)
        Me.optOutputMonthShihanki3.Name = "optOutputMonthShihanki3"
        Me.optOutputMonthShihanki3.Size = New System.Drawing.Size(101, 24)
        Me.optOutputMonthShihanki3.TabIndex = 6
        Me.optOutputMonthShihanki3.TabStop = True
        Me.optOutputMonthShihanki3.Text = "第４四半期"
        '
        'optOutputMonthShihanki2
        '
        Me.optOutputMonthShihanki2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputMonthShihanki2.Location = New System.Drawing.Point(344, 8)
        Me.optOutputMonthShihanki2.Name = "optOutputMonthShihanki2"
        Me.optOutputMonthShihanki2.Size = New System.Drawing.Size(101, 24)
        Me.optOutputMonthShihanki2.TabIndex = 5
        Me.optOutputMonthShihanki2.TabStop = True
        Me.optOutputMonthShihanki2.Text = "第３四半期"
        '
        'uclOutputMonthShihanki
        '
        Me.uclOutputMonthShihanki.Location = New System.Drawing.Point(8, 8)
        Me.uclOutputMonthShihanki.Name = "uclOutputMonthShihanki"
        Me.uclOutputMonthShihanki.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputMonthShihanki.TabIndex = 63
        Me.uclOutputMonthShihanki.TabStop = False
        Me.uclOutputMonthShihanki.Text = "四半期区分"
        '
        'optOutputMonthShihanki1
        '
        Me.optOutputMonthShihanki1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputMonthShihanki1.Location = New System.Drawing.Point(240, 8)
        Me.optOutputMonthShihanki1.Name = "optOutputMonthShihanki1"
        Me.optOutputMonthShihanki1.Size = New System.Drawing.Size(101, 24)
        Me.optOutputMonthShihanki1.TabIndex = 4
        Me.optOutputMonthShihanki1.TabStop = True
        Me.optOutputMonthShihanki1.Text = "第２四半期"
        '
        'optOutputMonthShihanki0
        '
        Me.optOutputMonthShihanki0.Checked = True
        Me.optOutputMonthShihanki0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputMonthShihanki0.Location = New System.Drawing.Point(144, 8)
        Me.optOutputMonthShihanki0.Name = "optOutputMonthShihanki0"
        Me.optOutputMonthShihanki0.Size = New System.Drawing.Size(101, 24)
        Me.optOutputMonthShihanki0.TabIndex = 3
        Me.optOutputMonthShihanki0.TabStop = True
        Me.optOutputMonthShihanki0.Text = "第１四半期"
        '
        'txtKeisanTsukiFrom
        '
        Me.txtKeisanTsukiFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeisanTsukiFrom.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKeisanTsukiFrom.ClearAction = GrapeCity.Win.Input.ClearAction.ResetText
        Me.txtKeisanTsukiFrom.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "0", "")
        Me.txtKeisanTsukiFrom.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtKeisanTsukiFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKeisanTsukiFrom.Format = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "0", "")
        Me.txtKeisanTsukiFrom.Location = New System.Drawing.Point(144, 8)
        Me.txtKeisanTsukiFrom.MaxValue = New Decimal(New Integer() {13, 0, 0, 0})
        Me.txtKeisanTsukiFrom.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtKeisanTsukiFrom.Name = "txtKeisanTsukiFrom"
        Me.txtKeisanTsukiFrom.ReadOnly = True
        Me.txtKeisanTsukiFrom.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.GoNextControl, GrapeCity.Win.Input.KeyActions.GoPreviousControl})
        Me.txtKeisanTsukiFrom.Size = New System.Drawing.Size(25, 20)
        Me.txtKeisanTsukiFrom.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Hide, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtKeisanTsukiFrom.TabIndex = 8
        Me.txtKeisanTsukiFrom.TabStop = False
        Me.txtKeisanTsukiFrom.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKeisanTsukiFrom.Value = Nothing
        '
        'uclKeisanKikanTo
        '
        Me.uclKeisanKikanTo.GuideData = Nothing
        Me.uclKeisanKikanTo.Location = New System.Drawing.Point(256, 8)
        Me.uclKeisanKikanTo.Modified = False
        Me.uclKeisanKikanTo.Name = "uclKeisanKikanTo"
        Me.uclKeisanKikanTo.Size = New System.Drawing.Size(25, 20)
        Me.uclKeisanKikanTo.TabIndex = 11
        Me.uclKeisanKikanTo.Value = Nothing
        '
        'lblKeisanKikanFromTanni
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKeisanKikanFromTanni.Appearance = Appearance1
        Me.lblKeisanKikanFromTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblKeisanKikanFromTanni.Location = New System.Drawing.Point(176, 8)
        Me.lblKeisanKikanFromTanni.Name = "lblKeisanKikanFromTanni"
        Me.lblKeisanKikanFromTanni.Size = New System.Drawing.Size(20, 20)
        Me.lblKeisanKikanFromTanni.TabIndex = 9
        Me.lblKeisanKikanFromTanni.Text = "月"
        '
        'lblKeisanKikanToTanni
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKeisanKikanToTanni.Appearance = Appearance2
        Me.lblKeisanKikanToTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblKeisanKikanToTanni.Location = New System.Drawing.Point(288, 8)
        Me.lblKeisanKikanToTanni.Name = "lblKeisanKikanToTanni"
        Me.lblKeisanKikanToTanni.Size = New System.Drawing.Size(20, 20)
        Me.lblKeisanKikanToTanni.TabIndex = 12
        Me.lblKeisanKikanToTanni.Text = "月"
        '
        'uclKeisanTsuki
        '
        Me.uclKeisanTsuki.Location = New System.Drawing.Point(8, 8)
        Me.uclKeisanTsuki.Name = "uclKeisanTsuki"
        Me.uclKeisanTsuki.Size = New System.Drawing.Size(125, 24)
        Me.uclKeisanTsuki.TabIndex = 62
        Me.uclKeisanTsuki.TabStop = False
        Me.uclKeisanTsuki.Text = "計算月"
        '
        'lblKeisanKikanFromTo
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKeisanKikanFromTo.Appearance = Appearance3
        Me.lblKeisanKikanFromTo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.lblKeisanKikanFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblKeisanKikanFromTo.Location = New System.Drawing.Point(216, 8)
        Me.lblKeisanKikanFromTo.Name = "lblKeisanKikanFromTo"
        Me.lblKeisanKikanFromTo.Size = New System.Drawing.Size(20, 20)
        Me.lblKeisanKikanFromTo.TabIndex = 10
        Me.lblKeisanKikanFromTo.Text = "～"
        '
        'pnlKeisanTsuki
        '
        Me.pnlKeisanTsuki.Controls.Add(Me.uclKeisanKikanTo)
        Me.pnlKeisanTsuki.Controls.Add(Me.txtKeisanTsukiFrom)
        Me.pnlKeisanTsuki.Controls.Add(Me.lblKeisanKikanFromTo)
        Me.pnlKeisanTsuki.Controls.Add(Me.uclKeisanTsuki)
        Me.pnlKeisanTsuki.Controls.Add(Me.lblKeisanKikanToTanni)
        Me.pnlKeisanTsuki.Controls.Add(Me.lblKeisanKikanFromTanni)
        Me.pnlKeisanTsuki.Location = New System.Drawing.Point(16, 128)
        Me.pnlKeisanTsuki.Name = "pnlKeisanTsuki"
        Me.pnlKeisanTsuki.Size = New System.Drawing.Size(560, 36)
        Me.pnlKeisanTsuki.TabIndex = 63
        '
        'frmZaiCfKeisanKikanSettei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlKeisanTsuki)
        Me.Controls.Add(Me.pnlKeisanKikankbn)
        Me.Controls.Add(Me.pnlOutputMonthShihanki)
        Me.Name = "frmZaiCfKeisanKikanSettei"
        Me.Text = "計算期間設定"
        Me.UseConfirmArea = False
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.pnlOutputMonthShihanki, 0)
        Me.Controls.SetChildIndex(Me.pnlKeisanKikankbn, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnlKeisanTsuki, 0)
        Me.pnlKeisanKikankbn.ResumeLayout(False)
        Me.pnlOutputMonthShihanki.ResumeLayout(False)
        CType(Me.txtKeisanTsukiFrom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKeisanTsuki.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
