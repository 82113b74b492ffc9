<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmZaiMsKakuninMarkInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase


    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Friend WithEvents gpbKakuninMark As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKakuninMarkName1Left As Framework.UI.JalnorexLabel
    Friend WithEvents txtKakuninMarkName1 As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKakuninMarkName1Right As Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuninMarkName2Left As Framework.UI.JalnorexLabel
    Friend WithEvents txtKakuninMarkName2 As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKakuninMarkName2Right As Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuninMarkName3Left As Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuninMarkName3Right As Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuninMarkName4Left As Framework.UI.JalnorexLabel
    Friend WithEvents txtKakuninMarkName4 As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKakuninMarkName4Right As Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuninMarkName5Left As Framework.UI.JalnorexLabel
    Friend WithEvents txtKakuninMarkName5 As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKakuninMarkName5Right As Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuninMarkName6Left As Framework.UI.JalnorexLabel
    Friend WithEvents txtKakuninMarkName6 As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKakuninMarkName6Right As Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuninMarkName7Left As Framework.UI.JalnorexLabel
    Friend WithEvents txtKakuninMarkName7 As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKakuninMarkName7Right As Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuninMarkName8Left As Framework.UI.JalnorexLabel
    Friend WithEvents txtKakuninMarkName8 As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKakuninMarkName8Right As Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuninMarkName9Left As Framework.UI.JalnorexLabel
    Friend WithEvents txtKakuninMarkName9 As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKakuninMarkName9Right As Framework.UI.JalnorexLabel
    Friend WithEvents lblKakuninMarkName10Left As Framework.UI.JalnorexLabel
    Friend WithEvents txtKakuninMarkName10 As Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKakuninMarkName10Right As Framework.UI.JalnorexLabel
    Friend WithEvents txtKakuninMarkName3 As Framework.UI.JalnorexTextEditor

    '''<summary>
    ''' デザイナ サポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblKakuninMarkName1Left = New Framework.UI.JalnorexLabel
        Me.txtKakuninMarkName1 = New Framework.UI.JalnorexTextEditor
        Me.lblKakuninMarkName1Right = New Framework.UI.JalnorexLabel
        Me.lblKakuninMarkName2Left = New Framework.UI.JalnorexLabel
        Me.txtKakuninMarkName2 = New Framework.UI.JalnorexTextEditor
        Me.lblKakuninMarkName2Right = New Framework.UI.JalnorexLabel
        Me.lblKakuninMarkName3Left = New Framework.UI.JalnorexLabel
        Me.txtKakuninMarkName3 = New Framework.UI.JalnorexTextEditor
        Me.lblKakuninMarkName3Right = New Framework.UI.JalnorexLabel
        Me.lblKakuninMarkName4Left = New Framework.UI.JalnorexLabel
        Me.txtKakuninMarkName4 = New Framework.UI.JalnorexTextEditor
        Me.lblKakuninMarkName4Right = New Framework.UI.JalnorexLabel
        Me.lblKakuninMarkName5Left = New Framework.UI.JalnorexLabel
        Me.txtKakuninMarkName5 = New Framework.UI.JalnorexTextEditor
        Me.lblKakuninMarkName5Right = New Framework.UI.JalnorexLabel
        Me.lblKakuninMarkName6Left = New Framework.UI.JalnorexLabel
        Me.txtKakuninMarkName6 = New Framework.UI.JalnorexTextEditor
        Me.lblKakuninMarkName6Right = New Framework.UI.JalnorexLabel
        Me.lblKakuninMarkName7Left = New Framework.UI.JalnorexLabel
        Me.txtKakuninMarkName7 = New Framework.UI.JalnorexTextEditor
        Me.lblKakuninMarkName7Right = New Framework.UI.JalnorexLabel
        Me.lblKakuninMarkName8Left = New Framework.UI.JalnorexLabel
        Me.txtKakuninMarkName8 = New Framework.UI.JalnorexTextEditor
        Me.lblKakuninMarkName8Right = New Framework.UI.JalnorexLabel
        Me.lblKakuninMarkName9Left = New Framework.UI.JalnorexLabel
        Me.txtKakuninMarkName9 = New Framework.UI.JalnorexTextEditor
        Me.lblKakuninMarkName9Right = New Framework.UI.JalnorexLabel
        Me.lblKakuninMarkName10Left = New Framework.UI.JalnorexLabel
        Me.txtKakuninMarkName10 = New Framework.UI.JalnorexTextEditor
        Me.lblKakuninMarkName10Right = New Framework.UI.JalnorexLabel
        Me.gpbKakuninMark = New Framework.UI.JalnorexGroupBox
        CType(Me.txtKakuninMarkName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKakuninMarkName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKakuninMarkName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKakuninMarkName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKakuninMarkName5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKakuninMarkName6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKakuninMarkName7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKakuninMarkName8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKakuninMarkName9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKakuninMarkName10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKakuninMark, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKakuninMark.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBaseHeader.IsDisplayBtnTodokede = True
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'lblKakuninMarkName1Left
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKakuninMarkName1Left.Appearance = Appearance1
        Me.lblKakuninMarkName1Left.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMarkName1Left.Location = New System.Drawing.Point(16, 24)
        Me.lblKakuninMarkName1Left.Name = "lblKakuninMarkName1Left"
        Me.lblKakuninMarkName1Left.Size = New System.Drawing.Size(10, 20)
        Me.lblKakuninMarkName1Left.TabIndex = 21
        Me.lblKakuninMarkName1Left.Text = "（"
        '
        'txtKakuninMarkName1
        '
        Me.txtKakuninMarkName1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuninMarkName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuninMarkName1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKakuninMarkName1.Location = New System.Drawing.Point(35, 24)
        Me.txtKakuninMarkName1.MaxLength = 2
        Me.txtKakuninMarkName1.MenuRightEnabled = True
        Me.txtKakuninMarkName1.Name = "txtKakuninMarkName1"
        Me.txtKakuninMarkName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKakuninMarkName1.Size = New System.Drawing.Size(25, 20)
        Me.txtKakuninMarkName1.TabIndex = 0
        '
        'lblKakuninMarkName1Right
        '
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblKakuninMarkName1Right.Appearance = Appearance31
        Me.lblKakuninMarkName1Right.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMarkName1Right.Location = New System.Drawing.Point(67, 24)
        Me.lblKakuninMarkName1Right.Name = "lblKakuninMarkName1Right"
        Me.lblKakuninMarkName1Right.Size = New System.Drawing.Size(10, 20)
        Me.lblKakuninMarkName1Right.TabIndex = 22
        Me.lblKakuninMarkName1Right.Text = "）"
        '
        'lblKakuninMarkName2Left
        '
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblKakuninMarkName2Left.Appearance = Appearance32
        Me.lblKakuninMarkName2Left.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMarkName2Left.Location = New System.Drawing.Point(16, 64)
        Me.lblKakuninMarkName2Left.Name = "lblKakuninMarkName2Left"
        Me.lblKakuninMarkName2Left.Size = New System.Drawing.Size(10, 20)
        Me.lblKakuninMarkName2Left.TabIndex = 23
        Me.lblKakuninMarkName2Left.Text = "（"
        '
        'txtKakuninMarkName2
        '
        Me.txtKakuninMarkName2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuninMarkName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuninMarkName2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKakuninMarkName2.Location = New System.Drawing.Point(35, 64)
        Me.txtKakuninMarkName2.MaxLength = 2
        Me.txtKakuninMarkName2.Name = "txtKakuninMarkName2"
        Me.txtKakuninMarkName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKakuninMarkName2.Size = New System.Drawing.Size(25, 20)
        Me.txtKakuninMarkName2.TabIndex = 1
        '
        'lblKakuninMarkName2Right
        '
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblKakuninMarkName2Right.Appearance = Appearance33
        Me.lblKakuninMarkName2Right.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMarkName2Right.Location = New System.Drawing.Point(67, 64)
        Me.lblKakuninMarkName2Right.Name = "lblKakuninMarkName2Right"
        Me.lblKakuninMarkName2Right.Size = New System.Drawing.Size(10, 20)
        Me.lblKakuninMarkName2Right.TabIndex = 24
        Me.lblKakuninMarkName2Right.Text = "）"
        '
        'lblKakuninMarkName3Left
        '
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblKakuninMarkName3Left.Appearance = Appearance34
        Me.lblKakuninMarkName3Left.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMarkName3Left.Location = New System.Drawing.Point(16, 104)
        Me.lblKakuninMarkName3Left.Name = "lblKakuninMarkName3Left"
        Me.lblKakuninMarkName3Left.Size = New System.Drawing.Size(10, 20)
        Me.lblKakuninMarkName3Left.TabIndex = 25
        Me.lblKakuninMarkName3Left.Text = "（"
        '
        'txtKakuninMarkName3
        '
        Me.txtKakuninMarkName3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuninMarkName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuninMarkName3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKakuninMarkName3.Location = New System.Drawing.Point(35, 104)
        Me.txtKakuninMarkName3.MaxLength = 2
        Me.txtKakuninMarkName3.Name = "txtKakuninMarkName3"
        Me.txtKakuninMarkName3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKakuninMarkName3.Size = New System.Drawing.Size(25, 20)
        Me.txtKakuninMarkName3.TabIndex = 2
        '
        'lblKakuninMarkName3Right
        '
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblKakuninMarkName3Right.Appearance = Appearance35
        Me.lblKakuninMarkName3Right.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMarkName3Right.Location = New System.Drawing.Point(67, 104)
        Me.lblKakuninMarkName3Right.Name = "lblKakuninMarkName3Right"
        Me.lblKakuninMarkName3Right.Size = New System.Drawing.Size(10, 20)
        Me.lblKakuninMarkName3Right.TabIndex = 26
        Me.lblKakuninMarkName3Right.Text = "）"
        '
        'lblKakuninMarkName4Left
        '
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblKakuninMarkName4Left.Appearance = Appearance36
        Me.lblKakuninMarkName4Left.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMarkName4Left.Location = New System.Drawing.Point(16, 144)
        Me.lblKakuninMarkName4Left.Name = "lblKakuninMarkName4Left"
        Me.lblKakuninMarkName4Left.Size = New System.Drawing.Size(10, 20)
        Me.lblKakuninMarkName4Left.TabIndex = 27
        Me.lblKakuninMarkName4Left.Text = "（"
        '
        'txtKakuninMarkName4
        '
        Me.txtKakuninMarkName4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuninMarkName4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuninMarkName4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKakuninMarkName4.Location = New System.Drawing.Point(35, 144)
        Me.txtKakuninMarkName4.MaxLength = 2
        Me.txtKakuninMarkName4.Name = "txtKakuninMarkName4"
        Me.txtKakuninMarkName4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKakuninMarkName4.Size = New System.Drawing.Size(25, 20)
        Me.txtKakuninMarkName4.TabIndex = 3
        '
        'lblKakuninMarkName4Right
        '
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblKakuninMarkName4Right.Appearance = Appearance37
        Me.lblKakuninMarkName4Right.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMarkName4Right.Location = New System.Drawing.Point(67, 144)
        Me.lblKakuninMarkName4Right.Name = "lblKakuninMarkName4Right"
        Me.lblKakuninMarkName4Right.Size = New System.Drawing.Size(10, 20)
        Me.lblKakuninMarkName4Right.TabIndex = 28
        Me.lblKakuninMarkName4Right.Text = "）"
        '
        'lblKakuninMarkName5Left
        '
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblKakuninMarkName5Left.Appearance = Appearance38
        Me.lblKakuninMarkName5Left.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMarkName5Left.Location = New System.Drawing.Point(16, 184)
        Me.lblKakuninMarkName5Left.Name = "lblKakuninMarkName5Left"
        Me.lblKakuninMarkName5Left.Size = New System.Drawing.Size(10, 20)
        Me.lblKakuninMarkName5Left.TabIndex = 29
        Me.lblKakuninMarkName5Left.Text = "（"
        '
        'txtKakuninMarkName5
        '
        Me.txtKakuninMarkName5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuninMarkName5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuninMarkName5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKakuninMarkName5.Location = New System.Drawing.Point(35, 184)
        Me.txtKakuninMarkName5.MaxLength = 2
        Me.txtKakuninMarkName5.Name = "txtKakuninMarkName5"
        Me.txtKakuninMarkName5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKakuninMarkName5.Size = New System.Drawing.Size(25, 20)
        Me.txtKakuninMarkName5.TabIndex = 4
        '
        'lblKakuninMarkName5Right
        '
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblKakuninMarkName5Right.Appearance = Appearance25
        Me.lblKakuninMarkName5Right.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMarkName5Right.Location = New System.Drawing.Point(67, 184)
        Me.lblKakuninMarkName5Right.Name = "lblKakuninMarkName5Right"
        Me.lblKakuninMarkName5Right.Size = New System.Drawing.Size(10, 20)
        Me.lblKakuninMarkName5Right.TabIndex = 30
        Me.lblKakuninMarkName5Right.Text = "）"
        '
        'lblKakuninMarkName6Left
        '
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblKakuninMarkName6Left.Appearance = Appearance26
        Me.lblKakuninMarkName6Left.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMarkName6Left.Location = New System.Drawing.Point(117, 24)
        Me.lblKakuninMarkName6Left.Name = "lblKakuninMarkName6Left"
        Me.lblKakuninMarkName6Left.Size = New System.Drawing.Size(10, 20)
        Me.lblKakuninMarkName6Left.TabIndex = 31
        Me.lblKakuninMarkName6Left.Text = "（"
        '
        'txtKakuninMarkName6
        '
        Me.txtKakuninMarkName6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuninMarkName6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuninMarkName6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKakuninMarkName6.Location = New System.Drawing.Point(136, 24)
        Me.txtKakuninMarkName6.MaxLength = 2
        Me.txtKakuninMarkName6.Name = "txtKakuninMarkName6"
        Me.txtKakuninMarkName6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKakuninMarkName6.Size = New System.Drawing.Size(25, 20)
        Me.txtKakuninMarkName6.TabIndex = 5
        '
        'lblKakuninMarkName6Right
        '
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblKakuninMarkName6Right.Appearance = Appearance27
        Me.lblKakuninMarkName6Right.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMarkName6Right.Location = New System.Drawing.Point(168, 24)
        Me.lblKakuninMarkName6Right.Name = "lblKakuninMarkName6Right"
        Me.lblKakuninMarkName6Right.Size = New System.Drawing.Size(10, 20)
        Me.lblKakuninMarkName6Right.TabIndex = 32
        Me.lblKakuninMarkName6Right.Text = "）"
        '
        'lblKakuninMarkName7Left
        '
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblKakuninMarkName7Left.Appearance = Appearance28
        Me.lblKakuninMarkName7Left.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMarkName7Left.Location = New System.Drawing.Point(117, 64)
        Me.lblKakuninMarkName7Left.Name = "lblKakuninMarkName7Left"
        Me.lblKakuninMarkName7Left.Size = New System.Drawing.Size(10, 20)
        Me.lblKakuninMarkName7Left.TabIndex = 33
        Me.lblKakuninMarkName7Left.Text = "（"
        '
        'txtKakuninMarkName7
        '
        Me.txtKakuninMarkName7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuninMarkName7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuninMarkName7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKakuninMarkName7.Location = New System.Drawing.Point(136, 64)
        Me.txtKakuninMarkName7.MaxLength = 2
        Me.txtKakuninMarkName7.Name = "txtKakuninMarkName7"
        Me.txtKakuninMarkName7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKakuninMarkName7.Size = New System.Drawing.Size(25, 20)
        Me.txtKakuninMarkName7.TabIndex = 6
        '
        'lblKakuninMarkName7Right
        '
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblKakuninMarkName7Right.Appearance = Appearance29
        Me.lblKakuninMarkName7Right.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMarkName7Right.Location = New System.Drawing.Point(168, 64)
        Me.lblKakuninMarkName7Right.Name = "lblKakuninMarkName7Right"
        Me.lblKakuninMarkName7Right.Size = New System.Drawing.Size(10, 20)
        Me.lblKakuninMarkName7Right.TabIndex = 34
        Me.lblKakuninMarkName7Right.Text = "）"
        '
        'lblKakuninMarkName8Left
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKakuninMarkName8Left.Appearance = Appearance7
        Me.lblKakuninMarkName8Left.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMarkName8Left.Location = New System.Drawing.Point(117, 104)
        Me.lblKakuninMarkName8Left.Name = "lblKakuninMarkName8Left"
        Me.lblKakuninMarkName8Left.Size = New System.Drawing.Size(10, 20)
        Me.lblKakuninMarkName8Left.TabIndex = 35
        Me.lblKakuninMarkName8Left.Text = "（"
        '
        'txtKakuninMarkName8
        '
        Me.txtKakuninMarkName8.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuninMarkName8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuninMarkName8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKakuninMarkName8.Location = New System.Drawing.Point(136, 104)
        Me.txtKakuninMarkName8.MaxLength = 2
        Me.txtKakuninMarkName8.Name = "txtKakuninMarkName8"
        Me.txtKakuninMarkName8.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKakuninMarkName8.Size = New System.Drawing.Size(25, 20)
        Me.txtKakuninMarkName8.TabIndex = 7
        '
        'lblKakuninMarkName8Right
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKakuninMarkName8Right.Appearance = Appearance2
        Me.lblKakuninMarkName8Right.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMarkName8Right.Location = New System.Drawing.Point(168, 104)
        Me.lblKakuninMarkName8Right.Name = "lblKakuninMarkName8Right"
        Me.lblKakuninMarkName8Right.Size = New System.Drawing.Size(10, 20)
        Me.lblKakuninMarkName8Right.TabIndex = 36
        Me.lblKakuninMarkName8Right.Text = "）"
        '
        'lblKakuninMarkName9Left
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKakuninMarkName9Left.Appearance = Appearance3
        Me.lblKakuninMarkName9Left.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMarkName9Left.Location = New System.Drawing.Point(117, 144)
        Me.lblKakuninMarkName9Left.Name = "lblKakuninMarkName9Left"
        Me.lblKakuninMarkName9Left.Size = New System.Drawing.Size(10, 20)
        Me.lblKakuninMarkName9Left.TabIndex = 37
        Me.lblKakuninMarkName9Left.Text = "（"
        '
        'txtKakuninMarkName9
        '
        Me.txtKakuninMarkName9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuninMarkName9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuninMarkName9.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKakuninMarkName9.Location = New System.Drawing.Point(136, 144)
        Me.txtKakuninMarkName9.MaxLength = 2
        Me.txtKakuninMarkName9.Name = "txtKakuninMarkName9"
        Me.txtKakuninMarkName9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKakuninMarkName9.Size = New System.Drawing.Size(25, 20)
        Me.txtKakuninMarkName9.TabIndex = 8
        '
        'lblKakuninMarkName9Right
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKakuninMarkName9Right.Appearance = Appearance4
        Me.lblKakuninMarkName9Right.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMarkName9Right.Location = New System.Drawing.Point(168, 144)
        Me.lblKakuninMarkName9Right.Name = "lblKakuninMarkName9Right"
        Me.lblKakuninMarkName9Right.Size = New System.Drawing.Size(10, 20)
        Me.lblKakuninMarkName9Right.TabIndex = 38
        Me.lblKakuninMarkName9Right.Text = "）"
        '
        'lblKakuninMarkName10Left
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKakuninMarkName10Left.Appearance = Appearance5
        Me.lblKakuninMarkName10Left.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMarkName10Left.Location = New System.Drawing.Point(117, 184)
        Me.lblKakuninMarkName10Left.Name = "lblKakuninMarkName10Left"
        Me.lblKakuninMarkName10Left.Size = New System.Drawing.Size(10, 20)
        Me.lblKakuninMarkName10Left.TabIndex = 39
        Me.lblKakuninMarkName10Left.Text = "（"
        '
        'txtKakuninMarkName10
        '
        Me.txtKakuninMarkName10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuninMarkName10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuninMarkName10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKakuninMarkName10.Location = New System.Drawing.Point(136, 184)
        Me.txtKakuninMarkName10.MaxLength = 2
        Me.txtKakuninMarkName10.Name = "txtKakuninMarkName10"
        Me.txtKakuninMarkName10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKakuninMarkName10.Size = New System.Drawing.Size(25, 20)
        Me.txtKakuninMarkName10.TabIndex = 9
        '
        'lblKakuninMarkName10Right
        '
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKakuninMarkName10Right.Appearance = Appearance30
        Me.lblKakuninMarkName10Right.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuninMarkName10Right.Location = New System.Drawing.Point(168, 184)
        Me.lblKakuninMarkName10Right.Name = "lblKakuninMarkName10Right"
        Me.lblKakuninMarkName10Right.Size = New System.Drawing.Size(10, 20)
        Me.lblKakuninMarkName10Right.TabIndex = 40
        Me.lblKakuninMarkName10Right.Text = "）"
        '
        'gpbKakuninMark
        '
        Me.gpbKakuninMark.Controls.Add(Me.lblKakuninMarkName1Left)
        Me.gpbKakuninMark.Controls.Add(Me.txtKakuninMarkName1)
        Me.gpbKakuninMark.Controls.Add(Me.lblKakuninMarkName1Right)
        Me.gpbKakuninMark.Controls.Add(Me.lblKakuninMarkName2Left)
        Me.gpbKakuninMark.Controls.Add(Me.txtKakuninMarkName2)
        Me.gpbKakuninMark.Controls.Add(Me.lblKakuninMarkName2Right)
        Me.gpbKakuninMark.Controls.Add(Me.lblKakuninMarkName3Left)
        Me.gpbKakuninMark.Controls.Add(Me.txtKakuninMarkName3)
        Me.gpbKakuninMark.Controls.Add(Me.lblKakuninMarkName3Right)
        Me.gpbKakuninMark.Controls.Add(Me.lblKakuninMarkName4Left)
        Me.gpbKakuninMark.Controls.Add(Me.txtKakuninMarkName4)
        Me.gpbKakuninMark.Controls.Add(Me.lblKakuninMarkName4Right)
        Me.gpbKakuninMark.Controls.Add(Me.lblKakuninMarkName5Left)
        Me.gpbKakuninMark.Controls.Add(Me.txtKakuninMarkName5)
        Me.gpbKakuninMark.Controls.Add(Me.lblKakuninMarkName5Right)
        Me.gpbKakuninMark.Controls.Add(Me.lblKakuninMarkName6Left)
        Me.gpbKakuninMark.Controls.Add(Me.txtKakuninMarkName6)
        Me.gpbKakuninMark.Controls.Add(Me.lblKakuninMarkName6Right)
        Me.gpbKakuninMark.Controls.Add(Me.lblKakuninMarkName7Left)
        Me.gpbKakuninMark.Controls.Add(Me.txtKakuninMarkName7)
        Me.gpbKakuninMark.Controls.Add(Me.lblKakuninMarkName7Right)
        Me.gpbKakuninMark.Controls.Add(Me.lblKakuninMarkName8Left)
        Me.gpbKakuninMark.Controls.Add(Me.txtKakuninMarkName8)
        Me.gpbKakuninMark.Controls.Add(Me.lblKakuninMarkName8Right)
        Me.gpbKakuninMark.Controls.Add(Me.lblKakuninMarkName9Left)
        Me.gpbKakuninMark.Controls.Add(Me.txtKakuninMarkName9)
        Me.gpbKakuninMark.Controls.Add(Me.lblKakuninMarkName9Right)
        Me.gpbKakuninMark.Controls.Add(Me.lblKakuninMarkName10Left)
        Me.gpbKakuninMark.Controls.Add(Me.txtKakuninMarkName10)
        Me.gpbKakuninMark.Controls.Add(Me.lblKakuninMarkName10Right)
        Me.gpbKakuninMark.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance6.ForeColor = System.Drawing.Color.Blue
        Me.gpbKakuninMark.HeaderAppearance = Appearance6
        Me.gpbKakuninMark.Location = New System.Drawing.Point(16, 48)
        Me.gpbKakuninMark.Name = "gpbKakuninMark"
        Me.gpbKakuninMark.Size = New System.Drawing.Size(200, 256)
        Me.gpbKakuninMark.TabIndex = 1
        Me.gpbKakuninMark.Text = "確認マーク"
        '
        'frmZaiMsKakuninMarkInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbKakuninMark)
        Me.Name = "frmZaiMsKakuninMarkInput"
        Me.Text = "確認マーク登録・訂正"
        Me.Controls.SetChildIndex(Me.gpbKakuninMark, 0)
        Me.Controls.SetChildIndex(Me.uclBaseHeader, 0)
        Me.Controls.SetChildIndex(Me.staBaseStatusBar, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFixGuide, 0)
        Me.Controls.SetChildIndex(Me.btnBaseAffirmation, 0)
        CType(Me.txtKakuninMarkName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuninMarkName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuninMarkName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuninMarkName4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuninMarkName5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuninMarkName6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuninMarkName7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuninMarkName8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuninMarkName9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKakuninMarkName10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKakuninMark, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKakuninMark.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
