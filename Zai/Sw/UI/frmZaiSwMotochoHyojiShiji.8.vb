' Fills the form's read-only color-search summary and two combo boxes from data the form already
' holds. SetColorShiji turns each stored color criterion (input kind, tax rate, taxable range,
' billing kind) into label text through master rows or service gateway lookups, showing "指定なし"
' when nothing matches. It then copies the background colors and enables or disables both color
' group boxes according to IsUseShohizei. The two combo builders clear their lists first, so they
' can be called again, and both holders must be loaded before any of these methods run.
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.Library
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.Data

Partial Public Class frmZaiSwMotochoHyojiShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    '画面共通定数
    Private Enum InputKbn
        Zeigai = 0
        Zeinuki = 1
        Zeikomi = 2
    End Enum

    Private Enum KariKashiKbn
        KariKashi = 0
        Kari = 1
        Kashi = 2
    End Enum

    Private Enum SeikyuKbn
        Nashi = 0
        Ari = 1
        Fumei = 9
    End Enum

    Private Enum NaibuTorihikiKbn
        Fukumu = 0
        Fukumanai = 1
        NaibuTorihiki = 2
    End Enum

    Private Enum KessanShiwakeKbn
        Fukumu = 0
        Fukumanai = 1
    End Enum

    '全引数保持データ

    '色指示の設定
    Private Sub SetColorShiji()
        Dim myColorSearchShijiData As ZaiFwColorSearchShijiData = m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData

        '入力区分
        Dim row As DataRow
        ' The stored input kind is compared with each row's KbnNameItemID as a string, so an unset
        ' or unknown value finds no row and falls to "指定なし".
        row = m_ShiwakeInputBaseDataHolder.InputKbnName.M_ZaiKbnNameInfo.AsEnumerable.FirstOrDefault(Function(x) NullReplace.NStr(x("KbnNameItemID")) = myColorSearchShijiData.ColorInputKbn)
        If row Is Nothing Then
            Me.lblColorInputKbn.Text = "指定なし"
        Else
            Me.lblColorInputKbn.Text = NullReplace.NStr(row("KbnNameItemName1"))
        End If

        '税区分
        Dim shohizeiKbnLogicGW = New Fw.UI.ServiceGateway.ZaiFwShohizeiKbnLogicGW
        ' This reference date depends on the period kind and is reused for the billing-kind master
        ' below, so both lookups resolve against the same date.
        Dim myTargetDate As DateTime = ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, Me.myDataHolder.KiKbn)
        Dim res As Fw.Data.ZaiFwZeiritsuListData = shohizeiKbnLogicGW.GetZeiritsu(Me.UserContext, Me.m_ShiwakeInputBaseDataHolder.Zeiritsu, Me.m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).UseBeforeTermNewTax, myTargetDate, myColorSearchShijiData.ColorZeiritsuKbn)

        ' A Nothing result or a result with Code 1 is treated as no tax rate chosen.
        If (res Is Nothing) OrElse (res.Code = 1) Then
            Me.lblColorZeiritsuKbn.Text = "指定なし"
        Else
            Me.lblColorZeiritsuKbn.Text = res.ZeiritsuName
        End If

        '課税区分
        If myColorSearchShijiData.ColorKazeiKbnFrom < 0 AndAlso myColorSearchShijiData.ColorKazeiKbnTo < 0 Then
            Me.lblColorKazeiKbn.Text = "指定なし"
        Else
            Dim kazeiKbnFrom As Integer = If(myColorSearchShijiData.ColorKazeiKbnFrom < 0, 0, myColorSearchShijiData.ColorKazeiKbnFrom)
            Dim kazeiKbnTo As Integer = If(myColorSearchShijiData.ColorKazeiKbnTo < 0, 0, myColorSearchShijiData.ColorKazeiKbnTo)
            Me.lblColorKazeiKbn.Text = String.Format("{0} ～ {1}", kazeiKbnFrom, kazeiKbnTo)
        End If

        '請求区分
        Dim seikyuKbnLogicGW = New Fw.UI.ServiceGateway.ZaiFwSeikyuKbnLogicGW
        ' The billing-kind master depends on the advisor's starting fiscal year, the reference
        ' date and two flags from the first basic-info row, so the name shown comes from the
        ' master that applies on that date.
        Dim seikyuKbnMaster As ReadOnlyCollection(Of Fw.Data.ZaiFwSeikyuKbnData) = seikyuKbnLogicGW.GetSeikyuKbnMaster(Me.UserContext,
                                                                                                            Me.UserContext.Komonsaki.FromJigyoNendo,
                                                                                                            myTargetDate,
                                                                                                            m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).UseKeikasochiOutSide,
                                                                                                            m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)
        Dim selectedSeikyuKbn As Fw.Data.ZaiFwSeikyuKbnData = seikyuKbnMaster.FirstOrDefault(Function(x) x.SeikyuKbn = myColorSearchShijiData.ColorSeikyuKbn)
        If selectedSeikyuKbn Is Nothing Then
            Me.lblColorSeikyuKbn.Text = "指定なし"
        Else
            Me.lblColorSeikyuKbn.Text = selectedSeikyuKbn.MasterHyojiName
        End If

        Me.lblBackColor.Appearance.BackColor = m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.BackColor

        ' The Boolean flag is shown as "する" when True and "しない" when False.
        Me.lblKeigenZeiColorDisplayKbn.Text = If(myColorSearchShijiData.KeigenZeiColorDisplayKbn, "する", "しない")
        Me.lblKeigenZeiBackColor.Appearance.BackColor = m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.KeigenBackColor
        myColorSearchShijiData = Nothing

        '消費税計算区分により利用しない場合にはグループボックスをdisabledにする
        If Me.IsUseShohizei() Then
            Me.gpbColorShiji.Enabled = True
            Me.gpbKeigenZeiColorShiji.Enabled = True
        Else
            Me.gpbColorShiji.Enabled = False
            Me.gpbKeigenZeiColorShiji.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' 消費税を利用して使っているかの判定
    ''' </summary>
    ''' <returns>消費税計算をしている場合Trueそうでない場合Falseが返されます</returns>
    Protected Function IsUseShohizei() As Boolean
        ' Returns False only when the advisor's KazeiKbn is the string "0" and
        ' MenzeiShohizeiCalcKbn is False; every other combination counts as using consumption tax.
        ' Both tables need a first row.
        If KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") AndAlso BasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn = False Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Items go in a fixed order: a blank entry, " :未設定", one "Renban:TokureiName" entry per
    ''' special-rule row in table order, then "*:その他".
    ''' </summary>
    Private Sub SetCmbTokurei()
        Me.cmbTokurei.Items.Clear()
        Me.cmbTokurei.Items.Add("")
        Me.cmbTokurei.Items.Add(" :未設定")
        For Each dataRow As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow In Me.MotochoHyojiShijiResultData.TokureiData.M_ZaiInvoiceTokureiInfo.Rows
            Me.cmbTokurei.Items.Add(dataRow.Renban.ToString() + ":" + dataRow.TokureiName)
        Next
        Me.cmbTokurei.Items.Add("*:その他")
    End Sub

    ''' <summary>
    ''' The list holds a blank first item with value 0, then one item for each name row with
    ''' KbnNameID 93. That row's KbnNameItemID, converted to Integer, serves as both the image index
    ''' into FintechImageList and the item value, so the image list needs an image at every such ID.
    ''' </summary>
    Public Sub SetCboImportShiwake()
        Me.cboImportShiwake.Items.Clear()
        Me.cboImportShiwake.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Nothing, "", "", 0))
        Dim kbnRows As DataRow() = m_MotochoHyojiShijiResultData.ZaiKbnNameData.M_ZaiKbnNameInfo.Select("KbnNameID = 93")
        For Each kbnRow As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow In kbnRows
            Me.cboImportShiwake.Items.Add(New GrapeCity.Win.Input.ComboItem(0, Me.FintechImageList.Images(CInt(kbnRow.KbnNameItemID)), kbnRow.KbnNameItemName2, "", CInt(kbnRow.KbnNameItemID)))
        Next
    End Sub

End Class
