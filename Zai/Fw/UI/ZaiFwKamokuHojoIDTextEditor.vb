' Wraps two child editors, txtKamokuCode and txtHojoKamokuCode, into one user control and keeps
' the second in step with the first. Most public properties simply read or write one child or
' both. Whenever the first box's code changes through the KamokuCode setter or
' SetKamokuNaibuIDDBValue, and again on entering the second box, the second box receives the first
' box's GetKamokuNaibuID. On Load and on every TextChanged of the first box, the second box is
' enabled only when GetHojoUseKbn is True; otherwise it is disabled and cleared. Enter, Tab and
' guide selection in the first box move focus to the second box when it is usable, or else to the
' next control on the form. The child events are re-raised as this control's own events, and the
' error state combines both children.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports GrapeCity.Win.Input

''' <summary>
''' Apart from the two fields below, every value lives in one of the two child editors, so the
''' children's state is the control's state.
''' </summary>
Public Class ZaiFwKamokuHojoIDTextEditor
    Inherits ZaiFwUserControlBase
    Implements IJalnorexErrorControl

#Region "変数定義"

    ''' <summary>
    ''' Cached copy of IsDrawGuideFlg that is pushed to both children. PageScroll reads this cached
    ''' value. It starts True, which matches the DefaultValue attribute on the property.
    ''' </summary>
    Private m_IsDrawGuideFlg As Boolean = True
    ''' <summary>
    ''' Backing value for BackColor. The getter returns this field instead of MyBase.BackColor, and
    ''' the setter never assigns the base. The children take the color while the container's own
    ''' background keeps whatever it inherits.
    ''' </summary>
    Private m_BackColor As System.Drawing.Color = System.Drawing.SystemColors.Window
#End Region

#Region "イベント定義"
    ''' <summary>
    ''' Raised when a guide pick completes the whole entry. That happens from the first box when its
    ''' pick does not use a second code, and after every pick in the second box.
    ''' </summary>
    Public Event GuideSelected()
    ''' <summary>
    ''' Raised from the first box's KeyExit, and also raised with a synthesized Enter argument from
    ''' txtKamokuCode_KeyDown after a successful Validate.
    ''' </summary>
    Public Event KamokuKeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs)
    Public Event HojoKeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs)
    ''' <summary>
    ''' Every handler here passes True for hasGuide, for both children and for both ChildEnter and
    ''' ChildLeave.
    ''' </summary>
    Public Event ChildEnter(ByVal sender As System.Object, ByVal e As System.EventArgs, ByVal hasGuide As Boolean)
    Public Event ChildLeave(ByVal sender As System.Object, ByVal e As System.EventArgs, ByVal hasGuide As Boolean)
    ''' <summary>
    ''' Both guide-selected events pass Me as sender, not the child box, so subscribers see this
    ''' composite control.
    ''' </summary>
    Public Event KamokuGuideSelected(ByVal sender As Object)
    Public Event HojoGuideSelected(ByVal sender As Object)
#End Region

#Region "コンストラクタ"
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
#End Region

#Region "オーバーライドプロパティ"

#Region "フォント(日本語表示対応)"
    ''' <summary>
    ''' Setting assigns the base font first and then copies MyBase.Font, not Value, to both boxes.
    ''' The children therefore match what the control itself reports after the base has handled the
    ''' assignment.
    ''' </summary>
    Public Overrides Property Font() As System.Drawing.Font
        Get
            Return MyBase.Font
        End Get
        Set(ByVal Value As System.Drawing.Font)
            MyBase.Font = Value
            txtKamokuCode.Font = MyBase.Font
            txtHojoKamokuCode.Font = MyBase.Font
        End Set
    End Property
#End Region

#Region "前景色(前景色デザイナ結果反映)"
    ''' <summary>
    ''' The DefaultValue attribute lets the designer skip serializing WindowText. Like Font, the
    ''' setter copies the base's resulting color to both children.
    ''' </summary>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "WindowText")> _
    Public Overrides Property ForeColor() As System.Drawing.Color
        Get
            Return MyBase.ForeColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            MyBase.ForeColor = Value
            txtKamokuCode.ForeColor = MyBase.ForeColor
            txtHojoKamokuCode.ForeColor = MyBase.ForeColor
        End Set
    End Property
#End Region

#Region "背景色(背景色マネージ反映)"
    ''' <summary>
    ''' The DefaultValue of Window matches the initial value of m_BackColor, so an untouched control
    ''' serializes no BackColor.
    ''' </summary>
    <System.ComponentModel.DefaultValue(GetType(System.Drawing.Color), "Window")> _
    Public Overrides Property BackColor() As System.Drawing.Color
        Get
            Return Me.m_BackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Me.m_BackColor = Value
            txtKamokuCode.BackColor = Me.m_BackColor
            txtHojoKamokuCode.BackColor = Me.m_BackColor
        End Set
    End Property
#End Region
#End Region

