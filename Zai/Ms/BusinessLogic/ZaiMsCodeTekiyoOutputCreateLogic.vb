' Prepares the code-description report with exactly one row for each code from 000 to 999. The
' stored code descriptions and the output style are fetched first. A new table is then filled in
' code order, copying stored values where a code exists and leaving a blank row where it does not.
' The rebuilt table replaces the fetched one on the result, and the report flag is set from its
' row count.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersion("1.0.0")> Public Class ZaiMsCodeTekiyoOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>レポートデータを作成する</summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData) As ZaiMsCodeTekiyoOutputResultData

        '結果用データクラスのインスタンスを生成
        Dim resultData As New ZaiMsCodeTekiyoOutputResultData

        'データの取得

        'コード摘要
        Dim tekiyoCodeDac As New ZaiFw2TekiyoCodeDac
        ' This fetched set serves only as a lookup source for the loop and is replaced once the
        ' loop ends.
        resultData.CodeTekiyoOutputDs = DirectCast(tekiyoCodeDac.SelectInfoCodeTekiyoOutput(userContext, Nothing, Nothing, 0), CZaiCodeTekiyoOutputData)

        '出力形態
        Dim zairOutputStyleDac As New ZaiOutputStyleDac
        resultData.OutputStyleDs = DirectCast(zairOutputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion), ZaiOutputStyleData)

        '帳票データの設定（000～999の順番で並べる）
        Dim addRow As CZaiCodeTekiyoOutputData.C_ZaiCodeTekiyoOutputRow
        Dim codeRow As CZaiCodeTekiyoOutputData.C_ZaiCodeTekiyoOutputRow
        Dim codeData As New CZaiCodeTekiyoOutputData
        ' i runs from 1 to 1000, and the code is i - 1 padded to three digits, so i = 1 gives 000
        ' and i = 1000 gives 999.
        Dim i As Integer = 1
        While i <= 1000 '1000件なのでハードコーディング

            '"000"から始まっているので1を引く
            codeRow = resultData.CodeTekiyoOutputDs.C_ZaiCodeTekiyoOutput.FindByCodeTekiyoID(String.Format("{0:D3}", i - 1))

            ' A gap in the stored codes yields Nothing here, and the new row then has only its ID
            ' set.
            If codeRow Is Nothing Then
                '該当コードが無いので、新規に作成
                addRow = DirectCast(codeData.C_ZaiCodeTekiyoOutput.NewRow(), CZaiCodeTekiyoOutputData.C_ZaiCodeTekiyoOutputRow)
                addRow.CodeTekiyoID = String.Format("{0:D3}", i - 1)
            Else
                '該当コードが取得出来たので、内容をコピーする
                addRow = DirectCast(codeData.C_ZaiCodeTekiyoOutput.NewRow(), CZaiCodeTekiyoOutputData.C_ZaiCodeTekiyoOutputRow)
                addRow.CodeTekiyoID = codeRow.CodeTekiyoID
                ' Each column is copied only when it is non-null, so a null source column leaves
                ' the new row's column at its default instead of raising the typed-row exception
                ' on read.
                If Not codeRow.IsTekiyoNull() Then
                    addRow.Tekiyo = codeRow.Tekiyo
                End If
                If Not codeRow.IsFuriganaNull() Then
                    addRow.Furigana = codeRow.Furigana
                End If
                If Not codeRow.IsKariKashiKbnNull() Then
                    addRow.KariKashiKbn = codeRow.KariKashiKbn
                End If
                If Not codeRow.IsKazeiKbnNull() Then
                    addRow.KazeiKbn = codeRow.KazeiKbn
                End If
                If Not codeRow.IsZeiRituKbnNull() Then
                    addRow.ZeiRituKbn = codeRow.ZeiRituKbn
                End If
                If Not codeRow.IsInputKbnNull() Then
                    addRow.InputKbn = codeRow.InputKbn
                End If
                If Not codeRow.IsSeikyuKbnNull() Then
                    addRow.SeikyuKbn = codeRow.SeikyuKbn
                End If
            End If

            'データを追加する
            codeData.C_ZaiCodeTekiyoOutput.Rows.Add(addRow)

            i = i + 1
        End While

        ' Stored rows whose IDs lie outside 000 to 999 are never copied, so they drop out at this
        ' point.
        resultData.CodeTekiyoOutputDs = DirectCast(codeData, CZaiCodeTekiyoOutputData)

        'データ件数カウント
        If resultData.CodeTekiyoOutputDs.C_ZaiCodeTekiyoOutput.Count = 0 Then
            resultData.OutputDataFlg = False
        Else
            resultData.OutputDataFlg = True
        End If

        Return resultData

    End Function

End Class
