' Computes the cash-flow statement balances for the current office and client, stores them, and
' then tests whether a cash-flow difference remains. GetCFData sets the order of work. SetZandaka
' fills the detail rows from referenced account balances and adjustment amounts.
' SetShukeiKomokuZandaka then rolls those details up into the aggregate rows. UpdateCfZandakaData
' replaces the stored balances in one transaction, and CheckCFSagaku reads the stored balances
' back to look for a non-zero difference. Every adjustment amount comes from the logic object
' returned by GetChoseiKamokuLogicTest.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Cf.DataAccess
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Data.SqlClient

Public Class ZaiCfCalcLogic : Inherits BusinessLogicBase

    ''' <summary>資金収支差額有</summary>
    Private Const SagakuAri As Integer = 1

    ''' <summary>資金収支差額無</summary>
    Private Const SagakuNashi As Integer = 0

#Region "資金収支残高情報の取込み処理"

    ''' <summary>
    ''' 資金収支残高情報の取込み処理（将来変更の可能性がある）
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <returns>資金収支差額有無</returns>
    ''' <remarks></remarks>
    Public Function GetCFData(ByVal userContext As UserContextData) As Integer
        '①　資金収支計算書　残高情報を取得する。
        Dim cfKamokuDac As New ZaiCfCfKamokuDac

        ' 基本情報 、資金収支計算書マスタ
        Dim zandakaInfoData As CZaiCFZandakaInfoData = CType(cfKamokuDac.SelectInfoCfZandakaCfCalcLogic( _
            userContext.JimushoID, userContext.Komonsaki.NaibuID), CZaiCFZandakaInfoData)

        '② 資金収支資残高を計算する。
        SetZandaka(userContext, zandakaInfoData)
        ' The aggregation never resets its target rows and only adds child balances onto them. A
        ' second call would therefore add the children again and double the totals. It must also
        ' run after SetZandaka, or it would sum detail rows that have not been computed.
        SetShukeiKomokuZandaka(zandakaInfoData) '収支計算の後に一度だけ行う。

        '③　資金収支計算書　残高を登録する。
        UpdateCfZandakaData(userContext, zandakaInfoData)

        '④ 資金収支の差額チェックを行う。
        If CheckCFSagaku(userContext) = True Then
            ' The caller receives 1 or 0 rather than a Boolean.
            Return SagakuAri
        Else
            Return SagakuNashi
        End If
    End Function
#End Region

#Region "資金収支残高の計算処理"

    ''' <summary>
    ''' 資金収支残高を計算する。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="cfZandakaInfoData">資金収支計算書　残高情報</param>
    ''' <remarks></remarks>
    Private Sub SetZandaka(ByVal userContext As UserContextData, _
            ByVal cfZandakaInfoData As CZaiCFZandakaInfoData)
        '資金収支計算書　会計年度の科目設定情報を取得する。
        Dim cfKamokuDac As New ZaiCfCfKamokuInyoSetteiDac
        ' These settings rows say, for each cash-flow item, which account to reference, how to
        ' read its balance (InyoKbn) and whether to add or subtract it (KagenKbn).
        Dim cfKamokuData As ZaiCFKamokuInyoSetteiData = CType(cfKamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiCFKamokuInyoSetteiData)

        Dim CFZaimuZandakaDac As New ZaiCfCfZaimuZandakaDac
        ' Only financial balances with the ToujitsuDenpyou period division are loaded. The filters
        ' built further down search within this set.
        Dim CFZaimuZandakaData As ZaiCFZaimuZandakaData = CType(CFZaimuZandakaDac.SelectInfoByKiKbn(userContext.JimushoID, userContext.Komonsaki.NaibuID, NullReplace.NStr(ZaiFwConst.KiKbn.ToujitsuDenpyou), Nothing, Nothing, 0), ZaiCFZaimuZandakaData)

        Dim choseiKamokuLogic As ZaiCfChoseiKamokuLogic = GetChoseiKamokuLogicTest()
        ' The adjustment amounts are computed once here and reused for every cash-flow row in the
        ' loop.
        Dim choseiKamokuInfoData As CZaiCfChoseiKamokuInfoData = choseiKamokuLogic.ChoseiKamokuCalc(userContext)

        Dim kanjoKamokuDac As New ZaiCFKanjoKamokuDac
        Dim kanjoKamokuData As ZaiCFKanjoKamokuData = CType(kanjoKamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiCFKanjoKamokuData)

        Dim hojoKamokuDac As New ZaiCFHojoKamokuDac
        Dim hojoKamokuData As ZaiCFHojoKamokuData = CType(hojoKamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiCFHojoKamokuData)

        Dim gokeiKamokuDac As New ZaiGokeiKamokuDac
        Dim gokeiKamokuData As ZaiGokeiKamokuData = CType(gokeiKamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiGokeiKamokuData)

        Dim effective As Boolean = True
        Dim kagen As Decimal = 1

        ' Only detail rows (MidashiMeisaiKbn 0 or 3) are computed here; aggregate rows are left to
        ' SetShukeiKomokuZandaka. Each row is zeroed first, so an item with no settings rows ends
        ' at 0.
        For Each cfZandakaInfoRow As CZaiCFZandakaInfoData.C_ZaiCFZandakaInfoRow In cfZandakaInfoData.C_ZaiCFZandakaInfo.Select("MidashiMeisaiKbn = 0 OR MidashiMeisaiKbn = 3")
            cfZandakaInfoRow.Zandaka = 0

            ' Every settings row for this item adds one signed term to the item's balance.
            For Each cfKamokuRow As ZaiCFKamokuInyoSetteiData.M_ZaiCFKamokuInyoSetteiRow In cfKamokuData.M_ZaiCFKamokuInyoSettei.Select( _
             "CFKamokuNaibuID = " & cfZandakaInfoRow.CFKamokuNaibuID.ToString)

                ' KagenKbn "0" adds the value, and any other value subtracts it.
                If cfKamokuRow.KagenKbn = "0" Then
                    kagen = 1
                Else
                    kagen = -1
                End If

                effective = True

                Dim inyoKamokuData As ZaiCFKanjoKamokuData.M_ZaiCFKanjoKamokuRow()
                Dim inyoHojoKamokuData As ZaiCFHojoKamokuData.M_ZaiCFHojoKamokuRow()
                Dim inyoGokeiKamokuData As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow()

                ' Kinds "1" (account) and "2" (total account) read the financial balances, and
                ' kind "3" reads the adjustment amounts. Any other kind adds nothing.
                Select Case cfKamokuRow.ShikibetsuKamokuKbn
                    '計算項目の場合、財務残高を参照する。
                    Case "1", "2"

                        If cfKamokuRow.ShikibetsuKamokuKbn = "1" Then
                            inyoKamokuData = CType(kanjoKamokuData.M_ZaiCFKanjoKamoku.Select("KamokuNaibuID = " & cfKamokuRow.ShikibetsuKamokuNaibuID.ToString), ZaiCFKanjoKamokuData.M_ZaiCFKanjoKamokuRow())

                            ' A referenced account that does not exist is skipped. The item's
                            ' balance is left unchanged.
                            If inyoKamokuData.Length = 0 Then
                                effective = False

                            ElseIf inyoKamokuData(0).HojoShiyoKbn Then
                                If cfKamokuRow.NHojoNaibuID IsNot DBNull.Value Then
                                    inyoHojoKamokuData = CType(hojoKamokuData.M_ZaiCFHojoKamoku.Select("KamokuNaibuID = " & cfKamokuRow.ShikibetsuKamokuNaibuID.ToString & " AND HojoNaibuID = " & cfKamokuRow.HojoNaibuID.ToString), ZaiCFHojoKamokuData.M_ZaiCFHojoKamokuRow())

                                    If inyoHojoKamokuData.Length = 0 Then
                                        effective = False
                                    End If
                                End If
                            End If
                        ElseIf cfKamokuRow.ShikibetsuKamokuKbn = "2" Then
                            inyoGokeiKamokuData = CType(gokeiKamokuData.M_ZaiGokeiKamoku.Select("GokeiNaibuID = " & cfKamokuRow.ShikibetsuKamokuNaibuID.ToString), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())

                            ' A total account is skipped when it is missing or its ShiyoKbn is
                            ' "0".
                            If inyoGokeiKamokuData.Length = 0 Then
                                effective = False
                            ElseIf inyoGokeiKamokuData(0).ShiyoKbn.Equals("0") Then
                                effective = False
                            End If
                        End If

                        If effective Then
                            ' Example: kind "1", account ID 15 and no sub-account give
                            ' "ShikibetsuKamokuKbn = 1 AND ShikibetsuKamokuNaibuID = 15 AND
                            ' HojoNaibuID IS NULL". The IS NULL form is required because "= NULL"
                            ' matches no row in a DataTable expression.
                            Dim WhereStr As New StringBuilder
                            WhereStr.Append("ShikibetsuKamokuKbn = ")
                            WhereStr.Append(cfKamokuRow.ShikibetsuKamokuKbn)
                            WhereStr.Append(" AND ShikibetsuKamokuNaibuID = ")
                            WhereStr.Append(cfKamokuRow.ShikibetsuKamokuNaibuID)
                            WhereStr.Append(" AND HojoNaibuID")
                            If cfKamokuRow.NHojoNaibuID Is DBNull.Value Then
                                WhereStr.Append(" IS NULL")
                            Else
                                WhereStr.Append(" = ")
                                WhereStr.Append(cfKamokuRow.HojoNaibuID)
                            End If

                            Dim rowInfo As ZaiCFZaimuZandakaData.M_ZaiCFZaimuZandakaRow()
                            rowInfo = CType(CFZaimuZandakaData.M_ZaiCFZaimuZandaka.Select(WhereStr.ToString), ZaiCFZaimuZandakaData.M_ZaiCFZaimuZandakaRow())

                            ' Every matching balance row is added. Example for InyoKbn "0":
                            ' current 500 and previous 300 with kagen -1 add -200 to the item. An
                            ' InyoKbn outside 0 to 4 adds nothing.
                            For Each drInfoRow As ZaiCFZaimuZandakaData.M_ZaiCFZaimuZandakaRow In rowInfo

                                '因数区分にあわせた符号を加算
                                Select Case cfKamokuRow.InyoKbn
                                    Case "0"    '前月比
                                        cfZandakaInfoRow.Zandaka += ((drInfoRow.TogetsuZandaka - drInfoRow.ZengetsuZandaka) * kagen)
                                    Case "1"    '仮払
                                        cfZandakaInfoRow.Zandaka += (drInfoRow.KariHasseiGaku * kagen)
                                    Case "2"    '仮受
                                        cfZandakaInfoRow.Zandaka += (drInfoRow.KashiHasseiGaku * kagen)
                                    Case "3"    '前残
                                        cfZandakaInfoRow.Zandaka += (drInfoRow.ZengetsuZandaka * kagen)
                                    Case "4"    '当残
                                        cfZandakaInfoRow.Zandaka += (drInfoRow.TogetsuZandaka * kagen)
                                End Select
                            Next
                        End If

                        '計算項目の場合、調整科目情報を参照する。
                    Case "3"

                        ' The filter is set on the table's shared DefaultView. Only the first
                        ' visible row's Kingaku is used, even if several rows match.
                        choseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo.DefaultView.RowFilter = _
                            "ChoseiInputKbn = " & cfKamokuRow.ChoseiInputKbn & _
                            " AND ChoseiKamokuNaibuID = " & cfKamokuRow.ShikibetsuKamokuNaibuID

                        If choseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo.DefaultView.Count > 0 Then
                            Dim rowInfo As CZaiCfChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfoRow = CType(choseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo.DefaultView(0).Row, CZaiCfChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfoRow)
                            cfZandakaInfoRow.Zandaka += (CType(rowInfo.Kingaku, Decimal) * kagen)
                        End If
                End Select
            Next
        Next
    End Sub

    ''' <summary>
    ''' 集計科目残高を計算する。
    ''' </summary>
    ''' <param name="cfZandakaInfo">資金収支計算書　残高情報</param>
    ''' <remarks></remarks>
    Private Sub SetShukeiKomokuZandaka(ByVal cfZandakaInfo As CZaiCFZandakaInfoData)
        ' Aggregate rows (MidashiMeisaiKbn 1 or 4) are visited in ascending DisplayOrder. Each one
        ' adds the balance of every row whose ShukeisakiCFKamokuNaibuID points to it. Example:
        ' children of 100 and 50 add 150. A nested total reaches its parent complete only if it
        ' comes earlier in DisplayOrder than the parent.
        For Each shuukeisakiCFZandakaInfoRow As CZaiCFZandakaInfoData.C_ZaiCFZandakaInfoRow In _
            cfZandakaInfo.C_ZaiCFZandakaInfo.Select("MidashiMeisaiKbn = 1 OR MidashiMeisaiKbn = 4", "DisplayOrder ASC")

            For Each rowInfo As CZaiCFZandakaInfoData.C_ZaiCFZandakaInfoRow In _
                cfZandakaInfo.C_ZaiCFZandakaInfo.Select("ShukeisakiCFKamokuNaibuID = " + shuukeisakiCFZandakaInfoRow.CFKamokuNaibuID.ToString)

                shuukeisakiCFZandakaInfoRow.Zandaka += rowInfo.Zandaka
            Next
        Next
    End Sub

#End Region

#Region "資金収支計算書　残高を登録する。"

    ''' <summary>
    ''' 資金収支計算書　残高を登録する。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="zandakaInfoData">資金収支計算書　残高情報</param>
    ''' <remarks></remarks>
    Private Sub UpdateCfZandakaData(ByVal userContext As UserContextData, _
            ByVal zandakaInfoData As CZaiCFZandakaInfoData)

        Dim cfZandakaDac As New ZaiCfCfZandakaDac
        Dim connection As SqlConnection
        Dim zandakaData As New ZaiCFZandakaData
        Dim zandakaRow As ZaiCFZandakaData.M_ZaiCFZandakaRow
        Dim transaction As SqlTransaction

        ' The replacement rows are built in memory before any connection is opened. Every row gets
        ' the ToujitsuDenpyou period division, and null balances stay null.
        For Each iZandakaInfoRow As CZaiCFZandakaInfoData.C_ZaiCFZandakaInfoRow In zandakaInfoData.C_ZaiCFZandakaInfo
            zandakaRow = zandakaData.M_ZaiCFZandaka.NewM_ZaiCFZandakaRow
            zandakaRow.JimushoID = userContext.JimushoID
            zandakaRow.NaibuID = userContext.Komonsaki.NaibuID
            zandakaRow.KiKbn = NullReplace.NStr(ZaiFwConst.KiKbn.ToujitsuDenpyou)
            zandakaRow.CFKamokuNaibuID = iZandakaInfoRow.CFKamokuNaibuID
            If iZandakaInfoRow.IsZandakaNull Then
                zandakaRow.SetZandakaNull()
            Else
                ' Each balance is passed through DecimalUtil.CutDecimal with bounds of plus and
                ' minus 9999999999999 before it is stored.
                zandakaRow.Zandaka = DecimalUtil.CutDecimal(iZandakaInfoRow.Zandaka, 9999999999999D, -9999999999999D)
            End If

            zandakaData.M_ZaiCFZandaka.AddM_ZaiCFZandakaRow(zandakaRow)
        Next

        Try
            ' The delete of the period's rows and the insert of the new rows share one
            ' transaction, so the stored set is replaced as a whole or not at all.
            connection = Framework.DataAccess.Connection.Create("Pap05DB")
            connection.Open()
            transaction = connection.BeginTransaction
            '対象期間の消去
            cfZandakaDac.DeleteInfoTokiZandakaData(userContext, _
                ZaiFwConst.ProgramKbn.CfCalc, connection, transaction, 0)

            cfZandakaDac.InsertInfo(zandakaData, connection, transaction, 0, "")
            transaction.Commit()
        Catch ex As Exception
            ' Any failure rolls the work back and rethrows the original exception unchanged.
            If Not transaction Is Nothing Then
                transaction.Rollback()
            End If
            Throw
        Finally
            ' This runs on success and failure alike and releases the transaction and the
            ' connection.
            If Not transaction Is Nothing Then
                transaction.Dispose()
            End If
            transaction = Nothing
            If Not connection Is Nothing Then
                connection.Close()
                connection.Dispose()
            End If
            connection = Nothing
        End Try
    End Sub
