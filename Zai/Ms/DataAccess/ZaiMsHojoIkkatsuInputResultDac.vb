' Reads and inserts the data of the 補助一括入力 screen through ZaiMsHojoIkkatsuInputResultData.
' SelectData fills only ZaiHojoKamokuData, with no connection and no error wrapping. InsertData
' writes ZaiHojoKamokuData and ZaiHojoZandakaData on a connection and transaction supplied by the
' caller. It then commits or rolls back and closes and disposes that connection itself, so the
' caller hands over both objects.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' 「補助一括入力」画面のPresenter～Dac間値渡し用クラスです。
''' </summary>
Public Class ZaiMsHojoIkkatsuInputResultDac
    Inherits ZaiDacBase

    '***********************************
    '　初期表示
    '***********************************
    ''' <summary>
    ''' 該当データをセットする
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiMsHojoIkkatsuInputResultData

        ' 補助科目設定からデータを取得

        Dim resultData As New ZaiMsHojoIkkatsuInputResultData

        Dim zaiHojoKamokuDac As New ZaiHojoKamokuDac
        ' Exceptions here, including a failed DirectCast, reach the caller unwrapped, unlike in
        ' InsertData, where a SqlException becomes Pap05DBException.
        Dim ds As DataSet = zaiHojoKamokuDac.SelectInfo(userContext.JimushoID, _
                                            userContext.Komonsaki.NaibuID, _
                                            Nothing, _
                                            Nothing, _
                                            userContext.SubSystemVersion)
        resultData.ZaiHojoKamokuData = DirectCast(ds, ZaiHojoKamokuData)

        Return resultData

    End Function

    '***********************************
    '　保存処理
    '　　なし
    '***********************************
    '***********************************
    '　アップデート
    '　　なし
    '***********************************
    '***********************************
    '　新規作成処理
    '***********************************
    ''' <summary>
    ''' 該当データをセットする
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    Public Sub InsertData(ByVal userContext As UserContextData, _
                            ByVal resultData As ZaiMsHojoIkkatsuInputResultData, _
                            ByVal con As SqlClient.SqlConnection, _
                            ByVal trans As SqlClient.SqlTransaction, _
                            Optional ByVal DataVersion As Integer = 0)

        Try
            Try
                '　該当データを新規作成する

                '補助情報の更新
                Dim zaiHojoKamokuDac As New ZaiHojoKamokuDac
                ' Each insert runs only when its dataset is set. If both are Nothing, the
                ' transaction is committed with no writes.
                If (Not resultData.ZaiHojoKamokuData Is Nothing) Then
                    zaiHojoKamokuDac.InsertInfo( _
                        DirectCast(resultData.ZaiHojoKamokuData, ZaiHojoKamokuData), _
                        con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                Dim zaiHojoZandakaDac As New ZaiHojoZandakaDac
                ' Zandaka rows are inserted after the HojoKamoku rows in the same transaction, so
                ' a failure here also undoes the HojoKamoku insert.
                If (Not resultData.ZaiHojoZandakaData Is Nothing) Then
                    zaiHojoZandakaDac.InsertInfo( _
                        DirectCast(resultData.ZaiHojoZandakaData, ZaiHojoZandakaData), _
                        con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                ' trans must have been started on con. After this commit or the rollback below,
                ' con is closed and disposed, so the caller must not use either object afterwards.
                trans.Commit()

            Catch ex As Exception
                ' 失敗
                trans.Rollback()
                ' preserverでエラーを判断するためrollback後throwする
                Throw
            Finally
                ' The connection is closed after commit or rollback, then disposed in the outer
                ' Finally even when the rethrown exception is not a SqlException.
                If con IsNot Nothing Then con.Close()
            End Try
        Catch ex As SqlClient.SqlException
            ' データベースアクセス失敗
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            If con IsNot Nothing Then con.Dispose()
        End Try
    End Sub

    '***********************************
    '　新規作成処理(予算執行確定確認処理)
    '　　なし
    '***********************************
End Class
