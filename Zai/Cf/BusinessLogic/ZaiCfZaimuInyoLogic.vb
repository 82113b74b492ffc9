' Builds the monthly cash-flow balance data for the current client and writes it to the database,
' and also rebuilds the CF setup tables from the base account data. ZaiDataInyo is the main entry.
' It reads account and sub-account balances, then aggregate-account balances. It adds computed
' checksum columns so that rows with no balance and no movement in the period are dropped. It
' turns each remaining row into an M_ZaiCFZaimuZandaka row with the opening balance, debit total,
' credit total and closing balance for the month range, and saves them in one delete-and-insert.
' After that it rebuilds the account, usage-setting and sub-account tables. CreateCfTable runs a
' separate rebuild of four CF tables inside one transaction.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Cf.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

<ClassVersionAttribute("1.2.2")> _
Public Class ZaiCfZaimuInyoLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Names of the three computed DataColumns added to the balance tables. The filter loops read
    ''' back each row's values under these same names, so a name must match between the column
    ''' builders and the loops.
    ''' </summary>
    Private Const CheckSumZandaka As String = "CheckSumZandaka"
    Private Const CheckSumKarikataHasseiGaku As String = "CheckSumKarikataHasseiGaku"
    Private Const CheckSumKashikataHasseiGaku As String = "CheckSumKashikataHasseiGaku"
    ''' <summary>
    ''' Passed to createCheckColumn as its flag: True builds the debit sum column and False builds
    ''' the credit sum column.
    ''' </summary>
    Private Const KarikataHassei As Boolean = True
    Private Const KashikataHassei As Boolean = False


#Region "財務諸表作成 引用　getData処理"

    ''' <summary>
    ''' 財務諸表作成処理引用処理を行う
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="fromTsukisu">期間From月数</param>
    ''' <param name="toTsukisu">期間To月数</param>
    ''' <remarks>Updateは削除挿入となる</remarks>
    Public Sub ZaiDataInyo(ByVal userContext As UserContextData, ByVal fromTsukisu As Integer, ByVal toTsukisu As Integer)

        ' Any failure in the steps below is rethrown as Pap05DBException, with the original
        ' exception kept as the inner exception.
        Try
            Dim cfData As ZaiCFZaimuZandakaData      '財務諸表用データ
            Dim fw2Logic As New ZaiFw2ZandakaLogic

            '合算テーブルにデータを引き当てる
            '合算テーブルからGokei画面の集計処理に使用しているデータを取得する
            '合算テーブル：科目金額テーブル(C_ZaiKamokuKingaku) 
            '合算テーブル：補助科目金額テーブル(C_ZaiHojoKamokuKingaku)
            '合算テーブル：個人科目金額テーブル(C_ZaiKojinKamokuKingaku)
            '合算テーブル：個人補助科目金額テーブル(C_ZaiKojinHojoKamokuKingaku)
            '↓科目・補助科目情報の再設定前に行わないと合算テーブルに該当データが引き当てることができない為
            cfData = GetDataToGattaiTable(userContext, fromTsukisu, toTsukisu)

            '上記データから得た合算科目・補助科目から合算集計対象となっている合計科目を展開する
            '合算テーブル：合算科目金額テーブル(C_ZaiGokeiKamokuKingaku)抽出
            '合算テーブル：合算科目補助科目金額テーブル(C_ZaiGokeiHojoKamokuKingaku)抽出
            cfData = GetDataToGokeiZandakaData(cfData, userContext, fromTsukisu, toTsukisu)

            'CfZaimuZandakaへデータを入れる
            UpdateCfZaimuZandaka(userContext, cfData)

            '科目・補助科目情報の再設定を行う。
            '都度設定でも良いがここに残しておく
            '科目利用
            SetKanjoKamokuInfo(userContext)
            '補助科目利用設定
            RepairInyoSetteiHojo(userContext)
            '補助科目
            SetHojoKamokuInfo(userContext)

        Catch ex As Exception
            ' This also wraps exceptions that UpdateCfZaimuZandaka has already rolled back and
            ' rethrown.
            Throw New Pap05DBException(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' 合算データから必要なデータを取得する
    ''' 科目に関しては設定事項が存在する為
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="fromTsukisu">期間From月数</param>
    ''' <param name="toTsukisu">期間To月数</param>
    ''' <returns>CfZaimuZandakaData</returns>
    '''<remarks>合算データから必要なデータを取得する
    ''' 合算データが保持している以下の項目を取得する
    '''   合計科目内部ID
    '''   合算科目区分
    ''' 合算データに以下の項目を加える
    '''   前月末残高
    '''   借方発生額
    '''   貸方発生額
    '''   当月残高
    '''   前月末残高、借方発生額、貸方発生額、当月残高はこの後に計算も入れて、0の場合外す処理を行う</remarks>
    Private Function GetDataToGattaiTable(ByVal userContext As UserContextData, ByVal fromTsukisu As Integer, ByVal toTsukisu As Integer) As ZaiCFZaimuZandakaData

        ' Rows accumulate in data, and GetDataToGokeiZandakaData later appends its rows to this
        ' same table.
        Dim data As New ZaiCFZaimuZandakaData
        Dim bsKmkLogic As New ZaiFw2ZandakaLogic

        ' The table returned here has to expose KishuZandaka and ZandakaN, KarikataHasseiGakuN and
        ' KashikataHasseiGakuN columns. Otherwise the expression columns added next fail to
        ' evaluate.
        Dim bsKmkdata As CZaiKamokuZandakaData = bsKmkLogic.CreateKanjoAndHojoZandakaTable(userContext, ZaiFw2ZandakaLogic.GetKamokuFalFlg.SerMeiServerZandaka)
        ' Adds the three checksum expression columns to this table for the requested month range.
        ' Each row's checksum values are then computed by ADO.NET when the row is read.
        bsKmkdata = SetCheckSumColumnToKanjoKamoku(bsKmkdata, fromTsukisu, toTsukisu)

        Dim debtor() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim seihuKbn As Integer
        Dim i As Integer
        Dim renban As Integer = 0
        Dim m_Row As ZaiCFZaimuZandakaData.M_ZaiCFZaimuZandakaRow

        ' Select() with no filter returns every row, cast to the typed row array so the typed
        ' properties are usable.
        debtor = CType(bsKmkdata.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        seihuKbn = 1
        For i = 0 To debtor.Length - 1
            ' The new row is only attached by AddM_ZaiCFZaimuZandakaRow below, so a row dropped by
            ' Continue For is never put in the table.
            m_Row = data.M_ZaiCFZaimuZandaka.NewM_ZaiCFZaimuZandakaRow

            ' A row is kept when any of the three checksums is non-zero and skipped only when all
            ' three are zero. For example, balance checksum 0 with debit sum 500 jumps straight to
            ' the label, and balance checksum 0 with debit 0 and credit 0 reaches Continue For.
            If NDec(debtor(i)(CheckSumZandaka)) = 0 Then
                If NDec(debtor(i)(CheckSumKarikataHasseiGaku)) <> 0 Then
                    GoTo ADD_ZaiCFZaimuZandakaData
                End If

                If NDec(debtor(i)(CheckSumKashikataHasseiGaku)) = 0 Then
                    Continue For
                End If
            End If

' Both the kept-by-jump path and the fall-through path continue from here.
ADD_ZaiCFZaimuZandakaData:
            ' When TotalSeifuKbn is "M" the two balances are stored negated, for example a closing
            ' balance of 1,000 becomes -1,000. The debit and credit totals are never multiplied by
            ' this sign.
            If debtor(i).TotalSeifuKbn.Equals("M") Then
                seihuKbn = -1
            Else
                seihuKbn = 1
            End If

            m_Row.JimushoID = userContext.JimushoID
            m_Row.NaibuID = userContext.Komonsaki.NaibuID
            m_Row.KiKbn = CType(1, String)
            ' Renban is incremented only for rows that are kept, so kept rows are numbered 1, 2, 3
            ' and so on with no gaps.
            renban += 1
            m_Row.Renban = renban
            ' "1" marks rows that come from accounts and sub-accounts. Aggregate-account rows use
            ' "2".
            m_Row.ShikibetsuKamokuKbn = "1"
            m_Row.ShikibetsuKamokuNaibuID = debtor(i).KamokuNaibuID
            m_Row.NHojoNaibuID = debtor(i).NHojoNaibuID
            'ここから金額に関する計算を行う
            m_Row.ZengetsuZandaka = GetZentsukiZandaka(userContext, debtor(i), fromTsukisu, seihuKbn)
            m_Row.KariHasseiGaku = GetKariHasseiGaku(userContext, debtor(i), fromTsukisu, toTsukisu)
            m_Row.KashiHasseiGaku = GetKashiHasseiGaku(userContext, debtor(i), fromTsukisu, toTsukisu)
            m_Row.TogetsuZandaka = GetTotsukiZandaka(userContext, debtor(i), toTsukisu, seihuKbn)

            data.M_ZaiCFZaimuZandaka.AddM_ZaiCFZaimuZandakaRow(m_Row)
        Next

        Return data

    End Function

    ''' <summary>
    ''' 合算テーブルのデータから集計に必要な合算科目を抽出する
    ''' </summary>
    ''' <param name="returnData">合算テーブルからの抽出データ</param>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="fromTsukisu">期間From月数</param>
    ''' <param name="toTsukisu">期間To月数</param>
    ''' <returns>CfZaimuZandakaData</returns>
    ''' <remarks>合算データから必要なデータを取得する
    ''' 合算データが保持している以下の項目を取得する
    '''   合計科目内部ID
    '''   合算科目区分
    ''' 合算データに以下の項目を加える
    '''   前月末残高
    '''   借方発生額
    '''   貸方発生額
    '''   当月残高
    '''   前月末残高、借方発生額、貸方発生額、当月残高はこの後に計算も入れて、0の場合外す処理を行う</remarks>
    Private Function GetDataToGokeiZandakaData(ByVal returnData As ZaiCFZaimuZandakaData, ByVal userContext As UserContextData, ByVal fromTsukisu As Integer, ByVal toTsukisu As Integer) As ZaiCFZaimuZandakaData

        ' Same flow as GetDataToGattaiTable, but it reads the aggregate-account balance table and
        ' applies no sign flip.
        Dim bsGokeiLogic As New ZaiFw2ZandakaLogic

        Dim bsGokeiKmkInfoData As CZaiGokeiKamokuZandakaData = bsGokeiLogic.GetGokeiKamokuZandakaInfo(userContext, ZaiFw2ZandakaLogic.GetKamokuFalFlg.SerMeiServerZandaka)
        bsGokeiKmkInfoData = SetCheckSumColumnToGokeiKamoku(bsGokeiKmkInfoData, fromTsukisu, toTsukisu)

        Dim m_Row As ZaiCFZaimuZandakaData.M_ZaiCFZaimuZandakaRow

        ' Numbering continues from the rows already in returnData. For example, with 5 account
        ' rows the first aggregate row gets Renban 6. This keeps Renban unique across the whole
        ' table that UpdateCfZaimuZandaka writes.
        Dim renban As Integer = returnData.M_ZaiCFZaimuZandaka.Count

        Dim gokei() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = CType(bsGokeiKmkInfoData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

        Dim i As Integer
        For i = 0 To gokei.Length - 1
            ' Same keep rule as for accounts: the row is skipped only when the balance, debit and
            ' credit checksums are all zero.
            If NDec(gokei(i)(CheckSumZandaka)) = 0 Then
                If NDec(gokei(i)(CheckSumKarikataHasseiGaku)) <> 0 Then
                    GoTo ADD_ZaiCFZaimuZandakaData
                End If

                If NDec(gokei(i)(CheckSumKashikataHasseiGaku)) = 0 Then
                    Continue For
                End If
            End If

ADD_ZaiCFZaimuZandakaData:
            m_Row = returnData.M_ZaiCFZaimuZandaka.NewM_ZaiCFZaimuZandakaRow
            m_Row.JimushoID = userContext.JimushoID
            m_Row.NaibuID = userContext.Komonsaki.NaibuID
            m_Row.KiKbn = CType(1, String)
            renban += 1
            m_Row.Renban = renban
            ' "2" marks aggregate-account rows. These rows have no sub-account, so NHojoNaibuID is
            ' set to DBNull.
            m_Row.ShikibetsuKamokuKbn = "2"
            m_Row.ShikibetsuKamokuNaibuID = gokei(i).GokeiNaibuID
            m_Row.NHojoNaibuID = DBNull.Value
            'ここから金額に関する計算を行う
            m_Row.ZengetsuZandaka = GetZentsukiZandakaToGokeiKamoku(userContext, gokei(i), fromTsukisu)
            m_Row.KariHasseiGaku = GetKariHasseiGakuToGokeiKamoku(userContext, gokei(i), fromTsukisu, toTsukisu)
            m_Row.KashiHasseiGaku = GetKashiHasseiGakuToGokeiKamoku(userContext, gokei(i), fromTsukisu, toTsukisu)
            m_Row.TogetsuZandaka = GetTotsukiZandakaToGokeiKamoku(userContext, gokei(i), toTsukisu)

            returnData.M_ZaiCFZaimuZandaka.AddM_ZaiCFZaimuZandakaRow(m_Row)
        Next

        Return returnData

    End Function

#End Region

#Region "財務諸表作成　引き当てデータ編集。Update時に使用するデータcfテーブルのpkを含む。"

    ''' <summary>
    ''' 前月末残高を返す
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="kamokuRow">科目情報</param>
    ''' <param name="fromTsukisu">期間From月数</param>
    ''' <param name="intSeihuKbn">請不区分</param>
    ''' <returns>decimal 前月末残高</returns>
    Private Function GetZentsukiZandaka(ByVal userContext As UserContextData, ByVal kamokuRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal fromTsukisu As Integer, ByVal intSeihuKbn As Integer) As Decimal
        ' The opening balance for the range is the balance at the end of the month before
        ' fromTsukisu, multiplied by intSeihuKbn (1 or -1).
        Dim target As New ZaiCfCommon(userContext)

        Dim beforeTukisu As Integer = fromTsukisu - 1
        ' fromTsukisu 1 has no previous month, so KishuZandaka is used. fromTsukisu 4 uses the
        ' balance at month 3.
        If beforeTukisu = 0 Then
            Return kamokuRow.KishuZandaka * intSeihuKbn
        Else
            Return target.GetZandakaFromKamokuZandaka(kamokuRow, beforeTukisu) * intSeihuKbn
        End If

    End Function

    ''' <summary>
    ''' 借方発生額を返す。期間範囲の計算を行う
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="kamokuRow">科目情報</param>
    ''' <param name="fromTsukisu">期間From月数</param>
    ''' <param name="toTsukisu">期間To月数</param>
    ''' <returns>decimal 借方発生額合算金額</returns>
    Private Function GetKariHasseiGaku(ByVal userContext As UserContextData, ByVal kamokuRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal fromTsukisu As Integer, ByVal toTsukisu As Integer) As Decimal
        ' Adds up each month's debit amount over fromTsukisu through toTsukisu inclusive. For
        ' example, months 4 to 6 make three lookups. If fromTsukisu is greater than toTsukisu the
        ' loop does not run and the result is 0.
        Dim target As New ZaiCfCommon(userContext)
        Dim tmpGaku As Decimal

        tmpGaku = 0

        For i As Integer = fromTsukisu To toTsukisu
            tmpGaku += target.GetKariHasseiFromKamokuZandaka(kamokuRow, i)
        Next

        Return tmpGaku

    End Function

    ''' <summary>
    ''' 貸方発生額を返す。期間範囲の計算を行う
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="kamokuRow">科目情報</param>
    ''' <param name="fromTsukisu">期間From月数</param>
    ''' <param name="toTsukisu">期間To月数</param>
    ''' <returns>decimal 貸方発生額合算金額</returns>
    Private Function GetKashiHasseiGaku(ByVal userContext As UserContextData, ByVal kamokuRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal fromTsukisu As Integer, ByVal toTsukisu As Integer) As Decimal
        ' Credit version of GetKariHasseiGaku. It adds the monthly credit amounts over the
        ' inclusive range and returns 0 when the range is empty.
        Dim target As New ZaiCfCommon(userContext)
        Dim tmpGaku As Decimal

        tmpGaku = 0

        For i As Integer = fromTsukisu To toTsukisu
            tmpGaku += target.GetKashiHasseiFromKamokuZandaka(kamokuRow, i)
        Next

        Return tmpGaku

    End Function

    ''' <summary>
    ''' 当月残高を返す
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="kamokuRow">科目情報</param>
    ''' <param name="toTsukisu">期間To月数</param>
    ''' <param name="intSeihuKbn">請不区分</param>
    ''' <returns>decimal 当月残高</returns>
    Private Function GetTotsukiZandaka(ByVal userContext As UserContextData, ByVal kamokuRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal toTsukisu As Integer, ByVal intSeihuKbn As Integer) As Decimal
        ' The closing balance is the stored balance for month toTsukisu, with the same sign
        ' applied as the opening balance.
        Dim target As New ZaiCfCommon(userContext)

        Return target.GetZandakaFromKamokuZandaka(kamokuRow, toTsukisu) * intSeihuKbn

    End Function


    ''' <summary>
    ''' 前月末残高を返す
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="kamokuRow">合計科目情報</param>
    ''' <param name="fromTsukisu">期間From月数</param>
    ''' <returns>decimal 前月末残高</returns>
    Private Function GetZentsukiZandakaToGokeiKamoku(ByVal userContext As UserContextData, ByVal kamokuRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, ByVal fromTsukisu As Integer) As Decimal
        ' Aggregate-account version of GetZentsukiZandaka. It returns KishuZandaka when
        ' fromTsukisu is 1, otherwise the balance for month fromTsukisu - 1, with no sign flip.
        Dim target As New ZaiCfCommon(userContext)

        Dim beforeTukisu As Integer = fromTsukisu - 1
        If beforeTukisu = 0 Then
            Return kamokuRow.KishuZandaka
        Else
            Return target.GetZandakaFromGokeiZandaka(kamokuRow, beforeTukisu)
        End If

    End Function

    ''' <summary>
    ''' 借方発生額を返す。期間範囲の計算を行う
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="kamokuRow">科目情報</param>
    ''' <param name="fromTsukisu">期間From月数</param>
    ''' <param name="toTsukisu">期間To月数</param>
    ''' <returns>decimal 借方発生額合算金額</returns>
    Private Function GetKariHasseiGakuToGokeiKamoku(ByVal userContext As UserContextData, ByVal kamokuRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, ByVal fromTsukisu As Integer, ByVal toTsukisu As Integer) As Decimal
        ' Adds the aggregate account's monthly debit amounts from fromTsukisu to toTsukisu
        ' inclusive.
        Dim target As New ZaiCfCommon(userContext)
        Dim tmpGaku As Decimal

        tmpGaku = 0

        For i As Integer = fromTsukisu To toTsukisu
            tmpGaku += target.GetKariHasseiFromGokeiZandaka(kamokuRow, i)
        Next

        Return tmpGaku

    End Function


    ''' <summary>
    ''' 貸方発生額を返す。期間範囲の計算を行う
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="kamokuRow">科目情報</param>
    ''' <param name="fromTsukisu">期間From月数</param>
    ''' <param name="toTsukisu">期間To月数</param>
    ''' <returns>decimal 貸方発生額合算金額</returns>
    Private Function GetKashiHasseiGakuToGokeiKamoku(ByVal userContext As UserContextData, ByVal kamokuRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, ByVal fromTsukisu As Integer, ByVal toTsukisu As Integer) As Decimal
        ' Adds the aggregate account's monthly credit amounts from fromTsukisu to toTsukisu
        ' inclusive.
        Dim target As New ZaiCfCommon(userContext)
        Dim tmpGaku As Decimal

        tmpGaku = 0

        For i As Integer = fromTsukisu To toTsukisu
            tmpGaku += target.GetKashiHasseiFromGokeiZandaka(kamokuRow, i)
        Next

        Return tmpGaku

    End Function


    ''' <summary>
    ''' 当月残高を返す
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="kamokuRow">科目情報</param>
    ''' <param name="toTsukisu">期間To月数</param>
    ''' <returns>decimal 当月残高</returns>
    Private Function GetTotsukiZandakaToGokeiKamoku(ByVal userContext As UserContextData, ByVal kamokuRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, ByVal toTsukisu As Integer) As Decimal
        ' The aggregate account's balance for month toTsukisu, used as it is.
        Dim target As New ZaiCfCommon(userContext)

        Return target.GetZandakaFromGokeiZandaka(kamokuRow, toTsukisu)

    End Function

#End Region

#Region "財務諸表作成　科目補助科目情報の再設定"

    ''' <summary>
    '''科目情報の再設定
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    Private Sub SetKanjoKamokuInfo(ByVal userContext As UserContextData)

        '前データ削除
        Dim CfKanjoKamokuDac As New ZaiCFKanjoKamokuDac

        'GI画面　設定情報削除　
        CfKanjoKamokuDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        '追加
        Dim dac As New ZaiCfCfKanjoKamokuDac
        '科目の場合、基本情報の科目体系IDは使わない
        'GI画面　Insert処理
        dac.InsertInfoFromKanjoKamoku(userContext, Nothing, Nothing, 0)

    End Sub

    ''' <summary>
    ''' 補助科目利用情報の再設定
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    Private Sub RepairInyoSetteiHojo(ByVal userContext As UserContextData)
        ' Merges usage-setting rows returned by SelectInfoCFChoseiKamokuInyoSetteiHojoNotUse. Each
        ' key group is reduced to one row, which is then updated through
        ' UpdateInfoCFChoseiHojoNaibuIDNull.
        Dim choseiDac As New ZaiCfCfChoseiKamokuInyoSetteiDac

        Dim choseiData As ZaiCFChoseiKamokuInyoSetteiData = choseiDac.SelectInfoCFChoseiKamokuInyoSetteiHojoNotUse(userContext)

        ' A Nothing result skips this block and goes on to the account usage settings.
        If Not choseiData Is Nothing Then
            ' The loop bound is evaluated once in VB, so deleting rows in the database does not
            ' change it. Only the manual increments of i below skip rows.
            For i As Integer = 0 To choseiData.M_ZaiCFChoseiKamokuInyoSettei.Count - 1
                ' Searches the in-memory result for rows sharing JimushoID, NaibuID,
                ' ChoseiInputKbn, ChoseiKamokuNaibuID and ShikibetsuKamokuNaibuID with a null
                ' ShosaiChoseiInputKbn. The filter is built as text, with JimushoID quoted and the
                ' other keys written as bare numbers.
                Dim coreData() As ZaiCFChoseiKamokuInyoSetteiData.M_ZaiCFChoseiKamokuInyoSetteiRow = CType(choseiData.M_ZaiCFChoseiKamokuInyoSettei.Select("JimushoID = '" & choseiData.M_ZaiCFChoseiKamokuInyoSettei(i).JimushoID & "' AND NaibuID = " & choseiData.M_ZaiCFChoseiKamokuInyoSettei(i).NaibuID & " AND ChoseiInputKbn = " & choseiData.M_ZaiCFChoseiKamokuInyoSettei(i).ChoseiInputKbn & " AND ChoseiKamokuNaibuID = " & choseiData.M_ZaiCFChoseiKamokuInyoSettei(i).ChoseiKamokuNaibuID & " AND ShosaiChoseiInputKbn is Null " & " AND ShikibetsuKamokuNaibuID = " & choseiData.M_ZaiCFChoseiKamokuInyoSettei(i).ShikibetsuKamokuNaibuID), ZaiCFChoseiKamokuInyoSetteiData.M_ZaiCFChoseiKamokuInyoSetteiRow())

                ' With exactly one match, the current row itself is the row that gets updated.
                If coreData.Length = 1 Then '同一キーで一つ
                    ' The DAC calls in this method get Nothing, Nothing, 0 in the positions where
                    ' CreateCfTable passes its connection, transaction and 0.
                    choseiDac.UpdateInfoCFChoseiHojoNaibuIDNull(choseiData.M_ZaiCFChoseiKamokuInyoSettei(i), Nothing, Nothing, 0, "")
                Else
                    ' With several matches, every match after the first is deleted by its Renban,
                    ' and i moves past one row per deletion. This assumes the duplicates sit
                    ' directly after row i in the table. For example, three matches delete two
                    ' rows and skip the next two indexes.
                    For a As Integer = 1 To coreData.Length - 1 '同一キーで複数
                        choseiDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, coreData(a).ChoseiInputKbn, coreData(a).ChoseiKamokuNaibuID, coreData(a).Renban, Nothing, Nothing, 0)
                        i = i + 1
                    Next
                    '複数キーでデータを一つにする時の内容入れ込み
                    choseiDac.UpdateInfoCFChoseiHojoNaibuIDNull(coreData(0), Nothing, Nothing, 0, "")
                End If
            Next
        End If

        ' Same merge for the account usage settings, with the key made of JimushoID, NaibuID,
        ' CFKamokuNaibuID, ShikibetsuKamokuKbn and ShikibetsuKamokuNaibuID, and a null
        ' ChoseiInputKbn.
        Dim kamokuDac As New ZaiCfCfKamokuInyoSetteiDac
        Dim kamokuData As ZaiCFKamokuInyoSetteiData = kamokuDac.SelectInfoCFKamokuInyoSetteiHojoNotUse(userContext)
        If Not kamokuData Is Nothing Then
            For i As Integer = 0 To kamokuData.M_ZaiCFKamokuInyoSettei.Count - 1
                Dim coreData() As ZaiCFKamokuInyoSetteiData.M_ZaiCFKamokuInyoSetteiRow = CType(kamokuData.M_ZaiCFKamokuInyoSettei.Select("JimushoID = '" & kamokuData.M_ZaiCFKamokuInyoSettei(i).JimushoID & "' AND NaibuID = " & kamokuData.M_ZaiCFKamokuInyoSettei(i).NaibuID & " AND cfKamokuNaibuID = " & kamokuData.M_ZaiCFKamokuInyoSettei(i).CFKamokuNaibuID & " AND ShikibetsuKamokuKbn = " & kamokuData.M_ZaiCFKamokuInyoSettei(i).ShikibetsuKamokuKbn & " AND ChoseiInputKbn is Null " & " AND ShikibetsuKamokuNaibuID = " & kamokuData.M_ZaiCFKamokuInyoSettei(i).ShikibetsuKamokuNaibuID), ZaiCFKamokuInyoSetteiData.M_ZaiCFKamokuInyoSetteiRow())

                ' A single match is updated directly through UpdateInfoCFKamokuHojoNaibuIDNull.
                If coreData.Length = 1 Then  '同一キーで一つ
                    kamokuDac.UpdateInfoCFKamokuHojoNaibuIDNull(kamokuData.M_ZaiCFKamokuInyoSettei(i), Nothing, Nothing, 0, "")
                Else
                    ' Extra matches are deleted by CFKamokuNaibuID and Renban, and i skips one
                    ' index per deleted row, as in the adjustment-account loop above.
                    For a As Integer = 1 To coreData.Length - 1  '同一キーで複数
                        kamokuDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, coreData(a).CFKamokuNaibuID, coreData(a).Renban, Nothing, Nothing, 0)
                        i = i + 1
                    Next
                    '複数キーでデータを一つにする時の内容入れ込み
                    kamokuDac.UpdateInfoCFKamokuHojoNaibuIDNull(coreData(0), Nothing, Nothing, 0, "")
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' 補助科目情報の再設定
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    Private Sub SetHojoKamokuInfo(ByVal userContext As UserContextData)

        '前データ削除
        Dim CfHojoKamokuDac As New ZaiCFHojoKamokuDac
        ' Deletes all of the client's CF sub-account rows first, then refills them with
        ' InsertInfoFromHojoKamoku. Without the delete, the refill would add on top of the old
        ' rows.
        CfHojoKamokuDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        '追加
        Dim dac As New ZaiCfCfHojoKamokuDac
        '科目の場合、基本情報の科目体系IDは使わない
        'GI画面　Insert処理
        dac.InsertInfoFromHojoKamoku(userContext, Nothing, Nothing, 0)

    End Sub

