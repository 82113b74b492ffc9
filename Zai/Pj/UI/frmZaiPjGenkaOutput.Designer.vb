Partial Class frmZaiPjGenkaOutput
    Inherits frmZaiPjPrintShijiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiPjGenkaOutput))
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
        Me.SuspendLayout()
        '
        'JalnorexFixGuide1
        '
        Me.JalnorexFixGuide1.FixGuideString = resources.GetString("JalnorexFixGuide1.FixGuideString")
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'frmZaiPjGenkaOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.GroupCode = New String() {"PjGenka"}
        Me.Name = "frmZaiPjGenkaOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Horizontal
        Me.Text = "プロジェクト原価一覧表出力"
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
        Me.ResumeLayout(False)

    End Sub
End Class
