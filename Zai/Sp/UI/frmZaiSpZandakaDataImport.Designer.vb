Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Partial Class frmZaiSpZandakaDataImport
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase


    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Private WithEvents btnSansho As JalnorexButton
    Private WithEvents txtImportDataShiteiPath As JalnorexTextEditor
    Private WithEvents gpbImportNendo As JalnorexGroupBox
    Private WithEvents chkImportNendo0 As JalnorexCheckEditor
    Private WithEvents chkImportNendo1 As JalnorexCheckEditor
    Private WithEvents chkImportNendo2 As JalnorexCheckEditor
    Private WithEvents chkImportNendo3 As JalnorexCheckEditor
    Friend WithEvents uclImportDataShitei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents chkImportNendoToki As JalnorexCheckEditor
    Friend WithEvents lblAttentionToki As JalnorexLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtImportDataShiteiPath = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor
        Me.btnSansho = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.gpbImportNendo = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.chkImportNendo0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkImportNendo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkImportNendo2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkImportNendo3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.chkImportNendoToki = New Jalnorex.Ixvorio.Framework.UI.JalnorexCheckEditor
        Me.uclImportDataShitei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.lblAttentionToki = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        CType(Me.txtImportDataShiteiPath, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbImportNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbImportNendo.SuspendLayout()
        CType(Me.chkImportNendo0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkImportNendo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkImportNendo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkImportNendo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkImportNendoToki, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Visible = False
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'txtImportDataShiteiPath
        '
        Me.txtImportDataShiteiPath.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtImportDataShiteiPath.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImportDataShiteiPath.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtImportDataShiteiPath.Location = New System.Drawing.Point(128, 80)
        Me.txtImportDataShiteiPath.Name = "txtImportDataShiteiPath"
        Me.txtImportDataShiteiPath.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtImportDataShiteiPath.Size = New System.Drawing.Size(360, 20)
        Me.txtImportDataShiteiPath.TabIndex = 0
        Me.txtImportDataShiteiPath.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'btnSansho
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.btnSansho.Appearance = appearance1
        Me.btnSansho.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnSansho.ExecuteEnterClick = False
        Me.btnSansho.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSansho.Location = New System.Drawing.Point(496, 72)
        Me.btnSansho.MoveShiftEnter = True
        Me.btnSansho.Name = "btnSansho"
        Me.btnSansho.Size = New System.Drawing.Size(88, 32)
        Me.btnSansho.TabIndex = 1
        Me.btnSansho.Text = "参照"
        Me.btnSansho.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'gpbImportNendo
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.gpbImportNendo.Appearance = appearance2
        Me.gpbImportNendo.Controls.Add(Me.chkImportNendo0)
        Me.gpbImportNendo.Controls.Add(Me.chkImportNendo1)
        Me.gpbImportNendo.Controls.Add(Me.chkImportNendo2)
        Me.gpbImportNendo.Controls.Add(Me.chkImportNendo3)
        Me.gpbImportNendo.Controls.Add(Me.chkImportNendoToki)
        Me.gpbImportNendo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbImportNendo.HeaderAppearance = Appearance3
        Me.gpbImportNendo.Location = New System.Drawing.Point(16, 120)
        Me.gpbImportNendo.Name = "gpbImportNendo"
        Me.gpbImportNendo.Size = New System.Drawing.Size(380, 56)
        Me.gpbImportNendo.TabIndex = 2
        Me.gpbImportNendo.Text = "取込年度"
        '
        'chkImportNendo0
        '
        appearance4.FontData.Name = "MS UI Gothic"
        appearance4.FontData.SizeInPoints = 11.0!
        appearance4.TextVAlignAsString = "Middle"
        Me.chkImportNendo0.Appearance = appearance4
        Me.chkImportNendo0.Checked = True
        Me.chkImportNendo0.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkImportNendo0.Location = New System.Drawing.Point(80, 24)
        Me.chkImportNendo0.Name = "chkImportNendo0"
        Me.chkImportNendo0.Size = New System.Drawing.Size(56, 20)
        Me.chkImportNendo0.TabIndex = 3
        Me.chkImportNendo0.Text = "前期"
        '
        'chkImportNendo1
        '
        appearance5.FontData.Name = "MS UI Gothic"
        appearance5.FontData.SizeInPoints = 11.0!
        appearance5.TextVAlignAsString = "Middle"
        Me.chkImportNendo1.Appearance = appearance5
        Me.chkImportNendo1.Checked = True
        Me.chkImportNendo1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkImportNendo1.Location = New System.Drawing.Point(144, 24)
        Me.chkImportNendo1.Name = "chkImportNendo1"
        Me.chkImportNendo1.Size = New System.Drawing.Size(80, 20)
        Me.chkImportNendo1.TabIndex = 4
        Me.chkImportNendo1.Text = "前々期"
        '
        'chkImportNendo2
        '
        appearance6.FontData.Name = "MS UI Gothic"
        appearance6.FontData.SizeInPoints = 11.0!
        appearance6.TextVAlignAsString = "Middle"
        Me.chkImportNendo2.Appearance = appearance6
        Me.chkImportNendo2.Checked = True
        Me.chkImportNendo2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkImportNendo2.Location = New System.Drawing.Point(232, 24)
        Me.chkImportNendo2.Name = "chkImportNendo2"
        Me.chkImportNendo2.Size = New System.Drawing.Size(64, 20)
        Me.chkImportNendo2.TabIndex = 5
        Me.chkImportNendo2.Text = "３期前"
        '
        'chkImportNendo3
        '
        appearance7.FontData.Name = "MS UI Gothic"
        appearance7.FontData.SizeInPoints = 11.0!
        appearance7.TextVAlignAsString = "Middle"
        Me.chkImportNendo3.Appearance = appearance7
        Me.chkImportNendo3.Checked = True
        Me.chkImportNendo3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkImportNendo3.Location = New System.Drawing.Point(304, 24)
        Me.chkImportNendo3.Name = "chkImportNendo3"
        Me.chkImportNendo3.Size = New System.Drawing.Size(64, 20)
        Me.chkImportNendo3.TabIndex = 6
        Me.chkImportNendo3.Text = "４期前"
        '
        'chkImportNendoToki
        '
        Appearance8.FontData.Name = "MS UI Gothic"
        Appearance8.FontData.SizeInPoints = 11.0!
        Appearance8.TextVAlignAsString = "Middle"
        Me.chkImportNendoToki.Appearance = Appearance8
        Me.chkImportNendoToki.Checked = True
        Me.chkImportNendoToki.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkImportNendoToki.Location = New System.Drawing.Point(16, 24)
        Me.chkImportNendoToki.Name = "chkImportNendoToki"
        Me.chkImportNendoToki.Size = New System.Drawing.Size(56, 20)
        Me.chkImportNendoToki.TabIndex = 2
        Me.chkImportNendoToki.Text = "当期"
        '
        'uclImportDataShitei
        '
        Me.uclImportDataShitei.Location = New System.Drawing.Point(16, 80)
        Me.uclImportDataShitei.Name = "uclImportDataShitei"
        Me.uclImportDataShitei.Size = New System.Drawing.Size(104, 24)
        Me.uclImportDataShitei.TabIndex = 62
        Me.uclImportDataShitei.TabStop = False
        Me.uclImportDataShitei.Text = "取込データ指定"
        '
        'lblAttentionToki
        '
        appearance9.TextVAlignAsString = "Middle"
        Me.lblAttentionToki.Appearance = appearance9
        Me.lblAttentionToki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAttentionToki.Location = New System.Drawing.Point(32, 184)
        Me.lblAttentionToki.Name = "lblAttentionToki"
        Me.lblAttentionToki.Size = New System.Drawing.Size(350, 20)
        Me.lblAttentionToki.TabIndex = 63
        Me.lblAttentionToki.Text = "※ 当期は期首残高のみ取り込みをおこないます。"
        '
        'frmZaiSpZandakaDataImport
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblAttentionToki)
        Me.Controls.Add(Me.uclImportDataShitei)
        Me.Controls.Add(Me.gpbImportNendo)
        Me.Controls.Add(Me.btnSansho)
        Me.Controls.Add(Me.txtImportDataShiteiPath)
        Me.Name = "frmZaiSpZandakaDataImport"
        Me.Text = "残高データ取込処理"
        Me.UseConfirmArea = False
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.txtImportDataShiteiPath, 0)
        Me.Controls.SetChildIndex(Me.btnSansho, 0)
        Me.Controls.SetChildIndex(Me.gpbImportNendo, 0)
        Me.Controls.SetChildIndex(Me.uclImportDataShitei, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblAttentionToki, 0)
        CType(Me.txtImportDataShiteiPath, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbImportNendo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbImportNendo.ResumeLayout(False)
        CType(Me.chkImportNendo0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkImportNendo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkImportNendo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkImportNendo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkImportNendoToki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