#End Region

#Region "財務諸表作成Update処理"


    ''' <summary>
    ''' cfZaimuZandakaテーブルをUpdate。月単位の情報としてのアップデートを行う
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <param name="TargetData">元となるデータ</param>
    ''' <returns>boolean</returns>
    ''' <remarks>合算データは作成時に作成する。合算の再計算が必要な場合は、別に削除、挿入処理を用意する</remarks>
    Public Function UpdateCfZaimuZandaka(ByVal userContext As UserContextData, ByVal TargetData As ZaiCFZaimuZandakaData) As Boolean

        ' The transaction is committed only if DeleteInsertData finishes without error. On any
        ' exception it is rolled back and the same exception is rethrown.
        Dim daccon As New Connection
        Dim sqlcon As SqlClient.SqlConnection
        Dim sqltransaction As SqlClient.SqlTransaction = Nothing
        ' Connection.Create runs before the Try, so a failure to create the connection is not
        ' handled here. Once created, the connection is always closed in Finally.
        sqlcon = Connection.Create("Pap05DB")
        Try
            sqlcon.Open()
            sqltransaction = sqlcon.BeginTransaction()
            '全削除,取得している範囲データの再度挿入
            Dim cfDac As New ZaiCfCfZaimuZandakaDac
            ' Writes TargetData as a delete followed by an insert, replacing the client's stored
            ' rows with the newly calculated set.
            cfDac.DeleteInsertData(userContext, TargetData)

            sqltransaction.Commit()
        Catch
            If sqltransaction IsNot Nothing Then
                sqltransaction.Rollback()
            End If
            ' A bare Throw keeps the original exception and its stack trace. ZaiDataInyo then
            ' wraps it.
            Throw
        Finally
            sqlcon.Close()
        End Try

    End Function

