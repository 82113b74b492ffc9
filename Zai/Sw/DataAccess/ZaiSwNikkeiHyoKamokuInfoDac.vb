' Turns the daily report's account detail rows into rows for M_ZaiNikkeiHyoKamokuInfo and inserts
' them. Rows with an empty account code are dropped, and the rest are numbered in their original
' order. All of them are written in one ExecInsert call, which joins the caller's transaction when
' a connection is given.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' -----------------------------------------------------------------------------
''' <summary>
''' 日計表出力設定マスタDAC（財務処理）
''' </summary>
''' -----------------------------------------------------------------------------
<ClassVersion("11.0.0")>
Public Class ZaiSwNikkeiHyoKamokuInfoDac
    Inherits ZaiNikkeiHyoKamokuInfoDac

    ''' <summary>
    ''' 科目情報を登録する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="nikkeiMeisaiData">日計表出力明細データ</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2005/03/30  Created
    ''' </history>
    Public Overloads Sub RegistKamokuInfoData(ByVal userContext As UserContextData, _
            ByVal nikkeiMeisaiData As CZaiNikkeihyoOutputMeisaiData, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0)

        Try
            ' Every inserted row shares this one timestamp, so a single save can be recognised by
            ' its LastUpdateTime.
            Dim updateTime As DateTime = DateTime.Now

            Dim KamokuSetDs As New ZaiNikkeiHyoKamokuInfoData
            Dim newKamokuSetDataRow As ZaiNikkeiHyoKamokuInfoData.M_ZaiNikkeiHyoKamokuInfoRow
            ' An empty detail table gives maxCount -1, so the loop is skipped and ExecInsert still
            ' runs with no rows.
            Dim maxCount As Integer = nikkeiMeisaiData.C_ZaiNikkeihyoOutputMeisai.Count - 1
            Dim index As Integer = 1

            'ソート番号は1から、登録する行ごとに採番

            '行ループ
            Dim i As Integer
            For i = 0 To maxCount
                Dim nikkeiMeisaiDataRow As CZaiNikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisaiRow

                nikkeiMeisaiDataRow = nikkeiMeisaiData.C_ZaiNikkeihyoOutputMeisai.Item(i)

                ' Only the empty string is skipped. Example: codes "A", "", "B" produce two rows
                ' with SortNumber 1 and 2.
                If nikkeiMeisaiDataRow.KamokuCode.Equals(String.Empty) Then
                    'コードが設定されていないものは除外
                Else
                    newKamokuSetDataRow = KamokuSetDs.M_ZaiNikkeiHyoKamokuInfo.NewM_ZaiNikkeiHyoKamokuInfoRow

                    newKamokuSetDataRow.JimushoID = userContext.JimushoID
                    newKamokuSetDataRow.NaibuID = userContext.Komonsaki.NaibuID
                    newKamokuSetDataRow.KamokuNaibuID = nikkeiMeisaiDataRow.KamokuNaibuID
                    ' index grows only for rows that are kept, so sort numbers stay contiguous
                    ' from 1 no matter how many rows are skipped.
                    newKamokuSetDataRow.SortNumber = index
                    newKamokuSetDataRow.LastUpdateUserID = userContext.User.UserID
                    newKamokuSetDataRow.LastUpdateTime = updateTime

                    KamokuSetDs.M_ZaiNikkeiHyoKamokuInfo.AddM_ZaiNikkeiHyoKamokuInfoRow(newKamokuSetDataRow)

                    index = index + 1
                End If
            Next

            ' With no connection, ExecInsert runs on its own; otherwise con and trans are passed
            ' through as given, even if trans is Nothing.
            If con Is Nothing Then
                ExecInsert(KamokuSetDs, _
                           "M_ZaiNikkeiHyoKamokuInfo", _
                           "M_ZaiNikkeiHyoKamokuInfo", dataVersion)
            Else
                ExecInsert(KamokuSetDs, _
                           "M_ZaiNikkeiHyoKamokuInfo", _
                           "M_ZaiNikkeiHyoKamokuInfo", _
                           con, _
                           trans, dataVersion)
            End If

        Catch ex As Exception
            ' Every failure, including a failed insert inside the caller's transaction, leaves as
            ' Pap05DBException; the caller decides whether to roll back.
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        End Try

    End Sub

End Class
