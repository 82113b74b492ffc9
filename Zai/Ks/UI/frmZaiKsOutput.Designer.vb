Option Explicit On

Partial Class frmZaiKsOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ' Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlOutputTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optOutputTanni1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputTanni0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclOutputTanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputSyurui2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optOutputSyurui1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputSyurui0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclOutputSyurui = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbChohyoSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.uclYakuintonojoho = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optYakuintounojoho1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optYakuintounojoho0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclYakuintounojoho = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlChuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optChuki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optChuki0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclChuki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlSeizogenkahoukokusho = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optSeizogenkahoukokusho1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSeizogenkahoukokusho0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclSeizogenkahoukokusho = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlSonekiCalchyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optSonekiCalchyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSonekiCalchyo0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclSonekiCalchyo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKabunushiShihonsho = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKabunushiShihonsho1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKabunushiShihonsho0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKabunushiShihonsho = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlHyoshi = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optHyoshi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optHyoshi0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclHyoshi = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlTaisyakutaisyohyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optTaisyakutaisyohyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTaisyakutaisyohyo0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclTaisyakutaisyohyo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.gpbChohyoSelectKanjoshiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.uclYakuintonojohoKanjoshiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optYakuintounojohoKanjoshiki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optYakuintounojohoKanjoshiki0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclYakuintounojohoKanjoshiki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlChukiKanjoshiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optChukiKanjoshiki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optChukiKanjoshiki0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclChukiKanjoshiki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlSeizogenkahoukokushoKanjoshiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optSeizogenkahoukokushoKanjoshiki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSeizogenkahoukokushoKanjoshiki0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclSeizogenkahoukokushoKanjoshiki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlSonekiCalchyoKanjoshiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optSonekiCalchyoKanjoshiki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optSonekiCalchyoKanjoshiki0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclSonekiCalchyoKanjoshiki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKabunushiShihonshoKanjoshiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKabunushiShihonshoKanjoshiki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKabunushiShihonshoKanjoshiki0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKabunushiShihonshoKanjoshiki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlHyoshiKanjoshiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optHyoshiKanjoshiki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optHyoshiKanjoshiki0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclHyoshiKanjoshiki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlTaisyakutaisyohyoKanjoshiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optTaisyakutaisyohyoKanjoshiki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optTaisyakutaisyohyoKanjoshiki0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclTaisyakutaisyohyoKanjoshiki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlHankanhiTnaoroshiKanjoshiki = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optHankanhiTnaoroshiKanjoshiki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optHankanhiTnaoroshiKanjoshiki0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclHankanhiTnaoroshiKanjoshiki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlPrintShurui.SuspendLayout()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlOutputTanni.SuspendLayout()
        Me.pnlOutputSyurui2.SuspendLayout()
        CType(Me.gpbChohyoSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbChohyoSelect.SuspendLayout()
        Me.uclYakuintonojoho.SuspendLayout()
        Me.pnlChuki.SuspendLayout()
        Me.pnlSeizogenkahoukokusho.SuspendLayout()
        Me.pnlSonekiCalchyo.SuspendLayout()
        Me.pnlKabunushiShihonsho.SuspendLayout()
        Me.pnlHyoshi.SuspendLayout()
        Me.pnlTaisyakutaisyohyo.SuspendLayout()
        CType(Me.gpbChohyoSelectKanjoshiki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbChohyoSelectKanjoshiki.SuspendLayout()
        Me.uclYakuintonojohoKanjoshiki.SuspendLayout()
        Me.pnlChukiKanjoshiki.SuspendLayout()
        Me.pnlSeizogenkahoukokushoKanjoshiki.SuspendLayout()
        Me.pnlSonekiCalchyoKanjoshiki.SuspendLayout()
        Me.pnlKabunushiShihonshoKanjoshiki.SuspendLayout()
        Me.pnlHyoshiKanjoshiki.SuspendLayout()
        Me.pnlTaisyakutaisyohyoKanjoshiki.SuspendLayout()
        Me.pnlHankanhiTnaoroshiKanjoshiki.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexFixGuide1
        '
        Me.JalnorexFixGuide1.DockPadding.All = 1
        Me.JalnorexFixGuide1.FixGuideString = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        Me.JalnorexFixGuide1.Location = New System.Drawing.Point(0, 560)
        Me.JalnorexFixGuide1.Name = "JalnorexFixGuide1"
        Me.JalnorexFixGuide1.Size = New System.Drawing.Size(1016, 75)
        Me.JalnorexFixGuide1.TabIndex = 13
        Me.JalnorexFixGuide1.TabStop = False
        Me.JalnorexFixGuide1.UseConfirmArea = False
        '
        'optPdf
        '
        Me.optPdf.Name = "optPdf"
        Me.optPdf.TabIndex = 4
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(504, 472)
        Me.pnlPrintShurui.Name = "pnlPrintShurui"
        Me.pnlPrintShurui.TabIndex = 11
        Me.pnlPrintShurui.Visible = False
        '
        'optSimplex
        '
        Me.optSimplex.Enabled = True
        Me.optSimplex.Name = "optSimplex"
        Me.optSimplex.TabIndex = 2
        '
        'optPrintOut
        '
        Me.optPrintOut.Name = "optPrintOut"
        Me.optPrintOut.TabIndex = 2
        '
        'lblPrint
        '
        Me.lblPrint.Name = "lblPrint"
        '
        'lblOutput
        '
        Me.lblOutput.Name = "lblOutput"
        '
        'lblDuplex
        '
        Me.lblDuplex.Name = "lblDuplex"
        '
        'optManualDuplex
        '
        Me.optManualDuplex.Enabled = True
        Me.optManualDuplex.Name = "optManualDuplex"
        Me.optManualDuplex.TabIndex = 3
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 210)
        Me.pnlDuplex.Name = "pnlDuplex"
        Me.pnlDuplex.TabIndex = 6
        '
        'optFormPrint
        '
        Me.optFormPrint.Checked = True
        Me.optFormPrint.Name = "optFormPrint"
        Me.optFormPrint.TabIndex = 3
        Me.optFormPrint.TabStop = True
        '
        'lblMultiPage
        '
        Me.lblMultiPage.Name = "lblMultiPage"
        '
        'optSinglePage
        '
        Me.optSinglePage.Name = "optSinglePage"
        Me.optSinglePage.TabIndex = 2
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"
        Me.JalnorexStatusBar1.TabIndex = 15
        '
        'lblDuplexColon
        '
        Me.lblDuplexColon.Name = "lblDuplexColon"
        Me.lblDuplexColon.TabIndex = 1
        '
        'lblMultiPageColon
        '
        Me.lblMultiPageColon.Name = "lblMultiPageColon"
        Me.lblMultiPageColon.TabIndex = 1
        '
        'lblPrintColon
        '
        Me.lblPrintColon.Name = "lblPrintColon"
        Me.lblPrintColon.TabIndex = 1
        '
        'lblOutputColon
        '
        Me.lblOutputColon.Name = "lblOutputColon"
        Me.lblOutputColon.TabIndex = 1
        '
        'btnAllSelect
        '
        Me.btnAllSelect.Name = "btnAllSelect"
        Me.btnAllSelect.TabIndex = 1
        '
        'optDirectPrintA3
        '
        Me.optDirectPrintA3.Name = "optDirectPrintA3"
        Me.optDirectPrintA3.TabIndex = 4
        '
        'uclFunction
        '
        Me.uclFunction.F6KeyText = "出力様式"
        Me.uclFunction.Name = "uclFunction"
        Me.uclFunction.SF12KeyText = "全終了"
        Me.uclFunction.TabIndex = 14
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        Me.uclHeader.Name = "uclHeader"
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(504, 504)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.TabIndex = 12
        Me.JalnorexPanel1.Visible = False
        '
        'optDirectPrint
        '
        Me.optDirectPrint.Checked = False
        Me.optDirectPrint.Name = "optDirectPrint"
        Me.optDirectPrint.TabIndex = 2
        Me.optDirectPrint.TabStop = False
        '
        'optExcel
        '
        Me.optExcel.Name = "optExcel"
        Me.optExcel.TabIndex = 5
        Me.optExcel.Visible = True
        '
        'optPreview
        '
        Me.optPreview.Name = "optPreview"
        Me.optPreview.TabIndex = 3
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 488)
        Me.JalnorexPanel2.TabIndex = 10
        '
        'btnAllClear
        '
        Me.btnAllClear.Name = "btnAllClear"
        Me.btnAllClear.TabIndex = 2
        '
        'optAutoDuplex
        '
        Me.optAutoDuplex.Name = "optAutoDuplex"
        Me.optAutoDuplex.TabIndex = 4
        '
        'optMultiPage
        '
        Me.optMultiPage.Name = "optMultiPage"
        Me.optMultiPage.TabIndex = 3
        '
        'JalnorexGroupBox1
        '
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = Appearance1
        Me.JalnorexGroupBox1.Name = "JalnorexGroupBox1"
        Me.JalnorexGroupBox1.TabIndex = 3
        '
        'pnlOutputShurui
        '
        Me.pnlOutputShurui.Name = "pnlOutputShurui"
        Me.pnlOutputShurui.TabIndex = 4
        '
        'pnlOutputTanni
        '
        Me.pnlOutputTanni.Controls.Add(Me.optOutputTanni1)
        Me.pnlOutputTanni.Controls.Add(Me.optOutputTanni0)
        Me.pnlOutputTanni.Controls.Add(Me.uclOutputTanni)
        Me.pnlOutputTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputTanni.Location = New System.Drawing.Point(5, 244)
        Me.pnlOutputTanni.Name = "pnlOutputTanni"
        Me.pnlOutputTanni.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputTanni.TabIndex = 7
        '
        'optOutputTanni1
        '
        Me.optOutputTanni1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputTanni1.Name = "optOutputTanni1"
        Me.optOutputTanni1.Size = New System.Drawing.Size(56, 24)
        Me.optOutputTanni1.TabIndex = 2
        Me.optOutputTanni1.Text = "千円"
        '
        'optOutputTanni0
        '
        Me.optOutputTanni0.Checked = True
        Me.optOutputTanni0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputTanni0.Name = "optOutputTanni0"
        Me.optOutputTanni0.Size = New System.Drawing.Size(36, 24)
        Me.optOutputTanni0.TabIndex = 1
        Me.optOutputTanni0.TabStop = True
        Me.optOutputTanni0.Text = "円"
        '
        'uclOutputTanni
        '
        Me.uclOutputTanni.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputTanni.Name = "uclOutputTanni"
        Me.uclOutputTanni.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputTanni.TabIndex = 0
        Me.uclOutputTanni.TabStop = False
        Me.uclOutputTanni.Text = "金額単位"
        '
        'pnlOutputSyurui2
        '
        Me.pnlOutputSyurui2.Controls.Add(Me.optOutputSyurui1)
        Me.pnlOutputSyurui2.Controls.Add(Me.optOutputSyurui0)
        Me.pnlOutputSyurui2.Controls.Add(Me.uclOutputSyurui)
        Me.pnlOutputSyurui2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputSyurui2.Location = New System.Drawing.Point(5, 176)
        Me.pnlOutputSyurui2.Name = "pnlOutputSyurui2"
        Me.pnlOutputSyurui2.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputSyurui2.TabIndex = 5
        '
        'optOutputSyurui1
        '
        Me.optOutputSyurui1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputSyurui1.Name = "optOutputSyurui1"
        Me.optOutputSyurui1.Size = New System.Drawing.Size(56, 24)
        Me.optOutputSyurui1.TabIndex = 2
        Me.optOutputSyurui1.Text = "Ａ３"
        '
        'optOutputSyurui0
        '
        Me.optOutputSyurui0.Checked = True
        Me.optOutputSyurui0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputSyurui0.Name = "optOutputSyurui0"
        Me.optOutputSyurui0.Size = New System.Drawing.Size(52, 24)
        Me.optOutputSyurui0.TabIndex = 1
        Me.optOutputSyurui0.TabStop = True
        Me.optOutputSyurui0.Text = "Ａ４"
        '
        'uclOutputSyurui
        '
        Me.uclOutputSyurui.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputSyurui.Name = "uclOutputSyurui"
        Me.uclOutputSyurui.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputSyurui.TabIndex = 0
        Me.uclOutputSyurui.TabStop = False
        Me.uclOutputSyurui.Text = "出力の種類"
        '
        'gpbChohyoSelect
        '
        Me.gpbChohyoSelect.Controls.Add(Me.uclYakuintonojoho)
        Me.gpbChohyoSelect.Controls.Add(Me.pnlChuki)
        Me.gpbChohyoSelect.Controls.Add(Me.pnlSeizogenkahoukokusho)
        Me.gpbChohyoSelect.Controls.Add(Me.pnlSonekiCalchyo)
        Me.gpbChohyoSelect.Controls.Add(Me.pnlKabunushiShihonsho)
        Me.gpbChohyoSelect.Controls.Add(Me.pnlHyoshi)
        Me.gpbChohyoSelect.Controls.Add(Me.pnlTaisyakutaisyohyo)
        Me.gpbChohyoSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbChohyoSelect.HeaderAppearance = Appearance2
        Me.gpbChohyoSelect.Location = New System.Drawing.Point(8, 278)
        Me.gpbChohyoSelect.Name = "gpbChohyoSelect"
        Me.gpbChohyoSelect.Size = New System.Drawing.Size(424, 250)
        Me.gpbChohyoSelect.SupportThemes = False
        Me.gpbChohyoSelect.TabIndex = 8
        Me.gpbChohyoSelect.Text = "帳表選択"
        '
        'uclYakuintonojoho
        '
        Me.uclYakuintonojoho.Controls.Add(Me.optYakuintounojoho1)
        Me.uclYakuintonojoho.Controls.Add(Me.optYakuintounojoho0)
        Me.uclYakuintonojoho.Controls.Add(Me.uclYakuintounojoho)
        Me.uclYakuintonojoho.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclYakuintonojoho.Location = New System.Drawing.Point(16, 216)
        Me.uclYakuintonojoho.Name = "uclYakuintonojoho"
        Me.uclYakuintonojoho.Size = New System.Drawing.Size(400, 28)
        Me.uclYakuintonojoho.TabIndex = 6
        '
        'optYakuintounojoho1
        '
        Me.optYakuintounojoho1.Location = New System.Drawing.Point(280, 3)
        Me.optYakuintounojoho1.Name = "optYakuintounojoho1"
        Me.optYakuintounojoho1.Size = New System.Drawing.Size(96, 24)
        Me.optYakuintounojoho1.TabIndex = 1
        Me.optYakuintounojoho1.Text = "出力しない"
        '
        'optYakuintounojoho0
        '
        Me.optYakuintounojoho0.Checked = True
        Me.optYakuintounojoho0.Location = New System.Drawing.Point(176, 3)
        Me.optYakuintounojoho0.Name = "optYakuintounojoho0"
        Me.optYakuintounojoho0.Size = New System.Drawing.Size(84, 24)
        Me.optYakuintounojoho0.TabIndex = 0
        Me.optYakuintounojoho0.TabStop = True
        Me.optYakuintounojoho0.Text = "出力する"
        '
        'uclYakuintounojoho
        '
        Me.uclYakuintounojoho.Location = New System.Drawing.Point(4, 3)
        Me.uclYakuintounojoho.Name = "uclYakuintounojoho"
        Me.uclYakuintounojoho.Size = New System.Drawing.Size(164, 24)
        Me.uclYakuintounojoho.TabIndex = 0
        Me.uclYakuintounojoho.TabStop = False
        Me.uclYakuintounojoho.Text = "役員等の情報"
        '
        'pnlChuki
        '
        Me.pnlChuki.Controls.Add(Me.optChuki1)
        Me.pnlChuki.Controls.Add(Me.optChuki0)
        Me.pnlChuki.Controls.Add(Me.uclChuki)
        Me.pnlChuki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlChuki.Location = New System.Drawing.Point(16, 184)
        Me.pnlChuki.Name = "pnlChuki"
        Me.pnlChuki.Size = New System.Drawing.Size(400, 28)
        Me.pnlChuki.TabIndex = 5
        '
        'optChuki1
        '
        Me.optChuki1.Location = New System.Drawing.Point(280, 3)
        Me.optChuki1.Name = "optChuki1"
        Me.optChuki1.Size = New System.Drawing.Size(96, 24)
        Me.optChuki1.TabIndex = 1
        Me.optChuki1.Text = "出力しない"
        '
        'optChuki0
        '
        Me.optChuki0.Checked = True
        Me.optChuki0.Location = New System.Drawing.Point(176, 3)
        Me.optChuki0.Name = "optChuki0"
        Me.optChuki0.Size = New System.Drawing.Size(84, 24)
        Me.optChuki0.TabIndex = 0
        Me.optChuki0.TabStop = True
        Me.optChuki0.Text = "出力する"
        '
        'uclChuki
        '
        Me.uclChuki.Location = New System.Drawing.Point(4, 3)
        Me.uclChuki.Name = "uclChuki"
        Me.uclChuki.Size = New System.Drawing.Size(164, 24)
        Me.uclChuki.TabIndex = 0
        Me.uclChuki.TabStop = False
        Me.uclChuki.Text = "注記"
        '
        'pnlSeizogenkahoukokusho
        '
        Me.pnlSeizogenkahoukokusho.Controls.Add(Me.optSeizogenkahoukokusho1)
        Me.pnlSeizogenkahoukokusho.Controls.Add(Me.optSeizogenkahoukokusho0)
        Me.pnlSeizogenkahoukokusho.Controls.Add(Me.uclSeizogenkahoukokusho)
        Me.pnlSeizogenkahoukokusho.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlSeizogenkahoukokusho.Location = New System.Drawing.Point(16, 120)
        Me.pnlSeizogenkahoukokusho.Name = "pnlSeizogenkahoukokusho"
        Me.pnlSeizogenkahoukokusho.Size = New System.Drawing.Size(400, 28)
        Me.pnlSeizogenkahoukokusho.TabIndex = 3
        '
        'optSeizogenkahoukokusho1
        '
        Me.optSeizogenkahoukokusho1.Location = New System.Drawing.Point(280, 3)
        Me.optSeizogenkahoukokusho1.Name = "optSeizogenkahoukokusho1"
        Me.optSeizogenkahoukokusho1.Size = New System.Drawing.Size(96, 24)
        Me.optSeizogenkahoukokusho1.TabIndex = 1
        Me.optSeizogenkahoukokusho1.Text = "出力しない"
        '
        'optSeizogenkahoukokusho0
        '
        Me.optSeizogenkahoukokusho0.Checked = True
        Me.optSeizogenkahoukokusho0.Location = New System.Drawing.Point(176, 3)
        Me.optSeizogenkahoukokusho0.Name = "optSeizogenkahoukokusho0"
        Me.optSeizogenkahoukokusho0.Size = New System.Drawing.Size(84, 24)
        Me.optSeizogenkahoukokusho0.TabIndex = 0
        Me.optSeizogenkahoukokusho0.TabStop = True
        Me.optSeizogenkahoukokusho0.Text = "出力する"
        '
        'uclSeizogenkahoukokusho
        '
        Me.uclSeizogenkahoukokusho.Location = New System.Drawing.Point(4, 3)
        Me.uclSeizogenkahoukokusho.Name = "uclSeizogenkahoukokusho"
        Me.uclSeizogenkahoukokusho.Size = New System.Drawing.Size(164, 24)
        Me.uclSeizogenkahoukokusho.TabIndex = 0
        Me.uclSeizogenkahoukokusho.TabStop = False
        Me.uclSeizogenkahoukokusho.Text = "製造原価報告書"
        '
        'pnlSonekiCalchyo
        '
        Me.pnlSonekiCalchyo.Controls.Add(Me.optSonekiCalchyo1)
        Me.pnlSonekiCalchyo.Controls.Add(Me.optSonekiCalchyo0)
        Me.pnlSonekiCalchyo.Controls.Add(Me.uclSonekiCalchyo)
        Me.pnlSonekiCalchyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlSonekiCalchyo.Location = New System.Drawing.Point(16, 88)
        Me.pnlSonekiCalchyo.Name = "pnlSonekiCalchyo"
        Me.pnlSonekiCalchyo.Size = New System.Drawing.Size(400, 28)
        Me.pnlSonekiCalchyo.TabIndex = 2
        '
        'optSonekiCalchyo1
        '
        Me.optSonekiCalchyo1.Location = New System.Drawing.Point(280, 3)
        Me.optSonekiCalchyo1.Name = "optSonekiCalchyo1"
        Me.optSonekiCalchyo1.Size = New System.Drawing.Size(96, 24)
        Me.optSonekiCalchyo1.TabIndex = 1
        Me.optSonekiCalchyo1.Text = "出力しない"
        '
        'optSonekiCalchyo0
        '
        Me.optSonekiCalchyo0.Checked = True
        Me.optSonekiCalchyo0.Location = New System.Drawing.Point(176, 3)
        Me.optSonekiCalchyo0.Name = "optSonekiCalchyo0"
        Me.optSonekiCalchyo0.Size = New System.Drawing.Size(84, 24)
        Me.optSonekiCalchyo0.TabIndex = 0
        Me.optSonekiCalchyo0.TabStop = True
        Me.optSonekiCalchyo0.Text = "出力する"
        '
        'uclSonekiCalchyo
        '
        Me.uclSonekiCalchyo.Location = New System.Drawing.Point(4, 3)
        Me.uclSonekiCalchyo.Name = "uclSonekiCalchyo"
        Me.uclSonekiCalchyo.Size = New System.Drawing.Size(164, 24)
        Me.uclSonekiCalchyo.TabIndex = 0
        Me.uclSonekiCalchyo.TabStop = False
        Me.uclSonekiCalchyo.Text = "損益計算書"
        '
        'pnlKabunushiShihonsho
        '
        Me.pnlKabunushiShihonsho.Controls.Add(Me.optKabunushiShihonsho1)
        Me.pnlKabunushiShihonsho.Controls.Add(Me.optKabunushiShihonsho0)
        Me.pnlKabunushiShihonsho.Controls.Add(Me.uclKabunushiShihonsho)
        Me.pnlKabunushiShihonsho.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKabunushiShihonsho.Location = New System.Drawing.Point(16, 152)
        Me.pnlKabunushiShihonsho.Name = "pnlKabunushiShihonsho"
        Me.pnlKabunushiShihonsho.Size = New System.Drawing.Size(400, 28)
        Me.pnlKabunushiShihonsho.TabIndex = 4
        '
        'optKabunushiShihonsho1
        '
        Me.optKabunushiShihonsho1.Location = New System.Drawing.Point(280, 3)
        Me.optKabunushiShihonsho1.Name = "optKabunushiShihonsho1"
        Me.optKabunushiShihonsho1.Size = New System.Drawing.Size(96, 24)
        Me.optKabunushiShihonsho1.TabIndex = 1
        Me.optKabunushiShihonsho1.Text = "出力しない"
        '
        'optKabunushiShihonsho0
        '
        Me.optKabunushiShihonsho0.Checked = True
        Me.optKabunushiShihonsho0.Location = New System.Drawing.Point(176, 3)
        Me.optKabunushiShihonsho0.Name = "optKabunushiShihonsho0"
        Me.optKabunushiShihonsho0.Size = New System.Drawing.Size(84, 24)
        Me.optKabunushiShihonsho0.TabIndex = 0
        Me.optKabunushiShihonsho0.TabStop = True
        Me.optKabunushiShihonsho0.Text = "出力する"
        '
        'uclKabunushiShihonsho
        '
        Me.uclKabunushiShihonsho.Location = New System.Drawing.Point(4, 3)
        Me.uclKabunushiShihonsho.Name = "uclKabunushiShihonsho"
        Me.uclKabunushiShihonsho.Size = New System.Drawing.Size(164, 24)
        Me.uclKabunushiShihonsho.TabIndex = 0
        Me.uclKabunushiShihonsho.TabStop = False
        Me.uclKabunushiShihonsho.Text = "株主資本等変動計算書"
        '
        'pnlHyoshi
        '
        Me.pnlHyoshi.Controls.Add(Me.optHyoshi1)
        Me.pnlHyoshi.Controls.Add(Me.optHyoshi0)
        Me.pnlHyoshi.Controls.Add(Me.uclHyoshi)
        Me.pnlHyoshi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlHyoshi.Location = New System.Drawing.Point(16, 24)
        Me.pnlHyoshi.Name = "pnlHyoshi"
        Me.pnlHyoshi.Size = New System.Drawing.Size(400, 28)
        Me.pnlHyoshi.TabIndex = 0
        '
        'optHyoshi1
        '
        Me.optHyoshi1.Location = New System.Drawing.Point(280, 3)
        Me.optHyoshi1.Name = "optHyoshi1"
        Me.optHyoshi1.Size = New System.Drawing.Size(96, 24)
        Me.optHyoshi1.TabIndex = 1
        Me.optHyoshi1.Text = "出力しない"
        '
        'optHyoshi0
        '
        Me.optHyoshi0.Checked = True
        Me.optHyoshi0.Location = New System.Drawing.Point(176, 3)
        Me.optHyoshi0.Name = "optHyoshi0"
        Me.optHyoshi0.Size = New System.Drawing.Size(84, 24)
        Me.optHyoshi0.TabIndex = 0
        Me.optHyoshi0.TabStop = True
        Me.optHyoshi0.Text = "出力する"
        '
        'uclHyoshi
        '
        Me.uclHyoshi.Location = New System.Drawing.Point(4, 3)
        Me.uclHyoshi.Name = "uclHyoshi"
        Me.uclHyoshi.Size = New System.Drawing.Size(164, 24)
        Me.uclHyoshi.TabIndex = 0
        Me.uclHyoshi.TabStop = False
        Me.uclHyoshi.Text = "表紙"
        '
        'pnlTaisyakutaisyohyo
        '
        Me.pnlTaisyakutaisyohyo.Controls.Add(Me.optTaisyakutaisyohyo1)
        Me.pnlTaisyakutaisyohyo.Controls.Add(Me.optTaisyakutaisyohyo0)
        Me.pnlTaisyakutaisyohyo.Controls.Add(Me.uclTaisyakutaisyohyo)
        Me.pnlTaisyakutaisyohyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlTaisyakutaisyohyo.Location = New System.Drawing.Point(16, 56)
        Me.pnlTaisyakutaisyohyo.Name = "pnlTaisyakutaisyohyo"
        Me.pnlTaisyakutaisyohyo.Size = New System.Drawing.Size(400, 28)
        Me.pnlTaisyakutaisyohyo.TabIndex = 1
        '
        'optTaisyakutaisyohyo1
        '
        Me.optTaisyakutaisyohyo1.Location = New System.Drawing.Point(280, 3)
        Me.optTaisyakutaisyohyo1.Name = "optTaisyakutaisyohyo1"
        Me.optTaisyakutaisyohyo1.Size = New System.Drawing.Size(96, 24)
        Me.optTaisyakutaisyohyo1.TabIndex = 1
        Me.optTaisyakutaisyohyo1.Text = "出力しない"
        '
        'optTaisyakutaisyohyo0
        '
        Me.optTaisyakutaisyohyo0.Checked = True
        Me.optTaisyakutaisyohyo0.Location = New System.Drawing.Point(176, 3)
        Me.optTaisyakutaisyohyo0.Name = "optTaisyakutaisyohyo0"
        Me.optTaisyakutaisyohyo0.Size = New System.Drawing.Size(84, 24)
        Me.optTaisyakutaisyohyo0.TabIndex = 0
        Me.optTaisyakutaisyohyo0.TabStop = True
        Me.optTaisyakutaisyohyo0.Text = "出力する"
        '
        'uclTaisyakutaisyohyo
        '
        Me.uclTaisyakutaisyohyo.Location = New System.Drawing.Point(4, 3)
        Me.uclTaisyakutaisyohyo.Name = "uclTaisyakutaisyohyo"
        Me.uclTaisyakutaisyohyo.Size = New System.Drawing.Size(164, 24)
        Me.uclTaisyakutaisyohyo.TabIndex = 0
        Me.uclTaisyakutaisyohyo.TabStop = False
        Me.uclTaisyakutaisyohyo.Text = "貸借対照表"
        '
        'gpbChohyoSelectKanjoshiki
        '
        Me.gpbChohyoSelectKanjoshiki.Controls.Add(Me.uclYakuintonojohoKanjoshiki)
        Me.gpbChohyoSelectKanjoshiki.Controls.Add(Me.pnlChukiKanjoshiki)
        Me.gpbChohyoSelectKanjoshiki.Controls.Add(Me.pnlSeizogenkahoukokushoKanjoshiki)
        Me.gpbChohyoSelectKanjoshiki.Controls.Add(Me.pnlSonekiCalchyoKanjoshiki)
        Me.gpbChohyoSelectKanjoshiki.Controls.Add(Me.pnlKabunushiShihonshoKanjoshiki)
        Me.gpbChohyoSelectKanjoshiki.Controls.Add(Me.pnlHyoshiKanjoshiki)
        Me.gpbChohyoSelectKanjoshiki.Controls.Add(Me.pnlTaisyakutaisyohyoKanjoshiki)
        Me.gpbChohyoSelectKanjoshiki.Controls.Add(Me.pnlHankanhiTnaoroshiKanjoshiki)
        Me.gpbChohyoSelectKanjoshiki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbChohyoSelectKanjoshiki.HeaderAppearance = Appearance3
        Me.gpbChohyoSelectKanjoshiki.Location = New System.Drawing.Point(8, 278)
        Me.gpbChohyoSelectKanjoshiki.Name = "gpbChohyoSelectKanjoshiki"
        Me.gpbChohyoSelectKanjoshiki.Size = New System.Drawing.Size(424, 282)
        Me.gpbChohyoSelectKanjoshiki.SupportThemes = False
        Me.gpbChohyoSelectKanjoshiki.TabIndex = 9
        Me.gpbChohyoSelectKanjoshiki.Text = "帳表選択"
        '
        'uclYakuintonojohoKanjoshiki
        '
        Me.uclYakuintonojohoKanjoshiki.Controls.Add(Me.optYakuintounojohoKanjoshiki1)
        Me.uclYakuintonojohoKanjoshiki.Controls.Add(Me.optYakuintounojohoKanjoshiki0)
        Me.uclYakuintonojohoKanjoshiki.Controls.Add(Me.uclYakuintounojohoKanjoshiki)
        Me.uclYakuintonojohoKanjoshiki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclYakuintonojohoKanjoshiki.Location = New System.Drawing.Point(16, 248)
        Me.uclYakuintonojohoKanjoshiki.Name = "uclYakuintonojohoKanjoshiki"
        Me.uclYakuintonojohoKanjoshiki.Size = New System.Drawing.Size(400, 28)
        Me.uclYakuintonojohoKanjoshiki.TabIndex = 7
        '
        'optYakuintounojohoKanjoshiki1
        '
        Me.optYakuintounojohoKanjoshiki1.Location = New System.Drawing.Point(280, 3)
        Me.optYakuintounojohoKanjoshiki1.Name = "optYakuintounojohoKanjoshiki1"
        Me.optYakuintounojohoKanjoshiki1.Size = New System.Drawing.Size(96, 24)
        Me.optYakuintounojohoKanjoshiki1.TabIndex = 2
        Me.optYakuintounojohoKanjoshiki1.Text = "出力しない"
        '
        'optYakuintounojohoKanjoshiki0
        '
        Me.optYakuintounojohoKanjoshiki0.Checked = True
        Me.optYakuintounojohoKanjoshiki0.Location = New System.Drawing.Point(176, 3)
        Me.optYakuintounojohoKanjoshiki0.Name = "optYakuintounojohoKanjoshiki0"
        Me.optYakuintounojohoKanjoshiki0.Size = New System.Drawing.Size(84, 24)
        Me.optYakuintounojohoKanjoshiki0.TabIndex = 1
        Me.optYakuintounojohoKanjoshiki0.TabStop = True
        Me.optYakuintounojohoKanjoshiki0.Text = "出力する"
        '
        'uclYakuintounojohoKanjoshiki
        '
        Me.uclYakuintounojohoKanjoshiki.Location = New System.Drawing.Point(4, 3)
        Me.uclYakuintounojohoKanjoshiki.Name = "uclYakuintounojohoKanjoshiki"
        Me.uclYakuintounojohoKanjoshiki.Size = New System.Drawing.Size(164, 24)
        Me.uclYakuintounojohoKanjoshiki.TabIndex = 0
        Me.uclYakuintounojohoKanjoshiki.TabStop = False
        Me.uclYakuintounojohoKanjoshiki.Text = "役員等の情報"
        '
        'pnlChukiKanjoshiki
        '
        Me.pnlChukiKanjoshiki.Controls.Add(Me.optChukiKanjoshiki1)
        Me.pnlChukiKanjoshiki.Controls.Add(Me.optChukiKanjoshiki0)
        Me.pnlChukiKanjoshiki.Controls.Add(Me.uclChukiKanjoshiki)
        Me.pnlChukiKanjoshiki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlChukiKanjoshiki.Location = New System.Drawing.Point(16, 216)
        Me.pnlChukiKanjoshiki.Name = "pnlChukiKanjoshiki"
        Me.pnlChukiKanjoshiki.Size = New System.Drawing.Size(400, 28)
        Me.pnlChukiKanjoshiki.TabIndex = 6
        '
        'optChukiKanjoshiki1
        '
        Me.optChukiKanjoshiki1.Location = New System.Drawing.Point(280, 3)
        Me.optChukiKanjoshiki1.Name = "optChukiKanjoshiki1"
        Me.optChukiKanjoshiki1.Size = New System.Drawing.Size(96, 24)
        Me.optChukiKanjoshiki1.TabIndex = 2
        Me.optChukiKanjoshiki1.Text = "出力しない"
        '
        'optChukiKanjoshiki0
        '
        Me.optChukiKanjoshiki0.Checked = True
        Me.optChukiKanjoshiki0.Location = New System.Drawing.Point(176, 3)
        Me.optChukiKanjoshiki0.Name = "optChukiKanjoshiki0"
        Me.optChukiKanjoshiki0.Size = New System.Drawing.Size(84, 24)
        Me.optChukiKanjoshiki0.TabIndex = 1
        Me.optChukiKanjoshiki0.TabStop = True
        Me.optChukiKanjoshiki0.Text = "出力する"
        '
        'uclChukiKanjoshiki
        '
        Me.uclChukiKanjoshiki.Location = New System.Drawing.Point(4, 3)
        Me.uclChukiKanjoshiki.Name = "uclChukiKanjoshiki"
        Me.uclChukiKanjoshiki.Size = New System.Drawing.Size(164, 24)
        Me.uclChukiKanjoshiki.TabIndex = 0
        Me.uclChukiKanjoshiki.TabStop = False
        Me.uclChukiKanjoshiki.Text = "注記"
        '
        'pnlSeizogenkahoukokushoKanjoshiki
        '
        Me.pnlSeizogenkahoukokushoKanjoshiki.Controls.Add(Me.optSeizogenkahoukokushoKanjoshiki1)
        Me.pnlSeizogenkahoukokushoKanjoshiki.Controls.Add(Me.optSeizogenkahoukokushoKanjoshiki0)
        Me.pnlSeizogenkahoukokushoKanjoshiki.Controls.Add(Me.uclSeizogenkahoukokushoKanjoshiki)
        Me.pnlSeizogenkahoukokushoKanjoshiki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlSeizogenkahoukokushoKanjoshiki.Location = New System.Drawing.Point(16, 152)
        Me.pnlSeizogenkahoukokushoKanjoshiki.Name = "pnlSeizogenkahoukokushoKanjoshiki"
        Me.pnlSeizogenkahoukokushoKanjoshiki.Size = New System.Drawing.Size(400, 28)
        Me.pnlSeizogenkahoukokushoKanjoshiki.TabIndex = 4
        '
        'optSeizogenkahoukokushoKanjoshiki1
        '
        Me.optSeizogenkahoukokushoKanjoshiki1.Location = New System.Drawing.Point(280, 3)
        Me.optSeizogenkahoukokushoKanjoshiki1.Name = "optSeizogenkahoukokushoKanjoshiki1"
        Me.optSeizogenkahoukokushoKanjoshiki1.Size = New System.Drawing.Size(96, 24)
        Me.optSeizogenkahoukokushoKanjoshiki1.TabIndex = 2
        Me.optSeizogenkahoukokushoKanjoshiki1.Text = "出力しない"
        '
        'optSeizogenkahoukokushoKanjoshiki0
        '
        Me.optSeizogenkahoukokushoKanjoshiki0.Checked = True
        Me.optSeizogenkahoukokushoKanjoshiki0.Location = New System.Drawing.Point(176, 3)
        Me.optSeizogenkahoukokushoKanjoshiki0.Name = "optSeizogenkahoukokushoKanjoshiki0"
        Me.optSeizogenkahoukokushoKanjoshiki0.Size = New System.Drawing.Size(84, 24)
        Me.optSeizogenkahoukokushoKanjoshiki0.TabIndex = 1
        Me.optSeizogenkahoukokushoKanjoshiki0.TabStop = True
        Me.optSeizogenkahoukokushoKanjoshiki0.Text = "出力する"
        '
        'uclSeizogenkahoukokushoKanjoshiki
        '
        Me.uclSeizogenkahoukokushoKanjoshiki.Location = New System.Drawing.Point(4, 3)
        Me.uclSeizogenkahoukokushoKanjoshiki.Name = "uclSeizogenkahoukokushoKanjoshiki"
        Me.uclSeizogenkahoukokushoKanjoshiki.Size = New System.Drawing.Size(164, 24)
        Me.uclSeizogenkahoukokushoKanjoshiki.TabIndex = 0
        Me.uclSeizogenkahoukokushoKanjoshiki.TabStop = False
        Me.uclSeizogenkahoukokushoKanjoshiki.Text = "製造原価報告書"
        '
        'pnlSonekiCalchyoKanjoshiki
        '
        Me.pnlSonekiCalchyoKanjoshiki.Controls.Add(Me.optSonekiCalchyoKanjoshiki1)
        Me.pnlSonekiCalchyoKanjoshiki.Controls.Add(Me.optSonekiCalchyoKanjoshiki0)
        Me.pnlSonekiCalchyoKanjoshiki.Controls.Add(Me.uclSonekiCalchyoKanjoshiki)
        Me.pnlSonekiCalchyoKanjoshiki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlSonekiCalchyoKanjoshiki.Location = New System.Drawing.Point(16, 88)
        Me.pnlSonekiCalchyoKanjoshiki.Name = "pnlSonekiCalchyoKanjoshiki"
        Me.pnlSonekiCalchyoKanjoshiki.Size = New System.Drawing.Size(400, 28)
        Me.pnlSonekiCalchyoKanjoshiki.TabIndex = 2
        '
        'optSonekiCalchyoKanjoshiki1
        '
        Me.optSonekiCalchyoKanjoshiki1.Location = New System.Drawing.Point(280, 3)
        Me.optSonekiCalchyoKanjoshiki1.Name = "optSonekiCalchyoKanjoshiki1"
        Me.optSonekiCalchyoKanjoshiki1.Size = New System.Drawing.Size(96, 24)
        Me.optSonekiCalchyoKanjoshiki1.TabIndex = 2
        Me.optSonekiCalchyoKanjoshiki1.Text = "出力しない"
        '
        'optSonekiCalchyoKanjoshiki0
        '
        Me.optSonekiCalchyoKanjoshiki0.Checked = True
        Me.optSonekiCalchyoKanjoshiki0.Location = New System.Drawing.Point(176, 3)
        Me.optSonekiCalchyoKanjoshiki0.Name = "optSonekiCalchyoKanjoshiki0"
        Me.optSonekiCalchyoKanjoshiki0.Size = New System.Drawing.Size(84, 24)
        Me.optSonekiCalchyoKanjoshiki0.TabIndex = 1
        Me.optSonekiCalchyoKanjoshiki0.TabStop = True
        Me.optSonekiCalchyoKanjoshiki0.Text = "出力する"
        '
        'uclSonekiCalchyoKanjoshiki
        '
        Me.uclSonekiCalchyoKanjoshiki.Location = New System.Drawing.Point(4, 3)
        Me.uclSonekiCalchyoKanjoshiki.Name = "uclSonekiCalchyoKanjoshiki"
        Me.uclSonekiCalchyoKanjoshiki.Size = New System.Drawing.Size(164, 24)
        Me.uclSonekiCalchyoKanjoshiki.TabIndex = 0
        Me.uclSonekiCalchyoKanjoshiki.TabStop = False
        Me.uclSonekiCalchyoKanjoshiki.Text = "損益計算書"
        '
        'pnlKabunushiShihonshoKanjoshiki
        '
        Me.pnlKabunushiShihonshoKanjoshiki.Controls.Add(Me.optKabunushiShihonshoKanjoshiki1)
        Me.pnlKabunushiShihonshoKanjoshiki.Controls.Add(Me.optKabunushiShihonshoKanjoshiki0)
        Me.pnlKabunushiShihonshoKanjoshiki.Controls.Add(Me.uclKabunushiShihonshoKanjoshiki)
        Me.pnlKabunushiShihonshoKanjoshiki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKabunushiShihonshoKanjoshiki.Location = New System.Drawing.Point(16, 184)
        Me.pnlKabunushiShihonshoKanjoshiki.Name = "pnlKabunushiShihonshoKanjoshiki"
        Me.pnlKabunushiShihonshoKanjoshiki.Size = New System.Drawing.Size(400, 28)
        Me.pnlKabunushiShihonshoKanjoshiki.TabIndex = 5
        '
        'optKabunushiShihonshoKanjoshiki1
        '
        Me.optKabunushiShihonshoKanjoshiki1.Location = New System.Drawing.Point(280, 3)
        Me.optKabunushiShihonshoKanjoshiki1.Name = "optKabunushiShihonshoKanjoshiki1"
        Me.optKabunushiShihonshoKanjoshiki1.Size = New System.Drawing.Size(96, 24)
        Me.optKabunushiShihonshoKanjoshiki1.TabIndex = 2
        Me.optKabunushiShihonshoKanjoshiki1.Text = "出力しない"
        '
        'optKabunushiShihonshoKanjoshiki0
        '
        Me.optKabunushiShihonshoKanjoshiki0.Checked = True
        Me.optKabunushiShihonshoKanjoshiki0.Location = New System.Drawing.Point(176, 3)
        Me.optKabunushiShihonshoKanjoshiki0.Name = "optKabunushiShihonshoKanjoshiki0"
        Me.optKabunushiShihonshoKanjoshiki0.Size = New System.Drawing.Size(84, 24)
        Me.optKabunushiShihonshoKanjoshiki0.TabIndex = 1
        Me.optKabunushiShihonshoKanjoshiki0.TabStop = True
        Me.optKabunushiShihonshoKanjoshiki0.Text = "出力する"
        '
        'uclKabunushiShihonshoKanjoshiki
        '
        Me.uclKabunushiShihonshoKanjoshiki.Location = New System.Drawing.Point(4, 3)
        Me.uclKabunushiShihonshoKanjoshiki.Name = "uclKabunushiShihonshoKanjoshiki"
        Me.uclKabunushiShihonshoKanjoshiki.Size = New System.Drawing.Size(164, 24)
        Me.uclKabunushiShihonshoKanjoshiki.TabIndex = 0
        Me.uclKabunushiShihonshoKanjoshiki.TabStop = False
        Me.uclKabunushiShihonshoKanjoshiki.Text = "株主資本等変動計算書"
        '
        'pnlHyoshiKanjoshiki
        '
        Me.pnlHyoshiKanjoshiki.Controls.Add(Me.optHyoshiKanjoshiki1)
        Me.pnlHyoshiKanjoshiki.Controls.Add(Me.optHyoshiKanjoshiki0)
        Me.pnlHyoshiKanjoshiki.Controls.Add(Me.uclHyoshiKanjoshiki)
        Me.pnlHyoshiKanjoshiki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlHyoshiKanjoshiki.Location = New System.Drawing.Point(16, 24)
        Me.pnlHyoshiKanjoshiki.Name = "pnlHyoshiKanjoshiki"
        Me.pnlHyoshiKanjoshiki.Size = New System.Drawing.Size(400, 28)
        Me.pnlHyoshiKanjoshiki.TabIndex = 0
        '
        'optHyoshiKanjoshiki1
        '
        Me.optHyoshiKanjoshiki1.Location = New System.Drawing.Point(280, 3)
        Me.optHyoshiKanjoshiki1.Name = "optHyoshiKanjoshiki1"
        Me.optHyoshiKanjoshiki1.Size = New System.Drawing.Size(96, 24)
        Me.optHyoshiKanjoshiki1.TabIndex = 2
        Me.optHyoshiKanjoshiki1.Text = "出力しない"
        '
        'optHyoshiKanjoshiki0
        '
        Me.optHyoshiKanjoshiki0.Checked = True
        Me.optHyoshiKanjoshiki0.Location = New System.Drawing.Point(176, 3)
        Me.optHyoshiKanjoshiki0.Name = "optHyoshiKanjoshiki0"
        Me.optHyoshiKanjoshiki0.Size = New System.Drawing.Size(84, 24)
        Me.optHyoshiKanjoshiki0.TabIndex = 1
        Me.optHyoshiKanjoshiki0.TabStop = True
        Me.optHyoshiKanjoshiki0.Text = "出力する"
        '
        'uclHyoshiKanjoshiki
        '
        Me.uclHyoshiKanjoshiki.Location = New System.Drawing.Point(4, 3)
        Me.uclHyoshiKanjoshiki.Name = "uclHyoshiKanjoshiki"
        Me.uclHyoshiKanjoshiki.Size = New System.Drawing.Size(164, 24)
        Me.uclHyoshiKanjoshiki.TabIndex = 0
        Me.uclHyoshiKanjoshiki.TabStop = False
        Me.uclHyoshiKanjoshiki.Text = "表紙"
        '
        'pnlTaisyakutaisyohyoKanjoshiki
        '
        Me.pnlTaisyakutaisyohyoKanjoshiki.Controls.Add(Me.optTaisyakutaisyohyoKanjoshiki1)
        Me.pnlTaisyakutaisyohyoKanjoshiki.Controls.Add(Me.optTaisyakutaisyohyoKanjoshiki0)
        Me.pnlTaisyakutaisyohyoKanjoshiki.Controls.Add(Me.uclTaisyakutaisyohyoKanjoshiki)
        Me.pnlTaisyakutaisyohyoKanjoshiki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlTaisyakutaisyohyoKanjoshiki.Location = New System.Drawing.Point(16, 56)
        Me.pnlTaisyakutaisyohyoKanjoshiki.Name = "pnlTaisyakutaisyohyoKanjoshiki"
        Me.pnlTaisyakutaisyohyoKanjoshiki.Size = New System.Drawing.Size(400, 28)
        Me.pnlTaisyakutaisyohyoKanjoshiki.TabIndex = 1
        '
        'optTaisyakutaisyohyoKanjoshiki1
        '
        Me.optTaisyakutaisyohyoKanjoshiki1.Location = New System.Drawing.Point(280, 3)
        Me.optTaisyakutaisyohyoKanjoshiki1.Name = "optTaisyakutaisyohyoKanjoshiki1"
        Me.optTaisyakutaisyohyoKanjoshiki1.Size = New System.Drawing.Size(96, 24)
        Me.optTaisyakutaisyohyoKanjoshiki1.TabIndex = 2
        Me.optTaisyakutaisyohyoKanjoshiki1.Text = "出力しない"
        '
        'optTaisyakutaisyohyoKanjoshiki0
        '
        Me.optTaisyakutaisyohyoKanjoshiki0.Checked = True
        Me.optTaisyakutaisyohyoKanjoshiki0.Location = New System.Drawing.Point(176, 3)
        Me.optTaisyakutaisyohyoKanjoshiki0.Name = "optTaisyakutaisyohyoKanjoshiki0"
        Me.optTaisyakutaisyohyoKanjoshiki0.Size = New System.Drawing.Size(84, 24)
        Me.optTaisyakutaisyohyoKanjoshiki0.TabIndex = 1
        Me.optTaisyakutaisyohyoKanjoshiki0.TabStop = True
        Me.optTaisyakutaisyohyoKanjoshiki0.Text = "出力する"
        '
        'uclTaisyakutaisyohyoKanjoshiki
        '
        Me.uclTaisyakutaisyohyoKanjoshiki.Location = New System.Drawing.Point(4, 3)
        Me.uclTaisyakutaisyohyoKanjoshiki.Name = "uclTaisyakutaisyohyoKanjoshiki"
        Me.uclTaisyakutaisyohyoKanjoshiki.Size = New System.Drawing.Size(164, 24)
        Me.uclTaisyakutaisyohyoKanjoshiki.TabIndex = 0
        Me.uclTaisyakutaisyohyoKanjoshiki.TabStop = False
        Me.uclTaisyakutaisyohyoKanjoshiki.Text = "貸借対照表"
        '
        'pnlHankanhiTnaoroshiKanjoshiki
        '
        Me.pnlHankanhiTnaoroshiKanjoshiki.Controls.Add(Me.optHankanhiTnaoroshiKanjoshiki1)
        Me.pnlHankanhiTnaoroshiKanjoshiki.Controls.Add(Me.optHankanhiTnaoroshiKanjoshiki0)
        Me.pnlHankanhiTnaoroshiKanjoshiki.Controls.Add(Me.uclHankanhiTnaoroshiKanjoshiki)
        Me.pnlHankanhiTnaoroshiKanjoshiki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlHankanhiTnaoroshiKanjoshiki.Location = New System.Drawing.Point(16, 120)
        Me.pnlHankanhiTnaoroshiKanjoshiki.Name = "pnlHankanhiTnaoroshiKanjoshiki"
        Me.pnlHankanhiTnaoroshiKanjoshiki.Size = New System.Drawing.Size(400, 28)
        Me.pnlHankanhiTnaoroshiKanjoshiki.TabIndex = 3
        '
        'optHankanhiTnaoroshiKanjoshiki1
        '
        Me.optHankanhiTnaoroshiKanjoshiki1.Location = New System.Drawing.Point(280, 3)
        Me.optHankanhiTnaoroshiKanjoshiki1.Name = "optHankanhiTnaoroshiKanjoshiki1"
        Me.optHankanhiTnaoroshiKanjoshiki1.Size = New System.Drawing.Size(96, 24)
        Me.optHankanhiTnaoroshiKanjoshiki1.TabIndex = 2
        Me.optHankanhiTnaoroshiKanjoshiki1.Text = "出力しない"
        '
        'optHankanhiTnaoroshiKanjoshiki0
        '
        Me.optHankanhiTnaoroshiKanjoshiki0.Checked = True
        Me.optHankanhiTnaoroshiKanjoshiki0.Location = New System.Drawing.Point(176, 3)
        Me.optHankanhiTnaoroshiKanjoshiki0.Name = "optHankanhiTnaoroshiKanjoshiki0"
        Me.optHankanhiTnaoroshiKanjoshiki0.Size = New System.Drawing.Size(84, 24)
        Me.optHankanhiTnaoroshiKanjoshiki0.TabIndex = 1
        Me.optHankanhiTnaoroshiKanjoshiki0.TabStop = True
        Me.optHankanhiTnaoroshiKanjoshiki0.Text = "出力する"
        '
        'uclHankanhiTnaoroshiKanjoshiki
        '
        Me.uclHankanhiTnaoroshiKanjoshiki.Location = New System.Drawing.Point(4, 3)
        Me.uclHankanhiTnaoroshiKanjoshiki.Name = "uclHankanhiTnaoroshiKanjoshiki"
        Me.uclHankanhiTnaoroshiKanjoshiki.Size = New System.Drawing.Size(164, 24)
        Me.uclHankanhiTnaoroshiKanjoshiki.TabIndex = 0
        Me.uclHankanhiTnaoroshiKanjoshiki.TabStop = False
        Me.uclHankanhiTnaoroshiKanjoshiki.Text = "販管費・棚卸内訳書"
        '
        'frmZaiKsOutput
        '
        Me.AutoDuplexUse = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlOutputSyurui2)
        Me.Controls.Add(Me.pnlOutputTanni)
        Me.Controls.Add(Me.gpbChohyoSelect)
        Me.Controls.Add(Me.gpbChohyoSelectKanjoshiki)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"KsKessansho"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiKsOutput"
        Me.TeishutsuVisible = False
        Me.Text = "決算書出力"
        Me.Controls.SetChildIndex(Me.gpbChohyoSelectKanjoshiki, 0)
        Me.Controls.SetChildIndex(Me.gpbChohyoSelect, 0)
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
        Me.Controls.SetChildIndex(Me.pnlOutputTanni, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputSyurui2, 0)
        Me.pnlPrintShurui.ResumeLayout(False)
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlOutputTanni.ResumeLayout(False)
        Me.pnlOutputSyurui2.ResumeLayout(False)
        CType(Me.gpbChohyoSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbChohyoSelect.ResumeLayout(False)
        Me.uclYakuintonojoho.ResumeLayout(False)
        Me.pnlChuki.ResumeLayout(False)
        Me.pnlSeizogenkahoukokusho.ResumeLayout(False)
        Me.pnlSonekiCalchyo.ResumeLayout(False)
        Me.pnlKabunushiShihonsho.ResumeLayout(False)
        Me.pnlHyoshi.ResumeLayout(False)
        Me.pnlTaisyakutaisyohyo.ResumeLayout(False)
        CType(Me.gpbChohyoSelectKanjoshiki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbChohyoSelectKanjoshiki.ResumeLayout(False)
        Me.uclYakuintonojohoKanjoshiki.ResumeLayout(False)
        Me.pnlChukiKanjoshiki.ResumeLayout(False)
        Me.pnlSeizogenkahoukokushoKanjoshiki.ResumeLayout(False)
        Me.pnlSonekiCalchyoKanjoshiki.ResumeLayout(False)
        Me.pnlKabunushiShihonshoKanjoshiki.ResumeLayout(False)
        Me.pnlHyoshiKanjoshiki.ResumeLayout(False)
        Me.pnlTaisyakutaisyohyoKanjoshiki.ResumeLayout(False)
        Me.pnlHankanhiTnaoroshiKanjoshiki.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlOutputTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optOutputTanni1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputTanni0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputTanni As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputSyurui2 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlTaisyakutaisyohyo As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optTaisyakutaisyohyo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlSonekiCalchyo As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optSonekiCalchyo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSonekiCalchyo0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlChuki As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optChuki1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optChuki0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputSyurui As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclChuki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclSonekiCalchyo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclTaisyakutaisyohyo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclYakuintounojoho As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optYakuintounojoho1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optYakuintounojoho0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlHyoshi As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKabunushiShihonsho1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKabunushiShihonsho0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKabunushiShihonsho As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optTaisyakutaisyohyo0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclYakuintonojoho As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlSeizogenkahoukokusho As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optSeizogenkahoukokusho1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSeizogenkahoukokusho0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclSeizogenkahoukokusho As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKabunushiShihonsho As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optHyoshi1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optHyoshi0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclHyoshi As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbChohyoSelect As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbChohyoSelectKanjoshiki As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents uclYakuintonojohoKanjoshiki As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optYakuintounojohoKanjoshiki1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optYakuintounojohoKanjoshiki0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclYakuintounojohoKanjoshiki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlChukiKanjoshiki As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optChukiKanjoshiki1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optChukiKanjoshiki0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclChukiKanjoshiki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlSeizogenkahoukokushoKanjoshiki As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optSeizogenkahoukokushoKanjoshiki1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSeizogenkahoukokushoKanjoshiki0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclSeizogenkahoukokushoKanjoshiki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlSonekiCalchyoKanjoshiki As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optSonekiCalchyoKanjoshiki1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSonekiCalchyoKanjoshiki0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclSonekiCalchyoKanjoshiki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKabunushiShihonshoKanjoshiki As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKabunushiShihonshoKanjoshiki1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKabunushiShihonshoKanjoshiki0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKabunushiShihonshoKanjoshiki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlHyoshiKanjoshiki As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optHyoshiKanjoshiki1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclHyoshiKanjoshiki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlTaisyakutaisyohyoKanjoshiki As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optTaisyakutaisyohyoKanjoshiki1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optTaisyakutaisyohyoKanjoshiki0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclTaisyakutaisyohyoKanjoshiki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlHankanhiTnaoroshiKanjoshiki As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optHankanhiTnaoroshiKanjoshiki1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optHankanhiTnaoroshiKanjoshiki0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclHankanhiTnaoroshiKanjoshiki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optOutputSyurui1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputSyurui0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optHyoshiKanjoshiki0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
End Class