#End Region

#Region "FromGenpon"

    ''' <summary>
    ''' CFテーブル作成機能
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    Public Sub CreateCfTable(ByVal userContext As UserContextData)
        ' Every delete and insert below shares one connection and one transaction, so one failure
        ' undoes the whole rebuild.
        Dim sqlcon As SqlClient.SqlConnection = Nothing
        Dim sqltransaction As SqlClient.SqlTransaction = Nothing
        Try
            Dim daccon As New Connection
            sqlcon = Connection.Create("Pap05DB")
            sqlcon.Open()
            sqltransaction = sqlcon.BeginTransaction()
            Dim basicDac As New ZaiCfBasicInfoDac
            ' Reads the client's basic settings to get the account system ID used by every
            ' InsertInfoFromGenpon call. An empty M_ZaiBasicInfo table makes index 0 throw, and
            ' that error is rolled back and wrapped like any other.
            Dim basicData As ZaiBasicInfoData = basicDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
            Dim KamokuTaikei As Integer = basicData.M_ZaiBasicInfo(0).KamokuTaikeiID
            '科目情報更新
            Dim choseiKamokuDac As New ZaiCfCfChoseiKamokuDac
            ' Each table is cleared for the client and then refilled for the chosen account
            ' system, in the same transaction.
            choseiKamokuDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, sqlcon, sqltransaction, 0)
            choseiKamokuDac.InsertInfoFromGenpon(userContext, KamokuTaikei, sqlcon, sqltransaction)
            '科目情報更新
            Dim choseiKamokuInyoSetteiDac As New ZaiCfCfChoseiKamokuInyoSetteiDac
            choseiKamokuInyoSetteiDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, sqlcon, sqltransaction, 0)
            choseiKamokuInyoSetteiDac.InsertInfoFromGenpon(userContext, KamokuTaikei, sqlcon, sqltransaction)

            '科目情報更新
            Dim kamokuDac As New ZaiCfCfKamokuDac
            kamokuDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, sqlcon, sqltransaction, 0)
            kamokuDac.InsertInfoFromGenpon(userContext, KamokuTaikei, sqlcon, sqltransaction)
            '科目情報更新
            Dim kamokuInyoSetteiDac As New ZaiCfCfKamokuInyoSetteiDac
            kamokuInyoSetteiDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, sqlcon, sqltransaction, 0)
            kamokuInyoSetteiDac.InsertInfoFromGenpon(userContext, KamokuTaikei, sqlcon, sqltransaction)

            ' The basic settings row is updated last, after all four table rebuilds have
            ' succeeded.
            basicDac.UpdateInfoForCreateCfTable(userContext, sqlcon, sqltransaction)

            sqltransaction.Commit()
        Catch ex As Exception
            If Not sqltransaction Is Nothing Then
                sqltransaction.Rollback()
            End If
            ' The failure is rethrown as Pap05DBException with the original exception kept inside,
            ' after the rollback.
            Throw New Pap05DBException(ex.Message, ex)
        Finally
            ' sqlcon is still Nothing if Connection.Create failed, so it is closed only when it
            ' was created.
            If sqlcon IsNot Nothing Then
                sqlcon.Close()
            End If
        End Try
    End Sub

