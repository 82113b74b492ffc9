<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFw2ShKeisanUchiwakeYoshikiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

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

    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents gpbShUchiHojoMeisai As Framework.UI.JalnorexGroupBox
    Friend WithEvents optShUchiHojoMeisai0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optShUchiHojoMeisai1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optShUchiHojoMeisai2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbShUchiZeigaiPLKamoku As Framework.UI.JalnorexGroupBox
    Friend WithEvents optShUchiZeigaiKamoku0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optShUchiZeigaiKamoku1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblHojoMeisaiHosoku As Framework.UI.JalnorexLabel
    Friend WithEvents gpbShUchiAmikake As Framework.UI.JalnorexGroupBox
    Friend WithEvents optShUchiAmikake0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optShUchiAmikake1 As Framework.UI.JalnorexRadioButton

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbShUchiHojoMeisai = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optShUchiHojoMeisai2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optShUchiHojoMeisai0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optShUchiHojoMeisai1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbShUchiZeigaiPLKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optShUchiZeigaiKamoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optShUchiZeigaiKamoku0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbShUchiAmikake = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optShUchiAmikake1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optShUchiAmikake0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.lblHojoMeisaiHosoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        CType(Me.gpbShUchiHojoMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShUchiHojoMeisai.SuspendLayout()
        CType(Me.gpbShUchiZeigaiPLKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShUchiZeigaiPLKamoku.SuspendLayout()
        CType(Me.gpbShUchiAmikake, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShUchiAmikake.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.TabIndex = 4
        '
        'uclFixGuide
        '
        Me.uclFixGuide.DockPadding.All = 1
        Me.uclFixGuide.FixGuideString = ""
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 73
        Me.uclFixGuide.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(240, 20)
        Me.lblTitle.TabIndex = 1
        Me.lblTitle.Text = "消費税計算内訳表出力様式設定"
        '
        'gpbShUchiHojoMeisai
        '
        Me.gpbShUchiHojoMeisai.Controls.Add(Me.optShUchiHojoMeisai2)
        Me.gpbShUchiHojoMeisai.Controls.Add(Me.optShUchiHojoMeisai0)
        Me.gpbShUchiHojoMeisai.Controls.Add(Me.optShUchiHojoMeisai1)
        Me.gpbShUchiHojoMeisai.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbShUchiHojoMeisai.HeaderAppearance = appearance2
        Me.gpbShUchiHojoMeisai.Location = New System.Drawing.Point(24, 32)
        Me.gpbShUchiHojoMeisai.Name = "gpbShUchiHojoMeisai"
        Me.gpbShUchiHojoMeisai.Size = New System.Drawing.Size(368, 56)
        Me.gpbShUchiHojoMeisai.SupportThemes = False
        Me.gpbShUchiHojoMeisai.TabIndex = 1
        Me.gpbShUchiHojoMeisai.Text = "補助明細"
        '
        'optShUchiHojoMeisai2
        '
        Me.optShUchiHojoMeisai2.Location = New System.Drawing.Point(250, 24)
        Me.optShUchiHojoMeisai2.Name = "optShUchiHojoMeisai2"
        Me.optShUchiHojoMeisai2.Size = New System.Drawing.Size(116, 20)
        Me.optShUchiHojoMeisai2.TabIndex = 3
        Me.optShUchiHojoMeisai2.TabStop = True
        Me.optShUchiHojoMeisai2.Text = "設定に従う ※"
        '
        'optShUchiHojoMeisai0
        '
        Me.optShUchiHojoMeisai0.Location = New System.Drawing.Point(16, 24)
        Me.optShUchiHojoMeisai0.Name = "optShUchiHojoMeisai0"
        Me.optShUchiHojoMeisai0.Size = New System.Drawing.Size(96, 20)
        Me.optShUchiHojoMeisai0.TabIndex = 1
        Me.optShUchiHojoMeisai0.TabStop = True
        Me.optShUchiHojoMeisai0.Text = "出力しない"
        '
        'optShUchiHojoMeisai1
        '
        Me.optShUchiHojoMeisai1.Location = New System.Drawing.Point(130, 24)
        Me.optShUchiHojoMeisai1.Name = "optShUchiHojoMeisai1"
        Me.optShUchiHojoMeisai1.Size = New System.Drawing.Size(96, 20)
        Me.optShUchiHojoMeisai1.TabIndex = 2
        Me.optShUchiHojoMeisai1.TabStop = True
        Me.optShUchiHojoMeisai1.Text = "出力する"
        '
        'gpbShUchiZeigaiPLKamoku
        '
        Me.gpbShUchiZeigaiPLKamoku.Controls.Add(Me.optShUchiZeigaiKamoku1)
        Me.gpbShUchiZeigaiPLKamoku.Controls.Add(Me.optShUchiZeigaiKamoku0)
        Me.gpbShUchiZeigaiPLKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbShUchiZeigaiPLKamoku.HeaderAppearance = appearance5
        Me.gpbShUchiZeigaiPLKamoku.Location = New System.Drawing.Point(24, 104)
        Me.gpbShUchiZeigaiPLKamoku.Name = "gpbShUchiZeigaiPLKamoku"
        Me.gpbShUchiZeigaiPLKamoku.Size = New System.Drawing.Size(368, 56)
        Me.gpbShUchiZeigaiPLKamoku.SupportThemes = False
        Me.gpbShUchiZeigaiPLKamoku.TabIndex = 2
        Me.gpbShUchiZeigaiPLKamoku.Text = "税外取引のみの損益科目"
        '
        'optShUchiZeigaiKamoku1
        '
        Me.optShUchiZeigaiKamoku1.Location = New System.Drawing.Point(130, 24)
        Me.optShUchiZeigaiKamoku1.Name = "optShUchiZeigaiKamoku1"
        Me.optShUchiZeigaiKamoku1.Size = New System.Drawing.Size(96, 20)
        Me.optShUchiZeigaiKamoku1.TabIndex = 2
        Me.optShUchiZeigaiKamoku1.TabStop = True
        Me.optShUchiZeigaiKamoku1.Text = "出力する"
        '
        'optShUchiZeigaiKamoku0
        '
        Me.optShUchiZeigaiKamoku0.Location = New System.Drawing.Point(16, 24)
        Me.optShUchiZeigaiKamoku0.Name = "optShUchiZeigaiKamoku0"
        Me.optShUchiZeigaiKamoku0.Size = New System.Drawing.Size(96, 20)
        Me.optShUchiZeigaiKamoku0.TabIndex = 1
        Me.optShUchiZeigaiKamoku0.TabStop = True
        Me.optShUchiZeigaiKamoku0.Text = "出力しない"
        '
        'gpbShUchiAmikake
        '
        Me.gpbShUchiAmikake.Controls.Add(Me.optShUchiAmikake1)
        Me.gpbShUchiAmikake.Controls.Add(Me.optShUchiAmikake0)
        Me.gpbShUchiAmikake.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbShUchiAmikake.HeaderAppearance = appearance1
        Me.gpbShUchiAmikake.Location = New System.Drawing.Point(24, 176)
        Me.gpbShUchiAmikake.Name = "gpbShUchiAmikake"
        Me.gpbShUchiAmikake.Size = New System.Drawing.Size(368, 56)
        Me.gpbShUchiAmikake.SupportThemes = False
        Me.gpbShUchiAmikake.TabIndex = 3
        Me.gpbShUchiAmikake.Text = "明細行の網掛け"
        '
        'optShUchiAmikake1
        '
        Me.optShUchiAmikake1.Location = New System.Drawing.Point(130, 24)
        Me.optShUchiAmikake1.Name = "optShUchiAmikake1"
        Me.optShUchiAmikake1.Size = New System.Drawing.Size(96, 20)
        Me.optShUchiAmikake1.TabIndex = 2
        Me.optShUchiAmikake1.TabStop = True
        Me.optShUchiAmikake1.Text = "出力する"
        '
        'optShUchiAmikake0
        '
        Me.optShUchiAmikake0.Location = New System.Drawing.Point(16, 24)
        Me.optShUchiAmikake0.Name = "optShUchiAmikake0"
        Me.optShUchiAmikake0.Size = New System.Drawing.Size(96, 20)
        Me.optShUchiAmikake0.TabIndex = 1
        Me.optShUchiAmikake0.TabStop = True
        Me.optShUchiAmikake0.Text = "出力しない"
        '
        'lblHojoMeisaiHosoku
        '
        Me.lblHojoMeisaiHosoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojoMeisaiHosoku.Location = New System.Drawing.Point(408, 48)
        Me.lblHojoMeisaiHosoku.Name = "lblHojoMeisaiHosoku"
        Me.lblHojoMeisaiHosoku.Size = New System.Drawing.Size(368, 72)
        Me.lblHojoMeisaiHosoku.TabIndex = 74
        Me.lblHojoMeisaiHosoku.Text = "※「設定に従う」を選択した場合" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　【補助科目情報登録・訂正】画面で設定した、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　「消費税管理資料に補助明細を出力しますか？」" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　の選択に従" & _
    "い、補助明細を出力します。"
        '
        'frmZaiFw2ShKeisanUchiwakeYoshikiSettei
        '
        Me.Controls.Add(Me.lblHojoMeisaiHosoku)
        Me.Controls.Add(Me.gpbShUchiZeigaiPLKamoku)
        Me.Controls.Add(Me.gpbShUchiHojoMeisai)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Controls.Add(Me.gpbShUchiAmikake)
        Me.Name = "frmZaiFw2ShKeisanUchiwakeYoshikiSettei"
        Me.Controls.SetChildIndex(Me.gpbShUchiAmikake, 0)
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbShUchiHojoMeisai, 0)
        Me.Controls.SetChildIndex(Me.gpbShUchiZeigaiPLKamoku, 0)
        Me.Controls.SetChildIndex(Me.lblHojoMeisaiHosoku, 0)
        CType(Me.gpbShUchiHojoMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShUchiHojoMeisai.ResumeLayout(False)
        CType(Me.gpbShUchiZeigaiPLKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShUchiZeigaiPLKamoku.ResumeLayout(False)
        CType(Me.gpbShUchiAmikake, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShUchiAmikake.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
