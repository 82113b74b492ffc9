' Creates a new kamoku taikei genpon by copying the data read for one client.
' CreateKamokuTaikeiGenpon reads the source data for komonsakiNaibuID, then replaces
' M_ZaiKamokuTaikei with one new row and copies each related source table into its Genpon table
' under the new internal ID. Last, it registers everything through the DAC. The new internal ID
' and display number are MaxKamokuTaikeiNaibuID + 1 and MaxKamokuTaikeiDispNo + 1, recomputed at
' each step from the values read, so those Max values must not change between steps. The three
' read methods in the first region are plain pass-throughs to the same DAC.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' The class holds no fields. All state for the create flow travels in the one
''' ZaiSpCreateKamokuGenponResultData object that each step receives and returns.
''' </summary>
Public Class ZaiSpCreateKamokuGenponBusinessLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase
#Region "同期処理"

    ''' <summary>
    ''' Which rows come back for komonsakiNo and naibuID is decided entirely by SelectInyoMotoData.
    ''' </summary>
    Public Function GetInyoMotoData(ByVal userContext As UserContextData, ByVal komonsakiNo As String, ByVal naibuID As Integer) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpCreateKamokuGenponResultData

        Dim DataAccessClass As New Jalnorex.Ixvorio.Zai.Sp.DataAccess.ZaiSpCreateKamokuGenponResultDac

        Return DataAccessClass.SelectInyoMotoData(userContext, komonsakiNo, naibuID)

    End Function

    ''' <summary>
    ''' Same pass-through pattern, with kamokutaikeiDispNo as the only key besides the user context.
    ''' </summary>
    Public Function GetInyoSakiData(ByVal userContext As UserContextData, ByVal kamokutaikeiDispNo As Integer) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpCreateKamokuGenponResultData

        Dim DataAccessClass As New Jalnorex.Ixvorio.Zai.Sp.DataAccess.ZaiSpCreateKamokuGenponResultDac

        Return DataAccessClass.SelectInyoSakiData(userContext, kamokutaikeiDispNo)

    End Function

    ''' <summary>
    ''' Only the user context is passed, so any filtering happens inside
    ''' SelectKamokuTaikeiCheckData.
    ''' </summary>
    Public Function GetkamokuCheckData(ByVal userContext As UserContextData) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpCreateKamokuGenponResultData

        Dim DataAccessClass As New Jalnorex.Ixvorio.Zai.Sp.DataAccess.ZaiSpCreateKamokuGenponResultDac

        Return DataAccessClass.SelectKamokuTaikeiCheckData(userContext)

    End Function

#End Region

