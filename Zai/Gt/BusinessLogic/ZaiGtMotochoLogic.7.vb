' Fills one consumption-tax ledger row in the result dataset from the first source record, picking
' the side, amount and counterpart account from whichever tax fields on that record are non-zero.
' The setteimaisu argument chooses result slot 0 when zero and slot 1 otherwise, and the two slots
' test the debit and credit tax fields in opposite order. A record with both a debit and a credit
' amount can therefore be split across the two rows by one call with setteimaisu zero and one
' without. Header fields are copied from the source row, SetMotochoZeigakuShiwakeRow fills the
' side-specific columns, and SetMotochoOtherColumn runs last on every path.
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Public Class ZaiGtMotochoLogic
    Inherits BusinessLogicBase

#Region "構成比データ"
    ''' <summary>
    ''' 単一の転記先テーブルの構成比データを作成する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="setteimaisu"></param>
    ''' <param name="shoriKbn"></param>
    ''' <param name="hasseiKijun"></param>
    ''' <param name="choBoKamoku"></param>
    ''' <param name="IsMenzei"></param>
    ''' <param name="shireKojoAnbunKbn"></param>
    ''' <param name="cZaiTannitsuInfo"></param>
    ''' <param name="cZaiMotochoResult"></param>
    ''' <param name="outputStyleDs"></param>
    ''' <param name="colorSearchShiji"></param>
    ''' <param name="kanjokamoku"></param>
    ''' <param name="hojoKamoku"></param>
    ''' <param name="zaiBumon"></param>
    ''' <param name="zaiZeiritsu"></param>
    ''' <param name="zaiKazeiKbn"></param>
    ''' <param name="zaiKbnNameinfo"></param>
    ''' <param name="basicDs"></param>
    ''' <param name="fusenColorNameData"></param>
    ''' <param name="kariUkeNaibuID"></param>
    ''' <param name="kariBaraiNaibuID"></param>
    ''' <param name="kariSeikyuData"></param>
    ''' <param name="kashiSeikyuData"></param>
    ''' <param name="seikyuKbnData"></param>
    Private Function CreateTannitsuToMotochoZeigakuShiwake _
    (ByVal userContext As UserContextData, _
     ByVal setteimaisu As Integer, ByVal shoriKbn As Integer, ByVal hasseiKijun As String, ByVal choBoKamoku As Integer, ByVal IsMenzei As Boolean, ByVal shireKojoAnbunKbn As Boolean, _
     ByVal cZaiTannitsuInfo As CZaiTannitsuInfoData, ByVal cZaiMotochoResult As CZaiMotochoResultData, _
     ByVal outputStyleDs As ZaiOutputStyleData, ByVal colorSearchShiji As ZaiFwColorSearchShijiData, ByVal kanjokamoku As ZaiKanjoKamokuData, ByVal hojoKamoku As ZaiHojoKamokuData, ByVal zaiBumon As CmmZaiKomonsakiBumonInfoData, ByVal zaiZeiritsu As ZaiZeiritsuData, ByVal zaiKazeiKbn As ZaiKazeiKbnData, _
     ByVal zaiKbnNameinfo As ZaiKbnNameInfoData, ByVal basicDs As ZaiBasicInfoData, ByVal fusenColorNameData As ZaiKbnNameInfoData, _
     ByVal kariUkeNaibuID As Integer, ByVal kariBaraiNaibuID As Integer, _
     ByRef kariSeikyuData As ZaiFwSeikyuKbnData, ByRef kashiSeikyuData As ZaiFwSeikyuKbnData, ByVal seikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) _
     ) As CZaiMotochoResultData

        ' The account ID is copied before SetTobetsuKamoku runs, so every branch test below
        ' compares against choBoKamoku as this function received it.
        Dim MotoKariKamokuId As Integer = choBoKamoku
        SetTobetsuKamoku(choBoKamoku, kariUkeNaibuID, kariBaraiNaibuID)

        'データ取得
        Dim cZaiTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = cZaiTannitsuInfo.C_ZaiTannitsuInfo(0)

        ' If neither opposite-side tax field is non-zero, motoKanjoKamokuRow stays Nothing and is
        ' passed on as Nothing. tobetsu1Kari is also Nothing when FindTobetsu1Kari matches no
        ' account row.
        Dim motoKanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing
        ' Row 0 of the source table must exist, and so must the chosen result row: slot 0 when
        ' setteimaisu is zero, otherwise slot 1. A non-zero setteimaisu therefore needs at least
        ' two result rows.
        Dim cZaiMotochoResultRow As CZaiMotochoResultData.C_ZaiMotochoResultRow = Nothing

        '分貸別分類１用、相手科目の勘定科目行データ
        Dim tobetsu1Kari As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = kanjokamoku.M_ZaiKanjoKamoku.FirstOrDefault(AddressOf FindTobetsu1Kari)
        motoKanjoKamokuRow = Nothing

        ' Example: a kariBarai record with KariKariBaraiShohizei 100 and KashiKariBaraiShohizei 80
        ' writes a debit of 100 to slot 0 when setteimaisu is 0, and a credit of 80 to slot 1
        ' otherwise, each with tobetsu1Kari as counterpart.
        If setteimaisu = 0 Then
            '相手科目ＩＤが本支店間勘定の場合
            'C_ZaiMotochoResult
            cZaiMotochoResultRow = cZaiMotochoResult.C_ZaiMotochoResult(0)
            ' These header columns are copied the same way in both slots, before any amount is
            ' decided.
            cZaiMotochoResultRow.KessanKbn = cZaiTannitsu.KessanKbn
            cZaiMotochoResultRow.NaibuTorihikiKbn = cZaiTannitsu.NaibuTorihikiKbn
            cZaiMotochoResultRow.DenpyoNumber = cZaiTannitsu.DenpyoNumber
            cZaiMotochoResultRow.NDenpyoDate = cZaiTannitsu.NDenpyoDate
            cZaiMotochoResultRow.Tekiyo = cZaiTannitsu.Tekiyo
            cZaiMotochoResultRow.NKakuninMarkNaibuID = cZaiTannitsu.NKakuninMarkNaibuID
            cZaiMotochoResultRow.IsMenzei = IsMenzei

            '相手科目ＩＤが外部科目が掛で、本支店間勘定の税額指定
            If MotoKariKamokuId = kariBaraiNaibuID Then
                ' In slot 0 the kariBarai case tests the debit field first, so the debit side wins
                ' when both sides carry tax.
                If cZaiTannitsu.KariKariBaraiShohizei <> 0 Then
                    ' A same-kind amount on the opposite side maps the counterpart to
                    ' tobetsu1Kari; only an other-kind (KariUke) amount uses the separate lookup.
                    If cZaiTannitsu.KashiKariBaraiShohizei <> 0 Then
                        motoKanjoKamokuRow = tobetsu1Kari
                    ElseIf cZaiTannitsu.KashiKariUkeShohizei <> 0 Then
                        motoKanjoKamokuRow = kanjokamoku.M_ZaiKanjoKamoku.FirstOrDefault(AddressOf FindTobetsuA1Kari)
                    End If

                    ' The Boolean matches the column written just after: True goes with
                    ' MotoKariKingaku, False with MotoKashiKingaku.
                    SetMotochoZeigakuShiwakeRow(True, cZaiMotochoResultRow, cZaiTannitsu, tobetsu1Kari, motoKanjoKamokuRow, kariSeikyuData, kashiSeikyuData)

                    cZaiMotochoResultRow.MotoKariKingaku = cZaiTannitsu.KariKariBaraiShohizei
                    ' The unused side is set to null so the row carries exactly one amount.
                    cZaiMotochoResultRow.SetMotoKashiKingakuNull()
                ElseIf cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiKariBaraiShohizei <> 0 Then

                    ' Reached only when KariKariBaraiShohizei is zero; C_ZaiTannitsuInfo(0) in the
                    ' test above is the same row as cZaiTannitsu.
                    If cZaiTannitsu.KariKariBaraiShohizei <> 0 Then
                        motoKanjoKamokuRow = tobetsu1Kari
                    ElseIf cZaiTannitsu.KariKariUkeShohizei <> 0 Then
                        motoKanjoKamokuRow = kanjokamoku.M_ZaiKanjoKamoku.FirstOrDefault(AddressOf FindTobetsuA2Kari)
                    End If
                    SetMotochoZeigakuShiwakeRow(False, cZaiMotochoResultRow, cZaiTannitsu, tobetsu1Kari, motoKanjoKamokuRow, kariSeikyuData, kashiSeikyuData)

                    cZaiMotochoResultRow.SetMotoKariKingakuNull()
                    cZaiMotochoResultRow.MotoKashiKingaku = cZaiTannitsu.KashiKariBaraiShohizei

                End If

            ElseIf MotoKariKamokuId = kariUkeNaibuID Then

                ' For kariUke, slot 0 tests the credit field first, the reverse of the kariBarai
                ' order above.
                If cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiKariUkeShohizei <> 0 Then

                    If cZaiTannitsu.KariKariUkeShohizei <> 0 Then
                        motoKanjoKamokuRow = tobetsu1Kari
                    ElseIf cZaiTannitsu.KariKariBaraiShohizei <> 0 Then
                        ' The opposite-side amount is a KariBarai tax, so the other-kind lookup
                        ' FindTobetsuB1Kashi is used.
                        motoKanjoKamokuRow = kanjokamoku.M_ZaiKanjoKamoku.FirstOrDefault(AddressOf FindTobetsuB1Kashi)
                    End If

                    ' False matches the credit amount KashiKariUkeShohizei written below.
                    SetMotochoZeigakuShiwakeRow(False, cZaiMotochoResultRow, cZaiTannitsu, tobetsu1Kari, motoKanjoKamokuRow, kariSeikyuData, kashiSeikyuData)

                    cZaiMotochoResultRow.SetMotoKariKingakuNull()
                    cZaiMotochoResultRow.MotoKashiKingaku = cZaiTannitsu.KashiKariUkeShohizei

                ElseIf cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariKariUkeShohizei <> 0 Then

                    ' Reached only when KashiKariUkeShohizei is zero, so a kariUke debit is
                    ' written to slot 0 only in that case.
                    If cZaiTannitsu.KashiKariUkeShohizei <> 0 Then
                        motoKanjoKamokuRow = tobetsu1Kari
                    ElseIf cZaiTannitsu.KashiKariBaraiShohizei <> 0 Then
                        motoKanjoKamokuRow = kanjokamoku.M_ZaiKanjoKamoku.FirstOrDefault(AddressOf FindTobetsuB2Kashi)
                    End If

                    SetMotochoZeigakuShiwakeRow(True, cZaiMotochoResultRow, cZaiTannitsu, tobetsu1Kari, motoKanjoKamokuRow, kariSeikyuData, kashiSeikyuData)

                    ' Debit amount set, credit nulled, matching the True passed above.
                    cZaiMotochoResultRow.MotoKariKingaku = cZaiTannitsu.KariKariUkeShohizei
                    cZaiMotochoResultRow.SetMotoKashiKingakuNull()

                End If
            End If
        Else
            ' セッテイマイスウ=対象勘定取引種別 

            'C_ZaiMotochoResult
            cZaiMotochoResultRow = cZaiMotochoResult.C_ZaiMotochoResult(1)
            ' Slot 1 gets the same header copy as slot 0, so both rows describe the same voucher.
            cZaiMotochoResultRow.KessanKbn = cZaiTannitsu.KessanKbn
            cZaiMotochoResultRow.NaibuTorihikiKbn = cZaiTannitsu.NaibuTorihikiKbn
            cZaiMotochoResultRow.DenpyoNumber = cZaiTannitsu.DenpyoNumber
            cZaiMotochoResultRow.NDenpyoDate = cZaiTannitsu.NDenpyoDate
            cZaiMotochoResultRow.Tekiyo = cZaiTannitsu.Tekiyo
            cZaiMotochoResultRow.NKakuninMarkNaibuID = cZaiTannitsu.NKakuninMarkNaibuID
            cZaiMotochoResultRow.IsMenzei = IsMenzei

            '相手科目ＩＤが外部科目が掛で、本支店間勘定の税額指定
            If MotoKariKamokuId = kariBaraiNaibuID Then
                ' Slot 1 reverses slot 0's order for kariBarai: the credit field is tested first,
                ' so a record with both amounts gives slot 1 the side slot 0 skipped.
                If cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiKariBaraiShohizei <> 0 Then

                    If cZaiTannitsu.KariKariBaraiShohizei <> 0 Then
                        motoKanjoKamokuRow = tobetsu1Kari
                    ElseIf cZaiTannitsu.KariKariUkeShohizei <> 0 Then
                        ' The lookups in slot 1 use the ...2 predicates rather than the slot 0
                        ' ones.
                        motoKanjoKamokuRow = kanjokamoku.M_ZaiKanjoKamoku.FirstOrDefault(AddressOf FindTobetsuA1Kari2)
                    End If


                    ' False pairs with the credit amount KashiKariBaraiShohizei below.
                    SetMotochoZeigakuShiwakeRow(False, cZaiMotochoResultRow, cZaiTannitsu, tobetsu1Kari, motoKanjoKamokuRow, kariSeikyuData, kashiSeikyuData)

                    cZaiMotochoResultRow.SetMotoKariKingakuNull()
                    cZaiMotochoResultRow.MotoKashiKingaku = cZaiTannitsu.KashiKariBaraiShohizei

                ElseIf cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariKariBaraiShohizei <> 0 Then

                    ' Reached only when KashiKariBaraiShohizei is zero.
                    If cZaiTannitsu.KashiKariBaraiShohizei <> 0 Then
                        motoKanjoKamokuRow = tobetsu1Kari
                    ElseIf cZaiTannitsu.KashiKariUkeShohizei <> 0 Then
                        motoKanjoKamokuRow = kanjokamoku.M_ZaiKanjoKamoku.FirstOrDefault(AddressOf FindTobetsuA2Kari2)
                    End If

                    ' True pairs with the debit amount KariKariBaraiShohizei below.
                    SetMotochoZeigakuShiwakeRow(True, cZaiMotochoResultRow, cZaiTannitsu, tobetsu1Kari, motoKanjoKamokuRow, kariSeikyuData, kashiSeikyuData)

                    cZaiMotochoResultRow.MotoKariKingaku = cZaiTannitsu.KariKariBaraiShohizei
                    cZaiMotochoResultRow.SetMotoKashiKingakuNull()

                End If

            ElseIf MotoKariKamokuId = kariUkeNaibuID Then

                ' For kariUke, slot 1 tests the debit field first, the reverse of slot 0, which
                ' favours the credit side.
                If cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KariKariUkeShohizei <> 0 Then

                    If cZaiTannitsu.KashiKariUkeShohizei <> 0 Then
                        motoKanjoKamokuRow = tobetsu1Kari
                    ElseIf cZaiTannitsu.KashiKariBaraiShohizei <> 0 Then
                        motoKanjoKamokuRow = kanjokamoku.M_ZaiKanjoKamoku.FirstOrDefault(AddressOf FindTobetsuB1Kashi2)
                    End If

                    ' True pairs with the debit amount KariKariUkeShohizei below.
                    SetMotochoZeigakuShiwakeRow(True, cZaiMotochoResultRow, cZaiTannitsu, tobetsu1Kari, motoKanjoKamokuRow, kariSeikyuData, kashiSeikyuData)

                    cZaiMotochoResultRow.MotoKariKingaku = cZaiTannitsu.KariKariUkeShohizei
                    cZaiMotochoResultRow.SetMotoKashiKingakuNull()

                ElseIf cZaiTannitsuInfo.C_ZaiTannitsuInfo(0).KashiKariUkeShohizei <> 0 Then

                    ' Reached only when KariKariUkeShohizei is zero.
                    If cZaiTannitsu.KariKariUkeShohizei <> 0 Then
                        motoKanjoKamokuRow = tobetsu1Kari
                    ElseIf cZaiTannitsu.KariKariBaraiShohizei <> 0 Then
                        motoKanjoKamokuRow = kanjokamoku.M_ZaiKanjoKamoku.FirstOrDefault(AddressOf FindTobetsuB2Kashi2)
                    End If

                    ' False pairs with the credit amount KashiKariUkeShohizei below.
                    SetMotochoZeigakuShiwakeRow(False, cZaiMotochoResultRow, cZaiTannitsu, tobetsu1Kari, motoKanjoKamokuRow, kariSeikyuData, kashiSeikyuData)

                    cZaiMotochoResultRow.SetMotoKariKingakuNull()
                    cZaiMotochoResultRow.MotoKashiKingaku = cZaiTannitsu.KashiKariUkeShohizei

                End If

            End If

        End If

        'その他項目
        SetMotochoOtherColumn(userContext, setteimaisu, shoriKbn, MotoKariKamokuId, 0, 0, IsMenzei, shireKojoAnbunKbn, cZaiMotochoResult, outputStyleDs, colorSearchShiji, kanjokamoku, hojoKamoku, zaiBumon, zaiZeiritsu, zaiKazeiKbn, zaiKbnNameinfo, basicDs, fusenColorNameData, seikyuKbnData)

        ' SetMotochoOtherColumn above runs on every path, even when no amount was written, and
        ' receives the captured account ID with two literal zeros. The returned object is the
        ' dataset passed in, changed in place.
        Return cZaiMotochoResult
    End Function

#End Region

End Class
