' Shows a preview of the user menu. On load, the form fetches menu control data and advisee
' information through service gateways and places a new user menu page in its panel. It then
' rewrites placeholder tokens in that page's menu button captions with tax-type and return-type
' wording taken from the first advisee record. It also lays a label over the menu number area,
' blanks the F5 caption and disables four header buttons, while F12 closes the form. The advisee
' data must be loaded before the panel is set, because caption replacement reads it.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Infragistics.Win

''' <summary>
''' The click and mouse-down interface members are empty, so in this preview only the function keys
''' and header buttons respond.
''' </summary>
Public Class frmZaiFwUserMenuPreview : Inherits MenuBase : Implements IZaiMenuForm, IZaiUserMenuSettei

    ''' <summary>
    ''' Filled in Load from the menu control gateway; the property hands it to callers through the
    ''' menu interface.
    ''' </summary>
    Private m_MenuData As ZaiMenuControlData
    Public Property MenuData() As ZaiMenuControlData Implements IZaiMenuForm.MenuData
        Get
            Return m_MenuData
        End Get
        Set(ByVal Value As ZaiMenuControlData)
            m_MenuData = Value
        End Set
    End Property
#Region " 変数 " '----------------------------------------
    Private m_MenuPageUser As ZaiFwMenuPageUser
    ''' <summary>
    ''' Advisee record set; only row 0 is read, by the two caption helpers, so it must hold at least
    ''' one row before SetPanel runs.
    ''' </summary>
    Private m_KomonsakiInfo As CmmKomonsakiInfoData
#End Region
#Region "Constructor"
    Public Sub New()
        MyBase.new()
        InitializeComponent()

    End Sub
#End Region
#Region " フォーム処理 "
    Private Sub frmZaiFwMenu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim MenuLogicGW As New ServiceGateway.ZaiFwMenuControlLogicGW
        'データセットの取得
        m_MenuData = MenuLogicGW.GetMenuControlData(Me.UserContext)

        ' Loaded ahead of SetPanel because BtnNameReplace reads m_KomonsakiInfo while building
        ' captions.
        Dim menuLogic As New ServiceGateway.ZaiFwMenuLogicGW
        'データセットの取得
        m_KomonsakiInfo = menuLogic.GetCmmKomonsakiInfoData(Me.UserContext)


        'メニューページの作成
        m_MenuPageUser = New ZaiFwMenuPageUser()
        'パネルを表示
        Me.SetPanel(m_MenuPageUser)

        'デフォルトのボタン色を設定します。
        Me.SetSelectColor(Me.btnMenu0)

        ' Both controls must be direct children of the form, or the variables stay Nothing when
        ' SetBounds reads them. The label then spans from the number label's corner to the text
        ' box's far edge: label at (10, 20), text box at (110, 20) with width 80 and height 22
        ' gives width 80 + 100 = 180 and height 22 + 0 = 22.
        Dim lblMenuNumberControl As Control
        Dim txtMenuOderControl As Control
        '設定画面を開く時Controlsコレクションを利用してコントロールIDの取得
        For Each itrControl As Control In Me.Controls

            If itrControl.Name = "lblMenuNumber" Then
                lblMenuNumberControl = itrControl
            End If
            If itrControl.Name = "txtMenuOder" Then
                txtMenuOderControl = itrControl
            End If
        Next
        '↑からはコントロールの移動
        'JalnorexLabelⅠをEssamLabelにする
        JalnorexLabel1.SetBounds(lblMenuNumberControl.Location.X, lblMenuNumberControl.Location.Y, txtMenuOderControl.Width + (txtMenuOderControl.Location.X - lblMenuNumberControl.Location.X), txtMenuOderControl.Height + (txtMenuOderControl.Location.Y - lblMenuNumberControl.Location.Y))


        'F5ボタンは使用できないため
        Me.uclBaseFunction.F5KeyText = String.Empty

        '戻るは押してもいいけど、任意の項目では文字を維持しときたい
        For Each itrControl As Control In Me.uclBaseHeader.Controls
            Select Case itrControl.Name
                ' Only these four header buttons are disabled; the others, including the back
                ' button, stay usable.
                Case "btnTodokede", "btnHelp", "btnSearch", "btnWebMenu"
                    itrControl.Enabled = False
                Case Else
                    'None
            End Select
        Next


    End Sub

#End Region

#Region " JalnorexFunctionControl "

    ''' <summary>
    ''' F12 is the only key here that ends the preview.
    ''' </summary>
    Private Sub frmZaiFwMenu_F12KeyDown() Handles MyBase.F12KeyDown
        Me.Close()
    End Sub

    ''' <summary>
    ''' F5キーが下て離されたときに発生します
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub uclBaseFunction_F5KeyDown() Handles uclBaseFunction.F5KeyDown

        '何もしない

    End Sub

#Region " IZaiMenuForm "

    ''' <summary>
    ''' クリックイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Implements IZaiMenuForm.ButtonClick

    End Sub
    ''' <summary>
    ''' メニュー表示用パネル処理
    ''' </summary>
    ''' <param name="Value"></param>
    ''' <remarks></remarks>
    Private Sub SetPanel(ByVal Value As Control)

        ' Removes only the control at index 0, so the panel is expected to hold at most one page;
        ' any further controls would remain.
        If pnlPage.Controls.Count > 0 Then
            'パネル上にコントロールが存在する場合は削除する
            Me.pnlPage.Controls.RemoveAt(0)
        End If

        Value.Location = New Point(0, 0)
        'パネル上にニューページコントロール配置する
        Me.pnlPage.Controls.Add(Value)
        ' Index 0 brings the page to the front of the panel's z-order.
        Me.pnlPage.Controls.SetChildIndex(Value, 0)

        ' Captions are rewritten while the page is still hidden, so placeholder tokens are not
        ' shown.
        BtnNameReplace(Value)

        Value.Visible = True

    End Sub

