Partial Public Class frmZaiSwVerify
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If (Not components Is Nothing) Then
                components.Dispose()
            End If

            If komonsakiInfoData IsNot Nothing Then
                komonsakiInfoData.Dispose()
                komonsakiInfoData = Nothing
            End If

            If basicInfoData IsNot Nothing Then
                basicInfoData.Dispose()
                basicInfoData = Nothing
            End If

            If zeiritsuData IsNot Nothing Then
                zeiritsuData.Dispose()
                zeiritsuData = Nothing
            End If

            If kazeiKbnData IsNot Nothing Then
                kazeiKbnData.Dispose()
                kazeiKbnData = Nothing
            End If

            If kazeiKbnSetteiData IsNot Nothing Then
                kazeiKbnSetteiData.Dispose()
                kazeiKbnSetteiData = Nothing
            End If

            If shiwakeDenpyoData IsNot Nothing Then
                shiwakeDenpyoData.Dispose()
                shiwakeDenpyoData = Nothing
            End If

            If historyData IsNot Nothing Then
                historyData.Dispose()
                historyData = Nothing
            End If

            If hojoKamokuData IsNot Nothing Then
                hojoKamokuData.Dispose()
                hojoKamokuData = Nothing
            End If

            If kamokuListShokuchi IsNot Nothing Then
                kamokuListShokuchi.Dispose()
                kamokuListShokuchi = Nothing
            End If

            'メモリ開放
            m_ShiwakeKingakuInputControlData = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents lblDenpyoNumber As Framework.UI.JalnorexLabel
    Friend WithEvents lblDenpyoDateMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblDenpyoDateDay As Framework.UI.JalnorexLabel
    Friend WithEvents lblKari As Framework.UI.JalnorexLabel
    Friend WithEvents lblKashi As Framework.UI.JalnorexLabel
    Friend WithEvents lblKariBumon As Framework.UI.JalnorexLabel
    Friend WithEvents lblKariInputKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKariZeiritsuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKariSeikyuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKariKazeiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKashiInputKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKashiZeiritsuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKashiKazeiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKashiSeikyuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblTekiyo As Framework.UI.JalnorexLabel
    Friend WithEvents lblKingaku As Framework.UI.JalnorexLabel
    Friend WithEvents txtKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDenpyoNumber As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDenpyoDateMonth As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDenpyoDateDay As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKashiInputKbn As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKariInputKbn As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKariZeiritsuKbn As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKashiZeiritsuKbn As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKariSeikyuKbn As Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKashiSeikyuKbn As Framework.UI.JalnorexTextEditor
    Friend WithEvents linBox2 As Framework.UI.JalnorexLine
    Friend WithEvents lblInputArea As Framework.UI.JalnorexLabel
    Friend WithEvents lblPreDenpyo As Framework.UI.JalnorexLabel
    Friend WithEvents pnlInputArea As Framework.UI.JalnorexPanel
    Friend WithEvents pnlPreDenpyo As Framework.UI.JalnorexPanel
    Friend WithEvents lblPreDenpyoNumber As Framework.UI.JalnorexLabel
    Friend WithEvents lblPreKari As Framework.UI.JalnorexLabel
    Friend WithEvents lblPreDenpyoDateDay As Framework.UI.JalnorexLabel
    Friend WithEvents lblPreDenpyoDateMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblPreKashi As Framework.UI.JalnorexLabel
    Friend WithEvents lblPreKingaku As Framework.UI.JalnorexLabel
    Friend WithEvents lblPreTekiyo As Framework.UI.JalnorexLabel
    Friend WithEvents lblPreKariBumon As Framework.UI.JalnorexLabel

End Class
