Option Strict Off
Option Explicit On

Partial Class frmZaiCfChoseiKakuninHyoOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer
    Private WithEvents optKingakuTanni0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optKingakuTanni1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents pnlOutputChohyo As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Private WithEvents optOutputChohyo0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents optOutputChohyo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Private WithEvents pnlKingakuTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Private WithEvents uclKingakuTanni As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclOutputChohyo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlKingakuTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optKingakuTanni0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclKingakuTanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optKingakuTanni1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlOutputChohyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optOutputChohyo0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclOutputChohyo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optOutputChohyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlDuplex.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        Me.pnlOutputShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKingakuTanni.SuspendLayout()
        Me.pnlOutputChohyo.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexFixGuide1
        '
        Me.JalnorexFixGuide1.DockPadding.All = 1
        Me.JalnorexFixGuide1.FixGuideString = ""
        Me.JalnorexFixGuide1.Location = New System.Drawing.Point(0, 560)
        Me.JalnorexFixGuide1.Name = "JalnorexFixGuide1"
        Me.JalnorexFixGuide1.Size = New System.Drawing.Size(1016, 75)
        Me.JalnorexFixGuide1.TabIndex = 11
        Me.JalnorexFixGuide1.TabStop = False
        Me.JalnorexFixGuide1.UseConfirmArea = False
        '
        'optAutoDuplex
        '
        Me.optAutoDuplex.Name = "optAutoDuplex"
        '
        'optMultiPage
        '
        Me.optMultiPage.Name = "optMultiPage"
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.TabIndex = 2
        '
        'lblOutputColon
        '
        Me.lblOutputColon.Name = "lblOutputColon"
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"
        '
        'lblPrintColon
        '
        Me.lblPrintColon.Name = "lblPrintColon"
        '
        'lblMultiPageColon
        '
        Me.lblMultiPageColon.Name = "lblMultiPageColon"
        '
        'lblDuplexColon
        '
        Me.lblDuplexColon.Name = "lblDuplexColon"
        '
        'optSinglePage
        '
        Me.optSinglePage.Name = "optSinglePage"
        '
        'btnAllSelect
        '
        Me.btnAllSelect.Name = "btnAllSelect"
        Me.btnAllSelect.TabIndex = 6
        '
        'lblMultiPage
        '
        Me.lblMultiPage.Name = "lblMultiPage"
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 528)
        Me.pnlDuplex.Name = "pnlDuplex"
        Me.pnlDuplex.Visible = False
        '
        'optManualDuplex
        '
        Me.optManualDuplex.Name = "optManualDuplex"
        '
        'lblDuplex
        '
        Me.lblDuplex.Name = "lblDuplex"
        '
        'lblOutput
        '
        Me.lblOutput.Name = "lblOutput"
        '
        'uclFunction
        '
        Me.uclFunction.Name = "uclFunction"
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'lblPrint
        '
        Me.lblPrint.Name = "lblPrint"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        Me.uclHeader.Name = "uclHeader"
        '
        'optSimplex
        '
        Me.optSimplex.Name = "optSimplex"
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 504)
        Me.pnlPrintShurui.Name = "pnlPrintShurui"
        Me.pnlPrintShurui.Visible = False
        '
        'pnlOutputShurui
        '
        Me.pnlOutputShurui.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputShurui.Name = "pnlOutputShurui"
        '
        'optPdf
        '
        Me.optPdf.Name = "optPdf"
        '
        'optPrintOut
        '
        Me.optPrintOut.Name = "optPrintOut"
        '
        'optFormPrint
        '
        Me.optFormPrint.Checked = True
        Me.optFormPrint.Name = "optFormPrint"
        Me.optFormPrint.TabStop = True
        '
        'optDirectPrintA3
        '
        Me.optDirectPrintA3.Name = "optDirectPrintA3"
        '
        'JalnorexGroupBox1
        '
        Me.JalnorexGroupBox1.Name = "JalnorexGroupBox1"
        '
        'optDirectPrint
        '
        Me.optDirectPrint.Checked = False
        Me.optDirectPrint.Name = "optDirectPrint"
        Me.optDirectPrint.TabStop = False
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        Me.JalnorexPanel2.TabIndex = 5
        '
        'optExcel
        '
        Me.optExcel.Name = "optExcel"
        '
        'btnAllClear
        '
        Me.btnAllClear.Name = "btnAllClear"
        Me.btnAllClear.TabIndex = 7
        '
        'optPreview
        '
        Me.optPreview.Name = "optPreview"
        '
        'pnlKingakuTanni
        '
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni0)
        Me.pnlKingakuTanni.Controls.Add(Me.uclKingakuTanni)
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni1)
        Me.pnlKingakuTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKingakuTanni.Location = New System.Drawing.Point(5, 210)
        Me.pnlKingakuTanni.Name = "pnlKingakuTanni"
        Me.pnlKingakuTanni.Size = New System.Drawing.Size(480, 28)
        Me.pnlKingakuTanni.TabIndex = 3
        '
        'optKingakuTanni0
        '
        Me.optKingakuTanni0.Checked = True
        Me.optKingakuTanni0.Location = New System.Drawing.Point(132, 3)
        Me.optKingakuTanni0.Name = "optKingakuTanni0"
        Me.optKingakuTanni0.Size = New System.Drawing.Size(56, 24)
        Me.optKingakuTanni0.TabIndex = 1
        Me.optKingakuTanni0.TabStop = True
        Me.optKingakuTanni0.Text = "円"
        '
        'uclKingakuTanni
        '
        Me.uclKingakuTanni.Location = New System.Drawing.Point(4, 3)
        Me.uclKingakuTanni.Name = "uclKingakuTanni"
        Me.uclKingakuTanni.Size = New System.Drawing.Size(125, 24)
        Me.uclKingakuTanni.TabIndex = 0
        Me.uclKingakuTanni.TabStop = False
        Me.uclKingakuTanni.Text = "金額単位"
        '
        'optKingakuTanni1
        '
        Me.optKingakuTanni1.Location = New System.Drawing.Point(216, 3)
        Me.optKingakuTanni1.Name = "optKingakuTanni1"
        Me.optKingakuTanni1.Size = New System.Drawing.Size(56, 24)
        Me.optKingakuTanni1.TabIndex = 2
        Me.optKingakuTanni1.Text = "千円"
        '
        'pnlOutputChohyo
        '
        Me.pnlOutputChohyo.Controls.Add(Me.optOutputChohyo0)
        Me.pnlOutputChohyo.Controls.Add(Me.uclOutputChohyo)
        Me.pnlOutputChohyo.Controls.Add(Me.optOutputChohyo1)
        Me.pnlOutputChohyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputChohyo.Location = New System.Drawing.Point(5, 244)
        Me.pnlOutputChohyo.Name = "pnlOutputChohyo"
        Me.pnlOutputChohyo.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputChohyo.TabIndex = 4
        '
        'optOutputChohyo0
        '
        Me.optOutputChohyo0.Checked = True
        Me.optOutputChohyo0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputChohyo0.Name = "optOutputChohyo0"
        Me.optOutputChohyo0.Size = New System.Drawing.Size(136, 24)
        Me.optOutputChohyo0.TabIndex = 1
        Me.optOutputChohyo0.TabStop = True
        Me.optOutputChohyo0.Text = "調整入力確認表"
        '
        'uclOutputChohyo
        '
        Me.uclOutputChohyo.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputChohyo.Name = "uclOutputChohyo"
        Me.uclOutputChohyo.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputChohyo.TabIndex = 0
        Me.uclOutputChohyo.TabStop = False
        Me.uclOutputChohyo.Text = "出力帳表"
        '
        'optOutputChohyo1
        '
        Me.optOutputChohyo1.Location = New System.Drawing.Point(280, 3)
        Me.optOutputChohyo1.Name = "optOutputChohyo1"
        Me.optOutputChohyo1.Size = New System.Drawing.Size(112, 24)
        Me.optOutputChohyo1.TabIndex = 2
        Me.optOutputChohyo1.Text = "調整入力表"
        '
        'frmZaiCfChoseiKakuninHyoOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlOutputChohyo)
        Me.Controls.Add(Me.pnlKingakuTanni)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"CfChoseiKakuninHyoOutput"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiCfChoseiKakuninHyoOutput"
        Me.TeishutsuVisible = False
        Me.Text = "調整入力確認表出力"
        Me.Controls.SetChildIndex(Me.pnlKingakuTanni, 0)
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
        Me.Controls.SetChildIndex(Me.pnlOutputChohyo, 0)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlDuplex.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        Me.pnlOutputShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKingakuTanni.ResumeLayout(False)
        Me.pnlOutputChohyo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
