' Reads and saves the export pattern settings for one office, together with the display names of
' several default categories. SelectData fills one ZaiSpShiwakeDataChushutsuResultData from many
' lookup DACs. UppdateData writes the result's patterns and their detail rows back in a single
' transaction by deleting the stored rows and inserting them again. Both methods branch on
' IsKomonsakiUser the same way. Per-user tables are keyed by UserID, and the other tables are
' keyed by Komonsaki.NaibuID, so data is saved to the same store it was read from.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports System.Data.SqlClient
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
'''ZaiSpShiwakeDataChushutsuResultDac
''' </summary>
Public Class ZaiSpShiwakeDataChushutsuResultDac
    Inherits ZaiDacBase

    ''' <summary>データテーブル名［パターン明細］</summary>
    Private Const MeisaiTableName As String = "PatternMeisai"
    Private Const ColumKomokuName As String = "ExportKomokuName"
    Private Const NotCompute As Boolean = False
    Private Const Menzei As String = "0"

    ''' <summary>
    '''本体仕訳データ抽出(結果)データの選択
    ''' </summary>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiSpShiwakeDataChushutsuResultData

        ' Each lookup below fills one property of this object, which is returned whole at the end.
        Dim resultData As ZaiSpShiwakeDataChushutsuResultData = New ZaiSpShiwakeDataChushutsuResultData()

        '本制度移行個所!!'
        '仕訳データ連携　Dac '
        Dim shiwakeExportKomokuDac As New ZaiShiwakeDataExportKomokuDac()
        ' The export item list is loaded the same way for every user type, keyed by office and
        ' NaibuID.
        resultData.ShiwakeDataExportKoumoku = shiwakeExportKomokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        shiwakeExportKomokuDac = Nothing

        ' Per-user pattern tables are used here, keyed by UserID. UppdateData makes the same
        ' choice, so edits go back to the same rows.
        If userContext.User.IsKomonsakiUser Then
            '本制度移行個所!!'
            '仕訳データ連携　Dac '
            Dim shiwakeExportPatternDac As New ZaiShiwakeDataExportPatternUserDac()
            resultData.ShiwakeDataExportPattern = shiwakeExportPatternDac.SelectInfoUser(userContext.JimushoID, userContext.User.UserID, Nothing, Nothing, 0)
            shiwakeExportPatternDac = Nothing

            Dim shiwakeExportPatternMeisaiDac As ZaiSpShiwakeDataChushutsuDac = New ZaiSpShiwakeDataChushutsuDac()
            ' In both branches the detail rows come from ZaiSpShiwakeDataChushutsuDac. Only the
            ' method differs: SelectInfoUser here, SelectInfo below.
            resultData.ShiwakeDataExportPatternMeisai = shiwakeExportPatternMeisaiDac.SelectInfoUser(userContext, Nothing, Nothing)
        Else
            '本制度移行個所!!'
            '仕訳データ連携　Dac '
            Dim shiwakeExportPatternDac As New ZaiShiwakeDataExportPatternDac()
            resultData.ShiwakeDataExportPattern = shiwakeExportPatternDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
            shiwakeExportPatternDac = Nothing

            Dim shiwakeExportPatternMeisaiDac As ZaiSpShiwakeDataChushutsuDac = New ZaiSpShiwakeDataChushutsuDac()
            resultData.ShiwakeDataExportPatternMeisai = shiwakeExportPatternMeisaiDac.SelectInfo(userContext, Nothing, Nothing)
        End If

        ' Row 0 of this result is read at the GetSeikyuKbn call, so at least one basic-info row
        ' must exist for the office.
        Dim basicInfo As ZaiBasicInfoData = New ZaiBasicInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Dim kbnDac = New ZaiKbnNameInfoDac

        Dim kbnData As ZaiKbnNameInfoData = kbnDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)

        ' The filter picks the name entry with KbnNameID 1 and item '0'. If no row matches,
        ' indexing (0) on the empty array raises an exception.
        Dim drInputKubunArr As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow() = CType(kbnData.M_ZaiKbnNameInfo.Select("KbnNameID = 1 AND KbnNameItemID = '0'"), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())

        ' Only the first matching row is used, even if the filter returns several.
        resultData.InputKubunName = drInputKubunArr(0).KbnNameItemName1

        Dim seikyuKbnList As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) = New ZaiFwSeikyuKbnLogic().GetSeikyuKbn(userContext, userContext.Komonsaki.ToJigyoNendo, basicInfo.M_ZaiBasicInfo(0).UseKeikasochiOutSide, basicInfo.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)

        ' Unlike the other lookups, a missing entry with SeikyuKbn "2" is tolerated.
        ' SeikyuKubunName is then left at its default value.
        Dim seikyuKbnInfo = seikyuKbnList.FirstOrDefault(Function(x) x.SeikyuKbn = "2")

        If seikyuKbnInfo IsNot Nothing Then
            resultData.SeikyuKubunName = seikyuKbnInfo.HyojiName
        End If

        Dim zeiritsuData As ZaiZeiritsuData = New ZaiZeiritsuDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        ' ZeiritsuKbn is compared as a quoted string here, while the KazeiKbn filter below
        ' compares with an unquoted number.
        Dim zeiritsuArr As ZaiZeiritsuData.M_ZaiZeiritsuRow() = CType(zeiritsuData.M_ZaiZeiritsu.Select("ZeiritsuKbn = '0'"), ZaiZeiritsuData.M_ZaiZeiritsuRow())

        ' This lookup also needs at least one matching row, or indexing (0) fails.
        resultData.ZeiritsuKubunName = zeiritsuArr(0).ZeiritsuName

        Dim kazeiKbnDac As New ZaiKazeiKbnDac()

        Dim kazeiKbnData As ZaiKazeiKbnData = kazeiKbnDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)

        Dim drArr As ZaiKazeiKbnData.M_ZaiKazeiKbnRow() = CType(kazeiKbnData.M_ZaiKazeiKbn.Select("KazeiKbn = 0"), ZaiKazeiKbnData.M_ZaiKazeiKbnRow())

        resultData.KazeiKubunName = drArr(0).HyojiName1

        ' This lookup is keyed only by JimushoID and not by NaibuID.
        resultData.ShiwakeImportExportSeikyuData = New ZaiSeikyuKbnInfoDac().GetShiwakeImportExportSeikyuData(userContext.JimushoID, Nothing, Nothing, 0)

        Return resultData

    End Function

    ''' <summary>
    '''本体仕訳データ抽出(結果)データの更新
    ''' </summary>
    Public Sub UppdateData(ByVal userContext As UserContextData, ByVal resultData As ZaiSpShiwakeDataChushutsuResultData)
        ' The connection is declared outside Try so that Finally can close it even when Create or
        ' Open throws.
        Dim connection As SqlClient.SqlConnection = Nothing
        Try
            connection = Framework.DataAccess.Connection.Create("Pap05DB")
            connection.Open()
            Dim chushutsuDac As ZaiSpShiwakeDataChushutsuDac = New ZaiSpShiwakeDataChushutsuDac()

            ' One transaction covers every delete and insert below, so the patterns and their
            ' detail rows are committed together or not at all.
            Dim transaction As SqlTransaction = connection.BeginTransaction()
            Try
                If userContext.User.IsKomonsakiUser Then
                    '本制度移行個所!!'
                    Dim shiwakeExportPatternDac As New ZaiShiwakeDataExportPatternUserDac()
                    Dim shiwakeExportPatternMeisaiDac As New ZaiShiwakeDataExportPatternMeisaiUserDac()

                    Dim patternUserData = New ZaiShiwakeDataExportPatternUserData()

                    ' Each shared-format pattern row is copied into the per-user row shape. The
                    ' current UserID replaces the owner, and the office, pattern ID and name come
                    ' from the row. For example, two pattern rows give two user rows with the same
                    ' UserID.
                    For Each dr As ZaiShiwakeDataExportPatternData.M_ZaiShiwakeDataExportPatternRow In resultData.ShiwakeDataExportPattern.M_ZaiShiwakeDataExportPattern.Rows
                        Dim iudpateDr As ZaiShiwakeDataExportPatternUserData.M_ZaiShiwakeDataExportPatternUserRow = patternUserData.M_ZaiShiwakeDataExportPatternUser.NewM_ZaiShiwakeDataExportPatternUserRow()

                        iudpateDr.NJimushoID = dr.NJimushoID
                        iudpateDr.NUserID = userContext.User.UserID
                        iudpateDr.NPatternID = dr.NPatternID
                        iudpateDr.NExportPatternName = dr.NExportPatternName

                        patternUserData.M_ZaiShiwakeDataExportPatternUser.AddM_ZaiShiwakeDataExportPatternUserRow(iudpateDr)

                    Next

                    ' All of this user's stored patterns are deleted before the insert, so the
                    ' save fully replaces them. If the result has no pattern rows, the user is
                    ' left with none.
                    shiwakeExportPatternDac.DeleteInfoUser(userContext.JimushoID, userContext.User.UserID, connection, transaction, 0)

                    shiwakeExportPatternDac.InsertInfo(patternUserData, connection, transaction, userContext.SubSystemVersion, userContext.User.UserID)

                    Dim meisaiUserData As New ZaiShiwakeDataExportPatternMeisaiUserData()

                    ' Detail rows are converted the same way, and NDisplayOrder is carried over so
                    ' the item order is kept.
                    For Each dr As CZaiShiwakeDataExportPatternMeisaiData.C_ZaiShiwakeDataExportPatternMeisaiRow In resultData.ShiwakeDataExportPatternMeisai.C_ZaiShiwakeDataExportPatternMeisai
                        Dim iudpateDr As ZaiShiwakeDataExportPatternMeisaiUserData.M_ZaiShiwakeDataExportPatternMeisaiUserRow = meisaiUserData.M_ZaiShiwakeDataExportPatternMeisaiUser.NewM_ZaiShiwakeDataExportPatternMeisaiUserRow()
                        iudpateDr.NJimushoID = dr.NJimushoID
                        iudpateDr.NUserID = userContext.User.UserID
                        iudpateDr.NPatternID = dr.NPatternID
                        iudpateDr.NExportKomokuID = dr.NExportKomokuID
                        iudpateDr.NDisplayOrder = dr.NDisplayOrder

                        meisaiUserData.M_ZaiShiwakeDataExportPatternMeisaiUser.AddM_ZaiShiwakeDataExportPatternMeisaiUserRow(iudpateDr)

                    Next

                    ' Details follow the same delete-then-insert replacement as the patterns,
                    ' inside the same transaction.
                    shiwakeExportPatternMeisaiDac.DeleteInfoUser(userContext.JimushoID, userContext.User.UserID, connection, transaction, 0)

                    shiwakeExportPatternMeisaiDac.InsertInfo(meisaiUserData, connection, transaction, userContext.SubSystemVersion, userContext.User.UserID)

                Else
                    '本制度移行個所!!'
                    '仕訳データ連携　Dac '
                    Dim shiwakeExportPatternDac As New ZaiShiwakeDataExportPatternDac()
                    Dim shiwakeExportPatternMeisaiDac As New ZaiShiwakeDataExportPatternMeisaiDac()

                    ' For other users the pattern dataset is written as it is, after clearing the
                    ' rows for this office and NaibuID.
                    shiwakeExportPatternDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, connection, transaction, 0)

                    shiwakeExportPatternDac.InsertInfo(resultData.ShiwakeDataExportPattern, connection, transaction, userContext.SubSystemVersion, userContext.User.UserID)

                    shiwakeExportPatternMeisaiDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, connection, transaction, 0)

                    ' Detail rows are inserted through the extraction DAC's InsertPatternMeisai
                    ' rather than through ZaiShiwakeDataExportPatternMeisaiDac. That DAC is used
                    ' here only for the delete.
                    chushutsuDac.InsertPatternMeisai(resultData.ShiwakeDataExportPatternMeisai, userContext, connection, transaction)
                End If

                transaction.Commit()
            Catch e As Exception
                ' The rollback undoes any partial deletes, and the bare Throw passes the original
                ' exception on to the outer handler.
                transaction.Rollback()
                Throw
            End Try

        Catch ex As Exception
            ' Every failure, including connection or transaction errors, reaches the caller as a
            ' Pap05DBException. The original exception is kept as the inner exception.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            ' Close and Dispose run on success and on failure alike, once the connection object
            ' has been created.
            If connection IsNot Nothing Then
                connection.Close()
                connection.Dispose()
            End If
        End Try

    End Sub

End Class
