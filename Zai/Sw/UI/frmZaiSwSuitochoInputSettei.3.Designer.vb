Partial Public Class frmZaiSwSuitochoInputSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。このメソッドの内容を
    '''コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gpbBasicItem = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.pnlSuitochoTekiyoInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.optSuitochoTekiyoInputSettei2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.uclSuitochoTekiyoInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optSuitochoTekiyoInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSuitochoTekiyoInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlSuitochoAiteBumonInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclSuitochoAiteBumonInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optSuitochoAiteBumonInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSuitochoAiteBumonInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlSuitochoAiteHojoInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclSuitochoAiteHojoInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optSuitochoAiteHojoInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSuitochoAiteHojoInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlSuitochoAiteKamokuInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclSuitochoAiteKamokuInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optSuitochoAiteKamokuInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSuitochoAiteKamokuInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlSuitochoDayInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclSuitochoDayInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optSuitochoDayInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSuitochoDayInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlSuitochoMonthInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclSuitochoMonthInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optSuitochoMonthInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSuitochoMonthInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlSuitochoDenpyoNumberInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclSuitochoDenpyoNumberInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optSuitochoDenpyoNumberInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSuitochoDenpyoNumberInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbShienInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.pnlSuitochoKakuninMarkInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclSuitochoKakuninMarkInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optSuitochoKakuninMarkInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSuitochoKakuninMarkInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlSuitochoFusenInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclSuitochoFusenInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optSuitochoFusenInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSuitochoFusenInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlSuitochoKakuchoTekiyoInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclSuitochoKakuchoTekiyoInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optSuitochoKakuchoTekiyoInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSuitochoKakuchoTekiyoInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlSuitochoNaibuTorihikiInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclSuitochoNaibuTorihikiInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optSuitochoNaibuTorihikiInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSuitochoNaibuTorihikiInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.gpbAiteSyohizeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
        Me.pnlSuitochoAiteSeikyuKbnInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclSuitochoAiteSeikyuKbnInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optSuitochoAiteSeikyuKbnInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSuitochoAiteSeikyuKbnInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlSuitochoAiteZeiritsuKbnInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclSuitochoAiteZeiritsuKbnInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optSuitochoAiteZeiritsuKbnInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSuitochoAiteZeiritsuKbnInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlSuitochoAiteKazeiKbnInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclSuitochoAiteKazeiKbnInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optSuitochoAiteKazeiKbnInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSuitochoAiteKazeiKbnInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.pnlSuitochoAiteInputKbnInputSettei = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.uclSuitochoAiteInputKbnInputSettei = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
        Me.optSuitochoAiteInputKbnInputSettei0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.optSuitochoAiteInputKbnInputSettei1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
        Me.btnClear = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton
        Me.pnlShiwakeDenpyoInputImage = New Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
        Me.lblShohizeigaku = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShohizei = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblAdditionalInfoInput = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.linAite = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblAdditionalInfo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblInputZandaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblInputShutsuKin = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblInputNyuKin = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblInputKakuninMark = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblInputFusen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblInputKakuchoTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblInputTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblInputAiteSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblInputAiteKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblInputAiteZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblInputAiteInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblInputAiteHojoHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblInputAiteKamokuHyojiName = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblInputAiteBumonCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblInputAiteHojoCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblInputAiteKamokuCode = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblInputKessanKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblInputDeleteKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblInputNaibuTorihikiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblInputDenpyoDateDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblInputDenpyoDateMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblInputDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblZandaka = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShutsuKin = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNyuKin = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblNaibuTorihikiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.linBox = New Jalnorex.Ixvorio.Framework.UI.JalnorexLine
        Me.lblDenpyoNumber = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblAite = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblDenpyoDateDay = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblAiteInputKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblAiteBumon = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblDenpyoDateMonth = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblAiteSeikyuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblAiteKazeiKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblAiteZeiritsuKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKakuchoTekiyo = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblFusen = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKakuninMark = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblDeleteKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblKessanKbn = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.lblShiwakeDenpyoInputImage = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        CType(Me.gpbBasicItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBasicItem.SuspendLayout()
        Me.pnlSuitochoTekiyoInputSettei.SuspendLayout()
        Me.pnlSuitochoAiteBumonInputSettei.SuspendLayout()
        Me.pnlSuitochoAiteHojoInputSettei.SuspendLayout()
        Me.pnlSuitochoAiteKamokuInputSettei.SuspendLayout()
        Me.pnlSuitochoDayInputSettei.SuspendLayout()
        Me.pnlSuitochoMonthInputSettei.SuspendLayout()
        Me.pnlSuitochoDenpyoNumberInputSettei.SuspendLayout()
        CType(Me.gpbShienInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShienInfo.SuspendLayout()
        Me.pnlSuitochoKakuninMarkInputSettei.SuspendLayout()
        Me.pnlSuitochoFusenInputSettei.SuspendLayout()
        Me.pnlSuitochoKakuchoTekiyoInputSettei.SuspendLayout()
        Me.pnlSuitochoNaibuTorihikiInputSettei.SuspendLayout()
        CType(Me.gpbAiteSyohizeiKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbAiteSyohizeiKbn.SuspendLayout()
        Me.pnlSuitochoAiteSeikyuKbnInputSettei.SuspendLayout()
        Me.pnlSuitochoAiteZeiritsuKbnInputSettei.SuspendLayout()
        Me.pnlSuitochoAiteKazeiKbnInputSettei.SuspendLayout()
        Me.pnlSuitochoAiteInputKbnInputSettei.SuspendLayout()
        Me.pnlShiwakeDenpyoInputImage.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.SF12KeyText = ""
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.TabIndex = 31
        '
        'gpbBasicItem
        '
        Me.gpbBasicItem.Controls.Add(Me.pnlSuitochoTekiyoInputSettei)
        Me.gpbBasicItem.Controls.Add(Me.pnlSuitochoAiteBumonInputSettei)
        Me.gpbBasicItem.Controls.Add(Me.pnlSuitochoAiteHojoInputSettei)
        Me.gpbBasicItem.Controls.Add(Me.pnlSuitochoAiteKamokuInputSettei)
        Me.gpbBasicItem.Controls.Add(Me.pnlSuitochoDayInputSettei)
        Me.gpbBasicItem.Controls.Add(Me.pnlSuitochoMonthInputSettei)
        Me.gpbBasicItem.Controls.Add(Me.pnlSuitochoDenpyoNumberInputSettei)
        Me.gpbBasicItem.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance9.ForeColor = System.Drawing.Color.Blue
        Me.gpbBasicItem.HeaderAppearance = Appearance9
        Me.gpbBasicItem.Location = New System.Drawing.Point(16, 48)
        Me.gpbBasicItem.Name = "gpbBasicItem"
        Me.gpbBasicItem.Size = New System.Drawing.Size(432, 200)
        Me.gpbBasicItem.TabIndex = 1
        Me.gpbBasicItem.Text = "基本項目"
        '
        'pnlSuitochoTekiyoInputSettei
        '
        Me.pnlSuitochoTekiyoInputSettei.Controls.Add(Me.optSuitochoTekiyoInputSettei2)
        Me.pnlSuitochoTekiyoInputSettei.Controls.Add(Me.uclSuitochoTekiyoInputSettei)
        Me.pnlSuitochoTekiyoInputSettei.Controls.Add(Me.optSuitochoTekiyoInputSettei0)
        Me.pnlSuitochoTekiyoInputSettei.Controls.Add(Me.optSuitochoTekiyoInputSettei1)
        Me.pnlSuitochoTekiyoInputSettei.Location = New System.Drawing.Point(16, 168)
        Me.pnlSuitochoTekiyoInputSettei.Name = "pnlSuitochoTekiyoInputSettei"
        Me.pnlSuitochoTekiyoInputSettei.Size = New System.Drawing.Size(392, 20)
        Me.pnlSuitochoTekiyoInputSettei.TabIndex = 7
        '
        'optSuitochoTekiyoInputSettei2
        '
        Me.optSuitochoTekiyoInputSettei2.Location = New System.Drawing.Point(288, 0)
        Me.optSuitochoTekiyoInputSettei2.Name = "optSuitochoTekiyoInputSettei2"
        Me.optSuitochoTekiyoInputSettei2.Size = New System.Drawing.Size(96, 20)
        Me.optSuitochoTekiyoInputSettei2.TabIndex = 4
        Me.optSuitochoTekiyoInputSettei2.Text = "ｽｷｯﾌﾟ項目"
        '
        'uclSuitochoTekiyoInputSettei
        '
        Me.uclSuitochoTekiyoInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclSuitochoTekiyoInputSettei.Name = "uclSuitochoTekiyoInputSettei"
        Me.uclSuitochoTekiyoInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclSuitochoTekiyoInputSettei.TabIndex = 1
        Me.uclSuitochoTekiyoInputSettei.TabStop = False
        Me.uclSuitochoTekiyoInputSettei.Text = "摘要"
        '
        'optSuitochoTekiyoInputSettei0
        '
        Me.optSuitochoTekiyoInputSettei0.Checked = True
        Me.optSuitochoTekiyoInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optSuitochoTekiyoInputSettei0.Name = "optSuitochoTekiyoInputSettei0"
        Me.optSuitochoTekiyoInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optSuitochoTekiyoInputSettei0.TabIndex = 2
        Me.optSuitochoTekiyoInputSettei0.TabStop = True
        Me.optSuitochoTekiyoInputSettei0.Text = "入力項目"
        '
        'optSuitochoTekiyoInputSettei1
        '
        Me.optSuitochoTekiyoInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optSuitochoTekiyoInputSettei1.Name = "optSuitochoTekiyoInputSettei1"
        Me.optSuitochoTekiyoInputSettei1.Size = New System.Drawing.Size(88, 20)
        Me.optSuitochoTekiyoInputSettei1.TabIndex = 3
        Me.optSuitochoTekiyoInputSettei1.Text = "固定ｺﾋﾟｰ"
        '
        'pnlSuitochoAiteBumonInputSettei
        '
        Me.pnlSuitochoAiteBumonInputSettei.Controls.Add(Me.uclSuitochoAiteBumonInputSettei)
        Me.pnlSuitochoAiteBumonInputSettei.Controls.Add(Me.optSuitochoAiteBumonInputSettei0)
        Me.pnlSuitochoAiteBumonInputSettei.Controls.Add(Me.optSuitochoAiteBumonInputSettei1)
        Me.pnlSuitochoAiteBumonInputSettei.Location = New System.Drawing.Point(16, 144)
        Me.pnlSuitochoAiteBumonInputSettei.Name = "pnlSuitochoAiteBumonInputSettei"
        Me.pnlSuitochoAiteBumonInputSettei.Size = New System.Drawing.Size(392, 20)
        Me.pnlSuitochoAiteBumonInputSettei.TabIndex = 6
        '
        'uclSuitochoAiteBumonInputSettei
        '
        Me.uclSuitochoAiteBumonInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclSuitochoAiteBumonInputSettei.Name = "uclSuitochoAiteBumonInputSettei"
        Me.uclSuitochoAiteBumonInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclSuitochoAiteBumonInputSettei.TabIndex = 1
        Me.uclSuitochoAiteBumonInputSettei.TabStop = False
        Me.uclSuitochoAiteBumonInputSettei.Text = "相手方部門"
        '
        'optSuitochoAiteBumonInputSettei0
        '
        Me.optSuitochoAiteBumonInputSettei0.Checked = True
        Me.optSuitochoAiteBumonInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optSuitochoAiteBumonInputSettei0.Name = "optSuitochoAiteBumonInputSettei0"
        Me.optSuitochoAiteBumonInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optSuitochoAiteBumonInputSettei0.TabIndex = 2
        Me.optSuitochoAiteBumonInputSettei0.TabStop = True
        Me.optSuitochoAiteBumonInputSettei0.Text = "入力項目"
        '
        'optSuitochoAiteBumonInputSettei1
        '
        Me.optSuitochoAiteBumonInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optSuitochoAiteBumonInputSettei1.Name = "optSuitochoAiteBumonInputSettei1"
        Me.optSuitochoAiteBumonInputSettei1.Size = New System.Drawing.Size(88, 20)
        Me.optSuitochoAiteBumonInputSettei1.TabIndex = 3
        Me.optSuitochoAiteBumonInputSettei1.Text = "固定ｺﾋﾟｰ"
        '
        'pnlSuitochoAiteHojoInputSettei
        '
        Me.pnlSuitochoAiteHojoInputSettei.Controls.Add(Me.uclSuitochoAiteHojoInputSettei)
        Me.pnlSuitochoAiteHojoInputSettei.Controls.Add(Me.optSuitochoAiteHojoInputSettei0)
        Me.pnlSuitochoAiteHojoInputSettei.Controls.Add(Me.optSuitochoAiteHojoInputSettei1)
        Me.pnlSuitochoAiteHojoInputSettei.Location = New System.Drawing.Point(16, 120)
        Me.pnlSuitochoAiteHojoInputSettei.Name = "pnlSuitochoAiteHojoInputSettei"
        Me.pnlSuitochoAiteHojoInputSettei.Size = New System.Drawing.Size(392, 20)
        Me.pnlSuitochoAiteHojoInputSettei.TabIndex = 5
        '
        'uclSuitochoAiteHojoInputSettei
        '
        Me.uclSuitochoAiteHojoInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclSuitochoAiteHojoInputSettei.Name = "uclSuitochoAiteHojoInputSettei"
        Me.uclSuitochoAiteHojoInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclSuitochoAiteHojoInputSettei.TabIndex = 1
        Me.uclSuitochoAiteHojoInputSettei.TabStop = False
        Me.uclSuitochoAiteHojoInputSettei.Text = "相手方補助"
        '
        'optSuitochoAiteHojoInputSettei0
        '
        Me.optSuitochoAiteHojoInputSettei0.Checked = True
        Me.optSuitochoAiteHojoInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optSuitochoAiteHojoInputSettei0.Name = "optSuitochoAiteHojoInputSettei0"
        Me.optSuitochoAiteHojoInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optSuitochoAiteHojoInputSettei0.TabIndex = 2
        Me.optSuitochoAiteHojoInputSettei0.TabStop = True
        Me.optSuitochoAiteHojoInputSettei0.Text = "入力項目"
        '
        'optSuitochoAiteHojoInputSettei1
        '
        Me.optSuitochoAiteHojoInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optSuitochoAiteHojoInputSettei1.Name = "optSuitochoAiteHojoInputSettei1"
        Me.optSuitochoAiteHojoInputSettei1.Size = New System.Drawing.Size(88, 20)
        Me.optSuitochoAiteHojoInputSettei1.TabIndex = 3
        Me.optSuitochoAiteHojoInputSettei1.Text = "固定ｺﾋﾟｰ"
        '
        'pnlSuitochoAiteKamokuInputSettei
        '
        Me.pnlSuitochoAiteKamokuInputSettei.Controls.Add(Me.uclSuitochoAiteKamokuInputSettei)
        Me.pnlSuitochoAiteKamokuInputSettei.Controls.Add(Me.optSuitochoAiteKamokuInputSettei0)
        Me.pnlSuitochoAiteKamokuInputSettei.Controls.Add(Me.optSuitochoAiteKamokuInputSettei1)
        Me.pnlSuitochoAiteKamokuInputSettei.Location = New System.Drawing.Point(16, 96)
        Me.pnlSuitochoAiteKamokuInputSettei.Name = "pnlSuitochoAiteKamokuInputSettei"
        Me.pnlSuitochoAiteKamokuInputSettei.Size = New System.Drawing.Size(392, 20)
        Me.pnlSuitochoAiteKamokuInputSettei.TabIndex = 4
        '
        'uclSuitochoAiteKamokuInputSettei
        '
        Me.uclSuitochoAiteKamokuInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclSuitochoAiteKamokuInputSettei.Name = "uclSuitochoAiteKamokuInputSettei"
        Me.uclSuitochoAiteKamokuInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclSuitochoAiteKamokuInputSettei.TabIndex = 1
        Me.uclSuitochoAiteKamokuInputSettei.TabStop = False
        Me.uclSuitochoAiteKamokuInputSettei.Text = "相手方科目"
        '
        'optSuitochoAiteKamokuInputSettei0
        '
        Me.optSuitochoAiteKamokuInputSettei0.Checked = True
        Me.optSuitochoAiteKamokuInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optSuitochoAiteKamokuInputSettei0.Name = "optSuitochoAiteKamokuInputSettei0"
        Me.optSuitochoAiteKamokuInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optSuitochoAiteKamokuInputSettei0.TabIndex = 2
        Me.optSuitochoAiteKamokuInputSettei0.TabStop = True
        Me.optSuitochoAiteKamokuInputSettei0.Text = "入力項目"
        '
        'optSuitochoAiteKamokuInputSettei1
        '
        Me.optSuitochoAiteKamokuInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optSuitochoAiteKamokuInputSettei1.Name = "optSuitochoAiteKamokuInputSettei1"
        Me.optSuitochoAiteKamokuInputSettei1.Size = New System.Drawing.Size(88, 20)
        Me.optSuitochoAiteKamokuInputSettei1.TabIndex = 3
        Me.optSuitochoAiteKamokuInputSettei1.Text = "固定ｺﾋﾟｰ"
        '
        'pnlSuitochoDayInputSettei
        '
        Me.pnlSuitochoDayInputSettei.Controls.Add(Me.uclSuitochoDayInputSettei)
        Me.pnlSuitochoDayInputSettei.Controls.Add(Me.optSuitochoDayInputSettei0)
        Me.pnlSuitochoDayInputSettei.Controls.Add(Me.optSuitochoDayInputSettei1)
        Me.pnlSuitochoDayInputSettei.Location = New System.Drawing.Point(16, 72)
        Me.pnlSuitochoDayInputSettei.Name = "pnlSuitochoDayInputSettei"
        Me.pnlSuitochoDayInputSettei.Size = New System.Drawing.Size(392, 20)
        Me.pnlSuitochoDayInputSettei.TabIndex = 3
        '
        'uclSuitochoDayInputSettei
        '
        Me.uclSuitochoDayInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclSuitochoDayInputSettei.Name = "uclSuitochoDayInputSettei"
        Me.uclSuitochoDayInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclSuitochoDayInputSettei.TabIndex = 1
        Me.uclSuitochoDayInputSettei.TabStop = False
        Me.uclSuitochoDayInputSettei.Text = "伝票日"
        '
        'optSuitochoDayInputSettei0
        '
        Me.optSuitochoDayInputSettei0.Checked = True
        Me.optSuitochoDayInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optSuitochoDayInputSettei0.Name = "optSuitochoDayInputSettei0"
        Me.optSuitochoDayInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optSuitochoDayInputSettei0.TabIndex = 2
        Me.optSuitochoDayInputSettei0.TabStop = True
        Me.optSuitochoDayInputSettei0.Text = "入力項目"
        '
        'optSuitochoDayInputSettei1
        '
        Me.optSuitochoDayInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optSuitochoDayInputSettei1.Name = "optSuitochoDayInputSettei1"
        Me.optSuitochoDayInputSettei1.Size = New System.Drawing.Size(88, 20)
        Me.optSuitochoDayInputSettei1.TabIndex = 3
        Me.optSuitochoDayInputSettei1.Text = "固定ｺﾋﾟｰ"
        '
        'pnlSuitochoMonthInputSettei
        '
        Me.pnlSuitochoMonthInputSettei.Controls.Add(Me.uclSuitochoMonthInputSettei)
        Me.pnlSuitochoMonthInputSettei.Controls.Add(Me.optSuitochoMonthInputSettei0)
        Me.pnlSuitochoMonthInputSettei.Controls.Add(Me.optSuitochoMonthInputSettei1)
        Me.pnlSuitochoMonthInputSettei.Location = New System.Drawing.Point(16, 48)
        Me.pnlSuitochoMonthInputSettei.Name = "pnlSuitochoMonthInputSettei"
        Me.pnlSuitochoMonthInputSettei.Size = New System.Drawing.Size(392, 20)
        Me.pnlSuitochoMonthInputSettei.TabIndex = 2
        '
        'uclSuitochoMonthInputSettei
        '
        Me.uclSuitochoMonthInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclSuitochoMonthInputSettei.Name = "uclSuitochoMonthInputSettei"
        Me.uclSuitochoMonthInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclSuitochoMonthInputSettei.TabIndex = 1
        Me.uclSuitochoMonthInputSettei.TabStop = False
        Me.uclSuitochoMonthInputSettei.Text = "伝票月"
        '
        'optSuitochoMonthInputSettei0
        '
        Me.optSuitochoMonthInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optSuitochoMonthInputSettei0.Name = "optSuitochoMonthInputSettei0"
        Me.optSuitochoMonthInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optSuitochoMonthInputSettei0.TabIndex = 2
        Me.optSuitochoMonthInputSettei0.Text = "入力項目"
        '
        'optSuitochoMonthInputSettei1
        '
        Me.optSuitochoMonthInputSettei1.Checked = True
        Me.optSuitochoMonthInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optSuitochoMonthInputSettei1.Name = "optSuitochoMonthInputSettei1"
        Me.optSuitochoMonthInputSettei1.Size = New System.Drawing.Size(88, 20)
        Me.optSuitochoMonthInputSettei1.TabIndex = 3
        Me.optSuitochoMonthInputSettei1.TabStop = True
        Me.optSuitochoMonthInputSettei1.Text = "固定ｺﾋﾟｰ"
        '
        'pnlSuitochoDenpyoNumberInputSettei
        '
        Me.pnlSuitochoDenpyoNumberInputSettei.Controls.Add(Me.uclSuitochoDenpyoNumberInputSettei)
        Me.pnlSuitochoDenpyoNumberInputSettei.Controls.Add(Me.optSuitochoDenpyoNumberInputSettei0)
        Me.pnlSuitochoDenpyoNumberInputSettei.Controls.Add(Me.optSuitochoDenpyoNumberInputSettei1)
        Me.pnlSuitochoDenpyoNumberInputSettei.Location = New System.Drawing.Point(16, 24)
        Me.pnlSuitochoDenpyoNumberInputSettei.Name = "pnlSuitochoDenpyoNumberInputSettei"
        Me.pnlSuitochoDenpyoNumberInputSettei.Size = New System.Drawing.Size(392, 20)
        Me.pnlSuitochoDenpyoNumberInputSettei.TabIndex = 1
        '
        'uclSuitochoDenpyoNumberInputSettei
        '
        Me.uclSuitochoDenpyoNumberInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclSuitochoDenpyoNumberInputSettei.Name = "uclSuitochoDenpyoNumberInputSettei"
        Me.uclSuitochoDenpyoNumberInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclSuitochoDenpyoNumberInputSettei.TabIndex = 1
        Me.uclSuitochoDenpyoNumberInputSettei.TabStop = False
        Me.uclSuitochoDenpyoNumberInputSettei.Text = "伝票番号"
        '
        'optSuitochoDenpyoNumberInputSettei0
        '
        Me.optSuitochoDenpyoNumberInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optSuitochoDenpyoNumberInputSettei0.Name = "optSuitochoDenpyoNumberInputSettei0"
        Me.optSuitochoDenpyoNumberInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optSuitochoDenpyoNumberInputSettei0.TabIndex = 2
        Me.optSuitochoDenpyoNumberInputSettei0.Text = "手入力"
        '
        'optSuitochoDenpyoNumberInputSettei1
        '
        Me.optSuitochoDenpyoNumberInputSettei1.Checked = True
        Me.optSuitochoDenpyoNumberInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optSuitochoDenpyoNumberInputSettei1.Name = "optSuitochoDenpyoNumberInputSettei1"
        Me.optSuitochoDenpyoNumberInputSettei1.Size = New System.Drawing.Size(88, 20)
        Me.optSuitochoDenpyoNumberInputSettei1.TabIndex = 3
        Me.optSuitochoDenpyoNumberInputSettei1.TabStop = True
        Me.optSuitochoDenpyoNumberInputSettei1.Text = "自動採番"
        '
        'gpbShienInfo
        '
        Me.gpbShienInfo.Controls.Add(Me.pnlSuitochoKakuninMarkInputSettei)
        Me.gpbShienInfo.Controls.Add(Me.pnlSuitochoFusenInputSettei)
        Me.gpbShienInfo.Controls.Add(Me.pnlSuitochoKakuchoTekiyoInputSettei)
        Me.gpbShienInfo.Controls.Add(Me.pnlSuitochoNaibuTorihikiInputSettei)
        Me.gpbShienInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance27.ForeColor = System.Drawing.Color.Blue
        Me.gpbShienInfo.HeaderAppearance = Appearance27
        Me.gpbShienInfo.Location = New System.Drawing.Point(508, 48)
        Me.gpbShienInfo.Name = "gpbShienInfo"
        Me.gpbShienInfo.Size = New System.Drawing.Size(356, 128)
        Me.gpbShienInfo.TabIndex = 3
        Me.gpbShienInfo.Text = "支援情報"
        '
        'pnlSuitochoKakuninMarkInputSettei
        '
        Me.pnlSuitochoKakuninMarkInputSettei.Controls.Add(Me.uclSuitochoKakuninMarkInputSettei)
        Me.pnlSuitochoKakuninMarkInputSettei.Controls.Add(Me.optSuitochoKakuninMarkInputSettei0)
        Me.pnlSuitochoKakuninMarkInputSettei.Controls.Add(Me.optSuitochoKakuninMarkInputSettei1)
        Me.pnlSuitochoKakuninMarkInputSettei.Location = New System.Drawing.Point(16, 96)
        Me.pnlSuitochoKakuninMarkInputSettei.Name = "pnlSuitochoKakuninMarkInputSettei"
        Me.pnlSuitochoKakuninMarkInputSettei.Size = New System.Drawing.Size(328, 20)
        Me.pnlSuitochoKakuninMarkInputSettei.TabIndex = 4
        '
        'uclSuitochoKakuninMarkInputSettei
        '
        Me.uclSuitochoKakuninMarkInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclSuitochoKakuninMarkInputSettei.Name = "uclSuitochoKakuninMarkInputSettei"
        Me.uclSuitochoKakuninMarkInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclSuitochoKakuninMarkInputSettei.TabIndex = 1
        Me.uclSuitochoKakuninMarkInputSettei.TabStop = False
        Me.uclSuitochoKakuninMarkInputSettei.Text = "確認ﾏｰｸ"
        '
        'optSuitochoKakuninMarkInputSettei0
        '
        Me.optSuitochoKakuninMarkInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optSuitochoKakuninMarkInputSettei0.Name = "optSuitochoKakuninMarkInputSettei0"
        Me.optSuitochoKakuninMarkInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optSuitochoKakuninMarkInputSettei0.TabIndex = 2
        Me.optSuitochoKakuninMarkInputSettei0.Text = "入力項目"
        '
        'optSuitochoKakuninMarkInputSettei1
        '
        Me.optSuitochoKakuninMarkInputSettei1.Checked = True
        Me.optSuitochoKakuninMarkInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optSuitochoKakuninMarkInputSettei1.Name = "optSuitochoKakuninMarkInputSettei1"
        Me.optSuitochoKakuninMarkInputSettei1.Size = New System.Drawing.Size(96, 20)
        Me.optSuitochoKakuninMarkInputSettei1.TabIndex = 3
        Me.optSuitochoKakuninMarkInputSettei1.TabStop = True
        Me.optSuitochoKakuninMarkInputSettei1.Text = "ｽｷｯﾌﾟ項目"
        '
        'pnlSuitochoFusenInputSettei
        '
        Me.pnlSuitochoFusenInputSettei.Controls.Add(Me.uclSuitochoFusenInputSettei)
        Me.pnlSuitochoFusenInputSettei.Controls.Add(Me.optSuitochoFusenInputSettei0)
        Me.pnlSuitochoFusenInputSettei.Controls.Add(Me.optSuitochoFusenInputSettei1)
        Me.pnlSuitochoFusenInputSettei.Location = New System.Drawing.Point(16, 72)
        Me.pnlSuitochoFusenInputSettei.Name = "pnlSuitochoFusenInputSettei"
        Me.pnlSuitochoFusenInputSettei.Size = New System.Drawing.Size(328, 20)
        Me.pnlSuitochoFusenInputSettei.TabIndex = 3
        '
        'uclSuitochoFusenInputSettei
        '
        Me.uclSuitochoFusenInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclSuitochoFusenInputSettei.Name = "uclSuitochoFusenInputSettei"
        Me.uclSuitochoFusenInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclSuitochoFusenInputSettei.TabIndex = 1
        Me.uclSuitochoFusenInputSettei.TabStop = False
        Me.uclSuitochoFusenInputSettei.Text = "付箋紙"
        '
        'optSuitochoFusenInputSettei0
        '
        Me.optSuitochoFusenInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optSuitochoFusenInputSettei0.Name = "optSuitochoFusenInputSettei0"
        Me.optSuitochoFusenInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optSuitochoFusenInputSettei0.TabIndex = 2
        Me.optSuitochoFusenInputSettei0.Text = "入力項目"
        '
        'optSuitochoFusenInputSettei1
        '
        Me.optSuitochoFusenInputSettei1.Checked = True
        Me.optSuitochoFusenInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optSuitochoFusenInputSettei1.Name = "optSuitochoFusenInputSettei1"
        Me.optSuitochoFusenInputSettei1.Size = New System.Drawing.Size(96, 20)
        Me.optSuitochoFusenInputSettei1.TabIndex = 3
        Me.optSuitochoFusenInputSettei1.TabStop = True
        Me.optSuitochoFusenInputSettei1.Text = "ｽｷｯﾌﾟ項目"
        '
        'pnlSuitochoKakuchoTekiyoInputSettei
        '
        Me.pnlSuitochoKakuchoTekiyoInputSettei.Controls.Add(Me.uclSuitochoKakuchoTekiyoInputSettei)
        Me.pnlSuitochoKakuchoTekiyoInputSettei.Controls.Add(Me.optSuitochoKakuchoTekiyoInputSettei0)
        Me.pnlSuitochoKakuchoTekiyoInputSettei.Controls.Add(Me.optSuitochoKakuchoTekiyoInputSettei1)
        Me.pnlSuitochoKakuchoTekiyoInputSettei.Location = New System.Drawing.Point(16, 48)
        Me.pnlSuitochoKakuchoTekiyoInputSettei.Name = "pnlSuitochoKakuchoTekiyoInputSettei"
        Me.pnlSuitochoKakuchoTekiyoInputSettei.Size = New System.Drawing.Size(328, 20)
        Me.pnlSuitochoKakuchoTekiyoInputSettei.TabIndex = 2
        '
        'uclSuitochoKakuchoTekiyoInputSettei
        '
        Me.uclSuitochoKakuchoTekiyoInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclSuitochoKakuchoTekiyoInputSettei.Name = "uclSuitochoKakuchoTekiyoInputSettei"
        Me.uclSuitochoKakuchoTekiyoInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclSuitochoKakuchoTekiyoInputSettei.TabIndex = 1
        Me.uclSuitochoKakuchoTekiyoInputSettei.TabStop = False
        Me.uclSuitochoKakuchoTekiyoInputSettei.Text = "拡張摘要"
        '
        'optSuitochoKakuchoTekiyoInputSettei0
        '
        Me.optSuitochoKakuchoTekiyoInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optSuitochoKakuchoTekiyoInputSettei0.Name = "optSuitochoKakuchoTekiyoInputSettei0"
        Me.optSuitochoKakuchoTekiyoInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optSuitochoKakuchoTekiyoInputSettei0.TabIndex = 2
        Me.optSuitochoKakuchoTekiyoInputSettei0.Text = "入力する"
        '
        'optSuitochoKakuchoTekiyoInputSettei1
        '
        Me.optSuitochoKakuchoTekiyoInputSettei1.Checked = True
        Me.optSuitochoKakuchoTekiyoInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optSuitochoKakuchoTekiyoInputSettei1.Name = "optSuitochoKakuchoTekiyoInputSettei1"
        Me.optSuitochoKakuchoTekiyoInputSettei1.Size = New System.Drawing.Size(96, 20)
        Me.optSuitochoKakuchoTekiyoInputSettei1.TabIndex = 3
        Me.optSuitochoKakuchoTekiyoInputSettei1.TabStop = True
        Me.optSuitochoKakuchoTekiyoInputSettei1.Text = "入力しない"
        '
        'pnlSuitochoNaibuTorihikiInputSettei
        '
        Me.pnlSuitochoNaibuTorihikiInputSettei.Controls.Add(Me.uclSuitochoNaibuTorihikiInputSettei)
        Me.pnlSuitochoNaibuTorihikiInputSettei.Controls.Add(Me.optSuitochoNaibuTorihikiInputSettei0)
        Me.pnlSuitochoNaibuTorihikiInputSettei.Controls.Add(Me.optSuitochoNaibuTorihikiInputSettei1)
        Me.pnlSuitochoNaibuTorihikiInputSettei.Location = New System.Drawing.Point(16, 24)
        Me.pnlSuitochoNaibuTorihikiInputSettei.Name = "pnlSuitochoNaibuTorihikiInputSettei"
        Me.pnlSuitochoNaibuTorihikiInputSettei.Size = New System.Drawing.Size(328, 20)
        Me.pnlSuitochoNaibuTorihikiInputSettei.TabIndex = 1
        '
        'uclSuitochoNaibuTorihikiInputSettei
        '
        Me.uclSuitochoNaibuTorihikiInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclSuitochoNaibuTorihikiInputSettei.Name = "uclSuitochoNaibuTorihikiInputSettei"
        Me.uclSuitochoNaibuTorihikiInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclSuitochoNaibuTorihikiInputSettei.TabIndex = 1
        Me.uclSuitochoNaibuTorihikiInputSettei.TabStop = False
        Me.uclSuitochoNaibuTorihikiInputSettei.Text = "内部取引"
        '
        'optSuitochoNaibuTorihikiInputSettei0
        '
        Me.optSuitochoNaibuTorihikiInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optSuitochoNaibuTorihikiInputSettei0.Name = "optSuitochoNaibuTorihikiInputSettei0"
        Me.optSuitochoNaibuTorihikiInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optSuitochoNaibuTorihikiInputSettei0.TabIndex = 2
        Me.optSuitochoNaibuTorihikiInputSettei0.Text = "入力項目"
        '
        'optSuitochoNaibuTorihikiInputSettei1
        '
        Me.optSuitochoNaibuTorihikiInputSettei1.Checked = True
        Me.optSuitochoNaibuTorihikiInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optSuitochoNaibuTorihikiInputSettei1.Name = "optSuitochoNaibuTorihikiInputSettei1"
        Me.optSuitochoNaibuTorihikiInputSettei1.Size = New System.Drawing.Size(96, 20)
        Me.optSuitochoNaibuTorihikiInputSettei1.TabIndex = 3
        Me.optSuitochoNaibuTorihikiInputSettei1.TabStop = True
        Me.optSuitochoNaibuTorihikiInputSettei1.Text = "ｽｷｯﾌﾟ項目"
        '
        'gpbAiteSyohizeiKbn
        '
        Me.gpbAiteSyohizeiKbn.Controls.Add(Me.pnlSuitochoAiteSeikyuKbnInputSettei)
        Me.gpbAiteSyohizeiKbn.Controls.Add(Me.pnlSuitochoAiteZeiritsuKbnInputSettei)
        Me.gpbAiteSyohizeiKbn.Controls.Add(Me.pnlSuitochoAiteKazeiKbnInputSettei)
        Me.gpbAiteSyohizeiKbn.Controls.Add(Me.pnlSuitochoAiteInputKbnInputSettei)
        Me.gpbAiteSyohizeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance118.ForeColor = System.Drawing.Color.Blue
        Me.gpbAiteSyohizeiKbn.HeaderAppearance = Appearance118
        Me.gpbAiteSyohizeiKbn.Location = New System.Drawing.Point(16, 264)
        Me.gpbAiteSyohizeiKbn.Name = "gpbAiteSyohizeiKbn"
        Me.gpbAiteSyohizeiKbn.Size = New System.Drawing.Size(432, 128)
        Me.gpbAiteSyohizeiKbn.TabIndex = 2
        Me.gpbAiteSyohizeiKbn.Text = "相手方消費税区分"
        '
        'pnlSuitochoAiteSeikyuKbnInputSettei
        '
        Me.pnlSuitochoAiteSeikyuKbnInputSettei.Controls.Add(Me.uclSuitochoAiteSeikyuKbnInputSettei)
        Me.pnlSuitochoAiteSeikyuKbnInputSettei.Controls.Add(Me.optSuitochoAiteSeikyuKbnInputSettei0)
        Me.pnlSuitochoAiteSeikyuKbnInputSettei.Controls.Add(Me.optSuitochoAiteSeikyuKbnInputSettei1)
        Me.pnlSuitochoAiteSeikyuKbnInputSettei.Location = New System.Drawing.Point(16, 96)
        Me.pnlSuitochoAiteSeikyuKbnInputSettei.Name = "pnlSuitochoAiteSeikyuKbnInputSettei"
        Me.pnlSuitochoAiteSeikyuKbnInputSettei.Size = New System.Drawing.Size(392, 20)
        Me.pnlSuitochoAiteSeikyuKbnInputSettei.TabIndex = 4
        '
        'uclSuitochoAiteSeikyuKbnInputSettei
        '
        Me.uclSuitochoAiteSeikyuKbnInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclSuitochoAiteSeikyuKbnInputSettei.Name = "uclSuitochoAiteSeikyuKbnInputSettei"
        Me.uclSuitochoAiteSeikyuKbnInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclSuitochoAiteSeikyuKbnInputSettei.TabIndex = 1
        Me.uclSuitochoAiteSeikyuKbnInputSettei.TabStop = False
        Me.uclSuitochoAiteSeikyuKbnInputSettei.Text = "請求区分"
        '
        'optSuitochoAiteSeikyuKbnInputSettei0
        '
        Me.optSuitochoAiteSeikyuKbnInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optSuitochoAiteSeikyuKbnInputSettei0.Name = "optSuitochoAiteSeikyuKbnInputSettei0"
        Me.optSuitochoAiteSeikyuKbnInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optSuitochoAiteSeikyuKbnInputSettei0.TabIndex = 2
        Me.optSuitochoAiteSeikyuKbnInputSettei0.Text = "入力項目"
        '
        'optSuitochoAiteSeikyuKbnInputSettei1
        '
        Me.optSuitochoAiteSeikyuKbnInputSettei1.Checked = True
        Me.optSuitochoAiteSeikyuKbnInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optSuitochoAiteSeikyuKbnInputSettei1.Name = "optSuitochoAiteSeikyuKbnInputSettei1"
        Me.optSuitochoAiteSeikyuKbnInputSettei1.Size = New System.Drawing.Size(96, 20)
        Me.optSuitochoAiteSeikyuKbnInputSettei1.TabIndex = 3
        Me.optSuitochoAiteSeikyuKbnInputSettei1.TabStop = True
        Me.optSuitochoAiteSeikyuKbnInputSettei1.Text = "ｽｷｯﾌﾟ項目"
        '
        'pnlSuitochoAiteZeiritsuKbnInputSettei
        '
        Me.pnlSuitochoAiteZeiritsuKbnInputSettei.Controls.Add(Me.uclSuitochoAiteZeiritsuKbnInputSettei)
        Me.pnlSuitochoAiteZeiritsuKbnInputSettei.Controls.Add(Me.optSuitochoAiteZeiritsuKbnInputSettei0)
        Me.pnlSuitochoAiteZeiritsuKbnInputSettei.Controls.Add(Me.optSuitochoAiteZeiritsuKbnInputSettei1)
        Me.pnlSuitochoAiteZeiritsuKbnInputSettei.Location = New System.Drawing.Point(16, 48)
        Me.pnlSuitochoAiteZeiritsuKbnInputSettei.Name = "pnlSuitochoAiteZeiritsuKbnInputSettei"
        Me.pnlSuitochoAiteZeiritsuKbnInputSettei.Size = New System.Drawing.Size(392, 20)
        Me.pnlSuitochoAiteZeiritsuKbnInputSettei.TabIndex = 2
        '
        'uclSuitochoAiteZeiritsuKbnInputSettei
        '
        Me.uclSuitochoAiteZeiritsuKbnInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclSuitochoAiteZeiritsuKbnInputSettei.Name = "uclSuitochoAiteZeiritsuKbnInputSettei"
        Me.uclSuitochoAiteZeiritsuKbnInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclSuitochoAiteZeiritsuKbnInputSettei.TabIndex = 1
        Me.uclSuitochoAiteZeiritsuKbnInputSettei.TabStop = False
        Me.uclSuitochoAiteZeiritsuKbnInputSettei.Text = "税率区分"
        '
        'optSuitochoAiteZeiritsuKbnInputSettei0
        '
        Me.optSuitochoAiteZeiritsuKbnInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optSuitochoAiteZeiritsuKbnInputSettei0.Name = "optSuitochoAiteZeiritsuKbnInputSettei0"
        Me.optSuitochoAiteZeiritsuKbnInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optSuitochoAiteZeiritsuKbnInputSettei0.TabIndex = 2
        Me.optSuitochoAiteZeiritsuKbnInputSettei0.Text = "入力項目"
        '
        'optSuitochoAiteZeiritsuKbnInputSettei1
        '
        Me.optSuitochoAiteZeiritsuKbnInputSettei1.Checked = True
        Me.optSuitochoAiteZeiritsuKbnInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optSuitochoAiteZeiritsuKbnInputSettei1.Name = "optSuitochoAiteZeiritsuKbnInputSettei1"
        Me.optSuitochoAiteZeiritsuKbnInputSettei1.Size = New System.Drawing.Size(96, 20)
        Me.optSuitochoAiteZeiritsuKbnInputSettei1.TabIndex = 3
        Me.optSuitochoAiteZeiritsuKbnInputSettei1.TabStop = True
        Me.optSuitochoAiteZeiritsuKbnInputSettei1.Text = "ｽｷｯﾌﾟ項目"
        '
        'pnlSuitochoAiteKazeiKbnInputSettei
        '
        Me.pnlSuitochoAiteKazeiKbnInputSettei.Controls.Add(Me.uclSuitochoAiteKazeiKbnInputSettei)
        Me.pnlSuitochoAiteKazeiKbnInputSettei.Controls.Add(Me.optSuitochoAiteKazeiKbnInputSettei0)
        Me.pnlSuitochoAiteKazeiKbnInputSettei.Controls.Add(Me.optSuitochoAiteKazeiKbnInputSettei1)
        Me.pnlSuitochoAiteKazeiKbnInputSettei.Location = New System.Drawing.Point(16, 72)
        Me.pnlSuitochoAiteKazeiKbnInputSettei.Name = "pnlSuitochoAiteKazeiKbnInputSettei"
        Me.pnlSuitochoAiteKazeiKbnInputSettei.Size = New System.Drawing.Size(392, 20)
        Me.pnlSuitochoAiteKazeiKbnInputSettei.TabIndex = 3
        '
        'uclSuitochoAiteKazeiKbnInputSettei
        '
        Me.uclSuitochoAiteKazeiKbnInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclSuitochoAiteKazeiKbnInputSettei.Name = "uclSuitochoAiteKazeiKbnInputSettei"
        Me.uclSuitochoAiteKazeiKbnInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclSuitochoAiteKazeiKbnInputSettei.TabIndex = 1
        Me.uclSuitochoAiteKazeiKbnInputSettei.TabStop = False
        Me.uclSuitochoAiteKazeiKbnInputSettei.Text = "課税区分"
        '
        'optSuitochoAiteKazeiKbnInputSettei0
        '
        Me.optSuitochoAiteKazeiKbnInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optSuitochoAiteKazeiKbnInputSettei0.Name = "optSuitochoAiteKazeiKbnInputSettei0"
        Me.optSuitochoAiteKazeiKbnInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optSuitochoAiteKazeiKbnInputSettei0.TabIndex = 2
        Me.optSuitochoAiteKazeiKbnInputSettei0.Text = "入力項目"
        '
        'optSuitochoAiteKazeiKbnInputSettei1
        '
        Me.optSuitochoAiteKazeiKbnInputSettei1.Checked = True
        Me.optSuitochoAiteKazeiKbnInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optSuitochoAiteKazeiKbnInputSettei1.Name = "optSuitochoAiteKazeiKbnInputSettei1"
        Me.optSuitochoAiteKazeiKbnInputSettei1.Size = New System.Drawing.Size(96, 20)
        Me.optSuitochoAiteKazeiKbnInputSettei1.TabIndex = 3
        Me.optSuitochoAiteKazeiKbnInputSettei1.TabStop = True
        Me.optSuitochoAiteKazeiKbnInputSettei1.Text = "ｽｷｯﾌﾟ項目"
        '
        'pnlSuitochoAiteInputKbnInputSettei
        '
        Me.pnlSuitochoAiteInputKbnInputSettei.Controls.Add(Me.uclSuitochoAiteInputKbnInputSettei)
        Me.pnlSuitochoAiteInputKbnInputSettei.Controls.Add(Me.optSuitochoAiteInputKbnInputSettei0)
        Me.pnlSuitochoAiteInputKbnInputSettei.Controls.Add(Me.optSuitochoAiteInputKbnInputSettei1)
        Me.pnlSuitochoAiteInputKbnInputSettei.Location = New System.Drawing.Point(16, 24)
        Me.pnlSuitochoAiteInputKbnInputSettei.Name = "pnlSuitochoAiteInputKbnInputSettei"
        Me.pnlSuitochoAiteInputKbnInputSettei.Size = New System.Drawing.Size(392, 20)
        Me.pnlSuitochoAiteInputKbnInputSettei.TabIndex = 1
        '
        'uclSuitochoAiteInputKbnInputSettei
        '
        Me.uclSuitochoAiteInputKbnInputSettei.Location = New System.Drawing.Point(0, 0)
        Me.uclSuitochoAiteInputKbnInputSettei.Name = "uclSuitochoAiteInputKbnInputSettei"
        Me.uclSuitochoAiteInputKbnInputSettei.Size = New System.Drawing.Size(88, 20)
        Me.uclSuitochoAiteInputKbnInputSettei.TabIndex = 1
        Me.uclSuitochoAiteInputKbnInputSettei.TabStop = False
        Me.uclSuitochoAiteInputKbnInputSettei.Text = "入力区分"
        '
        'optSuitochoAiteInputKbnInputSettei0
        '
        Me.optSuitochoAiteInputKbnInputSettei0.Location = New System.Drawing.Point(96, 0)
        Me.optSuitochoAiteInputKbnInputSettei0.Name = "optSuitochoAiteInputKbnInputSettei0"
        Me.optSuitochoAiteInputKbnInputSettei0.Size = New System.Drawing.Size(88, 20)
        Me.optSuitochoAiteInputKbnInputSettei0.TabIndex = 2
        Me.optSuitochoAiteInputKbnInputSettei0.Text = "入力項目"
        '
        'optSuitochoAiteInputKbnInputSettei1
        '
        Me.optSuitochoAiteInputKbnInputSettei1.Checked = True
        Me.optSuitochoAiteInputKbnInputSettei1.Location = New System.Drawing.Point(192, 0)
        Me.optSuitochoAiteInputKbnInputSettei1.Name = "optSuitochoAiteInputKbnInputSettei1"
        Me.optSuitochoAiteInputKbnInputSettei1.Size = New System.Drawing.Size(96, 20)
        Me.optSuitochoAiteInputKbnInputSettei1.TabIndex = 3
        Me.optSuitochoAiteInputKbnInputSettei1.TabStop = True
        Me.optSuitochoAiteInputKbnInputSettei1.Text = "ｽｷｯﾌﾟ項目"
        '
        'btnClear
        '
        Me.btnClear.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnClear.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.btnClear.Location = New System.Drawing.Point(888, 56)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(112, 32)
        Me.btnClear.TabIndex = 32
        Me.btnClear.Text = "初期値へ戻す"
        Me.btnClear.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'pnlShiwakeDenpyoInputImage
        '
        Me.pnlShiwakeDenpyoInputImage.BackColor = System.Drawing.SystemColors.Control
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblShohizeigaku)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblShohizei)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblAdditionalInfoInput)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.linAite)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblAdditionalInfo)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblInputZandaka)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblInputShutsuKin)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblInputNyuKin)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblInputKakuninMark)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblInputFusen)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblInputKakuchoTekiyo)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblInputTekiyo)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblInputAiteSeikyuKbn)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblInputAiteKazeiKbn)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblInputAiteZeiritsuKbn)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblInputAiteInputKbn)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblInputAiteHojoHyojiName)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblInputAiteKamokuHyojiName)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblInputAiteBumonCode)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblInputAiteHojoCode)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblInputAiteKamokuCode)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblInputKessanKbn)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblInputDeleteKbn)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblInputNaibuTorihikiKbn)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblInputDenpyoDateDay)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblInputDenpyoDateMonth)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblInputDenpyoNumber)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblZandaka)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblShutsuKin)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblNyuKin)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblNaibuTorihikiKbn)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.linBox)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblDenpyoNumber)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblAite)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblDenpyoDateDay)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblAiteInputKbn)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblAiteBumon)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblTekiyo)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblDenpyoDateMonth)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblAiteSeikyuKbn)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblAiteKazeiKbn)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblAiteZeiritsuKbn)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblKakuchoTekiyo)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblFusen)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblKakuninMark)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblDeleteKbn)
        Me.pnlShiwakeDenpyoInputImage.Controls.Add(Me.lblKessanKbn)
        Me.pnlShiwakeDenpyoInputImage.Location = New System.Drawing.Point(8, 432)
        Me.pnlShiwakeDenpyoInputImage.Name = "pnlShiwakeDenpyoInputImage"
        Me.pnlShiwakeDenpyoInputImage.Size = New System.Drawing.Size(1000, 117)
        Me.pnlShiwakeDenpyoInputImage.TabIndex = 5
        '
        'lblShohizeigaku
        '
        Appearance112.BackColor = System.Drawing.Color.Lavender
        Me.lblShohizeigaku.Appearance = Appearance112
        Me.lblShohizeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShohizeigaku.ImageTransparentColor = System.Drawing.Color.Lavender
        Me.lblShohizeigaku.Location = New System.Drawing.Point(622, 94)
        Me.lblShohizeigaku.Name = "lblShohizeigaku"
        Me.lblShohizeigaku.Size = New System.Drawing.Size(231, 23)
        Me.lblShohizeigaku.TabIndex = 105
        '
        'lblShohizei
        '
        Appearance61.ForeColor = System.Drawing.Color.White
        Appearance61.TextHAlignAsString = "Center"
        Appearance61.TextVAlignAsString = "Middle"
        Me.lblShohizei.Appearance = Appearance61
        Me.lblShohizei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblShohizei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShohizei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShohizei.Location = New System.Drawing.Point(622, 28)
        Me.lblShohizei.Name = "lblShohizei"
        Me.lblShohizei.Size = New System.Drawing.Size(231, 23)
        Me.lblShohizei.TabIndex = 105
        Me.lblShohizei.Text = "相手方　消費税額"
        '
        'lblAdditionalInfoInput
        '
        Appearance77.BackColor = System.Drawing.SystemColors.Control
        Appearance77.BackColorDisabled = System.Drawing.SystemColors.Control
        Appearance77.ForeColor = System.Drawing.Color.White
        Appearance77.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Appearance77.TextHAlignAsString = "Center"
        Appearance77.TextVAlignAsString = "Middle"
        Me.lblAdditionalInfoInput.Appearance = Appearance77
        Me.lblAdditionalInfoInput.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAdditionalInfoInput.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAdditionalInfoInput.Location = New System.Drawing.Point(451, 94)
        Me.lblAdditionalInfoInput.Name = "lblAdditionalInfoInput"
        Me.lblAdditionalInfoInput.Size = New System.Drawing.Size(84, 23)
        Me.lblAdditionalInfoInput.TabIndex = 95
        '
        'linAite
        '
        Me.linAite.LineStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Me.linAite.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.linAite.Location = New System.Drawing.Point(157, 50)
        Me.linAite.Name = "linAite"
        Me.linAite.Size = New System.Drawing.Size(1, 45)
        Me.linAite.TabIndex = 104
        Me.linAite.TabStop = False
        '
        'lblAdditionalInfo
        '
        Appearance59.ForeColor = System.Drawing.Color.White
        Appearance59.TextHAlignAsString = "Center"
        Appearance59.TextVAlignAsString = "Middle"
        Me.lblAdditionalInfo.Appearance = Appearance59
        Me.lblAdditionalInfo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAdditionalInfo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAdditionalInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAdditionalInfo.Location = New System.Drawing.Point(451, 28)
        Me.lblAdditionalInfo.Name = "lblAdditionalInfo"
        Me.lblAdditionalInfo.Size = New System.Drawing.Size(84, 23)
        Me.lblAdditionalInfo.TabIndex = 94
        Me.lblAdditionalInfo.Text = "付加情報"
        '
        'lblInputZandaka
        '
        Appearance26.ForeColor = System.Drawing.Color.White
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblInputZandaka.Appearance = Appearance26
        Me.lblInputZandaka.BackColorInternal = System.Drawing.SystemColors.Window
        Me.lblInputZandaka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputZandaka.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputZandaka.Location = New System.Drawing.Point(852, 50)
        Me.lblInputZandaka.Name = "lblInputZandaka"
        Me.lblInputZandaka.Size = New System.Drawing.Size(148, 67)
        Me.lblInputZandaka.TabIndex = 103
        '
        'lblInputShutsuKin
        '
        Appearance68.ForeColor = System.Drawing.Color.White
        Appearance68.TextHAlignAsString = "Center"
        Appearance68.TextVAlignAsString = "Middle"
        Me.lblInputShutsuKin.Appearance = Appearance68
        Me.lblInputShutsuKin.BackColorInternal = System.Drawing.SystemColors.Window
        Me.lblInputShutsuKin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputShutsuKin.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputShutsuKin.Location = New System.Drawing.Point(737, 50)
        Me.lblInputShutsuKin.Name = "lblInputShutsuKin"
        Me.lblInputShutsuKin.Size = New System.Drawing.Size(116, 45)
        Me.lblInputShutsuKin.TabIndex = 102
        '
        'lblInputNyuKin
        '
        Appearance31.ForeColor = System.Drawing.Color.White
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblInputNyuKin.Appearance = Appearance31
        Me.lblInputNyuKin.BackColorInternal = System.Drawing.SystemColors.Window
        Me.lblInputNyuKin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputNyuKin.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputNyuKin.Location = New System.Drawing.Point(622, 50)
        Me.lblInputNyuKin.Name = "lblInputNyuKin"
        Me.lblInputNyuKin.Size = New System.Drawing.Size(116, 45)
        Me.lblInputNyuKin.TabIndex = 101
        '
        'lblInputKakuninMark
        '
        Appearance113.ForeColor = System.Drawing.Color.White
        Appearance113.TextHAlignAsString = "Center"
        Appearance113.TextVAlignAsString = "Middle"
        Me.lblInputKakuninMark.Appearance = Appearance113
        Me.lblInputKakuninMark.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.lblInputKakuninMark.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKakuninMark.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKakuninMark.Location = New System.Drawing.Point(573, 94)
        Me.lblInputKakuninMark.Name = "lblInputKakuninMark"
        Me.lblInputKakuninMark.Size = New System.Drawing.Size(50, 23)
        Me.lblInputKakuninMark.TabIndex = 100
        '
        'lblInputFusen
        '
        Appearance42.ForeColor = System.Drawing.Color.White
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblInputFusen.Appearance = Appearance42
        Me.lblInputFusen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.lblInputFusen.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputFusen.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputFusen.Location = New System.Drawing.Point(534, 94)
        Me.lblInputFusen.Name = "lblInputFusen"
        Me.lblInputFusen.Size = New System.Drawing.Size(40, 23)
        Me.lblInputFusen.TabIndex = 99
        '
        'lblInputKakuchoTekiyo
        '
        Appearance56.BackColor = System.Drawing.Color.Lavender
        Appearance56.ForeColor = System.Drawing.Color.White
        Appearance56.TextHAlignAsString = "Center"
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblInputKakuchoTekiyo.Appearance = Appearance56
        Me.lblInputKakuchoTekiyo.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblInputKakuchoTekiyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKakuchoTekiyo.Enabled = False
        Me.lblInputKakuchoTekiyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKakuchoTekiyo.ImageTransparentColor = System.Drawing.Color.Lavender
        Me.lblInputKakuchoTekiyo.Location = New System.Drawing.Point(329, 94)
        Me.lblInputKakuchoTekiyo.Name = "lblInputKakuchoTekiyo"
        Me.lblInputKakuchoTekiyo.Size = New System.Drawing.Size(123, 23)
        Me.lblInputKakuchoTekiyo.TabIndex = 98
        '
        'lblInputTekiyo
        '
        Appearance41.ForeColor = System.Drawing.Color.White
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblInputTekiyo.Appearance = Appearance41
        Me.lblInputTekiyo.BackColorInternal = System.Drawing.SystemColors.Window
        Me.lblInputTekiyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputTekiyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputTekiyo.Location = New System.Drawing.Point(329, 50)
        Me.lblInputTekiyo.Name = "lblInputTekiyo"
        Me.lblInputTekiyo.Size = New System.Drawing.Size(294, 45)
        Me.lblInputTekiyo.TabIndex = 97
        '
        'lblInputAiteSeikyuKbn
        '
        Appearance14.ForeColor = System.Drawing.Color.White
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblInputAiteSeikyuKbn.Appearance = Appearance14
        Me.lblInputAiteSeikyuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.lblInputAiteSeikyuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputAiteSeikyuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputAiteSeikyuKbn.Location = New System.Drawing.Point(290, 94)
        Me.lblInputAiteSeikyuKbn.Name = "lblInputAiteSeikyuKbn"
        Me.lblInputAiteSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblInputAiteSeikyuKbn.TabIndex = 94
        '
        'lblInputAiteKazeiKbn
        '
        Appearance13.ForeColor = System.Drawing.Color.White
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblInputAiteKazeiKbn.Appearance = Appearance13
        Me.lblInputAiteKazeiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.lblInputAiteKazeiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputAiteKazeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputAiteKazeiKbn.Location = New System.Drawing.Point(251, 94)
        Me.lblInputAiteKazeiKbn.Name = "lblInputAiteKazeiKbn"
        Me.lblInputAiteKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblInputAiteKazeiKbn.TabIndex = 93
        '
        'lblInputAiteZeiritsuKbn
        '
        Appearance12.ForeColor = System.Drawing.Color.White
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblInputAiteZeiritsuKbn.Appearance = Appearance12
        Me.lblInputAiteZeiritsuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.lblInputAiteZeiritsuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputAiteZeiritsuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputAiteZeiritsuKbn.Location = New System.Drawing.Point(196, 94)
        Me.lblInputAiteZeiritsuKbn.Name = "lblInputAiteZeiritsuKbn"
        Me.lblInputAiteZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.lblInputAiteZeiritsuKbn.TabIndex = 92
        '
        'lblInputAiteInputKbn
        '
        Appearance114.ForeColor = System.Drawing.Color.White
        Appearance114.TextHAlignAsString = "Center"
        Appearance114.TextVAlignAsString = "Middle"
        Me.lblInputAiteInputKbn.Appearance = Appearance114
        Me.lblInputAiteInputKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.lblInputAiteInputKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputAiteInputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputAiteInputKbn.Location = New System.Drawing.Point(157, 94)
        Me.lblInputAiteInputKbn.Name = "lblInputAiteInputKbn"
        Me.lblInputAiteInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblInputAiteInputKbn.TabIndex = 91
        '
        'lblInputAiteHojoHyojiName
        '
        Appearance1.ForeColor = System.Drawing.Color.White
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblInputAiteHojoHyojiName.Appearance = Appearance1
        Me.lblInputAiteHojoHyojiName.BackColorInternal = System.Drawing.Color.Lavender
        Me.lblInputAiteHojoHyojiName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputAiteHojoHyojiName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputAiteHojoHyojiName.Location = New System.Drawing.Point(157, 72)
        Me.lblInputAiteHojoHyojiName.Name = "lblInputAiteHojoHyojiName"
        Me.lblInputAiteHojoHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.lblInputAiteHojoHyojiName.TabIndex = 90
        '
        'lblInputAiteKamokuHyojiName
        '
        Appearance2.ForeColor = System.Drawing.Color.White
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblInputAiteKamokuHyojiName.Appearance = Appearance2
        Me.lblInputAiteKamokuHyojiName.BackColorInternal = System.Drawing.Color.Lavender
        Me.lblInputAiteKamokuHyojiName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputAiteKamokuHyojiName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputAiteKamokuHyojiName.Location = New System.Drawing.Point(157, 50)
        Me.lblInputAiteKamokuHyojiName.Name = "lblInputAiteKamokuHyojiName"
        Me.lblInputAiteKamokuHyojiName.Size = New System.Drawing.Size(173, 23)
        Me.lblInputAiteKamokuHyojiName.TabIndex = 89
        '
        'lblInputAiteBumonCode
        '
        Appearance17.ForeColor = System.Drawing.Color.White
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblInputAiteBumonCode.Appearance = Appearance17
        Me.lblInputAiteBumonCode.BackColorInternal = System.Drawing.SystemColors.Window
        Me.lblInputAiteBumonCode.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputAiteBumonCode.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputAiteBumonCode.Location = New System.Drawing.Point(118, 94)
        Me.lblInputAiteBumonCode.Name = "lblInputAiteBumonCode"
        Me.lblInputAiteBumonCode.Size = New System.Drawing.Size(40, 23)
        Me.lblInputAiteBumonCode.TabIndex = 88
        '
        'lblInputAiteHojoCode
        '
        Appearance18.ForeColor = System.Drawing.Color.White
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblInputAiteHojoCode.Appearance = Appearance18
        Me.lblInputAiteHojoCode.BackColorInternal = System.Drawing.SystemColors.Window
        Me.lblInputAiteHojoCode.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputAiteHojoCode.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputAiteHojoCode.Location = New System.Drawing.Point(118, 72)
        Me.lblInputAiteHojoCode.Name = "lblInputAiteHojoCode"
        Me.lblInputAiteHojoCode.Size = New System.Drawing.Size(40, 23)
        Me.lblInputAiteHojoCode.TabIndex = 87
        '
        'lblInputAiteKamokuCode
        '
        Appearance19.ForeColor = System.Drawing.Color.White
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblInputAiteKamokuCode.Appearance = Appearance19
        Me.lblInputAiteKamokuCode.BackColorInternal = System.Drawing.SystemColors.Window
        Me.lblInputAiteKamokuCode.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputAiteKamokuCode.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputAiteKamokuCode.Location = New System.Drawing.Point(118, 50)
        Me.lblInputAiteKamokuCode.Name = "lblInputAiteKamokuCode"
        Me.lblInputAiteKamokuCode.Size = New System.Drawing.Size(40, 23)
        Me.lblInputAiteKamokuCode.TabIndex = 86
        '
        'lblInputKessanKbn
        '
        Appearance20.ForeColor = System.Drawing.Color.White
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblInputKessanKbn.Appearance = Appearance20
        Me.lblInputKessanKbn.BackColorInternal = System.Drawing.Color.Lavender
        Me.lblInputKessanKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputKessanKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputKessanKbn.Location = New System.Drawing.Point(0, 94)
        Me.lblInputKessanKbn.Name = "lblInputKessanKbn"
        Me.lblInputKessanKbn.Size = New System.Drawing.Size(21, 23)
        Me.lblInputKessanKbn.TabIndex = 84
        '
        'lblInputDeleteKbn
        '
        Appearance81.ForeColor = System.Drawing.Color.White
        Appearance81.TextHAlignAsString = "Center"
        Appearance81.TextVAlignAsString = "Middle"
        Me.lblInputDeleteKbn.Appearance = Appearance81
        Me.lblInputDeleteKbn.BackColorInternal = System.Drawing.Color.Lavender
        Me.lblInputDeleteKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputDeleteKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputDeleteKbn.Location = New System.Drawing.Point(0, 50)
        Me.lblInputDeleteKbn.Name = "lblInputDeleteKbn"
        Me.lblInputDeleteKbn.Size = New System.Drawing.Size(21, 23)
        Me.lblInputDeleteKbn.TabIndex = 83
        '
        'lblInputNaibuTorihikiKbn
        '
        Appearance87.ForeColor = System.Drawing.Color.White
        Appearance87.TextHAlignAsString = "Center"
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblInputNaibuTorihikiKbn.Appearance = Appearance87
        Me.lblInputNaibuTorihikiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.lblInputNaibuTorihikiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputNaibuTorihikiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputNaibuTorihikiKbn.Location = New System.Drawing.Point(72, 94)
        Me.lblInputNaibuTorihikiKbn.Name = "lblInputNaibuTorihikiKbn"
        Me.lblInputNaibuTorihikiKbn.Size = New System.Drawing.Size(47, 23)
        Me.lblInputNaibuTorihikiKbn.TabIndex = 82
        '
        'lblInputDenpyoDateDay
        '
        Appearance43.ForeColor = System.Drawing.Color.White
        Appearance43.TextHAlignAsString = "Center"
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblInputDenpyoDateDay.Appearance = Appearance43
        Me.lblInputDenpyoDateDay.BackColorInternal = System.Drawing.SystemColors.Window
        Me.lblInputDenpyoDateDay.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputDenpyoDateDay.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputDenpyoDateDay.Location = New System.Drawing.Point(95, 50)
        Me.lblInputDenpyoDateDay.Name = "lblInputDenpyoDateDay"
        Me.lblInputDenpyoDateDay.Size = New System.Drawing.Size(24, 45)
        Me.lblInputDenpyoDateDay.TabIndex = 81
        '
        'lblInputDenpyoDateMonth
        '
        Appearance40.ForeColor = System.Drawing.Color.White
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblInputDenpyoDateMonth.Appearance = Appearance40
        Me.lblInputDenpyoDateMonth.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.lblInputDenpyoDateMonth.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputDenpyoDateMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputDenpyoDateMonth.Location = New System.Drawing.Point(72, 50)
        Me.lblInputDenpyoDateMonth.Name = "lblInputDenpyoDateMonth"
        Me.lblInputDenpyoDateMonth.Size = New System.Drawing.Size(24, 45)
        Me.lblInputDenpyoDateMonth.TabIndex = 80
        '
        'lblInputDenpyoNumber
        '
        Appearance24.ForeColor = System.Drawing.Color.White
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblInputDenpyoNumber.Appearance = Appearance24
        Me.lblInputDenpyoNumber.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(246, Byte), Integer))
        Me.lblInputDenpyoNumber.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblInputDenpyoNumber.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInputDenpyoNumber.Location = New System.Drawing.Point(20, 50)
        Me.lblInputDenpyoNumber.Name = "lblInputDenpyoNumber"
        Me.lblInputDenpyoNumber.Size = New System.Drawing.Size(54, 67)
        Me.lblInputDenpyoNumber.TabIndex = 79
        '
        'lblZandaka
        '
        Appearance28.ForeColor = System.Drawing.Color.White
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblZandaka.Appearance = Appearance28
        Me.lblZandaka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblZandaka.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZandaka.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZandaka.Location = New System.Drawing.Point(852, 0)
        Me.lblZandaka.Name = "lblZandaka"
        Me.lblZandaka.Size = New System.Drawing.Size(148, 51)
        Me.lblZandaka.TabIndex = 62
        Me.lblZandaka.Text = "現在残高"
        '
        'lblShutsuKin
        '
        Appearance47.ForeColor = System.Drawing.Color.White
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblShutsuKin.Appearance = Appearance47
        Me.lblShutsuKin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblShutsuKin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShutsuKin.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutsuKin.JustifyFull = True
        Me.lblShutsuKin.JustifyPaddingLeft = 15
        Me.lblShutsuKin.JustifyPaddingRight = 15
        Me.lblShutsuKin.Location = New System.Drawing.Point(737, 0)
        Me.lblShutsuKin.Name = "lblShutsuKin"
        Me.lblShutsuKin.Size = New System.Drawing.Size(116, 29)
        Me.lblShutsuKin.TabIndex = 61
        Me.lblShutsuKin.Text = "出金"
        '
        'lblNyuKin
        '
        Appearance29.ForeColor = System.Drawing.Color.White
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblNyuKin.Appearance = Appearance29
        Me.lblNyuKin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNyuKin.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNyuKin.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNyuKin.JustifyFull = True
        Me.lblNyuKin.JustifyPaddingLeft = 15
        Me.lblNyuKin.JustifyPaddingRight = 15
        Me.lblNyuKin.Location = New System.Drawing.Point(622, 0)
        Me.lblNyuKin.Name = "lblNyuKin"
        Me.lblNyuKin.Size = New System.Drawing.Size(116, 29)
        Me.lblNyuKin.TabIndex = 59
        Me.lblNyuKin.Text = "入金"
        '
        'lblNaibuTorihikiKbn
        '
        Appearance91.ForeColor = System.Drawing.Color.White
        Appearance91.TextHAlignAsString = "Center"
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblNaibuTorihikiKbn.Appearance = Appearance91
        Me.lblNaibuTorihikiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNaibuTorihikiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNaibuTorihikiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNaibuTorihikiKbn.JustifyFull = True
        Me.lblNaibuTorihikiKbn.Location = New System.Drawing.Point(72, 28)
        Me.lblNaibuTorihikiKbn.Name = "lblNaibuTorihikiKbn"
        Me.lblNaibuTorihikiKbn.Size = New System.Drawing.Size(47, 23)
        Me.lblNaibuTorihikiKbn.TabIndex = 58
        Me.lblNaibuTorihikiKbn.Text = "内部取"
        '
        'linBox
        '
        Me.linBox.LineType = Jalnorex.Ixvorio.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.linBox.Location = New System.Drawing.Point(0, 72)
        Me.linBox.Name = "linBox"
        Me.linBox.Size = New System.Drawing.Size(21, 23)
        Me.linBox.TabIndex = 41
        Me.linBox.TabStop = False
        '
        'lblDenpyoNumber
        '
        Appearance44.ForeColor = System.Drawing.Color.White
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblDenpyoNumber.Appearance = Appearance44
        Me.lblDenpyoNumber.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDenpyoNumber.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDenpyoNumber.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDenpyoNumber.Location = New System.Drawing.Point(20, 0)
        Me.lblDenpyoNumber.Name = "lblDenpyoNumber"
        Me.lblDenpyoNumber.Size = New System.Drawing.Size(53, 51)
        Me.lblDenpyoNumber.TabIndex = 0
        Me.lblDenpyoNumber.Text = "No."
        '
        'lblAite
        '
        Appearance109.ForeColor = System.Drawing.Color.White
        Appearance109.TextHAlignAsString = "Center"
        Appearance109.TextVAlignAsString = "Middle"
        Me.lblAite.Appearance = Appearance109
        Me.lblAite.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAite.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAite.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAite.JustifyFull = True
        Me.lblAite.JustifyPaddingLeft = 30
        Me.lblAite.JustifyPaddingRight = 30
        Me.lblAite.Location = New System.Drawing.Point(118, 0)
        Me.lblAite.Name = "lblAite"
        Me.lblAite.Size = New System.Drawing.Size(212, 29)
        Me.lblAite.TabIndex = 3
        Me.lblAite.Text = "相手方"
        '
        'lblDenpyoDateDay
        '
        Appearance22.ForeColor = System.Drawing.Color.White
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblDenpyoDateDay.Appearance = Appearance22
        Me.lblDenpyoDateDay.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDenpyoDateDay.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDenpyoDateDay.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDenpyoDateDay.Location = New System.Drawing.Point(95, 0)
        Me.lblDenpyoDateDay.Name = "lblDenpyoDateDay"
        Me.lblDenpyoDateDay.Size = New System.Drawing.Size(24, 29)
        Me.lblDenpyoDateDay.TabIndex = 2
        Me.lblDenpyoDateDay.Text = "日"
        '
        'lblAiteInputKbn
        '
        Appearance54.ForeColor = System.Drawing.Color.White
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblAiteInputKbn.Appearance = Appearance54
        Me.lblAiteInputKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAiteInputKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAiteInputKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAiteInputKbn.Location = New System.Drawing.Point(157, 28)
        Me.lblAiteInputKbn.Name = "lblAiteInputKbn"
        Me.lblAiteInputKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblAiteInputKbn.TabIndex = 5
        Me.lblAiteInputKbn.Text = "入力"
        '
        'lblAiteBumon
        '
        Appearance74.ForeColor = System.Drawing.Color.White
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblAiteBumon.Appearance = Appearance74
        Me.lblAiteBumon.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAiteBumon.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAiteBumon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAiteBumon.Location = New System.Drawing.Point(118, 28)
        Me.lblAiteBumon.Name = "lblAiteBumon"
        Me.lblAiteBumon.Size = New System.Drawing.Size(40, 23)
        Me.lblAiteBumon.TabIndex = 4
        Me.lblAiteBumon.Text = "ｺｰﾄﾞ"
        '
        'lblTekiyo
        '
        Appearance39.ForeColor = System.Drawing.Color.White
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblTekiyo.Appearance = Appearance39
        Me.lblTekiyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblTekiyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTekiyo.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyo.JustifyFull = True
        Me.lblTekiyo.JustifyPaddingLeft = 90
        Me.lblTekiyo.JustifyPaddingRight = 90
        Me.lblTekiyo.Location = New System.Drawing.Point(329, 0)
        Me.lblTekiyo.Name = "lblTekiyo"
        Me.lblTekiyo.Size = New System.Drawing.Size(294, 29)
        Me.lblTekiyo.TabIndex = 16
        Me.lblTekiyo.Text = "摘要"
        '
        'lblDenpyoDateMonth
        '
        Appearance79.ForeColor = System.Drawing.Color.White
        Appearance79.TextHAlignAsString = "Center"
        Appearance79.TextVAlignAsString = "Middle"
        Me.lblDenpyoDateMonth.Appearance = Appearance79
        Me.lblDenpyoDateMonth.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDenpyoDateMonth.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDenpyoDateMonth.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDenpyoDateMonth.Location = New System.Drawing.Point(72, 0)
        Me.lblDenpyoDateMonth.Name = "lblDenpyoDateMonth"
        Me.lblDenpyoDateMonth.Size = New System.Drawing.Size(24, 29)
        Me.lblDenpyoDateMonth.TabIndex = 1
        Me.lblDenpyoDateMonth.Text = "月"
        '
        'lblAiteSeikyuKbn
        '
        Appearance16.ForeColor = System.Drawing.Color.White
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblAiteSeikyuKbn.Appearance = Appearance16
        Me.lblAiteSeikyuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAiteSeikyuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAiteSeikyuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAiteSeikyuKbn.Location = New System.Drawing.Point(290, 28)
        Me.lblAiteSeikyuKbn.Name = "lblAiteSeikyuKbn"
        Me.lblAiteSeikyuKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblAiteSeikyuKbn.TabIndex = 8
        Me.lblAiteSeikyuKbn.Text = "請求"
        '
        'lblAiteKazeiKbn
        '
        Appearance75.ForeColor = System.Drawing.Color.White
        Appearance75.TextHAlignAsString = "Center"
        Appearance75.TextVAlignAsString = "Middle"
        Me.lblAiteKazeiKbn.Appearance = Appearance75
        Me.lblAiteKazeiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAiteKazeiKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAiteKazeiKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAiteKazeiKbn.Location = New System.Drawing.Point(251, 28)
        Me.lblAiteKazeiKbn.Name = "lblAiteKazeiKbn"
        Me.lblAiteKazeiKbn.Size = New System.Drawing.Size(40, 23)
        Me.lblAiteKazeiKbn.TabIndex = 7
        Me.lblAiteKazeiKbn.Text = "課区"
        '
        'lblAiteZeiritsuKbn
        '
        Appearance15.ForeColor = System.Drawing.Color.White
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblAiteZeiritsuKbn.Appearance = Appearance15
        Me.lblAiteZeiritsuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblAiteZeiritsuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAiteZeiritsuKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAiteZeiritsuKbn.Location = New System.Drawing.Point(196, 28)
        Me.lblAiteZeiritsuKbn.Name = "lblAiteZeiritsuKbn"
        Me.lblAiteZeiritsuKbn.Size = New System.Drawing.Size(56, 23)
        Me.lblAiteZeiritsuKbn.TabIndex = 6
        Me.lblAiteZeiritsuKbn.Text = "税率"
        '
        'lblKakuchoTekiyo
        '
        Appearance71.ForeColor = System.Drawing.Color.White
        Appearance71.TextHAlignAsString = "Center"
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblKakuchoTekiyo.Appearance = Appearance71
        Me.lblKakuchoTekiyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKakuchoTekiyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKakuchoTekiyo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuchoTekiyo.Location = New System.Drawing.Point(329, 28)
        Me.lblKakuchoTekiyo.Name = "lblKakuchoTekiyo"
        Me.lblKakuchoTekiyo.Size = New System.Drawing.Size(123, 23)
        Me.lblKakuchoTekiyo.TabIndex = 14
        Me.lblKakuchoTekiyo.Text = "帳簿のみ保存の特例"
        '
        'lblFusen
        '
        Appearance92.ForeColor = System.Drawing.Color.White
        Appearance92.TextHAlignAsString = "Center"
        Appearance92.TextVAlignAsString = "Middle"
        Me.lblFusen.Appearance = Appearance92
        Me.lblFusen.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblFusen.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFusen.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFusen.Location = New System.Drawing.Point(534, 28)
        Me.lblFusen.Name = "lblFusen"
        Me.lblFusen.Size = New System.Drawing.Size(40, 23)
        Me.lblFusen.TabIndex = 14
        Me.lblFusen.Text = "付箋"
        '
        'lblKakuninMark
        '
        Appearance3.ForeColor = System.Drawing.Color.White
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKakuninMark.Appearance = Appearance3
        Me.lblKakuninMark.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKakuninMark.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKakuninMark.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMark.Location = New System.Drawing.Point(573, 28)
        Me.lblKakuninMark.Name = "lblKakuninMark"
        Me.lblKakuninMark.Size = New System.Drawing.Size(50, 23)
        Me.lblKakuninMark.TabIndex = 14
        Me.lblKakuninMark.Text = "確ﾏｰｸ"
        '
        'lblDeleteKbn
        '
        Appearance88.ForeColor = System.Drawing.Color.White
        Appearance88.TextHAlignAsString = "Center"
        Appearance88.TextVAlignAsString = "Middle"
        Me.lblDeleteKbn.Appearance = Appearance88
        Me.lblDeleteKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblDeleteKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblDeleteKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDeleteKbn.Location = New System.Drawing.Point(0, 0)
        Me.lblDeleteKbn.Name = "lblDeleteKbn"
        Me.lblDeleteKbn.Size = New System.Drawing.Size(21, 29)
        Me.lblDeleteKbn.TabIndex = 4
        Me.lblDeleteKbn.Text = "削"
        '
        'lblKessanKbn
        '
        Appearance108.ForeColor = System.Drawing.Color.White
        Appearance108.TextHAlignAsString = "Center"
        Appearance108.TextVAlignAsString = "Middle"
        Me.lblKessanKbn.Appearance = Appearance108
        Me.lblKessanKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblKessanKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKessanKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessanKbn.Location = New System.Drawing.Point(0, 28)
        Me.lblKessanKbn.Name = "lblKessanKbn"
        Me.lblKessanKbn.Size = New System.Drawing.Size(21, 23)
        Me.lblKessanKbn.TabIndex = 4
        Me.lblKessanKbn.Text = "決"
        '
        'lblShiwakeDenpyoInputImage
        '
        Me.lblShiwakeDenpyoInputImage.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiwakeDenpyoInputImage.Location = New System.Drawing.Point(8, 408)
        Me.lblShiwakeDenpyoInputImage.Name = "lblShiwakeDenpyoInputImage"
        Me.lblShiwakeDenpyoInputImage.Size = New System.Drawing.Size(200, 20)
        Me.lblShiwakeDenpyoInputImage.TabIndex = 5
        Me.lblShiwakeDenpyoInputImage.Text = "≪仕訳伝票入力欄イメージ≫"
        '
        'frmZaiSwSuitochoInputSettei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlShiwakeDenpyoInputImage)
        Me.Controls.Add(Me.lblShiwakeDenpyoInputImage)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.gpbAiteSyohizeiKbn)
        Me.Controls.Add(Me.gpbShienInfo)
        Me.Controls.Add(Me.gpbBasicItem)
        Me.Name = "frmZaiSwSuitochoInputSettei"
        Me.Text = "入力項目設定（帳簿入力）"
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbBasicItem, 0)
        Me.Controls.SetChildIndex(Me.gpbShienInfo, 0)
        Me.Controls.SetChildIndex(Me.gpbAiteSyohizeiKbn, 0)
        Me.Controls.SetChildIndex(Me.btnClear, 0)
        Me.Controls.SetChildIndex(Me.lblShiwakeDenpyoInputImage, 0)
        Me.Controls.SetChildIndex(Me.pnlShiwakeDenpyoInputImage, 0)
        CType(Me.gpbBasicItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBasicItem.ResumeLayout(False)
        Me.pnlSuitochoTekiyoInputSettei.ResumeLayout(False)
        Me.pnlSuitochoAiteBumonInputSettei.ResumeLayout(False)
        Me.pnlSuitochoAiteHojoInputSettei.ResumeLayout(False)
        Me.pnlSuitochoAiteKamokuInputSettei.ResumeLayout(False)
        Me.pnlSuitochoDayInputSettei.ResumeLayout(False)
        Me.pnlSuitochoMonthInputSettei.ResumeLayout(False)
        Me.pnlSuitochoDenpyoNumberInputSettei.ResumeLayout(False)
        CType(Me.gpbShienInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShienInfo.ResumeLayout(False)
        Me.pnlSuitochoKakuninMarkInputSettei.ResumeLayout(False)
        Me.pnlSuitochoFusenInputSettei.ResumeLayout(False)
        Me.pnlSuitochoKakuchoTekiyoInputSettei.ResumeLayout(False)
        Me.pnlSuitochoNaibuTorihikiInputSettei.ResumeLayout(False)
        CType(Me.gpbAiteSyohizeiKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbAiteSyohizeiKbn.ResumeLayout(False)
        Me.pnlSuitochoAiteSeikyuKbnInputSettei.ResumeLayout(False)
        Me.pnlSuitochoAiteZeiritsuKbnInputSettei.ResumeLayout(False)
        Me.pnlSuitochoAiteKazeiKbnInputSettei.ResumeLayout(False)
        Me.pnlSuitochoAiteInputKbnInputSettei.ResumeLayout(False)
        Me.pnlShiwakeDenpyoInputImage.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
