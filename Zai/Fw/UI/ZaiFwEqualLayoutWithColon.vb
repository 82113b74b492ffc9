''' <summary>
''' A non-focusable control that shows a name in lblKinto alongside lblColon and keeps both labels
''' in step with its own appearance. After InitializeComponent, the constructor turns off TabStop
''' and the Selectable style, so Tab skips the control and it is not selected. Font and LabelFont
''' behave the same: both set the base font and copy it to the two labels. ForeColor and BackColor
''' also go to the base and to both labels, and the getters return the base values, so a label
''' changed directly is not reflected. Text reads and writes only lblKinto and never touches the
''' colon label.
''' </summary>
Public Class ZaiFwEqualLayoutWithColon

    Public Sub New()
        MyBase.New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        'TABの選択は無効（ラベルにフォーカスを持たせないため）
        Me.TabStop = False
        Me.SetStyle(ControlStyles.Selectable, False)

    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 均等割付ラベルのフォントを設定、もしくは取得します。
    ''' </summary>
    ''' <value>Font</value>
    ''' -----------------------------------------------------------------------------
    <System.ComponentModel.BrowsableAttribute(True), _
        System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property Font() As System.Drawing.Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal Value As System.Drawing.Font)
            MyBase.Font = Value
            Me.lblKinto.Font = MyBase.Font
            Me.lblColon.Font = MyBase.Font
        End Set
    End Property

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' ラベルのフォントを設定、もしくは取得します。
    ''' </summary>
    ''' <value>Font</value>
    ''' -----------------------------------------------------------------------------
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible), _
     System.ComponentModel.DefaultValue(GetType(Font), "MS UI Gothic, 11.25pt"), _
     System.ComponentModel.BrowsableAttribute(True), _
     System.ComponentModel.CategoryAttribute("表示"), _
     System.ComponentModel.Description("ラベルに適用するフォントを設定、もしくは取得します。")> _
    Public Property LabelFont() As Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal Value As Font)
            MyBase.Font = Value
            Me.lblKinto.Font = MyBase.Font
            Me.lblColon.Font = MyBase.Font
        End Set
    End Property
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' ラベルに表示する文字列を設定、もしくは取得します。
    ''' </summary>
    ''' <value>String</value>
    ''' -----------------------------------------------------------------------------
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible), _
          System.ComponentModel.BrowsableAttribute(True), _
          System.ComponentModel.Description("均等割付を行う名称を設定、もしくは取得します。")> _
     Public Overrides Property Text() As String
        Get
            Return Me.lblKinto.Text
        End Get
        Set(ByVal Value As String)
            Me.lblKinto.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' 前景色
    ''' </summary>
    Public Overrides Property ForeColor() As Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal Value As Color)
            MyBase.ForeColor = Value
            Me.lblKinto.ForeColor = MyBase.ForeColor
            Me.lblColon.ForeColor = MyBase.ForeColor
        End Set
    End Property

    ''' <summary>
    ''' 背景色
    ''' </summary>
    Public Overrides Property BackColor() As Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal Value As Color)
            MyBase.BackColor = Value
            Me.lblKinto.BackColor = MyBase.BackColor
            Me.lblColon.BackColor = MyBase.BackColor
        End Set
    End Property

End Class
