' Read-only dialog that shows a sub-item name and an annotation supplied by the caller. The caller
' assigns ShokoumokuName and ChukiNaiyo before the form loads. The Load handler copies them into
' locked controls once, so later property changes do not reach the screen.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.0.0")> _
Public Class frmZaiKsShokiKakunin
    Inherits Framework.UI.FormBase

#Region "変数定義"

    ''' <summary>小項目名称</summary>
    Private m_ShokoumokuName As String

    ''' <summary>注記内容</summary>
    Private m_ChukiNaiyo As String

#End Region

#Region "プロパティ定義"


    ''' <summary>小項目名称プロパティ</summary>
    Public Property ShokoumokuName() As String
        Get
            Return m_ShokoumokuName
        End Get
        Set(ByVal Value As String)
            m_ShokoumokuName = Value
        End Set
    End Property

    ''' <summary>注記内容プロパティ</summary>
    Public Property ChukiNaiyo() As String
        Get
            Return m_ChukiNaiyo
        End Get
        Set(ByVal Value As String)
            m_ChukiNaiyo = Value
        End Set
    End Property

#End Region

#Region "イベント定義"

    ''' <summary>画面 ロードイベント</summary>
    Private Sub frmZaiKsShokiKakunin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            '小項目名称
            txtShokoumokuColon.TabStop = False
            txtShokoumokuColon.ReadOnly = True

            '注記内容
            uclChukiNaiyo.TabStop = False
            uclChukiNaiyo.ReadOnly = True

            '小項目名称
            txtShokoumokuColon.Text = String.Empty
            ' A name left as Nothing leaves the box empty instead of failing.
            If m_ShokoumokuName IsNot Nothing Then
                txtShokoumokuColon.Text = m_ShokoumokuName
            End If

            '注記内容
            uclChukiNaiyo.Text = String.Empty
            If m_ChukiNaiyo IsNot Nothing Then
                ' The annotation is assigned through Rtf rather than Text, so ChukiNaiyo is
                ' expected to hold RTF content.
                uclChukiNaiyo.Rtf = m_ChukiNaiyo
            End If
        Catch ex As Exception
            ' Any failure while filling the controls is shown to the user instead of propagating
            ' out of Load.
            UIUtil.ShowErrorMessage("初期値画面のLoad時の処理でエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

End Class
