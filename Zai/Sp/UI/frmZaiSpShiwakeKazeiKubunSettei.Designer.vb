<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSpShiwakeKazeiKubunSettei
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

    Friend WithEvents lblCountList As Framework.UI.JalnorexLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Friend WithEvents pnlKiKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optKiKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKiKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblFromToMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblToMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromMonth As Framework.UI.JalnorexLabel
    Friend WithEvents uclToMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclKiKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKazeiKubunSetteiMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbKakuteiTsuki As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKakuteiTsuki1 As Framework.UI.JalnorexLabel
    Friend WithEvents uclShiwakeList As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwInnerShiwakeGuide
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblCountList = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclKiKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclKazeiKubunSetteiMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKiKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKiKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblFromToMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblToMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclToMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclFromMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclShiwakeList = New Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwInnerShiwakeGuide()
        Me.gpbKakuteiTsuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.lblKakuteiTsuki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.pnlKiKbn.SuspendLayout()
        CType(Me.gpbKakuteiTsuki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKakuteiTsuki.SuspendLayout()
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
        Me.uclKiKbn.Location = New System.Drawing.Point(208, 80)
        Me.uclKiKbn.Name = "uclKiKbn"
        Me.uclKiKbn.Size = New System.Drawing.Size(104, 20)
        Me.uclKiKbn.TabIndex = 73
        Me.uclKiKbn.TabStop = False
        Me.uclKiKbn.Text = "当期・翌期"
        '
        'uclKazeiKubunSetteiMonth
        '
        Me.uclKazeiKubunSetteiMonth.Location = New System.Drawing.Point(208, 120)
        Me.uclKazeiKubunSetteiMonth.Name = "uclKazeiKubunSetteiMonth"
        Me.uclKazeiKubunSetteiMonth.Size = New System.Drawing.Size(104, 20)
        Me.uclKazeiKubunSetteiMonth.TabIndex = 74
        Me.uclKazeiKubunSetteiMonth.TabStop = False
        Me.uclKazeiKubunSetteiMonth.Text = "処理月"
        '
        'pnlKiKbn
        '
        Me.pnlKiKbn.Controls.Add(Me.optKiKbn1)
        Me.pnlKiKbn.Controls.Add(Me.optKiKbn0)
        Me.pnlKiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKiKbn.Location = New System.Drawing.Point(328, 80)
        Me.pnlKiKbn.Name = "pnlKiKbn"
        Me.pnlKiKbn.Size = New System.Drawing.Size(136, 20)
        Me.pnlKiKbn.TabIndex = 1
        '
        'optKiKbn1
        '
        Me.optKiKbn1.Location = New System.Drawing.Point(64, 0)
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
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFromToMonth.Appearance = Appearance3
        Me.lblFromToMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromToMonth.Location = New System.Drawing.Point(377, 122)
        Me.lblFromToMonth.Name = "lblFromToMonth"
        Me.lblFromToMonth.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToMonth.TabIndex = 81
        Me.lblFromToMonth.Text = "～"
        '
        'lblToMonth
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblToMonth.Appearance = Appearance2
        Me.lblToMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToMonth.Location = New System.Drawing.Point(430, 122)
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
        Me.lblFromMonth.Location = New System.Drawing.Point(352, 122)
        Me.lblFromMonth.Name = "lblFromMonth"
        Me.lblFromMonth.Size = New System.Drawing.Size(24, 20)
        Me.lblFromMonth.TabIndex = 80
        Me.lblFromMonth.Text = "月"
        '
        'uclToMonth
        '
        Me.uclToMonth.GuideData = Nothing
        Me.uclToMonth.IsDrawGuideFlg = False
        Me.uclToMonth.Location = New System.Drawing.Point(406, 120)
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
        Me.uclFromMonth.Location = New System.Drawing.Point(328, 120)
        Me.uclFromMonth.Modified = False
        Me.uclFromMonth.Name = "uclFromMonth"
        Me.uclFromMonth.ShiwakeStartCheck = True
        Me.uclFromMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclFromMonth.TabIndex = 2
        Me.uclFromMonth.Value = Nothing
        '
        'uclShiwakeList
        '
        Me.uclShiwakeList.GuideData = Nothing
        Me.uclShiwakeList.Location = New System.Drawing.Point(16, 72)
        Me.uclShiwakeList.Name = "uclShiwakeList"
        Me.uclShiwakeList.ShiwakeStartCheck = True
        Me.uclShiwakeList.ShowYokki = True
        Me.uclShiwakeList.Size = New System.Drawing.Size(165, 338)
        Me.uclShiwakeList.TabIndex = 84
        Me.uclShiwakeList.TabStop = False
        '
        'gpbKakuteiTsuki
        '
        Me.gpbKakuteiTsuki.Controls.Add(Me.lblKakuteiTsuki1)
        Me.gpbKakuteiTsuki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbKakuteiTsuki.HeaderAppearance = Appearance5
        Me.gpbKakuteiTsuki.Location = New System.Drawing.Point(254, 184)
        Me.gpbKakuteiTsuki.Name = "gpbKakuteiTsuki"
        Me.gpbKakuteiTsuki.Size = New System.Drawing.Size(479, 95)
        Me.gpbKakuteiTsuki.TabIndex = 85
        '
        'lblKakuteiTsuki1
        '
        Me.lblKakuteiTsuki1.Location = New System.Drawing.Point(14, 16)
        Me.lblKakuteiTsuki1.Name = "lblKakuteiTsuki1"
        Me.lblKakuteiTsuki1.Size = New System.Drawing.Size(453, 64)
        Me.lblKakuteiTsuki1.TabIndex = 1
        Me.lblKakuteiTsuki1.Text = "免税且つ消費税計算しない設定時に入力した消費税区分が未設定の仕訳に対して、課税区分等の消費税区分" & _
    "を再設定します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "消費税区分が設" & _
    "定されている仕訳は処理の対象外となります。"
        '
        'frmZaiSpShiwakeKazeiKubunSettei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbKakuteiTsuki)
        Me.Controls.Add(Me.uclShiwakeList)
        Me.Controls.Add(Me.lblFromToMonth)
        Me.Controls.Add(Me.lblToMonth)
        Me.Controls.Add(Me.lblFromMonth)
        Me.Controls.Add(Me.uclToMonth)
        Me.Controls.Add(Me.uclFromMonth)
        Me.Controls.Add(Me.pnlKiKbn)
        Me.Controls.Add(Me.uclKazeiKubunSetteiMonth)
        Me.Controls.Add(Me.uclKiKbn)
        Me.Controls.Add(Me.lblCountList)
        Me.Name = "frmZaiSpShiwakeKazeiKubunSettei"
        Me.Text = "仕訳伝票課税区分設定"
        Me.UseConfirmArea = False
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.lblCountList, 0)
        Me.Controls.SetChildIndex(Me.uclKiKbn, 0)
        Me.Controls.SetChildIndex(Me.uclKazeiKubunSetteiMonth, 0)
        Me.Controls.SetChildIndex(Me.pnlKiKbn, 0)
        Me.Controls.SetChildIndex(Me.uclFromMonth, 0)
        Me.Controls.SetChildIndex(Me.uclToMonth, 0)
        Me.Controls.SetChildIndex(Me.lblFromMonth, 0)
        Me.Controls.SetChildIndex(Me.lblToMonth, 0)
        Me.Controls.SetChildIndex(Me.lblFromToMonth, 0)
        Me.Controls.SetChildIndex(Me.uclShiwakeList, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbKakuteiTsuki, 0)
        Me.pnlKiKbn.ResumeLayout(False)
        CType(Me.gpbKakuteiTsuki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKakuteiTsuki.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
