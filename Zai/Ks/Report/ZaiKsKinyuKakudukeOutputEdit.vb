' Fills the "格付予測" sheet of an Excel report with financial rating forecast figures. OutputEdit
' opens the form, takes its data from the output info's Customize payload and writes values from
' the first rating row into fixed cells. The form is closed in Finally whenever the isOpened flag
' is set.
Imports System.Drawing.Printing
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Ks.Data

''' <summary>
''' 金融格付予測 帳票クラス
''' </summary>
<ClassVersionAttribute("13.1.0")>
Public Class ZaiKsKinyuKakudukeOutputEdit
    Inherits ZaiFwEditBase

    ''' <summary>
    ''' 帳票出力
    ''' </summary>
    ''' <param name="report">帳票エンジン</param>
    ''' <param name="info">出力情報アイテム</param>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' 印刷データ
        Dim data As ZaiKsKinyuKakudukeResultData
        Dim isOpened As Boolean = False

        Try
            ' The flag is set before FormOpen is called, so FormClose also runs in Finally if
            ' FormOpen itself throws.
            isOpened = True

            ' --- 基本設定 ---------------------------------------------------------
            report.FormOpen("ZaiKsKinyuKakudukeOutputEdit", True)

            ' DirectCast throws InvalidCastException if Customize holds another type. If Customize
            ' is Nothing, data is Nothing and the first access to kinyuKakudukeData throws.
            data = DirectCast(info.Customize, ZaiKsKinyuKakudukeResultData)


            ' Both casts require the engine to be an EngineExcel. Cell writes go straight through
            ' the underlying XlsCreator on the sheet selected below.
            Dim xls As ExcelCreator.XlsCreator = DirectCast(report, EngineExcel).xlsCreator
            Dim engine As EngineExcel = DirectCast(report, EngineExcel)

            ' --- シート毎初期設定 (格付予測) -------------------------------------
            report.Sheet("格付予測")

            ' Only row 0 is read, and indexing an empty table throws. Each value is placed at a
            ' fixed cell address, so changing the template layout means changing these addresses.
            Dim row As Data.CZaiKsKinyuKakudukeData.C_ZaiKsKinyuKakudukeRow = data.kinyuKakudukeData.C_ZaiKsKinyuKakuduke(0)

            '発行日付
            xls.Cell("E2").Str = Me.UserContext.Komonsaki.Name & " 様"
            ' E2 gets the client name with the " 様" honorific, and R2 gets the preformatted
            ' creation date string.
            xls.Cell("R2").Str = data.CreateDateStr

            ' 自己資本 
            xls.Cell("E6").Value = row.JikoShihon
            ' 総資本 
            xls.Cell("H6").Value = row.SoShihon

            ' 現預金 
            xls.Cell("E10").Value = row.GenkinYokin

            ' 月商（月） 
            xls.Cell("H10").Value = row.Gessho

            ' 営業利益 
            xls.Cell("E42").Value = row.EigyoRieki
            ' 受取利息 
            xls.Cell("G42").Value = row.UketoriRisoku
            ' 支払利息 
            xls.Cell("J42").Value = row.ShiharaiRisoku

            ' 金融債務返済余力 
            xls.Cell("J13").Value = row.KinyuYoryoku
            ' 資金調達利払い余力 
            xls.Cell("J16").Value = row.ShikinChotatsuYoryoku
            ' 償還年数 
            xls.Cell("J30").Value = row.NenSho

            ' 経常運転資本（1.5シグマ） 
            xls.Cell("J26").Value = row.KikanShuekiIssakuHanki
            ' 経常運転資本（40日） 
            xls.Cell("J27").Value = row.KikanShuekiChokkinHanki

            ' 期間利益額 
            xls.Cell("J23").Value = row.KikanRiekigaku

            ' 経常利益 
            xls.Cell("E20").Value = row.KeijoRieki
            ' 売上高 
            xls.Cell("H20").Value = row.Uriagedaka

            ' 当期売上高 
            xls.Cell("E34").Value = row.TokiUriagedaka
            ' 前期売上高 
            xls.Cell("H34").Value = row.ZenkiUriagedaka

            ' 借入金 
            xls.Cell("E38").Value = row.Kariire
            ' 営業利益 
            xls.Cell("G38").Value = row.EigyoRieki
            ' 減価償却費等 
            xls.Cell("J38").Value = row.Genkashokyaku

            row = Nothing

        Finally
            ' Closes the form on both normal and exception paths.
            If isOpened Then
                report.FormClose()
            End If
            data = Nothing
        End Try

    End Sub

End Class
