Partial Class frmZaiKsHikakuShihonJoyokin
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。このメソッドの内容を
    '''コード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        'txtSonotaNiniTsumitateZenkihi
		Me.txtSonotaNiniTsumitateZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaNiniTsumitateZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(128,Byte))
		Me.txtSonotaNiniTsumitateZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0","","","-","","0.0","")
		Me.txtSonotaNiniTsumitateZenkihi.Location = New System.Drawing.Point(712, 164)
		Me.txtSonotaNiniTsumitateZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
		Me.txtSonotaNiniTsumitateZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
		Me.txtSonotaNiniTsumitateZenkihi.Name = "txtSonotaNiniTsumitateZenkihi"
		Me.txtSonotaNiniTsumitateZenkihi.ReadOnly = True
		Me.txtSonotaNiniTsumitateZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtSonotaNiniTsumitateZenkihi.Size = New System.Drawing.Size(64, 24)
		Me.txtSonotaNiniTsumitateZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaNiniTsumitateZenkihi.TabIndex = 20
		Me.txtSonotaNiniTsumitateZenkihi.TabStop = False
		Me.txtSonotaNiniTsumitateZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtSonotaNiniTsumitateZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtSonotaNiniTsumitateZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
		'txtSonotaNiniTsumitateSagaku
		Me.txtSonotaNiniTsumitateSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
		Me.txtSonotaNiniTsumitateSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtSonotaNiniTsumitateSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
		Me.txtSonotaNiniTsumitateSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###","","","-","","0","")
		Me.txtSonotaNiniTsumitateSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaNiniTsumitateSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(128,Byte))
		Me.txtSonotaNiniTsumitateSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###","","","-","","0","")
		Me.txtSonotaNiniTsumitateSagaku.Location = New System.Drawing.Point(557, 164)
		Me.txtSonotaNiniTsumitateSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
		Me.txtSonotaNiniTsumitateSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
		Me.txtSonotaNiniTsumitateSagaku.Name = "txtSonotaNiniTsumitateSagaku"
		Me.txtSonotaNiniTsumitateSagaku.ReadOnly = True
		Me.txtSonotaNiniTsumitateSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtSonotaNiniTsumitateSagaku.Size = New System.Drawing.Size(152, 24)
		Me.txtSonotaNiniTsumitateSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaNiniTsumitateSagaku.TabIndex = 19
		Me.txtSonotaNiniTsumitateSagaku.TabStop = False
		Me.txtSonotaNiniTsumitateSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtSonotaNiniTsumitateSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtSonotaNiniTsumitateSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
		'txtSonotaZenkiNiniTsumitateKingaku
		Me.txtSonotaZenkiNiniTsumitateKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtSonotaZenkiNiniTsumitateKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
		Me.txtSonotaZenkiNiniTsumitateKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###","","","-","","","")
		Me.txtSonotaZenkiNiniTsumitateKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaZenkiNiniTsumitateKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(128,Byte))
		Me.txtSonotaZenkiNiniTsumitateKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###","","","-","","0","")
		Me.txtSonotaZenkiNiniTsumitateKingaku.Location = New System.Drawing.Point(402, 164)
		Me.txtSonotaZenkiNiniTsumitateKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
		Me.txtSonotaZenkiNiniTsumitateKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
		Me.txtSonotaZenkiNiniTsumitateKingaku.Name = "txtSonotaZenkiNiniTsumitateKingaku"
		Me.txtSonotaZenkiNiniTsumitateKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtSonotaZenkiNiniTsumitateKingaku.Size = New System.Drawing.Size(152, 24)
		Me.txtSonotaZenkiNiniTsumitateKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaZenkiNiniTsumitateKingaku.TabIndex = 18
		Me.txtSonotaZenkiNiniTsumitateKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtSonotaZenkiNiniTsumitateKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtSonotaZenkiNiniTsumitateKingaku.Value = Nothing
		'txtSonotaTokiNiniTsumitateKingaku
		Me.txtSonotaTokiNiniTsumitateKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtSonotaTokiNiniTsumitateKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
		Me.txtSonotaTokiNiniTsumitateKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###","","","-","","","")
		Me.txtSonotaTokiNiniTsumitateKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaTokiNiniTsumitateKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(128,Byte))
		Me.txtSonotaTokiNiniTsumitateKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###","","","-","","0","")
		Me.txtSonotaTokiNiniTsumitateKingaku.Location = New System.Drawing.Point(247, 164)
		Me.txtSonotaTokiNiniTsumitateKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
		Me.txtSonotaTokiNiniTsumitateKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
		Me.txtSonotaTokiNiniTsumitateKingaku.Name = "txtSonotaTokiNiniTsumitateKingaku"
		Me.txtSonotaTokiNiniTsumitateKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtSonotaTokiNiniTsumitateKingaku.Size = New System.Drawing.Size(152, 24)
		Me.txtSonotaTokiNiniTsumitateKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaTokiNiniTsumitateKingaku.TabIndex = 17
		Me.txtSonotaTokiNiniTsumitateKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtSonotaTokiNiniTsumitateKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtSonotaTokiNiniTsumitateKingaku.Value = Nothing
		'txtSonotaNiniTsumitateName
		Me.txtSonotaNiniTsumitateName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaNiniTsumitateName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(128,Byte))
		Me.txtSonotaNiniTsumitateName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txtSonotaNiniTsumitateName.Location = New System.Drawing.Point(14, 164)
		Me.txtSonotaNiniTsumitateName.MaxLength = 28
		Me.txtSonotaNiniTsumitateName.Name = "txtSonotaNiniTsumitateName"
		Me.txtSonotaNiniTsumitateName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtSonotaNiniTsumitateName.Size = New System.Drawing.Size(230, 24)
		Me.txtSonotaNiniTsumitateName.TabIndex = 16
		Me.txtSonotaNiniTsumitateName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		'txtSonotaYakuinShoyoZenkihi
		Me.txtSonotaYakuinShoyoZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
		Me.txtSonotaYakuinShoyoZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
		Me.txtSonotaYakuinShoyoZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
		Me.txtSonotaYakuinShoyoZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0","","","-","","0.0","")
		Me.txtSonotaYakuinShoyoZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaYakuinShoyoZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(128,Byte))
		Me.txtSonotaYakuinShoyoZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0","","","-","","0.0","")
		Me.txtSonotaYakuinShoyoZenkihi.Location = New System.Drawing.Point(712, 141)
		Me.txtSonotaYakuinShoyoZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
		Me.txtSonotaYakuinShoyoZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
		Me.txtSonotaYakuinShoyoZenkihi.Name = "txtSonotaYakuinShoyoZenkihi"
		Me.txtSonotaYakuinShoyoZenkihi.ReadOnly = True
		Me.txtSonotaYakuinShoyoZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtSonotaYakuinShoyoZenkihi.Size = New System.Drawing.Size(64, 24)
		Me.txtSonotaYakuinShoyoZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaYakuinShoyoZenkihi.TabIndex = 15
		Me.txtSonotaYakuinShoyoZenkihi.TabStop = False
		Me.txtSonotaYakuinShoyoZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtSonotaYakuinShoyoZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtSonotaYakuinShoyoZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
		'txtSonotaYakuinShoyoSagaku
		Me.txtSonotaYakuinShoyoSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
		Me.txtSonotaYakuinShoyoSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtSonotaYakuinShoyoSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
		Me.txtSonotaYakuinShoyoSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###","","","-","","0","")
		Me.txtSonotaYakuinShoyoSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaYakuinShoyoSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(128,Byte))
		Me.txtSonotaYakuinShoyoSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###","","","-","","0","")
		Me.txtSonotaYakuinShoyoSagaku.Location = New System.Drawing.Point(557, 141)
		Me.txtSonotaYakuinShoyoSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
		Me.txtSonotaYakuinShoyoSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
		Me.txtSonotaYakuinShoyoSagaku.Name = "txtSonotaYakuinShoyoSagaku"
		Me.txtSonotaYakuinShoyoSagaku.ReadOnly = True
		Me.txtSonotaYakuinShoyoSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtSonotaYakuinShoyoSagaku.Size = New System.Drawing.Size(152, 24)
		Me.txtSonotaYakuinShoyoSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaYakuinShoyoSagaku.TabIndex = 14
		Me.txtSonotaYakuinShoyoSagaku.TabStop = False
		Me.txtSonotaYakuinShoyoSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtSonotaYakuinShoyoSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtSonotaYakuinShoyoSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
		'txtSonotaZenkiYakuinShoyoKingaku
		Me.txtSonotaZenkiYakuinShoyoKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtSonotaZenkiYakuinShoyoKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
		Me.txtSonotaZenkiYakuinShoyoKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###","","","-","","","")
		Me.txtSonotaZenkiYakuinShoyoKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaZenkiYakuinShoyoKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(128,Byte))
		Me.txtSonotaZenkiYakuinShoyoKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###","","","-","","0","")
		Me.txtSonotaZenkiYakuinShoyoKingaku.Location = New System.Drawing.Point(402, 141)
		Me.txtSonotaZenkiYakuinShoyoKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
		Me.txtSonotaZenkiYakuinShoyoKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
		Me.txtSonotaZenkiYakuinShoyoKingaku.Name = "txtSonotaZenkiYakuinShoyoKingaku"
		Me.txtSonotaZenkiYakuinShoyoKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtSonotaZenkiYakuinShoyoKingaku.Size = New System.Drawing.Size(152, 24)
		Me.txtSonotaZenkiYakuinShoyoKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaZenkiYakuinShoyoKingaku.TabIndex = 13
		Me.txtSonotaZenkiYakuinShoyoKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtSonotaZenkiYakuinShoyoKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtSonotaZenkiYakuinShoyoKingaku.Value = Nothing
		'txtSonotaTokiYakuinShoyoKingaku
		Me.txtSonotaTokiYakuinShoyoKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtSonotaTokiYakuinShoyoKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
		Me.txtSonotaTokiYakuinShoyoKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###","","","-","","","")
		Me.txtSonotaTokiYakuinShoyoKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaTokiYakuinShoyoKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(128,Byte))
		Me.txtSonotaTokiYakuinShoyoKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###","","","-","","0","")
		Me.txtSonotaTokiYakuinShoyoKingaku.Location = New System.Drawing.Point(247, 141)
		Me.txtSonotaTokiYakuinShoyoKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
		Me.txtSonotaTokiYakuinShoyoKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
		Me.txtSonotaTokiYakuinShoyoKingaku.Name = "txtSonotaTokiYakuinShoyoKingaku"
		Me.txtSonotaTokiYakuinShoyoKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtSonotaTokiYakuinShoyoKingaku.Size = New System.Drawing.Size(152, 24)
		Me.txtSonotaTokiYakuinShoyoKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaTokiYakuinShoyoKingaku.TabIndex = 12
		Me.txtSonotaTokiYakuinShoyoKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtSonotaTokiYakuinShoyoKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtSonotaTokiYakuinShoyoKingaku.Value = Nothing
		'txtSonotaYakuinShoyoName
		Me.txtSonotaYakuinShoyoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaYakuinShoyoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(128,Byte))
		Me.txtSonotaYakuinShoyoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txtSonotaYakuinShoyoName.Location = New System.Drawing.Point(14, 141)
		Me.txtSonotaYakuinShoyoName.MaxLength = 28
		Me.txtSonotaYakuinShoyoName.Name = "txtSonotaYakuinShoyoName"
		Me.txtSonotaYakuinShoyoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtSonotaYakuinShoyoName.Size = New System.Drawing.Size(230, 24)
		Me.txtSonotaYakuinShoyoName.TabIndex = 11
		Me.txtSonotaYakuinShoyoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		'txtSonotaRiekiJunbiZenkihi
		Me.txtSonotaRiekiJunbiZenkihi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
		Me.txtSonotaRiekiJunbiZenkihi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 65536})
		Me.txtSonotaRiekiJunbiZenkihi.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
		Me.txtSonotaRiekiJunbiZenkihi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0","","","-","","0.0","")
		Me.txtSonotaRiekiJunbiZenkihi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaRiekiJunbiZenkihi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(128,Byte))
		Me.txtSonotaRiekiJunbiZenkihi.Format = New GrapeCity.Win.Input.NumberDisplayFormat("###0.0","","","-","","0.0","")
		Me.txtSonotaRiekiJunbiZenkihi.Location = New System.Drawing.Point(712, 118)
		Me.txtSonotaRiekiJunbiZenkihi.MaxValue = New Decimal(New Integer() {99999, 0, 0, 65536})
		Me.txtSonotaRiekiJunbiZenkihi.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147418112})
		Me.txtSonotaRiekiJunbiZenkihi.Name = "txtSonotaRiekiJunbiZenkihi"
		Me.txtSonotaRiekiJunbiZenkihi.ReadOnly = True
		Me.txtSonotaRiekiJunbiZenkihi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtSonotaRiekiJunbiZenkihi.Size = New System.Drawing.Size(64, 24)
		Me.txtSonotaRiekiJunbiZenkihi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaRiekiJunbiZenkihi.TabIndex = 10
		Me.txtSonotaRiekiJunbiZenkihi.TabStop = False
		Me.txtSonotaRiekiJunbiZenkihi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtSonotaRiekiJunbiZenkihi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtSonotaRiekiJunbiZenkihi.Value = New Decimal(New Integer() {0, 0, 0, 65536})
		'txtSonotaRiekiJunbiSagaku
		Me.txtSonotaRiekiJunbiSagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
		Me.txtSonotaRiekiJunbiSagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtSonotaRiekiJunbiSagaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
		Me.txtSonotaRiekiJunbiSagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###","","","-","","0","")
		Me.txtSonotaRiekiJunbiSagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaRiekiJunbiSagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(128,Byte))
		Me.txtSonotaRiekiJunbiSagaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###","","","-","","0","")
		Me.txtSonotaRiekiJunbiSagaku.Location = New System.Drawing.Point(557, 118)
		Me.txtSonotaRiekiJunbiSagaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
		Me.txtSonotaRiekiJunbiSagaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
		Me.txtSonotaRiekiJunbiSagaku.Name = "txtSonotaRiekiJunbiSagaku"
		Me.txtSonotaRiekiJunbiSagaku.ReadOnly = True
		Me.txtSonotaRiekiJunbiSagaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtSonotaRiekiJunbiSagaku.Size = New System.Drawing.Size(152, 24)
		Me.txtSonotaRiekiJunbiSagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaRiekiJunbiSagaku.TabIndex = 9
		Me.txtSonotaRiekiJunbiSagaku.TabStop = False
		Me.txtSonotaRiekiJunbiSagaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtSonotaRiekiJunbiSagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtSonotaRiekiJunbiSagaku.Value = New Decimal(New Integer() {0, 0, 0, 0})
		'txtSonotaZenkiRiekiJunbiKingaku
		Me.txtSonotaZenkiRiekiJunbiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtSonotaZenkiRiekiJunbiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
		Me.txtSonotaZenkiRiekiJunbiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###","","","-","","","")
		Me.txtSonotaZenkiRiekiJunbiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaZenkiRiekiJunbiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(128,Byte))
		Me.txtSonotaZenkiRiekiJunbiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###","","","-","","0","")
		Me.txtSonotaZenkiRiekiJunbiKingaku.Location = New System.Drawing.Point(402, 118)
		Me.txtSonotaZenkiRiekiJunbiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
		Me.txtSonotaZenkiRiekiJunbiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
		Me.txtSonotaZenkiRiekiJunbiKingaku.Name = "txtSonotaZenkiRiekiJunbiKingaku"
		Me.txtSonotaZenkiRiekiJunbiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtSonotaZenkiRiekiJunbiKingaku.Size = New System.Drawing.Size(152, 24)
		Me.txtSonotaZenkiRiekiJunbiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaZenkiRiekiJunbiKingaku.TabIndex = 8
		Me.txtSonotaZenkiRiekiJunbiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtSonotaZenkiRiekiJunbiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtSonotaZenkiRiekiJunbiKingaku.Value = Nothing
		'txtSonotaTokiRiekiJunbiKingaku
		Me.txtSonotaTokiRiekiJunbiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.txtSonotaTokiRiekiJunbiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
		Me.txtSonotaTokiRiekiJunbiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###","","","-","","","")
		Me.txtSonotaTokiRiekiJunbiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaTokiRiekiJunbiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(128,Byte))
		Me.txtSonotaTokiRiekiJunbiKingaku.Format = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###","","","-","","0","")
		Me.txtSonotaTokiRiekiJunbiKingaku.Location = New System.Drawing.Point(247, 118)
		Me.txtSonotaTokiRiekiJunbiKingaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
		Me.txtSonotaTokiRiekiJunbiKingaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
		Me.txtSonotaTokiRiekiJunbiKingaku.Name = "txtSonotaTokiRiekiJunbiKingaku"
		Me.txtSonotaTokiRiekiJunbiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtSonotaTokiRiekiJunbiKingaku.Size = New System.Drawing.Size(152, 24)
		Me.txtSonotaTokiRiekiJunbiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaTokiRiekiJunbiKingaku.TabIndex = 7
		Me.txtSonotaTokiRiekiJunbiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
		Me.txtSonotaTokiRiekiJunbiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		Me.txtSonotaTokiRiekiJunbiKingaku.Value = Nothing
		'txtSonotaRiekiJunbiName
		Me.txtSonotaRiekiJunbiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaRiekiJunbiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(128,Byte))
		Me.txtSonotaRiekiJunbiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txtSonotaRiekiJunbiName.Location = New System.Drawing.Point(14, 118)
		Me.txtSonotaRiekiJunbiName.MaxLength = 28
		Me.txtSonotaRiekiJunbiName.Name = "txtSonotaRiekiJunbiName"
		Me.txtSonotaRiekiJunbiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
		Me.txtSonotaRiekiJunbiName.Size = New System.Drawing.Size(230, 24)
		Me.txtSonotaRiekiJunbiName.TabIndex = 6
		Me.txtSonotaRiekiJunbiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
		'txtSonotaBunshoNaiyo
		Me.txtSonotaBunshoNaiyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
		Me.txtSonotaBunshoNaiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!,System.Drawing.FontStyle.Regular,System.Drawing.GraphicsUnit.Point,CType(128,Byte))
		Me.txtSonotaBunshoNaiyo.ImeMode = System.Windows.Forms.ImeMode.Hiragana
	End Sub

End Class
