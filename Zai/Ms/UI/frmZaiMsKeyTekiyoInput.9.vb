' Builds and parses the "code:name" strings in the combo cells of the tekiyo key detail sheet, and
' uses the parsed name to switch the tokurei column on or off per row. The seikyu kbn combo text
' is parsed back to its display name, which is looked up in seikyuKbnData to decide whether that
' row's tokurei cell is editable.
Imports System.Collections.ObjectModel

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine

Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Zai.Fw2.UI.ServiceGateway
Imports System.Linq

Partial Public Class frmZaiMsKeyTekiyoInput
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

#Region "メンバー変数"

#End Region

#Region "列挙型"

    ''' <summary>
    ''' The values 0 to 7 serve as column indexes into shtTekiyoKeyMeisai, so member order must
    ''' follow the sheet's column order.
    ''' </summary>
    Private Enum TekiyoKeyMeisaiColumn
        Tekiyo
        Furigana
        KariKashiKbn
        KazeiKbn
        ZeiritsuKbn
        InputKbn
        SeikyuKbn
        TokureiName
    End Enum

#End Region

#Region "private method"

    ''' <summary>
    ''' 特例事項の選択状態を設定する
    ''' </summary>
    ''' <param name="rowIndex">選択した行</param>
    Private Sub SetTokureiEnable(ByVal rowIndex As Integer)
        ' The lookup matches by display name alone, so the first entry with that name wins, and an
        ' empty cell yields an empty name.
        Dim selectedSeikyuKbnData As ZaiFwSeikyuKbnData = seikyuKbnData.FirstOrDefault(Function(x) x.MasterHyojiName = GetComboItemName(shtTekiyoKeyMeisai(TekiyoKeyMeisaiColumn.SeikyuKbn, rowIndex).Text))

        '選択された行の請求区分の請求先
        If Not selectedSeikyuKbnData Is Nothing AndAlso selectedSeikyuKbnData.ControlKbn = "1" Then
            shtTekiyoKeyMeisai(TekiyoKeyMeisaiColumn.TokureiName, rowIndex).Enabled = True
        Else
            shtTekiyoKeyMeisai(TekiyoKeyMeisaiColumn.TokureiName, rowIndex).Enabled = False
            ' Clearing the text means a disabled row carries no tokurei value.
            shtTekiyoKeyMeisai(TekiyoKeyMeisaiColumn.TokureiName, rowIndex).Text = String.Empty
        End If
    End Sub


    ''' <summary>
    ''' 請求区分マスタからコンボボックスに設定する文字列を取得する
    ''' </summary>
    ''' <param name="seikyuData">請求区分マスタのData</param>
    ''' <returns>コンボボックスに設定する文字列</returns>
    Private Function GetSeikyuKbnItemValue(ByVal seikyuData As ZaiFwSeikyuKbnData) As String
        ' The code is left-aligned in width 2, e.g. code "1" and name "Foo" give "1 :Foo". Longer
        ' codes are not cut.
        Return String.Format("{0,-2}:{1}", seikyuData.Code, seikyuData.MasterHyojiName)
    End Function

    ''' <summary>
    ''' 特例事項マスタからコンボボックスに設定する文字列を取得する
    ''' </summary>
    ''' <param name="tokureiData">特例事項のData</param>
    ''' <returns>コンボボックスに設定する文字列</returns>
    Private Function GetTokureiItemValue(ByVal tokureiData As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow) As String
        ' No padding is applied here, e.g. Renban 3 and name "X" give "3:X".
        Return tokureiData.Renban & ":" & tokureiData.TokureiName
    End Function

    ''' <summary>
    ''' コンボボックスの文字列から表示されている文字列を取得する
    ''' </summary>
    ''' <param name="value">表示している値</param>
    Private Function GetComboItemName(ByVal value As String) As String
        ' The value must not be Nothing, since Trim is called on it directly.
        If value.Trim() = String.Empty OrElse value.IndexOf(":") = -1 Then
            Return String.Empty
        End If
        ' Returns the text after the first colon, e.g. "1 :Foo" gives "Foo";
        ' a name containing ":" is kept whole.
        Return value.Split(New Char() {":"c}, 2)(1)
    End Function

#End Region

End Class
