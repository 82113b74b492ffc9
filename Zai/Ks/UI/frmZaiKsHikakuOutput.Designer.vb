Partial Class frmZaiKsHikakuOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gpbChohyoSelect As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlChuki As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optChuki1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optChuki0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlSeizogenkahoukokusyo As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlSonekiCalchyo As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optSonekiCalchyo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSonekiCalchyo0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlKabunushiShihonsyo As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlOutputSyurui2 As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optA3 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optA4 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlOutputTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optOutputTanni1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputTanni0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputTanni As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optZenkiranOutput1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optZenkiranOutput0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optYakuintounojoho1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optYakuintounojoho0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclChuki As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optSeizogenkahoukokusyo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSeizogenkahoukokusyo0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclSeizogenkahoukokusyo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optKabunushiShihonsyo1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKabunushiShihonsyo0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKabunushiShihonsyo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclHyoshi As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optShisannobu1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optShisannobu0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclShisannobu As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclSuruKingaku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclZenkiranOutput As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclOutputSyurui As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclYakuintounojoho As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblZenkiranOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents optHanbaiIppankanrihi1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optHanbaiIppankanrihi0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclHanbaiIppankanrihi As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlYakuintounojoho As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclSonekiCalchyo As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlHyoshi As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optHyoshi1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optHyoshi0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlShisannobu As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlHanbaiIppankanrihi As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlFusaiJunshisannobu As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optFusaiyunshisannobu1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optFusaiJunshisannobu0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclFusaiJunshisannobu As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlZenkiranOutput As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel

    ''' <summary>
    ''' デザイナのサポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディタで変更しないでください。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gpbChohyoSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.pnlHanbaiIppankanrihi = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optHanbaiIppankanrihi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optHanbaiIppankanrihi0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclHanbaiIppankanrihi = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlFusaiJunshisannobu = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optFusaiyunshisannobu1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optFusaiJunshisannobu0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclFusaiJunshisannobu = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlYakuintounojoho = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optYakuintounojoho1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optYakuintounojoho0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclYakuintounojoho = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlChuki = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optChuki1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optChuki0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclChuki = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlSeizogenkahoukokusyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optSeizogenkahoukokusyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSeizogenkahoukokusyo0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclSeizogenkahoukokusyo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlSonekiCalchyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optSonekiCalchyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSonekiCalchyo0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclSonekiCalchyo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlKabunushiShihonsyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optKabunushiShihonsyo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKabunushiShihonsyo0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclKabunushiShihonsyo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlHyoshi = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optHyoshi1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optHyoshi0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclHyoshi = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlShisannobu = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optShisannobu1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optShisannobu0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclShisannobu = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlOutputSyurui2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optA3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optA4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclOutputSyurui = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlOutputTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optOutputTanni1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optOutputTanni0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclOutputTanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlZenkiranOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblZenkiranOutput = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclSuruKingaku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optZenkiranOutput1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optZenkiranOutput0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclZenkiranOutput = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlDuplex.SuspendLayout()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.gpbChohyoSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbChohyoSelect.SuspendLayout()
        Me.pnlHanbaiIppankanrihi.SuspendLayout()
        Me.pnlFusaiJunshisannobu.SuspendLayout()
        Me.pnlYakuintounojoho.SuspendLayout()
        Me.pnlChuki.SuspendLayout()
        Me.pnlSeizogenkahoukokusyo.SuspendLayout()
        Me.pnlSonekiCalchyo.SuspendLayout()
        Me.pnlKabunushiShihonsyo.SuspendLayout()
        Me.pnlHyoshi.SuspendLayout()
        Me.pnlShisannobu.SuspendLayout()
        Me.pnlOutputSyurui2.SuspendLayout()
        Me.pnlOutputTanni.SuspendLayout()
        Me.pnlZenkiranOutput.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexFixGuide1
        '
        Me.JalnorexFixGuide1.DockPadding.All = 1
        Me.JalnorexFixGuide1.FixGuideString = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２" & _
            "３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３" & _
            "４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４" & _
            "５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５" & _
            "６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６" & _
            "７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７" & _
            "８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８" & _
            "９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９" & _
            "０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０" & _
            "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１" & _
            "２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２" & _
            "３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３" & _
            "４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４" & _
            "５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５" & _
            "６７８９０１２３４５６７８９０１２３４５６７８９０"
        Me.JalnorexFixGuide1.Location = New System.Drawing.Point(0, 560)
        Me.JalnorexFixGuide1.Name = "JalnorexFixGuide1"
        Me.JalnorexFixGuide1.Size = New System.Drawing.Size(1016, 75)
        Me.JalnorexFixGuide1.TabIndex = 11
        Me.JalnorexFixGuide1.TabStop = False
        Me.JalnorexFixGuide1.UseConfirmArea = False
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        Me.uclHeader.Name = "uclHeader"
        '
        'btnAllClear
        '
        Me.btnAllClear.Name = "btnAllClear"
        '
        'uclFunction
        '
        Me.uclFunction.F6KeyText = "出力様式"
        Me.uclFunction.Name = "uclFunction"
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'btnAllSelect
        '
        Me.btnAllSelect.Name = "btnAllSelect"
        '
        'JalnorexGroupBox1
        '
        Appearance79.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = Appearance79
        Me.JalnorexGroupBox1.Name = "JalnorexGroupBox1"
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 187)
        '
        'optMultiPage
        '
        Me.optMultiPage.Name = "optMultiPage"
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(496, 264)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.Visible = False
        '
        'lblOutputColon
        '
        Me.lblOutputColon.Name = "lblOutputColon"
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
        'lblMultiPage
        '
        Me.lblMultiPage.Name = "lblMultiPage"
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 198)
        Me.pnlDuplex.Name = "pnlDuplex"
        Me.pnlDuplex.TabIndex = 2
        '
        'optManualDuplex
        '
        Me.optManualDuplex.Enabled = True
        Me.optManualDuplex.Name = "optManualDuplex"
        Me.optManualDuplex.TabIndex = 7
        '
        'lblDuplex
        '
        Me.lblDuplex.Name = "lblDuplex"
        '
        'optPreview
        '
        Me.optPreview.Name = "optPreview"
        '
        'optAutoDuplex
        '
        Me.optAutoDuplex.Enabled = True
        Me.optAutoDuplex.Name = "optAutoDuplex"
        Me.optAutoDuplex.TabIndex = 8
        Me.optAutoDuplex.Visible = True
        '
        'lblOutput
        '
        Me.lblOutput.Name = "lblOutput"
        '
        'optExcel
        '
        Me.optExcel.Name = "optExcel"
        Me.optExcel.Visible = True
        '
        'optDirectPrint
        '
        Me.optDirectPrint.Checked = False
        Me.optDirectPrint.Name = "optDirectPrint"
        Me.optDirectPrint.TabStop = False
        '
        'optDirectPrintA3
        '
        Me.optDirectPrintA3.Name = "optDirectPrintA3"
        '
        'lblPrint
        '
        Me.lblPrint.Name = "lblPrint"
        '
        'optFormPrint
        '
        Me.optFormPrint.Checked = True
        Me.optFormPrint.Name = "optFormPrint"
        Me.optFormPrint.TabStop = True
        '
        'optPrintOut
        '
        Me.optPrintOut.Name = "optPrintOut"
        '
        'optPdf
        '
        Me.optPdf.Name = "optPdf"
        '
        'pnlOutputShurui
        '
        Me.pnlOutputShurui.Name = "pnlOutputShurui"
        Me.pnlOutputShurui.TabIndex = 0
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(496, 296)
        Me.pnlPrintShurui.Name = "pnlPrintShurui"
        Me.pnlPrintShurui.Visible = False
        '
        'optSimplex
        '
        Me.optSimplex.Enabled = True
        Me.optSimplex.Name = "optSimplex"
        Me.optSimplex.TabIndex = 6
        '
        'gpbChohyoSelect
        '
        Me.gpbChohyoSelect.Controls.Add(Me.pnlHanbaiIppankanrihi)
        Me.gpbChohyoSelect.Controls.Add(Me.pnlFusaiJunshisannobu)
        Me.gpbChohyoSelect.Controls.Add(Me.pnlYakuintounojoho)
        Me.gpbChohyoSelect.Controls.Add(Me.pnlChuki)
        Me.gpbChohyoSelect.Controls.Add(Me.pnlSeizogenkahoukokusyo)
        Me.gpbChohyoSelect.Controls.Add(Me.pnlSonekiCalchyo)
        Me.gpbChohyoSelect.Controls.Add(Me.pnlKabunushiShihonsyo)
        Me.gpbChohyoSelect.Controls.Add(Me.pnlHyoshi)
        Me.gpbChohyoSelect.Controls.Add(Me.pnlShisannobu)
        Me.gpbChohyoSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance78.ForeColor = System.Drawing.Color.Blue
        Me.gpbChohyoSelect.HeaderAppearance = Appearance78
        Me.gpbChohyoSelect.Location = New System.Drawing.Point(5, 296)
        Me.gpbChohyoSelect.Name = "gpbChohyoSelect"
        Me.gpbChohyoSelect.Size = New System.Drawing.Size(427, 264)
        Me.gpbChohyoSelect.SupportThemes = False
        Me.gpbChohyoSelect.TabIndex = 5
        Me.gpbChohyoSelect.Text = "帳表選択"
        '
        'pnlHanbaiIppankanrihi
        '
        Me.pnlHanbaiIppankanrihi.Controls.Add(Me.optHanbaiIppankanrihi1)
        Me.pnlHanbaiIppankanrihi.Controls.Add(Me.optHanbaiIppankanrihi0)
        Me.pnlHanbaiIppankanrihi.Controls.Add(Me.uclHanbaiIppankanrihi)
        Me.pnlHanbaiIppankanrihi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlHanbaiIppankanrihi.Location = New System.Drawing.Point(16, 124)
        Me.pnlHanbaiIppankanrihi.Name = "pnlHanbaiIppankanrihi"
        Me.pnlHanbaiIppankanrihi.Size = New System.Drawing.Size(400, 28)
        Me.pnlHanbaiIppankanrihi.TabIndex = 9
        '
        'optHanbaiIppankanrihi1
        '
        Me.optHanbaiIppankanrihi1.Location = New System.Drawing.Point(280, 3)
        Me.optHanbaiIppankanrihi1.Name = "optHanbaiIppankanrihi1"
        Me.optHanbaiIppankanrihi1.Size = New System.Drawing.Size(96, 24)
        Me.optHanbaiIppankanrihi1.TabIndex = 22
        Me.optHanbaiIppankanrihi1.Text = "出力しない"
        '
        'optHanbaiIppankanrihi0
        '
        Me.optHanbaiIppankanrihi0.Checked = True
        Me.optHanbaiIppankanrihi0.Location = New System.Drawing.Point(176, 3)
        Me.optHanbaiIppankanrihi0.Name = "optHanbaiIppankanrihi0"
        Me.optHanbaiIppankanrihi0.Size = New System.Drawing.Size(84, 24)
        Me.optHanbaiIppankanrihi0.TabIndex = 21
        Me.optHanbaiIppankanrihi0.TabStop = True
        Me.optHanbaiIppankanrihi0.Text = "出力する"
        '
        'uclHanbaiIppankanrihi
        '
        Me.uclHanbaiIppankanrihi.Location = New System.Drawing.Point(4, 3)
        Me.uclHanbaiIppankanrihi.Name = "uclHanbaiIppankanrihi"
        Me.uclHanbaiIppankanrihi.Size = New System.Drawing.Size(164, 24)
        Me.uclHanbaiIppankanrihi.TabIndex = 0
        Me.uclHanbaiIppankanrihi.TabStop = False
        Me.uclHanbaiIppankanrihi.Text = "販売・一般管理費"
        '
        'pnlFusaiJunshisannobu
        '
        Me.pnlFusaiJunshisannobu.Controls.Add(Me.optFusaiyunshisannobu1)
        Me.pnlFusaiJunshisannobu.Controls.Add(Me.optFusaiJunshisannobu0)
        Me.pnlFusaiJunshisannobu.Controls.Add(Me.uclFusaiJunshisannobu)
        Me.pnlFusaiJunshisannobu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlFusaiJunshisannobu.Location = New System.Drawing.Point(16, 70)
        Me.pnlFusaiJunshisannobu.Name = "pnlFusaiJunshisannobu"
        Me.pnlFusaiJunshisannobu.Size = New System.Drawing.Size(400, 28)
        Me.pnlFusaiJunshisannobu.TabIndex = 7
        '
        'optFusaiyunshisannobu1
        '
        Me.optFusaiyunshisannobu1.Location = New System.Drawing.Point(280, 3)
        Me.optFusaiyunshisannobu1.Name = "optFusaiyunshisannobu1"
        Me.optFusaiyunshisannobu1.Size = New System.Drawing.Size(96, 24)
        Me.optFusaiyunshisannobu1.TabIndex = 18
        Me.optFusaiyunshisannobu1.Text = "出力しない"
        '
        'optFusaiJunshisannobu0
        '
        Me.optFusaiJunshisannobu0.Checked = True
        Me.optFusaiJunshisannobu0.Location = New System.Drawing.Point(176, 3)
        Me.optFusaiJunshisannobu0.Name = "optFusaiJunshisannobu0"
        Me.optFusaiJunshisannobu0.Size = New System.Drawing.Size(84, 24)
        Me.optFusaiJunshisannobu0.TabIndex = 17
        Me.optFusaiJunshisannobu0.TabStop = True
        Me.optFusaiJunshisannobu0.Text = "出力する"
        '
        'uclFusaiJunshisannobu
        '
        Me.uclFusaiJunshisannobu.Location = New System.Drawing.Point(4, 3)
        Me.uclFusaiJunshisannobu.Name = "uclFusaiJunshisannobu"
        Me.uclFusaiJunshisannobu.Size = New System.Drawing.Size(164, 24)
        Me.uclFusaiJunshisannobu.TabIndex = 0
        Me.uclFusaiJunshisannobu.TabStop = False
        Me.uclFusaiJunshisannobu.Text = "負債・純資産の部"
        '
        'pnlYakuintounojoho
        '
        Me.pnlYakuintounojoho.Controls.Add(Me.optYakuintounojoho1)
        Me.pnlYakuintounojoho.Controls.Add(Me.optYakuintounojoho0)
        Me.pnlYakuintounojoho.Controls.Add(Me.uclYakuintounojoho)
        Me.pnlYakuintounojoho.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlYakuintounojoho.Location = New System.Drawing.Point(16, 232)
        Me.pnlYakuintounojoho.Name = "pnlYakuintounojoho"
        Me.pnlYakuintounojoho.Size = New System.Drawing.Size(400, 28)
        Me.pnlYakuintounojoho.TabIndex = 13
        '
        'optYakuintounojoho1
        '
        Me.optYakuintounojoho1.Location = New System.Drawing.Point(280, 3)
        Me.optYakuintounojoho1.Name = "optYakuintounojoho1"
        Me.optYakuintounojoho1.Size = New System.Drawing.Size(96, 24)
        Me.optYakuintounojoho1.TabIndex = 30
        Me.optYakuintounojoho1.Text = "出力しない"
        '
        'optYakuintounojoho0
        '
        Me.optYakuintounojoho0.Checked = True
        Me.optYakuintounojoho0.Location = New System.Drawing.Point(176, 3)
        Me.optYakuintounojoho0.Name = "optYakuintounojoho0"
        Me.optYakuintounojoho0.Size = New System.Drawing.Size(84, 24)
        Me.optYakuintounojoho0.TabIndex = 29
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
        Me.pnlChuki.Location = New System.Drawing.Point(16, 205)
        Me.pnlChuki.Name = "pnlChuki"
        Me.pnlChuki.Size = New System.Drawing.Size(400, 28)
        Me.pnlChuki.TabIndex = 12
        '
        'optChuki1
        '
        Me.optChuki1.Location = New System.Drawing.Point(280, 3)
        Me.optChuki1.Name = "optChuki1"
        Me.optChuki1.Size = New System.Drawing.Size(96, 24)
        Me.optChuki1.TabIndex = 28
        Me.optChuki1.Text = "出力しない"
        '
        'optChuki0
        '
        Me.optChuki0.Checked = True
        Me.optChuki0.Location = New System.Drawing.Point(176, 3)
        Me.optChuki0.Name = "optChuki0"
        Me.optChuki0.Size = New System.Drawing.Size(84, 24)
        Me.optChuki0.TabIndex = 27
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
        'pnlSeizogenkahoukokusyo
        '
        Me.pnlSeizogenkahoukokusyo.Controls.Add(Me.optSeizogenkahoukokusyo1)
        Me.pnlSeizogenkahoukokusyo.Controls.Add(Me.optSeizogenkahoukokusyo0)
        Me.pnlSeizogenkahoukokusyo.Controls.Add(Me.uclSeizogenkahoukokusyo)
        Me.pnlSeizogenkahoukokusyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlSeizogenkahoukokusyo.Location = New System.Drawing.Point(16, 151)
        Me.pnlSeizogenkahoukokusyo.Name = "pnlSeizogenkahoukokusyo"
        Me.pnlSeizogenkahoukokusyo.Size = New System.Drawing.Size(400, 28)
        Me.pnlSeizogenkahoukokusyo.TabIndex = 10
        '
        'optSeizogenkahoukokusyo1
        '
        Me.optSeizogenkahoukokusyo1.Location = New System.Drawing.Point(280, 3)
        Me.optSeizogenkahoukokusyo1.Name = "optSeizogenkahoukokusyo1"
        Me.optSeizogenkahoukokusyo1.Size = New System.Drawing.Size(96, 24)
        Me.optSeizogenkahoukokusyo1.TabIndex = 24
        Me.optSeizogenkahoukokusyo1.Text = "出力しない"
        '
        'optSeizogenkahoukokusyo0
        '
        Me.optSeizogenkahoukokusyo0.Checked = True
        Me.optSeizogenkahoukokusyo0.Location = New System.Drawing.Point(176, 3)
        Me.optSeizogenkahoukokusyo0.Name = "optSeizogenkahoukokusyo0"
        Me.optSeizogenkahoukokusyo0.Size = New System.Drawing.Size(84, 24)
        Me.optSeizogenkahoukokusyo0.TabIndex = 23
        Me.optSeizogenkahoukokusyo0.TabStop = True
        Me.optSeizogenkahoukokusyo0.Text = "出力する"
        '
        'uclSeizogenkahoukokusyo
        '
        Me.uclSeizogenkahoukokusyo.Location = New System.Drawing.Point(4, 3)
        Me.uclSeizogenkahoukokusyo.Name = "uclSeizogenkahoukokusyo"
        Me.uclSeizogenkahoukokusyo.Size = New System.Drawing.Size(164, 24)
        Me.uclSeizogenkahoukokusyo.TabIndex = 0
        Me.uclSeizogenkahoukokusyo.TabStop = False
        Me.uclSeizogenkahoukokusyo.Text = "製造原価報告書"
        '
        'pnlSonekiCalchyo
        '
        Me.pnlSonekiCalchyo.Controls.Add(Me.optSonekiCalchyo1)
        Me.pnlSonekiCalchyo.Controls.Add(Me.optSonekiCalchyo0)
        Me.pnlSonekiCalchyo.Controls.Add(Me.uclSonekiCalchyo)
        Me.pnlSonekiCalchyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlSonekiCalchyo.Location = New System.Drawing.Point(16, 97)
        Me.pnlSonekiCalchyo.Name = "pnlSonekiCalchyo"
        Me.pnlSonekiCalchyo.Size = New System.Drawing.Size(400, 28)
        Me.pnlSonekiCalchyo.TabIndex = 8
        '
        'optSonekiCalchyo1
        '
        Me.optSonekiCalchyo1.Location = New System.Drawing.Point(280, 3)
        Me.optSonekiCalchyo1.Name = "optSonekiCalchyo1"
        Me.optSonekiCalchyo1.Size = New System.Drawing.Size(96, 24)
        Me.optSonekiCalchyo1.TabIndex = 20
        Me.optSonekiCalchyo1.Text = "出力しない"
        '
        'optSonekiCalchyo0
        '
        Me.optSonekiCalchyo0.Checked = True
        Me.optSonekiCalchyo0.Location = New System.Drawing.Point(176, 3)
        Me.optSonekiCalchyo0.Name = "optSonekiCalchyo0"
        Me.optSonekiCalchyo0.Size = New System.Drawing.Size(84, 24)
        Me.optSonekiCalchyo0.TabIndex = 19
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
        'pnlKabunushiShihonsyo
        '
        Me.pnlKabunushiShihonsyo.Controls.Add(Me.optKabunushiShihonsyo1)
        Me.pnlKabunushiShihonsyo.Controls.Add(Me.optKabunushiShihonsyo0)
        Me.pnlKabunushiShihonsyo.Controls.Add(Me.uclKabunushiShihonsyo)
        Me.pnlKabunushiShihonsyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKabunushiShihonsyo.Location = New System.Drawing.Point(16, 178)
        Me.pnlKabunushiShihonsyo.Name = "pnlKabunushiShihonsyo"
        Me.pnlKabunushiShihonsyo.Size = New System.Drawing.Size(400, 28)
        Me.pnlKabunushiShihonsyo.TabIndex = 11
        '
        'optKabunushiShihonsyo1
        '
        Me.optKabunushiShihonsyo1.Location = New System.Drawing.Point(280, 3)
        Me.optKabunushiShihonsyo1.Name = "optKabunushiShihonsyo1"
        Me.optKabunushiShihonsyo1.Size = New System.Drawing.Size(96, 24)
        Me.optKabunushiShihonsyo1.TabIndex = 26
        Me.optKabunushiShihonsyo1.Text = "出力しない"
        '
        'optKabunushiShihonsyo0
        '
        Me.optKabunushiShihonsyo0.Checked = True
        Me.optKabunushiShihonsyo0.Location = New System.Drawing.Point(176, 3)
        Me.optKabunushiShihonsyo0.Name = "optKabunushiShihonsyo0"
        Me.optKabunushiShihonsyo0.Size = New System.Drawing.Size(84, 24)
        Me.optKabunushiShihonsyo0.TabIndex = 25
        Me.optKabunushiShihonsyo0.TabStop = True
        Me.optKabunushiShihonsyo0.Text = "出力する"
        '
        'uclKabunushiShihonsyo
        '
        Me.uclKabunushiShihonsyo.Location = New System.Drawing.Point(4, 3)
        Me.uclKabunushiShihonsyo.Name = "uclKabunushiShihonsyo"
        Me.uclKabunushiShihonsyo.Size = New System.Drawing.Size(164, 24)
        Me.uclKabunushiShihonsyo.TabIndex = 0
        Me.uclKabunushiShihonsyo.TabStop = False
        Me.uclKabunushiShihonsyo.Text = "株主資本等変動計算書"
        '
        'pnlHyoshi
        '
        Me.pnlHyoshi.Controls.Add(Me.optHyoshi1)
        Me.pnlHyoshi.Controls.Add(Me.optHyoshi0)
        Me.pnlHyoshi.Controls.Add(Me.uclHyoshi)
        Me.pnlHyoshi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlHyoshi.Location = New System.Drawing.Point(16, 16)
        Me.pnlHyoshi.Name = "pnlHyoshi"
        Me.pnlHyoshi.Size = New System.Drawing.Size(400, 28)
        Me.pnlHyoshi.TabIndex = 5
        '
        'optHyoshi1
        '
        Me.optHyoshi1.Location = New System.Drawing.Point(280, 3)
        Me.optHyoshi1.Name = "optHyoshi1"
        Me.optHyoshi1.Size = New System.Drawing.Size(96, 24)
        Me.optHyoshi1.TabIndex = 14
        Me.optHyoshi1.Text = "出力しない"
        '
        'optHyoshi0
        '
        Me.optHyoshi0.Checked = True
        Me.optHyoshi0.Location = New System.Drawing.Point(176, 3)
        Me.optHyoshi0.Name = "optHyoshi0"
        Me.optHyoshi0.Size = New System.Drawing.Size(84, 24)
        Me.optHyoshi0.TabIndex = 13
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
        'pnlShisannobu
        '
        Me.pnlShisannobu.Controls.Add(Me.optShisannobu1)
        Me.pnlShisannobu.Controls.Add(Me.optShisannobu0)
        Me.pnlShisannobu.Controls.Add(Me.uclShisannobu)
        Me.pnlShisannobu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlShisannobu.Location = New System.Drawing.Point(16, 43)
        Me.pnlShisannobu.Name = "pnlShisannobu"
        Me.pnlShisannobu.Size = New System.Drawing.Size(400, 28)
        Me.pnlShisannobu.TabIndex = 6
        '
        'optShisannobu1
        '
        Me.optShisannobu1.Location = New System.Drawing.Point(280, 3)
        Me.optShisannobu1.Name = "optShisannobu1"
        Me.optShisannobu1.Size = New System.Drawing.Size(96, 24)
        Me.optShisannobu1.TabIndex = 16
        Me.optShisannobu1.Text = "出力しない"
        '
        'optShisannobu0
        '
        Me.optShisannobu0.Checked = True
        Me.optShisannobu0.Location = New System.Drawing.Point(176, 3)
        Me.optShisannobu0.Name = "optShisannobu0"
        Me.optShisannobu0.Size = New System.Drawing.Size(84, 24)
        Me.optShisannobu0.TabIndex = 15
        Me.optShisannobu0.TabStop = True
        Me.optShisannobu0.Text = "出力する"
        '
        'uclShisannobu
        '
        Me.uclShisannobu.Location = New System.Drawing.Point(4, 3)
        Me.uclShisannobu.Name = "uclShisannobu"
        Me.uclShisannobu.Size = New System.Drawing.Size(164, 24)
        Me.uclShisannobu.TabIndex = 0
        Me.uclShisannobu.TabStop = False
        Me.uclShisannobu.Text = "資産の部"
        '
        'pnlOutputSyurui2
        '
        Me.pnlOutputSyurui2.Controls.Add(Me.optA3)
        Me.pnlOutputSyurui2.Controls.Add(Me.optA4)
        Me.pnlOutputSyurui2.Controls.Add(Me.uclOutputSyurui)
        Me.pnlOutputSyurui2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputSyurui2.Location = New System.Drawing.Point(5, 170)
        Me.pnlOutputSyurui2.Name = "pnlOutputSyurui2"
        Me.pnlOutputSyurui2.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputSyurui2.TabIndex = 1
        '
        'optA3
        '
        Me.optA3.Location = New System.Drawing.Point(216, 3)
        Me.optA3.Name = "optA3"
        Me.optA3.Size = New System.Drawing.Size(56, 24)
        Me.optA3.TabIndex = 1
        Me.optA3.Text = "Ａ３"
        '
        'optA4
        '
        Me.optA4.Checked = True
        Me.optA4.Location = New System.Drawing.Point(132, 3)
        Me.optA4.Name = "optA4"
        Me.optA4.Size = New System.Drawing.Size(52, 24)
        Me.optA4.TabIndex = 0
        Me.optA4.TabStop = True
        Me.optA4.Text = "Ａ４"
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
        'pnlOutputTanni
        '
        Me.pnlOutputTanni.Controls.Add(Me.optOutputTanni1)
        Me.pnlOutputTanni.Controls.Add(Me.optOutputTanni0)
        Me.pnlOutputTanni.Controls.Add(Me.uclOutputTanni)
        Me.pnlOutputTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputTanni.Location = New System.Drawing.Point(5, 269)
        Me.pnlOutputTanni.Name = "pnlOutputTanni"
        Me.pnlOutputTanni.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputTanni.TabIndex = 4
        '
        'optOutputTanni1
        '
        Me.optOutputTanni1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputTanni1.Name = "optOutputTanni1"
        Me.optOutputTanni1.Size = New System.Drawing.Size(56, 24)
        Me.optOutputTanni1.TabIndex = 12
        Me.optOutputTanni1.Text = "千円"
        '
        'optOutputTanni0
        '
        Me.optOutputTanni0.Checked = True
        Me.optOutputTanni0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputTanni0.Name = "optOutputTanni0"
        Me.optOutputTanni0.Size = New System.Drawing.Size(36, 24)
        Me.optOutputTanni0.TabIndex = 11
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
        'pnlZenkiranOutput
        '
        Me.pnlZenkiranOutput.Controls.Add(Me.lblZenkiranOutput)
        Me.pnlZenkiranOutput.Controls.Add(Me.uclSuruKingaku)
        Me.pnlZenkiranOutput.Controls.Add(Me.optZenkiranOutput1)
        Me.pnlZenkiranOutput.Controls.Add(Me.optZenkiranOutput0)
        Me.pnlZenkiranOutput.Controls.Add(Me.uclZenkiranOutput)
        Me.pnlZenkiranOutput.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlZenkiranOutput.Location = New System.Drawing.Point(5, 226)
        Me.pnlZenkiranOutput.Name = "pnlZenkiranOutput"
        Me.pnlZenkiranOutput.Size = New System.Drawing.Size(480, 43)
        Me.pnlZenkiranOutput.TabIndex = 3
        '
        'lblZenkiranOutput
        '
        Me.lblZenkiranOutput.Location = New System.Drawing.Point(120, 8)
        Me.lblZenkiranOutput.Name = "lblZenkiranOutput"
        Me.lblZenkiranOutput.Padding = New System.Drawing.Size(0, 3)
        Me.lblZenkiranOutput.Size = New System.Drawing.Size(8, 32)
        Me.lblZenkiranOutput.TabIndex = 20
        Me.lblZenkiranOutput.Text = "："
        '
        'uclSuruKingaku
        '
        Me.uclSuruKingaku.Location = New System.Drawing.Point(4, 19)
        Me.uclSuruKingaku.Name = "uclSuruKingaku"
        Me.uclSuruKingaku.Size = New System.Drawing.Size(125, 23)
        Me.uclSuruKingaku.TabIndex = 2
        Me.uclSuruKingaku.TabStop = False
        Me.uclSuruKingaku.Text = "する金額"
        '
        'optZenkiranOutput1
        '
        Me.optZenkiranOutput1.Location = New System.Drawing.Point(216, 8)
        Me.optZenkiranOutput1.Name = "optZenkiranOutput1"
        Me.optZenkiranOutput1.Size = New System.Drawing.Size(88, 24)
        Me.optZenkiranOutput1.TabIndex = 10
        Me.optZenkiranOutput1.Text = "前期同月"
        '
        'optZenkiranOutput0
        '
        Me.optZenkiranOutput0.Checked = True
        Me.optZenkiranOutput0.Location = New System.Drawing.Point(132, 8)
        Me.optZenkiranOutput0.Name = "optZenkiranOutput0"
        Me.optZenkiranOutput0.Size = New System.Drawing.Size(76, 24)
        Me.optZenkiranOutput0.TabIndex = 9
        Me.optZenkiranOutput0.TabStop = True
        Me.optZenkiranOutput0.Text = "前期末"
        '
        'uclZenkiranOutput
        '
        Me.uclZenkiranOutput.Location = New System.Drawing.Point(4, 2)
        Me.uclZenkiranOutput.Name = "uclZenkiranOutput"
        Me.uclZenkiranOutput.Size = New System.Drawing.Size(125, 23)
        Me.uclZenkiranOutput.TabIndex = 0
        Me.uclZenkiranOutput.TabStop = False
        Me.uclZenkiranOutput.Text = "前期の欄に出力"
        '
        'frmZaiKsHikakuOutput
        '
        Me.AutoDuplexUse = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlZenkiranOutput)
        Me.Controls.Add(Me.pnlOutputSyurui2)
        Me.Controls.Add(Me.pnlOutputTanni)
        Me.Controls.Add(Me.gpbChohyoSelect)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"KsHikaku"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiKsHikakuOutput"
        Me.TeishutsuVisible = False
        Me.Text = "比較決算書出力"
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
        Me.Controls.SetChildIndex(Me.gpbChohyoSelect, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputTanni, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputSyurui2, 0)
        Me.Controls.SetChildIndex(Me.pnlZenkiranOutput, 0)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlDuplex.ResumeLayout(False)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.gpbChohyoSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbChohyoSelect.ResumeLayout(False)
        Me.pnlHanbaiIppankanrihi.ResumeLayout(False)
        Me.pnlFusaiJunshisannobu.ResumeLayout(False)
        Me.pnlYakuintounojoho.ResumeLayout(False)
        Me.pnlChuki.ResumeLayout(False)
        Me.pnlSeizogenkahoukokusyo.ResumeLayout(False)
        Me.pnlSonekiCalchyo.ResumeLayout(False)
        Me.pnlKabunushiShihonsyo.ResumeLayout(False)
        Me.pnlHyoshi.ResumeLayout(False)
        Me.pnlShisannobu.ResumeLayout(False)
        Me.pnlOutputSyurui2.ResumeLayout(False)
        Me.pnlOutputTanni.ResumeLayout(False)
        Me.pnlZenkiranOutput.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
