<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiFw2ShohizeiKamokuUchiwakeYoshikiSettei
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiFw2ShohizeiKamokuUchiwakeYoshikiSettei))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.uclFixGuide = New Framework.UI.JalnorexFixGuide()
        Me.gpbZeigakuGedanOutput = New Framework.UI.JalnorexGroupBox()
        Me.lblZeigakuGedanBasicRear = New Framework.UI.JalnorexLabel()
        Me.lblZeigakuGedanBasicFront = New Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.lblZeigakuGedanBasicKbn = New Framework.UI.JalnorexLabel()
        Me.pnlZeigakuGedanOutput = New Framework.UI.JalnorexPanel()
        Me.optZeigakuGedanOutput1 = New Framework.UI.JalnorexRadioButton()
        Me.optZeigakuGedanOutput2 = New Framework.UI.JalnorexRadioButton()
        Me.optZeigakuGedanOutput0 = New Framework.UI.JalnorexRadioButton()
        CType(Me.gpbZeigakuGedanOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbZeigakuGedanOutput.SuspendLayout()
        Me.pnlZeigakuGedanOutput.SuspendLayout()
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
        Me.lblTitle.Text = "消費税科目内訳明細書出力様式設定"
        '
        'uclFixGuide
        '
        Me.uclFixGuide.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.uclFixGuide.ContentBorderColor = System.Drawing.Color.Empty
        Me.uclFixGuide.FixGuideExclusionControlNames = CType(resources.GetObject("uclFixGuide.FixGuideExclusionControlNames"), System.Collections.Generic.List(Of String))
        Me.uclFixGuide.FixGuideFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclFixGuide.FixGuideString = resources.GetString("uclFixGuide.FixGuideString")
        Me.uclFixGuide.Location = New System.Drawing.Point(0, 520)
        Me.uclFixGuide.Name = "uclFixGuide"
        Me.uclFixGuide.Padding = New System.Windows.Forms.Padding(1)
        Me.uclFixGuide.Size = New System.Drawing.Size(850, 75)
        Me.uclFixGuide.TabIndex = 3
        Me.uclFixGuide.TabStop = False
        '
        'gpbZeigakuGedanOutput
        '
        Me.gpbZeigakuGedanOutput.Controls.Add(Me.lblZeigakuGedanBasicRear)
        Me.gpbZeigakuGedanOutput.Controls.Add(Me.lblZeigakuGedanBasicFront)
        Me.gpbZeigakuGedanOutput.Controls.Add(Me.lblZeigakuGedanBasicKbn)
        Me.gpbZeigakuGedanOutput.Controls.Add(Me.pnlZeigakuGedanOutput)
        Me.gpbZeigakuGedanOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbZeigakuGedanOutput.HeaderAppearance = Appearance2
        Me.gpbZeigakuGedanOutput.Location = New System.Drawing.Point(24, 32)
        Me.gpbZeigakuGedanOutput.Name = "gpbZeigakuGedanOutput"
        Me.gpbZeigakuGedanOutput.Size = New System.Drawing.Size(408, 66)
        Me.gpbZeigakuGedanOutput.TabIndex = 1
        Me.gpbZeigakuGedanOutput.Text = "消費税額の下段出力設定"
        '
        'lblZeigakuGedanBasicRear
        '
        Me.lblZeigakuGedanBasicRear.Location = New System.Drawing.Point(194, 42)
        Me.lblZeigakuGedanBasicRear.Name = "lblZeigakuGedanBasicRear"
        Me.lblZeigakuGedanBasicRear.Size = New System.Drawing.Size(23, 20)
        Me.lblZeigakuGedanBasicRear.TabIndex = 10
        Me.lblZeigakuGedanBasicRear.Text = "）"
        '
        'lblZeigakuGedanBasicFront
        '
        Me.lblZeigakuGedanBasicFront.Location = New System.Drawing.Point(36, 42)
        Me.lblZeigakuGedanBasicFront.Name = "lblZeigakuGedanBasicFront"
        Me.lblZeigakuGedanBasicFront.Size = New System.Drawing.Size(80, 20)
        Me.lblZeigakuGedanBasicFront.TabIndex = 8
        Me.lblZeigakuGedanBasicFront.TabStop = False
        Me.lblZeigakuGedanBasicFront.Text = "（基本情報"
        '
        'lblZeigakuGedanBasicKbn
        '
        Me.lblZeigakuGedanBasicKbn.Location = New System.Drawing.Point(121, 42)
        Me.lblZeigakuGedanBasicKbn.Name = "lblZeigakuGedanBasicKbn"
        Me.lblZeigakuGedanBasicKbn.Size = New System.Drawing.Size(85, 20)
        Me.lblZeigakuGedanBasicKbn.TabIndex = 9
        Me.lblZeigakuGedanBasicKbn.Text = "出力しない"
        '
        'pnlZeigakuGedanOutput
        '
        Me.pnlZeigakuGedanOutput.Controls.Add(Me.optZeigakuGedanOutput1)
        Me.pnlZeigakuGedanOutput.Controls.Add(Me.optZeigakuGedanOutput2)
        Me.pnlZeigakuGedanOutput.Controls.Add(Me.optZeigakuGedanOutput0)
        Me.pnlZeigakuGedanOutput.Location = New System.Drawing.Point(8, 21)
        Me.pnlZeigakuGedanOutput.Name = "pnlZeigakuGedanOutput"
        Me.pnlZeigakuGedanOutput.Size = New System.Drawing.Size(384, 22)
        Me.pnlZeigakuGedanOutput.TabIndex = 0
        '
        'optZeigakuGedanOutput1
        '
        Me.optZeigakuGedanOutput1.Location = New System.Drawing.Point(186, 0)
        Me.optZeigakuGedanOutput1.Name = "optZeigakuGedanOutput1"
        Me.optZeigakuGedanOutput1.Size = New System.Drawing.Size(96, 20)
        Me.optZeigakuGedanOutput1.TabIndex = 0
        Me.optZeigakuGedanOutput1.TabStop = True
        Me.optZeigakuGedanOutput1.Text = "出力しない"
        '
        'optZeigakuGedanOutput2
        '
        Me.optZeigakuGedanOutput2.Location = New System.Drawing.Point(294, 0)
        Me.optZeigakuGedanOutput2.Name = "optZeigakuGedanOutput2"
        Me.optZeigakuGedanOutput2.Size = New System.Drawing.Size(80, 20)
        Me.optZeigakuGedanOutput2.TabIndex = 1
        Me.optZeigakuGedanOutput2.TabStop = True
        Me.optZeigakuGedanOutput2.Text = "出力する"
        '
        'optZeigakuGedanOutput0
        '
        Me.optZeigakuGedanOutput0.Location = New System.Drawing.Point(8, 0)
        Me.optZeigakuGedanOutput0.Name = "optZeigakuGedanOutput0"
        Me.optZeigakuGedanOutput0.Size = New System.Drawing.Size(168, 20)
        Me.optZeigakuGedanOutput0.TabIndex = 1
        Me.optZeigakuGedanOutput0.TabStop = True
        Me.optZeigakuGedanOutput0.Text = "基本情報の設定に従う" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'frmZaiFw2ShohizeiKamokuUchiwakeYoshikiSettei
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gpbZeigakuGedanOutput)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclFixGuide)
        Me.Name = "frmZaiFw2ShohizeiKamokuUchiwakeYoshikiSettei"
        Me.Controls.SetChildIndex(Me.uclFixGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbZeigakuGedanOutput, 0)
        CType(Me.gpbZeigakuGedanOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbZeigakuGedanOutput.ResumeLayout(False)
        Me.pnlZeigakuGedanOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents gpbZeigakuGedanOutput As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblZeigakuGedanBasicRear As Framework.UI.JalnorexLabel
    Friend WithEvents lblZeigakuGedanBasicFront As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblZeigakuGedanBasicKbn As Framework.UI.JalnorexLabel
    Friend WithEvents pnlZeigakuGedanOutput As Framework.UI.JalnorexPanel
    Friend WithEvents optZeigakuGedanOutput1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optZeigakuGedanOutput2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optZeigakuGedanOutput0 As Framework.UI.JalnorexRadioButton
End Class