#End Region

#Region "チェックサム計算用のカラム追加処理"

    ''' <summary>
    ''' 科目チェック用サムカラムを追加するメソッド
    ''' </summary>
    ''' <param name="kamokuhojo">科目補助科目情報</param>
    ''' <param name="fromTsukisu">期間From</param>
    ''' <param name="toTsukisu">期間To</param>
    ''' <returns>サムカラムを追加した科目補助科目情報</returns>
    Private Function SetCheckSumColumnToKanjoKamoku(ByVal kamokuhojo As CZaiKamokuZandakaData, ByVal fromTsukisu As Integer, ByVal toTsukisu As Integer) As CZaiKamokuZandakaData

        'cfZaimuZandakaにデータとして残す項目を事前に入れない場合、テーブルが持っているデータをチェックマスするには追加をしてあげる必要がある。
        'カラムの追加。茶目に関してのチェックサム用の計算式をカラムで追加する
        kamokuhojo.C_ZaiKamokuZandaka.Columns.Add(createCheckColumnZandaka(fromTsukisu, toTsukisu))

        '上がCfデータへ追加する場合。下が合算用に計算を行うカラム
        kamokuhojo.C_ZaiKamokuZandaka.Columns.Add(createCheckColumn(fromTsukisu, toTsukisu, KarikataHassei))
        ' The two movement columns use the same month range as the balance column, so the keep
        ' test compares like with like.
        kamokuhojo.C_ZaiKamokuZandaka.Columns.Add(createCheckColumn(fromTsukisu, toTsukisu, KashikataHassei))

        Return kamokuhojo

    End Function

    ''' <summary>
    ''' 合計科目チェック用サムカラムを追加するメソッド
    ''' </summary>
    ''' <param name="gokei">合計科目情報</param>
    ''' <param name="fromTsukisu">期間From</param>
    ''' <param name="toTsukisu">期間To</param>
    ''' <returns>サムカラムを追加した科目補助科目情報</returns>
    Private Function SetCheckSumColumnToGokeiKamoku(ByVal gokei As CZaiGokeiKamokuZandakaData, ByVal fromTsukisu As Integer, ByVal toTsukisu As Integer) As CZaiGokeiKamokuZandakaData
        'カラムの追加。茶目に関してのチェックサム用の計算式をカラムで追加する

        gokei.C_ZaiGokeiKamokuZandaka.Columns.Add(createCheckColumnZandaka(fromTsukisu, toTsukisu))

        ' Adds the same three checksum columns to the aggregate-account table. The column names
        ' are fixed, so adding them a second time to the same table would raise a duplicate-name
        ' error.
        gokei.C_ZaiGokeiKamokuZandaka.Columns.Add(createCheckColumn(fromTsukisu, toTsukisu, KarikataHassei))
        gokei.C_ZaiGokeiKamokuZandaka.Columns.Add(createCheckColumn(fromTsukisu, toTsukisu, KashikataHassei))

        Return gokei

    End Function

    ''' <summary>
    ''' 前月末残高にかかるチェックサムカラム作成処理を行う
    ''' </summary>
    ''' <param name="fromTsukisu">期間From</param>
    ''' <param name="toTsukisu">期間To</param>
    ''' <returns>前月末残高用DataColumn</returns>
    Private Function createCheckColumnZandaka(ByVal fromTsukisu As Integer, ByVal toTsukisu As Integer) As DataColumn

        ' Expression column that adds two balances per row: the balance before the range and the
        ' balance at its end.
        Dim col As New DataColumn
        col.ColumnName = CheckSumZandaka
        col.DataType = System.Type.GetType("System.Decimal")
        Dim sb As New StringBuilder("")
        ' When fromTsukisu is 1, kishu is 0. For example, 1 to 3 gives "KishuZandaka + Zandaka3",
        ' and 4 to 6 gives "Zandaka3 + Zandaka6".
        Dim kishu As Integer = fromTsukisu - 1
        If kishu = 0 Then
            sb.Append("KishuZandaka")
            'ZandakaFrom期首ならば
            sb.Append(" + ")
            sb.Append("Zandaka")
            sb.Append(toTsukisu.ToString())
        Else
            sb.Append("Zandaka")
            sb.Append(kishu.ToString())
            sb.Append(" + ")
            sb.Append("Zandaka")
            sb.Append(toTsukisu.ToString())
        End If
        ' ADO.NET evaluates the expression for each row whenever the column is read, so the values
        ' always follow the source columns.
        col.Expression = sb.ToString
        Return col

    End Function

    ''' <summary>
    ''' チェックサムカラム作成処理を行う
    ''' </summary>
    ''' <param name="fromTsukisu">期間From</param>
    ''' <param name="toTsukisu">期間To</param>
    ''' <returns>設定されたチェックサムカラム</returns>
    ''' <remarks>0以外の数値であればデータは存在している事と同等</remarks>
    Private Function createCheckColumn(ByVal fromTsukisu As Integer, ByVal toTsukisu As Integer, ByVal kariKashiFlg As Boolean) As DataColumn

        ' Expression column that adds up the debit or credit columns for months fromTsukisu
        ' through toTsukisu.
        Dim col As New DataColumn
        col.DataType = System.Type.GetType("System.Decimal")
        ' Column names for months 1 to 13, so the usable month range is 1 to 13.
        Dim Kashi() As String = { _
                                  "KashikataHasseiGaku1" _
                                , "KashikataHasseiGaku2" _
                                , "KashikataHasseiGaku3" _
                                , "KashikataHasseiGaku4" _
                                , "KashikataHasseiGaku5" _
                                , "KashikataHasseiGaku6" _
                                , "KashikataHasseiGaku7" _
                                , "KashikataHasseiGaku8" _
                                , "KashikataHasseiGaku9" _
                                , "KashikataHasseiGaku10" _
                                , "KashikataHasseiGaku11" _
                                , "KashikataHasseiGaku12" _
                                , "KashikataHasseiGaku13"}

        ' Debit column names, indexed the same way as Kashi, so month N is at index N - 1.
        Dim Kari() As String = { _
                                 "KarikataHasseiGaku1" _
                               , "KarikataHasseiGaku2" _
                               , "KarikataHasseiGaku3" _
                               , "KarikataHasseiGaku4" _
                               , "KarikataHasseiGaku5" _
                               , "KarikataHasseiGaku6" _
                               , "KarikataHasseiGaku7" _
                               , "KarikataHasseiGaku8" _
                               , "KarikataHasseiGaku9" _
                               , "KarikataHasseiGaku10" _
                               , "KarikataHasseiGaku11" _
                               , "KarikataHasseiGaku12" _
                               , "KarikataHasseiGaku13"}
        If kariKashiFlg Then
            col.ColumnName = CheckSumKarikataHasseiGaku
            ' String.Join with start index fromTsukisu - 1 and count toTsukisu - fromTsukisu + 1.
            ' For example, 4 to 6 gives "KarikataHasseiGaku4 + KarikataHasseiGaku5 +
            ' KarikataHasseiGaku6". A range outside 1 to 13 makes String.Join throw.
            col.Expression = String.Join(" + ", Kari, fromTsukisu - 1, toTsukisu - (fromTsukisu - 1))
        Else
            col.ColumnName = CheckSumKashikataHasseiGaku
            ' Credit counterpart, with the same index and count rule as the debit expression.
            col.Expression = String.Join(" + ", Kashi, fromTsukisu - 1, toTsukisu - (fromTsukisu - 1))

        End If
        Return col

    End Function

#End Region

End Class
