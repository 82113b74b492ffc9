Namespace Zai.Fw.Report

    Partial Class frmZaiFwPrintShijiBase
        Inherits Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase

#Region "Component Fields"

        Protected Friend WithEvents JalnorexFixGuide1 As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide

#End Region

#Region "Component Designer generated code"
        ''' <summary> 
        ''' 必要なデザイナ変数。
        ''' </summary>
        Private components As System.ComponentModel.IContainer


        ''' <summary>
        ''' 使用されているリソースをすべてクリーンアップします。
        ''' </summary>
        ''' <param name="disposing">マネージ リソースを破棄する場合は True を指定し、その他の場合は False を指定します。</param>
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If components IsNot Nothing Then
                    components.Dispose()
                End If
            End If
            MyBase.Dispose(disposing)
        End Sub

        <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
            Me.JalnorexFixGuide1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
            Me.pnlOutputShurui.SuspendLayout()
            Me.pnlPrintShurui.SuspendLayout()
            CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.pnlDuplex.SuspendLayout()
            Me.JalnorexPanel1.SuspendLayout()
            Me.pnlMyNumber.SuspendLayout()
            Me.SuspendLayout()
            '
            'JalnorexPanel2
            '
            Me.JalnorexPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
            Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 485)
            '
            'optPreview
            '
            Me.optPreview.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            '
            'optExcel
            '
            Me.optExcel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            '
            'optDirectPrint
            '
            Me.optDirectPrint.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            '
            'optDirectPrintA3
            '
            Me.optDirectPrintA3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            '
            'optFormPrint
            '
            Me.optFormPrint.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            '
            'optPrintOut
            '
            Me.optPrintOut.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            '
            'optPdf
            '
            Me.optPdf.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            '
            'optSimplex
            '
            Me.optSimplex.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            '
            'lblPrint
            '
            Me.lblPrint.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            '
            'lblOutput
            '
            Me.lblOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            '
            'lblDuplex
            '
            Me.lblDuplex.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            '
            'optManualDuplex
            '
            Me.optManualDuplex.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            '
            'optAutoDuplex
            '
            Me.optAutoDuplex.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            '
            'optMultiPage
            '
            Me.optMultiPage.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            '
            'lblMultiPage
            '
            Me.lblMultiPage.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            '
            'optSinglePage
            '
            Me.optSinglePage.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            '
            'uclFunction
            '
            Me.uclFunction.F10KeyText = "ｶﾗｰ設定"
            Me.uclFunction.F7KeyText = "欄外設定"
            '
            'uclHeader
            '
            Me.uclHeader.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.uclHeader.IsDisplayBtnTodokede = True
            '
            'lblDuplexColon
            '
            Me.lblDuplexColon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            '
            'lblMultiPageColon
            '
            Me.lblMultiPageColon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            '
            'lblPrintColon
            '
            Me.lblPrintColon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            '
            'lblOutputColon
            '
            Me.lblOutputColon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            '
            'JalnorexFixGuide1
            '
            Me.JalnorexFixGuide1.ContentBackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(216, Byte), Integer))
            Me.JalnorexFixGuide1.ContentBorderColor = System.Drawing.Color.Empty
            Me.JalnorexFixGuide1.FixGuideString = ""
            Me.JalnorexFixGuide1.Location = New System.Drawing.Point(0, 560)
            Me.JalnorexFixGuide1.Name = "JalnorexFixGuide1"
            Me.JalnorexFixGuide1.Padding = New System.Windows.Forms.Padding(1)
            Me.JalnorexFixGuide1.Size = New System.Drawing.Size(1016, 75)
            Me.JalnorexFixGuide1.TabIndex = 11
            Me.JalnorexFixGuide1.TabStop = False
            Me.JalnorexFixGuide1.UseConfirmArea = False
            '
            'frmZaiFwPrintShijiBase
            '
            Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
            Me.ClientSize = New System.Drawing.Size(1016, 696)
            Me.Controls.Add(Me.JalnorexFixGuide1)
            Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.IsDummyProgressbar = True
            Me.IsKoumokuSettei = False
            Me.isMultiThreadPrint = True
            Me.Name = "frmZaiFwPrintShijiBase"
            Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Vertical
            Me.Text = "frmZaiFwPrintShijiBase"
            Me.UseDelayPreview = True
            Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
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
            Me.pnlOutputShurui.ResumeLayout(False)
            Me.pnlPrintShurui.ResumeLayout(False)
            CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.pnlDuplex.ResumeLayout(False)
            Me.JalnorexPanel1.ResumeLayout(False)
            Me.pnlMyNumber.ResumeLayout(False)
            Me.ResumeLayout(False)

        End Sub
#End Region

    End Class

End Namespace
