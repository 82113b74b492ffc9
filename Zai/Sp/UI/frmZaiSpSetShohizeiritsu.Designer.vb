<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiSpSetShohizeiritsu
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームはコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents JalnorexButton1 As ZaiSpZeiritsuSettei
    Friend WithEvents uclZeiritsuSettei1 As ZaiSpZeiritsuSettei
    Friend WithEvents uclZeiritsuSettei2 As ZaiSpZeiritsuSettei
    Friend WithEvents uclZeiritsuSettei3 As ZaiSpZeiritsuSettei
    Friend WithEvents uclZeiritsuSettei4 As ZaiSpZeiritsuSettei
    Friend WithEvents uclZeiritsuSettei5 As ZaiSpZeiritsuSettei

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.uclZeiritsuSettei5 = New Jalnorex.Ixvorio.Zai.Sp.UI.ZaiSpZeiritsuSettei()
        Me.uclZeiritsuSettei4 = New Jalnorex.Ixvorio.Zai.Sp.UI.ZaiSpZeiritsuSettei()
        Me.uclZeiritsuSettei3 = New Jalnorex.Ixvorio.Zai.Sp.UI.ZaiSpZeiritsuSettei()
        Me.uclZeiritsuSettei2 = New Jalnorex.Ixvorio.Zai.Sp.UI.ZaiSpZeiritsuSettei()
        Me.uclZeiritsuSettei1 = New Jalnorex.Ixvorio.Zai.Sp.UI.ZaiSpZeiritsuSettei()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBaseHeader.GyomuName = "消費税率表示設定"
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        Me.uclBaseHeader.IsDisplayKomonInfo = False
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F5KeyText = "上へ"
        Me.uclBaseFunction.F6KeyText = "下へ"
        '
        'btnBaseAffirmation
        '
        Me.btnBaseAffirmation.Location = New System.Drawing.Point(923, 580)
        Me.btnBaseAffirmation.TabIndex = 5
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(24, 56)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(144, 23)
        Me.lblTitle.TabIndex = 6
        Me.lblTitle.Text = "消費税率表示設定"
        '
        'uclZeiritsuSettei5
        '
        Me.uclZeiritsuSettei5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.uclZeiritsuSettei5.haveVer31License = False
        Me.uclZeiritsuSettei5.lblNumberText = "５"
        Me.uclZeiritsuSettei5.Location = New System.Drawing.Point(812, 160)
        Me.uclZeiritsuSettei5.Name = "uclZeiritsuSettei5"
        Me.uclZeiritsuSettei5.Size = New System.Drawing.Size(204, 308)
        Me.uclZeiritsuSettei5.TabIndex = 4
        '
        'uclZeiritsuSettei4
        '
        Me.uclZeiritsuSettei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.uclZeiritsuSettei4.haveVer31License = False
        Me.uclZeiritsuSettei4.lblNumberText = "４"
        Me.uclZeiritsuSettei4.Location = New System.Drawing.Point(610, 160)
        Me.uclZeiritsuSettei4.Name = "uclZeiritsuSettei4"
        Me.uclZeiritsuSettei4.Size = New System.Drawing.Size(204, 308)
        Me.uclZeiritsuSettei4.TabIndex = 3
        '
        'uclZeiritsuSettei3
        '
        Me.uclZeiritsuSettei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.uclZeiritsuSettei3.haveVer31License = False
        Me.uclZeiritsuSettei3.lblNumberText = "３"
        Me.uclZeiritsuSettei3.Location = New System.Drawing.Point(408, 160)
        Me.uclZeiritsuSettei3.Name = "uclZeiritsuSettei3"
        Me.uclZeiritsuSettei3.Size = New System.Drawing.Size(204, 308)
        Me.uclZeiritsuSettei3.TabIndex = 2
        '
        'uclZeiritsuSettei2
        '
        Me.uclZeiritsuSettei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.uclZeiritsuSettei2.haveVer31License = False
        Me.uclZeiritsuSettei2.lblNumberText = "２"
        Me.uclZeiritsuSettei2.Location = New System.Drawing.Point(206, 160)
        Me.uclZeiritsuSettei2.Name = "uclZeiritsuSettei2"
        Me.uclZeiritsuSettei2.Size = New System.Drawing.Size(204, 308)
        Me.uclZeiritsuSettei2.TabIndex = 1
        '
        'uclZeiritsuSettei1
        '
        Me.uclZeiritsuSettei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.uclZeiritsuSettei1.haveVer31License = False
        Me.uclZeiritsuSettei1.lblNumberText = "１"
        Me.uclZeiritsuSettei1.Location = New System.Drawing.Point(4, 160)
        Me.uclZeiritsuSettei1.Name = "uclZeiritsuSettei1"
        Me.uclZeiritsuSettei1.Size = New System.Drawing.Size(204, 308)
        Me.uclZeiritsuSettei1.TabIndex = 0
        '
        'frmZaiSpSetShohizeiritsu
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclZeiritsuSettei5)
        Me.Controls.Add(Me.uclZeiritsuSettei4)
        Me.Controls.Add(Me.uclZeiritsuSettei3)
        Me.Controls.Add(Me.uclZeiritsuSettei2)
        Me.Controls.Add(Me.uclZeiritsuSettei1)
        Me.DoubleBuffered = True
        Me.Name = "frmZaiSpSetShohizeiritsu"
        Me.Text = "消費税率表示設定"
        Me.Controls.SetChildIndex(Me.uclZeiritsuSettei1, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        Me.Controls.SetChildIndex(Me.uclZeiritsuSettei2, 0)
        Me.Controls.SetChildIndex(Me.uclZeiritsuSettei3, 0)
        Me.Controls.SetChildIndex(Me.uclZeiritsuSettei4, 0)
        Me.Controls.SetChildIndex(Me.uclZeiritsuSettei5, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
