' Serves the account-system change screen with lookups. These are the initial display data, the
' number of in-use accounts in a given account system, whether any manufacturing-cost account is
' already in use, and whether split input is set up. Each method reads through data-access objects
' keyed by the user context's office ID, often with the client internal ID as well, and returns a
' value or dataset. GetInitializeData must read the basic info first, because its first row
' supplies the account-system internal ID that the next lookup needs. The class holds no state
' between calls, so the methods can be called in any order.
Imports System
Imports Jalnorex.Ixvorio.Framework.Common
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess

''' <summary>
''' 科目体系変更ビジネスロジック
''' </summary>
Public Class ZaiSpKamokuTaikeiHenkoBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Use-category value 1 marks an account as in use. Both the initial account count and the
    ''' manufacturing-cost check pass it, so that only in-use accounts are considered.
    ''' </summary>
    Private Const ShiyoKbnShiyo As Integer = 1

#Region "初期処理"

    '-------------------------------------------------------------------------------
    '　機能：初期表示データ取得組み込みメソッド
    '　引数：UserContext ユーザコンテキスト
    '　戻値：
    '       結果データセット　types=Zai.Sp.Data.ZaiSpKamokuTaikeiHenkoData
    '-------------------------------------------------------------------------------
    Public Function GetInitializeData(ByVal userContext As UserContextData) As ZaiSpKamokuTaikeiHenkoData
        Dim kamokuTaikeiDac As ZaiSpKamokuTaikeiDac
        Dim kamokuTaikeiNaibuID As Integer


        '実行結果データセットの生成
        Dim resultData As ZaiSpKamokuTaikeiHenkoData = New ZaiSpKamokuTaikeiHenkoData

        'ベーシック情報の取得
        Dim basicInfoDac As ZaiBasicInfoDac = New ZaiBasicInfoDac()
        ' Only the first basic-info row is read below, so this lookup is expected to return at
        ' least one row for this office and client.
        resultData.InitBasicInfoData = CType(basicInfoDac.SelectInfo( _
                   userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)
        basicInfoDac = Nothing

        '科目体系取得用内部IDの取得
        kamokuTaikeiNaibuID = resultData.InitBasicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiNaibuID

        '現在設定されている科目体系情報の取得
        kamokuTaikeiDac = New ZaiSpKamokuTaikeiDac
        ' The account system is looked up by the internal ID stored in the client's basic info.
        ' That is the system currently assigned, not one chosen on screen.
        resultData.InitKamokuTaikeiData = kamokuTaikeiDac.SelectInfoKamokuTaikeiNaibuID(userContext.JimushoID, _
                        kamokuTaikeiNaibuID, Nothing, Nothing, 0)
        kamokuTaikeiDac = Nothing

        '勘定科目数の取得
        Dim kanjoKamokuDac As ZaiKanjoKamokuDac = New ZaiKanjoKamokuDac()
        Dim kanjoKamokuData As ZaiKanjoKamokuData
        kanjoKamokuData = CType(kanjoKamokuDac.SelectInfoShiyoKbn( _
                          userContext.JimushoID, userContext.Komonsaki.NaibuID, ShiyoKbnShiyo, Nothing, Nothing, 0), ZaiKanjoKamokuData)
        kanjoKamokuDac = Nothing
        ' InitKamokuCount is simply the number of rows that the lookup by use category 1 returns;
        ' for example, 120 rows give 120.
        resultData.InitKamokuCount = kanjoKamokuData.M_ZaiKanjoKamoku.Count

        '顧問先情報の取得
        Dim komonsakiInfoDac As New CmmKomonsakiInfoDac
        resultData.InitKomonsakiInfoData = CType(komonsakiInfoDac.SelectInfo( _
                                           userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), CmmKomonsakiInfoData)
        komonsakiInfoDac = Nothing

        '使用区分名称情報を取得
        Dim kbnNameInfoDac As New ZaiKbnNameInfoDac
        resultData.KbnNameInfoData = CType(kbnNameInfoDac.SelectInfo( _
                                     userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiKbnNameInfoData)
        kbnNameInfoDac = Nothing


        Return resultData
    End Function

    '-------------------------------------------------------------------------------
    '　機能：勘定科目数の取得
    '　引数：UserContext ユーザコンテキスト
    '　　　：KamokuTaikeiNaibuID
    '　戻値：
    '       勘定科目数
    '-------------------------------------------------------------------------------
    Public Function GetKamokuCount(ByVal userContext As UserContextData, ByVal kamokuTaikeiNaibuID As Integer) As Integer
        Dim resultCnt As Integer = 0

        Dim kanjoKamokuGenponDac As New ZaiKanjoKamokuGenponDac
        Dim data As Fw.Data.ZaiKanjoKamokuGenponData
        ' Reads the template account rows of the account system passed in, rather than the one
        ' recorded in the client's basic info.
        data = CType(kanjoKamokuGenponDac.SelectInfoKamokuTaikeiNaibuID( _
                                          userContext.JimushoID, _
                                          kamokuTaikeiNaibuID, _
                                          Nothing, _
                                          Nothing, _
                                          0), Fw.Data.ZaiKanjoKamokuGenponData)
        kanjoKamokuGenponDac = Nothing

        Dim drTargets() As Fw.Data.ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow
        ' The filter runs in memory on the loaded table. With 10 template rows of which 7 have
        ' ShiyoKbn 1, the array holds 7 rows and 7 is returned; with no matching rows the result
        ' is 0.
        drTargets = CType(data.M_ZaiKanjoKamokuGenpon.Select("ShiyoKbn = 1"), _
                          Fw.Data.ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow())

        '勘定科目数を取得する
        resultCnt = drTargets.Length

        Return resultCnt
    End Function

    '-------------------------------------------------------------------------------
    '　機能：科目使用有無チェック
    '　詳細：製造原価の要素区分に属し且つ使用区分が1である勘定科目について
    '　　　：使用有無をチェックし、その結果を返却する
    '　引数：userContext：ユーザコンテキスト
    '　戻値：チェック結果
    '-------------------------------------------------------------------------------
    Public Function CheckKamokuShiyoUmu(ByVal userContext As UserContextData) As String

        Dim resultString As String = String.Empty
        Dim startKamoku As String

        '要素識別マスタ(要素識別区分)の取得
        Dim yosoShikibetsuDac As ZaiYosoShikibetsuDac = New ZaiYosoShikibetsuDac

        Dim yosoShikibetsu As ZaiYosoShikibetsuData
        ' The YosoKbn of the first row found for the key "RangeSeizogenka" becomes the prefix that
        ' marks an account as a manufacturing-cost account.
        yosoShikibetsu = CType(yosoShikibetsuDac.SelectInfoByKamoku(userContext.JimushoID, _
                                                             "RangeSeizogenka", _
                                                             Nothing, _
                                                             Nothing, 0), ZaiYosoShikibetsuData)
        yosoShikibetsuDac = Nothing


        startKamoku = yosoShikibetsu.M_ZaiYosoShikibetsu(0).YosoKbn
        Dim kanjoKamokuDac As ZaiKanjoKamokuDac = New ZaiKanjoKamokuDac()
        Dim kanjoKamokuData As ZaiKanjoKamokuData

        kanjoKamokuData = CType(kanjoKamokuDac.SelectInfoShiyoKbn(userContext.JimushoID, _
                                                            userContext.Komonsaki.NaibuID, _
                                                            ShiyoKbnShiyo, Nothing, Nothing, 0), ZaiKanjoKamokuData)
        kanjoKamokuDac = Nothing
        Dim zaifw2BL As New Zai.Fw2.BusinessLogic.ZaiFw2DeleteCheckLogic
        ' Only in-use accounts whose YosoKbn starts with that prefix are checked. With prefix "5",
        ' accounts "51" and "52" are checked and "41" is skipped; an empty prefix would match
        ' every account.
        For Each targetRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In kanjoKamokuData.M_ZaiKanjoKamoku
            If targetRow.YosoKbn.StartsWith(startKamoku) = True Then
                resultString = zaifw2BL.CheckKamokuShiyoUmu(userContext, targetRow.KamokuNaibuID)
                ' A non-empty message from the delete check ends the loop, so the result describes
                ' the first matching account reported. An empty string means no account was
                ' reported.
                If resultString.Equals(String.Empty) = False Then
                    Exit For
                End If
            End If
        Next
        zaifw2BL = Nothing

        Return resultString

    End Function

    '-------------------------------------------------------------------------------
    '　機能：分散入力されているか否かチェック
    '　詳細：分散制御マスタにメイン入力区分・サブ入力区分がともに 0 のデータが存在する場合は
    '　　　：そのユーザ ID を返却する
    '　引数：userContext：ユーザコンテキスト
    '　戻値：ユーザID
    '-------------------------------------------------------------------------------
    Public Function CheckBunsanNyuryoku(ByVal userContext As UserContextData) As String

        Dim resultString As String = String.Empty
        Dim targetRows() As ZaiBunsanControlData.M_ZaiBunsanControlRow

        Dim bunsanControlDac As New ZaiBunsanControlDac
        Dim bunsanControlData As ZaiBunsanControlData
        bunsanControlData = CType(bunsanControlDac.SelectInfo( _
                                  userContext.JimushoID, _
                                  userContext.Komonsaki.NaibuID, _
                                  Nothing, _
                                  Nothing, 0), ZaiBunsanControlData)
        bunsanControlDac = Nothing

        ' An empty control table returns the empty string. So does a table with no row whose main
        ' and sub input categories are both 0.
        If bunsanControlData.M_ZaiBunsanControl.Count = 0 Then
            Return resultString
        End If
        targetRows = CType(bunsanControlData.M_ZaiBunsanControl.Select( _
                     "MainInputKbn = 0 AND SubInputKbn = 0"), _
                     ZaiBunsanControlData.M_ZaiBunsanControlRow())
        If targetRows.Length = 0 Then
            Return resultString
        End If

        ' When several rows match, only the user ID of the first row returned by the filter is
        ' reported.
        Return targetRows(0).UserID

    End Function

#End Region
End Class
