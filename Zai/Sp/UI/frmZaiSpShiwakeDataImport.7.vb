' Fills in and checks the consumption-tax settings of imported journal rows, imports account names
' from a CSV file, and writes the imported journal data before recalculating balances. An import
' row plus an eight-slot string array (slots 0 to 3 for the debit side, 4 to 7 for the credit
' side) is turned into a journal row by SetShiwakeDenpyo. CallShohizeiKbnDefault and
' CallKazeiKbnErrCheckLogic both build on that row and pass it to ZaiFw2ShohizeiKbnLogicGW.
' SetShohizeiDefaultData copies the returned defaults into the array's blank slots, and
' CheckShohizeiError turns the check result into a message key. All of these read master datasets
' from m_ShiwakeDataImportResultData, so that object must be loaded before any of them run.
Imports Infragistics.Win.UltraWinTabControl
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Framework.Library.CSV
Imports System
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid
Imports Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwInnerShiwakeGuide


Partial Public Class frmZaiSpShiwakeDataImport
    Inherits frmZaiFwFormBase


    ''' <summary>
    ''' Header texts that are compared exactly against the first CSV row in ImportKanjoData to find
    ''' each column, so the order of columns in the file does not matter.
    ''' </summary>
    Private Const KanjoCodeField As String = "勘定科目コード"
    Private Const KanjoNameField As String = "勘定科目名称"
    Private Const KanjoHyojiField As String = "表示名称"
    Private Const KanjoFuriganaField As String = "フリガナ"

    ''' <summary>
    ''' Byte length passed to MidB for the account name; the code, display name and furigana use the
    ''' literal lengths 4, 16 and 10.
    ''' </summary>
    Private Const KanjoNameSize As Integer = 30
    ''' <summary>
    ''' Upper end of the tax-inclusive range 21 to 25, and the code 26 that is converted only from a
    ''' date onward, in CallKazeiKbnErrCheckLogic; the tax-exclusive counterparts 15 and 16 are
    ''' written inline there.
    ''' </summary>
    Private Const TaikanoHenkan5KazeiKbn As Integer = 25
    Private Const TaikanoHenkan6KazeiKbn As Integer = 26


#Region " 画面項目定義 "

    ''' <summary>
    ''' 消費税の課税区分などのデフォルト値をエラーデータにセットする
    ''' </summary>
    ''' <param name="rowImport">インポートデータ</param>
    ''' <param name="dataShohizeiKbnOut">消費税の課税区分などのデフォルト値</param>
    ''' <param name="errorImportData">インポートデータのエラー</param>
    ''' <param name="errorShohizeiData">消費税のエラー</param>
    Private Sub SetShohizeiDefaultData(ByVal rowImport As CZaiImportShiwakeDenpyoData.C_ZaiImportShiwakeDenpyoRow, _
                                       ByVal dataShohizeiKbnOut As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData, _
                                       ByVal errorImportData() As String, _
                                       ByVal errorShohizeiData() As String)
        ' 借方
        If errorShohizeiData(2).Equals(String.Empty) AndAlso dataShohizeiKbnOut IsNot Nothing Then
            ' The array is changed in place, and the caller sees these values because an array
            ' passed ByVal still shares its elements. A tax class already present in the import
            ' wins, and the default is used only when the slot is blank.
            errorShohizeiData(2) = CStr(dataShohizeiKbnOut.KariKazeiKbn)
        End If
        ' Looks up the class that is now in slot 2. An empty or unknown class matches no master
        ' row, and then the tax-valid tests below fall through to their else branches.
        Dim kazeiRows() As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = _
            CType(m_ShiwakeDataImportResultData.ZaiKazeiKbn.M_ZaiKazeiKbn.Select(String.Format("KazeiKbn = {0}", _
                                                                                NullReplace.NInt(errorShohizeiData(2)))), _
                  ZaiKazeiKbnData.M_ZaiKazeiKbnRow())
        ' Input kind and rate kind take defaults only when the class is tax-valid (KazeiYukoKbn);
        ' otherwise they are forced to "0". If the class is valid but no default output exists,
        ' the slot stays blank.
        If errorShohizeiData(0).Equals(String.Empty) Then
            If kazeiRows.Length > 0 AndAlso kazeiRows(0).KazeiYukoKbn Then
                If dataShohizeiKbnOut IsNot Nothing Then
                    errorShohizeiData(0) = dataShohizeiKbnOut.KariInputKbn
                End If
            Else
                errorShohizeiData(0) = "0"
            End If
        End If
        If errorShohizeiData(1).Equals(String.Empty) Then
            If kazeiRows.Length > 0 AndAlso kazeiRows(0).KazeiYukoKbn Then
                If dataShohizeiKbnOut IsNot Nothing Then
                    errorShohizeiData(1) = dataShohizeiKbnOut.KariZeiritsuKbn
                End If
            Else
                errorShohizeiData(1) = "0"
            End If
        End If
        ' Slot 3 is filled only when the class was found and defaults exist. The SeikyuYukoKbn of
        ' the actual class is compared with that of the default class, because the default's
        ' KariSeikyuKbn only fits when both agree.
        If errorShohizeiData(3).Equals(String.Empty) AndAlso kazeiRows.Length > 0 AndAlso dataShohizeiKbnOut IsNot Nothing Then
            Dim kariDefaultRows() As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = _
                CType(m_ShiwakeDataImportResultData.ZaiKazeiKbn.M_ZaiKazeiKbn.Select(String.Format("KazeiKbn = {0}", _
                                                                                    dataShohizeiKbnOut.KariKazeiKbn)), _
                      ZaiKazeiKbnData.M_ZaiKazeiKbnRow())
            ' Example: the import class has SeikyuYukoKbn True and the default class has False, so
            ' the slot becomes "1". The reverse gives "2". Equal flags, or a default class missing
            ' from the master, give the default's KariSeikyuKbn.
            If kazeiRows(0).SeikyuYukoKbn Then
                If kariDefaultRows.Length > 0 AndAlso kariDefaultRows(0).SeikyuYukoKbn <> kazeiRows(0).SeikyuYukoKbn Then
                    errorShohizeiData(3) = "1"
                Else
                    errorShohizeiData(3) = dataShohizeiKbnOut.KariSeikyuKbn
                End If
            ElseIf kariDefaultRows.Length > 0 AndAlso kariDefaultRows(0).SeikyuYukoKbn <> kazeiRows(0).SeikyuYukoKbn Then
                errorShohizeiData(3) = "2"
            Else
                errorShohizeiData(3) = dataShohizeiKbnOut.KariSeikyuKbn
            End If
        End If

        ' 貸方
        If errorShohizeiData(6).Equals(String.Empty) AndAlso dataShohizeiKbnOut IsNot Nothing Then
            errorShohizeiData(6) = CStr(dataShohizeiKbnOut.KashiKazeiKbn)
        End If
        kazeiRows = CType(m_ShiwakeDataImportResultData.ZaiKazeiKbn.M_ZaiKazeiKbn.Select(String.Format("KazeiKbn = {0}", _
                                                                                        NullReplace.NInt(errorShohizeiData(6)))), _
                          ZaiKazeiKbnData.M_ZaiKazeiKbnRow())
        If errorShohizeiData(4).Equals(String.Empty) Then
            If kazeiRows.Length > 0 AndAlso kazeiRows(0).KazeiYukoKbn Then
                If dataShohizeiKbnOut IsNot Nothing Then
                    errorShohizeiData(4) = dataShohizeiKbnOut.KashiInputKbn
                End If
            Else
                errorShohizeiData(4) = "0"
            End If
        End If
        If errorShohizeiData(5).Equals(String.Empty) Then
            If kazeiRows.Length > 0 AndAlso kazeiRows(0).KazeiYukoKbn Then
                If dataShohizeiKbnOut IsNot Nothing Then
                    errorShohizeiData(5) = dataShohizeiKbnOut.KashiZeiritsuKbn
                End If
            Else
                errorShohizeiData(5) = "0"
            End If
        End If
        ' Same comparison as the debit side: "1" when only the credit class has SeikyuYukoKbn set,
        ' "2" when only the default class has it, and otherwise the default KashiSeikyuKbn.
        If errorShohizeiData(7).Equals(String.Empty) AndAlso kazeiRows.Length > 0 AndAlso dataShohizeiKbnOut IsNot Nothing Then
            Dim kashiDefaultRows() As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = _
                CType(m_ShiwakeDataImportResultData.ZaiKazeiKbn.M_ZaiKazeiKbn.Select(String.Format("KazeiKbn = {0}", _
                                                                                    dataShohizeiKbnOut.KashiKazeiKbn)), _
                      ZaiKazeiKbnData.M_ZaiKazeiKbnRow())
            If kazeiRows(0).SeikyuYukoKbn Then
                If kashiDefaultRows.Length > 0 AndAlso kashiDefaultRows(0).SeikyuYukoKbn <> kazeiRows(0).SeikyuYukoKbn Then
                    errorShohizeiData(7) = "1"
                Else
                    errorShohizeiData(7) = dataShohizeiKbnOut.KashiSeikyuKbn
                End If
            ElseIf kashiDefaultRows.Length > 0 AndAlso kashiDefaultRows(0).SeikyuYukoKbn <> kazeiRows(0).SeikyuYukoKbn Then
                errorShohizeiData(7) = "2"
            Else
                errorShohizeiData(7) = dataShohizeiKbnOut.KashiSeikyuKbn
            End If
        End If
    End Sub

    ''' <summary>
    ''' 消費税の課税区分などのエラーをチェックする
    ''' </summary>
    ''' <param name="rowImport">インポートデータ</param>
    ''' <param name="errorImportData">インポートデータのエラー</param>
    ''' <param name="errorShohizeiData">消費税のエラー</param>
    ''' <param name="m_KanjoKamokuData">勘定科目データ</param>
    ''' <returns>消費税エラーステータス</returns>
    ''' <createdate>2011/10/18</createdate>
    Private Function CheckShohizeiError(ByVal rowImport As CZaiImportShiwakeDenpyoData.C_ZaiImportShiwakeDenpyoRow, _
                                          ByVal errorImportData() As String, _
                                          ByVal errorShohizeiData() As String, _
                                          ByVal m_KanjoKamokuData As ZaiKanjoKamokuData, _
                                          ByVal m_HojoKamokuData As ZaiHojoKamokuData) As String
        ' インポート時の課税区分チェック
        Select Case CallKazeiKbnErrCheckLogic(rowImport, errorImportData, errorShohizeiData, _
                                                m_KanjoKamokuData, m_HojoKamokuData)
            ' Groups the gateway's integer codes into message keys, so 1, 12 and 22 all report an
            ' input-kind error. Any other code, 0 included, returns an empty string, which callers
            ' treat as no error.
            Case 1, 12, 22
                Return "Zai_Err_SyohizeiInputKbn"
            Case 2, 13, 23
                Return "Zai_Err_SyohizeiZeirituKbn"
            Case 11, 21
                Return "Zai_Err_SyohizeiKazeiKbn"
            Case 14, 24
                Return "Zai_Err_SyohizeiSeikyuKbn"
            Case Else
                Return String.Empty
        End Select
    End Function

    ''' <summary>
    ''' 照会用固定科目のエラーをチェックする
    ''' </summary>
    ''' <param name="rowImport">インポートデータ</param>
    ''' <returns>照会用固定科目エラーステータス</returns>
    ''' <createdate>2011/10/18</createdate>
    Private Function CheckShoguchiKanjoError(ByVal rowImport As CZaiImportShiwakeDenpyoData.C_ZaiImportShiwakeDenpyoRow) As String
        ' 借方貸方勘定科目が照会用の固定勘定になっているかチェック
        If kamokuListShokuchi Is Nothing = False AndAlso _
            kamokuListShokuchi.M_ZaiKanjoKamoku.Select(String.Format("KamokuNaibuID = {0}", _
                                                        rowImport.KariKamokuNaibuID)).Length > 0 _
            AndAlso kamokuListShokuchi.M_ZaiKanjoKamoku.Select(String.Format("KamokuNaibuID = {0}", _
                                                                rowImport.KashiKamokuNaibuID)).Length > 0 Then
            ' Raised only when both the debit and the credit account IDs appear in
            ' kamokuListShokuchi; a fixed account on one side alone passes. When the list is
            ' Nothing, nothing is checked.
            Return "Zai_Err_KariKashiShokuchiKanjo"
        End If
        ' Empty string means no error, the same convention as CheckShohizeiError.
        Return String.Empty
    End Function

    ''' <summary>
    ''' 消費税の課税区分のデフォルト値を取得
    ''' </summary>
    ''' <param name="rowImport">インポートデータ</param>
    ''' <param name="zeiritsuListData">消費税リストデータ</param>
    ''' <param name="errorImportData">インポートデータのエラー</param>
    ''' <param name="errorShohizeiData">消費税のエラー</param>
    ''' <param name="m_KanjoKamokuData">勘定科目データ</param>
    ''' <param name="m_BumonInfoData">部門情報データ</param>
    ''' <returns>消費税の課税区分などのデータⅠ</returns>
    ''' <createdate>2011/10/18</createdate>
    Private Function CallShohizeiKbnDefault(ByVal rowImport As CZaiImportShiwakeDenpyoData.C_ZaiImportShiwakeDenpyoRow, _
                                            ByVal zeiritsuListData() As ZaiFwZeiritsuListData, _
                                            ByVal errorImportData() As String, _
                                            ByVal errorShohizeiData() As String, _
                                            ByVal m_KanjoKamokuData As ZaiKanjoKamokuData, _
                                            ByVal m_HojoKamokuData As ZaiHojoKamokuData, _
                                            ByVal m_BumonInfoData As CmmZaiKomonsakiBumonInfoData) _
                                            As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData
        ' The gateway takes a dataset, so a temporary one-row ZaiShiwakeDenpyoData is built just
        ' for this call.
        Dim inData As New ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData

        inData.CShiwakeDs = New ZaiShiwakeDenpyoData
        Dim rowShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow

        rowShiwake = inData.CShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
        ' Built from the current errorShohizeiData, so slots filled by an earlier step already
        ' affect the defaults returned here.
        rowShiwake = Me.SetShiwakeDenpyo(rowShiwake, rowImport, errorImportData, errorShohizeiData)
        rowShiwake.JimushoID = UserContext.JimushoID
        rowShiwake.NaibuID = UserContext.Komonsaki.NaibuID
        ' 連番の更新結果を反映させると都合が悪くなるので、呼び出し元で設定する
        rowShiwake.SerialNumber = 0
        ' The row must be in the table for the gateway to see it.
        inData.CShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(rowShiwake)

        ' Master datasets are taken from the shared import result and are not copied here.
        inData.KomonsakiInfoDs = m_ShiwakeDataImportResultData.CmmKomonsakiInfo
        inData.KazeiKbnDs = Me.m_ShiwakeDataImportResultData.ZaiKazeiKbn
        inData.KazeiKbnSetteiDs = Me.m_ShiwakeDataImportResultData.ZaiKazeiKbnSettei
        inData.BasicInfoDs = Me.m_ShiwakeDataImportResultData.ZaiBasicInfo
        Dim logicGW As New ZaiFw2ShohizeiKbnLogicGW
        ' 課税区分などのデフォルト値を取得
        Dim outData As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = _
                                        logicGW.GetShiwakeShohizeiKbnDefaultDBLess2(Me.UserContext, _
                                                                               inData, kariukeShohizeiNaibuID, karibaraiShohizeiNaibuID, _
                                                                                Me.m_ShiwakeDataImportResultData.ZaiYosoShikibetsu, _
                                                                               m_KanjoKamokuData, m_HojoKamokuData, m_BumonInfoData, _
                                              Me.m_ShiwakeDataImportResultData.CmmKomonsakiEarlyShohizeiInfo, zeiritsuListData)
        ' The temporary input is disposed once the gateway returns; only the output object is
        ' handed back.
        inData.Dispose()
        inData = Nothing
        logicGW = Nothing
        Return outData
    End Function

    ''' <summary>
    '''  インポート時の課税区分チェック
    ''' </summary>
    ''' <param name="rowImport">インポートデータ</param>
    ''' <param name="errorImportData">インポートデータのエラー</param>
    ''' <param name="errorShohizeiData">消費税のエラー</param>
    ''' <param name="m_KanjoKamokuData">勘定科目データ</param>
    ''' <param name="m_HojoKamokuData">補助科目データ</param>
    ''' <returns>課税エラー区分</returns>
    ''' <createdate>2011/10/18</createdate>
    Private Function CallKazeiKbnErrCheckLogic(ByVal rowImport As CZaiImportShiwakeDenpyoData.C_ZaiImportShiwakeDenpyoRow, _
                                              ByVal errorImportData() As String, _
                                              ByVal errorShohizeiData() As String, _
                                              ByVal m_KanjoKamokuData As ZaiKanjoKamokuData, _
                                              ByVal m_HojoKamokuData As ZaiHojoKamokuData) As Integer
        ' Builds the same kind of one-row temporary dataset as CallShohizeiKbnDefault, but for the
        ' error check.
        Dim inData As New ZaiFw2ShiwakeKazeiKbnErrCheckInputData

        inData.CShiwakeDs = New ZaiShiwakeDenpyoData
        Dim rowShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow

        rowShiwake = inData.CShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
        ' SetShiwakeDenpyo reads row 0 of no table, but the block below reads row 0 of
        ' M_CmmKomonsakiInfo and M_ZaiBasicInfo, so both tables must contain a row.
        rowShiwake = Me.SetShiwakeDenpyo(rowShiwake, rowImport, errorImportData, errorShohizeiData)
        rowShiwake.JimushoID = UserContext.JimushoID
        rowShiwake.NaibuID = UserContext.Komonsaki.NaibuID
        ' 連番の更新結果を反映させると都合が悪くなるので、呼び出し元で設定する
        rowShiwake.SerialNumber = 0
        ' 法人＆課税売上割合に準ずる方法ではない場合
        If (m_ShiwakeDataImportResultData.CmmKomonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn <> "1" OrElse _
            m_ShiwakeDataImportResultData.CmmKomonsakiInfo.M_CmmKomonsakiInfo(0).JigyobunruiKbn = False) Then
            '　外税で借方の消費税区分が課税売上割合の場合
            If (11 <= rowShiwake.KariKazeiKbn AndAlso rowShiwake.KariKazeiKbn <= 15) OrElse _
                (rowShiwake.KariKazeiKbn = 16 AndAlso Not rowShiwake.IsDenpyoDateNull AndAlso rowShiwake.DenpyoDate >= #4/1/2015#) Then
                '   課税区分を10なし　外税に変換
                rowShiwake.KariKazeiKbn = 10

                '　内税で借方の消費税区分が課税売上割合の場合（ただし混在は除く）
            ElseIf (21 <= rowShiwake.KariKazeiKbn AndAlso rowShiwake.KariKazeiKbn <= TaikanoHenkan5KazeiKbn) OrElse _
                    rowShiwake.KariKazeiKbn = TaikanoHenkan6KazeiKbn AndAlso Not rowShiwake.IsDenpyoDateNull AndAlso rowShiwake.DenpyoDate >= #4/1/2015# Then
                '   課税区分を20なし　内税に変換
                rowShiwake.KariKazeiKbn = 20
            End If

            '　外税で貸方の消費税区分が課税売上割合の場合
            If (11 <= rowShiwake.KashiKazeiKbn AndAlso rowShiwake.KashiKazeiKbn <= 15) OrElse _
                (rowShiwake.KashiKazeiKbn = 16 AndAlso Not rowShiwake.IsDenpyoDateNull AndAlso rowShiwake.DenpyoDate >= #4/1/2015#) Then
                '   課税区分を10なし　外税に変換
                rowShiwake.KashiKazeiKbn = 10

                '　内税で貸方の消費税区分が課税売上割合の場合（ただし混在は除く）
            ElseIf (21 <= rowShiwake.KashiKazeiKbn AndAlso rowShiwake.KashiKazeiKbn <= TaikanoHenkan5KazeiKbn) OrElse _
                    rowShiwake.KashiKazeiKbn = TaikanoHenkan6KazeiKbn AndAlso Not rowShiwake.IsDenpyoDateNull AndAlso rowShiwake.DenpyoDate >= #4/1/2015# Then
                '   課税区分を20なし　内税に変換
                rowShiwake.KashiKazeiKbn = 20
            End If
        End If
        ' The row is added after the conversion, so the gateway checks the converted classes. Only
        ' this temporary row changes; errorShohizeiData keeps the imported values.
        inData.CShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(rowShiwake)

        inData.KazeiKbnDs = Me.m_ShiwakeDataImportResultData.ZaiKazeiKbn
        inData.KazeiKbnSetteiDs = Me.m_ShiwakeDataImportResultData.ZaiKazeiKbnSettei
        inData.ZeiritsuDs = Me.m_ShiwakeDataImportResultData.ZaiZeiritsu
        inData.ShoriKbn = 0
        ' Reads row 0 of the basic-info table, so that table must contain a row.
        inData.UseBeforeTermNewTax = Me.m_ShiwakeDataImportResultData.ZaiBasicInfo.M_ZaiBasicInfo(0).UseBeforeTermNewTax
        ' 課税区分のエラーチェック
        Dim logicGW As New ZaiFw2ShohizeiKbnLogicGW
        ' The integer returned here is the code that CheckShohizeiError maps to a message key.
        Dim result As Integer = logicGW.IsShiwakeKazeiKbnErrorDBLess(Me.UserContext, _
                                                                     inData, kariukeShohizeiNaibuID, karibaraiShohizeiNaibuID, Me.m_ShiwakeDataImportResultData.ZaiYosoShikibetsu, _
                                                                     m_KanjoKamokuData, m_HojoKamokuData, Me.m_ShiwakeDataImportResultData.CmmKomonsakiInfo, _
                                                                     Me.m_ShiwakeDataImportResultData.CmmKomonsakiEarlyShohizeiInfo, Me.m_ShiwakeDataImportResultData.ZaiBasicInfo)
        inData.Dispose()
        inData = Nothing
        logicGW = Nothing
        Return result
    End Function

    ''' <summary>
    ''' 仕訳データのセット
    ''' </summary>
    ''' <param name="rowShiwake">仕訳データ</param>
    ''' <param name="rowImport">インポートデータ</param>
    ''' <param name="errorImportData">インポートデータのエラー</param>
    ''' <param name="errorShohizeiData">消費税のエラー</param>
    ''' <returns>仕訳データ</returns>
    ''' <createdate>2011/10/18</createdate>
    Private Function SetShiwakeDenpyo(ByVal rowShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow, _
                                      ByVal rowImport As CZaiImportShiwakeDenpyoData.C_ZaiImportShiwakeDenpyoRow, _
                                      ByVal errorImportData() As String, _
                                      ByVal errorShohizeiData() As String) _
                                      As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow

        ' Copies the import row into the journal row. The tax fields come from the
        ' errorShohizeiData slots, not from the import row, so any defaults filled in earlier are
        ' included.
        rowShiwake.NKessanKbn = rowImport.NKessanKbn
        ' A blank slip number leaves the column as the new row's default instead of writing a
        ' converted value.
        If rowImport.DenpyoNumber.Equals(String.Empty) = False Then
            rowShiwake.DenpyoNumber = NullReplace.NInt(rowImport.DenpyoNumber)
        End If
        If rowImport.DenpyoDate.Equals(String.Empty) Then
            rowShiwake.SetDenpyoDateNull()
        Else
            ' The slip date is taken as an eight-character year, month, day string and split by
            ' bytes into 4, 2 and 2 characters, then rejoined with slashes for IsDate.
            Dim strDate As String = String.Format("{0}/{1}/{2}",
                                                    Strings.MidB(rowImport.DenpyoDate, 1, 4),
                                                    Strings.MidB(rowImport.DenpyoDate, 5, 2),
                                                    Strings.MidB(rowImport.DenpyoDate, 7, 2))
            ' A date that does not parse becomes null instead of raising an error; a null date
            ' later keeps the date-dependent class conversions from applying.
            If IsDate(strDate) = False Then
                rowShiwake.SetDenpyoDateNull()
            Else
                rowShiwake.NDenpyoDate = CDate(strDate)
            End If
        End If
        rowShiwake.NNaibuTorihikiKbn = rowImport.NNaibuTorihikiKbn
        rowShiwake.NKariKamokuNaibuID = rowImport.NKariKamokuNaibuID
        rowShiwake.NKariHojoNaibuID = rowImport.NKariHojoNaibuID
        rowShiwake.NKariBumonNaibuID = rowImport.NKariBumonNaibuID
        ' Debit slots 0 to 3 and credit slots 4 to 7. Only the tax class (slots 2 and 6) is
        ' converted to an integer; the other slots are assigned as strings.
        rowShiwake.NKariInputKbn = errorShohizeiData(0)
        rowShiwake.NKariZeiritsuKbn = errorShohizeiData(1)
        rowShiwake.NKariKazeiKbn = NullReplace.NInt(errorShohizeiData(2))
        rowShiwake.NKariSeikyuKbn = errorShohizeiData(3)
        rowShiwake.NKashiKamokuNaibuID = rowImport.NKashiKamokuNaibuID
        rowShiwake.NKashiHojoNaibuID = rowImport.NKashiHojoNaibuID
        rowShiwake.NKashiBumonNaibuID = rowImport.NKashiBumonNaibuID
        rowShiwake.NKashiInputKbn = errorShohizeiData(4)
        rowShiwake.NKashiZeiritsuKbn = errorShohizeiData(5)
        rowShiwake.NKashiKazeiKbn = NullReplace.NInt(errorShohizeiData(6))
        rowShiwake.NKashiSeikyuKbn = errorShohizeiData(7)
        ' The amount goes through NullReplace.NDec before assignment.
        rowShiwake.NKingaku = NullReplace.NDec(rowImport.NKingaku)
        rowShiwake.NTekiyo = rowImport.NTekiyo
        rowShiwake.NKakuninMarkNaibuID = rowImport.NKakuninMarkNaibuID
        Return rowShiwake
    End Function

    ''' <summary>
    ''' 勘定科目データのインポート
    ''' </summary>
    ''' <param name="filePath">インポートファイルのパス</param>
    Private Sub ImportKanjoData(ByVal filePath As String)
        Dim rowCount As Integer
        Dim csvResult As CsvLoadResultData
        Dim furigana As String
        Dim hyojiName As String
        Dim value As String
        Dim kamokuCode As String
        Dim kamokuName As String
        Dim kanjoRows() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim csvUtil As New CsvUtility

        ' When loading fails, the method returns without touching the history or the account
        ' master.
        csvResult = csvUtil.LoadCsvEx(filePath, True, New CsvFormat, True)
        csvUtil = Nothing
        If csvResult.Result = False Then
            Return
        End If
        ' Each call replaces the history dataset, so history rows from an earlier import are
        ' dropped.
        m_ShiwakeDataImportResultData.ZaiHistoryMaster = New ZaiHistoryMasterData
        rowCount = csvResult.CsvData.Rows.Count

        Dim historyRow As ZaiHistoryMasterData.M_ZaiHistoryMasterRow
        ' Row 0 holds the headers, so data starts at index 1. The header cell is read again for
        ' every column of every row.
        For rowIndex As Integer = 1 To rowCount - 1
            value = String.Empty
            kamokuCode = String.Empty
            kamokuName = String.Empty
            hyojiName = String.Empty
            furigana = String.Empty
            ' Columns with other headers are ignored. A column absent from the file leaves its
            ' field empty, and that empty value is still written to the master row below.
            For Each column As DataColumn In csvResult.CsvData.Columns
                value = CStr(csvResult.CsvData.Rows(rowIndex)(column))
                Dim header As String = CStr(csvResult.CsvData.Rows(0)(column))
                If header = KanjoCodeField Then
                    ' MidB cuts by bytes, so double-byte text keeps fewer characters than these
                    ' limits.
                    kamokuCode = Strings.MidB(value, 1, 4)
                ElseIf header = KanjoNameField Then
                    kamokuName = Strings.MidB(value, 1, KanjoNameSize)
                ElseIf header = KanjoHyojiField Then
                    hyojiName = Strings.MidB(value, 1, 16)
                ElseIf header = KanjoFuriganaField Then
                    furigana = Strings.MidB(value, 1, 10)
                End If
            Next
            ' The code is passed through ReplaceEsc before it is placed inside the quoted Select
            ' filter.
            kamokuCode = ReplaceEsc(kamokuCode)
            kanjoRows = CType(m_ShiwakeDataImportResultData.ZaiKanjoKamoku.M_ZaiKanjoKamoku.Select(String.Format("KamokuCodeChar = '{0}'", kamokuCode)), _
                              ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
            ' Codes with no matching account are skipped, so no new accounts are created; only the
            ' first match is updated.
            If kanjoRows.Length > 0 Then
                ' 表示名称が変わった場合は履歴を残す
                If kanjoRows(0).HyojiName <> hyojiName Then
                    ' The history row records the account's internal ID with the new code and
                    ' display name, stamped with the current user and time.
                    historyRow = m_ShiwakeDataImportResultData.ZaiHistoryMaster.M_ZaiHistoryMaster.NewM_ZaiHistoryMasterRow
                    historyRow.NJimushoID = Me.UserContext.JimushoID
                    historyRow.NNaibuID = Me.UserContext.Komonsaki.NaibuID
                    historyRow.NMasterKbn = "0"
                    historyRow.NTimeStampDate = DateTime.Now
                    historyRow.NActionKbn = "01"
                    historyRow.NUserID = Me.UserContext.User.UserID
                    historyRow.NKamokuNaibuID = kanjoRows(0).KamokuNaibuID
                    historyRow.NCode = kamokuCode
                    historyRow.NName = hyojiName
                    historyRow.NLastUpdateUserID = Me.UserContext.User.UserID
                    historyRow.NLastUpdateTime = DateTime.Now
                    m_ShiwakeDataImportResultData.ZaiHistoryMaster.M_ZaiHistoryMaster.AddM_ZaiHistoryMasterRow(historyRow)
                End If
                ' The master row is updated in the shared dataset whether or not the display name
                ' changed.
                kanjoRows(0).KamokuCodeChar = kamokuCode
                kanjoRows(0).KamokuName = kamokuName
                kanjoRows(0).HyojiName = hyojiName
                kanjoRows(0).Furigana = furigana
            End If
        Next
    End Sub

    ''' <summary>
    ''' 仕訳データをDBに書き込む
    ''' </summary>
    Private Sub WriteDBShiwakeData()
        ' Each array holds one entry per target month from uclTorikomiTargetDenpyo.GuideData, with
        ' shiwakeTsukisu entries in all.
        Dim fromDates() As DateTime
        Dim logicGW As New ZaiSpShiwakeDataImportBusinessLogicGW
        Dim tsukisuGW As New ZaiFwTsukisuCalcLogicGW
        fromDates = New DateTime(shiwakeTsukisu - 1) {}
        Dim shiwakeRows() As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
        Dim denpyoCounts() As Integer
        Dim isShoriHoho0 As Boolean
        Dim toDates(shiwakeTsukisu - 1) As DateTime
        Dim tsuki As Integer
        Dim tsukisuList(shiwakeTsukisu - 1) As Integer
        denpyoCounts = New Integer(shiwakeTsukisu - 1) {}
        Dim zandakaGW As ZaiFw2ZandakaCalcLogicGW
        Dim recalcTsuki As Integer

        For i As Integer = 0 To shiwakeTsukisu - 1
            tsuki = CInt(uclTorikomiTargetDenpyo.GuideData(i).Tsuki)
            tsukisuList(i) = CInt(uclTorikomiTargetDenpyo.GuideData(i).Tsukisu)
            ' The count per month adds deleted slips to imported ones.
            denpyoCounts(i) = uclTorikomiTargetDenpyo.GuideData(i).ShiwakeCount + uclTorikomiTargetDenpyo.GuideData(i).DeleteCount
            ' The month's from and to dates come from its period kind, its month and the
            ' journal-input start month in basic info.
            fromDates(i) = tsukisuGW.GetTsukiFromDateDBLess(Me.UserContext, CInt(uclTorikomiTargetDenpyo.GuideData(i).KiKbn), tsuki, _
                                                            m_ShiwakeDataImportResultData.ZaiBasicInfo.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)
            toDates(i) = tsukisuGW.GetTsukiToDateDBLess(Me.UserContext, CInt(uclTorikomiTargetDenpyo.GuideData(i).KiKbn), tsuki, _
                                                        m_ShiwakeDataImportResultData.ZaiBasicInfo.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)
        Next

        isShoriHoho0 = False
        ' Taken from the processing-method radio option and passed to SetData.
        If optDataShoriHoho0.Checked Then
            isShoriHoho0 = True
        End If
        ' Imported slips go through SetZeigakuShiwakeBunri before being stored in the result data
        ' that SetData receives.
        m_ShiwakeDataImportResultData.ImportShiwakeDenpyo = SetZeigakuShiwakeBunri(m_ImportShiwakeDenpyoData)
        m_ShiwakeDataImportResultData.ZaiFusen = m_Fusen
        logicGW.SetData(Me.UserContext, m_ShiwakeDataImportResultData, isShoriHoho0, fromDates, toDates, tsukisuList, denpyoCounts, ZaiFwUIUtil.IsMultiUserEnable)

        ' 残高の再計算
        shiwakeRows = CType(m_ShiwakeDataImportResultData.ZaiShiwakeDenpyo.M_ZaiShiwakeDenpyo.Select("DeleteKbn = False", "DenpyoDate ASC"), _
                            ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow())
        ' The earliest non-deleted slip by date decides where the balance recalculation starts.
        ' When there is none, no recalculation is done.
        If shiwakeRows.Length > 0 Then
            ' A KessanKbn of "2" starts at month 13 instead of converting the slip date to a
            ' month.
            If shiwakeRows(0).KessanKbn.Equals("2") Then
                recalcTsuki = 13
            Else
                recalcTsuki = tsukisuGW.ConvertNengetsuToTsukiDBLess(Me.UserContext, shiwakeRows(0).DenpyoDate, _
                                                                    m_ShiwakeDataImportResultData.ZaiBasicInfo.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)
            End If
            zandakaGW = New ZaiFw2ZandakaCalcLogicGW
            zandakaGW.ZandakaRecalcOnly(Me.UserContext, recalcTsuki, m_ShiwakeDataImportResultData.ZaiBasicInfo.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki, _
                                        Nothing, Nothing, 0)
            zandakaGW = Nothing
        End If
        tsukisuGW = Nothing
        logicGW = Nothing
    End Sub


#End Region

#Region " プライベート変数定義 "

#End Region

End Class
