Imports Jalnorex.Ixvorio.Zai.Fw.UI

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiShShohyoHozonchoOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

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

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclToOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.uclFromOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.lblToOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromTo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.lblFromOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.uclOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.uclOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.optOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.pnlKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optKessanShiwake1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optKessanShiwake0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclKessanShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlPageMeisaiOutputCount = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optPageMeisaiOutputCount2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optPageMeisaiOutputCount1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optPageMeisaiOutputCount0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclPageMeisaiOutputCount = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputJunjo = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.optOutputJunjo1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.optOutputJunjo0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton()
        Me.uclOutputJunjo = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlOutputStartNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel()
        Me.txtOutputStartNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor()
        Me.uclOutputStartNumber = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclDenpyoSearch = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwSlipSearch()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlOutputKbn.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        Me.pnlPageMeisaiOutputCount.SuspendLayout()
        Me.pnlOutputJunjo.SuspendLayout()
        Me.pnlOutputStartNumber.SuspendLayout()
        CType(Me.txtOutputStartNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 67)
        Me.JalnorexPanel2.TabIndex = 10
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
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 525)
        Me.pnlPrintShurui.Visible = False
        '
        'JalnorexGroupBox1
        '
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = Appearance1
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 491)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        Me.JalnorexPanel1.TabIndex = 2
        '
        'uclFunction
        '
        Me.uclFunction.F6KeyText = "出力様式"
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'pnlOutputMonth
        '
        Me.pnlOutputMonth.Controls.Add(Me.uclToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclFromOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblToOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.lblFromTo)
        Me.pnlOutputMonth.Controls.Add(Me.lblFromOutputMonth)
        Me.pnlOutputMonth.Controls.Add(Me.uclOutputMonth)
        Me.pnlOutputMonth.Location = New System.Drawing.Point(5, 244)
        Me.pnlOutputMonth.Name = "pnlOutputMonth"
        Me.pnlOutputMonth.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputMonth.TabIndex = 4
        '
        'uclToOutputMonth
        '
        Me.uclToOutputMonth.GuideData = Nothing
        Me.uclToOutputMonth.Location = New System.Drawing.Point(216, 4)
        Me.uclToOutputMonth.Modified = False
        Me.uclToOutputMonth.Name = "uclToOutputMonth"
        Me.uclToOutputMonth.ShiwakeStartCheck = True
        Me.uclToOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclToOutputMonth.TabIndex = 1
        Me.uclToOutputMonth.Value = Nothing
        '
        'uclFromOutputMonth
        '
        Me.uclFromOutputMonth.GuideData = Nothing
        Me.uclFromOutputMonth.Location = New System.Drawing.Point(132, 4)
        Me.uclFromOutputMonth.Modified = False
        Me.uclFromOutputMonth.Name = "uclFromOutputMonth"
        Me.uclFromOutputMonth.ShiwakeStartCheck = True
        Me.uclFromOutputMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclFromOutputMonth.TabIndex = 0
        Me.uclFromOutputMonth.Value = Nothing
        '
        'lblToOutputMonth
        '
        Me.lblToOutputMonth.Location = New System.Drawing.Point(246, 6)
        Me.lblToOutputMonth.Name = "lblToOutputMonth"
        Me.lblToOutputMonth.Size = New System.Drawing.Size(24, 14)
        Me.lblToOutputMonth.TabIndex = 5
        Me.lblToOutputMonth.Text = "月"
        '
        'lblFromTo
        '
        Me.lblFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromTo.Location = New System.Drawing.Point(187, 6)
        Me.lblFromTo.Name = "lblFromTo"
        Me.lblFromTo.Size = New System.Drawing.Size(24, 20)
        Me.lblFromTo.TabIndex = 3
        Me.lblFromTo.Text = "～"
        '
        'lblFromOutputMonth
        '
        Me.lblFromOutputMonth.Location = New System.Drawing.Point(162, 6)
        Me.lblFromOutputMonth.Name = "lblFromOutputMonth"
        Me.lblFromOutputMonth.Size = New System.Drawing.Size(24, 16)
        Me.lblFromOutputMonth.TabIndex = 2
        Me.lblFromOutputMonth.Text = "月"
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
        'pnlOutputKbn
        '
        Me.pnlOutputKbn.Controls.Add(Me.uclOutputKbn)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn0)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn1)
        Me.pnlOutputKbn.Location = New System.Drawing.Point(5, 210)
        Me.pnlOutputKbn.Name = "pnlOutputKbn"
        Me.pnlOutputKbn.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputKbn.TabIndex = 3
        '
        'uclOutputKbn
        '
        Me.uclOutputKbn.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputKbn.Name = "uclOutputKbn"
        Me.uclOutputKbn.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputKbn.TabIndex = 0
        Me.uclOutputKbn.TabStop = False
        Me.uclOutputKbn.Text = "出力区分"
        '
        'optOutputKbn0
        '
        Me.optOutputKbn0.Checked = True
        Me.optOutputKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputKbn0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputKbn0.Name = "optOutputKbn0"
        Me.optOutputKbn0.Size = New System.Drawing.Size(58, 24)
        Me.optOutputKbn0.TabIndex = 1
        Me.optOutputKbn0.TabStop = True
        Me.optOutputKbn0.Text = "当期"
        '
        'optOutputKbn1
        '
        Me.optOutputKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputKbn1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputKbn1.Name = "optOutputKbn1"
        Me.optOutputKbn1.Size = New System.Drawing.Size(55, 24)
        Me.optOutputKbn1.TabIndex = 2
        Me.optOutputKbn1.Text = "翌期"
        '
        'pnlKessanShiwake
        '
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake1)
        Me.pnlKessanShiwake.Controls.Add(Me.optKessanShiwake0)
        Me.pnlKessanShiwake.Controls.Add(Me.uclKessanShiwake)
        Me.pnlKessanShiwake.Location = New System.Drawing.Point(5, 278)
        Me.pnlKessanShiwake.Name = "pnlKessanShiwake"
        Me.pnlKessanShiwake.Size = New System.Drawing.Size(480, 28)
        Me.pnlKessanShiwake.TabIndex = 5
        '
        'optKessanShiwake1
        '
        Me.optKessanShiwake1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanShiwake1.Location = New System.Drawing.Point(216, 3)
        Me.optKessanShiwake1.Name = "optKessanShiwake1"
        Me.optKessanShiwake1.Size = New System.Drawing.Size(88, 24)
        Me.optKessanShiwake1.TabIndex = 2
        Me.optKessanShiwake1.Text = "含まない"
        '
        'optKessanShiwake0
        '
        Me.optKessanShiwake0.Checked = True
        Me.optKessanShiwake0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKessanShiwake0.Location = New System.Drawing.Point(132, 3)
        Me.optKessanShiwake0.Name = "optKessanShiwake0"
        Me.optKessanShiwake0.Size = New System.Drawing.Size(64, 24)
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
        'pnlPageMeisaiOutputCount
        '
        Me.pnlPageMeisaiOutputCount.Controls.Add(Me.optPageMeisaiOutputCount2)
        Me.pnlPageMeisaiOutputCount.Controls.Add(Me.optPageMeisaiOutputCount1)
        Me.pnlPageMeisaiOutputCount.Controls.Add(Me.optPageMeisaiOutputCount0)
        Me.pnlPageMeisaiOutputCount.Controls.Add(Me.uclPageMeisaiOutputCount)
        Me.pnlPageMeisaiOutputCount.Location = New System.Drawing.Point(5, 312)
        Me.pnlPageMeisaiOutputCount.Name = "pnlPageMeisaiOutputCount"
        Me.pnlPageMeisaiOutputCount.Size = New System.Drawing.Size(480, 28)
        Me.pnlPageMeisaiOutputCount.TabIndex = 6
        '
        'optPageMeisaiOutputCount2
        '
        Me.optPageMeisaiOutputCount2.Checked = True
        Me.optPageMeisaiOutputCount2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optPageMeisaiOutputCount2.Location = New System.Drawing.Point(317, 3)
        Me.optPageMeisaiOutputCount2.Name = "optPageMeisaiOutputCount2"
        Me.optPageMeisaiOutputCount2.Size = New System.Drawing.Size(88, 24)
        Me.optPageMeisaiOutputCount2.TabIndex = 3
        Me.optPageMeisaiOutputCount2.TabStop = True
        Me.optPageMeisaiOutputCount2.Text = "３明細"
        '
        'optPageMeisaiOutputCount1
        '
        Me.optPageMeisaiOutputCount1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optPageMeisaiOutputCount1.Location = New System.Drawing.Point(216, 3)
        Me.optPageMeisaiOutputCount1.Name = "optPageMeisaiOutputCount1"
        Me.optPageMeisaiOutputCount1.Size = New System.Drawing.Size(88, 24)
        Me.optPageMeisaiOutputCount1.TabIndex = 2
        Me.optPageMeisaiOutputCount1.Text = "２明細"
        '
        'optPageMeisaiOutputCount0
        '
        Me.optPageMeisaiOutputCount0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optPageMeisaiOutputCount0.Location = New System.Drawing.Point(132, 3)
        Me.optPageMeisaiOutputCount0.Name = "optPageMeisaiOutputCount0"
        Me.optPageMeisaiOutputCount0.Size = New System.Drawing.Size(70, 24)
        Me.optPageMeisaiOutputCount0.TabIndex = 1
        Me.optPageMeisaiOutputCount0.Text = "１明細"
        '
        'uclPageMeisaiOutputCount
        '
        Me.uclPageMeisaiOutputCount.Location = New System.Drawing.Point(4, 3)
        Me.uclPageMeisaiOutputCount.Name = "uclPageMeisaiOutputCount"
        Me.uclPageMeisaiOutputCount.Size = New System.Drawing.Size(125, 24)
        Me.uclPageMeisaiOutputCount.TabIndex = 0
        Me.uclPageMeisaiOutputCount.TabStop = False
        Me.uclPageMeisaiOutputCount.Text = "頁明細出力数"
        '
        'pnlOutputJunjo
        '
        Me.pnlOutputJunjo.Controls.Add(Me.optOutputJunjo1)
        Me.pnlOutputJunjo.Controls.Add(Me.optOutputJunjo0)
        Me.pnlOutputJunjo.Controls.Add(Me.uclOutputJunjo)
        Me.pnlOutputJunjo.Location = New System.Drawing.Point(5, 346)
        Me.pnlOutputJunjo.Name = "pnlOutputJunjo"
        Me.pnlOutputJunjo.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputJunjo.TabIndex = 7
        '
        'optOutputJunjo1
        '
        Me.optOutputJunjo1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputJunjo1.Location = New System.Drawing.Point(216, 3)
        Me.optOutputJunjo1.Name = "optOutputJunjo1"
        Me.optOutputJunjo1.Size = New System.Drawing.Size(88, 24)
        Me.optOutputJunjo1.TabIndex = 2
        Me.optOutputJunjo1.Text = "入力順"
        '
        'optOutputJunjo0
        '
        Me.optOutputJunjo0.Checked = True
        Me.optOutputJunjo0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputJunjo0.Location = New System.Drawing.Point(132, 3)
        Me.optOutputJunjo0.Name = "optOutputJunjo0"
        Me.optOutputJunjo0.Size = New System.Drawing.Size(72, 24)
        Me.optOutputJunjo0.TabIndex = 1
        Me.optOutputJunjo0.TabStop = True
        Me.optOutputJunjo0.Text = "日付順"
        '
        'uclOutputJunjo
        '
        Me.uclOutputJunjo.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputJunjo.Name = "uclOutputJunjo"
        Me.uclOutputJunjo.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputJunjo.TabIndex = 0
        Me.uclOutputJunjo.TabStop = False
        Me.uclOutputJunjo.Text = "出力順序"
        '
        'pnlOutputStartNumber
        '
        Me.pnlOutputStartNumber.Controls.Add(Me.txtOutputStartNumber)
        Me.pnlOutputStartNumber.Controls.Add(Me.uclOutputStartNumber)
        Me.pnlOutputStartNumber.Location = New System.Drawing.Point(5, 380)
        Me.pnlOutputStartNumber.Name = "pnlOutputStartNumber"
        Me.pnlOutputStartNumber.Size = New System.Drawing.Size(480, 28)
        Me.pnlOutputStartNumber.TabIndex = 8
        '
        'txtOutputStartNumber
        '
        Me.txtOutputStartNumber.CalculateValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtOutputStartNumber.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtOutputStartNumber.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "", "", "", "")
        Me.txtOutputStartNumber.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOutputStartNumber.Format = CType(New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "", "", "", ""), GrapeCity.Win.Input.NumberFormat)
        Me.txtOutputStartNumber.Location = New System.Drawing.Point(132, 4)
        Me.txtOutputStartNumber.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtOutputStartNumber.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtOutputStartNumber.Name = "txtOutputStartNumber"
        Me.txtOutputStartNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOutputStartNumber.Size = New System.Drawing.Size(60, 20)
        Me.txtOutputStartNumber.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOutputStartNumber.TabIndex = 0
        Me.txtOutputStartNumber.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'uclOutputStartNumber
        '
        Me.uclOutputStartNumber.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputStartNumber.Name = "uclOutputStartNumber"
        Me.uclOutputStartNumber.Size = New System.Drawing.Size(125, 24)
        Me.uclOutputStartNumber.TabIndex = 0
        Me.uclOutputStartNumber.TabStop = False
        Me.uclOutputStartNumber.Text = "初頁出力開始No"
        '
        'uclDenpyoSearch
        '
        Me.uclDenpyoSearch.BumonNaibuIDFrom = -1
        Me.uclDenpyoSearch.BumonNaibuIDTo = -1
        Me.uclDenpyoSearch.KiKbn = Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.KiKbn.TOUKI
        Me.uclDenpyoSearch.Location = New System.Drawing.Point(490, 146)
        Me.uclDenpyoSearch.Name = "uclDenpyoSearch"
        Me.uclDenpyoSearch.Size = New System.Drawing.Size(504, 165)
        Me.uclDenpyoSearch.TabIndex = 9
        Me.uclDenpyoSearch.ZeikomiSanmanKbn = 0
        '
        'frmZaiShShohyoHozonchoOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.uclDenpyoSearch)
        Me.Controls.Add(Me.pnlOutputStartNumber)
        Me.Controls.Add(Me.pnlOutputJunjo)
        Me.Controls.Add(Me.pnlPageMeisaiOutputCount)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlOutputKbn)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"ShShohyoHozoncho"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiShShohyoHozonchoOutput"
        Me.OutputOrderDirection = CType(1, Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction)
        Me.TeishutsuVisible = False
        Me.Text = "証憑保存帳出力"
        Me.Controls.SetChildIndex(Me.pnlOutputMonth, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputKbn, 0)
        Me.Controls.SetChildIndex(Me.pnlKessanShiwake, 0)
        Me.Controls.SetChildIndex(Me.pnlPageMeisaiOutputCount, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputJunjo, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputStartNumber, 0)
        Me.Controls.SetChildIndex(Me.uclDenpyoSearch, 0)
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
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.pnlOutputKbn.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        Me.pnlPageMeisaiOutputCount.ResumeLayout(False)
        Me.pnlOutputJunjo.ResumeLayout(False)
        Me.pnlOutputStartNumber.ResumeLayout(False)
        CType(Me.txtOutputStartNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlOutputMonth As Framework.UI.JalnorexPanel
    Friend WithEvents uclToOutputMonth As ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromOutputMonth As ZaiFwTsukiAppointTextEditor
    Friend WithEvents lblToOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromTo As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents uclOutputMonth As ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputKbn As Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputKbn As ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKessanShiwake As Framework.UI.JalnorexPanel
    Friend WithEvents uclKessanShiwake As ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlPageMeisaiOutputCount As Framework.UI.JalnorexPanel
    Friend WithEvents uclPageMeisaiOutputCount As ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputJunjo As Framework.UI.JalnorexPanel
    Friend WithEvents optOutputJunjo1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputJunjo As ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputStartNumber As Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputStartNumber As ZaiFwEqualLayoutWithColon
    Friend WithEvents uclDenpyoSearch As ZaiFwSlipSearch
    Friend WithEvents txtOutputStartNumber As Framework.UI.JalnorexNumericEditor
    Friend WithEvents optOutputKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optPageMeisaiOutputCount2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optPageMeisaiOutputCount1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optPageMeisaiOutputCount0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputJunjo0 As Framework.UI.JalnorexRadioButton
End Class