#Region "ReadOnly属性の設定"
    '''--------------------------------------------------
    ''' <summary>
    ''' コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。
    ''' </summary>
    ''' <returns>読み込み専用モードにするかどうかを示す値</returns>
    ''' <remarks></remarks>
    '''--------------------------------------------------
    <System.ComponentModel.Description("コントロールを読み込み専用モードにするかどうかを示す値を取得または設定します。"), System.ComponentModel.Category("Jalnorex"), System.ComponentModel.DefaultValue(False)> _
        Public Property [ReadOnly]() As Boolean
        Get
            ' The getter reports only the first box, while the setter writes both. The two agree
            ' only as long as ReadOnly is changed through this property.
            Return txtKamokuCode.ReadOnly
        End Get
        Set(ByVal Value As Boolean)
            txtKamokuCode.ReadOnly = Value
            txtHojoKamokuCode.ReadOnly = Value
        End Set
    End Property
#End Region

#Region "ガイドを表示するか取得または設定"
    '''--------------------------------------------------
    ''' <summary>
    ''' ガイドを表示するか取得または設定します
    ''' </summary>
    ''' <returns>trueでガイドを表示</returns>
    ''' <remarks>ガイドを表示するか取得または設定します</remarks>
    ''' <history>
    ''' </history>
    '''--------------------------------------------------
    <System.ComponentModel.Description("ガイドを表示するか取得または設定します"), System.ComponentModel.Category("Jalnorex"), System.ComponentModel.DefaultValue(True)> _
    Public Shadows Property IsDrawGuideFlg() As Boolean
        Get
            ' Shadows hides a base member of the same name. A caller holding a base-typed
            ' reference reaches the base member instead, and then neither the children nor
            ' m_IsDrawGuideFlg are updated.
            Return m_IsDrawGuideFlg
        End Get
        Set(ByVal Value As Boolean)
            m_IsDrawGuideFlg = Value
            txtKamokuCode.IsDrawGuideFlg = m_IsDrawGuideFlg
            txtHojoKamokuCode.IsDrawGuideFlg = m_IsDrawGuideFlg
        End Set
    End Property
#End Region

#Region "補助使用科目のみに制限するか取得または設定"
    ''' <summary>
    ''' 補助使用科目のみ表示するかを取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history></history>
    <System.ComponentModel.Description("補助使用科目のみ表示するか取得または設定します"), _
    System.ComponentModel.Category("Jalnorex"), _
    System.ComponentModel.DefaultValue(False)> _
        Public Property IsUseHojoOnlyFlg() As Boolean
        Get
            ' This filter and the other *OnlyFlg filters below act on the first box only; the
            ' second box is not touched.
            Return txtKamokuCode.IsUseHojoOnlyFlg
        End Get
        Set(ByVal Value As Boolean)
            txtKamokuCode.IsUseHojoOnlyFlg = Value
        End Set
    End Property
#End Region

#Region "損益科目のみに制限するか取得または設定"
    ''' <summary>
    ''' 損益科目のみ表示するか取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history></history>
    <System.ComponentModel.Description("損益科目のみ表示するか取得または設定します"), _
    System.ComponentModel.Category("Jalnorex"), _
    System.ComponentModel.DefaultValue(False)> _
    Public Property IsPLKamokuOnlyFlg() As Boolean
        Get
            Return txtKamokuCode.IsPLKamokuOnlyFlg
        End Get
        Set(ByVal Value As Boolean)
            txtKamokuCode.IsPLKamokuOnlyFlg = Value
        End Set
    End Property
#End Region

#Region "出納帳科目のみ表示するかを取得または設定します"
    ''' <summary>
    ''' 出納帳出力で使用する科目のみに制限するかを取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history></history>
    <System.ComponentModel.Category("Jalnorex"),
     System.ComponentModel.DefaultValue(False),
     System.ComponentModel.Description("出納帳出力で使用する科目のみに制限するか取得または設定します")>
        Public Property IsSuitochoOnlyFlg() As Boolean
        Get
            Return txtKamokuCode.IsSuitochoOnlyFlg
        End Get
        Set(ByVal value As Boolean)
            txtKamokuCode.IsSuitochoOnlyFlg = value
        End Set
    End Property
#End Region

#Region "科目データセット"
    '''--------------------------------------------------
    ''' <summary>
    ''' 科目ガイド内のデータセットを取得または設定します
    ''' </summary>
    ''' <returns>ZaiKanjoKamokuData</returns>
    ''' <remarks>科目ガイド内のデータセットを取得または設定します</remarks>
    ''' <history>
    ''' </history>
    '''--------------------------------------------------
    <System.ComponentModel.Category("Jalnorex"), _
     System.ComponentModel.Description("科目ガイド内のデータセットを取得または設定します")> _
        Public Property KamokuGuideData() As ZaiKanjoKamokuData
        Get
            ' The first box's guide data is passed straight through in both directions.
            Return Me.txtKamokuCode.GuideData
        End Get
        Set(ByVal Value As ZaiKanjoKamokuData)
            Me.txtKamokuCode.GuideData = Value
        End Set
    End Property
#End Region

#Region "補助データセット"
    '''--------------------------------------------------
    ''' <summary>
    ''' 補助ガイド内のデータセットを取得または設定します
    ''' </summary>
    ''' <returns>ZaiHojoKamokuData</returns>
    ''' <remarks>補助ガイド内のデータセットを取得または設定します</remarks>
    ''' <history>
    ''' </history>
    '''--------------------------------------------------
    <System.ComponentModel.Category("Jalnorex"), _
    System.ComponentModel.Description("補助ガイド内のデータセットを取得または設定します")> _
    Public Property HojoGuideData() As ZaiHojoKamokuData
        Get
            ' Reading still returns the second box's own guide data, even though it cannot be
            ' assigned through this property.
            Return Me.txtHojoKamokuCode.GuideData
        End Get
        Set(ByVal Value As ZaiHojoKamokuData)
            ' Assigning Nothing is accepted and ignored, so designer code that writes Nothing does
            ' not fail. Any other value throws, and the second box keeps its own data.
            If Value Is Nothing = False Then
                Throw New System.Exception("VerR04.1より本プロパティへの値の設定は使用できません。")
            End If
        End Set
    End Property
