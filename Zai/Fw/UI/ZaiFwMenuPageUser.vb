''' <summary>
''' Fills the MenuID of every ZaiFwMenuButton nested anywhere in this page from a menu data set,
''' matching rows by MenuNumber. The data comes either through the UserMenuData setter or at Load,
''' where it is taken from a hosting frmZaiFwMenu or fetched through service gateways. Once data is
''' in place, SetMenuButtonName walks the control tree and then initButtons runs.
''' </summary>
Public Class ZaiFwMenuPageUser

    Private WithEvents myParent As Framework.UI.FormBase

    Private m_UserMenuData As Global.Jalnorex.Ixvorio.Zai.Fw.Data.ZaiUserSetteiMenuData

    Public Property UserMenuData() As Global.Jalnorex.Ixvorio.Zai.Fw.Data.ZaiUserSetteiMenuData
        Get
            Return m_UserMenuData
        End Get
        Set(ByVal value As Global.Jalnorex.Ixvorio.Zai.Fw.Data.ZaiUserSetteiMenuData)
            m_UserMenuData = value

            If Not Me.DesignMode Then
                SetMenuButtonName(Me)
                initButtons()
            End If
        End Set
    End Property


    'ユーザー設定メニュー(Page)の画面ロードイベント()
    Private Sub ZaiFwMenuPageUser_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            If Not Me.DesignMode Then
                myParent = Me.ParentForm

                'ユーザ設定メニュー(ページ)の場合
                If myParent.[GetType]() Is GetType(frmZaiFwMenu) Then
                    m_UserMenuData = CType(myParent, frmZaiFwMenu).UserMenuData

                Else

                    Dim fkInfo As New Framework.UI.ServiceGateway.FwkUserInfoLogicGW
                    Dim zWork As New ServiceGateway.ZaiFwUserSetteiMenuLogicGW

                    ' A kind of "1" loads the selection-style user menu; any other value loads the
                    ' standard user menu data.
                    If fkInfo.GetZaiUserSetteiMenuKbn(myParent.UserContext) = "1" Then    'ユーザー設定メニュー(選択式)の場合
                        m_UserMenuData = zWork.GetUserSetteiMenuDataUser(myParent.UserContext)

                    Else
                        m_UserMenuData = zWork.GetUserSetteiMenuData(myParent.UserContext)
                    End If

                End If

                SetMenuButtonName(Me)
            End If

            ' Runs outside the design-mode check, so it is called at design time too.
            initButtons()

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("ユーザー設定メニューの表示時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub SetMenuButtonName(ByVal Value As Control)


        Dim i As Integer
        Dim btn As ZaiFwMenuButton
        Dim dr() As System.Data.DataRow

        For i = 0 To Value.Controls.Count - 1

            If TypeOf Value.Controls(i) Is ZaiFwMenuButton Then
                btn = CType(Value.Controls(i), ZaiFwMenuButton)

                ' Only the first table is searched, and only the first matching row is used.
                dr = CType(m_UserMenuData, System.Data.DataSet).Tables(0).Select("MenuNumber = " & btn.MenuNumber)

                If dr.Length <> 0 Then
                    btn.MenuID = CType(dr(0)("MenuID"), String)
                Else
                    ' Buttons with no matching row get an empty MenuID.
                    btn.MenuID = ""
                End If

            End If
            ' Recurses into every child control, so buttons inside panels or group boxes are
            ' reached too.
            SetMenuButtonName(Value.Controls(i))
        Next
    End Sub

End Class
