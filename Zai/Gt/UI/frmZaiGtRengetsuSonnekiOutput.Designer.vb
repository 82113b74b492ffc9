<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiGtRengetsuSonnekiOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.pnlOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblToOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFromToOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFromOutputMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclToOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.uclFromOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.uclOutputMonth = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlKingakuTanni = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optKingakuTanni2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKingakuTanni1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKingakuTanni0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclKingakuTanni = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlKessanShiwake = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optKessanShiwake1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optKessanShiwake0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclKessanShiwake = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.gpbChohyoSelect = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.pnlSeizogenkaOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optSeizogenkaOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSeizogenkaOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlHanbaiIppanOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optHanbaiIppanOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optHanbaiIppanOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlSonekiKeisanshoOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optSonekiKeisanshoOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSonekiKeisanshoOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclSeizogenkaOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclHanbaiIppanOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclSonekiKeisanshoOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlOutputMonth.SuspendLayout()
        Me.pnlKingakuTanni.SuspendLayout()
        Me.pnlKessanShiwake.SuspendLayout()
        CType(Me.gpbChohyoSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbChohyoSelect.SuspendLayout()
        Me.pnlSeizogenkaOutputKbn.SuspendLayout()
        Me.pnlHanbaiIppanOutputKbn.SuspendLayout()
        Me.pnlSonekiKeisanshoOutputKbn.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 100)
        '
        'optExcel
        '
        Me.optExcel.Visible = True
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
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 496)
        Me.pnlPrintShurui.Visible = False
        '
        'JalnorexGroupBox1
        '
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.JalnorexGroupBox1.HeaderAppearance = Appearance1
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 528)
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
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblToOutputMonth.Appearance = Appearance2
        Me.lblToOutputMonth.Location = New System.Drawing.Point(246, 3)
        Me.lblToOutputMonth.Name = "lblToOutputMonth"
        Me.lblToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblToOutputMonth.TabIndex = 5
        Me.lblToOutputMonth.Text = "月"
        '
        'lblFromToOutputMonth
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFromToOutputMonth.Appearance = Appearance3
        Me.lblFromToOutputMonth.Location = New System.Drawing.Point(187, 3)
        Me.lblFromToOutputMonth.Name = "lblFromToOutputMonth"
        Me.lblFromToOutputMonth.Size = New System.Drawing.Size(20, 24)
        Me.lblFromToOutputMonth.TabIndex = 3
        Me.lblFromToOutputMonth.Text = "～"
        '
        'lblFromOutputMonth
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblFromOutputMonth.Appearance = Appearance4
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
        'pnlKingakuTanni
        '
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni2)
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni1)
        Me.pnlKingakuTanni.Controls.Add(Me.optKingakuTanni0)
        Me.pnlKingakuTanni.Controls.Add(Me.uclKingakuTanni)
        Me.pnlKingakuTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKingakuTanni.Location = New System.Drawing.Point(5, 278)
        Me.pnlKingakuTanni.Name = "pnlKingakuTanni"
        Me.pnlKingakuTanni.Size = New System.Drawing.Size(480, 28)
        Me.pnlKingakuTanni.TabIndex = 6
        '
        'optKingakuTanni2
        '
        Me.optKingakuTanni2.Location = New System.Drawing.Point(360, 3)
        Me.optKingakuTanni2.Name = "optKingakuTanni2"
        Me.optKingakuTanni2.Size = New System.Drawing.Size(112, 24)
        Me.optKingakuTanni2.TabIndex = 3
        Me.optKingakuTanni2.Text = "千円(月平均)"
        '
        'optKingakuTanni1
        '
        Me.optKingakuTanni1.Location = New System.Drawing.Point(216, 3)
        Me.optKingakuTanni1.Name = "optKingakuTanni1"
        Me.optKingakuTanni1.Size = New System.Drawing.Size(128, 24)
        Me.optKingakuTanni1.TabIndex = 2
        Me.optKingakuTanni1.Text = "千円(前期累計)"
        '
        'optKingakuTanni0
        '
        Me.optKingakuTanni0.Checked = True
        Me.optKingakuTanni0.Location = New System.Drawing.Point(132, 3)
        Me.optKingakuTanni0.Name = "optKingakuTanni0"
        Me.optKingakuTanni0.Size = New System.Drawing.Size(40, 24)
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
        'gpbChohyoSelect
        '
        Me.gpbChohyoSelect.Controls.Add(Me.pnlSeizogenkaOutputKbn)
        Me.gpbChohyoSelect.Controls.Add(Me.pnlHanbaiIppanOutputKbn)
        Me.gpbChohyoSelect.Controls.Add(Me.pnlSonekiKeisanshoOutputKbn)
        Me.gpbChohyoSelect.Controls.Add(Me.uclSeizogenkaOutputKbn)
        Me.gpbChohyoSelect.Controls.Add(Me.uclHanbaiIppanOutputKbn)
        Me.gpbChohyoSelect.Controls.Add(Me.uclSonekiKeisanshoOutputKbn)
        Me.gpbChohyoSelect.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbChohyoSelect.HeaderAppearance = Appearance5
        Me.gpbChohyoSelect.Location = New System.Drawing.Point(5, 312)
        Me.gpbChohyoSelect.Name = "gpbChohyoSelect"
        Me.gpbChohyoSelect.Size = New System.Drawing.Size(400, 100)
        Me.gpbChohyoSelect.TabIndex = 7
        Me.gpbChohyoSelect.Text = "帳表選択"
        '
        'pnlSeizogenkaOutputKbn
        '
        Me.pnlSeizogenkaOutputKbn.Controls.Add(Me.optSeizogenkaOutputKbn0)
        Me.pnlSeizogenkaOutputKbn.Controls.Add(Me.optSeizogenkaOutputKbn1)
        Me.pnlSeizogenkaOutputKbn.Location = New System.Drawing.Point(184, 72)
        Me.pnlSeizogenkaOutputKbn.Name = "pnlSeizogenkaOutputKbn"
        Me.pnlSeizogenkaOutputKbn.Size = New System.Drawing.Size(208, 24)
        Me.pnlSeizogenkaOutputKbn.TabIndex = 2
        '
        'optSeizogenkaOutputKbn0
        '
        Me.optSeizogenkaOutputKbn0.Checked = True
        Me.optSeizogenkaOutputKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optSeizogenkaOutputKbn0.Name = "optSeizogenkaOutputKbn0"
        Me.optSeizogenkaOutputKbn0.Size = New System.Drawing.Size(80, 24)
        Me.optSeizogenkaOutputKbn0.TabIndex = 0
        Me.optSeizogenkaOutputKbn0.TabStop = True
        Me.optSeizogenkaOutputKbn0.Text = "出力する"
        '
        'optSeizogenkaOutputKbn1
        '
        Me.optSeizogenkaOutputKbn1.Location = New System.Drawing.Point(104, 0)
        Me.optSeizogenkaOutputKbn1.Name = "optSeizogenkaOutputKbn1"
        Me.optSeizogenkaOutputKbn1.Size = New System.Drawing.Size(96, 24)
        Me.optSeizogenkaOutputKbn1.TabIndex = 1
        Me.optSeizogenkaOutputKbn1.Text = "出力しない"
        '
        'pnlHanbaiIppanOutputKbn
        '
        Me.pnlHanbaiIppanOutputKbn.Controls.Add(Me.optHanbaiIppanOutputKbn0)
        Me.pnlHanbaiIppanOutputKbn.Controls.Add(Me.optHanbaiIppanOutputKbn1)
        Me.pnlHanbaiIppanOutputKbn.Location = New System.Drawing.Point(184, 48)
        Me.pnlHanbaiIppanOutputKbn.Name = "pnlHanbaiIppanOutputKbn"
        Me.pnlHanbaiIppanOutputKbn.Size = New System.Drawing.Size(208, 24)
        Me.pnlHanbaiIppanOutputKbn.TabIndex = 1
        '
        'optHanbaiIppanOutputKbn0
        '
        Me.optHanbaiIppanOutputKbn0.Checked = True
        Me.optHanbaiIppanOutputKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optHanbaiIppanOutputKbn0.Name = "optHanbaiIppanOutputKbn0"
        Me.optHanbaiIppanOutputKbn0.Size = New System.Drawing.Size(80, 24)
        Me.optHanbaiIppanOutputKbn0.TabIndex = 0
        Me.optHanbaiIppanOutputKbn0.TabStop = True
        Me.optHanbaiIppanOutputKbn0.Text = "出力する"
        '
        'optHanbaiIppanOutputKbn1
        '
        Me.optHanbaiIppanOutputKbn1.Location = New System.Drawing.Point(104, 0)
        Me.optHanbaiIppanOutputKbn1.Name = "optHanbaiIppanOutputKbn1"
        Me.optHanbaiIppanOutputKbn1.Size = New System.Drawing.Size(96, 24)
        Me.optHanbaiIppanOutputKbn1.TabIndex = 1
        Me.optHanbaiIppanOutputKbn1.Text = "出力しない"
        '
        'pnlSonekiKeisanshoOutputKbn
        '
        Me.pnlSonekiKeisanshoOutputKbn.Controls.Add(Me.optSonekiKeisanshoOutputKbn0)
        Me.pnlSonekiKeisanshoOutputKbn.Controls.Add(Me.optSonekiKeisanshoOutputKbn1)
        Me.pnlSonekiKeisanshoOutputKbn.Location = New System.Drawing.Point(184, 24)
        Me.pnlSonekiKeisanshoOutputKbn.Name = "pnlSonekiKeisanshoOutputKbn"
        Me.pnlSonekiKeisanshoOutputKbn.Size = New System.Drawing.Size(208, 24)
        Me.pnlSonekiKeisanshoOutputKbn.TabIndex = 0
        '
        'optSonekiKeisanshoOutputKbn0
        '
        Me.optSonekiKeisanshoOutputKbn0.Checked = True
        Me.optSonekiKeisanshoOutputKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optSonekiKeisanshoOutputKbn0.Name = "optSonekiKeisanshoOutputKbn0"
        Me.optSonekiKeisanshoOutputKbn0.Size = New System.Drawing.Size(80, 24)
        Me.optSonekiKeisanshoOutputKbn0.TabIndex = 0
        Me.optSonekiKeisanshoOutputKbn0.TabStop = True
        Me.optSonekiKeisanshoOutputKbn0.Text = "出力する"
        '
        'optSonekiKeisanshoOutputKbn1
        '
        Me.optSonekiKeisanshoOutputKbn1.Location = New System.Drawing.Point(104, 0)
        Me.optSonekiKeisanshoOutputKbn1.Name = "optSonekiKeisanshoOutputKbn1"
        Me.optSonekiKeisanshoOutputKbn1.Size = New System.Drawing.Size(96, 24)
        Me.optSonekiKeisanshoOutputKbn1.TabIndex = 1
        Me.optSonekiKeisanshoOutputKbn1.Text = "出力しない"
        '
        'uclSeizogenkaOutputKbn
        '
        Me.uclSeizogenkaOutputKbn.Location = New System.Drawing.Point(16, 72)
        Me.uclSeizogenkaOutputKbn.Name = "uclSeizogenkaOutputKbn"
        Me.uclSeizogenkaOutputKbn.Size = New System.Drawing.Size(160, 24)
        Me.uclSeizogenkaOutputKbn.TabIndex = 2
        Me.uclSeizogenkaOutputKbn.TabStop = False
        Me.uclSeizogenkaOutputKbn.Text = "製造原価報告書"
        '
        'uclHanbaiIppanOutputKbn
        '
        Me.uclHanbaiIppanOutputKbn.Location = New System.Drawing.Point(16, 48)
        Me.uclHanbaiIppanOutputKbn.Name = "uclHanbaiIppanOutputKbn"
        Me.uclHanbaiIppanOutputKbn.Size = New System.Drawing.Size(160, 24)
        Me.uclHanbaiIppanOutputKbn.TabIndex = 1
        Me.uclHanbaiIppanOutputKbn.TabStop = False
        Me.uclHanbaiIppanOutputKbn.Text = "販売費及び一般管理費"
        '
        'uclSonekiKeisanshoOutputKbn
        '
        Me.uclSonekiKeisanshoOutputKbn.Location = New System.Drawing.Point(16, 24)
        Me.uclSonekiKeisanshoOutputKbn.Name = "uclSonekiKeisanshoOutputKbn"
        Me.uclSonekiKeisanshoOutputKbn.Size = New System.Drawing.Size(160, 24)
        Me.uclSonekiKeisanshoOutputKbn.TabIndex = 0
        Me.uclSonekiKeisanshoOutputKbn.TabStop = False
        Me.uclSonekiKeisanshoOutputKbn.Text = "損益計算書"
        '
        'frmZaiGtRengetsuSonnekiOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbChohyoSelect)
        Me.Controls.Add(Me.pnlKingakuTanni)
        Me.Controls.Add(Me.pnlKessanShiwake)
        Me.Controls.Add(Me.pnlOutputMonth)
        Me.Etc1Caption = "部数"
        Me.Etc1Visible = True
        Me.GroupCode = New String() {"GtRengetsuSonneki"}
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmZaiGtRengetsuSonnekiOutput"
        Me.OutputOrderDirection = Jalnorex.Ixvorio.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Descending
        Me.TeishutsuVisible = False
        Me.Text = "連月損益計算書出力"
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
        Me.Controls.SetChildIndex(Me.gpbChohyoSelect, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlOutputMonth.ResumeLayout(False)
        Me.pnlKingakuTanni.ResumeLayout(False)
        Me.pnlKessanShiwake.ResumeLayout(False)
        CType(Me.gpbChohyoSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbChohyoSelect.ResumeLayout(False)
        Me.pnlSeizogenkaOutputKbn.ResumeLayout(False)
        Me.pnlHanbaiIppanOutputKbn.ResumeLayout(False)
        Me.pnlSonekiKeisanshoOutputKbn.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents lblToOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromToOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclToOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKingakuTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKingakuTanni1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKingakuTanni0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKingakuTanni As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKessanShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optKessanShiwake1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKessanShiwake As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlSeizogenkaOutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optSeizogenkaOutputKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSeizogenkaOutputKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlHanbaiIppanOutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optHanbaiIppanOutputKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optHanbaiIppanOutputKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlSonekiKeisanshoOutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optSonekiKeisanshoOutputKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSonekiKeisanshoOutputKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclSeizogenkaOutputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclHanbaiIppanOutputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclSonekiKeisanshoOutputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbChohyoSelect As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optKingakuTanni2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
End Class
