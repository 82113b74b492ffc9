<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFw2BumonNikiHikakuSonnekiSettei
    Inherits Framework.UI.TreePageBase2

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
    'コンポーネント デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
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

    'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
    'コンポーネント デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFw2BumonNikiHikakuSonnekiSettei))
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.gpbBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbBumonNikiHikakuSonnekiZenkiOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optBumonNikiHikakuSonnekiZenkiOutput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optBumonNikiHikakuSonnekiZenkiOutput0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclFixGuide = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide()
        CType(Me.gpbBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo.SuspendLayout()
        CType(Me.gpbBumonNikiHikakuSonnekiZenkiOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBumonNikiHikakuSonnekiZenkiOutput.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 4
        '
        'lblTitle
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(304, 20)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "部門別二期比較損益計算書出力様式設定"
        '
        'gpbBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo
        '
        Me.gpbBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo.Controls.Add(Me.optBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo1)
        Me.gpbBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo.Controls.Add(Me.optBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo0)
        Me.gpbBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo.HeaderAppearance = Appearance2
        Me.gpbBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo.Location = New System.Drawing.Point(24, 104)
        Me.gpbBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo.Name = "gpbBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo"
        Me.gpbBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo.Size = New System.Drawing.Size(312, 56)
        Me.gpbBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo.TabIndex = 2
        Me.gpbBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo.Text = "製造原価報告書の構成比の分母"
        '
        'optBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo1
        '
        Me.optBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo1.Location = New System.Drawing.Point(128, 24)
        Me.optBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo1.Name = "optBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo1"
        Me.optBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo1.Size = New System.Drawing.Size(168, 20)
        Me.optBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo1.TabIndex = 1
        Me.optBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo1.Text = "製造原価報告書合計"
        '
        'optBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo0
        '
        Me.optBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo0.Location = New System.Drawing.Point(16, 24)
        Me.optBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo0.Name = "optBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo0"
        Me.optBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo0.Size = New System.Drawing.Size(88, 20)
        Me.optBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo0.TabIndex = 0
        Me.optBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo0.Text = "売上高計"
        '
        'gpbBumonNikiHikakuSonnekiZenkiOutput
        '
        Me.gpbBumonNikiHikakuSonnekiZenkiOutput.Controls.Add(Me.optBumonNikiHikakuSonnekiZenkiOutput1)
        Me.gpbBumonNikiHikakuSonnekiZenkiOutput.Controls.Add(Me.optBumonNikiHikakuSonnekiZenkiOutput0)
        Me.gpbBumonNikiHikakuSonnekiZenkiOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbBumonNikiHikakuSonnekiZenkiOutput.HeaderAppearance = Appearance3
        Me.gpbBumonNikiHikakuSonnekiZenkiOutput.Location = New System.Drawing.Point(24, 32)
        Me.gpbBumonNikiHikakuSonnekiZenkiOutput.Name = "gpbBumonNikiHikakuSonnekiZenkiOutput"
        Me.gpbBumonNikiHikakuSonnekiZenkiOutput.Size = New System.Drawing.Size(312, 56)
        Me.gpbBumonNikiHikakuSonnekiZenkiOutput.TabIndex = 1
        Me.gpbBumonNikiHikakuSonnekiZenkiOutput.Text = "前期金額"
        '
        'optBumonNikiHikakuSonnekiZenkiOutput1
        '
        Me.optBumonNikiHikakuSonnekiZenkiOutput1.Location = New System.Drawing.Point(128, 24)
        Me.optBumonNikiHikakuSonnekiZenkiOutput1.Name = "optBumonNikiHikakuSonnekiZenkiOutput1"
        Me.optBumonNikiHikakuSonnekiZenkiOutput1.Size = New System.Drawing.Size(176, 20)
        Me.optBumonNikiHikakuSonnekiZenkiOutput1.TabIndex = 1
        Me.optBumonNikiHikakuSonnekiZenkiOutput1.Text = "同月残高"
        '
        'optBumonNikiHikakuSonnekiZenkiOutput0
        '
        Me.optBumonNikiHikakuSonnekiZenkiOutput0.Location = New System.Drawing.Point(16, 24)
        Me.optBumonNikiHikakuSonnekiZenkiOutput0.Name = "optBumonNikiHikakuSonnekiZenkiOutput0"
        Me.optBumonNikiHikakuSonnekiZenkiOutput0.Size = New System.Drawing.Size(104, 20)
        Me.optBumonNikiHikakuSonnekiZenkiOutput0.TabIndex = 0
        Me.optBumonNikiHikakuSonnekiZenkiOutput0.Text = "期末残高"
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
        'frmZaiFw2BumonNikiHikakuSonnekiSettei
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gpbBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo)
        Me.Controls.Add(Me.gpbBumonNikiHikakuSonnekiZenkiOutput)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2BumonNikiHikakuSonnekiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbBumonNikiHikakuSonnekiZenkiOutput, 0)
        Me.Controls.SetChildIndex(Me.gpbBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo, 0)
        CType(Me.gpbBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo.ResumeLayout(False)
        CType(Me.gpbBumonNikiHikakuSonnekiZenkiOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBumonNikiHikakuSonnekiZenkiOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents gpbBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo As Framework.UI.JalnorexGroupBox
    Friend WithEvents optBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbBumonNikiHikakuSonnekiZenkiOutput As Framework.UI.JalnorexGroupBox
    Friend WithEvents optBumonNikiHikakuSonnekiZenkiOutput1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optBumonNikiHikakuSonnekiZenkiOutput0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
End Class
