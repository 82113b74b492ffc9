Partial Class ZaiFwMenuPageBase

    Private components As System.ComponentModel.IContainer

    Protected Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region "コントロール定義"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiFwMenuPageBase))
        Me.lblTitle = New Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
        Me.SuspendLayout()
        '
        'Appearance1
        '
        Appearance1.ForeColor = System.Drawing.Color.White
        Appearance1.ImageBackground = CType(resources.GetObject("Appearance1.ImageBackground"), System.Drawing.Image)
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        '
        'lblTitle
        '
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(576, 30)
        Me.lblTitle.TabIndex = 5
        Me.Controls.Add(Me.lblTitle)
        '
        'ZaiFwMenuPageBase
        '
        Me.Name = "ZaiFwMenuPageBase"
        Me.Size = New System.Drawing.Size(600, 448)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
