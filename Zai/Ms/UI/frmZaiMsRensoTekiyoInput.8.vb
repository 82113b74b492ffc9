' Formats combo-box item text as a code, a colon and a name, and reads the name back out of such
' text. SetTokureiEnable uses this round trip on a row's SeikyuKbn text to find the matching
' seikyuKbnData entry, then decides whether that row's TokureiName cell is editable.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Windows.Forms
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.PresentationLayer
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmZaiMsRensoTekiyoInput
    Inherits TreePageBase2

    ''' <summary>
    ''' Member order sets the grid column index each name addresses, so reordering moves cells.
    ''' </summary>
    Private Enum RensoTekiyoColumn
        Tekiyo
        Furigana
        KazeiKbn
        ZeiritsuKbn
        InputKbn
        SeikyuKbn
        TokureiName
    End Enum

    ''' <summary>
    ''' 請求区分に応じて、特例名の入力可否を設定します。
    ''' </summary>
    Private Sub SetTokureiEnable(ByVal rowIndex As Integer)

        Dim seikyuData As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(x) x.MasterHyojiName = GetComboItemName(dgdRensoTekiyo(rowIndex, RensoTekiyoColumn.SeikyuKbn).Text))

        ' Only ControlKbn "1" enables the cell; an unmatched or blank selection disables it.
        If seikyuData IsNot Nothing AndAlso seikyuData.ControlKbn = "1" Then
            dgdRensoTekiyo(rowIndex, RensoTekiyoColumn.TokureiName).Enabled = True
        Else
            dgdRensoTekiyo(rowIndex, RensoTekiyoColumn.TokureiName).Enabled = False
            ' Clearing keeps no stale TokureiName on rows whose SeikyuKbn disallows one.
            dgdRensoTekiyo(rowIndex, RensoTekiyoColumn.TokureiName).Text = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' コンボボックスの項目の表示文字列を整形します
    ''' </summary>
    Private Function GetSeikyuKbnItemValue(ByVal seikyuData As ZaiFwSeikyuKbnData) As String

        ' Code is padded to width two, so code "1" with name "X" gives "1 :X".
        Return String.Format("{0,-2}:{1}", seikyuData.Code, seikyuData.MasterHyojiName)

    End Function

    ''' <summary>
    ''' コンボボックスの項目の表示文字列を整形します
    ''' </summary>
    Private Function GetTokureiItemValue(ByVal tokureiData As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow) As String

        Return tokureiData.Renban & ":" & tokureiData.TokureiName

    End Function

    ''' <summary>
    ''' コンボボックスのテキスト値から名称を抜き出します
    ''' </summary>
    Private Function GetComboItemName(ByVal value As String) As String
        ' Blank or colon-free text yields an empty name.
        If value.Trim() = String.Empty OrElse value.IndexOf(":") = -1 Then Return String.Empty
        ' Splitting into at most two parts keeps colons inside the name.
        Return value.Split(New Char() {":"c}, 2)(1)
    End Function

End Class
