' Provides a picker of KazeiKbn codes and names on top of frmZaiFwGuideBase. InitializeGuide must
' run first: it sets isInitialize, takes UserContext from the parent form and calls
' GetDBtoGuideData, which loads the KazeiKbn and basic-info data sets and then calls makeGuideDs.
' makeGuideDs asks ZaiFwShohizeiKbnLogicGW for the entries that match the current filter
' properties and keeps them in m_GuideData. It also appends a second, fixed-filter list to
' m_GuideData2 and rebuilds Guideds, the Code/Name table that DisplayGuide shows. Changing
' GuideType, KazeiType, JigyobunruiType, KiKbn or IsInvalidKazeiKbnUse rebuilds that table, while
' GetKazeiKbnName and GetSelectRow look codes up in both lists, with -1 standing for 主勘定に従う.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Public Class frmZaiFwKazeiKbnGuide
    Inherits frmZaiFwGuideBase
    Implements ZaiGuideInterface

    ''' <summary>
    ''' Only InitializeGuide sets this; until then makeGuideDs returns at once, so property setters
    ''' run during setup never reach the logic gateway before UserContext and the data sets exist.
    ''' </summary>
    Private isInitialize As Boolean = False

    Private m_GuideType As String = ""
    <Description("ガイドタイプを取得または設定します"),
    Category("Jalnorex"),
    DefaultValue("")>
    Public Property GuideType() As String
        Get
            Return m_GuideType
        End Get
        Set(ByVal value As String)
            ' Only a real change triggers a rebuild; assigning the current value leaves Guideds
            ' untouched.
            If m_GuideType <> value Then
                m_GuideType = value
                makeGuideDs()
            End If
        End Set
    End Property

    Private m_KazeiType As String = ""
    <DefaultValue(""), Description("課税タイプを取得または設定します"), Category("Jalnorex")> _
    Public Property KazeiType() As String
        Get
            Return m_KazeiType
        End Get
        Set(ByVal value As String)
            If m_KazeiType <> value Then
                m_KazeiType = value
                makeGuideDs()
            End If
        End Set
    End Property

    Private m_JigyobunruiType As Boolean = False
    <Category("Jalnorex"),
    DefaultValue(False),
    Description("事業分類タイプを取得または設定します")>
    Public Property JigyobunruiType() As Boolean
        Get
            Return m_JigyobunruiType
        End Get
        Set(ByVal value As Boolean)
            If m_JigyobunruiType <> value Then
                m_JigyobunruiType = value
                makeGuideDs()
            End If
        End Set
    End Property

    <DefaultValue(""),
     Description("データセットを取得または設定します"),
     Category("Jalnorex")>
    Public Property GuideData() As ZaiFwKazeiKbnData()
        Get
            Return m_GuideData
        End Get
        Set(ByVal value As ZaiFwKazeiKbnData())
            m_GuideData = value
        End Set
    End Property

    Private m_KiKbn As ZaiFwConst.KiKbn = ZaiFwConst.KiKbn.SystemUseKi
    <Description("期区分を取得または設定します"),
     Category("Jalnorex")>
    Public Property KiKbn As ZaiFwConst.KiKbn
        Get
            Return m_KiKbn
        End Get
        Set(value As ZaiFwConst.KiKbn)
            ' This setter tests DesignMode itself, and makeGuideDs also returns early in design
            ' mode, so no rebuild happens in the designer either way.
            If m_KiKbn.Equals(value) = False Then
                m_KiKbn = value

                If Not Me.DesignMode Then
                    Call makeGuideDs()
                End If

            End If
        End Set
    End Property

    Private m_IsInvalidKazeiKbnUse As New ZaiFwInvalidKazeiKbnUseSettingData
    <Browsable(False),
     Description("ライセンス管理で無効になる課税区分を使用するかを取得または設定します")>
    Public Property IsInvalidKazeiKbnUse() As ZaiFwInvalidKazeiKbnUseSettingData
        Get
            Return m_IsInvalidKazeiKbnUse
        End Get
        Set(value As ZaiFwInvalidKazeiKbnUseSettingData)
            ' Equality is decided by the settings object's own Equals, so a new instance that
            ' reports equal does not replace the stored one or cause a rebuild.
            If value.Equals(m_IsInvalidKazeiKbnUse) = False Then
                m_IsInvalidKazeiKbnUse = value
                If Not Me.DesignMode Then
                    Call makeGuideDs()
                End If
            End If
        End Set
    End Property

    Private basicInfoDs As ZaiBasicInfoData
    Private Kazeids As ZaiKazeiKbnData
    ''' <summary>
    ''' Entries for the current filter settings; this stays Nothing until the first rebuild after
    ''' InitializeGuide.
    ''' </summary>
    Private m_GuideData() As ZaiFwKazeiKbnData
    ''' <summary>
    ''' Entries from the fixed JigyobunruiKbn query; each rebuild appends to this list, so lookups
    ''' return the earliest matching entry added.
    ''' </summary>
    Private m_GuideData2 As New List(Of ZaiFwKazeiKbnData)
    Private KazeiView As DataView ' 課税区分対応ビュー
    Private Guideds As DataSet

    ''' <summary>
    ''' When False, DisplayGuide sets the shown guide form's position itself after display.
    ''' </summary>
    Private _IsUseGuideFormPositionConfig As Boolean = True
    ''' <summary>
    ''' ガイドを表示する際にFormPositionConfigを使用するかを取得または設定します
    ''' </summary>
    <Description("ガイドを表示する際にFormPositionConfigを使用するかを取得または設定します"),
     Category("Jalnorex"),
     DefaultValue(True)>
    Public Property IsUseGuideFormPositionConfig() As Boolean
        Get
            Return _IsUseGuideFormPositionConfig
        End Get
        Set(ByVal value As Boolean)
            _IsUseGuideFormPositionConfig = value
        End Set
    End Property

    ' ガイドの初期化
    Public Sub InitializeGuide() Implements ZaiGuideInterface.InitializeGuide
        ' This must be set before GetDBtoGuideData runs, because makeGuideDs returns while
        ' isInitialize is False, and the gateways need UserContext.
        isInitialize = True
        UserContext = ParentForm.UserContext
        Call GetDBtoGuideData()

        GuideTitle = "課税区分"
        ' Column 0 of GuideInfo (Code) supplies the selected code, and column 1 (Name) supplies
        ' the shown name.
        DataIndexTargetCode = 0
        DataIndexTargetName = 1

        ' An upper bound of 1 gives two formats, matching the Code and Name columns that
        ' makeGuideDs builds.
        ColumnFormats = New JalnorexGuide2.GuideColumnFormat(1) {}

        ColumnFormats(0).Name = "区分"
        ColumnFormats(0).ColumnWidth = 40
        ColumnFormats(0).Visible = True

        ColumnFormats(1).Name = "課税区分名称"
        ColumnFormats(1).ColumnWidth = 203
        ColumnFormats(1).Visible = True
    End Sub

    ' DBからデータを取得→ガイドデータに反映(本クラス内で使用)
    Public Sub GetDBtoGuideData() Implements ZaiGuideInterface.GetDBtoGuideData
        If Me.DesignMode Then Return

        ' A parent form that implements IZaiFwBaseDataInterface acts as a shared cache: the first
        ' guide fetches the data sets and stores them there, and later guides reuse them. Each
        ' guide takes a Copy, so its own rows stay independent of the cached ones.
        If TypeOf Me.ParentForm Is IZaiFwBaseDataInterface Then
            Dim ParentBaseDataIF As IZaiFwBaseDataInterface = DirectCast(Me.ParentForm, IZaiFwBaseDataInterface)
            If ParentBaseDataIF.IZaiFwBaseData.IKazeiKbnData Is Nothing Then
                ParentBaseDataIF.IZaiFwBaseData.IKazeiKbnData = New ZaiFwKazeiKbnLogicGW().GetKazeiKbn(UserContext)
            End If
            Kazeids = DirectCast(ParentBaseDataIF.IZaiFwBaseData.IKazeiKbnData, ZaiKazeiKbnData).Copy()
            If ParentBaseDataIF.IZaiFwBaseData.IBasicInfoData Is Nothing Then
                ParentBaseDataIF.IZaiFwBaseData.IBasicInfoData = New ZaiFwBasicInfoLogicGW().GetBasicInfoData(UserContext)
            End If
            basicInfoDs = DirectCast(ParentBaseDataIF.IZaiFwBaseData.IBasicInfoData, ZaiBasicInfoData).Copy()
        Else
            ' Without that cache, both data sets are fetched anew on every call.
            Kazeids = New ZaiFwKazeiKbnLogicGW().GetKazeiKbn(UserContext)
            basicInfoDs = New ZaiFwBasicInfoLogicGW().GetBasicInfoData(UserContext)
        End If

        Call makeGuideDs()
    End Sub

    Private Sub makeGuideDs()
        If Me.DesignMode Then Return

        If isInitialize = False Then Return

        Dim newRow As DataRow
        Dim LogicGW As New ZaiFwShohizeiKbnLogicGW
        ' Nothing (no category matches) is read as an empty list.
        m_GuideData = If(LogicGW.GetKazeiKbnList(UserContext, Kazeids, JigyobunruiType, KazeiType, GuideType, m_KiKbn, m_IsInvalidKazeiKbnUse), New ZaiFwKazeiKbnData() {})

        '課税区分が主勘定と同じ課税区分取得
        Dim jigyoView As New DataView(Kazeids.M_ZaiKazeiKbn)
        ' This keeps only rows where both ShiwakeKazeiShiyoKbn and JigyobunruiKbn are True;
        ' ToTable gives a standalone table, which Merge then copies into the temporary ds.
        jigyoView.RowFilter = "ShiwakeKazeiShiyoKbn=True AND JigyobunruiKbn=True"
        'MERGE対象課税区分データ（主勘定と同じ課税区分データ（分類なし)）
        Using ds As New ZaiKazeiKbnData
            ds.M_ZaiKazeiKbn.Merge(jigyoView.ToTable)
            ' Built with JigyobunruiType True and KazeiType "1" whatever this guide's own
            ' settings are; only GuideType, period and licence settings follow the properties.
            ' The logic returns Nothing when no category matches; nothing is added then.
            Dim jigyoList = LogicGW.GetKazeiKbnList(UserContext, ds, True, "1", GuideType, m_KiKbn, m_IsInvalidKazeiKbnUse)
            If jigyoList IsNot Nothing Then Me.m_GuideData2.AddRange(jigyoList)
        End Using

        ' Guideds is replaced rather than cleared, so a table handed out earlier keeps its old
        ' rows.
        Me.Guideds = New DataSet("Kazeids")
        ' String comparisons in this data set, such as in Select or row filters, distinguish upper
        ' and lower case.
        Me.Guideds.CaseSensitive = True
        Me.Guideds.Tables.Add("GuideInfo")
        Me.Guideds.Tables(0).Columns.Add(New DataColumn("Code", GetType(String)))
        Me.Guideds.Tables(0).Columns.Add(New DataColumn("Name", GetType(String)))

        ' This reads the first M_ZaiBasicInfo row, so basicInfoDs must hold at least one row;
        ' codes in the returned list are left out of the table.
        Dim KazeiKbnExclusionList As List(Of Integer) = ZaiFwUIUtil.GetKazeiKbnExclusionList(basicInfoDs.M_ZaiBasicInfo(0))
        ' For GuideType "2", an entry with an empty Code heads the list; GetKazeiKbnName and
        ' GetSelectRow stand for that entry with -1.
        If GuideType = "2" Then
            '内部に追加
            newRow = Me.Guideds.Tables(0).NewRow()
            newRow("Code") = ""
            newRow("Name") = "主勘定に従う"
            Me.Guideds.Tables(0).Rows.Add(newRow)
        End If

        For Each kazeiKbnData As ZaiFwKazeiKbnData In m_GuideData
            ' Only the table is filtered; excluded codes stay in m_GuideData, so GetKazeiKbnName
            ' and GetSelectRow still find them.
            If Not KazeiKbnExclusionList.Contains(kazeiKbnData.KazeiKbn) Then
                newRow = Me.Guideds.Tables(0).NewRow()
                ' The Integer code is stored as text in the String column, so KazeiKbn 12 becomes
                ' "12".
                newRow("Code") = kazeiKbnData.KazeiKbn
                newRow("Name") = kazeiKbnData.Name
                Me.Guideds.Tables(0).Rows.Add(newRow)
            End If
        Next

        ' Marks every added row as unchanged, so the table starts with no pending changes.
        Me.Guideds.AcceptChanges()
    End Sub

    Public Overloads Sub DisplayGuide()
        ' Shows whatever the last rebuild produced; before InitializeGuide, Guideds is Nothing.
        Call Me.DisplayGuide(Me.Guideds)

        If Not Me.IsUseGuideFormPositionConfig AndAlso m_GuideForm IsNot Nothing Then
            m_GuideForm.SetGuidePosition()
        End If

    End Sub

    Public Function GetKazeiKbnName(ByVal KazeiKbn As Integer) As String
        Dim Name As String = Nothing
        ' -1 stands for the 主勘定に従う entry, which has no item in either list.
        If KazeiKbn = -1 Then
            Name = "主勘定に従う"
            Return Name
        End If
        ' m_GuideData is searched first and m_GuideData2 second; a code found in neither returns
        ' Nothing, while a code that appears only in the fixed JigyobunruiKbn list is found by the
        ' second search.
        For Each kazeiKbnData As ZaiFwKazeiKbnData In m_GuideData
            If KazeiKbn = kazeiKbnData.KazeiKbn Then
                Name = kazeiKbnData.Name
                Exit For
            End If
        Next

        If Name Is Nothing Then
            Dim ksData = m_GuideData2.FirstOrDefault(Function(x) x.KazeiKbn = KazeiKbn)
            If ksData IsNot Nothing Then
                Name = ksData.Name
            End If
        End If

        Return Name
    End Function

    ''' <summary>データのある行を取得</summary>
    Public Function GetSelectRow(ByVal KazeiKbn As Integer) As ZaiFwKazeiKbnData
        ' Uses the same search order as GetKazeiKbnName but returns the entry itself. For -1 it
        ' builds a new object with "0" flags and empty display names; otherwise it returns the
        ' instance held in the list, so changes the caller makes show up in later lookups.
        Dim row As ZaiFwKazeiKbnData = Nothing
        If KazeiKbn = -1 Then
            row = New ZaiFwKazeiKbnData
            row.KazeiKbn = -1
            row.KazeiYukoKbn = "0"
            row.SeikyuYukoKbn = "0"
            row.Name = "主勘定に従う"
            row.HyojiName1 = ""
            row.HyojiName2 = ""
            row.ShikibetsuKbn1 = "0"
            row.ShikibetsuKbn2 = "0"
            Return row
        End If
        ' p follows the loop position, so m_GuideData(p) is the same entry as kazeiKbnData.
        Dim p As Integer = 0
        For Each kazeiKbnData As ZaiFwKazeiKbnData In m_GuideData
            If KazeiKbn = kazeiKbnData.KazeiKbn Then
                row = m_GuideData(p)
                Exit For
            End If
            p += 1
        Next
        If row Is Nothing Then
            row = m_GuideData2.FirstOrDefault(Function(x) x.KazeiKbn = KazeiKbn)
        End If
        Return row
    End Function


    Private Sub frmZaiFwKazeiKbnGuide_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        ' Drops this guide's references to its data sets and its settings once the form is
        ' disposed.
        m_IsInvalidKazeiKbnUse = Nothing
        basicInfoDs = Nothing
        Kazeids = Nothing
        m_GuideData = Nothing
        KazeiView = Nothing
        Guideds = Nothing
    End Sub
End Class
