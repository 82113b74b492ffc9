' Turns the raw fields of one imported journal line into internal IDs, names and display text for
' its accounts, departments and consumption-tax classes. The raw values arrive as string arrays
' (errorImportData and errorShohizeiData) read by fixed index, and are looked up in master tables
' held in m_ShiwakeDataImportResultData. GetShiwakeItemName writes the account, sub-account,
' department and check-mark IDs and names onto the row. SetShiwakeNoData and GetShohizeiKbn read
' those values back, so GetShiwakeItemName must run first for the row. SetShiwakeNoData then
' builds the account/department text and calls GetShohizeiName for the tax labels, while
' GetShohizeiKbn gathers the master rows the line uses and asks for its tax-class defaults.
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.CSV
Imports Jalnorex.Ixvorio.Framework.Library.DBCommand2
Imports Jalnorex.Ixvorio.Framework.Library.DB
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.Data.CZaiImportShiwakeDenpyoData
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway

Partial Public Class frmZaiSpShiwakeDataImport
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "定数"
#End Region

#Region "メンバー変数定義"

#End Region

#Region "内部メソッドの定義"

    ''' <summary>
    ''' 科目名・補助科目・部門名の取得処理
    ''' </summary>
    ''' <param name="rowImport"></param>
    ''' <param name="rowKariKamoku"></param>
    ''' <param name="rowKashiKamoku"></param>
    ''' <param name="dataKariHojoKamoku"></param>
    ''' <param name="dataKashiHojoKamoku"></param>
    ''' <param name="dataKariBumonInfo"></param>
    ''' <param name="dataKashiBumonInfo"></param>
    ''' <param name="rowKakuninMark"></param>
    ''' <param name="errorImportData"></param>
    ''' <param name="errorShohizeiData"></param>
    ''' <remarks></remarks>
    Private Sub GetShiwakeItemName( _
                ByVal rowImport As Sp.Data.CZaiImportShiwakeDenpyoData.C_ZaiImportShiwakeDenpyoRow _
               , ByRef rowKariKamoku As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow() _
               , ByRef rowKashiKamoku As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow() _
               , ByRef dataKariHojoKamoku As Fw.Data.ZaiHojoKamokuData _
               , ByRef dataKashiHojoKamoku As Fw.Data.ZaiHojoKamokuData _
               , ByRef dataKariBumonInfo As Fw.Data.CmmZaiKomonsakiBumonInfoData _
               , ByRef dataKashiBumonInfo As Fw.Data.CmmZaiKomonsakiBumonInfoData _
               , ByRef rowKakuninMark As Fw.Data.ZaiKakuninMarkData.M_ZaiKakuninMarkRow() _
               , ByVal errorImportData() As String _
               , ByVal errorShohizeiData() As String)


        '科目名の取得
        rowImport.SetKariKamokuNaibuIDNull()
        ' Each lookup first nulls the fields it may fill, so a row that is re-resolved after an
        ' edit never keeps an ID or name from an earlier code that no longer matches. The matched
        ' master rows are also handed back through the ByRef arguments for the caller's use.
        rowImport.SetKariKamokuNameNull()
        ' Index 5 holds the debit account code. An empty code leaves the ID and name null rather
        ' than searching for a blank code.
        If Not errorImportData(5).Equals(String.Empty) Then
            ' The code is passed through ReplaceEsc before it is placed inside the quoted filter
            ' expression. If several rows share the code, only the first is used.
            rowKariKamoku = m_ShiwakeDataImportResultData.ZaiKanjoKamoku.M_ZaiKanjoKamoku.Select(String.Format("KamokuCodeChar = '{0}'", ReplaceEsc(errorImportData(5))))
            If rowKariKamoku.Length > 0 Then
                rowImport.KariKamokuNaibuID = rowKariKamoku(0).KamokuNaibuID
                rowImport.KariKamokuName = rowKariKamoku(0).HyojiName.Trim()
            End If
        End If

        '補助科目名の取得
        rowImport.SetKariHojoNaibuIDNull()
        rowImport.SetKariHojoNameNull()
        ' The sub-account is looked up only after the debit account resolved to a positive ID,
        ' because GetHojoKamokuData is keyed by the account ID together with the sub-account code.
        If rowImport.KariKamokuNaibuID > 0 AndAlso (Not rowImport.KariHojoCode.Equals(String.Empty)) Then
            dataKariHojoKamoku = GetHojoKamokuData(rowImport.KariKamokuNaibuID, rowImport.KariHojoCode)
            If dataKariHojoKamoku.M_ZaiHojoKamoku.Count > 0 Then
                rowImport.KariHojoNaibuID = dataKariHojoKamoku.M_ZaiHojoKamoku(0).HojoNaibuID
                rowImport.KariHojoName = dataKariHojoKamoku.M_ZaiHojoKamoku(0).HyojiName.Trim()
            End If
        End If


        '共通部門管理フラグ取得
        Dim ischekBumonkanrishiyo As Boolean
        With m_ShiwakeDataImportResultData.ZaiBasicInfo.M_ZaiBasicInfo(0)
            ' The result is True when either department management or project management is
            ' switched on. For example, both flags False gives If(...)=0, and CBool(0) is False,
            ' so no department lookups happen for either side.
            ischekBumonkanrishiyo = CBool(If(Not .BumonKanriShiyoKbn AndAlso Not .ProjectKanriShiyoKbn, 0, 1))
        End With
        '部門名の取得
        rowImport.SetKariBumonNaibuIDNull()
        ' Index 7 holds the debit department code. With the flag off, the department ID stays null
        ' even if a code was supplied.
        If ischekBumonkanrishiyo AndAlso (Not errorImportData(7).Equals(String.Empty)) Then
            dataKariBumonInfo = GetBumonData(errorImportData(7))
            If dataKariBumonInfo.M_CmmZaiKomonsakiBumonInfo.Count > 0 Then
                rowImport.KariBumonNaibuID = dataKariBumonInfo.M_CmmZaiKomonsakiBumonInfo(0).BumonNaibuID
            End If
        End If

        '科目名の取得
        rowImport.SetKashiKamokuNaibuIDNull()
        rowImport.SetKashiKamokuNameNull()
        ' The credit side repeats the debit steps using index 9 for the account and index 11 for
        ' the department.
        If Not errorImportData(9).Equals(String.Empty) Then
            rowKashiKamoku = m_ShiwakeDataImportResultData.ZaiKanjoKamoku.M_ZaiKanjoKamoku.Select(String.Format("KamokuCodeChar = '{0}'", ReplaceEsc(errorImportData(9))))
            If rowKashiKamoku.Length > 0 Then
                rowImport.KashiKamokuNaibuID = rowKashiKamoku(0).KamokuNaibuID
                rowImport.KashiKamokuName = rowKashiKamoku(0).HyojiName.Trim()
            End If
        End If

        '補助科目名の取得
        rowImport.SetKashiHojoNaibuIDNull()
        rowImport.SetKashiHojoNameNull()
        If rowImport.KashiKamokuNaibuID > 0 AndAlso Not rowImport.KashiHojoCode.Equals(String.Empty) Then
            dataKashiHojoKamoku = GetHojoKamokuData(rowImport.KashiKamokuNaibuID, rowImport.KashiHojoCode)
            If dataKashiHojoKamoku.M_ZaiHojoKamoku.Count > 0 Then
                rowImport.KashiHojoNaibuID = dataKashiHojoKamoku.M_ZaiHojoKamoku(0).HojoNaibuID
                rowImport.KashiHojoName = dataKashiHojoKamoku.M_ZaiHojoKamoku(0).HyojiName.Trim()
            End If
        End If

        '部門名の取得
        rowImport.SetKashiBumonNaibuIDNull()
        If ischekBumonkanrishiyo AndAlso (Not errorImportData(11).Equals(String.Empty)) Then
            dataKashiBumonInfo = GetBumonData(errorImportData(11))
            If dataKashiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Count > 0 Then
                rowImport.KashiBumonNaibuID = dataKashiBumonInfo.M_CmmZaiKomonsakiBumonInfo(0).BumonNaibuID
            End If
        End If

        '確認マーク名の取得
        rowImport.SetKakuninMarkNaibuIDNull()
        ' The check mark is matched by its name, not by a code, at the column given by
        ' KakuninMarkColumn. Only its ID is stored on the row.
        If Not errorImportData(KakuninMarkColumn).Equals(String.Empty) Then
            rowKakuninMark = m_ShiwakeDataImportResultData.ZaiKakuninMark.M_ZaiKakuninMark.Select(String.Format("KakuninMarkName = '{0}'", ReplaceEsc(errorImportData(KakuninMarkColumn))))
            If rowKakuninMark.Length > 0 Then
                rowImport.KakuninMarkNaibuID = rowKakuninMark(0).KakuninMarkNaibuID
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the combined account-and-department text for each side, then fills the tax-class
    ''' labels. A side whose account name is empty keeps whatever combined text it already had.
    ''' </summary>
    Private Sub SetShiwakeNoData( _
               ByVal rowImport As Sp.Data.CZaiImportShiwakeDenpyoData.C_ZaiImportShiwakeDenpyoRow _
               , ByVal errorImportData() As String _
               , ByVal errorShohizeiData() As String, ByVal isMenzei As Boolean, ByVal denpyoDate As Date)

        If Not rowImport.KariKamokuName.Equals(String.Empty) Then
            If rowImport.KariBumonCode.Equals(String.Empty) Then
                ' With no department code, StringDivide is called with width 16 and only its first
                ' piece is kept.
                rowImport.KariKamokuNameAndBumonCode = StringDivide(rowImport.KariKamokuName, 1, 16)(0)
            Else
                ' When a department code is appended after a space, the account name is cut with
                ' width 12 instead of 16, so the combined text is built from a shorter name piece.
                rowImport.KariKamokuNameAndBumonCode = String.Format("{0} {1}", StringDivide(rowImport.KariKamokuName, 1, 12)(0), rowImport.KariBumonCode)
            End If
        End If

        If Not rowImport.KashiKamokuName.Equals(String.Empty) Then
            If rowImport.KashiBumonCode.Equals(String.Empty) Then
                rowImport.KashiKamokuNameAndBumonCode = StringDivide(rowImport.KashiKamokuName, 1, 16)(0)
            Else
                rowImport.KashiKamokuNameAndBumonCode = String.Format("{0} {1}", StringDivide(rowImport.KashiKamokuName, 1, 12)(0), rowImport.KashiBumonCode)
            End If
        End If
        '消費税区分の表示
        GetShohizeiName(rowImport, errorImportData, errorShohizeiData, isMenzei, denpyoDate)

    End Sub

    ''' <summary>
    ''' Despite their m_ prefix, the three data arguments are caller-supplied tables that this
    ''' function fills with the master rows the line refers to. CallShohizeiKbnDefault then works
    ''' from those rows together with the tax-rate list valid on the slip date.
    ''' </summary>
    Private Function GetShohizeiKbn( _
               ByVal rowImport As Sp.Data.CZaiImportShiwakeDenpyoData.C_ZaiImportShiwakeDenpyoRow _
               , ByVal errorImportData() As String _
               , ByVal errorShohizeiData() As String _
            , ByVal m_KanjoKamokuData As Fw.Data.ZaiKanjoKamokuData _
            , ByVal m_HojoKamokuData As Fw.Data.ZaiHojoKamokuData _
            , ByVal m_BumonInfoData As Fw.Data.CmmZaiKomonsakiBumonInfoData) As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData

        '消費税区分
        Dim greg As String
        Dim bumonRow As Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow()
        Dim hojoRow As Fw.Data.ZaiHojoKamokuData.M_ZaiHojoKamokuRow()

        '借方科目の情報を取得
        Dim kanjokamokuRow As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow() = m_ShiwakeDataImportResultData.ZaiKanjoKamoku.M_ZaiKanjoKamoku.Select(String.Format("KamokuNaibuID = {0}", rowImport.KariKamokuNaibuID))
        ' A debit account ID with no master row adds nothing, and its sub-account is then not
        ' searched either.
        If 0 < kanjokamokuRow.Length Then
            ' ImportRow copies the row into the target table; the source table in the import
            ' result is left unchanged.
            m_KanjoKamokuData.M_ZaiKanjoKamoku.ImportRow(kanjokamokuRow(0))

            '補助科目情報を取得
            If kanjokamokuRow(0).HojoShiyoKbn Then
                hojoRow = m_ShiwakeDataImportResultData.ZaiHojoKamoku.M_ZaiHojoKamoku.Select(String.Format("KamokuNaibuID = {0} AND HojoNaibuID = {1}", rowImport.KariKamokuNaibuID, rowImport.KariHojoNaibuID))
                If 0 < hojoRow.Length Then
                    m_HojoKamokuData.M_ZaiHojoKamoku.ImportRow(hojoRow(0))
                End If
            End If
        End If

        '貸方科目の情報を取得
        kanjokamokuRow = m_ShiwakeDataImportResultData.ZaiKanjoKamoku.M_ZaiKanjoKamoku.Select(String.Format("KamokuNaibuID = {0}", rowImport.KashiKamokuNaibuID))
        If 0 < kanjokamokuRow.Length Then
            ' When both sides use the same account, its row was already imported for the debit
            ' side, so importing it again would put a duplicate row in the table.
            If Not rowImport.KariKamokuNaibuID = rowImport.KashiKamokuNaibuID Then
                m_KanjoKamokuData.M_ZaiKanjoKamoku.ImportRow(kanjokamokuRow(0))
            End If

            '補助科目情報を取得
            If kanjokamokuRow(0).HojoShiyoKbn Then
                ' The credit sub-account is skipped only when both the account and the sub-account
                ' match the debit side. A different sub-account under the same account is still
                ' imported.
                If rowImport.KariKamokuNaibuID <> rowImport.KashiKamokuNaibuID OrElse rowImport.KariHojoNaibuID <> rowImport.KashiHojoNaibuID Then
                    hojoRow = m_ShiwakeDataImportResultData.ZaiHojoKamoku.M_ZaiHojoKamoku.Select(String.Format("KamokuNaibuID = {0} AND HojoNaibuID = {1}", rowImport.KashiKamokuNaibuID, rowImport.KashiHojoNaibuID))
                    If 0 < hojoRow.Length Then
                        m_HojoKamokuData.M_ZaiHojoKamoku.ImportRow(hojoRow(0))
                    End If
                End If
            End If
        End If

        '借方部門情報の取得
        If 0 < rowImport.KariBumonNaibuID Then
            ' A department ID that is zero or negative counts as no department.
            bumonRow = m_ShiwakeDataImportResultData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonNaibuID = {0}", rowImport.KariBumonNaibuID))
            If 0 < bumonRow.Length Then
                m_BumonInfoData.M_CmmZaiKomonsakiBumonInfo.ImportRow(bumonRow(0))
            End If
        End If

        '貸方部門情報の取得
        If 0 < rowImport.KashiBumonNaibuID AndAlso Not rowImport.KariBumonNaibuID = rowImport.KashiBumonNaibuID Then
            ' As with accounts, a credit department equal to the debit one is not imported twice.
            bumonRow = m_ShiwakeDataImportResultData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonNaibuID = {0}", rowImport.KashiBumonNaibuID))
            If 0 < bumonRow.Length Then
                m_BumonInfoData.M_CmmZaiKomonsakiBumonInfo.ImportRow(bumonRow(0))
            End If
        End If

        '全ての枠の表示用消費税区分を取得
        Dim logicGateway As New ZaiFwShohizeiKbnLogicGW
        ' DenpyoDate is expected as eight characters with year, month and day, and is rebuilt with
        ' slashes so that IsDate and CDate can parse it.
        greg = ""
        ' An empty DenpyoDate gives "//", which fails IsDate. A value longer than eight characters
        ' leaves greg empty, which also fails IsDate. Both cases fall through to the fallback date
        ' below.
        If Len(rowImport.DenpyoDate) <= 8 Then
            greg = String.Format("{0}/{1}/{2}", _
                                 MidB(rowImport.DenpyoDate, 1, 4), _
                                 MidB(rowImport.DenpyoDate, 5, 2), _
                                 MidB(rowImport.DenpyoDate, 7, 2))
        End If

            If Not IsDate(greg) Then
                ' The fallback adds one day to ToJigyoNendo, then three months, then subtracts one
                ' day. For a period ending on the 31st, the day after is the 1st of the next
                ' month, and the result is the last day of the third month after the period end.
                greg = DateAdd("d", -1, DateAdd("m", 3, DateAdd("d", 1, UserContext.Komonsaki.ToJigyoNendo))).ToString("yyyy/MM/dd")
            End If

            ' The tax-rate list depends on that date and on the UseBeforeTermNewTax setting from
            ' the first basic-info row.
            Dim zeirituList As Fw.Data.ZaiFwZeiritsuListData() = _
                        logicGateway.GetZeiritsuList(UserContext, _
                                                     m_ZeiritsuData, _
                                                     m_ShiwakeDataImportResultData.ZaiBasicInfo.M_ZaiBasicInfo(0).UseBeforeTermNewTax, _
                                                     CDate(greg))

            '消費税のデフォルトを設定する
            Return CallShohizeiKbnDefault(rowImport, zeirituList, errorImportData, errorShohizeiData, m_KanjoKamokuData, m_HojoKamokuData, m_BumonInfoData)
        
    End Function

    ''' <summary>
    ''' Fills the upper (Jodan) and lower (Gedan) tax labels for the debit and credit sides. The
    ''' debit side uses errorShohizeiData indexes 0, 1 and 2, and the credit side uses 4, 5 and 6.
    ''' The upper label combines the consumption-tax class name and the taxation class. The lower
    ''' label combines the tax rate name and the invoice-class abbreviation.
    ''' </summary>
    Private Sub GetShohizeiName(ByVal rowImport As Sp.Data.CZaiImportShiwakeDenpyoData.C_ZaiImportShiwakeDenpyoRow,
                                ByVal errorImportData() As String,
                                ByVal errorShohizeiData() As String,
                                ByVal isMenzei As Boolean,
                                ByVal denpyodate As Date)
        Dim kbnNameItemRow As Fw.Data.ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()
        Dim shohizeikbnName As String = String.Empty
        Dim kazeikbnName As String = String.Empty
        Dim kazeikbnRow As Fw.Data.ZaiKazeiKbnData.M_ZaiKazeiKbnRow()
        Dim zeirituRow As Fw.Data.ZaiZeiritsuData.M_ZaiZeiritsuRow()
        Dim controlkbn As String = String.Empty

        ' For an exempt business, all four labels are set to empty strings and no master lookups
        ' are made.
        If (isMenzei = True) Then

            rowImport.KariShohizeiKbnNameJodan = String.Empty
            rowImport.KariShohizeiKbnNameGedan = String.Empty
            rowImport.KashiShohizeiKbnNameJodan = String.Empty
            rowImport.KashiShohizeiKbnNameGedan = String.Empty

        Else

            '消費税の名称を取得
            kbnNameItemRow = m_ShiwakeDataImportResultData.ZaiKbnNameInfo.M_ZaiKbnNameInfo.Select(String.Format("KbnNameID = {0} AND KbnNameItemID = '{1}'", 1, errorShohizeiData(0)))
            ' Both names stay empty when no master row matches. The branches below treat an empty
            ' taxation name the same way as the listed one-character names.
            If 0 < kbnNameItemRow.Length Then
                shohizeikbnName = kbnNameItemRow(0).KbnNameItemName2
            End If
            '課税区分の名称を取得
            kazeikbnRow = m_ShiwakeDataImportResultData.ZaiKazeiKbn.M_ZaiKazeiKbn.Select(String.Format("KazeiKbn = {0}", NullReplace.NInt(errorShohizeiData(2))))
            If 0 < kazeikbnRow.Length Then
                kazeikbnName = kazeikbnRow(0).HyojiName2
            End If

            Dim zaiseikyuKbn As ZaiFwSeikyuKbnData

            Dim zaiseikyuKbndata As ReadOnlyCollection(Of Fw.Data.ZaiFwSeikyuKbnData)

            '仕訳帳消費税区分出力区分の判定
            With m_outputStyleData.M_ZaiOutputStyle(0)
                ' Output modes "0" and "2" share one layout and every other mode value uses the
                ' second. In this layout, an empty or "不" class is shown only when
                ' NikkiKazeiKbnFukazeiOutputKbn is set.
                If (.NikkiKazeiKbnOutputKbn = "0") OrElse (.NikkiKazeiKbnOutputKbn = "2") Then
                    If (kazeikbnName.Equals("不")) OrElse (kazeikbnName.Equals(String.Empty)) Then
                        '課税区分の印字フラグの判定
                        If .NikkiKazeiKbnFukazeiOutputKbn Then
                            rowImport.KariShohizeiKbnNameJodan = String.Format("{0}   ", kazeikbnName)
                        Else
                            rowImport.KariShohizeiKbnNameJodan = String.Empty
                        End If
                    ElseIf (kazeikbnName.Equals("輸")) OrElse _
                        (kazeikbnName.Equals("ヒ")) OrElse _
                        (kazeikbnName.Equals("非")) Then
                        rowImport.KariShohizeiKbnNameJodan = String.Format("{0}   ", kazeikbnName)
                    Else
                        ' This branch is reached only when kazeikbnName is non-empty, which
                        ' happens only after a row was found, so kazeikbnRow(0) exists. For
                        ' example, taxation class 5 gives the tax name, a space, then " 5".
                        rowImport.KariShohizeiKbnNameJodan = String.Format("{0} {1}", shohizeikbnName, kazeikbnRow(0).KazeiKbn.ToString.PadLeft(2))
                    End If
                Else
                    If (kazeikbnName.Equals(String.Empty)) OrElse _
                        (kazeikbnName.Equals("不")) OrElse _
                        (kazeikbnName.Equals("輸")) OrElse _
                        (kazeikbnName.Equals("ヒ")) OrElse _
                        (kazeikbnName.Equals("非")) Then
                        ' An empty name may mean no taxation row was found, so the length is
                        ' checked before the class number is padded to five characters.
                        rowImport.KariShohizeiKbnNameJodan = If(0 < kazeikbnRow.Length, kazeikbnRow(0).KazeiKbn.ToString.PadLeft(5), String.Empty)
                    Else
                        rowImport.KariShohizeiKbnNameJodan = String.Format("{0} {1}", shohizeikbnName, kazeikbnRow(0).KazeiKbn.ToString.PadLeft(2))
                    End If
                End If
            End With

            ' The listed one-character classes and an empty class get no rate text.
            If (kazeikbnName.Equals(String.Empty)) OrElse _
                (kazeikbnName.Equals("不")) OrElse _
                (kazeikbnName.Equals("輸")) OrElse _
                (kazeikbnName.Equals("ヒ")) OrElse _
                (kazeikbnName.Equals("非")) Then
                rowImport.KariShohizeiKbnNameGedan = String.Empty
            Else

                ' ReplaceEsc's result is written back into the caller's array, so the caller sees
                ' the changed value afterwards.
                errorShohizeiData(1) = ReplaceEsc(errorShohizeiData(1))
                '税率マスタデータを取得
                zeirituRow = m_ShiwakeDataImportResultData.ZaiZeiritsu.M_ZaiZeiritsu.Select(String.Format("ZeiritsuKbn = '{0}'", errorShohizeiData(1)))
                If 0 < zeirituRow.Length Then


                    ' Rate class "0" sets the lower label to null rather than to an empty string.
                    If (zeirituRow(0).ZeiritsuKbn.Equals("0")) Then
                        rowImport.SetKariShohizeiKbnNameGedanNull()
                    Else
                        '借方の請求書区分を取得
                        zaiseikyuKbndata = seikyuKbnLogicGW.GetSeikyuKbn(UserContext,
                                                     denpyodate,
                                                     True, True)

                        ' The invoice class is matched on both the rate value, compared as a
                        ' string with the rate class, and the row's consumption-tax class.
                        zaiseikyuKbn = zaiseikyuKbndata.FirstOrDefault(Function(x) x.ZeiritsuValue.ToString = zeirituRow(0).ZeiritsuKbn AndAlso x.ShohizeiKbn = rowImport.KariShohizeiKbn)

                        ' A blank ZaiFwSeikyuKbnData is used when nothing matches, so the label
                        ' can still be built without a null check.
                        If zaiseikyuKbn Is Nothing Then
                            zaiseikyuKbn = New ZaiFwSeikyuKbnData
                        End If

                        ' The two Replace calls rewrite the percent part of the rate name, in the
                        ' order shown. The abbreviation is appended unless the control class is
                        ' "0".
                        rowImport.KariShohizeiKbnNameGedan = String.Concat(zeirituRow(0).ZeiritsuName.Replace("0%", "%").Replace(".0%", "%"),
                                            If(zaiseikyuKbn.ControlKbn = "0", "", zaiseikyuKbn.Ryakusho))

                    End If
                End If
            End If

            '貸方
            shohizeikbnName = String.Empty
            ' The names are reset before the credit lookups so that debit values cannot leak into
            ' the credit labels when the credit rows are missing.
            kazeikbnName = String.Empty
            '消費税の名称を取得
            kbnNameItemRow = m_ShiwakeDataImportResultData.ZaiKbnNameInfo.M_ZaiKbnNameInfo.Select(String.Format("KbnNameID = {0} AND KbnNameItemID = '{1}'", 1, errorShohizeiData(4)))
            If 0 < kbnNameItemRow.Length Then
                shohizeikbnName = kbnNameItemRow(0).KbnNameItemName2
            End If
            '課税区分の名称を取得
            kazeikbnRow = m_ShiwakeDataImportResultData.ZaiKazeiKbn.M_ZaiKazeiKbn.Select(String.Format("KazeiKbn = {0}", NullReplace.NInt(errorShohizeiData(6))))
            If 0 < kazeikbnRow.Length Then
                kazeikbnName = kazeikbnRow(0).HyojiName2
            End If

            '仕訳帳消費税区分出力区分の判定
            With m_outputStyleData.M_ZaiOutputStyle(0)
                ' The credit upper label follows the same rules as the debit one, using the credit
                ' names.
                If (.NikkiKazeiKbnOutputKbn = "0") OrElse (.NikkiKazeiKbnOutputKbn = "2") Then
                    If (kazeikbnName.Equals("不")) OrElse (kazeikbnName.Equals(String.Empty)) Then
                        '課税区分の印字フラグの判定
                        If .NikkiKazeiKbnFukazeiOutputKbn Then
                            rowImport.KashiShohizeiKbnNameJodan = String.Format("{0}   ", kazeikbnName)
                        Else
                            rowImport.KashiShohizeiKbnNameJodan = String.Empty
                        End If
                    ElseIf (kazeikbnName.Equals("輸")) OrElse _
                        (kazeikbnName.Equals("ヒ")) OrElse _
                    (kazeikbnName.Equals("非")) Then
                        rowImport.KashiShohizeiKbnNameJodan = String.Format("{0}   ", kazeikbnName)
                    Else
                        rowImport.KashiShohizeiKbnNameJodan = String.Format("{0} {1}", shohizeikbnName, kazeikbnRow(0).KazeiKbn.ToString.PadLeft(2))
                    End If
                Else
                    If (kazeikbnName.Equals(String.Empty)) OrElse _
                        (kazeikbnName.Equals("不")) OrElse _
                        (kazeikbnName.Equals("輸")) OrElse _
                    (kazeikbnName.Equals("ヒ")) OrElse _
                    (kazeikbnName.Equals("非")) Then
                        ' The length check guards the empty-name case in the same way as on the
                        ' debit side.
                        rowImport.KashiShohizeiKbnNameJodan = If(0 < kazeikbnRow.Length, kazeikbnRow(0).KazeiKbn.ToString.PadLeft(5), String.Empty)
                    Else
                        rowImport.KashiShohizeiKbnNameJodan = String.Format("{0} {1}", shohizeikbnName, kazeikbnRow(0).KazeiKbn.ToString.PadLeft(2))
                    End If
                End If
            End With

            ' As on the debit side, the listed classes and an empty class get an empty lower
            ' label.
            If (kazeikbnName.Equals(String.Empty)) OrElse _
                (kazeikbnName.Equals("不")) OrElse _
                (kazeikbnName.Equals("輸")) OrElse _
                (kazeikbnName.Equals("ヒ")) OrElse _
                (kazeikbnName.Equals("非")) Then
                rowImport.KashiShohizeiKbnNameGedan = String.Empty
            Else
                '貸方の消費税税額計算区分の処理
                rowImport.KashiZeiritsuKbn = ReplaceEsc(rowImport.KashiZeiritsuKbn)
                ' The rate master is searched with errorShohizeiData(5). KashiZeiritsuKbn is
                ' escaped on the row just above but is not used for this search.
                zeirituRow = m_ShiwakeDataImportResultData.ZaiZeiritsu.M_ZaiZeiritsu.Select(String.Format("ZeiritsuKbn = '{0}'", ReplaceEsc(errorShohizeiData(5))))
                If 0 < zeirituRow.Length Then


                    ' Rate class "0" sets the credit lower label to null.
                    If (zeirituRow(0).ZeiritsuKbn.Equals("0")) Then
                        rowImport.SetKashiShohizeiKbnNameGedanNull()
                    Else
                        '貸方の請求書区分を取得
                        zaiseikyuKbndata = seikyuKbnLogicGW.GetSeikyuKbn(UserContext,
                                                                 denpyodate,
                                                                 True, True)

                        ' The credit match uses KashiShohizeiKbn, so the same rate can give a
                        ' different abbreviation on each side.
                        zaiseikyuKbn = zaiseikyuKbndata.FirstOrDefault(Function(x) x.ZeiritsuValue.ToString = zeirituRow(0).ZeiritsuKbn AndAlso x.ShohizeiKbn = rowImport.KashiShohizeiKbn)

                        If zaiseikyuKbn Is Nothing Then
                            zaiseikyuKbn = New ZaiFwSeikyuKbnData
                        End If

                        ' Built the same way as the debit lower label, from the rate name and the
                        ' abbreviation unless the control class is "0".
                        rowImport.KashiShohizeiKbnNameGedan = String.Concat(zeirituRow(0).ZeiritsuName.Replace("0%", "%").Replace(".0%", "%"),
                                               If(zaiseikyuKbn.ControlKbn = "0", "", zaiseikyuKbn.Ryakusho))
                    End If
                End If
            End If

        End If

    End Sub

#End Region

End Class