#End Region

#Region "科目コード取得"
    '''--------------------------------------------------
    ''' <summary>
    ''' 科目外部コードを取得または設定します
    ''' </summary>
    ''' <returns>String</returns>
    ''' <remarks>科目コードを取得します</remarks>
    ''' <history>
    ''' </history>
    '''--------------------------------------------------
    <System.ComponentModel.Category("Jalnorex"),
      System.ComponentModel.DefaultValue(-1),
       System.ComponentModel.Description("科目外部コードを取得または設定します")>
        Public Property KamokuCode() As Integer
        Get

            ' Reads the first box's raw text and maps it to an Integer. For example, "" becomes
            ' -1, and "0042" becomes 42 through CInt. Text that CInt cannot convert throws an
            ' InvalidCastException from the getter.
            Dim value As String = txtKamokuCode.Text

            If value.Equals("") = True Then
                value = "-1"
            End If

            Return CInt(value)

        End Get
        Set(ByVal Value As Integer)

            ' Setting -1 clears the box. The getter returns -1 for an empty box.
            If Value = -1 Then
                txtKamokuCode.Text = ""
            Else
                ' Any other value, including 0 or a negative number other than -1, is written as
                ' its decimal text; for example, 105 becomes "105".
                txtKamokuCode.Text = CStr(Value)
            End If
            ' This runs after the text assignment so that GetKamokuNaibuID reflects the new code.
            ' The second box then looks up its entries against the first box's current ID,
            ' including after a clear to -1.
            txtHojoKamokuCode.KamokuNaibuID = txtKamokuCode.GetKamokuNaibuID()


        End Set
    End Property
#End Region

#Region "補助コードの設定値を取得または設定します"
    '''--------------------------------------------------
    ''' <summary>
    ''' 補助外部コードを取得または設定します
    ''' </summary>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    '''--------------------------------------------------
    <System.ComponentModel.Category("Jalnorex"),
        System.ComponentModel.DefaultValue(""),
         System.ComponentModel.Description("補助外部コードを取得または設定します")>
        Public Property HojoCode() As String
        Get
            ' Unlike KamokuCode, there is no mapping for an empty box: an empty second box returns
            ' the empty text as is.
            Dim strValue As String = txtHojoKamokuCode.Text

            Return strValue

        End Get
        Set(ByVal Value As String)

            ' There is no check against the box being disabled here. A value written while the
            ' first code does not use the second box stays until the next TextChanged of the first
            ' box clears it.
            txtHojoKamokuCode.Text = Value

        End Set
    End Property
#End Region

#Region "科目コード入力チェック"
    '''--------------------------------------------------
    ''' <summary>
    ''' 科目コードユーザコントロール内でエラーチェックを行うかを取得または設定します
    ''' </summary>
    ''' <value>[True]=チェックあり / [False]=チェックなし</value>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    '''--------------------------------------------------
    <System.ComponentModel.DefaultValue(True),
    System.ComponentModel.Description("科目コードユーザコントロール内でエラーチェックを行うかを取得または設定します"),
   System.ComponentModel.Category("Jalnorex")>
        Public Property KamokuUseValid() As Boolean
        Get
            ' Turns the first box's own input check on or off. IsError and the error methods still
            ' query both boxes regardless of this setting.
            Return txtKamokuCode.UseValid
        End Get
        Set(ByVal Value As Boolean)
            txtKamokuCode.UseValid = Value
        End Set
    End Property
#End Region

#Region "科目コードのメッセージID取得"
    '''--------------------------------------------------
    ''' <summary>
    ''' 科目コードユーザコントロールのメッセージIDを取得または設定します
    ''' </summary>
    ''' <value>メッセージID</value>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    '''--------------------------------------------------
    <System.ComponentModel.Category("Jalnorex"), _
       System.ComponentModel.DefaultValue("Zai_Err_KamokuCode"), _
       System.ComponentModel.Description("科目コードユーザコントロールのメッセージIDを取得または設定します")> _
        Public Property KamokuMessageID() As String
        Get
            Return txtKamokuCode.MessageID
        End Get
        Set(ByVal Value As String)
            ' The ID is only handed to the first box; how it is used there is up to that box.
            txtKamokuCode.MessageID = Value
        End Set
    End Property