#End Region

#Region "資金調整科目情報の計算を実行する。"
    ''' <summary>
    ''' 資金調整科目情報の計算を実行する。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <returns>資金調整計算有No(Boolean)</returns>
    ''' <remarks></remarks>
    Public Function CheckCFChosei(ByVal userContext As UserContextData) As Boolean
        ' Returns True when at least one adjustment row has ChoseiKamokuKbn 3 and a non-zero
        ' Kingaku. Any error is wrapped in Pap05DBException, keeping the original as the inner
        ' exception.
        Try
            '資金調整科目情報の取得を行う
            Dim choseiKamokuLogic As ZaiCfChoseiKamokuLogic = GetChoseiKamokuLogicTest()
            Dim choseiKamokuInfoData As CZaiCfChoseiKamokuInfoData = choseiKamokuLogic.ChoseiKamokuCalc(userContext)

            '未入力のチェック
            choseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo.DefaultView.RowFilter = "ChoseiKamokuKbn = 3 AND NOT Kingaku = 0"

            If choseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo.DefaultView.Count < 1 Then
                Return False
            End If
            Return True

        Catch ex As Exception
            Throw New Pap05DBException(ex.Message, ex)
        End Try

    End Function
#End Region

#Region "資金収支の差額チェックを実行する。"

    ''' <summary>
    ''' 資金収支の差額チェックを行う。
    ''' </summary>
    ''' <param name="usercontext">ユーザコンテキスト</param>
    ''' <returns>資金収支の差額チェック結果True:資金収支差額有 Falase:資金収支差額無</returns>
    ''' <remarks></remarks>
    Public Overridable Function CheckCFSagaku(ByVal usercontext As UserContextData) As Boolean
        Try
            '資金調整計算書　調整科目情報を取得する。
            Dim choseiKamokuLogic As ZaiCfChoseiKamokuLogic = GetChoseiKamokuLogicTest()
            Dim choseiKamokuData As CZaiCfChoseiKamokuInfoData = choseiKamokuLogic.ChoseiKamokuCalc(usercontext)

            '資金収支計算書　資金収支計算書　残高情報処理 残高情報を取得する。
            Dim cfZandakaDac As New ZaiCfCfZandakaDac
            ' These are the stored balances, not the in-memory rows, so the check reflects the
            ' last committed calculation.
            Dim cfZandaka As ZaiCFZandakaData = CType(cfZandakaDac.SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiCFZandakaData)

            '資金収支の差額チェック
            Dim cfSagakuCheckDac As New ZaiCFSagakuCheckDac
            Dim cfSagakuCheck As ZaiCFSagakuCheckData = CType(cfSagakuCheckDac.SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiCFSagakuCheckData)

            ' KishuKimatsuKbn "1" is checked first. OrElse skips the "2" check when "1" already
            ' shows a difference.
            Dim tokiZenzan As Boolean = CheckSagaku(choseiKamokuData, cfZandaka, cfSagakuCheck, "1")

            If tokiZenzan OrElse CheckSagaku(choseiKamokuData, cfZandaka, cfSagakuCheck, "2") Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            Throw New Pap05DBException(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' 資金収支の差額チェックを計算する。
    ''' </summary>
    ''' <param name="choseiKamokuInfoData">調整科目情報</param>
    ''' <param name="cfZandakaData">残高情報</param>
    ''' <param name="cfSagakuCheckData">資金収支差額チェック</param>
    ''' <param name="kishumatsuKbn">期首末区分</param>
    ''' <returns>True : 差額有り False: 差額無し</returns>
    ''' <remarks></remarks>
    Private Function CheckSagaku(ByVal choseiKamokuInfoData As CZaiCfChoseiKamokuInfoData, _
              ByVal cfZandakaData As ZaiCFZandakaData, _
              ByVal cfSagakuCheckData As ZaiCFSagakuCheckData, _
              ByVal kishumatsuKbn As String) As Boolean

        ' Adds signed adjustment amounts (kind 3) and signed stored balances (kind 4) for one
        ' KishuKimatsuKbn, and reports a difference when the total is non-zero. Example:
        ' adjustment 1000 with KagenKbn "0" and balance 1000 with KagenKbn "1" give 0, so the
        ' result is False.
        Dim kagen As Integer = 0
        Dim sagaku As Decimal = 0

        For Each drChoseiInfoRow As ZaiCFSagakuCheckData.M_ZaiCFSagakuCheckRow In cfSagakuCheckData.M_ZaiCFSagakuCheck.Select("KishuKimatsuKbn = " + kishumatsuKbn + " AND ShikibetsuKamokuKbn = 3")

            choseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo.DefaultView.RowFilter = "ChoseiInputKbn = " & drChoseiInfoRow.ChoseiInputKbn & _
                    " AND ChoseiKamokuNaibuID = " & drChoseiInfoRow.ShikibetsuKamokuNaibuID

            ' An entry with no matching adjustment row adds nothing, and only the first matching
            ' row counts.
            If choseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo.DefaultView.Count > 0 Then
                Dim rowInfo As CZaiCfChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfoRow = CType(choseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo.DefaultView(0).Row, CZaiCfChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfoRow)

                If drChoseiInfoRow.KagenKbn = "0" Then
                    kagen = SagakuAri
                Else
                    kagen = -SagakuAri
                End If

                sagaku = sagaku + (CType(rowInfo.Kingaku * kagen, Decimal))
            End If
        Next

        '計算項目の場合、残高情報を参照する。
        For Each drMeisaiInfoRow As ZaiCFSagakuCheckData.M_ZaiCFSagakuCheckRow In cfSagakuCheckData.M_ZaiCFSagakuCheck.Select( _
                    "KishuKimatsuKbn = " + kishumatsuKbn + " AND ShikibetsuKamokuKbn = 4")

            ' Only rows with the ToujitsuDenpyou period division are considered, and only the
            ' first matching row is used.
            cfZandakaData.M_ZaiCFZandaka.DefaultView.RowFilter = "CFKamokuNaibuID = " & _
                    drMeisaiInfoRow.ShikibetsuKamokuNaibuID & " AND KiKbn = " & ZaiFwConst.KiKbn.ToujitsuDenpyou

            If cfZandakaData.M_ZaiCFZandaka.DefaultView.Count > 0 Then
                Dim rowInfo As ZaiCFZandakaData.M_ZaiCFZandakaRow = CType(cfZandakaData.M_ZaiCFZandaka.DefaultView(0).Row, ZaiCFZandakaData.M_ZaiCFZandakaRow)

                If drMeisaiInfoRow.KagenKbn = "0" Then
                    kagen = SagakuAri
                Else
                    kagen = -SagakuAri
                End If

                sagaku = sagaku + (rowInfo.Zandaka * kagen)
            End If
        Next

        ' When no check rows exist for this division, sagaku stays 0 and no difference is
        ' reported.
        If sagaku = 0 Then
            Return False
        Else
            Return True
        End If
    End Function
#End Region

#Region "資金調整科目情報取り込み処理の実装"

    ' 資金調整処理からのコール
    Protected Overridable Function GetChoseiKamokuLogicTest() As ZaiCfChoseiKamokuLogic
        ' Each call returns a new instance. A derived class can override this to supply a
        ' different adjustment logic to all three callers above.
        Return New ZaiCfChoseiKamokuLogic
    End Function

#End Region

End Class
