' Reads and saves the settings and data that drive a shared import for one client, identified by
' the user context's JimushoID and Komonsaki.NaibuID. The read methods each call their own DAC
' with no shared transaction. The two save methods go through ConnectionExecute, so each save's
' deletes and inserts share one connection and transaction. GetSharedImportData turns the
' service-type string into an integer that filters the journal-slip queries. Saving replaces a
' service type's rows by deleting them all and then bulk-inserting the supplied set.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports Jalnorex.Ixvorio.Zai.Ft.DataAccess

Public Class ZaiFtSharedImportBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>LPSX取込画面の情報を取得します</summary>
    ''' <param name="usercontext">ユーザーコンテキスト情報</param>
    ''' <param name="serviceType">サービス種別</param>
    Public Function GetSharedImportSelectData(usercontext As UserContextData, serviceType As String) As ZaiSharedImportSelectInfoData
        ' Returns the stored selection for just this client and service type, the same set that
        ' SetSharedImportData later replaces.
        Return New ZaiSharedImportSelectInfoDac().SelectServiceType(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, serviceType)
    End Function

    ''' <summary>LPSX取込に必要なデータ情報を取得します</summary>
    ''' <param name="usercontext">ユーザーコンテキスト情報</param>
    ''' <param name="serviceType">サービス種別</param>
    Public Function GetSharedImportData(usercontext As UserContextData, serviceType As String) As ZaiFtSharedImportData

        Dim result = New ZaiFtSharedImportData()

        ' LPSX種別⇒社内のスマバン種別ID変換
        Dim smartServiceType As Integer
        ' Only the three listed service types get an ID. Any other value, such as PassBookReceipt,
        ' leaves smartServiceType at the Integer default of 0, and that 0 is passed to both
        ' journal queries. For example, BillOne gives 5.
        Select Case serviceType
            Case ZaiFwConst.SharedImport.ServiceType.SmartStorage.Value
                smartServiceType = 4
            Case ZaiFwConst.SharedImport.ServiceType.BillOne.Value
                smartServiceType = 5
            Case ZaiFwConst.SharedImport.ServiceType.SmartSeikyuKanri.Value
                smartServiceType = 6
        End Select

        ' FINTECHのキー情報を取得
        result.FintechInfoData = New ZaiFintechInfoDac().SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)

        ' サービス毎の科目マッピングを取得する
        result.SharedImportMappingData = New ZaiSharedImportMappingDac().SelectServiceType(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, serviceType)

        Dim dac = New ZaiFtSharedImportDac()

        ' 仕訳伝票データを取得
        result.ShiwakeDenpyoData = dac.GetShiwakeDenpyo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, smartServiceType, Nothing, Nothing)
        ' 仕訳伝票の拡張データを取得
        result.ShiwakeDenpyoExtensionData = dac.GetShiwakeExtension(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, smartServiceType, Nothing, Nothing)
        dac = Nothing

        Return result
    End Function

    ''' <summary>LPSX取込に必要なデータ情報を保存します</summary>
    ''' <param name="usercontext">ユーザーコンテキスト情報</param>
    ''' <param name="data">取込で使用するデータ情報</param>
    ''' <param name="selectData">選択したサービス情報</param>
    ''' <param name="serviceType">サービス種別</param>
    Public Sub SetSharedImportData(usercontext As UserContextData, data As ZaiFtSharedImportData, selectData As ZaiSharedImportSelectInfoData, serviceType As String)
        ' All three writes commit or roll back together. Each block is skipped when its input is
        ' Nothing, so a call with data Nothing writes only the selection rows.
        ConnectionExecute(
            Sub(con, trans)
                ' FINTECHのキー情報を更新
                If Not data Is Nothing AndAlso Not data.FintechInfoData Is Nothing Then
                    Call New ZaiFintechInfoDac().UpdateInfo(data.FintechInfoData, con, trans)
                End If

                ' サービスごとの選択情報をまとめて削除して登録
                If Not selectData Is Nothing Then
                    Dim dac = New ZaiSharedImportSelectInfoDac()
                    ' The delete must run before the bulk insert. That leaves exactly the supplied
                    ' rows for this service type instead of adding them to the old ones.
                    dac.DeleteServiceType(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, serviceType, con, trans)
                    CType(dac, ZaiDacBase).InsertInfoBulkCopy(selectData, con, trans)
                End If

                ' サービスごとの科目マッピングをまとめて削除して登録
                If Not data Is Nothing AndAlso Not data.SharedImportMappingData Is Nothing Then
                    Dim dac = New ZaiSharedImportMappingDac()
                    dac.DeleteServiceType(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, serviceType, con, trans)
                    CType(dac, ZaiDacBase).InsertInfoBulkCopy(data.SharedImportMappingData, con, trans)
                End If
            End Sub)

        Return
    End Sub

    ''' <summary>科目マッピングに必要なデータ情報を取得します</summary>
    ''' <param name="usercontext">ユーザーコンテキスト情報</param>
    ''' <param name="serviceType">サービス種別</param>
    Public Function GetSharedImportMappingData(usercontext As UserContextData, serviceType As String) As ZaiFtSharedImportMappingData
        ' Collects every lookup the mapping screen needs, each read separately for the same
        ' client.
        Dim fintechMapping = New ZaiFtSharedImportMappingData()
        ' 科目マッピングデータの取得
        fintechMapping.MappingData = New ZaiSharedImportMappingDac().SelectServiceType(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, serviceType)
        ' 顧問先データの取得
        fintechMapping.KomonsakiData = New CmmKomonsakiInfoDac().SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)
        ' 顧問先消費税データの取得
        fintechMapping.KomonsakiEarlyShohizeiData = New CmmKomonsakiEarlyShohizeiInfoDac().SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)
        ' 基本情報の取得
        fintechMapping.BasicInfoData = New ZaiBasicInfoDac().SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)
        ' 税率・課税区分・要素識別情報の取得
        fintechMapping.ZeiritsuData = New ZaiZeiritsuDac().SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)
        fintechMapping.KazeiKbnData = New ZaiKazeiKbnDac().SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)
        fintechMapping.KazeiKbnSetteiData = New ZaiKazeiKbnSetteiDac().SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)
        fintechMapping.YosoShikibetsuData = New ZaiYosoShikibetsuDac().SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)
        ' 入力区分名称の取得
        fintechMapping.InputKbnNameData = New ZaiKbnNameInfoDac().SelectInfoFwKbnNameID(usercontext.JimushoID, 1)
        ' インボイス特例情報の取得
        fintechMapping.InvoiceTokureiData = New ZaiInvoiceTokureiInfoDac().SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)

        '要素変換情報を取得
        If serviceType = ZaiFwConst.SharedImport.ServiceType.PassBookReceipt.Value Then
            fintechMapping.FintechYosoConvertReceiptData = New ZaiFintechYosoConvertReceiptDac().SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)
        End If
        Return fintechMapping
    End Function

    ''' <summary>マッピングに必要なデータ情報を保存します</summary>
    ''' <param name="usercontext">ユーザーコンテキスト情報</param>
    ''' <param name="data">シェア取込で使用するデータ情報</param>
    ''' <param name="serviceType">サービス種別</param>
    Public Sub SetSharedMappingData(usercontext As UserContextData, data As ZaiSharedImportMappingData, serviceType As String)
        ' Uses the same delete-then-insert replacement as SetSharedImportData, but data is not
        ' checked for Nothing here before the insert.
        ConnectionExecute(
            Sub(con, trans)
                ' サービスごとの科目マッピングをまとめて削除して登録
                With New ZaiSharedImportMappingDac()
                    .DeleteServiceType(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, serviceType, con, trans)
                    ' The insert runs on a second DAC instance, not the With target, but on the
                    ' same connection and transaction as the delete.
                    CType(New ZaiSharedImportMappingDac(), ZaiDacBase).InsertInfoBulkCopy(data, con, trans)
                End With
            End Sub)
        Return
    End Sub

#Region "ヘルパー"

    ''' <summary>コネクション作成からコミットまでの基本処理を実行します</summary>
    ''' <param name="proc">コネクションとトランザクションを使う処理</param>
    ''' <remarks>エラー時はロールバックします</remarks>
    Private Sub ConnectionExecute(proc As Action(Of SqlConnection, SqlTransaction))
        ' Opens the "Pap05DB" connection, starts one transaction, runs proc with both objects,
        ' then commits. If proc throws, the transaction is rolled back and the exception is
        ' rethrown. Either way, the transaction and connection are disposed in Finally.
        Dim con As SqlConnection = Nothing
        Dim trans As SqlTransaction = Nothing
        Try
            con = Connection.Create("Pap05DB")
            con.Open()
            trans = con.BeginTransaction
            proc(con, trans)
            ' The null check matters because proc receives the transaction and could be handed a
            ' state where none was started.
            If trans IsNot Nothing Then
                trans.Commit()
            End If
        Catch ex As Exception
            If trans IsNot Nothing Then
                trans.Rollback()
            End If
            ' A bare Throw rethrows with the original stack trace, so callers see the real failure
            ' after the rollback.
            Throw
        Finally
            If trans IsNot Nothing Then
                trans.Dispose()
            End If
            If con IsNot Nothing Then
                con.Close()
                con.Dispose()
            End If
        End Try
    End Sub

#End Region

End Class
