' Collects a search pattern name in a dialog and tells the caller whether to register it as new,
' overwrite an existing one, or do nothing. The caller sets SearchPatternName as the starting text
' and SearchPatternNameList as the names already registered, then reads ResultValue and
' SearchPatternName after the form closes. The buttons only set ResultValue and close the form.
' The Closing handler then writes the final name, which is empty on cancel and the typed text
' otherwise.
Imports Jalnorex.Ixvorio.Framework.UI

<Framework.Library.Attribute.ClassVersionAttribute("1.0.1")> Public Class frmZaiSwNikkichoSearchPatternInput
    Inherits Framework.UI.FormBase

#Region " プロパティ定義 "

    ''' <summary>検索パターン名</summary>
    Private m_SearchPatternName As String = String.Empty
    Public Property SearchPatternName() As String
        Get
            Return Me.m_SearchPatternName
        End Get
        Set(ByVal value As String)
            Me.m_SearchPatternName = value
        End Set
    End Property

    ''' <summary>検索パターン名リスト</summary>
    Private m_SearchPatternNameList() As String
    Public Property SearchPatternNameList() As String()
        Get
            Return Me.m_SearchPatternNameList
        End Get
        Set(ByVal value As String())
            Me.m_SearchPatternNameList = value
        End Set
    End Property

    ''' <summary>終了時の処理区分</summary>
    Public Enum EntryType As Integer
        ''' <summary>キャンセル</summary>
        Cancel = 0
        ''' <summary>登録</summary>
        Insert = 1
        ''' <summary>更新</summary>
        Update = 2
    End Enum
    ''' <summary>
    ''' Starts as Cancel, so closing the form any way other than a completed Entry leaves the caller
    ''' with Cancel and an empty name.
    ''' </summary>
    Private m_ResultValue As EntryType = EntryType.Cancel
    Public Property ResultValue() As EntryType
        Get
            Return Me.m_ResultValue
        End Get
        Set(ByVal value As EntryType)
            Me.m_ResultValue = value
        End Set
    End Property

#End Region

#Region " フォームイベント "

    Private Sub frmZaiSwNikkichoSearchPatternInput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.txtSearchPatternName.Text = Me.SearchPatternName
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every close, including the window's own close box, and derives SearchPatternName
    ''' from ResultValue at that moment, so ResultValue must be set before Close is called.
    ''' </summary>
    Private Sub rmZaiSwNikkichoSearchPatternInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try

            If Me.ResultValue = EntryType.Cancel Then
                Me.SearchPatternName = String.Empty
            Else
                Me.SearchPatternName = Me.txtSearchPatternName.Text
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了中に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

    Private Sub btnEntry_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEntry.Click
        Try
            ' Only an exact empty string is rejected here; a name made of spaces passes and is
            ' checked against the list as typed.
            If Me.txtSearchPatternName.Text.Equals(String.Empty) Then
                ' エラーをセットする
                Me.txtSearchPatternName.SetError()
                ' フォーカスを設定する
                Me.txtSearchPatternName.Focus()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_EntryBlank", "", "", "", "", "", "")
                Return
            End If

            Me.txtSearchPatternName.ClearError()

            ' 検索パターン名が無い場合、登録する
            If Array.IndexOf(Me.SearchPatternNameList, Me.txtSearchPatternName.Text) = -1 Then
                Me.ResultValue = EntryType.Insert
            Else
                ' 検索パターン名が有る場合、是非の結果で分岐
                If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_TorokuZumiKensakuPattern", "", "", "", "", "", "") = DialogResult.Yes Then
                    Me.ResultValue = EntryType.Update
                Else
                    ' Declining the overwrite keeps the form open with ResultValue unchanged, so
                    ' the user can type another name.
                    Me.txtSearchPatternName.Focus()
                    Return
                End If
            End If

            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("登録ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            Me.ResultValue = EntryType.Cancel
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("閉じるボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

#End Region

End Class
