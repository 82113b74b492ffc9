' Shows a selectable list of invoice special-case entries inside the guide from frmZaiFwGuideBase.
' InitializeGuide must run first: it marks the control initialized, takes the parent form's user
' context, fetches the entries through the service gateway and builds a two-column DataSet from
' them. DisplayGuide then hands that DataSet to the base guide. GetTokureiName and GetSelectRow
' look entries up in the fetched data by the context's JimushoID and a serial number.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

Public Class frmZaiFwTokureiGuide
    Inherits frmZaiFwGuideBase
    Implements ZaiGuideInterface


    ''' <summary>
    ''' Guards makeGuideDs so the DataSet is built only after InitializeGuide has run.
    ''' </summary>
    Private isInitialize As Boolean = False

    Private invoiceTokureiInfo As Zai.Fw.Data.ZaiInvoiceTokureiInfoData

    Private Guideds As DataSet

#Region "プロパティ"
    <Category("Jalnorex"), DefaultValue(True), Description("ガイドを表示する際にFormPositionConfigを使用するかを取得または設定します")>
    Public Property IsUseGuideFormPositionConfig As Boolean = True

    Public ReadOnly Property GuideData As Zai.Fw.Data.ZaiInvoiceTokureiInfoData
        Get
            Return invoiceTokureiInfo
        End Get
    End Property
#End Region

#Region "メソッド"

    Public Sub InitializeGuide() Implements ZaiGuideInterface.InitializeGuide

        ' Set before GetDBtoGuideData, otherwise makeGuideDs would exit early and Guideds would
        ' stay Nothing.
        isInitialize = True

        ' The gateway call and the lookups below both read UserContext, so it must be copied from
        ' the parent form first.
        Me.UserContext = Me.ParentForm.UserContext

        GetDBtoGuideData()

        Me.GuideTitle = "帳簿のみ保存の特例"
        ' Indexes 0 and 1 match the Code and Name columns built in makeGuideDs.
        Me.DataIndexTargetCode = 0 '表示する項目選択
        Me.DataIndexTargetName = 1 '表示する項目選択

        ReDim Me.ColumnFormats(1)
        Me.ColumnFormats(0).Name = "区分"
        Me.ColumnFormats(0).ColumnWidth = 40
        Me.ColumnFormats(0).Visible = True
        Me.ColumnFormats(1).Name = "特例名称"
        Me.ColumnFormats(1).ColumnWidth = 203
        Me.ColumnFormats(1).Visible = True

    End Sub

    Public Sub GetDBtoGuideData() Implements ZaiGuideInterface.GetDBtoGuideData
        ' Skipped in the designer so that no service call is made at design time.
        If Me.DesignMode Then Exit Sub

        invoiceTokureiInfo = New ServiceGateway.ZaiFwInvoiceTokureiInfoLogicGW().GetInvoiceTokureiInfo(UserContext)

        makeGuideDs()

    End Sub

    Private Sub makeGuideDs()

        If Me.DesignMode Then Exit Sub
        If isInitialize = False Then Exit Sub

        Guideds = New DataSet("TokureiDs")
        Guideds.CaseSensitive = True
        Guideds.Tables.Add("GuideInfo")
        Guideds.Tables(0).Columns.Add(New DataColumn("Code", GetType(System.String)))
        Guideds.Tables(0).Columns.Add(New DataColumn("Name", GetType(System.String)))
        Dim dr As DataRow
        For Each tokurei As Zai.Fw.Data.ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow In invoiceTokureiInfo.M_ZaiInvoiceTokureiInfo
            dr = Guideds.Tables(0).NewRow
            ' The serial number gets a "+" prefix, so Renban 3 is shown as code "+3".
            dr("Code") = "+" & tokurei.Renban
            dr("Name") = tokurei.TokureiName
            Guideds.Tables(0).Rows.Add(dr)
        Next
        ' Commits the added rows so the table holds no pending changes when shown.
        Guideds.AcceptChanges()

    End Sub

    Public Overloads Sub DisplayGuide()

        Me.DisplayGuide(Guideds)
        ' When the position config is not used, the base display is followed by an explicit
        ' SetGuidePosition on the guide form, if one exists.
        If Not Me.IsUseGuideFormPositionConfig Then
            If Me.m_GuideForm IsNot Nothing Then
                Me.m_GuideForm.SetGuidePosition()
            End If
        End If
    End Sub

    Public Function GetTokureiName(ByVal Number As Integer) As String

        ' Looks up by the current JimushoID plus the given serial, and returns Nothing when no row
        ' matches.
        Dim row As Zai.Fw.Data.ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow = invoiceTokureiInfo.M_ZaiInvoiceTokureiInfo.FindByJimushoIDRenban(UserContext.JimushoID, Number)
        If row IsNot Nothing Then
            Return row.TokureiName
        End If

        Return Nothing

    End Function

    Public Function GetSelectRow(Number As Integer) As Zai.Fw.Data.ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow

        ' Same lookup as GetTokureiName, but returns the whole row.
        Dim row As Zai.Fw.Data.ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow = invoiceTokureiInfo.M_ZaiInvoiceTokureiInfo.FindByJimushoIDRenban(UserContext.JimushoID, Number)
        If row IsNot Nothing Then
            Return row
        End If

        Return Nothing
    End Function

#End Region

    Private Sub frmZaiFwKazeiKbnGuide_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Releases the references to the fetched data and the built DataSet.
        Me.invoiceTokureiInfo = Nothing
        Me.Guideds = Nothing
    End Sub
End Class
