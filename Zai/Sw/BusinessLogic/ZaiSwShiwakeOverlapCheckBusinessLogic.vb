' Deletes journal vouchers and reads voucher extension data for the current office and client.
' DeleteDenpyo deletes the vouchers by serial number and writes a history record with codes "2"
' and "15" in one transaction. When multi-user use is enabled, it also stamps the master update
' time inside that transaction. After the commit it recalculates balances from a month worked out
' from calcTsukisu. GetData needs no state beyond the user context.
Option Explicit On
Option Infer Off
Option Strict On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports System.Data.SqlClient

Public Class ZaiSwShiwakeOverlapCheckBusinessLogic
    Inherits BusinessLogicBase

#Region "取得処理"
    ''' <summary>
    ''' 明細再表示の為の請求基本情報を返す
    ''' </summary>
    ''' <param name="userContext">現在のユーザーコンテキスト</param>
    ''' <returns>明細再表示の為の伝票情報</returns>
    ''' <remarks></remarks>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiSwShiwakeOverlapCheckResultData

        Dim result As New ZaiSwShiwakeOverlapCheckResultData

        Dim zaiShiwakeDenpyoExtensionDac As New ZaiShiwakeDenpyoExtensionDac

        'データアクセスを実行
        result.ZaiShiwakeDenpyoExtension = CType(zaiShiwakeDenpyoExtensionDac.SelectInfo( _
                                userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                Nothing, Nothing, userContext.SubSystemVersion), ZaiShiwakeDenpyoExtensionData)

        Return result
    End Function
#End Region


#Region "伝票の削除処理"

    ''' <summary>
    ''' 指定された仕訳伝票通番を持つ伝票を削除する
    ''' </summary>
    ''' <param name="userContext">現在のユーザーコンテキスト</param>
    ''' <param name="calcTsukisu">残高計算を開始する月数</param>
    ''' <param name="isMultiUserEnable"> 複数ユーザー使用可能化フラグ</param>
    ''' <param name="serialNumberList">仕訳伝票通番一覧</param>
    ''' <remarks></remarks>
    Public Sub DeleteDenpyo(ByVal userContext As UserContextData, ByVal calcTsukisu As Integer, _
                             ByVal isMultiUserEnable As Boolean, _
                             ByVal serialNumberList As List(Of Integer))

        Dim updatedHistryRow As Integer = 0

        ' The delete, the history insert and the master update share this connection and
        ' transaction. If any step throws before Commit, disposing the uncommitted transaction
        ' rolls back all of them.
        Using sqlCn As SqlConnection = Connection.Create("Pap05DB")
            sqlCn.Open()

            Using sqlTrans As SqlTransaction = sqlCn.BeginTransaction

                ' 伝票の削除
                Dim deleteDac As ZaiSwShiwakeDenpyoDac = New ZaiSwShiwakeDenpyoDac
                updatedHistryRow += deleteDac.DeleteDenpyo(userContext, serialNumberList, sqlCn, sqlTrans)

                ' 履歴情報の更新
                Dim historyDac As New ZaiSwHistoryDac
                updatedHistryRow += historyDac.InsertInfoToNewHistry( _
                    userContext, serialNumberList, _
                    "2", _
                    "15", _
                    sqlCn, sqlTrans)

                '複数ユーザー使用可能フラグが立っている場合
                If isMultiUserEnable Then
                    'マスタ更新日時の変更処理を行う
                    Dim logic As New ZaiFwCommonLogic
                    logic.SetMasterUpdate(userContext, ZaiFwConst.UpdateMaster.ShiwakeSakujo, "", "", sqlCn, sqlTrans)
                End If

                sqlTrans.Commit()
            End Using

            sqlCn.Close()
        End Using

        ' 削除済みからもどして更新したときのため、どの月から更新をかけるべきかを計算する
        Dim updatedCalcDateKiKbn1 As Integer
        Dim updatedCalcDateKiKbn2 As Integer

        'calcTsukisuより決算期の判定を行う
        If calcTsukisu > 13 Then
            ' A calcTsukisu above 13 is taken as falling in the second period. For example, 15
            ' gives -1 for the first period and 2 for the second, while 7 gives 7 for the first
            ' period and -1 for the second.
            updatedCalcDateKiKbn1 = -1
            updatedCalcDateKiKbn2 = calcTsukisu - 13
        Else
            updatedCalcDateKiKbn1 = calcTsukisu
            updatedCalcDateKiKbn2 = -1
        End If
        'ZandakaCalcの呼出
        Dim zaiFw2ZandakaCalcLogicDac As New ZaiFw2ZandakaCalcLogicDac
        ' The balance recalculation runs after the commit and outside the transaction. A failure
        ' here therefore leaves the deletion already saved.
        zaiFw2ZandakaCalcLogicDac.ZandakaCalc( _
        userContext, updatedCalcDateKiKbn1, updatedCalcDateKiKbn1, updatedCalcDateKiKbn2, updatedCalcDateKiKbn2, _
        updatedCalcDateKiKbn1, updatedCalcDateKiKbn2, 0, Nothing, Nothing, 0)

    End Sub

#End Region

End Class
