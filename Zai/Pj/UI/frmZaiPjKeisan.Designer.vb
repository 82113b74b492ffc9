<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiPjKeisan
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblFromJigyoNendo As Framework.UI.JalnorexLabel
    Friend WithEvents lblToJigyoNendo As Framework.UI.JalnorexLabel
    Friend WithEvents lblShiwakeInputKaishiTsuki As Framework.UI.JalnorexLabel
    Friend WithEvents uclShiwakeInputKaishiTsuki As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclShimebi As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclJigyoNendo As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblShiwakeInputKaishiTsukiTanni As Framework.UI.JalnorexLabel
    Friend WithEvents lblJigyoNendoFromTo As Framework.UI.JalnorexLabel
    Friend WithEvents uclSaishuShoriTsuki As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblSaishuShoriTsukiTanni As Framework.UI.JalnorexLabel
    Friend WithEvents lblSaishuShoriTsuki As Framework.UI.JalnorexLabel
    Friend WithEvents gpbKomonsakiInfo As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblShimebiDayTanni As Framework.UI.JalnorexLabel
    Friend WithEvents lblShimebiDay As Framework.UI.JalnorexLabel
    Friend WithEvents lblShimebiMonthTanni As Framework.UI.JalnorexLabel
    Friend WithEvents lblShimebiMonth As Framework.UI.JalnorexLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gpbKomonsakiInfo = New Framework.UI.JalnorexGroupBox
        Me.lblShimebiDayTanni = New Framework.UI.JalnorexLabel
        Me.lblShimebiDay = New Framework.UI.JalnorexLabel
        Me.lblSaishuShoriTsukiTanni = New Framework.UI.JalnorexLabel
        Me.lblSaishuShoriTsuki = New Framework.UI.JalnorexLabel
        Me.uclSaishuShoriTsuki = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclShiwakeInputKaishiTsuki = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclShimebi = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.uclJigyoNendo = New Fw.UI.ZaiFwEqualLayoutWithColon
        Me.lblShiwakeInputKaishiTsukiTanni = New Framework.UI.JalnorexLabel
        Me.lblShimebiMonthTanni = New Framework.UI.JalnorexLabel
        Me.lblShiwakeInputKaishiTsuki = New Framework.UI.JalnorexLabel
        Me.lblShimebiMonth = New Framework.UI.JalnorexLabel
        Me.lblToJigyoNendo = New Framework.UI.JalnorexLabel
        Me.lblJigyoNendoFromTo = New Framework.UI.JalnorexLabel
        Me.lblFromJigyoNendo = New Framework.UI.JalnorexLabel
        CType(Me.gpbKomonsakiInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKomonsakiInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "開始"
        Me.uclBaseFunction.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.UseConfirmArea = False
        '
        'gpbKomonsakiInfo
        '
        Me.gpbKomonsakiInfo.Controls.Add(Me.lblShimebiDayTanni)
        Me.gpbKomonsakiInfo.Controls.Add(Me.lblShimebiDay)
        Me.gpbKomonsakiInfo.Controls.Add(Me.lblSaishuShoriTsukiTanni)
        Me.gpbKomonsakiInfo.Controls.Add(Me.lblSaishuShoriTsuki)
        Me.gpbKomonsakiInfo.Controls.Add(Me.uclSaishuShoriTsuki)
        Me.gpbKomonsakiInfo.Controls.Add(Me.uclShiwakeInputKaishiTsuki)
        Me.gpbKomonsakiInfo.Controls.Add(Me.uclShimebi)
        Me.gpbKomonsakiInfo.Controls.Add(Me.uclJigyoNendo)
        Me.gpbKomonsakiInfo.Controls.Add(Me.lblShiwakeInputKaishiTsukiTanni)
        Me.gpbKomonsakiInfo.Controls.Add(Me.lblShimebiMonthTanni)
        Me.gpbKomonsakiInfo.Controls.Add(Me.lblShiwakeInputKaishiTsuki)
        Me.gpbKomonsakiInfo.Controls.Add(Me.lblShimebiMonth)
        Me.gpbKomonsakiInfo.Controls.Add(Me.lblToJigyoNendo)
        Me.gpbKomonsakiInfo.Controls.Add(Me.lblJigyoNendoFromTo)
        Me.gpbKomonsakiInfo.Controls.Add(Me.lblFromJigyoNendo)
        Me.gpbKomonsakiInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbKomonsakiInfo.HeaderAppearance = appearance1
        Me.gpbKomonsakiInfo.Location = New System.Drawing.Point(16, 48)
        Me.gpbKomonsakiInfo.Name = "gpbKomonsakiInfo"
        Me.gpbKomonsakiInfo.Size = New System.Drawing.Size(580, 144)
        Me.gpbKomonsakiInfo.TabIndex = 5
        Me.gpbKomonsakiInfo.Text = "顧問先情報"
        '
        'lblShimebiDayTanni
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.lblShimebiDayTanni.Appearance = appearance2
        Me.lblShimebiDayTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShimebiDayTanni.Location = New System.Drawing.Point(297, 54)
        Me.lblShimebiDayTanni.Name = "lblShimebiDayTanni"
        Me.lblShimebiDayTanni.Size = New System.Drawing.Size(20, 20)
        Me.lblShimebiDayTanni.TabIndex = 19
        Me.lblShimebiDayTanni.Text = "日"
        '
        'lblShimebiDay
        '
        appearance3.TextVAlignAsString = "Middle"
        Me.lblShimebiDay.Appearance = appearance3
        Me.lblShimebiDay.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShimebiDay.Location = New System.Drawing.Point(272, 54)
        Me.lblShimebiDay.Name = "lblShimebiDay"
        Me.lblShimebiDay.Size = New System.Drawing.Size(25, 20)
        Me.lblShimebiDay.TabIndex = 18
        '
        'lblSaishuShoriTsukiTanni
        '
        appearance4.TextVAlignAsString = "Middle"
        Me.lblSaishuShoriTsukiTanni.Appearance = appearance4
        Me.lblSaishuShoriTsukiTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaishuShoriTsukiTanni.Location = New System.Drawing.Point(240, 112)
        Me.lblSaishuShoriTsukiTanni.Name = "lblSaishuShoriTsukiTanni"
        Me.lblSaishuShoriTsukiTanni.Size = New System.Drawing.Size(20, 20)
        Me.lblSaishuShoriTsukiTanni.TabIndex = 16
        Me.lblSaishuShoriTsukiTanni.Text = "月"
        '
        'lblSaishuShoriTsuki
        '
        appearance5.TextVAlignAsString = "Middle"
        Me.lblSaishuShoriTsuki.Appearance = appearance5
        Me.lblSaishuShoriTsuki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaishuShoriTsuki.Location = New System.Drawing.Point(215, 112)
        Me.lblSaishuShoriTsuki.Name = "lblSaishuShoriTsuki"
        Me.lblSaishuShoriTsuki.Size = New System.Drawing.Size(25, 20)
        Me.lblSaishuShoriTsuki.TabIndex = 15
        '
        'uclSaishuShoriTsuki
        '
        Me.uclSaishuShoriTsuki.Location = New System.Drawing.Point(16, 112)
        Me.uclSaishuShoriTsuki.Name = "uclSaishuShoriTsuki"
        Me.uclSaishuShoriTsuki.Size = New System.Drawing.Size(176, 20)
        Me.uclSaishuShoriTsuki.TabIndex = 13
        Me.uclSaishuShoriTsuki.TabStop = False
        Me.uclSaishuShoriTsuki.Text = "最終処理月"
        '
        'uclShiwakeInputKaishiTsuki
        '
        Me.uclShiwakeInputKaishiTsuki.Location = New System.Drawing.Point(16, 84)
        Me.uclShiwakeInputKaishiTsuki.Name = "uclShiwakeInputKaishiTsuki"
        Me.uclShiwakeInputKaishiTsuki.Size = New System.Drawing.Size(176, 20)
        Me.uclShiwakeInputKaishiTsuki.TabIndex = 12
        Me.uclShiwakeInputKaishiTsuki.TabStop = False
        Me.uclShiwakeInputKaishiTsuki.Text = "仕訳伝票入力開始月"
        '
        'uclShimebi
        '
        Me.uclShimebi.Location = New System.Drawing.Point(16, 54)
        Me.uclShimebi.Name = "uclShimebi"
        Me.uclShimebi.Size = New System.Drawing.Size(176, 20)
        Me.uclShimebi.TabIndex = 11
        Me.uclShimebi.TabStop = False
        Me.uclShimebi.Text = "締日  "
        '
        'uclJigyoNendo
        '
        Me.uclJigyoNendo.Location = New System.Drawing.Point(16, 24)
        Me.uclJigyoNendo.Name = "uclJigyoNendo"
        Me.uclJigyoNendo.Size = New System.Drawing.Size(176, 20)
        Me.uclJigyoNendo.TabIndex = 10
        Me.uclJigyoNendo.TabStop = False
        Me.uclJigyoNendo.Text = "事業年度（自）～（至）"
        '
        'lblShiwakeInputKaishiTsukiTanni
        '
        appearance6.TextVAlignAsString = "Middle"
        Me.lblShiwakeInputKaishiTsukiTanni.Appearance = appearance6
        Me.lblShiwakeInputKaishiTsukiTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiwakeInputKaishiTsukiTanni.Location = New System.Drawing.Point(240, 84)
        Me.lblShiwakeInputKaishiTsukiTanni.Name = "lblShiwakeInputKaishiTsukiTanni"
        Me.lblShiwakeInputKaishiTsukiTanni.Size = New System.Drawing.Size(20, 20)
        Me.lblShiwakeInputKaishiTsukiTanni.TabIndex = 9
        Me.lblShiwakeInputKaishiTsukiTanni.Text = "月"
        '
        'lblShimebiMonthTanni
        '
        appearance7.TextVAlignAsString = "Middle"
        Me.lblShimebiMonthTanni.Appearance = appearance7
        Me.lblShimebiMonthTanni.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShimebiMonthTanni.Location = New System.Drawing.Point(240, 54)
        Me.lblShimebiMonthTanni.Name = "lblShimebiMonthTanni"
        Me.lblShimebiMonthTanni.Size = New System.Drawing.Size(20, 20)
        Me.lblShimebiMonthTanni.TabIndex = 8
        Me.lblShimebiMonthTanni.Text = "月"
        '
        'lblShiwakeInputKaishiTsuki
        '
        appearance8.TextVAlignAsString = "Middle"
        Me.lblShiwakeInputKaishiTsuki.Appearance = appearance8
        Me.lblShiwakeInputKaishiTsuki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiwakeInputKaishiTsuki.Location = New System.Drawing.Point(215, 84)
        Me.lblShiwakeInputKaishiTsuki.Name = "lblShiwakeInputKaishiTsuki"
        Me.lblShiwakeInputKaishiTsuki.Size = New System.Drawing.Size(25, 20)
        Me.lblShiwakeInputKaishiTsuki.TabIndex = 7
        '
        'lblShimebiMonth
        '
        appearance9.TextVAlignAsString = "Middle"
        Me.lblShimebiMonth.Appearance = appearance9
        Me.lblShimebiMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShimebiMonth.Location = New System.Drawing.Point(215, 54)
        Me.lblShimebiMonth.Name = "lblShimebiMonth"
        Me.lblShimebiMonth.Size = New System.Drawing.Size(25, 20)
        Me.lblShimebiMonth.TabIndex = 5
        '
        'lblToJigyoNendo
        '
        appearance10.TextVAlignAsString = "Middle"
        Me.lblToJigyoNendo.Appearance = appearance10
        Me.lblToJigyoNendo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToJigyoNendo.Location = New System.Drawing.Point(392, 24)
        Me.lblToJigyoNendo.Name = "lblToJigyoNendo"
        Me.lblToJigyoNendo.Size = New System.Drawing.Size(160, 20)
        Me.lblToJigyoNendo.TabIndex = 3
        '
        'lblJigyoNendoFromTo
        '
        appearance11.TextVAlignAsString = "Middle"
        Me.lblJigyoNendoFromTo.Appearance = appearance11
        Me.lblJigyoNendoFromTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendoFromTo.Location = New System.Drawing.Point(360, 24)
        Me.lblJigyoNendoFromTo.Name = "lblJigyoNendoFromTo"
        Me.lblJigyoNendoFromTo.Size = New System.Drawing.Size(20, 20)
        Me.lblJigyoNendoFromTo.TabIndex = 2
        Me.lblJigyoNendoFromTo.Text = "～"
        '
        'lblFromJigyoNendo
        '
        appearance12.TextVAlignAsString = "Middle"
        Me.lblFromJigyoNendo.Appearance = appearance12
        Me.lblFromJigyoNendo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromJigyoNendo.Location = New System.Drawing.Point(215, 24)
        Me.lblFromJigyoNendo.Name = "lblFromJigyoNendo"
        Me.lblFromJigyoNendo.Size = New System.Drawing.Size(137, 20)
        Me.lblFromJigyoNendo.TabIndex = 1
        '
        'frmZaiPjKeisan
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbKomonsakiInfo)
        Me.Name = "frmZaiPjKeisan"
        Me.SubModeUseExclusionUserID = True
        Me.Text = "プロジェクト原価計算"
        Me.UseConfirmArea = False
        Me.UseExclusion = True
        Me.Controls.SetChildIndex(Me.gpbKomonsakiInfo, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.gpbKomonsakiInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKomonsakiInfo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
