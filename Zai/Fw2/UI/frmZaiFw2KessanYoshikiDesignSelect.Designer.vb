Partial Class frmZaiFw2KessanYoshikiDesignSelect
    Inherits Jalnorex.Ixvorio.Framework.UI.FormBase

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents btnCancel As Jalnorex.Ixvorio.Framework.UI.JalnorexButton
    Friend WithEvents btnOK As Jalnorex.Ixvorio.Framework.UI.JalnorexButton

    Friend WithEvents picKessanshoHyoshiDesignKbn0 As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
    Friend WithEvents picKessanshoHyoshiDesignKbn1 As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
    Friend WithEvents picKessanshoHyoshiDesignKbn2 As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
    Friend WithEvents picKessanshoHyoshiDesignKbn3 As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
    Friend WithEvents picKessanshoHyoshiDesignKbn4 As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox
    Friend WithEvents picKessanshoHyoshiDesignKbn5 As Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox

    'メモ : 以下のプロシージャは、Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmZaiFw2KessanYoshikiDesignSelect))
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel()
        Me.picKessanshoHyoshiDesignKbn0 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        Me.picKessanshoHyoshiDesignKbn1 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        Me.picKessanshoHyoshiDesignKbn2 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        Me.picKessanshoHyoshiDesignKbn3 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        Me.picKessanshoHyoshiDesignKbn4 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        Me.picKessanshoHyoshiDesignKbn5 = New Jalnorex.Ixvorio.Framework.UI.JalnorexPictureBox()
        Me.btnCancel = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.btnOK = New Jalnorex.Ixvorio.Framework.UI.JalnorexButton()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(16, 16)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(216, 20)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "表紙のデザインを選択してください。"
        '
        'picKessanshoHyoshiDesignKbn0
        '
        Me.picKessanshoHyoshiDesignKbn0.BorderShadowColor = System.Drawing.Color.Empty
        Me.picKessanshoHyoshiDesignKbn0.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Me.picKessanshoHyoshiDesignKbn0.Image = CType(resources.GetObject("picKessanshoHyoshiDesignKbn0.Image"), Object)
        Me.picKessanshoHyoshiDesignKbn0.Location = New System.Drawing.Point(37, 55)
        Me.picKessanshoHyoshiDesignKbn0.Name = "picKessanshoHyoshiDesignKbn0"
        Me.picKessanshoHyoshiDesignKbn0.Size = New System.Drawing.Size(126, 180)
        Me.picKessanshoHyoshiDesignKbn0.TabIndex = 1
        '
        'picKessanshoHyoshiDesignKbn1
        '
        Me.picKessanshoHyoshiDesignKbn1.BorderShadowColor = System.Drawing.Color.Empty
        Me.picKessanshoHyoshiDesignKbn1.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Me.picKessanshoHyoshiDesignKbn1.Image = CType(resources.GetObject("picKessanshoHyoshiDesignKbn1.Image"), Object)
        Me.picKessanshoHyoshiDesignKbn1.Location = New System.Drawing.Point(208, 55)
        Me.picKessanshoHyoshiDesignKbn1.Name = "picKessanshoHyoshiDesignKbn1"
        Me.picKessanshoHyoshiDesignKbn1.Size = New System.Drawing.Size(126, 180)
        Me.picKessanshoHyoshiDesignKbn1.TabIndex = 2
        '
        'picKessanshoHyoshiDesignKbn2
        '
        Me.picKessanshoHyoshiDesignKbn2.BorderShadowColor = System.Drawing.Color.Empty
        Me.picKessanshoHyoshiDesignKbn2.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Me.picKessanshoHyoshiDesignKbn2.Image = CType(resources.GetObject("picKessanshoHyoshiDesignKbn2.Image"), Object)
        Me.picKessanshoHyoshiDesignKbn2.Location = New System.Drawing.Point(379, 55)
        Me.picKessanshoHyoshiDesignKbn2.Name = "picKessanshoHyoshiDesignKbn2"
        Me.picKessanshoHyoshiDesignKbn2.Size = New System.Drawing.Size(126, 180)
        Me.picKessanshoHyoshiDesignKbn2.TabIndex = 3
        '
        'picKessanshoHyoshiDesignKbn3
        '
        Me.picKessanshoHyoshiDesignKbn3.BorderShadowColor = System.Drawing.Color.Empty
        Me.picKessanshoHyoshiDesignKbn3.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Me.picKessanshoHyoshiDesignKbn3.Image = CType(resources.GetObject("picKessanshoHyoshiDesignKbn3.Image"), Object)
        Me.picKessanshoHyoshiDesignKbn3.Location = New System.Drawing.Point(37, 256)
        Me.picKessanshoHyoshiDesignKbn3.Name = "picKessanshoHyoshiDesignKbn3"
        Me.picKessanshoHyoshiDesignKbn3.Size = New System.Drawing.Size(126, 180)
        Me.picKessanshoHyoshiDesignKbn3.TabIndex = 4
        '
        'picKessanshoHyoshiDesignKbn4
        '
        Me.picKessanshoHyoshiDesignKbn4.BorderShadowColor = System.Drawing.Color.Empty
        Me.picKessanshoHyoshiDesignKbn4.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Me.picKessanshoHyoshiDesignKbn4.Image = CType(resources.GetObject("picKessanshoHyoshiDesignKbn4.Image"), Object)
        Me.picKessanshoHyoshiDesignKbn4.Location = New System.Drawing.Point(208, 256)
        Me.picKessanshoHyoshiDesignKbn4.Name = "picKessanshoHyoshiDesignKbn4"
        Me.picKessanshoHyoshiDesignKbn4.Size = New System.Drawing.Size(126, 180)
        Me.picKessanshoHyoshiDesignKbn4.TabIndex = 5
        '
        'picKessanshoHyoshiDesignKbn5
        '
        Me.picKessanshoHyoshiDesignKbn5.BorderShadowColor = System.Drawing.Color.Empty
        Me.picKessanshoHyoshiDesignKbn5.BorderStyle = Infragistics.Win.UIElementBorderStyle.Raised
        Me.picKessanshoHyoshiDesignKbn5.Image = CType(resources.GetObject("picKessanshoHyoshiDesignKbn5.Image"), Object)
        Me.picKessanshoHyoshiDesignKbn5.Location = New System.Drawing.Point(379, 256)
        Me.picKessanshoHyoshiDesignKbn5.Name = "picKessanshoHyoshiDesignKbn5"
        Me.picKessanshoHyoshiDesignKbn5.Size = New System.Drawing.Size(126, 180)
        Me.picKessanshoHyoshiDesignKbn5.TabIndex = 6
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExecuteEnterClick = False
        Me.btnCancel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(416, 455)
        Me.btnCancel.MoveShiftEnter = True
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 32)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "ｷｬﾝｾﾙ"
        '
        'btnOK
        '
        Me.btnOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOK.ExecuteEnterClick = False
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(322, 455)
        Me.btnOK.MoveShiftEnter = True
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(88, 32)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = "ＯＫ"
        '
        'frmZaiFw2KessanYoshikiDesignSelect
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(521, 502)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.picKessanshoHyoshiDesignKbn0)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.picKessanshoHyoshiDesignKbn1)
        Me.Controls.Add(Me.picKessanshoHyoshiDesignKbn2)
        Me.Controls.Add(Me.picKessanshoHyoshiDesignKbn3)
        Me.Controls.Add(Me.picKessanshoHyoshiDesignKbn4)
        Me.Controls.Add(Me.picKessanshoHyoshiDesignKbn5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmZaiFw2KessanYoshikiDesignSelect"
        Me.Text = "デザイン選択"
        Me.ResumeLayout(False)

    End Sub
End Class