#End Region

#Region "補助コード入力チェック"
    '''--------------------------------------------------
    ''' <summary>
    ''' 補助コードユーザコントロール内でエラーチェックを行うかを取得または設定します
    ''' </summary>
    ''' <value>[True]=チェックあり / [False]=チェックなし</value>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    '''--------------------------------------------------
    <System.ComponentModel.DefaultValue(True),
    System.ComponentModel.Description("補助コードユーザコントロール内でエラーチェックを行うかを取得または設定します"),
    System.ComponentModel.Category("Jalnorex")>
        Public Property HojoUseValid() As Boolean
        Get
            Return txtHojoKamokuCode.UseValid
        End Get
        Set(ByVal Value As Boolean)
            ' Same pass-through as KamokuUseValid, but for the second box only.
            txtHojoKamokuCode.UseValid = Value
        End Set
    End Property
#End Region

#Region "補助コードのメッセージID取得"
    '''--------------------------------------------------
    ''' <summary>
    ''' 補助コードユーザコントロールのメッセージIDを取得または設定します
    ''' </summary>
    ''' <value>メッセージID</value>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    '''--------------------------------------------------
    <System.ComponentModel.DefaultValue("Zai_Err_HojoCode"),
    System.ComponentModel.Description("補助コードユーザコントロールのメッセージIDを取得または設定します"),
    System.ComponentModel.Category("Jalnorex")>
        Public Property HojoMessageID() As String
        Get
            Return txtHojoKamokuCode.MessageID
        End Get
        Set(ByVal Value As String)
            txtHojoKamokuCode.MessageID = Value
        End Set
    End Property
#End Region

#Region "値が変更されたか取得"
    '''--------------------------------------------------
    ''' <summary>
    ''' 科目コードが値に変更があったか取得または設定します
    ''' </summary>
    ''' <returns>Booleanr</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    '''--------------------------------------------------
    <System.ComponentModel.Browsable(False)> _
    Public Property KamokuModified() As Boolean
        Get
            ' Browsable(False) keeps this runtime-only flag out of the designer's property grid.
            ' Callers can reset it to False after saving to track later edits.
            Return txtKamokuCode.Modified
        End Get
        Set(ByVal Value As Boolean)
            txtKamokuCode.Modified = Value
        End Set
    End Property
#End Region

#Region "補助コードが値に変更があったかを取得または設定します"
    '''--------------------------------------------------
    ''' <summary>
    ''' 補助コードが値に変更があったか取得または設定します
    ''' </summary>
    ''' <returns>Booleanr</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    '''--------------------------------------------------
    <System.ComponentModel.Browsable(False)>
    Public Property HojoModified() As Boolean
        Get
            Return txtHojoKamokuCode.Modified
        End Get
        Set(ByVal Value As Boolean)
            txtHojoKamokuCode.Modified = Value
        End Set
    End Property
#End Region

#Region "エラー状態かをを取得"
    ''' -------------------------------------------------
    ''' <summary>
    ''' エラー状態かをを取得
    ''' </summary>
    ''' <returns>boolean</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -------------------------------------------------
    Public ReadOnly Property IsError As Boolean Implements IJalnorexErrorControl.IsError
        Get


            ' The first box is checked first and the getter returns as soon as one box reports an
            ' error. The result is True when either box is in error and False only when neither
            ' is.
            If txtKamokuCode.IsError = True Then
                Return True
            End If
            If txtHojoKamokuCode.IsError = True Then
                Return True
            End If

            Return False
        End Get
    End Property
#End Region

#Region "流動性預金科目のみに制限するか取得または設定"
    '''--------------------------------------------------
    ''' <summary>
    ''' 流動性預金科目のみに制限するか取得または設定します
    ''' </summary>
    ''' <value>Boolean</value>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    '''--------------------------------------------------
    <System.ComponentModel.Description("流動性預金科目のみに制限するか取得または設定します"), System.ComponentModel.Category("Jalnorex"), System.ComponentModel.DefaultValue(False)> _
    Public Property IsRyudoseiYokinOnlyFlg() As Boolean
        Get
            ' A filter on the first box's choices only, like the other *OnlyFlg properties.
            Return txtKamokuCode.IsRyudoseiYokinOnlyFlg
        End Get
        Set(ByVal Value As Boolean)
            txtKamokuCode.IsRyudoseiYokinOnlyFlg = Value
        End Set
    End Property
#End Region

#Region "現金科目のみに制限するか取得または設定"
    ''' -------------------------------------------------
    ''' <summary>
    ''' 現金科目のみに制限するか取得または設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -------------------------------------------------
    <System.ComponentModel.Description("現金科目のみに制限するか取得または設定します"), System.ComponentModel.Category("Jalnorex"), System.ComponentModel.DefaultValue(False)>
    Public Property IsGenkinOnlyFlg() As Boolean
        Get
            Return txtKamokuCode.IsGenkinOnlyFlg
        End Get
        Set(ByVal Value As Boolean)
            txtKamokuCode.IsGenkinOnlyFlg = Value
        End Set
    End Property
