<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiBmSankiHikakuSonnekiOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmZaiBmSankiHikakuSonnekiOutput))
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpbBumonHanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.txtToBumonName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclToBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.lblFromToBumonHanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.txtFromBumonName = New Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor()
        Me.uclFromBumonCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwBumonIDTextEditor()
        Me.gpbBumonHanniSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optBumonHanniSelect1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optBumonHanniSelect0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.gpbHaifugakuSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox()
        Me.optHaifugakuSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optHaifugakuSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlOutputKingaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optOutputKingaku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputKingaku0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclOutputKingaku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKingakuTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKingakuTanni1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKingakuTanni0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKingakuTanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKessanShiwake1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKessanShiwake0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKessanShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.lblToOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromToOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclToOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclFromOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        CType(Me.gpbBumonHanni, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBumonHanni.SuspendLayout()
        CType(Me.txtToBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFromBumonName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbBumonHanniSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBumonHanniSelect.SuspendLayout()
        CType(Me.gpbHaifugakuSettei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHaifugakuSettei.SuspendLayout()
        Me.pnlOutputKingaku.SuspendLayout()
        Me.pnlKingakuTanni.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexFixGuide1
        '
        Me.JalnorexFixGuide1.FixGuideString = resources.GetString("JalnorexFixGuide1.FixGuideString")
        Me.JalnorexFixGuide1.TabIndex = 14
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 72)
        Me.JalnorexPanel2.TabIndex = 11
        '
        'optDirectPrint
        '
        Me.optDirectPrint.Checked = False
        Me.optDirectPrint.TabStop = False
        '
        'optFormPrint
        '
        Me.optFormPrint.Checked = True
        Me.optFormPrint.TabStop = True
        '
        'pnlOutputShurui
        '
        Me.pnlOutputShurui.TabIndex = 2
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(488, 496)
        Me.pnlPrintShurui.TabIndex = 12
        Me.pnlPrintShurui.Visible = False
        '
        'optMultiPage
        '
        Me.optMultiPage.Enabled = True
        '
        'JalnorexGroupBox1
        '
        Me.JalnorexGroupBox1.TabIndex = 1
        '
        'btnAllSelect
        '
        Me.btnAllSelect.TabIndex = 17
        '
        'btnAllClear
        '
        Me.btnAllClear.TabIndex = 0
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(488, 528)
        Me.pnlDuplex.TabIndex = 13
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        Me.JalnorexPanel1.TabIndex = 3
        '
        'optSinglePage
        '
        Me.optSinglePage.Enabled = True
        '
        'uclFunction
        '
        Me.uclFunction.F6KeyText = "出力様式"
        Me.uclFunction.SF12KeyText = "全終了"
        Me.uclFunction.TabIndex = 15
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.TabIndex = 16
        '
        'gpbBumonHanni
        '
        Me.gpbBumonHanni.Controls.Add(Me.txtToBumonName)
        Me.gpbBumonHanni.Controls.Add(Me.uclToBumonCode)
        Me.gpbBumonHanni.Controls.Add(Me.lblFromToBumonHanni)
        Me.gpbBumonHanni.Controls.Add(Me.txtFromBumonName)
        Me.gpbBumonHanni.Controls.Add(Me.uclFromBumonCode)
        Me.gpbBumonHanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance13.ForeColor = System.Drawing.Color.Blue
        Me.gpbBumonHanni.HeaderAppearance = Appearance13
        Me.gpbBumonHanni.Location = New System.Drawing.Point(488, 223)
        Me.gpbBumonHanni.Name = "gpbBumonHanni"
        Me.gpbBumonHanni.Size = New System.Drawing.Size(472, 56)
        Me.gpbBumonHanni.TabIndex = 10
        Me.gpbBumonHanni.Text = "部門範囲"
        '
        'txtToBumonName
        '
        Me.txtToBumonName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToBumonName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.JustRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToBumonName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToBumonName.Location = New System.Drawing.Point(287, 24)
        Me.txtToBumonName.Name = "txtToBumonName"
        Me.txtToBumonName.ReadOnly = True
        Me.txtToBumonName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToBumonName.Size = New System.Drawing.Size(168, 20)
        Me.txtToBumonName.TabIndex = 3
        Me.txtToBumonName.TabStop = False
        Me.txtToBumonName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclToBumonCode
        '
        Me.uclToBumonCode.BumonLevel = 1
        Me.uclToBumonCode.GuideData = Nothing
        Me.uclToBumonCode.IsHasseiBumon = False
        Me.uclToBumonCode.IsKyotsuhiBumon = False
        Me.uclToBumonCode.Location = New System.Drawing.Point(248, 24)
        Me.uclToBumonCode.Modified = False
        Me.uclToBumonCode.Name = "uclToBumonCode"
        Me.uclToBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclToBumonCode.TabIndex = 2
        '
        'lblFromToBumonHanni
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblFromToBumonHanni.Appearance = Appearance1
        Me.lblFromToBumonHanni.Location = New System.Drawing.Point(226, 24)
        Me.lblFromToBumonHanni.Name = "lblFromToBumonHanni"
        Me.lblFromToBumonHanni.Size = New System.Drawing.Size(24, 20)
        Me.lblFromToBumonHanni.TabIndex = 4
        Me.lblFromToBumonHanni.Text = "～"
        '
        'txtFromBumonName
        '
        Me.txtFromBumonName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromBumonName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.JustRight, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFromBumonName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromBumonName.Location = New System.Drawing.Point(55, 24)
        Me.txtFromBumonName.Name = "txtFromBumonName"
        Me.txtFromBumonName.ReadOnly = True
        Me.txtFromBumonName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFromBumonName.Size = New System.Drawing.Size(168, 20)
        Me.txtFromBumonName.TabIndex = 1
        Me.txtFromBumonName.TabStop = False
        Me.txtFromBumonName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'uclFromBumonCode
        '
        Me.uclFromBumonCode.BumonLevel = 1
        Me.uclFromBumonCode.GuideData = Nothing
        Me.uclFromBumonCode.IsHasseiBumon = False
        Me.uclFromBumonCode.IsKyotsuhiBumon = False
        Me.uclFromBumonCode.Location = New System.Drawing.Point(16, 24)
        Me.uclFromBumonCode.Modified = False
        Me.uclFromBumonCode.Name = "uclFromBumonCode"
        Me.uclFromBumonCode.Size = New System.Drawing.Size(40, 20)
        Me.uclFromBumonCode.TabIndex = 0
        '
        'gpbBumonHanniSelect
        '
        Me.gpbBumonHanniSelect.Controls.Add(Me.optBumonHanniSelect1)
        Me.gpbBumonHanniSelect.Controls.Add(Me.optBumonHanniSelect0)
        Me.gpbBumonHanniSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbBumonHanniSelect.HeaderAppearance = Appearance5
        Me.gpbBumonHanniSelect.Location = New System.Drawing.Point(488, 155)
        Me.gpbBumonHanniSelect.Name = "gpbBumonHanniSelect"
        Me.gpbBumonHanniSelect.Size = New System.Drawing.Size(224, 56)
        Me.gpbBumonHanniSelect.TabIndex = 9
        Me.gpbBumonHanniSelect.Text = "部門範囲選択"
        '
        'optBumonHanniSelect1
        '
        Me.optBumonHanniSelect1.Location = New System.Drawing.Point(128, 24)
        Me.optBumonHanniSelect1.Name = "optBumonHanniSelect1"
        Me.optBumonHanniSelect1.Size = New System.Drawing.Size(88, 24)
        Me.optBumonHanniSelect1.TabIndex = 1
        Me.optBumonHanniSelect1.Text = "任意集計"
        '
        'optBumonHanniSelect0
        '
        Me.optBumonHanniSelect0.Checked = True
        Me.optBumonHanniSelect0.Location = New System.Drawing.Point(16, 24)
        Me.optBumonHanniSelect0.Name = "optBumonHanniSelect0"
        Me.optBumonHanniSelect0.Size = New System.Drawing.Size(56, 24)
        Me.optBumonHanniSelect0.TabIndex = 0
        Me.optBumonHanniSelect0.TabStop = True
        Me.optBumonHanniSelect0.Text = "部門"
        '
        'gpbHaifugakuSettei
        '
        Me.gpbHaifugakuSettei.Controls.Add(Me.optHaifugakuSettei1)
        Me.gpbHaifugakuSettei.Controls.Add(Me.optHaifugakuSettei0)
        Me.gpbHaifugakuSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance11.ForeColor = System.Drawing.Color.Blue
        Me.gpbHaifugakuSettei.HeaderAppearance = Appearance11
        Me.gpbHaifugakuSettei.Location = New System.Drawing.Point(5, 346)
        Me.gpbHaifugakuSettei.Name = "gpbHaifugakuSettei"
        Me.gpbHaifugakuSettei.Size = New System.Drawing.Size(196, 56)
        Me.gpbHaifugakuSettei.TabIndex = 8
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
        'pnlOutputKingaku
        '
        Me.pnlOutputKingaku.Controls.Add(Me.optOutputKingaku1)
        Me.pnlOutputKingaku.Controls.Add(Me.optOutputKingaku0)
        Me.pnlOutputKingaku.Controls.Add(Me.uclOutputKingaku)
        Me.pnlOutputKingaku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputKingaku.Location = New System.Drawing.Point(5, 312)
        Me.pnlOutputKingaku.Name = "pnlOutputKingaku"
        Me.pnlOutputKingaku.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputKingaku.TabIndex = 7
        '
        'optOutputKingaku1
        '
        Me.optOutputKingaku1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputKingaku1.Name = "optOutputKingaku1"
        Me.optOutputKingaku1.Size = New System.Drawing.Size(56, 24)
        Me.optOutputKingaku1.TabIndex = 2
        Me.optOutputKingaku1.Text = "累計"
        '
        'optOutputKingaku0
        '
        Me.optOutputKingaku0.Checked = True
        Me.optOutputKingaku0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputKingaku0.Name = "optOutputKingaku0"
        Me.optOutputKingaku0.Size = New System.Drawing.Size(56, 24)
        Me.optOutputKingaku0.TabIndex = 1
        Me.optOutputKingaku0.TabStop = True
        Me.optOutputKingaku0.Text = "発生"
        '
        'uclOutputKingaku
        '
        Me.uclOutputKingaku.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputKingaku.Name = "uclOutputKingaku"
        Me.uclOutputKingaku.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputKingaku.TabIndex = 0
        Me.uclOutputKingaku.TabStop = False
        Me.uclOutputKingaku.Text = "出力金額"
        '
        'pnlKingakuTanni
        '
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni1)
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni0)
        Me.pnlKingakuTanni.Controls.Add(Me.uclKingakuTanni)
        Me.pnlKingakuTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKingakuTanni.Location = New System.Drawing.Point(5, 278)
        Me.pnlKingakuTanni.Name = "pnlKingakuTanni"
        Me.pnlKingakuTanni.Size = New System.Drawing.Size(480, 28)
        Me.pnlKingakuTanni.TabIndex = 6
        '
        'optKingakuTanni1
        '
        Me.optKingakuTanni1.Location = New System.Drawing.Point(216, 3)
        Me.optKingakuTanni1.Name = "optKingakuTanni1"
        Me.optKingakuTanni1.Size = New System.Drawing.Size(56, 24)
        Me.optKingakuTanni1.TabIndex = 2
        Me.optKingakuTanni1.Text = "千円"
        '
        'optKingakuTanni0
        '
        Me.optKingakuTanni0.Checked = True
        Me.optKingakuTanni0.Location = New System.Drawing.Point(132, 3)
        Me.optKingakuTanni0.Name = "optKingakuTanni0"
        Me.optKingakuTanni0.Size = New System.Drawing.Size(36, 24)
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
        'pnlKessanShiwake
        '
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake1)
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake0)
        Me.pnlKessanShiwake.Controls.Add(Me.uclKessanShiwake)
        Me.pnlKessanShiwake.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKessanShiwake.Location = New System.Drawing.Point(5, 244)
        Me.pnlKessanShiwake.Name = "pnlKessanShiwake"
        Me.pnlKessanShiwake.Size = New System.Drawing.Size(480, 28)
        Me.pnlKessanShiwake.TabIndex = 5
        '
        'optKessanShiwake1
        '
        Me.optKessanShiwake1.Location = New System.Drawing.Point(216, 3)
        Me.optKessanShiwake1.Name = "optKessanShiwake1"
        Me.optKessanShiwake1.Size = New System.Drawing.Size(80, 24)
        Me.optKessanShiwake1.TabIndex = 2
        Me.optKessanShiwake1.Text = "含まない"
        '
        'optKessanShiwake0
        '
        Me.optKessanShiwake0.Checked = True
        Me.optKessanShiwake0.Location = New System.Drawing.Point(132, 3)
        Me.optKessanShiwake0.Name = "optKessanShiwake0"
        Me.optKessanShiwake0.Size = New System.Drawing.Size(56, 24)
        Me.optKessanShiwake0.TabIndex = 1
        Me.optKessanShiwake0.TabStop = True
        Me.optKessanShiwake0.Text = "含む"
        '
        'uclKessanShiwake
        '
        Me.uclKessanShiwake.Location = New System.Drawing.Point(4, 3)
        Me.uclKessanShiwake.Name = "uclKessanShiwake"
        Me.uclKessanShiwake.Size = New System.Drawing.Size(125, 24)
        Me.uclKessanShiwake.TabIndex = 0
        Me.uclKessanShiwake.TabStop = False
        Me.uclKessanShiwake.Text = "決算仕訳"
        '
        'pnlOutputMonth
        '
        Me.pnlOutputMonth.Controls.Add(Me.lblToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblFromToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblFromOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclFromOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputMonth)
        Me.pnlOutputMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOutputMonth.Location = New System.Drawing.Point(5, 210)
        Me.pnlOutputMonth.Name = "pnlOutputMonth"
        Me.pnlOutputMonth.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputMonth.TabIndex = 4
        '
        'lblToOutputMonth
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblToOutputMonth.Appearance = Appearance8
        Me.lblToOutputMonth.Location = New System.Drawing.Point(246, 3)
        Me.lblToOutputMonth.Name = "lblToOutputMonth"
        Me.lblToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblToOutputMonth.TabIndex = 5
        Me.lblToOutputMonth.Text = "月"
        '
        'lblFromToOutputMonth
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblFromToOutputMonth.Appearance = Appearance7
        Me.lblFromToOutputMonth.Location = New System.Drawing.Point(187, 3)
        Me.lblFromToOutputMonth.Name = "lblFromToOutputMonth"
        Me.lblFromToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromToOutputMonth.TabIndex = 3
        Me.lblFromToOutputMonth.Text = "～"
        '
        'lblFromOutputMonth
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblFromOutputMonth.Appearance = Appearance6
        Me.lblFromOutputMonth.Location = New System.Drawing.Point(162, 3)
        Me.lblFromOutputMonth.Name = "lblFromOutputMonth"
        Me.lblFromOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromOutputMonth.TabIndex = 2
        Me.lblFromOutputMonth.Text = "月"
        '
        'uclToOutputMonth
        '
        Me.uclToOutputMonth.GuideData = Nothing
        Me.uclToOutputMonth.Location = New System.Drawing.Point(216, 3)
        Me.uclToOutputMonth.Modified = False
        Me.uclToOutputMonth.Name = "uclToOutputMonth"
        Me.uclToOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclToOutputMonth.TabIndex = 4
        Me.uclToOutputMonth.Value = Nothing
        '
        'uclFromOutputMonth
        '
        Me.uclFromOutputMonth.GuideData = Nothing
        Me.uclFromOutputMonth.Location = New System.Drawing.Point(132, 3)
        Me.uclFromOutputMonth.Modified = False
        Me.uclFromOutputMonth.Name = "uclFromOutputMonth"
        Me.uclFromOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclFromOutputMonth.TabIndex = 1
        Me.uclFromOutputMonth.Value = Nothing
        '
        'uclOutputMonth
        '
        Me.uclOutputMonth.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputMonth.Name = "uclOutputMonth"
        Me.uclOutputMonth.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputMonth.TabIndex = 0
        Me.uclOutputMonth.TabStop = False
        Me.uclOutputMonth.Text = "出力月"
        '
        'frmZaiBmSankiHikakuSonnekiOutput
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbBumonHanni)
        Me.Controls.Add(Me.gpbBumonHanniSelect)
        Me.Controls.Add(Me.gpbHaifugakuSettei)
        Me.Controls.Add(Me.pnlOutputKingaku)
        Me.Controls.Add(Me.pnlKingakuTanni)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {BmSankiHikakuSonneki}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiBmSankiHikakuSonnekiOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Yoko
        Me.TeishutsuVisible = False
        Me.Text = "部門別三期比較損益計算書出力"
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
        Me.Controls.SetChildIndex(Me.pnlOutputMonth, 0)
        Me.Controls.SetChildIndex(Me.pnlKessanShiwake, 0)
        Me.Controls.SetChildIndex(Me.pnlKingakuTanni, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputKingaku, 0)
        Me.Controls.SetChildIndex(Me.gpbHaifugakuSettei, 0)
        Me.Controls.SetChildIndex(Me.gpbBumonHanniSelect, 0)
        Me.Controls.SetChildIndex(Me.gpbBumonHanni, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        CType(Me.gpbBumonHanni, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBumonHanni.ResumeLayout(False)
        CType(Me.txtToBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFromBumonName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbBumonHanniSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBumonHanniSelect.ResumeLayout(False)
        CType(Me.gpbHaifugakuSettei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHaifugakuSettei.ResumeLayout(False)
        Me.pnlOutputKingaku.ResumeLayout(False)
        Me.pnlKingakuTanni.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents gpbBumonHanni As Framework.UI.JalnorexGroupBox
    Friend WithEvents txtToBumonName As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclToBumonCode As Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents lblFromToBumonHanni As Framework.UI.JalnorexLabel
    Friend WithEvents txtFromBumonName As Framework.UI.JalnorexTextEditor
    Friend WithEvents uclFromBumonCode As Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents gpbBumonHanniSelect As Framework.UI.JalnorexGroupBox
    Friend WithEvents optBumonHanniSelect1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optBumonHanniSelect0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbHaifugakuSettei As Framework.UI.JalnorexGroupBox
    Friend WithEvents optHaifugakuSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optHaifugakuSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlOutputKingaku As Framework.UI.JalnorexPanel
    Friend WithEvents optOutputKingaku1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKingaku0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputKingaku As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKingakuTanni As Framework.UI.JalnorexPanel
    Friend WithEvents optKingakuTanni1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKingakuTanni0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKingakuTanni As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKessanShiwake As Framework.UI.JalnorexPanel
    Friend WithEvents optKessanShiwake1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKessanShiwake As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputMonth As Framework.UI.JalnorexPanel
    Friend WithEvents lblToOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromToOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents uclToOutputMonth As Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromOutputMonth As Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclOutputMonth As Fw.UI.ZaiFwEqualLayoutWithColon

End Class
