<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiPjSonnekiOutput
    Inherits Jalnorex.Ixvorio.Zai.Pj.UI.frmZaiPjPrintShijiBase


    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gpbHaifugakuSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optHaifugakuSettei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optHaifugakuSettei0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiPjSonnekiOutput))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gpbHaifugakuSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.optHaifugakuSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optHaifugakuSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlSakuhyoTsukiOnly.SuspendLayout()
        Me.pnlTokiHasseiGakuOnly.SuspendLayout()
        CType(Me.gpbProjectHani, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbProjectHani.SuspendLayout()
        CType(Me.txtFromProjectName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToProjectName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbBumonHani, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBumonHani.SuspendLayout()
        CType(Me.txtFromBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtToBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKanseiProjectOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKanseiProjectOutput.SuspendLayout()
        Me.pnlOutputKbn.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        Me.pnlKingakuTanni.SuspendLayout()
        Me.pnlOutputTarget.SuspendLayout()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        CType(Me.gpbHaifugakuSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHaifugakuSettei.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbProjectHani
        '
        Me.gpbProjectHani.TabIndex = 11
        '
        'gpbBumonHani
        '
        Me.gpbBumonHani.TabIndex = 10
        '
        'JalnorexFixGuide1
        '
        Me.JalnorexFixGuide1.FixGuideString = resources.GetString("JalnorexFixGuide1.FixGuideString")
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.TabIndex = 14
        '
        'btnAllSelect
        '
        Me.btnAllSelect.TabIndex = 12
        '
        'btnAllClear
        '
        Me.btnAllClear.TabIndex = 13
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'gpbHaifugakuSettei
        '
        Me.gpbHaifugakuSettei.Controls.Add(Me.optHaifugakuSettei1)
        Me.gpbHaifugakuSettei.Controls.Add(Me.optHaifugakuSettei0)
        Me.gpbHaifugakuSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbHaifugakuSettei.HeaderAppearance = Appearance2
        Me.gpbHaifugakuSettei.Location = New System.Drawing.Point(5, 488)
        Me.gpbHaifugakuSettei.Name = "gpbHaifugakuSettei"
        Me.gpbHaifugakuSettei.Size = New System.Drawing.Size(196, 56)
        Me.gpbHaifugakuSettei.TabIndex = 9
        Me.gpbHaifugakuSettei.Text = "配賦額設定"
        '
        'optHaifugakuSettei1
        '
        Me.optHaifugakuSettei1.Location = New System.Drawing.Point(104, 24)
        Me.optHaifugakuSettei1.Name = "optHaifugakuSettei1"
        Me.optHaifugakuSettei1.Size = New System.Drawing.Size(80, 24)
        Me.optHaifugakuSettei1.TabIndex = 1
        Me.optHaifugakuSettei1.Text = "含まない"
        '
        'optHaifugakuSettei0
        '
        Me.optHaifugakuSettei0.Checked = True
        Me.optHaifugakuSettei0.Location = New System.Drawing.Point(16, 24)
        Me.optHaifugakuSettei0.Name = "optHaifugakuSettei0"
        Me.optHaifugakuSettei0.Size = New System.Drawing.Size(56, 24)
        Me.optHaifugakuSettei0.TabIndex = 0
        Me.optHaifugakuSettei0.TabStop = True
        Me.optHaifugakuSettei0.Text = "含む"
        '
        'frmZaiPjSonnekiOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbHaifugakuSettei)
        Me.GroupCode = New String() {"PjSonneki"}
        Me.Name = "frmZaiPjSonnekiOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.ASC
        Me.Text = "プロジェクト損益計算書出力"
        Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
        Me.Controls.SetChildIndex(Me.gpbKanseiProjectOutput, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputTarget, 0)
        Me.Controls.SetChildIndex(Me.pnlKingakuTanni, 0)
        Me.Controls.SetChildIndex(Me.pnlKessanShiwake, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputMonth, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbBumonHani, 0)
        Me.Controls.SetChildIndex(Me.gpbProjectHani, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
        Me.Controls.SetChildIndex(Me.btnAllClear, 0)
        Me.Controls.SetChildIndex(Me.pnlDuplex, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexGroupBox1, 0)
        Me.Controls.SetChildIndex(Me.pnlPrintShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel2, 0)
        Me.Controls.SetChildIndex(Me.uclHeader, 0)
        Me.Controls.SetChildIndex(Me.btnAllSelect, 0)
        Me.Controls.SetChildIndex(Me.JalnorexStatusBar1, 0)
        Me.Controls.SetChildIndex(Me.uclFunction, 0)
        Me.Controls.SetChildIndex(Me.JalnorexFixGuide1, 0)
        Me.Controls.SetChildIndex(Me.gpbHaifugakuSettei, 0)
        Me.pnlSakuhyoTsukiOnly.ResumeLayout(False)
        Me.pnlTokiHasseiGakuOnly.ResumeLayout(False)
        CType(Me.gpbProjectHani, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbProjectHani.ResumeLayout(False)
        CType(Me.txtFromProjectName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToProjectName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbBumonHani, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBumonHani.ResumeLayout(False)
        CType(Me.txtFromBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtToBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKanseiProjectOutput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKanseiProjectOutput.ResumeLayout(False)
        Me.pnlOutputKbn.ResumeLayout(False)
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        Me.pnlKingakuTanni.ResumeLayout(False)
        Me.pnlOutputTarget.ResumeLayout(False)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        CType(Me.gpbHaifugakuSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHaifugakuSettei.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
