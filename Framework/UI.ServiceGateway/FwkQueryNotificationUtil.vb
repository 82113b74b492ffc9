' Polls for query notifications on a Windows Forms timer and raises NotificationEvent on the UI
' thread for each one written by a user other than the channel's own user. Connect adds a channel.
' The first Connect also reads the newest notification number as a baseline and starts the single
' shared timer. Each tick queries every channel for notifications after that baseline, moves the
' baseline to the highest number seen and raises the events in number order. Disconnect stops the
' timer and drops all channels, so the next Connect reads a fresh baseline.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>照会用クエリー通知の内容</summary>
    Public Class QueryNotificationEventArgs
        Inherits EventArgs

        ''' <summary>通知の識別子（Connect で指定したもの）</summary>
        Public Property Identifier As String = String.Empty
        ''' <summary>処理ID</summary>
        Public Property SyoriID As String = String.Empty
        ''' <summary>更新したユーザーID</summary>
        Public Property UserID As String = String.Empty
        ''' <summary>パラメータ1</summary>
        Public Property Paramater1 As String = String.Empty
        ''' <summary>パラメータ2</summary>
        Public Property Paramater2 As String = String.Empty
        ''' <summary>パラメータ3</summary>
        Public Property Paramater3 As String = String.Empty

    End Class

    ''' <summary>
    ''' 照会用クエリー通知の受信。Connect した顧問先・サブシステム・識別子の通知が他のユーザーに書き込まれると、
    ''' 画面のスレッドで NotificationEvent を起こす（一定間隔で新しい通知を読む）。
    ''' </summary>
    Public Class FwkQueryNotificationUtil

        ''' <summary>通知を読む間隔（ミリ秒）</summary>
        Private Const PollingInterval As Integer = 3000

        ''' <summary>
        ''' One registration made by Connect. Every channel shares the one timer and the one
        ''' m_LastNo threshold.
        ''' </summary>
        Private Class Channel
            Public UserContext As UserContextData
            Public NaibuID As Integer
            Public SubSystemID As String
            Public Identifier As String
        End Class

        Private ReadOnly m_Channels As New List(Of Channel)
        Private m_Timer As System.Windows.Forms.Timer
        ''' <summary>
        ''' Highest notification number already handled, including the user's own skipped ones. Each
        ''' tick asks only for numbers after it.
        ''' </summary>
        Private m_LastNo As Long
        ''' <summary>
        ''' Stops a tick from starting while another is still running, for example when a handler
        ''' pumps messages.
        ''' </summary>
        Private m_Polling As Boolean

        ''' <summary>通知が届いた</summary>
        Public Event NotificationEvent(ByVal sender As Object, ByVal e As QueryNotificationEventArgs)

        ''' <summary>
        ''' 顧問先・サブシステム・識別子の通知の受信を始める。始められなかったとき True を返す。
        ''' </summary>
        Public Function Connect(ByVal userContext As UserContextData, ByVal naibuID As Integer, ByVal subSystemID As String, ByVal dataVersion As Integer, ByVal identifier As String) As Boolean
            ' Returns True on failure. Only database, invalid-operation and configuration
            ' exceptions are turned into True; any other exception propagates.
            Try
                Dim gw As New FwkQueryNotificationLogicGW
                ' Only the first Connect after construction or Disconnect sets the baseline and
                ' creates the timer. A later channel starts at whatever m_LastNo is at that
                ' moment.
                If m_Timer Is Nothing Then
                    ' Reading the baseline before the timer starts keeps existing notifications
                    ' from being delivered. If this call throws, no timer is created and the
                    ' channel is not added.
                    m_LastNo = gw.GetLastNotificationNo(userContext)
                    m_Timer = New System.Windows.Forms.Timer With {.Interval = PollingInterval}
                    AddHandler m_Timer.Tick, AddressOf Timer_Tick
                    m_Timer.Start()
                End If
                ' Added after the timer starts; the timer raises no Tick until the UI message loop
                ' runs again.
                m_Channels.Add(New Channel With {.UserContext = userContext, .NaibuID = naibuID, .SubSystemID = subSystemID, .Identifier = identifier})
                Return False
            Catch ex As Exception When TypeOf ex Is System.Data.Common.DbException OrElse TypeOf ex Is InvalidOperationException OrElse TypeOf ex Is System.Configuration.ConfigurationException
                Return True
            End Try
        End Function

        ''' <summary>通知の受信をやめる</summary>
        Public Sub Disconnect()
            ' Does nothing to the timer when not connected, so repeated calls only clear the list.
            If m_Timer IsNot Nothing Then
                m_Timer.Stop()
                RemoveHandler m_Timer.Tick, AddressOf Timer_Tick
                m_Timer.Dispose()
                m_Timer = Nothing
            End If
            ' With no timer left, the next Connect reads a new baseline.
            m_Channels.Clear()
        End Sub

        Private Sub Timer_Tick(ByVal sender As Object, ByVal e As EventArgs)
            If m_Polling Then Return
            m_Polling = True
            Try
                Dim gw As New FwkQueryNotificationLogicGW
                Dim found As New List(Of QueryNotificationData)
                ' m_LastNo is not changed inside the loop, so every channel is queried with the
                ' same threshold.
                Dim lastNo As Long = m_LastNo
                ' Iterates a copy, so the list can change during the gateway calls without
                ' breaking the enumeration.
                For Each ch As Channel In m_Channels.ToArray()
                    For Each n As QueryNotificationData In gw.GetNotifications(ch.UserContext, ch.NaibuID, ch.SubSystemID, ch.Identifier, m_LastNo)
                        ' Example: the baseline is 10. Channel A returns 11 (own update) and 13,
                        ' and channel B returns 12. lastNo becomes 13, found holds 13 and 12, and
                        ' they are raised as 12 and then 13.
                        lastNo = Math.Max(lastNo, n.NotificationNo)
                        ' 画面は通知を他ユーザーの更新として受ける（OtherUserUpdateData、OtherUserShiwakeInsert）：自分の更新の通知は渡さない
                        If n.UserID <> ch.UserContext.User.UserID Then found.Add(n)
                    Next
                Next
                ' Set only after every channel is read. A DbException partway through leaves
                ' m_LastNo unchanged, so the whole poll repeats on the next tick.
                m_LastNo = lastNo
                ' Merges the results from all channels into one ascending order by number.
                found.Sort(Function(a, b) a.NotificationNo.CompareTo(b.NotificationNo))
                For Each n As QueryNotificationData In found
                    RaiseEvent NotificationEvent(Me, New QueryNotificationEventArgs With {
                        .Identifier = n.Identifier, .SyoriID = n.SyoriID, .UserID = n.UserID,
                        .Paramater1 = n.Paramater1, .Paramater2 = n.Paramater2, .Paramater3 = n.Paramater3})
                Next
            Catch ex As System.Data.Common.DbException
                ' 読めなかった回は次の間隔で読み直す
            Finally
                ' Cleared in Finally, so a failed tick does not block later ones.
                m_Polling = False
            End Try
        End Sub

    End Class

End Namespace
