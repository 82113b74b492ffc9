' Locks the fintech settings on load, fetches them through the business logic gateway and saves
' them back when the form closes. Two flags shared by both handlers record whether the lock was
' refused or taken, and they decide what closing may save or unlock.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Common
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class frmZaiMsFintechSetting
    Inherits Jalnorex.Ixvorio.Zai.fw.UI.frmZaiFwFormBase

    Private Sub frmZaiMsFintechSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' 排他設定処理
            If SetExclusion() = False Then
                ' Marking the lock failure makes the Closing handler skip both the save and the
                ' release of a lock this form never held.
                Me.hasErrorExclusion = True
                CloseMe()
                Return
            End If
            Me.hasExclusion = True

            fintechData = New ServiceGateway.ZaiMsFintechSettingBusinessLogicGW().GetData(UserContext)

            If fintechData IsNot Nothing Then
                ' An empty result closes the form at once; Closing then sees a count of zero,
                ' saves nothing, but still releases the lock.
                If fintechData.M_ZaiFintechInfo.Count < 1 Then
                    CloseMe()
                    Return
                End If
            End If
            SetData()

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面ロード時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    Private Sub frmZaiMsFintechSetting_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Try
            'すでに排他エラーの場合
            If Me.hasErrorExclusion = True Then
                Return
            End If
            Try
                If fintechData IsNot Nothing Then
                    If fintechData.M_ZaiFintechInfo.Count > 0 Then
                        GetData()
                        Dim logicGW As New ServiceGateway.ZaiMsFintechSettingBusinessLogicGW()
                        logicGW.SetData(UserContext, fintechData)
                    End If
                End If
            Finally
                '排他解除処理
                If Me.hasExclusion = True Then
                    ' This sits in Finally, so the lock is released even when the save throws.
                    ReleaseExclusion()
                End If
            End Try

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面終了中の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try


    End Sub

End Class
