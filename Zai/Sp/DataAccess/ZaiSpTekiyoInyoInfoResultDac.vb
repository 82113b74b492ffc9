' Loads a source client's tekiyo and related master data into one ZaiSpTekiyoInfoResultData, and
' writes such a result over the current client's data. GetData fetches only the kinds whose flags
' are True. It reads source rows by inyoKomonsakiNaibuID and current-client rows by
' userContext.Komonsaki.NaibuID, each read on its own connection rather than in a shared
' transaction. UppdateData uses one transaction on the Pap05DB connection. For each kind present
' in the result it deletes the current client's rows and inserts the supplied ones, so a kind left
' Nothing is untouched. Any failure rolls everything back and surfaces as Pap05DBException.
Imports System
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data

Public Class ZaiSpTekiyoInyoInfoResultDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' 摘要適用情報を取得します
    ''' </summary>
    Public Function GetData(ByVal userContext As UserContextData _
                            , ByVal inyoKomonsakiNaibuID As Integer _
                            , ByVal rensoKbn As Boolean _
                            , ByVal keyKbn As Boolean _
                            , ByVal codeKbn As Boolean _
                            , ByVal jishoKbn As Boolean _
                            , ByVal hojoKbn As Boolean) As ZaiSpTekiyoInfoResultData

        ' Kinds whose flag is False are not assigned here; UppdateData decides per kind by whether
        ' the member is Nothing.
        Dim tekiyoResultData As New ZaiSpTekiyoInfoResultData

        '　摘要連想の場合、依拠元の摘要連想情報を取得する
        If rensoKbn Then
            tekiyoResultData.TekiyoRensoData = (New ZaiSpTekiyoInyoInfoDac()).SelectTekiyoRensoInfo(userContext, inyoKomonsakiNaibuID)
        End If

        '　KEY摘要に関する情報を取得する
        If keyKbn Then
            ' Key tekiyo needs header and meisai together; UppdateData writes them only when both
            ' are set.
            tekiyoResultData.TekiyoKeyData = (New ZaiTekiyoKeyDac()).SelectInfo(userContext.JimushoID, inyoKomonsakiNaibuID)
            tekiyoResultData.TekiyoKeyMeisaiData = (New ZaiTekiyoKeyMeisaiDac()).SelectInfo(userContext.JimushoID, inyoKomonsakiNaibuID)
        End If

        '　コード摘要に関する情報を取得する
        If codeKbn Then
            tekiyoResultData.TekiyoCodeData = (New ZaiTekiyoCodeDac()).SelectInfo(userContext.JimushoID, inyoKomonsakiNaibuID)
        End If

        Dim inyosakiInyoInfoDac As New ZaiSpTekiyoInyoInfoDac()

        If jishoKbn Then
            '　仕訳辞書に関する情報を取得する
            tekiyoResultData.ShiwakeJishoData = inyosakiInyoInfoDac.SelectShiwakeJishoInfo(userContext, inyoKomonsakiNaibuID)
            ' Meisai is read into ShiwakeJishoMeisaiData, while UppdateData writes
            ' EntryShiwakeJishoMeisaiData, so that member must be filled before saving.
            tekiyoResultData.ShiwakeJishoMeisaiData = (New VZaiShiwakeJishoMeisaiDac()).SelectInfo(userContext.JimushoID, inyoKomonsakiNaibuID)

            '　会計起票情報（点検箇所）を取得する
            tekiyoResultData.BumonInfoData = (New CmmZaiKomonsakiBumonInfoDac).SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

            tekiyoResultData.InyomotoBasicInfoData = (New ZaiBasicInfoDac()).SelectInfo(userContext.JimushoID, inyoKomonsakiNaibuID)
        End If

        ' Read whatever the flags, so the current client's basic info is in every result.
        tekiyoResultData.InyosakiBasicInfoData = (New ZaiBasicInfoDac()).SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

        '　補助科目に関する情報を取得する
        If hojoKbn Then
            ' One DAC instance serves both reads: the source set goes to InyomotoHojoKamokuData,
            ' and the current client's to InyosakiHojoKamokuData, which UppdateData writes back.
            tekiyoResultData.InyomotoHojoKamokuData = inyosakiInyoInfoDac.SelectHojoKamokuInfo(userContext, inyoKomonsakiNaibuID)
            tekiyoResultData.InyosakiHojoKamokuData = inyosakiInyoInfoDac.SelectHojoKamokuInfo(userContext, userContext.Komonsaki.NaibuID)
        End If

        Return tekiyoResultData
    End Function

    ''' <summary>
    ''' 摘要結果データへアップデート
    ''' </summary>
    Public Sub UppdateData(ByVal userContext As UserContextData _
                                    , ByVal resultData As ZaiSpTekiyoInfoResultData)

        ' Declared outside the Try so Finally can close it even when Open fails.
        Dim con As SqlConnection = Nothing

        Try
            Dim hojoKamokuDac As New ZaiHojoKamokuDac()
            Dim tekiyoRensoDac As New ZaiTekiyoRensoDac()
            Dim tekiyoKeyDac As New ZaiTekiyoKeyDac()
            Dim tekiyoKeyMeisaiDac As New ZaiTekiyoKeyMeisaiDac()
            Dim tekiyoCodeDac As New ZaiTekiyoCodeDac()
            Dim shiwakeJishoDac As New ZaiShiwakeJishoDac()
            Dim shiwakeJishoMeisaiDac As New ZaiShiwakeJishoMeisaiDac()

            con = Connection.Create("Pap05DB")
            con.Open()

            ' Every delete and insert below takes this connection and transaction, so either all
            ' present kinds are replaced or none.
            Dim trans As SqlTransaction = con.BeginTransaction()

            Try

                '　データの挿入・削除
                '　補助科目データ
                If Not IsNothing(resultData.InyosakiHojoKamokuData) Then
                    ' Delete before insert replaces the current client's hojo kamoku wholesale; in
                    ' the reverse order the delete would remove the rows just inserted.
                    hojoKamokuDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                    hojoKamokuDac.InsertInfo(resultData.InyosakiHojoKamokuData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

                    '　履歴マスタ
                    If Not IsNothing(resultData.HistoryMasterData.M_ZaiHistoryMaster) Then
                        Dim historyMasterDac As New ZaiHistoryMasterDac()
                        resultData.HistoryMasterData.M_ZaiHistoryMaster.Columns.Remove("TimeStampDate")
                        historyMasterDac.InsertInfoBulkCopy(resultData.HistoryMasterData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                    End If
                End If

                '　摘要連想データ
                If Not IsNothing(resultData.TekiyoRensoData) Then
                    tekiyoRensoDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                    tekiyoRensoDac.InsertInfo(resultData.TekiyoRensoData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                '　KEY摘要データ
                If Not IsNothing(resultData.TekiyoKeyData) AndAlso Not IsNothing(resultData.TekiyoKeyMeisaiData) Then
                    ' Header and meisai are replaced together, each deleted before its insert.
                    tekiyoKeyDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                    tekiyoKeyDac.InsertInfo(resultData.TekiyoKeyData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

                    tekiyoKeyMeisaiDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                    tekiyoKeyMeisaiDac.InsertInfo(resultData.TekiyoKeyMeisaiData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                '　コード摘要データ
                If Not IsNothing(resultData.TekiyoCodeData) Then
                    tekiyoCodeDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                    tekiyoCodeDac.InsertInfo(resultData.TekiyoCodeData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                '　仕訳辞書データ
                If Not IsNothing(resultData.ShiwakeJishoData) AndAlso Not IsNothing(resultData.EntryShiwakeJishoMeisaiData) Then
                    ' Runs only when both the header data and the entry meisai data are set.
                    shiwakeJishoDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                    shiwakeJishoDac.InsertInfo(resultData.ShiwakeJishoData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)

                    shiwakeJishoMeisaiDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                    shiwakeJishoMeisaiDac.InsertInfo(resultData.EntryShiwakeJishoMeisaiData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                ' Reached only after every present kind was written without an exception.
                trans.Commit()

            Catch ex As Exception
                ' Rollback undoes all deletes and inserts; Throw keeps the original exception for
                ' the outer Catch to wrap.
                trans.Rollback()
                Throw
            End Try

        Catch ex As Exception
            ' Every failure, including one from creating or opening the connection, leaves as
            ' Pap05DBException with the original as inner exception.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            ' con is Nothing only if Create threw; otherwise it is closed and disposed on success
            ' and failure alike.
            If Not con Is Nothing Then
                con.Close()
                con.Dispose()
            End If
        End Try
    End Sub

End Class
