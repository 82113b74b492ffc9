' Builds the list of balance and occurrence column names that the unregistered-account check
' should ignore over a month range, then passes it with the class-level chohyoNumber,
' kamokuZanData and chohyoOrderExData to ZaiFw2OutputCommonLogic.GetMishiteiKamoku; also formats
' era years.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic

Partial Public Class ZaiGtHakushiShisanhyoOutputCreateLogic
    Inherits BusinessLogicBase


    Private Function MishiteiKamokuCheck( _
        ByVal usercontext As UserContextData, _
        ByVal tsukisuFrom As Integer, _
        ByVal tsukisuTo As Integer, _
        ByVal isKessan As Boolean, _
        ByVal isSeisanhyo As Boolean _
        ) As CZaiChohyoMishiteiKamokuListData
        'チェックする項目を決定し、ZaiFw2OutputCommonLogicを呼び出す。

        Dim tNotEqualsTargetColNames As New ArrayList
        ' Non-closing runs use column names ending in KessanNashi, while closing runs use the bare
        ' names.
        Dim kessanSuffix As String = String.Empty
        If (isKessan) = False Then
            kessanSuffix = "KessanNashi"
        End If

        ' Example: months 1 to 2, not closing, not seisanhyo: KishuZandaka,
        ' KarikataHasseiGaku1KessanNashi, KashikataHasseiGaku1KessanNashi, Zandaka1KessanNashi,
        ' then month 2 skips the repeat Zandaka1KessanNashi and adds its own three.
        For tTsukisu As Integer = tsukisuFrom To tsukisuTo
            '未登録科目から制外する項目は以下
            '  「期首残高」「月々の借方・貸方発生額」
            '「月々の借方・貸方発生額」はzand$$できまるのでzand$$のみの対象とする
            If isSeisanhyo = False Then
                '期首残高
                If tTsukisu = 1 Then
                    tNotEqualsTargetColNames.Add("KishuZandaka")
                Else
                    ' The prior month's balance is this month's opening balance; the previous
                    ' iteration usually added it already.
                    Dim tZandakaName As String = String.Format("Zandaka{0}{1}", tTsukisu - 1, kessanSuffix)
                    '期首が最小月の場合が考えられるので、重複チェック
                    If tNotEqualsTargetColNames.Contains(tZandakaName) = False Then
                        tNotEqualsTargetColNames.Add(tZandakaName)
                    End If
                End If

                'あとは借貸
                tNotEqualsTargetColNames.Add(String.Format("KarikataHasseiGaku{0}{1}", tTsukisu, kessanSuffix))
                tNotEqualsTargetColNames.Add(String.Format("KashikataHasseiGaku{0}{1}", tTsukisu, kessanSuffix))
            End If
            '残高
            tNotEqualsTargetColNames.Add(String.Format("Zandaka{0}{1}", tTsukisu, kessanSuffix))
        Next

        Return New ZaiFw2OutputCommonLogic().GetMishiteiKamoku( _
            usercontext, chohyoNumber, tNotEqualsTargetColNames, kamokuZanData, chohyoOrderExData)
    End Function


    ''' <summary>
    ''' 0 gives an empty string and 1 gives 元; any other value is right-aligned to width two, so 5
    ''' becomes " 5".
    ''' </summary>
    Protected Function ChangeGannen(ByVal val As Integer) As String
        Select Case val
            Case 1
                Return "元"
            Case 0
                Return String.Empty
            Case Else
                Return String.Format("{0,2}", val)
        End Select

    End Function

End Class
