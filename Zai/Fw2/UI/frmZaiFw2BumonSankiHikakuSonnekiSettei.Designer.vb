<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFw2BumonSankiHikakuSonnekiSettei
    Inherits Framework.UI.TreePageBase2

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFw2BumonSankiHikakuSonnekiSettei))
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.gpbBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo = New Framework.UI.JalnorexGroupBox()
        Me.optBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo1 = New Framework.UI.JalnorexRadioButton()
        Me.optBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo0 = New Framework.UI.JalnorexRadioButton()
        Me.gpbBumonSankiHikakuSonnekiZenkiOutput = New Framework.UI.JalnorexGroupBox()
        Me.optBumonSankiHikakuSonnekiZenkiOutput1 = New Framework.UI.JalnorexRadioButton()
        Me.optBumonSankiHikakuSonnekiZenkiOutput0 = New Framework.UI.JalnorexRadioButton()
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide()
        CType(Me.gpbBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo.SuspendLayout()
        CType(Me.gpbBumonSankiHikakuSonnekiZenkiOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBumonSankiHikakuSonnekiZenkiOutput.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 4
        '
        'lblTitle
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = Appearance10
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(304, 20)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "部門別三期比較損益計算書出力様式設定"
        '
        'gpbBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo
        '
        Me.gpbBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo.Controls.Add(Me.optBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo1)
        Me.gpbBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo.Controls.Add(Me.optBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo0)
        Me.gpbBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance9.ForeColor = System.Drawing.Color.Blue
        Me.gpbBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo.HeaderAppearance = Appearance9
        Me.gpbBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo.Location = New System.Drawing.Point(24, 104)
        Me.gpbBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo.Name = "gpbBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo"
        Me.gpbBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo.Size = New System.Drawing.Size(312, 56)
        Me.gpbBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo.TabIndex = 2
        Me.gpbBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo.Text = "製造原価報告書の構成比の分母"
        '
        'optBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo1
        '
        Me.optBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo1.Location = New System.Drawing.Point(128, 24)
        Me.optBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo1.Name = "optBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo1"
        Me.optBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo1.Size = New System.Drawing.Size(168, 20)
        Me.optBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo1.TabIndex = 1
        Me.optBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo1.Text = "製造原価報告書合計"
        '
        'optBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo0
        '
        Me.optBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo0.Location = New System.Drawing.Point(16, 24)
        Me.optBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo0.Name = "optBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo0"
        Me.optBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo0.Size = New System.Drawing.Size(88, 20)
        Me.optBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo0.TabIndex = 0
        Me.optBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo0.Text = "売上高計"
        '
        'gpbBumonSankiHikakuSonnekiZenkiOutput
        '
        Me.gpbBumonSankiHikakuSonnekiZenkiOutput.Controls.Add(Me.optBumonSankiHikakuSonnekiZenkiOutput1)
        Me.gpbBumonSankiHikakuSonnekiZenkiOutput.Controls.Add(Me.optBumonSankiHikakuSonnekiZenkiOutput0)
        Me.gpbBumonSankiHikakuSonnekiZenkiOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbBumonSankiHikakuSonnekiZenkiOutput.HeaderAppearance = Appearance1
        Me.gpbBumonSankiHikakuSonnekiZenkiOutput.Location = New System.Drawing.Point(24, 32)
        Me.gpbBumonSankiHikakuSonnekiZenkiOutput.Name = "gpbBumonSankiHikakuSonnekiZenkiOutput"
        Me.gpbBumonSankiHikakuSonnekiZenkiOutput.Size = New System.Drawing.Size(312, 56)
        Me.gpbBumonSankiHikakuSonnekiZenkiOutput.TabIndex = 1
        Me.gpbBumonSankiHikakuSonnekiZenkiOutput.Text = "前期以前金額"
        '
        'optBumonSankiHikakuSonnekiZenkiOutput1
        '
        Me.optBumonSankiHikakuSonnekiZenkiOutput1.Location = New System.Drawing.Point(128, 24)
        Me.optBumonSankiHikakuSonnekiZenkiOutput1.Name = "optBumonSankiHikakuSonnekiZenkiOutput1"
        Me.optBumonSankiHikakuSonnekiZenkiOutput1.Size = New System.Drawing.Size(176, 20)
        Me.optBumonSankiHikakuSonnekiZenkiOutput1.TabIndex = 1
        Me.optBumonSankiHikakuSonnekiZenkiOutput1.Text = "各期同月残高"
        '
        'optBumonSankiHikakuSonnekiZenkiOutput0
        '
        Me.optBumonSankiHikakuSonnekiZenkiOutput0.Location = New System.Drawing.Point(16, 24)
        Me.optBumonSankiHikakuSonnekiZenkiOutput0.Name = "optBumonSankiHikakuSonnekiZenkiOutput0"
        Me.optBumonSankiHikakuSonnekiZenkiOutput0.Size = New System.Drawing.Size(104, 20)
        Me.optBumonSankiHikakuSonnekiZenkiOutput0.TabIndex = 0
        Me.optBumonSankiHikakuSonnekiZenkiOutput0.Text = "各期末残高"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 3
        Me.uclFixGuide.TabStop = False
        '
        'frmZaiFw2BumonSankiHikakuSonnekiSettei
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gpbBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo)
        Me.Controls.Add(Me.gpbBumonSankiHikakuSonnekiZenkiOutput)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2BumonSankiHikakuSonnekiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbBumonSankiHikakuSonnekiZenkiOutput, 0)
        Me.Controls.SetChildIndex(Me.gpbBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo, 0)
        CType(Me.gpbBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo.ResumeLayout(False)
        CType(Me.gpbBumonSankiHikakuSonnekiZenkiOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBumonSankiHikakuSonnekiZenkiOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents gpbBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo As Framework.UI.JalnorexGroupBox
    Friend WithEvents optBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbBumonSankiHikakuSonnekiZenkiOutput As Framework.UI.JalnorexGroupBox
    Friend WithEvents optBumonSankiHikakuSonnekiZenkiOutput1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optBumonSankiHikakuSonnekiZenkiOutput0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
End Class
