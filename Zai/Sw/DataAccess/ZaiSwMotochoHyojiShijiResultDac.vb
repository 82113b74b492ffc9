' Gathers the data behind the ledger display settings and saves the ledger search pattern for the
' office and client in the user context. SelectData fills one ZaiSwMotochoHyojiShijiResultData
' with six typed datasets, each read by its own DAC using the same JimushoID and
' Komonsaki.NaibuID. WriteData touches only the search pattern: in one transaction it deletes the
' client's existing rows, then inserts those carried in the result object. WriteData disposes that
' object once it finishes.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data.ZaiSwMotochoHyojiShijiResultData

''' -----------------------------------------------------------------------------
''' Project	 : Jalnorex.Ixvorio.Zai.Sw.DataAccess
''' Class	 : ZaiSwMotochoHyojiShijiResultDac
''' 
''' -----------------------------------------------------------------------------
''' <summary>
''' 財務処理 元帳表示処理用　DAC
''' </summary>
''' <remarks>
''' </remarks>
''' -----------------------------------------------------------------------------
Public Class ZaiSwMotochoHyojiShijiResultDac
    Inherits ZaiDacBase

#Region " 内部処理用メソッド "


#End Region

    ''' <summary>
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>ServiceResult</returns>
    ''' <remarks></remarks>
    ''' <history>
    '''     2004/08/16  Created
    ''' </history>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiSwMotochoHyojiShijiResultData
        ' Each DAC below gets identical arguments, so the six reads are independent and their
        ' order does not matter. CType throws InvalidCastException if a DAC returns a DataSet of
        ' another type, and a Nothing result is stored as Nothing.
        Dim result As New ZaiSwMotochoHyojiShijiResultData
        Dim kominsakiDac As New CmmKomonsakiInfoDac
        Dim zaiBasicDac As New ZaiBasicInfoDac
        Dim kazeikbnDac As New ZaiKazeiKbnDac
        Dim pattern As New ZaiMotoChoSearchPatternDac
        Dim zaikbn As New ZaiKbnNameInfoDac
        Dim getDataSet As DataSet

        '顧問先情報を取得
        getDataSet = kominsakiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        result.CmmKomonsakiInfo = CType(getDataSet, CmmKomonsakiInfoData)

        '財務初期設定（基本情報）を取得
        getDataSet = zaiBasicDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        result.ZaiBasicInfo = CType(getDataSet, ZaiBasicInfoData)

        '税区分マスタを取得
        getDataSet = kazeikbnDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        result.ZaiKazeiKbn = CType(getDataSet, ZaiKazeiKbnData)

        '適格請求書発行事業者
        result.TokureiData = CType(New ZaiInvoiceTokureiInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiInvoiceTokureiInfoData)

        '元帳検索のパターン(適格請求書対応)
        getDataSet = pattern.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        result.ZaiMotoChoSearchPattern = CType(getDataSet, ZaiMotoChoSearchPatternData)

        ' The name master is read the same way and stored last, completing the result object
        ' before it is returned.
        getDataSet = zaikbn.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        result.ZaiKbnNameData = CType(getDataSet, ZaiKbnNameInfoData)

        Return result

    End Function

    ''' <summary>
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="dataResult">登録対象のデータ</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 	2005/10/05	Created
    ''' </history>
    Public Sub WriteData(ByVal userContext As UserContextData _
                         , ByVal dataResult As ZaiSwMotochoHyojiShijiResultData)
        Dim con As SqlClient.SqlConnection = Nothing

        Try

            ' Any failure from here on, including creating or opening the connection, reaches the
            ' outer Catch and is rethrown wrapped in Pap05DBException.
            con = Connection.Create("Pap05DB")
            con.Open()

            'Main処理
            Dim trans As SqlClient.SqlTransaction
            Dim dac As New ZaiFw2MotoChoSearchPatternDac
            trans = con.BeginTransaction()

            ' Delete and insert share one transaction, so if the insert fails the rollback
            ' restores the client's previous search patterns instead of leaving none.
            Try
                '既存データ削除
                CType(dac, ZaiMotoChoSearchPatternDac).DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)

                '新規データ挿入
                CType(dac, ZaiMotoChoSearchPatternDac).InsertInfo(dataResult.ZaiMotoChoSearchPattern, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

                trans.Commit()

            Catch ex As Exception
                ' A bare Throw after the rollback keeps the original exception, which the outer
                ' Catch then wraps.
                trans.Rollback()
                Throw
            Finally
                ' The connection is closed here and disposed again in the outer Finally; both
                ' steps check for Nothing.
                If con IsNot Nothing Then
                    con.Close()
                End If
                dac = Nothing
            End Try

        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        Finally
            If con IsNot Nothing Then
                con.Dispose()
            End If
            ' dataResult is disposed on success and on failure alike, so the caller must not use
            ' it after WriteData returns or throws.
            dataResult.Dispose()
        End Try

    End Sub

End Class
