' Builds the data for a preview of how accounting items in the CSV financial statements map to
' e-Tax accounts. MakeMappingPreviewData fills the report header with the client name and the
' fiscal period in Japanese era form. It then calls SetMappingPreviewData once for each visible
' statement tab, and each call appends its rows to one shared output table. Rows end up in tab
' order (balance sheet, income statement, manufacturing cost, equity changes, notes) and, within a
' tab, in source row order.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKessanshoData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiEtaxKanjoKamokuMappingData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiEtaxKanjoKamokuMappingGenponData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiEtaxKanjoKamokuData
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data.CZaiCSVKessanshoData
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway
Imports System.ComponentModel

Partial Public Class frmZaiKsCSVKessanshoMappingInput
    Inherits Fw.UI.frmZaiFwFormBase


    ''' <summary>
    ''' Each member is given its number explicitly, so reordering the members does not change the
    ''' stored integer values.
    ''' </summary>
    Private Enum CodeCheck As Integer
        NoError = 0
        NotExistCode = 1
        NoneTitle = 2
        NoneDetail = 3
        MajorSetAny = 4
        MajorSetUpper = 5
        MinorSetUpper = 6
    End Enum

    Private Structure FillterValue
        Public Industry As String
        Public CategoryFrom As String
        Public CategoryTo As String
    End Structure

    Private Delegate Sub InvokeMessageDelegate(ByVal MessageType As CodeCheck)

    ''' <summary>
    ''' Member values are explicit integers starting at zero, one per column.
    ''' </summary>
    Private Enum ShtColumn As Integer
        Code = 0
        Name = 1
        Value = 2
        eTaxName = 3
        eTaxIndustry = 4
        eTaxInputCode = 5
    End Enum

    ''' <summary>
    ''' Returns a new result object with OutputDataFlg set and the header filled in, and all mapping
    ''' rows in one MappingOutputData table.
    ''' </summary>
    Private Function MakeMappingPreviewData(ByVal mappingData As ZaiEtaxKanjoKamokuMappingData) As ZaiKsCSVKessanshoMappingOutputResultData
        Dim resultData As New ZaiKsCSVKessanshoMappingOutputResultData

        resultData.OutputDataFlg = True

        resultData.OutputStyleDs = Me.resultData.KessanshoResultData.OutputStyleDs

        resultData.KomonsakiName = UserContext.Komonsaki.Name

        Dim dateUtil As New DateUtil

        ' 事業年度
        Dim era As JapaneseEra = dateUtil.ToJapaneseEra(UserContext.Komonsaki.FromJigyoNendo)
        resultData.FromJigyoEra = era.Era
        resultData.FromJigyoYear = era.Year
        resultData.FromJigyoMonth = era.Month
        resultData.FromJigyoDay = era.Day

        ' The period end comes from FromOutputTsukisu of the first M_ZaiKessansho row, converted
        ' to a date, so that table must hold at least one row.
        era = dateUtil.ToJapaneseEra(New ZaiKsTsukisuCalcLogicGW().ConvertTsukisuToDate(UserContext, Me.resultData.KessanshoResultData.KessanshoDs.M_ZaiKessansho(0).FromOutputTsukisu, 1))
        resultData.ToJigyoEra = era.Era
        resultData.ToJigyoYear = era.Year
        resultData.ToJigyoMonth = era.Month
        resultData.ToJigyoDay = era.Day

        ' 貸借対照表
        resultData.MappingOutputData = New CZaiCSVKessanshoMappingOutputData
        ' A statement is added only when its tab is visible, so hidden tabs contribute no rows to
        ' the preview.
        If mstMapping.Tabs(0).Visible Then
            SetMappingPreviewData(mappingData, Me.resultData.CSVDataTaishaku, "貸借対照表", resultData.MappingOutputData)
        End If

        ' 損益計算書
        If mstMapping.Tabs(1).Visible Then
            SetMappingPreviewData(mappingData, Me.resultData.CSVDataSoneki, "損益計算書", resultData.MappingOutputData)
        End If

        ' 製造原価報告書
        If mstMapping.Tabs(2).Visible Then
            SetMappingPreviewData(mappingData, Me.resultData.CSVDataSeizo, OutputStyleRow.ShosaiSeizogenkaHyodai, resultData.MappingOutputData)
        End If

        ' For the equity tab, the label depends on isKabunushiShihon: "1" selects the
        ' profit-appropriation title, and any other value selects the shareholders' equity title.
        If mstMapping.Tabs(3).Visible Then
            ' 株主持分等変動計算書
            If isKabunushiShihon = "1" Then
                SetMappingPreviewData(mappingData, Me.resultData.CSVDataKabuRieki, Me.resultData.KessanshoResultData.RiekikinShobunTitle, resultData.MappingOutputData)
            Else
                SetMappingPreviewData(mappingData, Me.resultData.CSVDataKabuRieki, KessanshoRow.KabunushiShihontoHendoKeisanshoTitle, resultData.MappingOutputData)
            End If
        End If


        ' 個別注記表
        If mstMapping.Tabs(4).Visible Then
            SetMappingPreviewData(mappingData, Me.resultData.CSVDataChuki, "個別注記表", resultData.MappingOutputData)
        End If

            Return resultData
    End Function

        ''' <summary>
        ''' Appends one output row for every source row, whether or not it is mapped, so unmapped
        ''' items still appear with their code and name. The e-Tax fields are filled only when both
        ''' a mapping and its e-Tax account are found.
        ''' </summary>
        Private Sub SetMappingPreviewData(ByVal mappingData As ZaiEtaxKanjoKamokuMappingData, ByVal baseData As CZaiCSVKessanshoData, ByVal hyoName As String, ByRef outData As CZaiCSVKessanshoMappingOutputData)

            For Each row As CZaiCSVKessanshoData.C_ZaiCSVKessanshoRow In baseData.C_ZaiCSVKessansho.Rows

                ' 科目データのタイトル行かどうか
                Dim isTitle As Boolean = If(row.DataType = 0, True, False)
                ' Mappings are matched on element class and on title-or-detail, and the first
                ' match wins. A title row (DataType 0) never picks up a detail mapping, and a
                ' detail row never picks up a title mapping.
                Dim mapRow As M_ZaiEtaxKanjoKamokuMappingRow = (From mappingRow In mappingData.M_ZaiEtaxKanjoKamokuMapping
                                                                Where mappingRow.YosoKbn = row.YosoKbn AndAlso mappingRow.IsTitle = isTitle).FirstOrDefault

                ' 先ほど作成した出力用のテーブルへデータを格納。
                Dim outRow As CZaiCSVKessanshoMappingOutputData.C_ZaiCSVKessanshoMappingOutputRow = outData.C_ZaiCSVKessanshoMappingOutput.NewC_ZaiCSVKessanshoMappingOutputRow


                outRow.Renban = row.Renban
                outRow.HyoKbn = hyoName
                outRow.Indent = row.Indent
                outRow.KamokuCode = row.Code
                outRow.KamokuName = row.Name

                ' e-Tax科目が見つかった場合
                If Not mapRow Is Nothing Then

                    ' 科目取得
                    Dim etaxRow As M_ZaiEtaxKanjoKamokuRow = GetETaxData(mapRow.Industry, mapRow.Category, mapRow.Code)

                    If Not etaxRow Is Nothing Then


                        ' An input number of 0 leaves InputCode and eTaxKamokuName unset.
                        If etaxRow.InputNumber <> 0 Then
                            ' 入力番号
                            Dim mae As String

                            ' A numeric industry becomes a prefix followed by one space, and the
                            ' number is zero-padded to three digits. For example, industry "12"
                            ' with number 5 gives "12 005", while a non-numeric industry gives
                            ' just "005".
                            If IsNumeric(mapRow.Industry) Then
                                mae = mapRow.Industry.ToString() & Space(1)
                            Else
                                mae = String.Empty
                            End If
                            outRow.InputCode = String.Format("{0}{1:000}", mae, etaxRow.InputNumber)

                            ' e-Tax科目名称を取得
                            outRow.eTaxKamokuName = GetEtaxName(etaxRow.KamokuName, etaxRow.Industry, etaxRow.Category, isTitle)

                        End If


                        ' eTaxCode is set only when both category and code are non-empty. It is
                        ' industry, category and code joined with no separator, and it is
                        ' independent of the input number check above.
                        If Not mapRow.Category.Equals(String.Empty) AndAlso Not mapRow.Code.Equals(String.Empty) Then
                            outRow.eTaxCode = mapRow.Industry & mapRow.Category & mapRow.Code

                        End If


                    End If


                End If

                ' Rows accumulate in the table passed by the caller, so successive calls build one
                ' combined list.
                outData.C_ZaiCSVKessanshoMappingOutput.AddC_ZaiCSVKessanshoMappingOutputRow(outRow)

            Next


        End Sub

End Class
