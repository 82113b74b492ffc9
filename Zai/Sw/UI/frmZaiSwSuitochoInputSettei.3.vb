' Turns the radio-button choices on this settings screen into string codes in row 0 of
' InputSetteiData, then tells whether those codes differ from row 0 of the settings held in
' m_DataHolder. The comparison sees the screen's current choices only after SetInputSetteiData has
' written them, so that call comes first. Both methods index row 0 directly and need that row to
' exist in each table.
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiSwSuitochoInputSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region " 宣言 "
    '*-------------------------------------------------------------------------------*
    '* 変数宣言                                                                      *
    '*-------------------------------------------------------------------------------*

#End Region

    ''' <summary>
    ''' Each two-way setting becomes "0" when its first option is checked. Otherwise it becomes "1"
    ''' for the denpyo number, month, day and the Aite kamoku, hojo and bumon settings, and "2" for
    ''' the later ones except the kakucho tekiyo setting.
    ''' </summary>
    Private Sub SetInputSetteiData()
        With InputSetteiData.M_ZaiInputSettei(0)

            '起動方法によって、値を設定する
            .SuitochoDenpyoNumberInputSettei = CStr(IIf(optSuitochoDenpyoNumberInputSettei0.Checked, "0", "1"))
            .SuitochoMonthInputSettei = CStr(IIf(optSuitochoMonthInputSettei0.Checked, "0", "1"))
            .SuitochoDayInputSettei = CStr(IIf(optSuitochoDayInputSettei0.Checked, "0", "1"))
            .SuitochoAiteKamokuInputSettei = CStr(IIf(optSuitochoAiteKamokuInputSettei0.Checked, "0", "1"))
            .SuitochoAiteHojoInputSettei = CStr(IIf(optSuitochoAiteHojoInputSettei0.Checked, "0", "1"))
            ' When the panel is disabled this field is not written, so the row keeps the value it
            ' already held instead of taking one from the buttons.
            If pnlSuitochoAiteBumonInputSettei.Enabled = True Then
                .SuitochoAiteBumonInputSettei = CStr(IIf(optSuitochoAiteBumonInputSettei0.Checked, "0", "1"))
            End If
            ' Three-way choice; if none of the three options is checked, the existing value stays
            ' unchanged.
            If optSuitochoTekiyoInputSettei0.Checked = True Then
                .SuitochoTekiyoInputSettei = "0"
            ElseIf optSuitochoTekiyoInputSettei1.Checked = True Then
                .SuitochoTekiyoInputSettei = "1"
            ElseIf optSuitochoTekiyoInputSettei2.Checked = True Then
                .SuitochoTekiyoInputSettei = "2"
            End If
            ' The four consumption-tax fields are written only while their group is enabled.
            ' Otherwise they keep their prior values, which IsChangedInputSetteiData then compares
            ' as they are.
            If gpbAiteSyohizeiKbn.Enabled = True Then
                .SuitochoAiteInputKbnInputSettei = CStr(IIf(optSuitochoAiteInputKbnInputSettei0.Checked, "0", "2"))
                .SuitochoAiteKazeiKbnInputSettei = CStr(IIf(optSuitochoAiteKazeiKbnInputSettei0.Checked, "0", "2"))
                .SuitochoAiteZeiritsuKbnInputSettei = CStr(IIf(optSuitochoAiteZeiritsuKbnInputSettei0.Checked, "0", "2"))
                .SuitochoAiteSeikyuKbnInputSettei = CStr(IIf(optSuitochoAiteSeikyuKbnInputSettei0.Checked, "0", "2"))
            End If
            .SuitochoNaibuTorihikiInputSettei = CStr(IIf(optSuitochoNaibuTorihikiInputSettei0.Checked, "0", "2"))
            ' Inverted mapping: the first option yields "1" and the second yields "0".
            .SuitochoKakuchoTekiyoInputSettei = CStr(IIf(optSuitochoKakuchoTekiyoInputSettei0.Checked, "1", "0"))
            .SuitochoFusenInputSettei = CStr(IIf(optSuitochoFusenInputSettei0.Checked, "0", "2"))
            .SuitochoKakuninMarkInputSettei = CStr(IIf(optSuitochoKakuninMarkInputSettei0.Checked, "0", "2"))
        End With
    End Sub

    ''' <summary>
    ''' Returns True when any of the fifteen fields differs. For example, if only the Tekiyo code
    ''' went from "0" to "2", that one Equals fails, the AndAlso chain becomes False, and Not turns
    ''' the result into True.
    ''' </summary>
    Private Function IsChangedInputSetteiData() As Boolean

        Dim dataMoto As ZaiInputSetteiData.M_ZaiInputSetteiRow
        Dim dataSaki As ZaiInputSetteiData.M_ZaiInputSetteiRow

        ' dataMoto is the held baseline and dataSaki holds the values built from the screen.
        dataMoto = Me.m_DataHolder.ZaiInputSettei.M_ZaiInputSettei(0)
        dataSaki = Me.InputSetteiData.M_ZaiInputSettei(0)

        '   比較する
        Return Not _
            (dataSaki.SuitochoDenpyoNumberInputSettei.Equals(dataMoto.SuitochoDenpyoNumberInputSettei) AndAlso _
            dataSaki.SuitochoMonthInputSettei.Equals(dataMoto.SuitochoMonthInputSettei) AndAlso _
            dataSaki.SuitochoDayInputSettei.Equals(dataMoto.SuitochoDayInputSettei) AndAlso _
            dataSaki.SuitochoAiteKamokuInputSettei.Equals(dataMoto.SuitochoAiteKamokuInputSettei) AndAlso _
            dataSaki.SuitochoAiteHojoInputSettei.Equals(dataMoto.SuitochoAiteHojoInputSettei) AndAlso _
            dataSaki.SuitochoAiteBumonInputSettei.Equals(dataMoto.SuitochoAiteBumonInputSettei) AndAlso _
            dataSaki.SuitochoTekiyoInputSettei.Equals(dataMoto.SuitochoTekiyoInputSettei) AndAlso _
            dataSaki.SuitochoAiteInputKbnInputSettei.Equals(dataMoto.SuitochoAiteInputKbnInputSettei) AndAlso _
            dataSaki.SuitochoAiteKazeiKbnInputSettei.Equals(dataMoto.SuitochoAiteKazeiKbnInputSettei) AndAlso _
            dataSaki.SuitochoAiteZeiritsuKbnInputSettei.Equals(dataMoto.SuitochoAiteZeiritsuKbnInputSettei) AndAlso _
            dataSaki.SuitochoAiteSeikyuKbnInputSettei.Equals(dataMoto.SuitochoAiteSeikyuKbnInputSettei) AndAlso _
            dataSaki.SuitochoNaibuTorihikiInputSettei.Equals(dataMoto.SuitochoNaibuTorihikiInputSettei) AndAlso _
            dataSaki.SuitochoKakuchoTekiyoInputSettei.Equals(dataMoto.SuitochoKakuchoTekiyoInputSettei) AndAlso _
            dataSaki.SuitochoFusenInputSettei.Equals(dataMoto.SuitochoFusenInputSettei) AndAlso _
            dataSaki.SuitochoKakuninMarkInputSettei.Equals(dataMoto.SuitochoKakuninMarkInputSettei))
    End Function

End Class
