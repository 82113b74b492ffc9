' Gathers the initial data for the book-value subject setting screen. It reads a header dataset
' from ZaiMsFukaInfoKamokuSetteiInitialDac, joined to M_ZaiKanjoKamoku for the given chohyoID, and
' the account items from ZaiFw2KanjoKamokuDac. Both are read for the user's office and client at
' the subsystem version and cast into typed sets on one result object.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 【財務】データアクセスクラス
''' </summary>
<ClassVersion("1.3.0")>
Public Class ZaiMsKamokuSetteiResultDac
    Inherits ZaiDacBase
    ''' <summary>
    ''' データを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    Public Function SelectData(
        ByVal userContext As UserContextData,
        ByVal chohyoKbn As String,
        ByVal chohyoID As Integer) _
        As ZaiMsKamokuSetteiResultData

        Dim resultData As ZaiMsKamokuSetteiResultData = New ZaiMsKamokuSetteiResultData

        '----------------------------------------------
        ' 【財務】【簿価管理・科目設定】初期表示データヘッダー用
        ' M_ZaiKanjoKamokuをJoin
        '----------------------------------------------
        Dim zaiFukaInfoKamokuSetteiInitialDac As ZaiMsFukaInfoKamokuSetteiInitialDac = New ZaiMsFukaInfoKamokuSetteiInitialDac
        ' The joined query is keyed by office, client NaibuID and chohyoID.
        Dim zaiFukaInfoKamokuSetteiInitialSet As DataSet = zaiFukaInfoKamokuSetteiInitialDac.SelectInfoMsKanjoKamokuJoin(
            userContext.JimushoID,
            userContext.Komonsaki.NaibuID,
            chohyoID,
            dataVersion:=userContext.SubSystemVersion)
        ' The joined set must come back as CZaiFukaInfoKamokuSetteiData, or CType throws
        ' InvalidCastException.
        resultData.CZaiFukaInfoKamokuSetteiInitial = CType(zaiFukaInfoKamokuSetteiInitialSet, CZaiFukaInfoKamokuSetteiData)

        ' ------------------------------
        ' 【財務】会計科目
        ' ------------------------------
        Dim zaiKanjoKamokuDac As ZaiFw2KanjoKamokuDac = New ZaiFw2KanjoKamokuDac

        ' The literal 1 is passed as the third argument, so this list is always read for that
        ' value rather than one chosen by the caller.
        Dim zaiKanjoKamokuSet As DataSet = zaiKanjoKamokuDac.SelectInfoShiyoKbn(
            userContext.JimushoID,
            userContext.Komonsaki.NaibuID,
            1,
            dataVersion:=userContext.SubSystemVersion)
        ' CType requires a ZaiKanjoKamokuData from SelectInfoShiyoKbn; any other DataSet type
        ' throws here.
        resultData.ZaiKanjoKamoku = CType(zaiKanjoKamokuSet, ZaiKanjoKamokuData)

        Return resultData
    End Function

End Class
