' Loads the entry data for the balance input screen and saves it, optionally followed by a
' carry-forward write for the Yokuki period (code 0). GetData hands the read straight to
' ZaiMsZandakaInputResultDac. SetData opens one connection and one transaction and writes the
' entered data through that DAC. When isYokukiWrite is True, it then calls SetYokukiData on the
' same connection and transaction before committing, so both writes commit or roll back together.
' SetYokukiData reads account and sub-account balances for periods 1 and 0, lets
' ZaiFw2ZandakaCalcLogic recompute the period-0 set, and keeps only rows with a counted nonzero
' amount. It bounds every amount through CutData or CutKishuData, stores the new tables on
' dataResult and passes it to WriteYokukiData.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' 財務決算　前期残高入力　BusinessLogicクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiMsZandakaInputBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Period code 0. It is passed to the balance getters to fetch the Yokuki sets, and it is
    ''' written to dataResult.KiKbn and to the NKiKbn of every generated account and sub-account
    ''' row.
    ''' </summary>
    Private Const Yokuki As Integer = 0

    ''' <summary>
    ''' Period code 1. It is used only to read the Touki account and sub-account balances that feed
    ''' the calculation in SetYokukiData, and it is never written to an output row.
    ''' </summary>
    Private Const Touki As Integer = 1

    ''' <summary>
    ''' 期首残高・計上情報取得
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストクラス</param>
    ''' <returns>期首残高計上情報結果データクラス</returns>
    ''' <remarks></remarks>
    Public Function GetData( _
            ByVal userContext As UserContextData _
            ) As ZaiMsZandakaInputResultData

        ' GetData opens no connection or transaction itself; SelectData performs the whole read
        ' from the user context alone.
        Dim dac As New ZaiMsZandakaInputResultDac()

        ' Whatever SelectData returns is passed to the caller unchecked.
        Return dac.SelectData(userContext)

    End Function

    ''' <summary>
    ''' 期首残高・計上情報更新
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストクラス</param>
    ''' <param name="dataResult">期首残高計上情報結果データクラス</param>
    ''' <remarks></remarks>
    Public Sub SetData( _
            ByVal userContext As UserContextData, _
            ByVal dataResult As ZaiMsZandakaInputResultData, _
            ByVal isYokukiWrite As Boolean _
            )

        ' Declared as Nothing outside the Try so both Finally blocks can test it. If
        ' Connection.Create throws, con stays Nothing, and nothing is closed or disposed.
        Dim con As SqlConnection = Nothing
        ' The sub-system version from the user context serves as the data version for WriteData
        ' and for every read and write inside SetYokukiData.
        Dim rVersion As Integer = userContext.SubSystemVersion

        ' This DAC instance serves only WriteData. SetYokukiData creates its own DAC for
        ' WriteYokukiData but reuses the same connection and transaction.
        Dim dac As New ZaiMsZandakaInputResultDac()

        ' The outer Try also covers creating and opening the connection. An SqlException from
        ' there or from the inner block is rethrown unchanged, and the outer Finally disposes the
        ' connection whenever it was created.
        Try

            '接続生成
            con = Connection.Create("Pap05DB")

            '接続オープン
            con.Open()

            'トランザクション生成
            Dim trans As SqlTransaction = con.BeginTransaction

            ' Everything up to Commit shares trans. If WriteData or SetYokukiData throws, the
            ' Catch rolls back both writes and rethrows, so carry-forward rows never persist
            ' without the entered data. The inner Finally closes the connection before the outer
            ' Finally disposes it.
            Try

                '登録処理
                dac.WriteData(userContext, dataResult, con, trans, rVersion)

                '前期繰越フラグ = True の場合
                If (isYokukiWrite) Then
                    '前期繰越処理
                    SetYokukiData(userContext, dataResult, _
                        con, trans, rVersion)
                End If

                'コミット
                trans.Commit()

            Catch ex As Exception

                'ロールバック
                trans.Rollback()

                '上位にスロー
                Throw

            Finally

                '接続クローズ
                If (Not con Is Nothing) Then

                    '接続クローズ
                    con.Close()
                End If

            End Try

        Catch ex As SqlException

            '上位にスロー
            Throw

        Finally

            '接続廃棄
            If (Not con Is Nothing) Then
                ' Dispose follows the Close from the inner Finally. It also runs when Open failed
                ' and the inner block was never entered.
                con.Dispose()
            End If

            'DAC廃棄
            dac = Nothing

        End Try

    End Sub

    ''' <summary>
    ''' 前期繰越情報処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストクラス</param>
    ''' <param name="dataResult">期首残高計上情報結果データクラス</param>
    ''' <remarks></remarks>
    Private Sub SetYokukiData( _
            ByVal userContext As UserContextData, _
            ByVal dataResult As ZaiMsZandakaInputResultData, _
            ByVal con As SqlConnection, _
            ByVal trans As SqlTransaction, _
            ByVal dataVersion As Integer _
            )

        '1.前回期末残高取得
        'DataSet作成
        Dim yokukiData As New ZaiFw2YokukiKishuZanCalcInfoData
        '財務決算_補助残高取得共通BLロジッククラス作成
        Dim fw2ZandakaLogic As New ZaiFw2ZandakaLogic
        '科目残高情報（当期）取得
        yokukiData.TokiKanjoKamokuZandakaDs = fw2ZandakaLogic.GetKamokuZandakaInfo( _
            userContext, Touki, con, trans, dataVersion)
        '科目残高情報（前期）取得
        yokukiData.YokukiKanjoKamokuZandakaDs = fw2ZandakaLogic.GetKamokuZandakaInfo( _
            userContext, Yokuki, con, trans, dataVersion)

        '補助残高情報（当期）取得
        yokukiData.TokiHojoKamokuZandakaDs = fw2ZandakaLogic.GetHojoZandakaInfo( _
            userContext, Touki, con, trans, dataVersion)
        '補助残高情報（前期）取得
        yokukiData.YokukiHojoKamokuZandakaDs = fw2ZandakaLogic.GetHojoZandakaInfo( _
            userContext, Yokuki, con, trans, dataVersion)

        '科目残高・補助残高・発生額情報（前期）取得
        Dim zandakaCalcLogic As New ZaiFw2ZandakaCalcLogic
        ' All four balance sets go into the calculation, and its return value replaces yokukiData.
        ' Every loop below therefore reads the recomputed Yokuki sets, not the raw period-0 fetch.
        ' These reads run after WriteData on the same transaction.
        yokukiData = zandakaCalcLogic.YokukiKishuZanCalc(userContext, yokukiData)

        '2.前期繰越情報作成（科目残高）
        dataResult.KiKbn = Yokuki
        'アウトプット作成
        Dim kamokuZandakaData As New ZaiKamokuZandakaData
        '作成ループ開始
        '「期首残高」列と「Zandaka13」列のインデックス取得
        Dim kishuZandakaColNo As Integer = 0
        ' Both indices default to 0. If KishuZandaka is found at, say, column 5 but Zandaka13 is
        ' not found, the range becomes 5 To 0, which runs no iterations, so every row is dropped.
        ' If neither column is found, only column 0 is tested.
        Dim zandaka13ColNo As Integer = 0
        ' Indices are taken from the account table but also used in the sub-account loop. This
        ' holds because both sets expose the same typed table C_ZaiKamokuZandaka with the same row
        ' type, so column positions match.
        For i As Integer = 0 To yokukiData.YokukiKanjoKamokuZandakaDs.C_ZaiKamokuZandaka.Columns.Count - 1
            ' String.Equals is ordinal and case-sensitive, so only the exact column name matches.
            If yokukiData.YokukiKanjoKamokuZandakaDs.C_ZaiKamokuZandaka.Columns(i).ColumnName.Equals("KishuZandaka") Then
                ' The position is stored rather than the name, so the inner loops can walk every
                ' column between the two by index.
                kishuZandakaColNo = i
            ElseIf yokukiData.YokukiKanjoKamokuZandakaDs.C_ZaiKamokuZandaka.Columns(i).ColumnName.Equals("Zandaka13") Then
                zandaka13ColNo = i
            End If
        Next

        '前回期末科目Row作成ループ
        For i As Integer = 0 To yokukiData.YokukiKanjoKamokuZandakaDs.C_ZaiKamokuZandaka.Count - 1

            ' A row is kept when any column from KishuZandaka to Zandaka13 holds a non-DBNull,
            ' nonzero value. Columns whose name starts with Zandaka or HasseiGaku, or contains
            ' KessanNashi, are ignored, so Zandaka13 itself never counts. Example: a row whose
            ' only nonzero value is a KessanNashi amount of 500 is skipped.
            Dim yokukiKamokuRow As Fw2.Data. _
                 CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = yokukiData.YokukiKanjoKamokuZandakaDs.C_ZaiKamokuZandaka(i)

            'ゼロチェックフラグ定義
            Dim zeroCheckFlg As Boolean = False
            '科目残高該当列ループ
            For j As Integer = kishuZandakaColNo To zandaka13ColNo

                '期首残高～発生額13が1つでもゼロ以外の値がある場合
                If Not yokukiData.YokukiKanjoKamokuZandakaDs.C_ZaiKamokuZandaka.Columns(j).ColumnName.IndexOf("Zandaka") = 0 _
                   AndAlso Not yokukiData.YokukiKanjoKamokuZandakaDs.C_ZaiKamokuZandaka.Columns(j).ColumnName.IndexOf("HasseiGaku") = 0 _
                   AndAlso yokukiData.YokukiKanjoKamokuZandakaDs.C_ZaiKamokuZandaka.Columns(j).ColumnName.IndexOf("KessanNashi") < 0 _
                   AndAlso Not IsDBNull(yokukiKamokuRow.Item(j)) _
                   AndAlso NullReplace.NDec(yokukiKamokuRow.Item(j)) <> 0 Then

                    'ゼロ以外と分かった時点でフラグをオンにしてループを抜ける
                    zeroCheckFlg = True
                    ' Exit For ends only the column scan, and the row loop moves on. AndAlso
                    ' short-circuits, so NullReplace.NDec only sees values that already passed the
                    ' IsDBNull test.
                    Exit For

                End If

            Next

            'ゼロ以外つまり計上された科目残高だけ登録する
            If zeroCheckFlg = True Then

                '科目残高新部品（Output）生成
                Dim nextKamokuRow As ZaiKamokuZandakaData.M_ZaiKamokuZandakaRow = _
                        kamokuZandakaData.M_ZaiKamokuZandaka.NewM_ZaiKamokuZandakaRow

                '自情報コピー処理
                '事務所ID
                nextKamokuRow.JimushoID = userContext.JimushoID '事務所ID
                '内部ID
                nextKamokuRow.NaibuID = userContext.Komonsaki.NaibuID
                '科目内部ID
                nextKamokuRow.NKamokuNaibuID = yokukiKamokuRow.NKamokuNaibuID '科目内部ID
                '期区分
                nextKamokuRow.NKiKbn = Yokuki

                '期首残高
                nextKamokuRow.NKishuZandaka = CutKishuData(yokukiKamokuRow.NKishuZandaka)  '期首残高
                '借方・貸方発生額1～13（決算無し）
                nextKamokuRow.NKarikataHasseiGaku1KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku1KessanNashi)
                ' Each KessanNashi debit and credit amount for periods 1 to 13 passes through
                ' CutData. DBNull therefore stays DBNull and numbers are bounded by
                ' ±9,999,999,999,999. These columns are copied even though they never decide
                ' whether the row is kept.
                nextKamokuRow.NKashikataHasseiGaku1KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku1KessanNashi)
                nextKamokuRow.NKarikataHasseiGaku2KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku2KessanNashi)
                nextKamokuRow.NKashikataHasseiGaku2KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku2KessanNashi)
                nextKamokuRow.NKarikataHasseiGaku3KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku3KessanNashi)
                nextKamokuRow.NKashikataHasseiGaku3KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku3KessanNashi)
                nextKamokuRow.NKarikataHasseiGaku4KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku4KessanNashi)
                nextKamokuRow.NKashikataHasseiGaku4KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku4KessanNashi)
                nextKamokuRow.NKarikataHasseiGaku5KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku5KessanNashi)
                nextKamokuRow.NKashikataHasseiGaku5KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku5KessanNashi)
                nextKamokuRow.NKarikataHasseiGaku6KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku6KessanNashi)
                nextKamokuRow.NKashikataHasseiGaku6KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku6KessanNashi)
                nextKamokuRow.NKarikataHasseiGaku7KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku7KessanNashi)
                nextKamokuRow.NKashikataHasseiGaku7KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku7KessanNashi)
                nextKamokuRow.NKarikataHasseiGaku8KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku8KessanNashi)
                nextKamokuRow.NKashikataHasseiGaku8KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku8KessanNashi)
                nextKamokuRow.NKarikataHasseiGaku9KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku9KessanNashi)
                nextKamokuRow.NKashikataHasseiGaku9KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku9KessanNashi)
                nextKamokuRow.NKarikataHasseiGaku10KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku10KessanNashi)
                nextKamokuRow.NKashikataHasseiGaku10KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku10KessanNashi)
                nextKamokuRow.NKarikataHasseiGaku11KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku11KessanNashi)
                nextKamokuRow.NKashikataHasseiGaku11KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku11KessanNashi)
                nextKamokuRow.NKarikataHasseiGaku12KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku12KessanNashi)
                nextKamokuRow.NKashikataHasseiGaku12KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku12KessanNashi)
                nextKamokuRow.NKarikataHasseiGaku13KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku13KessanNashi)
                ' This is the last KessanNashi pair. Nothing iterates over columns here, so adding
                ' or removing a pair means editing this list and the matching sub-account list by
                ' hand.
                nextKamokuRow.NKashikataHasseiGaku13KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku13KessanNashi)
                '借方・貸方発生額1～13（通常・定例）
                nextKamokuRow.NKarikataHasseiGaku1 = CutData(yokukiKamokuRow.NKarikataHasseiGaku1)
                ' The plain debit and credit amounts use the same CutData bounds. Those lying
                ' between KishuZandaka and Zandaka13 in the table take part in the nonzero test
                ' above.
                nextKamokuRow.NKashikataHasseiGaku1 = CutData(yokukiKamokuRow.NKashikataHasseiGaku1)
                nextKamokuRow.NKarikataHasseiGaku2 = CutData(yokukiKamokuRow.NKarikataHasseiGaku2)
                nextKamokuRow.NKashikataHasseiGaku2 = CutData(yokukiKamokuRow.NKashikataHasseiGaku2)
                nextKamokuRow.NKarikataHasseiGaku3 = CutData(yokukiKamokuRow.NKarikataHasseiGaku3)
                nextKamokuRow.NKashikataHasseiGaku3 = CutData(yokukiKamokuRow.NKashikataHasseiGaku3)
                nextKamokuRow.NKarikataHasseiGaku4 = CutData(yokukiKamokuRow.NKarikataHasseiGaku4)
                nextKamokuRow.NKashikataHasseiGaku4 = CutData(yokukiKamokuRow.NKashikataHasseiGaku4)
                nextKamokuRow.NKarikataHasseiGaku5 = CutData(yokukiKamokuRow.NKarikataHasseiGaku5)
                nextKamokuRow.NKashikataHasseiGaku5 = CutData(yokukiKamokuRow.NKashikataHasseiGaku5)
                nextKamokuRow.NKarikataHasseiGaku6 = CutData(yokukiKamokuRow.NKarikataHasseiGaku6)
                nextKamokuRow.NKashikataHasseiGaku6 = CutData(yokukiKamokuRow.NKashikataHasseiGaku6)
                nextKamokuRow.NKarikataHasseiGaku7 = CutData(yokukiKamokuRow.NKarikataHasseiGaku7)
                nextKamokuRow.NKashikataHasseiGaku7 = CutData(yokukiKamokuRow.NKashikataHasseiGaku7)
                nextKamokuRow.NKarikataHasseiGaku8 = CutData(yokukiKamokuRow.NKarikataHasseiGaku8)
                nextKamokuRow.NKashikataHasseiGaku8 = CutData(yokukiKamokuRow.NKashikataHasseiGaku8)
                nextKamokuRow.NKarikataHasseiGaku9 = CutData(yokukiKamokuRow.NKarikataHasseiGaku9)
                nextKamokuRow.NKashikataHasseiGaku9 = CutData(yokukiKamokuRow.NKashikataHasseiGaku9)
                nextKamokuRow.NKarikataHasseiGaku10 = CutData(yokukiKamokuRow.NKarikataHasseiGaku10)
                nextKamokuRow.NKashikataHasseiGaku10 = CutData(yokukiKamokuRow.NKashikataHasseiGaku10)
                nextKamokuRow.NKarikataHasseiGaku11 = CutData(yokukiKamokuRow.NKarikataHasseiGaku11)
                nextKamokuRow.NKashikataHasseiGaku11 = CutData(yokukiKamokuRow.NKashikataHasseiGaku11)
                nextKamokuRow.NKarikataHasseiGaku12 = CutData(yokukiKamokuRow.NKarikataHasseiGaku12)
                nextKamokuRow.NKashikataHasseiGaku12 = CutData(yokukiKamokuRow.NKashikataHasseiGaku12)
                nextKamokuRow.NKarikataHasseiGaku13 = CutData(yokukiKamokuRow.NKarikataHasseiGaku13)
                ' The row now holds the IDs, the period code, the opening balance and 52 amounts.
                ' Any column not set here keeps the value NewM_ZaiKamokuZandakaRow gave it.
                nextKamokuRow.NKashikataHasseiGaku13 = CutData(yokukiKamokuRow.NKashikataHasseiGaku13)

                '科目残高新部品データセットに追加
                kamokuZandakaData.M_ZaiKamokuZandaka.AddM_ZaiKamokuZandakaRow(nextKamokuRow)

            End If

        Next

        '科目残高情報を計上情報結果データクラスに設定
        dataResult.ZaiKamokuZandaka = kamokuZandakaData

        '2.前期繰越情報作成（補助残高）
        'アウトプット作成
        Dim hojoZandakaData As New ZaiHojoZandakaData
        '作成ループ開始

        '前回期末補助Row作成ループ
        For i As Integer = 0 To yokukiData.YokukiHojoKamokuZandakaDs.C_ZaiKamokuZandaka.Count - 1

            ' The sub-account loop repeats the account logic on YokukiHojoKamokuZandakaDs with the
            ' same column range. Its rows also supply NHojoNaibuID, which the output row needs.
            Dim yokukiKamokuRow As Fw2.Data. _
                 CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = yokukiData.YokukiHojoKamokuZandakaDs.C_ZaiKamokuZandaka(i)

            'ゼロチェックフラグ定義
            Dim zeroCheckFlg As Boolean = False
            '科目残高該当列ループ
            For j As Integer = kishuZandakaColNo To zandaka13ColNo

                '期首残高～発生額13が1つでもゼロ以外の値がある場合
                If Not yokukiData.YokukiHojoKamokuZandakaDs.C_ZaiKamokuZandaka.Columns(j).ColumnName.IndexOf("Zandaka") = 0 _
                   AndAlso Not yokukiData.YokukiHojoKamokuZandakaDs.C_ZaiKamokuZandaka.Columns(j).ColumnName.IndexOf("HasseiGaku") = 0 _
                   AndAlso yokukiData.YokukiHojoKamokuZandakaDs.C_ZaiKamokuZandaka.Columns(j).ColumnName.IndexOf("KessanNashi") < 0 _
                   AndAlso Not IsDBNull(yokukiKamokuRow.Item(j)) _
                   AndAlso NullReplace.NDec(yokukiKamokuRow.Item(j)) <> 0 Then

                    'ゼロ以外と分かった時点でフラグをオンにしてループを抜ける
                    zeroCheckFlg = True
                    ' As in the account loop, only the column scan ends, so each sub-account row
                    ' is judged on its own values.
                    Exit For

                End If

            Next

            'ゼロ以外つまり計上された補助残高だけ登録する
            If zeroCheckFlg = True Then

                '補助残高新部品（Output）生成
                Dim nextHojoRow As ZaiHojoZandakaData.M_ZaiHojoZandakaRow = _
                        hojoZandakaData.M_ZaiHojoZandaka.NewM_ZaiHojoZandakaRow

                '自情報コピー処理
                '事務所ID
                nextHojoRow.JimushoID = userContext.JimushoID '事務所ID
                '内部ID
                nextHojoRow.NaibuID = userContext.Komonsaki.NaibuID
                '科目内部ID
                nextHojoRow.NKamokuNaibuID = yokukiKamokuRow.NKamokuNaibuID '科目内部ID
                '補助内部ID
                nextHojoRow.NHojoNaibuID = yokukiKamokuRow.NHojoNaibuID '補助内部ID
                '期区分
                nextHojoRow.NKiKbn = Yokuki    '期区分
                '期首残高
                nextHojoRow.NKishuZandaka = CutKishuData(yokukiKamokuRow.NKishuZandaka)  '期首残高
                '借方・貸方発生額1～13（決算無し）
                nextHojoRow.NKarikataHasseiGaku1KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku1KessanNashi)
                ' Sub-account amounts get the same CutData bounds. Each output row is keyed by the
                ' office and internal IDs from the user context plus the source row's account and
                ' sub-account IDs.
                nextHojoRow.NKashikataHasseiGaku1KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku1KessanNashi)
                nextHojoRow.NKarikataHasseiGaku2KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku2KessanNashi)
                nextHojoRow.NKashikataHasseiGaku2KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku2KessanNashi)
                nextHojoRow.NKarikataHasseiGaku3KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku3KessanNashi)
                nextHojoRow.NKashikataHasseiGaku3KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku3KessanNashi)
                nextHojoRow.NKarikataHasseiGaku4KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku4KessanNashi)
                nextHojoRow.NKashikataHasseiGaku4KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku4KessanNashi)
                nextHojoRow.NKarikataHasseiGaku5KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku5KessanNashi)
                nextHojoRow.NKashikataHasseiGaku5KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku5KessanNashi)
                nextHojoRow.NKarikataHasseiGaku6KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku6KessanNashi)
                nextHojoRow.NKashikataHasseiGaku6KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku6KessanNashi)
                nextHojoRow.NKarikataHasseiGaku7KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku7KessanNashi)
                nextHojoRow.NKashikataHasseiGaku7KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku7KessanNashi)
                nextHojoRow.NKarikataHasseiGaku8KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku8KessanNashi)
                nextHojoRow.NKashikataHasseiGaku8KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku8KessanNashi)
                nextHojoRow.NKarikataHasseiGaku9KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku9KessanNashi)
                nextHojoRow.NKashikataHasseiGaku9KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku9KessanNashi)
                nextHojoRow.NKarikataHasseiGaku10KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku10KessanNashi)
                nextHojoRow.NKashikataHasseiGaku10KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku10KessanNashi)
                nextHojoRow.NKarikataHasseiGaku11KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku11KessanNashi)
                nextHojoRow.NKashikataHasseiGaku11KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku11KessanNashi)
                nextHojoRow.NKarikataHasseiGaku12KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku12KessanNashi)
                nextHojoRow.NKashikataHasseiGaku12KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku12KessanNashi)
                nextHojoRow.NKarikataHasseiGaku13KessanNashi = CutData(yokukiKamokuRow.NKarikataHasseiGaku13KessanNashi)
                nextHojoRow.NKashikataHasseiGaku13KessanNashi = CutData(yokukiKamokuRow.NKashikataHasseiGaku13KessanNashi)

                '借方・貸方発生額1～13（通常・定例）
                nextHojoRow.NKarikataHasseiGaku1 = CutData(yokukiKamokuRow.NKarikataHasseiGaku1)
                ' The plain amounts mirror the account block. Both blocks must change together
                ' when columns are added or removed.
                nextHojoRow.NKashikataHasseiGaku1 = CutData(yokukiKamokuRow.NKashikataHasseiGaku1)
                nextHojoRow.NKarikataHasseiGaku2 = CutData(yokukiKamokuRow.NKarikataHasseiGaku2)
                nextHojoRow.NKashikataHasseiGaku2 = CutData(yokukiKamokuRow.NKashikataHasseiGaku2)
                nextHojoRow.NKarikataHasseiGaku3 = CutData(yokukiKamokuRow.NKarikataHasseiGaku3)
                nextHojoRow.NKashikataHasseiGaku3 = CutData(yokukiKamokuRow.NKashikataHasseiGaku3)
                nextHojoRow.NKarikataHasseiGaku4 = CutData(yokukiKamokuRow.NKarikataHasseiGaku4)
                nextHojoRow.NKashikataHasseiGaku4 = CutData(yokukiKamokuRow.NKashikataHasseiGaku4)
                nextHojoRow.NKarikataHasseiGaku5 = CutData(yokukiKamokuRow.NKarikataHasseiGaku5)
                nextHojoRow.NKashikataHasseiGaku5 = CutData(yokukiKamokuRow.NKashikataHasseiGaku5)
                nextHojoRow.NKarikataHasseiGaku6 = CutData(yokukiKamokuRow.NKarikataHasseiGaku6)
                nextHojoRow.NKashikataHasseiGaku6 = CutData(yokukiKamokuRow.NKashikataHasseiGaku6)
                nextHojoRow.NKarikataHasseiGaku7 = CutData(yokukiKamokuRow.NKarikataHasseiGaku7)
                nextHojoRow.NKashikataHasseiGaku7 = CutData(yokukiKamokuRow.NKashikataHasseiGaku7)
                nextHojoRow.NKarikataHasseiGaku8 = CutData(yokukiKamokuRow.NKarikataHasseiGaku8)
                nextHojoRow.NKashikataHasseiGaku8 = CutData(yokukiKamokuRow.NKashikataHasseiGaku8)
                nextHojoRow.NKarikataHasseiGaku9 = CutData(yokukiKamokuRow.NKarikataHasseiGaku9)
                nextHojoRow.NKashikataHasseiGaku9 = CutData(yokukiKamokuRow.NKashikataHasseiGaku9)
                nextHojoRow.NKarikataHasseiGaku10 = CutData(yokukiKamokuRow.NKarikataHasseiGaku10)
                nextHojoRow.NKashikataHasseiGaku10 = CutData(yokukiKamokuRow.NKashikataHasseiGaku10)
                nextHojoRow.NKarikataHasseiGaku11 = CutData(yokukiKamokuRow.NKarikataHasseiGaku11)
                nextHojoRow.NKashikataHasseiGaku11 = CutData(yokukiKamokuRow.NKashikataHasseiGaku11)
                nextHojoRow.NKarikataHasseiGaku12 = CutData(yokukiKamokuRow.NKarikataHasseiGaku12)
                nextHojoRow.NKashikataHasseiGaku12 = CutData(yokukiKamokuRow.NKashikataHasseiGaku12)
                nextHojoRow.NKarikataHasseiGaku13 = CutData(yokukiKamokuRow.NKarikataHasseiGaku13)
                nextHojoRow.NKashikataHasseiGaku13 = CutData(yokukiKamokuRow.NKashikataHasseiGaku13)

                '補助残高新部品データセットに追加
                hojoZandakaData.M_ZaiHojoZandaka.AddM_ZaiHojoZandakaRow(nextHojoRow)

            End If

        Next


        '補助残高情報を計上情報結果データクラスに設定
        dataResult.ZaiHojoZandaka = hojoZandakaData

        '3.残高情報作成・更新
        '財務決算_前期残高入力DACの生成
        Dim fw2dac As New ZaiMsZandakaInputResultDac
        '前期繰越情報データ作成処理
        fw2dac.WriteYokukiData(userContext, dataResult, con, trans, dataVersion)

    End Sub

    ''' <summary>
    ''' 計上情報桁カット処理
    ''' </summary>
    ''' <param name="zandakaData">計上情報</param>
    ''' <returns>Cutした計上情報</returns>
    ''' <remarks></remarks>
    Private Function CutData(ByVal zandakaData As Object) As Object

        ' Only DBNull passes through untouched. Nothing is not DBNull, and CDec turns it into 0. A
        ' non-numeric value makes CDec throw, and SetData then rolls back.
        If Not IsDBNull(zandakaData) Then

            ' The value and the bounds ±9,999,999,999,999, the largest 13-digit magnitude, go to
            ' DecimalUtil.CutDecimal. Its result is returned as Object.
            Return DecimalUtil.CutDecimal(CDec(zandakaData), _
                     9999999999999D, _
                     -9999999999999D)

        Else

            ' Returning the same DBNull keeps empty amounts empty in the output row instead of
            ' writing 0.
            Return zandakaData

        End If

    End Function

    ''' <summary>
    ''' 期首残高データカット処理
    ''' </summary>
    ''' <param name="zandakaData">期首残高</param>
    ''' <returns>Cutした計上情報</returns>
    ''' <remarks></remarks>
    Private Function CutKishuData(ByVal zandakaData As Object) As Object

        ' The body and bounds are identical to CutData, but this function is used only for
        ' KishuZandaka, so a change to one does not reach the other.
        If Not IsDBNull(zandakaData) Then

            ' Same ±9,999,999,999,999 bounds as CutData, applied to the opening balance of both
            ' account and sub-account rows.
            Return DecimalUtil.CutDecimal(CDec(zandakaData), _
                     9999999999999D, _
                     -9999999999999D)

        Else

            ' A DBNull opening balance stays DBNull in the generated row.
            Return zandakaData

        End If

    End Function

End Class
