'**********************************************************************************
'* アプリケーション名        : Winオンライン
'* 機能名                    : 
'* ファイル名                : frmZaiKcShohizeiErrorCheckKikanSettei.Designer.vb
'* 機能説明                  : 消費税エラーチェック開始月終了月設定画面
'**********************************************************************************

Partial Class frmZaiKcShohizeiErrorCheckKikanSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
    Friend WithEvents btnCancel As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnOK As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents pnlOutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optOutputKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblToCheckKikan As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromToCheckKikan As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromCheckKikan As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclToCheckKikan As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromCheckKikan As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclCheckKikan As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlZeigaiPLKamoku As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclZeigaiPLKamoku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optZeigaiPLKamoku0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optZeigaiPLKamoku1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton

    '''<summary>
    ''' デザイナ サポートに必要なメソッドです。このメソッドの内容を
    ''' コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblToCheckKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFromToCheckKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFromCheckKikan = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.uclToCheckKikan = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.uclFromCheckKikan = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
        Me.uclCheckKikan = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.btnCancel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.pnlOutputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclOutputKbn = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optOutputKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optOutputKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlZeigaiPLKamoku = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclZeigaiPLKamoku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optZeigaiPLKamoku0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optZeigaiPLKamoku1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlOutputKbn.SuspendLayout()
        Me.pnlZeigaiPLKamoku.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblToCheckKikan
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblToCheckKikan.Appearance = Appearance1
        Me.lblToCheckKikan.Location = New System.Drawing.Point(336, 49)
        Me.lblToCheckKikan.Name = "lblToCheckKikan"
        Me.lblToCheckKikan.Size = New System.Drawing.Size(20, 24)
        Me.lblToCheckKikan.TabIndex = 4
        Me.lblToCheckKikan.Text = "月"
        '
        'lblFromToCheckKikan
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblFromToCheckKikan.Appearance = Appearance2
        Me.lblFromToCheckKikan.Location = New System.Drawing.Point(264, 49)
        Me.lblFromToCheckKikan.Name = "lblFromToCheckKikan"
        Me.lblFromToCheckKikan.Size = New System.Drawing.Size(20, 24)
        Me.lblFromToCheckKikan.TabIndex = 2
        Me.lblFromToCheckKikan.Text = "～"
        '
        'lblFromCheckKikan
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFromCheckKikan.Appearance = Appearance3
        Me.lblFromCheckKikan.Location = New System.Drawing.Point(232, 49)
        Me.lblFromCheckKikan.Name = "lblFromCheckKikan"
        Me.lblFromCheckKikan.Size = New System.Drawing.Size(20, 24)
        Me.lblFromCheckKikan.TabIndex = 1
        Me.lblFromCheckKikan.Text = "月"
        '
        'uclToCheckKikan
        '
        Me.uclToCheckKikan.GuideData = Nothing
        Me.uclToCheckKikan.Location = New System.Drawing.Point(304, 49)
        Me.uclToCheckKikan.Modified = False
        Me.uclToCheckKikan.Name = "uclToCheckKikan"
        Me.uclToCheckKikan.ShiwakeStartCheck = True
        Me.uclToCheckKikan.Size = New System.Drawing.Size(24, 20)
        Me.uclToCheckKikan.TabIndex = 3
        Me.uclToCheckKikan.Value = Nothing
        '
        'uclFromCheckKikan
        '
        Me.uclFromCheckKikan.GuideData = Nothing
        Me.uclFromCheckKikan.Location = New System.Drawing.Point(200, 49)
        Me.uclFromCheckKikan.Modified = False
        Me.uclFromCheckKikan.Name = "uclFromCheckKikan"
        Me.uclFromCheckKikan.ShiwakeStartCheck = True
        Me.uclFromCheckKikan.Size = New System.Drawing.Size(24, 20)
        Me.uclFromCheckKikan.TabIndex = 2
        Me.uclFromCheckKikan.Value = Nothing
        '
        'uclCheckKikan
        '
        Me.uclCheckKikan.Location = New System.Drawing.Point(20, 49)
        Me.uclCheckKikan.Name = "uclCheckKikan"
        Me.uclCheckKikan.Size = New System.Drawing.Size(172, 24)
        Me.uclCheckKikan.TabIndex = 9
        Me.uclCheckKikan.TabStop = False
        Me.uclCheckKikan.Text = "チェック期間"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(376, 118)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "ｷｬﾝｾﾙ"
        Me.btnCancel.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(272, 118)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'pnlOutputKbn
        '
        Me.pnlOutputKbn.Controls.Add(Me.uclOutputKbn)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn0)
        Me.pnlOutputKbn.Controls.Add(Me.optOutputKbn1)
        Me.pnlOutputKbn.Location = New System.Drawing.Point(16, 16)
        Me.pnlOutputKbn.Name = "pnlOutputKbn"
        Me.pnlOutputKbn.Size = New System.Drawing.Size(368, 28)
        Me.pnlOutputKbn.TabIndex = 0
        '
        'uclOutputKbn
        '
        Me.uclOutputKbn.Location = New System.Drawing.Point(4, 3)
        Me.uclOutputKbn.Name = "uclOutputKbn"
        Me.uclOutputKbn.Size = New System.Drawing.Size(172, 24)
        Me.uclOutputKbn.TabIndex = 0
        Me.uclOutputKbn.TabStop = False
        Me.uclOutputKbn.Text = "出力区分"
        '
        'optOutputKbn0
        '
        Me.optOutputKbn0.Checked = True
        Me.optOutputKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputKbn0.Location = New System.Drawing.Point(184, 3)
        Me.optOutputKbn0.Name = "optOutputKbn0"
        Me.optOutputKbn0.Size = New System.Drawing.Size(58, 24)
        Me.optOutputKbn0.TabIndex = 0
        Me.optOutputKbn0.TabStop = True
        Me.optOutputKbn0.Text = "当期"
        '
        'optOutputKbn1
        '
        Me.optOutputKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optOutputKbn1.Location = New System.Drawing.Point(280, 3)
        Me.optOutputKbn1.Name = "optOutputKbn1"
        Me.optOutputKbn1.Size = New System.Drawing.Size(55, 24)
        Me.optOutputKbn1.TabIndex = 1
        Me.optOutputKbn1.Text = "翌期"
        '
        'pnlZeigaiPLKamoku
        '
        Me.pnlZeigaiPLKamoku.Controls.Add(Me.uclZeigaiPLKamoku)
        Me.pnlZeigaiPLKamoku.Controls.Add(Me.optZeigaiPLKamoku0)
        Me.pnlZeigaiPLKamoku.Controls.Add(Me.optZeigaiPLKamoku1)
        Me.pnlZeigaiPLKamoku.Location = New System.Drawing.Point(16, 80)
        Me.pnlZeigaiPLKamoku.Name = "pnlZeigaiPLKamoku"
        Me.pnlZeigaiPLKamoku.Size = New System.Drawing.Size(368, 28)
        Me.pnlZeigaiPLKamoku.TabIndex = 4
        '
        'uclZeigaiPLKamoku
        '
        Me.uclZeigaiPLKamoku.Location = New System.Drawing.Point(4, 3)
        Me.uclZeigaiPLKamoku.Name = "uclZeigaiPLKamoku"
        Me.uclZeigaiPLKamoku.Size = New System.Drawing.Size(172, 24)
        Me.uclZeigaiPLKamoku.TabIndex = 0
        Me.uclZeigaiPLKamoku.TabStop = False
        Me.uclZeigaiPLKamoku.Text = "税外取引のみの損益科目"
        '
        'optZeigaiPLKamoku0
        '
        Me.optZeigaiPLKamoku0.Checked = True
        Me.optZeigaiPLKamoku0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optZeigaiPLKamoku0.Location = New System.Drawing.Point(184, 3)
        Me.optZeigaiPLKamoku0.Name = "optZeigaiPLKamoku0"
        Me.optZeigaiPLKamoku0.Size = New System.Drawing.Size(96, 24)
        Me.optZeigaiPLKamoku0.TabIndex = 0
        Me.optZeigaiPLKamoku0.TabStop = True
        Me.optZeigaiPLKamoku0.Text = "出力しない"
        '
        'optZeigaiPLKamoku1
        '
        Me.optZeigaiPLKamoku1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optZeigaiPLKamoku1.Location = New System.Drawing.Point(280, 3)
        Me.optZeigaiPLKamoku1.Name = "optZeigaiPLKamoku1"
        Me.optZeigaiPLKamoku1.Size = New System.Drawing.Size(80, 24)
        Me.optZeigaiPLKamoku1.TabIndex = 1
        Me.optZeigaiPLKamoku1.Text = "出力する"
        '
        'frmZaiKcShohizeiErrorCheckKikanSettei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 15)
        Me.ClientSize = New System.Drawing.Size(480, 164)
        Me.Controls.Add(Me.pnlZeigaiPLKamoku)
        Me.Controls.Add(Me.pnlOutputKbn)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblToCheckKikan)
        Me.Controls.Add(Me.lblFromToCheckKikan)
        Me.Controls.Add(Me.lblFromCheckKikan)
        Me.Controls.Add(Me.uclToCheckKikan)
        Me.Controls.Add(Me.uclFromCheckKikan)
        Me.Controls.Add(Me.uclCheckKikan)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiKcShohizeiErrorCheckKikanSettei"
        Me.Text = "消費税エラーチェック指示"
        Me.pnlOutputKbn.ResumeLayout(False)
        Me.pnlZeigaiPLKamoku.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