#End Region

#Region "補助が未設定の場合"
    '''--------------------------------------------------
    ''' <summary>
    ''' 補助コードが未設定の仕訳を検索するか取得または設定します
    ''' </summary>
    ''' <value>boolean</value>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    '''--------------------------------------------------
    <System.ComponentModel.DefaultValue(False),
    System.ComponentModel.Description("補助コードが未設定の仕訳を検索するか取得または設定します"),
    System.ComponentModel.Category("Jalnorex")>
    Public Property IsHojoNullSearch() As Boolean
        Get
            ' Passed to the second box only; the first box has no matching setting here.
            Return txtHojoKamokuCode.IsNullSearch
        End Get
        Set(ByVal Value As Boolean)
            txtHojoKamokuCode.IsNullSearch = Value
        End Set
    End Property
#End Region

#Region "空白の補助を使用する設定に従って「補助コード指定なし」を使用するか取得または設定"
    ''' -------------------------------------------------
    ''' <summary>
    ''' 空白の補助を使用する設定に従って「補助コード指定なし」を使用するか取得または設定します。[IsNullSearch]=Falseの場合に有効です。
    ''' </summary>
    ''' <value>Boolean</value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -------------------------------------------------
    <System.ComponentModel.DefaultValue(True),
     System.ComponentModel.Description("空白の補助を使用する設定に従って「補助コード指定なし」を使用するか否かを取得または設定します。[IsNullSearch]=Falseの場合に有効です。"),
     System.ComponentModel.Category("Jalnorex")>
        Public Property IsObeyUseSpaceHojo() As Boolean
        Get
            ' Per its own description, this setting matters only while IsHojoNullSearch is False.
            ' This control does not enforce that; it only forwards the value.
            Return txtHojoKamokuCode.IsObeyUseSpaceHojo
        End Get
        Set(ByVal Value As Boolean)
            txtHojoKamokuCode.IsObeyUseSpaceHojo = Value
        End Set
    End Property
#End Region

#Region "非表示プレースホルダの設定"

    ''' <summary>
    ''' 「補助コード指定なし」のプレースホルダの表示を停止するか否かを取得または設定します。
    ''' </summary>
    ''' <value>Boolean</value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history></history>
    <System.ComponentModel.Description("「補助コード指定なし」のプレースホルダの表示を停止するか否かを取得または設定します。"),
     System.ComponentModel.Category("Jalnorex"),
     System.ComponentModel.DefaultValue(True)>
        Public Property IsHiddenCodePlaceholder() As Boolean
        Get
            ' A pass-through to the second box; nothing here checks whether the placeholder is
            ' currently shown.
            Return txtHojoKamokuCode.IsHiddenCodePlaceholder
        End Get
        Set(ByVal Value As Boolean)
            txtHojoKamokuCode.IsHiddenCodePlaceholder = Value
        End Set
    End Property

#End Region

#Region "選択時イベント"
    Private Sub ZaiFwKamokuHojoIDTextEditor_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' In the designer, the child rewiring and the enable logic are skipped, so design-time
        ' loading leaves both boxes as the designer built them.
        If DesignMode = True Then
            Exit Sub
        End If

        ' Removes the Enter mapping from the inner editor's shortcut collection. Enter is then
        ' left for txtKamokuCode_KeyDown, which closes the guide, validates and moves focus.
        txtKamokuCode.txtKamokuCode.Shortcuts.Remove(Keys.Enter)

        '補助使用可能区分を設定する
        SetHojoKamokuCodeEnabled()
    End Sub

#End Region

#Region "科目入力イベント"
    ''' <summary>
    ''' Entering the first box, unlike the second, does no ID sync; the sync happens when the second
    ''' box is entered.
    ''' </summary>
    Private Sub txtKamokuCode_Enter(sender As Object, e As EventArgs) Handles txtKamokuCode.Enter
        RaiseEvent ChildEnter(sender, e, True)
    End Sub
#End Region

#Region "科目離脱時イベント"
    Private Sub txtKamokuCode_Leave(sender As Object, e As EventArgs) Handles txtKamokuCode.Leave
        RaiseEvent ChildLeave(sender, e, True)
    End Sub
#End Region

#Region "科目変更時イベント"
    Private Sub txtKamokuCode_TextChanged(sender As Object, e As EventArgs) Handles txtKamokuCode.TextChanged
        ' Every edit of the first box re-evaluates the second box. For example, typing a code for
        ' which GetHojoUseKbn is False disables the second box and clears its text. This handler
        ' does not refresh KamokuNaibuID; that happens on entering the second box.
        SetHojoKamokuCodeEnabled()
    End Sub
#End Region

#Region "科目コードガイド選択時イベント"
    Private Sub txtKamokuCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles txtKamokuCode.GuideSelected

        ' Only one of the two events is raised. KamokuGuideSelected fires when a second code is
        ' still to be entered, and GuideSelected fires when the first pick alone completes the
        ' entry.
        If (txtKamokuCode.GetHojoUseKbn() = True) Then
            'フォーカスを補助コードにする
            Me.txtHojoKamokuCode.Focus()
            'イベントを発生する
            RaiseEvent KamokuGuideSelected(Me)
        Else
            'イベントを発生する
            'notice：s_01648対応 ガイドキーのEnterと同等なので，ガイド選択とかんμ
            RaiseEvent GuideSelected()
        End If
    End Sub
#End Region

#Region "科目コード離脱イベント"
    Private Sub txtKamokuCode_KeyExit(sender As Object, e As KeyExitEventArgs) Handles txtKamokuCode.KeyExit

        'イベントを発生する
        RaiseEvent KamokuKeyExit(sender, e)
        ' KamokuKeyExit is raised first, so subscribers run before any focus movement below. Or
        ' evaluates both comparisons, which is harmless here.
        If (e.Key = ExitKeys.Enter Or e.Key = ExitKeys.Tab) Then

            If (txtKamokuCode.GetHojoUseKbn() = True) Then
                'フォーカスを補助コードにする
                Me.txtHojoKamokuCode.Focus()
            Else

                ' When the second box is not usable, focus moves to the next control on the form
                ' only if the active child is already the second box. Otherwise focus is left
                ' where the exit put it.
                If (Me.ActiveControl Is Me.txtHojoKamokuCode) = True Then
                    'フォーカスを次項目に遷移する
                    Me.FindForm.SelectNextControl(Me, True, True, True, True)
                End If
            End If
        End If
    End Sub
#End Region

#Region "科目でEnter入力時ガイド選択"
    Private Sub txtKamokuCode_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtKamokuCode.KeyDown
        'notice:EnterKeyExitにてガイド選択処理を行うと
        '2回に1回位の割合でガイドが立たなくなるので，本イ責任（※）と
        'txtKamokuCodeのガイドSelectedイベントに
        'EnterとガイドExitを合併してガイドイベントに実装
        '※：EnterkeyExit側にP=20で処理実装してカットしてました
        Dim Ctrl As ZaiFwKamokuIDTextEditor = Me.txtKamokuCode

        ' Only a plain Enter while the first box is the active child is handled here. Enter with a
        ' modifier, or Enter in the second box, is not handled by this method.
        If (e.KeyData = Keys.Return AndAlso (Me.ActiveControl Is Me.txtKamokuCode = True)) Then
            ' The guide is closed before validation so that the validated value is the typed code
            ' rather than a guide row still on screen.
            Ctrl.CloseGuide()
            ' Validate runs the Validating and Validated events of the active child. Nothing moves
            ' unless they succeed.
            If (Me.Validate() = True) Then
                ' A key exit is synthesized as Enter so that subscribers to KamokuKeyExit see this
                ' path just like a real key exit.
                RaiseEvent KamokuKeyExit(sender, New KeyExitEventArgs(ExitKeys.Enter))
                ' A subscriber may already have moved focus out of this control. In that case no
                ' further focus change is made.
                If (Me.ContainsFocus = True) Then
                    If (txtKamokuCode.GetHojoUseKbn() = True) Then
                        'フォーカスを補助コードにする
                        Me.txtHojoKamokuCode.Focus()
                    Else
                        'フォーカスを次項目に遷移する
                        Me.FindForm.SelectNextControl(Me, True, True, True, True)
                    End If
                End If
            Else
                'notice:前埋め用に追加（エラーを出し va前埋めからか
                Ctrl.DisplayGuide()
                ' After a failed validation, the guide is reopened and all text is selected, so
                ' the next keystroke replaces the rejected code.
                Ctrl.SelectAll()
            End If

        End If

    End Sub
#End Region

    ''' <summary>
    ''' Intercepts Tab before the form's normal tab navigation while the first box is active. Unlike
    ''' Enter, no Validate call is made and no event is raised here. Shift+Tab arrives as Keys.Tab
    ''' Or Keys.Shift, fails the equality test, and goes to the base.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean
        'notice：VerUP14で科目TABイベントを削除
        'EnterKeyのガイドイベントにて処理を実装（テキストChnag
        If keyData = Keys.Tab AndAlso (Me.ActiveControl Is Me.txtKamokuCode = True) Then
            'ガイドを閉じ，ガイド選択イベント発生
            txtKamokuCode.CloseGuide()

            'notice：補助付タブ遷移を行う用に，イベント発生前から処理を行う
            If (txtKamokuCode.GetHojoUseKbn() = True) Then
                'フォーカスを補助コードにする
                Me.txtHojoKamokuCode.Focus()
            Else
                'フォーカスを次項目に遷移する
                Me.FindForm.SelectNextControl(Me, True, True, True, True)
            End If

            ' Returning True marks the key as handled, so the base does not move focus a second
            ' time after the move above.
            Return True
        End If
        ' All other keys, and Tab while the second box is active, keep the default dialog-key
        ' handling.
        Return MyBase.ProcessDialogKey(keyData)
    End Function
#Region "補助入力イベント"
    Private Sub txtHojoKamokuCode_Enter(sender As Object, e As EventArgs) Handles txtHojoKamokuCode.Enter
        ' The event is raised first and the sync comes after it.
        RaiseEvent ChildEnter(sender, e, True)
        ' Re-syncing on entry covers codes typed into the first box, since TextChanged only
        ' toggles the enabled state and does not update KamokuNaibuID.
        txtHojoKamokuCode.KamokuNaibuID = txtKamokuCode.GetKamokuNaibuID()
    End Sub
#End Region

#Region "補助コード離脱時イベント"
    Private Sub txtHojoKamokuCode_Leave(sender As Object, e As EventArgs) Handles txtHojoKamokuCode.Leave
        RaiseEvent ChildLeave(sender, e, True)
    End Sub
#End Region

#Region "補助コードガイド選択時イベント"
    Private Sub txtHojoKamokuCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles txtHojoKamokuCode.GuideSelected
        'イベントを発生する
        RaiseEvent HojoGuideSelected(Me)
        RaiseEvent GuideSelected()
    End Sub
#End Region

#Region "補助離脱時イベント"
    ''' <summary>
    ''' Unlike the first box's key exit, nothing here moves focus; leaving the second box is left to
    ''' the box itself and to subscribers.
    ''' </summary>
    Private Sub txtHojoKamokuCode_KeyExit(sender As Object, e As KeyExitEventArgs) Handles txtHojoKamokuCode.KeyExit

        'イベントを発生する
        RaiseEvent HojoKeyExit(sender, e)
    End Sub
#End Region

#Region "現在選択中の科目の内部IDを取得します"
    ''' <summary>
    ''' 現在選択中の科目の内部IDを取得します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Public Function GetKamokuNaibuIDDBValue() As Object
        ' The value is returned as Object, the DB-side form; compare GetKamokuNaibuID, which
        ' returns an Integer.
        Return txtKamokuCode.GetNaibuIDDBValue()
    End Function
#End Region

#Region "科目内部IDをセットします"
    ''' <summary>
    ''' 科目内部IDをセットします
    ''' nothingなら-1をセットします
    ''' </summary>
    ''' <param name="KamokuNaibuID">内部ID</param>
    ''' <remarks></remarks>
    Public Sub SetKamokuNaibuIDDBValue(ByVal KamokuNaibuID As Object)
        ' The first box takes the ID first, and the second box is synced afterwards so it reads
        ' the ID just set.
        txtKamokuCode.SetNaibuIDDBValue(KamokuNaibuID)
        txtHojoKamokuCode.KamokuNaibuID = txtKamokuCode.GetKamokuNaibuID()
    End Sub
#End Region

#Region "現在選択中の補助の内部IDを取得します"
    ''' <summary>
    ''' 現在選択中の補助の内部IDを取得します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>テキストボックスが空ならnothingを返します</remarks>
    ''' <history>
    ''' </history>
    Public Function GetHojoNaibuIDDBValue() As Object
        ' Per its existing remark, an empty box yields Nothing; the value passes through
        ' unchanged.
        Return txtHojoKamokuCode.GetNaibuIDDBValue()
    End Function
#End Region

#Region "現在選択中の補助の内部IDを取得します"
    ''' <summary>
    ''' 現在選択中の補助の内部IDを取得します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>テキストボックスが空ならnothingを返します * 補助ID2が優先される</remarks>
    ''' <history>
    ''' </history>
    Public Function GetHojoNaibuIDDBValue2() As Object
        ' Same as GetHojoNaibuIDDBValue, but delegated to the second box's GetNaibuIDDBValue2.
        Return txtHojoKamokuCode.GetNaibuIDDBValue2()
    End Function
#End Region

#Region "補助内部IDをセットします"
    ''' <summary>
    ''' 補助内部IDをセットします
    ''' nothingなら-1をセットします
    ''' </summary>
    ''' <param name="HojoNaibuID">内部ID</param>
    ''' <remarks></remarks>
    Public Sub SetHojoNaibuIDDBValue(ByVal HojoNaibuID As Object)
        ' Nothing here refreshes the second box's KamokuNaibuID. That happens only in
        ' SetKamokuNaibuIDDBValue, the KamokuCode setter and on entering the second box.
        txtHojoKamokuCode.SetNaibuIDDBValue(HojoNaibuID)
    End Sub
#End Region

#Region "現在選択中の科目の科目内部番号を取得します"
    ''' <summary>
    ''' 現在選択中の科目の科目内部番号を取得します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKamokuNaibuID() As Integer
        ' The same internal ID that is pushed into txtHojoKamokuCode.KamokuNaibuID at each sync.
        Return txtKamokuCode.GetKamokuNaibuID()
    End Function
#End Region

#Region "現在選択中の科目名を取得します"
    ''' <summary>
    ''' 現在選択中の科目名を取得します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetKamokuName() As String
        ' A pass-through; the name is looked up by the first box.
        Return txtKamokuCode.GetKamokuname()
    End Function
#End Region

#Region "現在選択中の補助の内部IDを取得します"
    ''' <summary>
    ''' 現在選択中の補助の内部IDを取得します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetHojoNaibuID() As Integer
        ' The Integer counterpart of GetHojoNaibuIDDBValue, read from the second box.
        Return txtHojoKamokuCode.GetHojoNaibuID()
    End Function
#End Region

#Region "現在選択中の補助の補助名を取得します"
    ''' <summary>
    ''' 現在選択中の補助の補助名を取得します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetHojoName() As String
        ' The name comes from the second box, so it is empty or stale exactly when that box is.
        Return txtHojoKamokuCode.GetHojoName()
    End Function
#End Region

#Region "現在選択中の補助の補助名2を取得します"
    ''' <summary>
    ''' 現在選択中の補助の補助名2を取得します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetHojoName2() As String
        ' The second name field, read from the second box in the same way as GetHojoName.
        Return txtHojoKamokuCode.GetHojoName2()
    End Function
#End Region

#Region "現在選択中の科目の情報をカレント行には反映させず返します"
    ''' <summary>
    ''' 現在選択中の科目の情報をカレント行には反映させず返します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Public Function GetSelectKamokuRow() As DataRow
        ' Returns the first box's selected row without writing it to the current row, per the
        ' region title.
        Return txtKamokuCode.GetSelectRow()
    End Function
#End Region

#Region "現在選択中の補助の情報をカレント行には反映させず返します"
    ''' <summary>
    ''' 現在選択中の補助の情報をカレント行には反映させず返します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Public Function GetSelectHojoRow() As DataRow
        ' The same as GetSelectKamokuRow, but for the second box.
        Return txtHojoKamokuCode.GetSelectRow()
    End Function
#End Region

#Region "ユーザコントロール内の補助コードの使用可能/不可を制御します"

    ''' <summary>
    ''' Called on Load and on every TextChanged of the first box. It makes the second box's enabled
    ''' state follow the first box's GetHojoUseKbn.
    ''' </summary>
    Private Sub SetHojoKamokuCodeEnabled()

        If (txtKamokuCode.GetHojoUseKbn() = True) Then
            '補助科目が使用可能の場合にはEnable=Trueとする
            txtHojoKamokuCode.Enabled = True
        Else
            '補助科目が使用不可の場合にはEnable=Falseとし値をクリアする
            txtHojoKamokuCode.Enabled = False
            ' Disabling also drops any second code, so a value chosen for an earlier first code is
            ' not kept with a first code that does not use one.
            txtHojoKamokuCode.Text = Nothing
        End If

    End Sub
#End Region

#Region "エラーテキストボックスをセット"
    ''' -------------------------------------------------
    ''' <summary>
    ''' 入力チェックエラーの場合に真っ赤にする
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -------------------------------------------------
    Public Overloads Sub SetError() Implements IJalnorexErrorControl.SetError
        ' Both boxes are marked together, so an error on the pair highlights both inputs.
        txtKamokuCode.SetError()
        txtHojoKamokuCode.SetError()
    End Sub

    ''' -------------------------------------------------
    ''' <summary>
    ''' 入力チェックエラーの場合に真っ赤にする
    ''' </summary>
    ''' <param name="ErrorCaption">エラーのキャプション</param>
    ''' <param name="ErrorText">エラーのテキスト</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -------------------------------------------------
    Public Overloads Sub SetError(ByVal ErrorCaption As String, ByVal ErrorText As String) Implements IJalnorexErrorControl.SetError
        ' The same caption and text are passed to each box.
        txtKamokuCode.SetError(ErrorCaption, ErrorText)
        txtHojoKamokuCode.SetError(ErrorCaption, ErrorText)
    End Sub
