' Prepares consumption-tax working data held in DataSets. Each general (一般) initialiser gives
' every empty form table of one form generation a single row keyed by the office ID and the
' client's NaibuID, and leaves tables that already hold rows untouched. InitShzBaseData seeds a
' base settings row and picks its form style code from the client's fiscal-year dates.
' SetKazeiKikan later reads that style code to choose which return-form table receives the filing
' category and the taxable or interim period dates. A separate group handles per-month error-check
' status: RegistInitShzErrCheckTsukibetsuJokyo inserts one checked row per period and month,
' UpdateShzErrCheckTsukibetsuJokyo clears the flag for months in a list, and
' EditNotErrorTsukisuList removes one date's month count from such a list.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Linq
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 8%用（一般）のテーブルを作成します。
    ''' </summary>
    ''' <param name="userContext">ユーザ情報</param>
    ''' <param name="ippanData">一般用データセット</param>
    ''' <remarks></remarks>
    Private Sub InitShz8perIppanData(ByVal userContext As UserContextData, ByVal ippanData As DataSet)
        ' One row variable is reused for all four tables; each block assigns a fresh NewRow before
        ' writing to it, so no values carry over from one table to the next.
        Dim row As DataRow

        '****************************************************************************************************
        '** 付表1_1（一般）
        '****************************************************************************************************
        If ippanData.Tables("T_Shz8perFhyo1Ippan").Rows.Count = 0 Then
            ' Runs only when the table is empty, so calling this again on a loaded DataSet never
            ' adds a second default row. NewRow returns a detached row with the table's schema;
            ' the table does not contain it until Rows.Add.
            row = ippanData.Tables("T_Shz8perFhyo1Ippan").NewRow()

            ' Every default row is keyed by the office ID and the client's internal ID from the
            ' user context, and the same pair is written into each of the four tables this method
            ' seeds.
            row("JimushoID") = userContext.JimushoID                                ' 事務所ID              
            row("NaibuID") = userContext.Komonsaki.NaibuID                          ' 内部ID

            ' Every Kbn flag on this sheet starts False; columns not assigned here keep the column
            ' default, which is DBNull unless the schema defines one.
            row("Fhyo1Kingaku1AKbn") = False                                        '②-1AのＡ
            row("Fhyo1Kingaku1BKbn") = False                                        '②-1AのＢ
            row("Fhyo1Kingaku1CKbn") = False                                        '②-1AのＣ
            row("Fhyo1Kingaku2AKbn") = False                                        '②-2AのＡ
            row("Fhyo1Kingaku2BKbn") = False                                        '②-2AのＢ
            row("Fhyo1Kingaku2CKbn") = False                                        '②-2AのＣ
            row("Fhyo1Kingaku3AKbn") = False                                        '②-3AのＡ
            row("Fhyo1Kingaku3BKbn") = False                                        '②-3AのＢ
            row("Fhyo1Kingaku3CKbn") = False                                        '②-3AのＣ
            row("Fhyo1Kingaku4AKbn") = False                                        '②-4AのＡ
            row("Fhyo1Kingaku4BKbn") = False                                        '②-4AのＢ
            row("Fhyo1Kingaku4CKbn") = False                                        '②-4AのＣ
            row("Fhyo1Kingaku11BKbn") = False                                       '②-11BのＢ
            row("Fhyo1Kingaku11CKbn") = False                                       '②-11CのＣ
            row("Fhyo1Kingaku12BKbn") = False                                       '②-12BのＢ
            row("Fhyo1Kingaku12CKbn") = False                                       '②-12BのＣ

            ' Rows.Add attaches the row in the Added state; unlike the defaults set in the later
            ' initialisers, no AcceptChanges follows, so the row stays pending in the DataSet's
            ' change tracking.
            ippanData.Tables("T_Shz8perFhyo1Ippan").Rows.Add(row)
        End If

        '****************************************************************************************************
        '** 付表2_1（一般）
        '****************************************************************************************************
        If ippanData.Tables("T_Shz8perFhyo2Ippan").Rows.Count = 0 Then
            ' Same empty-table guard for the 付表2_1 sheet, with its own set of False flags.
            row = ippanData.Tables("T_Shz8perFhyo2Ippan").NewRow()

            row("JimushoID") = userContext.JimushoID                                ' 事務所ID              
            row("NaibuID") = userContext.Komonsaki.NaibuID                          ' 内部ID

            row("Fhyo2Kingaku1Kbn") = False                                         '0.414を使用する
            row("KazeiUriageRateKbn") = False                                       '課税売上割合
            row("Fhyo2Kingaku8Kbn") = False                                         '課税売上げにかかる税額の合計額
            row("Fhyo2Kingaku9Kbn") = False                                         '課税仕入れにかかる支払対価の額の合計額（税込）
            row("Fhyo2Kingaku20Kbn") = False                                        '　簡易課税による控除対象仕入税額
            row("Fhyo2Kingaku21Kbn") = False                                        '　　差引税額

            ippanData.Tables("T_Shz8perFhyo2Ippan").Rows.Add(row)
        End If

        '****************************************************************************************************
        '** 付表2_2（一般）
        '****************************************************************************************************
        If ippanData.Tables("T_Shz8perFhyo2_2Ippan").Rows.Count = 0 Then
            ' Same empty-table guard for the 付表2_2 sheet.
            row = ippanData.Tables("T_Shz8perFhyo2_2Ippan").NewRow()

            row("JimushoID") = userContext.JimushoID                                ' 事務所ID              
            row("NaibuID") = userContext.Komonsaki.NaibuID                          ' 内部ID

            row("Fhyo2_2Kingaku1AKbn") = False                                      '③-1のＡ
            row("Fhyo2_2Kingaku1BKbn") = False                                      '③-1のＢ
            row("Fhyo2_2Kingaku1CKbn") = False                                      '③-1のＣ
            row("KazeiUriageRateKbn") = False                                       '課税売上割合
            row("Fhyo2_2Kingaku8AKbn") = False                                      '③-2のＡ
            row("Fhyo2_2Kingaku8BKbn") = False                                      '③-2のＢ
            row("Fhyo2_2Kingaku8CKbn") = False                                      '③-2のＣ
            row("Fhyo2_2Kingaku9AKbn") = False                                      '③-3のＡ
            row("Fhyo2_2Kingaku9BKbn") = False                                      '③-3のＢ
            row("Fhyo2_2Kingaku9CKbn") = False                                      '③-3のＣ
            row("Fhyo2_2Kingaku20AKbn") = False                                     '③-4のＡ
            row("Fhyo2_2Kingaku20BKbn") = False                                     '③-4のＢ
            row("Fhyo2_2Kingaku20CKbn") = False                                     '③-4のＣ
            row("Fhyo2_2Kingaku21AKbn") = False                                     '③-5のＡ
            row("Fhyo2_2Kingaku21BKbn") = False                                     '③-5のＢ
            row("Fhyo2_2Kingaku21CKbn") = False                                     '③-5のＣ

            ippanData.Tables("T_Shz8perFhyo2_2Ippan").Rows.Add(row)
        End If

        '****************************************************************************************************
        '** 申告書(一般)　T_Shz8perShinkokushoIppan
        '****************************************************************************************************

        If ippanData.Tables("T_Shz8perShinkokushoIppan").Rows.Count = 0 Then
            ' The return form gets the same key columns as the attached sheets, so all four rows
            ' refer to the same office and client.
            row = ippanData.Tables("T_Shz8perShinkokushoIppan").NewRow()

            row("JimushoID") = userContext.JimushoID                                ' 事務所ID              
            row("NaibuID") = userContext.Komonsaki.NaibuID                          ' 内部ID

            ' ShinkokushoSofuKbn is the only flag in this method that defaults to True, and
            ' ShinkokushoKbn is stored as the string "1" rather than as a Boolean.
            row("ShinkokushoSofuKbn") = True                                    '申告書を送付する
            row("ZeimuShochoNameKbn") = False                                   '税務署名
            row("NozeichiAddressKbn") = False                                   '納税地
            row("NozeichiTelKbn") = False                                       '納税地電話番号
            row("YagoFuriganaKbn") = False                                      '屋号_フリガナ
            row("YagoKbn") = False                                              '屋号_名称
            row("DaihyoshaFuriganaKbn") = False                                 '代表者_フリガナ
            row("DaihyoshaNameKbn") = False                                     '代表者_名称
            row("KeiriTantoshaNameKbn") = False                                 '経理責任者名
            row("ShinkokushoKbn") = "1"                                         '申告区分
            row("IppanKingaku1Kbn") = False                                     '③課税標準額                                        
            row("IppanKingaku2Kbn") = False                                     '④消費税額                                         
            row("IppanKingaku3Kbn") = False                                     '⑤控除過大調整税額                                     
            row("IppanKingaku4Kbn") = False                                     '控除税額小計
            row("IppanKingaku5Kbn") = False                                     '控除可能税額
            row("IppanKingaku6Kbn") = False                                     '⑥控除不足還付税額
            row("IppanKingaku15Kbn") = False                                    '⑦差引税額
            row("IppanKingaku16Kbn") = False                                    '⑯中間納付税額                                       
            row("IppanKingaku17Kbn") = False                                    '⑮納付税額
            row("IppanKingaku18Kbn") = False                                    '中間納付還付税額
            ' Each special-rule pair (…Yuko / …Muko) starts with both columns False, so a fresh
            ' row has neither choice selected.
            row("KappuKijunYuko") = False                                       '　　　割賦基準による納税額の計算の特例適用
            row("KappuKijunMuko") = False                                       '規定する延納届出書を提出し、かつ、その規定により納付する税額の計算の特例
            row("NobebaraiKijunYuko") = False                                   '　延払基準による納税額の計算の特例適用
            row("NobebaraiKijunMuko") = False                                   '無効
            row("KojiShinkoKijunYuko") = False                                  '　工事進行基準による納付税額の計算の特例適用
            row("KojiShinkoKijunMuko") = False                                  '無効
            row("GenkinShugiYuko") = False                                      '　現金主義による納付税額の計算の特例適用
            row("GenkinShugiMuko") = False                                      '無効
            row("TokureiYuko") = False                                          '　２か月以内の期間ごとに納付する場合の納付税額の計算の特例適用
            row("TokureiMuko") = False                                          '無効
            row("KazeiHyojun3PKingakuKbn") = False                              '④のうち、課税標準額に対する消費税額(3%分)
            row("KazeiHyojun4PKingakuKbn") = False                              '④のうち、課税標準額に対する消費税額(4%分)
            row("KazeiHyojun6_3PKingakuKbn") = False                            '④のうち、課税標準額に対する消費税額(6.3%分)
            row("Shohizei3PKingakuKbn") = False                                 '⑤のうち、消費税額(3%分)
            row("Shohizei4PKingakuKbn") = False                                 '⑤のうち、消費税額(4%分)
            row("Shohizei6_3PKingakuKbn") = False                               '⑤のうち、消費税額(6.3%分)
            row("ChihoShohizei4PKingakuKbn") = False                            '⑥のうち、地方消費税額(4%分)
            row("ChihoShohizei6_3PKingakuKbn") = False                          '⑥のうち、地方消費税額(6.3%分)
            row("ChihoShohizeiBlankKingaku") = False                            '⑥のうち、控除対象仕入れ(空欄)
            row("ShitenNameKbn") = False                                        '支店等名称
            row("KozaBangoKbn") = False                                         '口座番号

            ' This row is also added without AcceptChanges, like the other three tables.
            ippanData.Tables("T_Shz8perShinkokushoIppan").Rows.Add(row)
        End If
    End Sub

    ''' <summary>
    ''' 消費税V27.2版一般用データテーブルを作成します
    ''' </summary>
    ''' <param name="userContext">ユーザ情報</param>
    ''' <param name="ippanData">一般用データセット</param>
    ''' <remarks></remarks>
    Private Sub InitShzV272IppanData(ByVal userContext As UserContextData, _
                                     ByVal ippanData As DataSet)
        ' The key values are read once and passed to AddNewRow for each table. Apart from the
        ' return-form defaults set below, this method leaves the new rows' column values to
        ' AddNewRow.
        Dim jimushoId As String = userContext.JimushoID
        Dim naibuId As Integer = userContext.Komonsaki.NaibuID

        '****************************************************************************************************
        '** 付表1_1（一般）
        '****************************************************************************************************
        If ippanData.Tables(TableNameShzV272Fhyo1Ippan).Rows.Count = 0 Then
            'データセットに新しい行を追加する
            AddNewRow(ippanData, TableNameShzV272Fhyo1Ippan, jimushoId, naibuId)
        End If

        '****************************************************************************************************
        '** 付表2_1（一般）
        '****************************************************************************************************
        If ippanData.Tables(TableNameShzV272Fhyo2Ippan).Rows.Count = 0 Then
            'データセットに新しい行を追加する
            AddNewRow(ippanData, TableNameShzV272Fhyo2Ippan, jimushoId, naibuId)
        End If

        '****************************************************************************************************
        '** 付表2_2（一般）
        '****************************************************************************************************
        If ippanData.Tables(TableNameShzV272Fhyo2_2Ippan).Rows.Count = 0 Then
            'データセットに新しい行を追加する
            AddNewRow(ippanData, TableNameShzV272Fhyo2_2Ippan, jimushoId, naibuId)
        End If

        '****************************************************************************************************
        '** 特定課税仕入明細（一般）テーブル
        '****************************************************************************************************
        If ippanData.Tables(TableNameShzV272TokuKazeiShiire).Rows.Count = 0 Then
            'データセットに新しい行を追加する
            AddNewRow(ippanData, TableNameShzV272TokuKazeiShiire, jimushoId, naibuId)
        End If

        '****************************************************************************************************
        '** 申告書(一般)　
        '****************************************************************************************************
        If ippanData.Tables(TableNameShzV272ShinkokushoIppan).Rows.Count = 0 Then
            'データセットに新しい行を追加する
            AddNewRow(ippanData, TableNameShzV272ShinkokushoIppan, jimushoId, naibuId)

            ' The table was empty before AddNewRow was called, so Rows(0) is taken as the row just
            ' added. This is the only table in the method that receives explicit defaults.
            Dim shzIppanFHyo9Row As DataRow = _
                                    ippanData.Tables(TableNameShzV272ShinkokushoIppan).Rows(0)
            'デフォルト値設定
            shzIppanFHyo9Row("ShinkokushoSofuKbn") = True               ' 申告書を送付する
            ' NozeichiAddressInyoMotoKbn, ShinkokushoKbn and KoujoZeigakuCalc are stored as
            ' strings. The 10%, VR030 and VR051 initialisers repeat the same four defaults.
            shzIppanFHyo9Row("NozeichiAddressInyoMotoKbn") = "0"        '住所(法人は印鑑証明書)
            shzIppanFHyo9Row("ShinkokushoKbn") = "1"                    ' 申告区分
            shzIppanFHyo9Row("KoujoZeigakuCalc") = "3"                  ' 控除税額小計                    
            ' AcceptChanges on the row marks it Unchanged, so neither the new row nor these
            ' defaults are reported by GetChanges as pending additions.
            shzIppanFHyo9Row.AcceptChanges()

        End If
    End Sub

    ''' <summary>
    ''' 「消費税10％新用一般用の申告ワークテーブル」
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="ippanData">一般用データセット</param>
    ''' <remarks></remarks>
    Private Sub InitShz10PerIppanData(ByVal userContext As UserContextData, _
                                    ByVal ippanData As DataSet)
        ' Table names come from ZaiShHonsokuCalcData.Get10PerTableNames. Each name must exist in
        ' ippanData, because Tables(name) returns Nothing for an unknown name and reading Rows
        ' would then throw.
        Dim shz10PerTableNames() As String
        Dim jimushoId As String = userContext.JimushoID
        Dim naibuId As Integer = userContext.Komonsaki.NaibuID

        shz10PerTableNames = ZaiShHonsokuCalcData.Get10PerTableNames()
        For Each shz10PerTableName As String In shz10PerTableNames

            ' Only empty tables are seeded. A table that already holds data is skipped, and the
            ' rest of the list is still processed.
            If ippanData.Tables(shz10PerTableName).Rows.Count = 0 Then

                'データセットに新しい行を追加する
                AddNewRow(ippanData, shz10PerTableName, jimushoId, naibuId)

                'デフォルトで{申告書を送付する}にする
                If "T_Shz10PerShinkokushoIppan".Equals(shz10PerTableName) Then
                    ' String.Equals compares ordinally and is case-sensitive, so only the exact
                    ' name T_Shz10PerShinkokushoIppan receives the return-form defaults. Rows(0)
                    ' is the new row because the table was empty.
                    Dim shz10PerFHyo9Row As DataRow = ippanData.Tables(shz10PerTableName).Rows(0)

                    shz10PerFHyo9Row("ShinkokushoSofuKbn") = True               ' 申告書を送付する
                    shz10PerFHyo9Row("NozeichiAddressInyoMotoKbn") = "0"        '住所(法人は印鑑証明書)
                    shz10PerFHyo9Row("ShinkokushoKbn") = "1"                    ' 申告区分
                    shz10PerFHyo9Row("KoujoZeigakuCalc") = "3"                  ' 控除税額小計   
                    ' Committing the row keeps the default values from being treated as pending
                    ' edits, as in InitShzV272IppanData.
                    shz10PerFHyo9Row.AcceptChanges()
                    shz10PerFHyo9Row = Nothing

                End If

            End If

        Next
    End Sub

    ''' <summary>
    ''' 消費税VR030一般用データテーブルを作成します
    ''' </summary>
    ''' <param name="zaimuUserContext">財務ユーザー情報</param>
    ''' <param name="ippanData">一般用データセット</param>
    ''' <remarks></remarks>
    Private Sub AddNewRowShohizeiIppanVR030Tables(ByVal zaimuUserContext As UserContextData, _
                                    ByVal ippanData As DataSet)

        ' Follows the same pattern as InitShz10PerIppanData, but the list of tables comes from
        ' GetVR030TableNames.
        Dim shzVR030TableNames() As String
        Dim jimushoId As String = zaimuUserContext.JimushoID
        Dim naibuId As Integer = zaimuUserContext.Komonsaki.NaibuID

        shzVR030TableNames = ZaiShHonsokuCalcData.GetVR030TableNames()
        For Each shzx As String In shzVR030TableNames

            ' Tables that already have rows are skipped, so repeated calls only fill gaps.
            If ippanData.Tables(shzx).Rows.Count = 0 Then

                'データセットに新しい行を追加する
                AddNewRow(ippanData, shzx, jimushoId, naibuId)

                'デフォルトで{申告書を送付する}にする
                If "T_Shz10PerShinkokushoIppan".Equals(shzx) Then
                    ' The defaults are tied to the name T_Shz10PerShinkokushoIppan, so they are
                    ' applied only when that name is in the VR030 list. Every other table gets
                    ' just the row from AddNewRow.
                    Dim shz10PerFHyo9Row As DataRow = ippanData.Tables(shzx).Rows(0)

                    shz10PerFHyo9Row("ShinkokushoSofuKbn") = True               ' 申告書を送付する
                    shz10PerFHyo9Row("NozeichiAddressInyoMotoKbn") = "0"        '住所(法人は印鑑証明書)
                    shz10PerFHyo9Row("ShinkokushoKbn") = "1"                    ' 申告区分
                    shz10PerFHyo9Row("KoujoZeigakuCalc") = "3"                  ' 控除税額小計   
                    shz10PerFHyo9Row.AcceptChanges()
                    shz10PerFHyo9Row = Nothing

                End If

            End If

        Next
    End Sub


    ''' <summary>
    ''' 消費税VR51一般用データテーブルを作成します
    ''' </summary>
    ''' <param name="zaimuUserContext">財務ユーザー情報</param>
    ''' <param name="ippanData">一般用データセット</param>
    ''' <remarks></remarks>
    Private Sub AddNewRowShohizeiIppanVR051Tables(ByVal zaimuUserContext As UserContextData, _
                                    ByVal ippanData As DataSet)

        ' Follows the same pattern for the VR051 table set. Here the return-form table that gets
        ' defaults is T_ShzVR051ShinkokushoIppan.
        Dim shzVR051TableNames() As String
        Dim jimushoId As String = zaimuUserContext.JimushoID
        Dim naibuId As Integer = zaimuUserContext.Komonsaki.NaibuID

        shzVR051TableNames = ZaiShHonsokuCalcData.GetVR051TableNames()
        For Each shzx As String In shzVR051TableNames

            ' An empty-table guard, as in the other initialisers.
            If ippanData.Tables(shzx).Rows.Count = 0 Then

                'データセットに新しい行を追加する
                AddNewRow(ippanData, shzx, jimushoId, naibuId)

                'デフォルトで{申告書を送付する}にする
                If "T_ShzVR051ShinkokushoIppan".Equals(shzx) Then
                    ' Rows(0) is the row AddNewRow just added to the previously empty table, and
                    ' the four defaults are then committed with AcceptChanges.
                    Dim shz10PerFHyo9Row As DataRow = ippanData.Tables(shzx).Rows(0)

                    shz10PerFHyo9Row("ShinkokushoSofuKbn") = True               ' 申告書を送付する
                    shz10PerFHyo9Row("NozeichiAddressInyoMotoKbn") = "0"        '住所(法人は印鑑証明書)
                    shz10PerFHyo9Row("ShinkokushoKbn") = "1"                    ' 申告区分
                    shz10PerFHyo9Row("KoujoZeigakuCalc") = "3"                  ' 控除税額小計   
                    shz10PerFHyo9Row.AcceptChanges()
                    shz10PerFHyo9Row = Nothing

                End If

            End If

        Next
    End Sub

    ''' <summary>
    ''' T_ｼｮｳﾋｾﾞｲベーステーブルを初期化します。
    ''' </summary>
    ''' <param name="targetTable">初期化対象テーブル</param>
    ''' <param name="shohizeiUserContext">消費税ユーザー情報</param>
    ''' <remarks></remarks>
    Private Sub InitShzBaseData(ByVal targetTable As DataTable, ByVal shohizeiUserContext As UserContextData)
        Dim newRow As DataRow
        Dim kazeiKi As String
        Dim fromKikan As DateTime
        Dim toKikan As DateTime

        ' The base settings table is seeded only when it is empty, so an existing
        ' ShinkokushoYoshikiKbn choice is never overwritten by the date rules below.
        If targetTable.Rows.Count = 0 Then

            fromKikan = shohizeiUserContext.Komonsaki.FromJigyoNendo
            toKikan = shohizeiUserContext.Komonsaki.ToJigyoNendo
            ' The form style code is chosen from the fiscal-year dates, and the first match wins.
            ' An end on or before 2014/03/31 gives "0". A start by 2015/03/31 with an end by
            ' 2015/09/30 gives "1". The next case gives "2". An end by 2019/09/30 gives "3", and
            ' anything later gives "4".
            If toKikan <= DateValue("2014/03/31") Then
                kazeiKi = "0"
            ElseIf fromKikan <= DateValue("2015/03/31") AndAlso toKikan <= DateValue("2015/09/30") Then
                kazeiKi = "1"
            ElseIf fromKikan <= DateValue("2015/04/01") AndAlso toKikan <= DateValue("2015/09/30") Then
                kazeiKi = "2"
            ElseIf toKikan <= DateValue("2019/09/30") Then
                kazeiKi = "3"
            Else
                kazeiKi = "4"
            End If

            ' Only ShinkokushoYoshikiKbn depends on the dates; the refund, attachment-style,
            ' message and bulk-input settings always get the same fixed defaults.
            newRow = targetTable.NewRow()
            newRow("JimushoID") = shohizeiUserContext.JimushoID
            newRow("NaibuID") = shohizeiUserContext.Komonsaki.NaibuID

            newRow("KanpuYoshikiKbn") = "1"     '還付申告書用
            newRow("ShinkokushoYoshikiKbn") = kazeiKi     '申告書様式
            newRow("FuhyoYoshikiKbn") = "1"     '付表様式
            newRow("YoshikiMessageKbn") = True      '様式選択ﾒｯｾｰｼﾞ表示
            newRow("TokuKazeiShiireKbn") = False     '特定課税仕入一括入力
            targetTable.Rows.Add(newRow)
            ' AcceptChanges on the whole table commits the new row, so it is no longer reported as
            ' Added by change tracking.
            targetTable.AcceptChanges()
        End If
    End Sub

    ''' <summary>
    ''' 入力年月の選択範囲を入力年月入力開始期間を除く年月に変換する
    ''' </summary>
    ''' <param name="usercontext">ユーザー情報</param>
    ''' <param name="notErrTsukisu">後の期間</param>
    ''' <param name="denpyoDate">ワークテーブルの入力日付</param>
    ''' <param name="shiwakeInputKaishiTsuki">入力年月の選択開始月</param>
    ''' <returns>後の期間に選択可能な入力年月</returns>
    ''' <remarks></remarks>
    Private Function EditNotErrorTsukisuList(ByVal usercontext As UserContextData, ByVal notErrTsukisu As ArrayList, ByVal denpyoDate As DateTime, ByVal shiwakeInputKaishiTsuki As Integer, ByVal kessanKbn As String) As ArrayList
        Dim tsukiData As Integer
        Dim tsukisuCalcLogic As New ZaiFwTsukisuCalcLogic()
        ' ZaiFwTsukisuCalcLogic converts the posting date into a month count relative to the input
        ' start month. That count is then removed from the list.
        tsukiData = tsukisuCalcLogic.ConvertNengetsuToTsukisuDBLess(usercontext, denpyoDate, shiwakeInputKaishiTsuki)

        '決算の場合、月数が12のときは決算月の月数を設定する
        If tsukiData = 12 AndAlso kessanKbn.Equals("2") Then '決算
            ' When kessanKbn is "2", a count of 12 is replaced by KessanTsuki, so the settlement
            ' entry is removed rather than month 12. Because AndAlso short-circuits, kessanKbn is
            ' only read when the count is 12; a Nothing kessanKbn then throws.
            tsukiData = KessanTsuki
        End If

        '該当する月数をリストの中から除く
        For i As Integer = notErrTsukisu.Count - 1 To 0 Step -1
            ' Walking backwards keeps the remaining indices valid after RemoveAt, so every
            ' occurrence is removed, not just the first. Each element must convert to Integer.
            ' Example: the list {1,3,3,5} with count 3 becomes {1,5}.
            If tsukiData = CType(notErrTsukisu(i), Integer) Then
                notErrTsukisu.RemoveAt(i)
            End If
        Next

        tsukisuCalcLogic = Nothing

        ' The caller's ArrayList is changed in place and the same instance is returned. An empty
        ' list, or a count that is not in the list, comes back unchanged.
        Return notErrTsukisu
    End Function

    ''' <summary>
    ''' 月別処理状況テーブルを初期化する
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <returns>月別処理状況テーブル</returns>
    ''' <remarks></remarks>
    Private Function RegistInitShzErrCheckTsukibetsuJokyo(ByVal userContext As UserContextData) As ZaiShzErrCheckTsukibetsuJokyoData
        Dim dac As ZaiShzErrCheckTsukibetsuJokyoDac
        Dim shzErrCheckTsukibetsuJokyoData As New ZaiShzErrCheckTsukibetsuJokyoData()
        Dim newRow As ZaiShzErrCheckTsukibetsuJokyoData.M_ZaiShzErrCheckTsukibetsuJokyoRow

        ' Period 0 (KiKbn "0") gets status rows for months 1 to 3 only. Every row starts with
        ' CheckUmu True until UpdateShzErrCheckTsukibetsuJokyo clears it for listed months.
        For i As Integer = 1 To 3
            newRow = shzErrCheckTsukibetsuJokyoData.M_ZaiShzErrCheckTsukibetsuJokyo.NewM_ZaiShzErrCheckTsukibetsuJokyoRow()

            newRow.JimushoID = userContext.JimushoID
            newRow.NaibuID = userContext.Komonsaki.NaibuID
            ' CType(CInt(0), String) yields "0". KiKbn is a string column, which is why
            ' UpdateShzErrCheckTsukibetsuJokyo converts it back to Integer when comparing.
            newRow.KiKbn = CType(CInt(0), String)
            newRow.Tsukisu = i
            newRow.CheckUmu = True

            shzErrCheckTsukibetsuJokyoData.M_ZaiShzErrCheckTsukibetsuJokyo.AddM_ZaiShzErrCheckTsukibetsuJokyoRow(newRow)
        Next

        ' Period 1 gets one row per month from 1 to KessanTsuki, so the table holds 3 +
        ' KessanTsuki rows in total.
        For i As Integer = 1 To KessanTsuki
            newRow = shzErrCheckTsukibetsuJokyoData.M_ZaiShzErrCheckTsukibetsuJokyo.NewM_ZaiShzErrCheckTsukibetsuJokyoRow()

            newRow.JimushoID = userContext.JimushoID
            newRow.NaibuID = userContext.Komonsaki.NaibuID
            newRow.KiKbn = CType(CInt(1), String)
            newRow.Tsukisu = i
            newRow.CheckUmu = True

            shzErrCheckTsukibetsuJokyoData.M_ZaiShzErrCheckTsukibetsuJokyo.AddM_ZaiShzErrCheckTsukibetsuJokyoRow(newRow)
        Next

        dac = New ZaiShzErrCheckTsukibetsuJokyoDac()
        ' All rows are inserted in one call under the current user's ID, and the same in-memory
        ' DataSet is then returned to the caller.
        dac.InsertInfo(shzErrCheckTsukibetsuJokyoData, Nothing, Nothing, 0, userContext.User.UserID)
        dac = Nothing

        Return shzErrCheckTsukibetsuJokyoData
    End Function

    ''' <summary>
    ''' 月別処理状況テーブルを更新する
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="shzErrCheckTsukibetsuJokyo">月別処理状況テーブル</param>
    ''' <param name="NotErrTsukisuList">エラーチェックを行わない月数一覧</param>
    ''' <remarks></remarks>
    Private Sub UpdateShzErrCheckTsukibetsuJokyo(ByVal userContext As UserContextData, ByVal shzErrCheckTsukibetsuJokyo As ZaiShzErrCheckTsukibetsuJokyoData, ByVal NotErrTsukisuList As ArrayList, ByVal kiKbn As Integer)
        Dim dac As ZaiShzErrCheckTsukibetsuJokyoDac

        ' Each row is compared with every listed month, and a row is switched off only when both
        ' its month and its period match. Example: the list {3,5} with kiKbn 1 clears the period-1
        ' rows for months 3 and 5, while the period-0 row for month 3 stays True.
        For Each shzErrCheckTsukibetsuJokyoRow As ZaiShzErrCheckTsukibetsuJokyoData.M_ZaiShzErrCheckTsukibetsuJokyoRow In shzErrCheckTsukibetsuJokyo.M_ZaiShzErrCheckTsukibetsuJokyo.Rows
            For Each notErrTsukisu As Integer In NotErrTsukisuList
                If shzErrCheckTsukibetsuJokyoRow.Tsukisu = notErrTsukisu _
                        AndAlso CType(shzErrCheckTsukibetsuJokyoRow.KiKbn, Integer) = kiKbn Then
                    ' Flags are only ever cleared here, never set back to True, so months that are
                    ' not in the list keep whatever value they already have.
                    shzErrCheckTsukibetsuJokyoRow.CheckUmu = False
                End If
            Next
        Next

        dac = New ZaiShzErrCheckTsukibetsuJokyoDac()
        ' The whole DataSet is passed to UpdateInfo, including the rows this loop did not change.
        dac.UpdateInfo(shzErrCheckTsukibetsuJokyo, Nothing, Nothing, 0, userContext.User.UserID)
        dac = Nothing
    End Sub

    ''' <summary>
    ''' 申告区分に合わせて課税期間を設定する
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="isHonsoku">本則課税か</param>
    ''' <param name="shzTableData">Shzのデータ</param>
    ''' <param name="shinkokushoKbn">申告書区分</param>
    ''' <param name="fromMonth">開始月</param>
    ''' <param name="toMonth">終了月</param>
    ''' <returns>更新後のデータセット</returns>
    ''' <remarks></remarks>
    Private Function SetKazeiKikan(ByVal userContext As UserContextData, ByVal isHonsoku As Boolean, ByVal shzTableData As DataSet, _
                                   ByVal shinkokushoKbn As Integer, ByVal fromMonth As Integer, ByVal toMonth As Integer) As DataSet
        Dim shzTableName As String
        Dim shinkokushoTable As DataTable
        Dim shinkokushoIppanRow As DataRow
        Dim tsukiData As CZaiTsukisuData
        Dim tsukisuCalcLogic As ZaiFwTsukisuCalcLogic
        Dim shoriKi As Integer
        Dim searchFromTsukiRow() As CZaiTsukisuData.C_ZaiTsukisuRow
        Dim searchToTsukiRow() As CZaiTsukisuData.C_ZaiTsukisuRow

        ' The form style is read from the first row of the base table, so that row must exist. The
        ' value goes through NullReplace.NStr before the string comparisons below.
        Dim YoshikiKbn As String = NullReplace.NStr(shzTableData.Tables(TableNameShzBase).Rows(0)("ShinkokushoYoshikiKbn"))

        ' The style code selects which return-form table, general or simplified, receives the
        ' period. "0" selects the transitional tables, "1" and "2" the 8% general table, and "3"
        ' the V27.2 general table. "4" and "5" select the 10% tables, and any other value selects
        ' the VR051 tables.
        If YoshikiKbn.Equals("0") Then '--経過措置
            If isHonsoku Then
                shzTableName = "T_ShzShinkokushoIppan"
            Else
                shzTableName = "T_ShzShinkokushoKani"
            End If

        ElseIf YoshikiKbn.Equals("1") Then
            If isHonsoku Then
                shzTableName = "T_Shz8perShinkokushoIppan"
            Else
                shzTableName = TableNameShz8perShinkokushoKanni
            End If

        ElseIf YoshikiKbn.Equals("2") Then
            If isHonsoku Then
                shzTableName = "T_Shz8perShinkokushoIppan"
            Else
                shzTableName = TableNameShz6ShuShinkokushoKanni
            End If

        ElseIf YoshikiKbn.Equals("3") Then
            If isHonsoku Then
                shzTableName = TableNameShzV272ShinkokushoIppan
            Else
                shzTableName = TableNameShz6ShuShinkokushoKanni
            End If
        ElseIf YoshikiKbn.Equals("4") OrElse YoshikiKbn.Equals("5") Then
            If isHonsoku Then
                shzTableName = "T_Shz10PerShinkokushoIppan"
            Else
                shzTableName = "T_Shz10PerShinkokushoKani"
            End If
        Else
            If isHonsoku Then
                shzTableName = "T_ShzVR051ShinkokushoIppan"
            Else
                shzTableName = "T_ShzVR051ShinkokushoKani"
            End If
        End If


        ' The chosen table must exist in shzTableData and hold at least one row, since Rows(0) is
        ' used directly.
        shinkokushoTable = shzTableData.Tables(shzTableName)
        shinkokushoIppanRow = shinkokushoTable.Rows(0)

        ' A value of -1 leaves the stored filing category unchanged. Any other value is written
        ' into ShinkokushoKbn before the period is set.
        If shinkokushoKbn <> -1 Then
            shinkokushoIppanRow("ShinkokushoKbn") = shinkokushoKbn
        End If

        '期数をセットする
        shoriKi = 1
        tsukisuCalcLogic = New ZaiFwTsukisuCalcLogic
        tsukiData = New CZaiTsukisuData
        ' Month information is always fetched for period 1, and both Select filters match on that
        ' period and on the requested month numbers.
        tsukiData = tsukisuCalcLogic.GetTsukiInfo(userContext, shoriKi)

        ' Select returns an empty array when no month row matches. In that case the date column
        ' that the lookup would have filled keeps its previous value.
        searchFromTsukiRow = CType(tsukiData.C_ZaiTsukisu.Select(String.Format("Kikbn={0} and Tsuki={1}", shoriKi, fromMonth)), CZaiTsukisuData.C_ZaiTsukisuRow())
        searchToTsukiRow = CType(tsukiData.C_ZaiTsukisu.Select(String.Format("Kikbn={0} and Tsuki={1}", shoriKi, toMonth)), CZaiTsukisuData.C_ZaiTsukisuRow())

        ' For categories 2 and 4, the taxable period is the whole fiscal year and the selected
        ' months fill the interim period instead. Example: months 1 to 6 run from month 1's
        ' NKikanFrom to month 6's NKikanTo. A shinkokushoKbn of -1 never matches here and goes to
        ' the other branch.
        If shinkokushoKbn = 2 OrElse shinkokushoKbn = 4 Then
            shinkokushoIppanRow("FromKazeiKikan") = userContext.Komonsaki.FromJigyoNendo
            shinkokushoIppanRow("ToKazeiKikan") = userContext.Komonsaki.ToJigyoNendo
            If searchFromTsukiRow IsNot Nothing AndAlso searchFromTsukiRow.Length <> 0 Then
                shinkokushoIppanRow("FromChukanShinkokuKikan") = searchFromTsukiRow(0).NKikanFrom
            End If
            If searchToTsukiRow IsNot Nothing AndAlso searchToTsukiRow.Length <> 0 Then
                shinkokushoIppanRow("ToChukanShinkokuKikan") = searchToTsukiRow(0).NKikanTo
            End If

        Else
            ' Choosing the settlement month as both ends gives the full fiscal year. Any other
            ' range uses the month rows' dates. Example: months 4 to 6 set FromKazeiKikan to month
            ' 4's NKikanFrom and ToKazeiKikan to month 6's NKikanTo.
            If fromMonth = KessanTsuki AndAlso toMonth = KessanTsuki Then
                shinkokushoIppanRow("FromKazeiKikan") = userContext.Komonsaki.FromJigyoNendo
                shinkokushoIppanRow("ToKazeiKikan") = userContext.Komonsaki.ToJigyoNendo
            Else
                If searchFromTsukiRow IsNot Nothing AndAlso searchFromTsukiRow.Length <> 0 Then
                    shinkokushoIppanRow("FromKazeiKikan") = searchFromTsukiRow(0).NKikanFrom
                End If
                If searchToTsukiRow IsNot Nothing AndAlso searchToTsukiRow.Length <> 0 Then
                    shinkokushoIppanRow("ToKazeiKikan") = searchToTsukiRow(0).NKikanTo
                End If
            End If
        End If
        '月数データを破棄する
        tsukiData.Dispose()

        shinkokushoIppanRow = Nothing

        'データセットを返す
        Return shzTableData
    End Function

End Class
