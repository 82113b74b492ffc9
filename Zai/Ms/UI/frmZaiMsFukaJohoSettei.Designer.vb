Option Strict On
Option Explicit On

Imports Infragistics.Win

Partial Class frmZaiMsFukaJohoSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
    Private WithEvents btnKamokuChohyobetsuSettei As Framework.UI.JalnorexButton
    Private WithEvents gpbKamokuUchiwakeInfo As Framework.UI.JalnorexGroupBox
    Private WithEvents optKamokuUchiwakeInfoKbn1 As Framework.UI.JalnorexRadioButton
    Private WithEvents optKamokuUchiwakeInfoKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKamokuUchiwakeInfo As Fw.UI.ZaiFwEqualLayoutWithColon
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.gpbKamokuUchiwakeInfo = New Framework.UI.JalnorexGroupBox()
        Me.uclKamokuUchiwakeInfo = New Fw.UI.ZaiFwEqualLayoutWithColon()
        Me.btnKamokuChohyobetsuSettei = New Framework.UI.JalnorexButton()
        Me.optKamokuUchiwakeInfoKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optKamokuUchiwakeInfoKbn0 = New Framework.UI.JalnorexRadioButton()
        CType(Me.gpbKamokuUchiwakeInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKamokuUchiwakeInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.Name = "uclBaseHeader"
        '
        'uclBaseFixGuide
        '
        Me.uclBaseFixGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uclBaseFixGuide.Dock = System.Windows.Forms.DockStyle.None
        Me.uclBaseFixGuide.DockPadding.All = 1
        Me.uclBaseFixGuide.FixGuideString = ""
        Me.uclBaseFixGuide.Location = New System.Drawing.Point(0, 561)
        Me.uclBaseFixGuide.Name = "uclBaseFixGuide"
        Me.uclBaseFixGuide.Size = New System.Drawing.Size(1016, 75)
        Me.uclBaseFixGuide.TabIndex = 3
        Me.uclBaseFixGuide.TabStop = False
        '
        'staBaseStatusBar
        '
        Me.staBaseStatusBar.Name = "staBaseStatusBar"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Name = "btnBaseAffirmation"
        Me.btnBaseAffirmation.TabIndex = 3
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.Name = "uclBaseFunction"
        '
        'gpbKamokuUchiwakeInfo
        '
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Bottom
        Me.gpbKamokuUchiwakeInfo.Appearance = Appearance1
        Me.gpbKamokuUchiwakeInfo.Controls.Add(Me.uclKamokuUchiwakeInfo)
        Me.gpbKamokuUchiwakeInfo.Controls.Add(Me.btnKamokuChohyobetsuSettei)
        Me.gpbKamokuUchiwakeInfo.Controls.Add(Me.optKamokuUchiwakeInfoKbn1)
        Me.gpbKamokuUchiwakeInfo.Controls.Add(Me.optKamokuUchiwakeInfoKbn0)
        Me.gpbKamokuUchiwakeInfo.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbKamokuUchiwakeInfo.HeaderAppearance = Appearance2
        Me.gpbKamokuUchiwakeInfo.Location = New System.Drawing.Point(16, 72)
        Me.gpbKamokuUchiwakeInfo.Name = "gpbKamokuUchiwakeInfo"
        Me.gpbKamokuUchiwakeInfo.Size = New System.Drawing.Size(688, 80)
        Me.gpbKamokuUchiwakeInfo.SupportThemes = False
        Me.gpbKamokuUchiwakeInfo.TabIndex = 0
        Me.gpbKamokuUchiwakeInfo.Text = "科目内訳情報の入力"
        '
        'uclKamokuUchiwakeInfo
        '
        Me.uclKamokuUchiwakeInfo.Location = New System.Drawing.Point(16, 37)
        Me.uclKamokuUchiwakeInfo.Name = "uclKamokuUchiwakeInfo"
        Me.uclKamokuUchiwakeInfo.Size = New System.Drawing.Size(416, 16)
        Me.uclKamokuUchiwakeInfo.TabIndex = 64
        Me.uclKamokuUchiwakeInfo.TabStop = False
        Me.uclKamokuUchiwakeInfo.Text = "財務会計システムで科目内訳書の情報を入力しますか？"
        '
        'btnKamokuChohyobetsuSettei
        '
        Me.btnKamokuChohyobetsuSettei.ExecuteEnterClick = False
        Me.btnKamokuChohyobetsuSettei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKamokuChohyobetsuSettei.Location = New System.Drawing.Point(576, 31)
        Me.btnKamokuChohyobetsuSettei.MoveShiftEnter = True
        Me.btnKamokuChohyobetsuSettei.Name = "btnKamokuChohyobetsuSettei"
        Me.btnKamokuChohyobetsuSettei.Size = New System.Drawing.Size(96, 32)
        Me.btnKamokuChohyobetsuSettei.TabIndex = 2
        Me.btnKamokuChohyobetsuSettei.Text = "帳表別設定"
        '
        'optKamokuUchiwakeInfoKbn1
        '
        Me.optKamokuUchiwakeInfoKbn1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKamokuUchiwakeInfoKbn1.Location = New System.Drawing.Point(512, 35)
        Me.optKamokuUchiwakeInfoKbn1.Name = "optKamokuUchiwakeInfoKbn1"
        Me.optKamokuUchiwakeInfoKbn1.Size = New System.Drawing.Size(57, 24)
        Me.optKamokuUchiwakeInfoKbn1.TabIndex = 1
        Me.optKamokuUchiwakeInfoKbn1.TabStop = True
        Me.optKamokuUchiwakeInfoKbn1.Text = "する"
        '
        'optKamokuUchiwakeInfoKbn0
        '
        Me.optKamokuUchiwakeInfoKbn0.Checked = True
        Me.optKamokuUchiwakeInfoKbn0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKamokuUchiwakeInfoKbn0.Location = New System.Drawing.Point(440, 35)
        Me.optKamokuUchiwakeInfoKbn0.Name = "optKamokuUchiwakeInfoKbn0"
        Me.optKamokuUchiwakeInfoKbn0.Size = New System.Drawing.Size(64, 24)
        Me.optKamokuUchiwakeInfoKbn0.TabIndex = 0
        Me.optKamokuUchiwakeInfoKbn0.TabStop = True
        Me.optKamokuUchiwakeInfoKbn0.Text = "しない"
        '
        'frmZaiMsFukaJohoSettei
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbKamokuUchiwakeInfo)
        Me.Name = "frmZaiMsFukaJohoSettei"
        Me.Text = "付加情報設定"
        Me.Controls.SetChildIndex(Me.gpbKamokuUchiwakeInfo, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.gpbKamokuUchiwakeInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKamokuUchiwakeInfo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
