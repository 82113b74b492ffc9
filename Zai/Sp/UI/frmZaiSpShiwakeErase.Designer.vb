Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSpShiwakeErase
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblCountList As Framework.UI.JalnorexLabel
    Friend WithEvents pnlKiKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optKiKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKiKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKiKbn As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclEraseMonth As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclEraseObject As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclAllDelete As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblMonth As Framework.UI.JalnorexLabel
    Friend WithEvents uclMonth As Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents pnlEraseObject As Framework.UI.JalnorexPanel
    Friend WithEvents pnlAllDelete As Framework.UI.JalnorexPanel
    Friend WithEvents uclShiwakeList As Fw.UI.frmZaiFwInnerShiwakeGuide
    Friend WithEvents optEraseObject1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optEraseObject0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optAllDelete1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optAllDelete0 As Framework.UI.JalnorexRadioButton

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblCountList = New Framework.UI.JalnorexLabel()
        Me.uclKiKbn = New Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclEraseMonth = New Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclEraseObject = New Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.uclAllDelete = New Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.pnlKiKbn = New Framework.UI.JalnorexPanel()
        Me.optKiKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optKiKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.lblMonth = New Framework.UI.JalnorexLabel()
        Me.uclMonth = New Fw.UI.ZaiFwTsukiAppointTextEditor()
        Me.pnlEraseObject = New Framework.UI.JalnorexPanel()
        Me.optEraseObject1 = New Framework.UI.JalnorexRadioButton()
        Me.optEraseObject0 = New Framework.UI.JalnorexRadioButton()
        Me.pnlAllDelete = New Framework.UI.JalnorexPanel()
        Me.optAllDelete1 = New Framework.UI.JalnorexRadioButton()
        Me.optAllDelete0 = New Framework.UI.JalnorexRadioButton()
        Me.uclShiwakeList = New Fw.UI.frmZaiFwInnerShiwakeGuide()
        Me.pnlKiKbn.SuspendLayout()
        Me.pnlEraseObject.SuspendLayout()
        Me.pnlAllDelete.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "開始"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'lblCountList
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblCountList.Appearance = Appearance2
        Me.lblCountList.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblCountList.Location = New System.Drawing.Point(16, 48)
        Me.lblCountList.Name = "lblCountList"
        Me.lblCountList.Size = New System.Drawing.Size(112, 20)
        Me.lblCountList.TabIndex = 62
        Me.lblCountList.Text = "仕訳・削除伝票"
        '
        'uclKiKbn
        '
        Me.uclKiKbn.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclKiKbn.Location = New System.Drawing.Point(304, 152)
        Me.uclKiKbn.Name = "uclKiKbn"
        Me.uclKiKbn.Size = New System.Drawing.Size(136, 20)
        Me.uclKiKbn.TabIndex = 73
        Me.uclKiKbn.TabStop = False
        Me.uclKiKbn.Text = "当期・翌期"
        '
        'uclEraseMonth
        '
        Me.uclEraseMonth.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclEraseMonth.Location = New System.Drawing.Point(304, 192)
        Me.uclEraseMonth.Name = "uclEraseMonth"
        Me.uclEraseMonth.Size = New System.Drawing.Size(136, 20)
        Me.uclEraseMonth.TabIndex = 74
        Me.uclEraseMonth.TabStop = False
        Me.uclEraseMonth.Text = "消去月"
        '
        'uclEraseObject
        '
        Me.uclEraseObject.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclEraseObject.Location = New System.Drawing.Point(304, 72)
        Me.uclEraseObject.Name = "uclEraseObject"
        Me.uclEraseObject.Size = New System.Drawing.Size(136, 20)
        Me.uclEraseObject.TabIndex = 75
        Me.uclEraseObject.TabStop = False
        Me.uclEraseObject.Text = "消去対象伝票"
        '
        'uclAllDelete
        '
        Me.uclAllDelete.LabelFont = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclAllDelete.Location = New System.Drawing.Point(304, 112)
        Me.uclAllDelete.Name = "uclAllDelete"
        Me.uclAllDelete.Size = New System.Drawing.Size(136, 20)
        Me.uclAllDelete.TabIndex = 76
        Me.uclAllDelete.TabStop = False
        Me.uclAllDelete.Text = "消去対象範囲"
        '
        'pnlKiKbn
        '
        Me.pnlKiKbn.Controls.Add(Me.optKiKbn1)
        Me.pnlKiKbn.Controls.Add(Me.optKiKbn0)
        Me.pnlKiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKiKbn.Location = New System.Drawing.Point(456, 152)
        Me.pnlKiKbn.Name = "pnlKiKbn"
        Me.pnlKiKbn.Size = New System.Drawing.Size(168, 20)
        Me.pnlKiKbn.TabIndex = 3
        '
        'optKiKbn1
        '
        Me.optKiKbn1.Location = New System.Drawing.Point(88, 0)
        Me.optKiKbn1.Name = "optKiKbn1"
        Me.optKiKbn1.Size = New System.Drawing.Size(64, 20)
        Me.optKiKbn1.TabIndex = 1
        Me.optKiKbn1.Text = "翌期"
        '
        'optKiKbn0
        '
        Me.optKiKbn0.Checked = True
        Me.optKiKbn0.Location = New System.Drawing.Point(0, 0)
        Me.optKiKbn0.Name = "optKiKbn0"
        Me.optKiKbn0.Size = New System.Drawing.Size(64, 20)
        Me.optKiKbn0.TabIndex = 0
        Me.optKiKbn0.TabStop = True
        Me.optKiKbn0.Text = "当期"
        '
        'lblMonth
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblMonth.Appearance = Appearance1
        Me.lblMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMonth.Location = New System.Drawing.Point(480, 192)
        Me.lblMonth.Name = "lblMonth"
        Me.lblMonth.Size = New System.Drawing.Size(24, 20)
        Me.lblMonth.TabIndex = 80
        Me.lblMonth.Text = "月"
        '
        'uclMonth
        '
        Me.uclMonth.GuideData = Nothing
        Me.uclMonth.IsDrawGuideFlg = False
        Me.uclMonth.Location = New System.Drawing.Point(456, 192)
        Me.uclMonth.Modified = False
        Me.uclMonth.Name = "uclMonth"
        Me.uclMonth.ShiwakeStartCheck = True
        Me.uclMonth.Size = New System.Drawing.Size(24, 20)
        Me.uclMonth.TabIndex = 4
        Me.uclMonth.Value = Nothing
        '
        'pnlEraseObject
        '
        Me.pnlEraseObject.Controls.Add(Me.optEraseObject1)
        Me.pnlEraseObject.Controls.Add(Me.optEraseObject0)
        Me.pnlEraseObject.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlEraseObject.Location = New System.Drawing.Point(456, 72)
        Me.pnlEraseObject.Name = "pnlEraseObject"
        Me.pnlEraseObject.Size = New System.Drawing.Size(192, 20)
        Me.pnlEraseObject.TabIndex = 1
        '
        'optEraseObject1
        '
        Me.optEraseObject1.Checked = True
        Me.optEraseObject1.Location = New System.Drawing.Point(88, 0)
        Me.optEraseObject1.Name = "optEraseObject1"
        Me.optEraseObject1.Size = New System.Drawing.Size(88, 20)
        Me.optEraseObject1.TabIndex = 1
        Me.optEraseObject1.TabStop = True
        Me.optEraseObject1.Text = "削除伝票"
        '
        'optEraseObject0
        '
        Me.optEraseObject0.Location = New System.Drawing.Point(0, 0)
        Me.optEraseObject0.Name = "optEraseObject0"
        Me.optEraseObject0.Size = New System.Drawing.Size(88, 20)
        Me.optEraseObject0.TabIndex = 0
        Me.optEraseObject0.Text = "仕訳伝票"
        '
        'pnlAllDelete
        '
        Me.pnlAllDelete.Controls.Add(Me.optAllDelete1)
        Me.pnlAllDelete.Controls.Add(Me.optAllDelete0)
        Me.pnlAllDelete.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlAllDelete.Location = New System.Drawing.Point(456, 112)
        Me.pnlAllDelete.Name = "pnlAllDelete"
        Me.pnlAllDelete.Size = New System.Drawing.Size(192, 20)
        Me.pnlAllDelete.TabIndex = 2
        '
        'optAllDelete1
        '
        Me.optAllDelete1.Checked = True
        Me.optAllDelete1.Location = New System.Drawing.Point(88, 0)
        Me.optAllDelete1.Name = "optAllDelete1"
        Me.optAllDelete1.Size = New System.Drawing.Size(88, 20)
        Me.optAllDelete1.TabIndex = 1
        Me.optAllDelete1.TabStop = True
        Me.optAllDelete1.Text = "月別伝票"
        '
        'optAllDelete0
        '
        Me.optAllDelete0.Location = New System.Drawing.Point(0, 0)
        Me.optAllDelete0.Name = "optAllDelete0"
        Me.optAllDelete0.Size = New System.Drawing.Size(112, 20)
        Me.optAllDelete0.TabIndex = 0
        Me.optAllDelete0.Text = "全伝票"
        '
        'uclShiwakeList
        '
        Me.uclShiwakeList.GuideData = Nothing
        Me.uclShiwakeList.Location = New System.Drawing.Point(16, 72)
        Me.uclShiwakeList.Name = "uclShiwakeList"
        Me.uclShiwakeList.ShiwakeStartCheck = True
        Me.uclShiwakeList.ShowDeleteCount = True
        Me.uclShiwakeList.ShowYokki = True
        Me.uclShiwakeList.Size = New System.Drawing.Size(260, 338)
        Me.uclShiwakeList.TabIndex = 85
        Me.uclShiwakeList.TabStop = False
        '
        'frmZaiSpShiwakeErase
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.uclShiwakeList)
        Me.Controls.Add(Me.pnlEraseObject)
        Me.Controls.Add(Me.lblMonth)
        Me.Controls.Add(Me.uclMonth)
        Me.Controls.Add(Me.pnlKiKbn)
        Me.Controls.Add(Me.uclAllDelete)
        Me.Controls.Add(Me.uclEraseObject)
        Me.Controls.Add(Me.uclEraseMonth)
        Me.Controls.Add(Me.uclKiKbn)
        Me.Controls.Add(Me.lblCountList)
        Me.Controls.Add(Me.pnlAllDelete)
        Me.Name = "frmZaiSpShiwakeErase"
        Me.Text = "仕訳伝票消去"
        Me.UseConfirmArea = False
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.pnlAllDelete, 0)
        Me.Controls.SetChildIndex(Me.lblCountList, 0)
        Me.Controls.SetChildIndex(Me.uclKiKbn, 0)
        Me.Controls.SetChildIndex(Me.uclEraseMonth, 0)
        Me.Controls.SetChildIndex(Me.uclEraseObject, 0)
        Me.Controls.SetChildIndex(Me.uclAllDelete, 0)
        Me.Controls.SetChildIndex(Me.pnlKiKbn, 0)
        Me.Controls.SetChildIndex(Me.uclMonth, 0)
        Me.Controls.SetChildIndex(Me.lblMonth, 0)
        Me.Controls.SetChildIndex(Me.pnlEraseObject, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.uclShiwakeList, 0)
        Me.pnlKiKbn.ResumeLayout(False)
        Me.pnlEraseObject.ResumeLayout(False)
        Me.pnlAllDelete.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


End Class
