<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZaiFwZandakaPopup
    Inherits System.Windows.Forms.UserControl

    'UserControl は Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.lblKingaku = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup.BorderLabel
        Me.lblName = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup.BorderLabel
        Me.lblCode = New Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwZandakaPopup.BorderLabel
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 36.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 43.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblKingaku, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblName, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCode, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(150, 24)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lblKingaku
        '
        Me.lblKingaku.AutoSize = True
        Me.lblKingaku.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku.Location = New System.Drawing.Point(84, 0)
        Me.lblKingaku.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKingaku.MaxLength = 18
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Size = New System.Drawing.Size(66, 24)
        Me.lblKingaku.TabIndex = 2
        Me.lblKingaku.Tag = ""
        Me.lblKingaku.Text = "Label3"
        Me.lblKingaku.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblName.Location = New System.Drawing.Point(30, 0)
        Me.lblName.Margin = New System.Windows.Forms.Padding(0)
        Me.lblName.MaxLength = 16
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(54, 24)
        Me.lblName.TabIndex = 1
        Me.lblName.Tag = ""
        Me.lblName.Text = "Label2"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblCode
        '
        Me.lblCode.AutoSize = True
        Me.lblCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCode.Location = New System.Drawing.Point(0, 0)
        Me.lblCode.Margin = New System.Windows.Forms.Padding(0)
        Me.lblCode.MaxLength = 8
        Me.lblCode.Name = "lblCode"
        Me.lblCode.Size = New System.Drawing.Size(30, 24)
        Me.lblCode.TabIndex = 0
        Me.lblCode.Tag = ""
        Me.lblCode.Text = "Lab"
        Me.lblCode.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ZaiFwZandakaPopup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.DoubleBuffered = True
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "ZaiFwZandakaPopup"
        Me.Size = New System.Drawing.Size(150, 24)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblKingaku As ZaiFwZandakaPopup.BorderLabel
    Friend WithEvents lblName As ZaiFwZandakaPopup.BorderLabel
    Friend WithEvents lblCode As ZaiFwZandakaPopup.BorderLabel

End Class