#End Region

#Region "エラークリア"
    ''' -------------------------------------------------
    ''' <summary>
    ''' エラー状態から通常状態にする
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -------------------------------------------------
    Public Sub ClearError() Implements IJalnorexErrorControl.ClearError
        ' Both boxes are cleared together, after which IsError returns False unless a box reports
        ' an error on its own.
        txtKamokuCode.ClearError()
        txtHojoKamokuCode.ClearError()
    End Sub

#End Region

#Region "ガイドのページスクロールキーを有効にする"
    ''' <summary>
    ''' ガイドのページスクロールキーを有効にする
    ''' </summary>
    ''' <param name="GuideScroll"></param>
    ''' <remarks></remarks>
    ''' <history></history>
    Public Sub PageScroll(ByVal GuideScroll As Boolean)

        ' Does nothing while guides are turned off, as read from the cached m_IsDrawGuideFlg
        ' through the property.
        If Me.IsDrawGuideFlg = False Then
            Exit Sub
        End If

        ' With no active child, for example before the control has ever received focus, there is
        ' no guide to scroll.
        If Me.ActiveControl Is Nothing Then
            Exit Sub
        End If

        ' The active child is matched by Name. Any active child whose name differs from the first
        ' box's name sends the scroll to the second box.
        If Me.ActiveControl.Name = txtKamokuCode.Name Then
            txtKamokuCode.PageScroll(GuideScroll)
        Else
            txtHojoKamokuCode.PageScroll(GuideScroll)
        End If
    End Sub
#End Region

End Class
