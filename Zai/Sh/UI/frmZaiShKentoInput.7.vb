' Part of an input form that builds the record for saving, checks a period number against loaded
' sales results and decides whether a Dai6shu input should be shown. SetKentoInfo copies the combo
' box, option button and current user context into one new row. CheckKisu scans the loaded rows
' for the given period. The visibility check defers to a shared utility.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway

Partial Public Class frmZaiShKentoInput
    Inherits FormBase

#Region "列挙体"
    ''' <summary>
    ''' Values serve as grid row positions, so renumbering changes which row each name refers to.
    ''' </summary>
    Private Enum JohoHyojiRow As Integer
        ShzKazeiJigyoshaSentakuTodokedeshoRow = 0
        ShzKanikazeiseidoSentakuTodokedeshoRow = 1
    End Enum

    ''' <summary> 各行列の列挙子 </summary>
    Private Enum JohoHyojiCol As Integer
        TodokedeNameCol = 0
        JotaiCol = 1
        TeishutsuDateCol = 2
        TekiyoDateCol = 3
    End Enum
#End Region

#Region "メンバ変数"
#End Region

#Region "メソッド"

    Private Function SetKentoInfo() As ZaiShKentoInfoData
        Try
            ' When IsUseShzSystem is false, nothing is built and Nothing is returned, so callers
            ' must handle Nothing.
            If IsUseShzSystem Then
                Dim data As New ZaiShKentoInfoData
                Dim shzkentoinfoRow As ZaiShKentoInfoData.T_ShzKentoInfoRow = data.T_ShzKentoInfo.NewT_ShzKentoInfoRow()
                With shzkentoinfoRow
                    .JimushoID = UserContext.JimushoID
                    .NaibuID = UserContext.Komonsaki.NaibuID
                    .HanteiTantosha = cboHanteiTanto.Text
                    ' YohiKbn is True only when optYo is checked; any other state, including
                    ' neither option selected, stores False.
                    If optYo.Checked = True Then
                        .YohiKbn = True
                    Else
                        .YohiKbn = False
                    End If
                    .LastUpdateUserID = UserContext.User.UserID
                End With
                ' The new row is only part of the returned data once it is added to the table.
                data.T_ShzKentoInfo.AddT_ShzKentoInfoRow(shzkentoinfoRow)
                Return data
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Throw
        Finally
        End Try
    End Function

    ''' <summary>
    ''' Returns False when kisu already exists in the loaded rows: with rows 3 and 4, kisu 4 gives
    ''' False and kisu 5 gives True; an empty table gives True.
    ''' </summary>
    Private Function CheckKisu(ByVal ds As CmmKomonsakiEigyoSeisekiData, ByVal kisu As Integer) As Boolean
        Try
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1

                With ds.M_CmmKomonsakiEigyoSeiseki(i)
                    If kisu = .Kisu Then
                        Return False
                    End If
                End With
            Next
            Return True
        Catch ex As Exception
            Throw
        Finally
        End Try

    End Function

    ''' <summary>第6種関係入力書表示フラグ取得</summary>
    Private Function GetDai6shuVisibleValue(jiDate As DateTime, isCheckUmu As Boolean) As Boolean

        ' Passes the utility's answer through unchanged.
        If ZaiFw2BasicInfoUtility.CanUseJigyoDai6ShuKentoInput(UserContext, jiDate, isCheckUmu) Then
            Return True
        Else
            Return False
        End If

    End Function
#End Region
End Class