#End Region

#Region " その他 "

    ''' <summary>
    ''' クリックされたボタンの色を変更する
    ''' </summary>
    ''' <param name="Value"></param>
    ''' <remarks></remarks>
    Private Sub SetSelectColor(ByVal Value As Object)
        ' Value must be a JalnorexButton, or the cast fails. The light blue (153, 204, 255)
        ' background and bold 10-point font mark the selected button.
        Dim BTN As JalnorexButton = CType(Value, JalnorexButton)

        'JalnorexButton内でコントロール色の設定処理は削除予定だが念のため、設定しておく。
        BTN.SupportThemes = False
        BTN.ButtonStyle = CType(5, UIElementButtonStyle)
        BTN.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        BTN.Font = New System.Drawing.Font("MS UI Gothic", 10, FontStyle.Bold)

    End Sub

    ''' <summary>
    ''' コントロール内に存在するボタンの名称を、文字列置換を利用して、動的に変更する
    ''' </summary>
    ''' <param name="controlName"></param>
    ''' <remarks></remarks>
    Private Sub BtnNameReplace(ByVal controlName As Control)


        ' Walks exactly two levels, the page's direct children and their children; menu buttons
        ' placed directly on the page or nested deeper are not rewritten.
        For callContainerCount As Integer = 0 To controlName.Controls.Count - 1 Step 1

            Dim childControl As Control = controlName.Controls(callContainerCount)

            For callBtnCount As Integer = 0 To childControl.Controls.Count - 1 Step 1

                If TypeOf childControl.Controls(callBtnCount) Is ZaiFwMenuButton Then

                    Dim zaiFwBtn As ZaiFwMenuButton = CType(childControl.Controls(callBtnCount), ZaiFwMenuButton)

                    Select Case zaiFwBtn.MenuID

                        Case "mnuShZeigakuOutput"
                            ' The tax-type token gets the GetDispKazeiString wording, which is
                            ' computed once for each matching button.
                            controlName.Controls(callContainerCount).Controls(callBtnCount).Text = zaiFwBtn.Text.Replace("%kazeiShurui%", GetDispKazeiString)
                        Case "mnuShKikanShitei"
                            controlName.Controls(callContainerCount).Controls(callBtnCount).Text = zaiFwBtn.Text.Replace("%kazeiShurui%", GetDispKazeiString)
                        Case "mnuKsKojShinkokushoInput"
                            controlName.Controls(callContainerCount).Controls(callBtnCount).Text = zaiFwBtn.Text.Replace("%ShinkokuShurui%", GetDispShinkokuString)
                            ' zaiFwBtn is the same control as the indexed one, so this reads the
                            ' text already substituted above. It then strips an empty full-width
                            ' bracket pair, for example one left when the return kind is empty.
                            controlName.Controls(callContainerCount).Controls(callBtnCount).Text = zaiFwBtn.Text.Replace("（）", "")
                    End Select

                End If

            Next

        Next

    End Sub

    ''' <summary>
    ''' コメント先情報で消費税区分が変わる場合、その入力文字列を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetDispKazeiString() As String

        Dim shouhizeiString As String = ""

        ' Codes 0 and 2 both give 本則課税 and 1 gives 簡易課税; any other code leaves the string empty,
        ' so the token is simply removed.
        Select Case m_KomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn
            Case "0"
                shouhizeiString = "本則課税"
            Case "1"
                shouhizeiString = "簡易課税"
            Case "2"
                shouhizeiString = "本則課税"
            Case Else
                '直接案件はココへ
        End Select

        Return shouhizeiString

    End Function

    ''' <summary>
    ''' コメント先情報で申告書種類が変わる場合、その入力文字列を取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetDispShinkokuString() As String

        Dim shinkokushoString As String = ""

        ' Only 0 and 2 are mapped; code 1 or any other value yields an empty string.
        Select Case m_KomonsakiInfo.M_CmmKomonsakiInfo(0).ShinkokushoShuruiKbn
            Case "0"
                shinkokushoString = "一般用"
            Case "2"
                shinkokushoString = "医業用"
            Case Else
                '直接案件はココへ
        End Select

        Return shinkokushoString

    End Function

    ''' <summary>
    ''' マウスダウンイベント処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Public Sub MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Implements IZaiUserMenuSettei.MouseDown

    End Sub
#End Region

#End Region

End Class