#Region "科目体系作成(原本)処理(追加）"
    ''' <summary>
    ''' 【概　　要】科目体系作成(原本)処理(追加）
    ''' 　　　　　　　①科目体系原本（複数）を参照して、追加用科目体系原本データとその連番を取得する
    ''' 　　　　　　　②取得した科目体系原本データの新規項目（科目体系内部ID、科目体系連番、科目体系名）を設定し、
    ''' 　　　　　　　　科目体系原本を登録する。
    ''' 　　　　　　　③科目体系原本（複数）の関連テーブルを登録し、return値を作成する。
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="komonsakiNaibuID">一覧で選択された行の顧問先内部ID</param>
    ''' <param name="kamokuTaikeiName">科目体系名 CSVの科目体系名</param>
    ''' <returns>ZaiSpCreateKamokuGenponResultData</returns>
    ''' <remarks>2013/12/12 【RISM-8824】</remarks>
    Public Function CreateKamokuTaikeiGenpon(userContext As UserContextData _
                                             , komonsakiNaibuID As Integer _
                                             , kamokuTaikeiName As String) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpCreateKamokuGenponResultData

        ' One DAC instance serves both the initial read and the final registration in this method.
        Dim dac As New Jalnorex.Ixvorio.Zai.Sp.DataAccess.ZaiSpCreateKamokuGenponResultDac
        ' Although result is reassigned at each step, both private helpers return the very object
        ' they were given. Every step therefore mutates the single instance that came from the
        ' read.
        Dim result As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpCreateKamokuGenponResultData

        '①科目体系原本（複数）を参照して、追加用科目体系原本データとその連番を取得する
        result = dac.SelectKamokuTaikeiGenponInfoForTuika(userContext, komonsakiNaibuID)

        '科目体系原本データの新規項目（科目体系内部ID、科目体系連番、科目体系名）を設定し、科目体系原本を登録する。
        result = CreateKamokuTaikeiData(userContext, kamokuTaikeiName, result)

        '科目体系原本（複数）の関連テーブルを追加し、return値を作成する。
        result = CopyKamokuGenpon(userContext, result.MaxKamokuTaikeiNaibuID + 1, result)

        '科目体系（複数）の関連テーブルを登録する。
        dac.RegistKamokuTaikeiGenponInfoForTuika(userContext, result)

        '登録後科目体系内部ID設定
        result.RegistAfterKamokuTaikeiNaibuID = result.MaxKamokuTaikeiNaibuID + 1

        '登録後科目体系連番設定
        result.RegistAfterKamokuTaikeiDispNo = result.MaxKamokuTaikeiDispNo + 1

        '登録後科目体系ID設定
        result.RegistAfterKamokuTaikeiID = result.ZaiBasicInfo.M_ZaiBasicInfo(0).KamokuTaikeiID

        '登録後科目体系サブID設定
        result.RegistAfterKamokuTaikeiSubID = result.ZaiBasicInfo.M_ZaiBasicInfo(0).KamokuTaikeiSubID

        '登録後業種区分設定
        result.RegistAfterGyoshuKbn = result.ZaiBasicInfo.M_ZaiBasicInfo(0).GyoshuKbn

        ' Example: if the read gave MaxKamokuTaikeiNaibuID = 12 and MaxKamokuTaikeiDispNo = 5, the
        ' new M_ZaiKamokuTaikei row, every copied Genpon row and RegistAfterKamokuTaikeiNaibuID
        ' all use 13, and RegistAfterKamokuTaikeiDispNo is 6. The RegistAfter values are filled
        ' only after registration returns, so if the DAC throws they stay unset.
        Return result

    End Function

    ''' <summary>
    ''' 【概　　要】科目体系原本データの新規項目（科目体系内部ID、科目体系連番、科目体系名）を設定し、科目体系原本を登録する。
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="kamokuTaikeiName">科目体系名 CSVの科目体系名</param>
    ''' <param name="genponRD">科目体系原本（複数）</param>
    ''' <returns>科目体系原本（複数）</returns>
    ''' <history>
    ''' 2014/01/23 Fwスレッショルドによる標準装備
    ''' </history>
    Private Function CreateKamokuTaikeiData(ByVal userContext As UserContextData, ByVal kamokuTaikeiName As String, ByVal genponRD As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpCreateKamokuGenponResultData) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpCreateKamokuGenponResultData

        Try
            ' Existing rows are removed from M_ZaiKamokuTaikei so that the table carries only the
            ' new row into registration. If ZaiKamokuTaikei is Nothing the clear is skipped, but
            ' the NewM_ZaiKamokuTaikeiRow call below then fails.
            If Not IsNothing(genponRD.ZaiKamokuTaikei) Then
                genponRD.ZaiKamokuTaikei.M_ZaiKamokuTaikei.Clear()
            End If
        Catch ex As Exception
            Throw
        End Try

        ' The new row takes the table's schema but is not part of the table until the Add at the
        ' end, so every column is set first.
        Dim kamokuTaikeiRowD As ZaiKamokuTaikeiData.M_ZaiKamokuTaikeiRow = genponRD.ZaiKamokuTaikei.M_ZaiKamokuTaikei.NewM_ZaiKamokuTaikeiRow

        '事務所ID
        kamokuTaikeiRowD.JimushoID = userContext.JimushoID
        '科目体系内部ID
        kamokuTaikeiRowD.KamokuTaikeiNaibuID = genponRD.MaxKamokuTaikeiNaibuID + 1
        '科目体系連番
        kamokuTaikeiRowD.KamokuTaikeiDisplayNumber = genponRD.MaxKamokuTaikeiDispNo + 1
        '科目体系ID
        kamokuTaikeiRowD.KamokuTaikeiID = genponRD.ZaiBasicInfo.M_ZaiBasicInfo(0).KamokuTaikeiID
        '科目体系サブID
        kamokuTaikeiRowD.KamokuTaikeiSubID = genponRD.ZaiBasicInfo.M_ZaiBasicInfo(0).KamokuTaikeiSubID
        '科目体系名
        kamokuTaikeiRowD.KamokuTaikeiName = kamokuTaikeiName
        '使用科目数
        kamokuTaikeiRowD.ShiyoKamokusu = genponRD.UseKanjoKamokuCnt
        '法人個人区分
        kamokuTaikeiRowD.HojinKojinKbn = genponRD.CmmKomonsakiInfo.M_CmmKomonsakiInfo(0).HojinKojinKbn
        '業種区分
        kamokuTaikeiRowD.GyoshuKbn = genponRD.ZaiBasicInfo.M_ZaiBasicInfo(0).GyoshuKbn
        '使用区分
        kamokuTaikeiRowD.ShiyoKbn = True

        ' After this the table holds exactly one row, with ShiyoKbn True and ShiyoKamokusu from
        ' UseKanjoKamokuCnt. HojinKojinKbn comes from the first client-info row, and the IDs and
        ' GyoshuKbn come from the first basic-info row; an empty basic-info or client-info table
        ' makes those reads throw.
        genponRD.ZaiKamokuTaikei.M_ZaiKamokuTaikei.AddM_ZaiKamokuTaikeiRow(kamokuTaikeiRowD)

        ' Returns the same object it received, now holding the one new row.
        Return genponRD

    End Function


    ''' <summary>
    ''' 【概　　要】取得した科目体系原本データの新規項目（科目体系内部ID、科目体系連番、科目体系名）を設定し続けてのデータを作成する
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="kamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="genponRD">科目体系原本（複数）</param>
    ''' <returns>科目体系原本（複数）</returns>
    ''' <history>
    ''' 2014/01/23 Fwスレッショルドによる標準装備
    ''' </history>
    Private Function CopyKamokuGenpon(userContext As UserContextData _
    , kamokuTaikeiNaibuID As Integer _
    , genponRD As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpCreateKamokuGenponResultData) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpCreateKamokuGenponResultData

        '関連テーブル用

        '帳票別インプット科目原本
        Dim chohyoInyokamokuGenponRowD As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenponRow
        '帳票表示順序原本
        Dim chohyoOrderGenponRowD As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiChohyoOrderGenponData.M_ZaiChohyoOrderGenponRow
        '合計科目原本
        Dim gokeikamokuGenponRowD As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiGokeiKamokuGenponData.M_ZaiGokeiKamokuGenponRow
        '合計内訳原本
        Dim gokeiuchiwakeGenponRowD As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiGokeiUchiwakeGenponData.M_ZaiGokeiUchiwakeGenponRow
        '勘定科目原本
        Dim kanjokamokuGenponRowD As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow
        '固定費比率原本
        Dim koteihiHiritsuGenponRowD As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKoteihiHiritsuGenponData.M_ZaiKoteihiHiritsuGenponRow
        '摘要連想原本
        Dim tekiyoRensoGenponRowD As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiTekiyoRensoGenponData.M_ZaiTekiyoRensoGenponRow
        '要素原本
        Dim yosoGenponRowD As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiYosoGenponData.M_ZaiYosoGenponRow
        ' Holds the last KamokuNaibuID handled in the fixed-cost loop, so each account gets one
        ' set of pattern rows. Because it starts at 0, source rows whose KamokuNaibuID is 0
        ' produce no rows.
        Dim kamokuNaibuID As Integer

        '勘定科目原本への追加
        For Each kanjokamokuRowD As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In genponRD.ZaiKanjoKamoku.M_ZaiKanjoKamoku
            '新規データの作成
            kanjokamokuGenponRowD = genponRD.ZaiKanjoKamokuGenpon.M_ZaiKanjoKamokuGenpon.NewM_ZaiKanjoKamokuGenponRow
            '全項目を内部処理用RowMへ移す
            kanjokamokuGenponRowD.ItemArray = kanjokamokuRowD.ItemArray
            '値を変更する項目の値を設定
            kanjokamokuGenponRowD.KamokuTaikeiNaibuID = kamokuTaikeiNaibuID
            ' Only the kanjo kamoku copy resets HojoShiyoKbn and SpaceHojoShiyoKbn to False. The
            ' other six table copies change nothing but KamokuTaikeiNaibuID.
            kanjokamokuGenponRowD.HojoShiyoKbn = False
            ' The whole-row ItemArray copy above relies on each source table and its Genpon table
            ' having the same columns in the same order; otherwise values land in the wrong
            ' columns or the assignment throws.
            kanjokamokuGenponRowD.SpaceHojoShiyoKbn = False
            '値を設定したデータをテーブルに追加
            genponRD.ZaiKanjoKamokuGenpon.M_ZaiKanjoKamokuGenpon.AddM_ZaiKanjoKamokuGenponRow(kanjokamokuGenponRowD)
        Next


        '要素原本への追加
        For Each yosoRowD As ZaiYosoData.M_ZaiYosoRow In genponRD.ZaiYoso.M_ZaiYoso
            '新規データの作成
            yosoGenponRowD = genponRD.ZaiYosoGenpon.M_ZaiYosoGenpon.NewM_ZaiYosoGenponRow
            '全項目を内部処理用RowMへ移す
            yosoGenponRowD.ItemArray = yosoRowD.ItemArray
            '値を変更する項目の値を設定
            yosoGenponRowD.KamokuTaikeiNaibuID = kamokuTaikeiNaibuID
            '値を設定したデータをテーブルに追加
            genponRD.ZaiYosoGenpon.M_ZaiYosoGenpon.AddM_ZaiYosoGenponRow(yosoGenponRowD)
        Next

        '合計科目原本への追加
        For Each gokeiKamokuRowD As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow In genponRD.ZaiGokeiKamoku.M_ZaiGokeiKamoku
            '新規データの作成
            gokeikamokuGenponRowD = genponRD.ZaiGokeiKamokuGenpon.M_ZaiGokeiKamokuGenpon.NewM_ZaiGokeiKamokuGenponRow
            '全項目を内部処理用RowMへ移す
            gokeikamokuGenponRowD.ItemArray = gokeiKamokuRowD.ItemArray
            '値を変更する項目の値を設定
            gokeikamokuGenponRowD.KamokuTaikeiNaibuID = kamokuTaikeiNaibuID
            '値を設定したデータをテーブルに追加
            genponRD.ZaiGokeiKamokuGenpon.M_ZaiGokeiKamokuGenpon.AddM_ZaiGokeiKamokuGenponRow(gokeikamokuGenponRowD)
        Next

        '帳票表示順序原本への追加
        For Each chohyoorderRowD As ZaiChohyoOrderData.M_ZaiChohyoOrderRow In genponRD.ZaiChohyoOrder.M_ZaiChohyoOrder
            '新規データの作成
            chohyoOrderGenponRowD = genponRD.ZaiChohyoOrderGenpon.M_ZaiChohyoOrderGenpon.NewM_ZaiChohyoOrderGenponRow
            '全項目を内部処理用RowMへ移す
            chohyoOrderGenponRowD.ItemArray = chohyoorderRowD.ItemArray
            '値を変更する項目の値を設定
            chohyoOrderGenponRowD.KamokuTaikeiNaibuID = kamokuTaikeiNaibuID
            '値を設定したデータをテーブルに追加
            genponRD.ZaiChohyoOrderGenpon.M_ZaiChohyoOrderGenpon.AddM_ZaiChohyoOrderGenponRow(chohyoOrderGenponRowD)
        Next

        '帳票別インプット科目原本への追加
        For Each chohyoInyoKamokuRowD As ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow In genponRD.ZaiChohyoInyoKamoku.M_ZaiChohyoInyoKamoku
            '新規データの作成
            chohyoInyokamokuGenponRowD = genponRD.ZaiChohyoInyoKamokuGenpon.M_ZaiChohyoInyoKamokuGenpon.NewM_ZaiChohyoInyoKamokuGenponRow
            '全項目を内部処理用RowMへ移す
            chohyoInyokamokuGenponRowD.ItemArray = chohyoInyoKamokuRowD.ItemArray
            '値を変更する項目の値を設定
            chohyoInyokamokuGenponRowD.KamokuTaikeiNaibuID = kamokuTaikeiNaibuID
            '値を設定したデータをテーブルに追加
            genponRD.ZaiChohyoInyoKamokuGenpon.M_ZaiChohyoInyoKamokuGenpon.AddM_ZaiChohyoInyoKamokuGenponRow(chohyoInyokamokuGenponRowD)
        Next

        '合計内訳原本への追加
        For Each gokeiuchiwakeRowD As ZaiGokeiUchiwakeData.M_ZaiGokeiUchiwakeRow In genponRD.ZaiGokeiUchiwake.M_ZaiGokeiUchiwake
            '新規データの作成
            gokeiuchiwakeGenponRowD = genponRD.ZaiGokeiUchiwakeGenpon.M_ZaiGokeiUchiwakeGenpon.NewM_ZaiGokeiUchiwakeGenponRow
            '全項目を内部処理用RowMへ移す
            gokeiuchiwakeGenponRowD.ItemArray = gokeiuchiwakeRowD.ItemArray
            '値を変更する項目の値を設定
            gokeiuchiwakeGenponRowD.KamokuTaikeiNaibuID = kamokuTaikeiNaibuID
            '値を設定したデータをテーブルに追加
            genponRD.ZaiGokeiUchiwakeGenpon.M_ZaiGokeiUchiwakeGenpon.AddM_ZaiGokeiUchiwakeGenponRow(gokeiuchiwakeGenponRowD)
        Next

        '摘要連想原本への追加
        For Each tekiyorensoRowD As ZaiTekiyoRensoData.M_ZaiTekiyoRensoRow In genponRD.ZaiTekiyoRenso.M_ZaiTekiyoRenso
            '新規データの作成
            tekiyoRensoGenponRowD = genponRD.ZaiTekiyoRensoGenpon.M_ZaiTekiyoRensoGenpon.NewM_ZaiTekiyoRensoGenponRow
            '全項目を内部処理用RowMへ移す
            tekiyoRensoGenponRowD.ItemArray = tekiyorensoRowD.ItemArray
            '値を変更する項目の値を設定
            tekiyoRensoGenponRowD.KamokuTaikeiNaibuID = kamokuTaikeiNaibuID
            '値を設定したデータをテーブルに追加
            genponRD.ZaiTekiyoRensoGenpon.M_ZaiTekiyoRensoGenpon.AddM_ZaiTekiyoRensoGenponRow(tekiyoRensoGenponRowD)
        Next

        '固定費比率原本への追加
        kamokuNaibuID = 0
        ' Rows are sorted by JimushoID, NaibuID and KamokuNaibuID so that equal KamokuNaibuID
        ' values sit together, which lets the change check below add rows once per account. Source
        ' ratios are not copied; only the keys are used.
        For Each koteihiHiritsuRowD As ZaiKoteihiHiritsuData.M_ZaiKoteihiHiritsuRow In genponRD.ZaiKoteihiHiritsu.M_ZaiKoteihiHiritsu.Select("", "JimushoID, NaibuID, KamokuNaibuID")
            ' Example: sorted KamokuNaibuIDs 101, 101, 205 give five rows for 101, none for its
            ' second row, and five for 205, ten in all.
            If kamokuNaibuID <> koteihiHiritsuRowD.KamokuNaibuID Then
                ' Always five rows per account, one for each counter value 0 through 4.
                For count As Integer = 0 To 4

                    '新規データの作成
                    koteihiHiritsuGenponRowD = genponRD.ZaiKoteihiHiritsuGenpon.M_ZaiKoteihiHiritsuGenpon.NewM_ZaiKoteihiHiritsuGenponRow

                    '値を変更する項目の値を設定
                    koteihiHiritsuGenponRowD.JimushoID = koteihiHiritsuRowD.JimushoID  '事務所ID
                    koteihiHiritsuGenponRowD.KamokuTaikeiNaibuID = kamokuTaikeiNaibuID '科目体系内部ID
                    koteihiHiritsuGenponRowD.KamokuNaibuID = koteihiHiritsuRowD.KamokuNaibuID '科目内部ID
                    ' The counter is stored as text, so PatternKbn holds the strings "0" to "4".
                    koteihiHiritsuGenponRowD.PatternKbn = count.ToString()
                    ' Every new ratio starts at 0, whatever the source table held.
                    koteihiHiritsuGenponRowD.KoteihiHiritsu = 0

                    '値を設定したデータをテーブルに追加
                    genponRD.ZaiKoteihiHiritsuGenpon.M_ZaiKoteihiHiritsuGenpon.AddM_ZaiKoteihiHiritsuGenponRow(koteihiHiritsuGenponRowD)
                Next count

                ' Updated only after all five rows are added, so following rows with the same
                ' KamokuNaibuID are skipped.
                kamokuNaibuID = koteihiHiritsuRowD.KamokuNaibuID
            End If

        Next

        ' The Genpon tables now hold the copied rows, but nothing is written to the database until
        ' the caller runs RegistKamokuTaikeiGenponInfoForTuika.
        Return genponRD
    End Function

#End Region
End Class
