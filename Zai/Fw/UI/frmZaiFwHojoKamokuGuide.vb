' Shows the sub-accounts (補助科目) of one account, chosen by KamokuNaibuID, and converts between
' sub-account codes, internal IDs and names. GetDBtoGuideData loads sub-accounts by
' space-sub-account setting (Hojods), all sub-accounts (HojoAllDs) and accounts (Kanjods), as
' cash-flow sets or as copies of sets cached on a parent form implementing
' IZaiFwBaseDataInterface. MakeGuideDs filters both views to the current account and builds the
' displayed list from HojoAllView, while the lookups search Hojods under HojoView's filter.
' Whether a blank sub-account with internal ID 0 is listed or accepted depends on IsNullSearch,
' IsObeyUseSpaceHojo and the account's SpaceHojoShiyoKbn.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports GrapeCity.Win.ElTabelle
Public Class frmZaiFwHojoKamokuGuide
    Inherits frmZaiFwGuideBase
    Implements ZaiGuideInterface

    '*******************************************************************************************
    '機能：勘定科目の補助科目一覧を表示するガイドフォーム
    '*******************************************************************************************    
#Region "宣言"
    ''' <summary>
    ''' Applied as the KamokuNaibuID filter on both views; until an account is set the filter uses
    ''' -1.
    ''' </summary>
    Private m_KamokuNaibuID As Integer = -1  '科目内部ID
    Private m_IsCashFlowFlg As Boolean = False 'キャッシュフロー科目フラグ
    Private Hojods As ZaiHojoKamokuData '補助科目データ
    ''' <summary>
    ''' A copy of Hojods in cash-flow mode, otherwise the full sub-account set; the displayed list
    ''' is built from it.
    ''' </summary>
    Private HojoAllDs As ZaiHojoKamokuData '補助科目データ
    Private HojoView As DataView
    Private HojoAllView As DataView
    ''' <summary>
    ''' Read only by GetSpaceHojoShiyoKbn, for each account's SpaceHojoShiyoKbn.
    ''' </summary>
    Private Kanjods As ZaiKanjoKamokuData '勘定科目データ
    Private Guideds As DataSet  'コントロールのデータソース
    ''' <summary>
    ''' ガイドフォームの配置をFormPositionConfig.xmlを使用して取得、設定するか否かの値を保持します
    ''' </summary>
    ''' <remarks>未設定の既定値はTrueを返します</remarks>
    Private _IsUseGuideFormPositionConfig As Boolean = True
    ''' <summary>
    ''' When True, rows with internal ID 0 are listed and a code of only spaces resolves to 0,
    ''' whatever the account setting.
    ''' </summary>
    Private _IsNullSearch As Boolean = False
    ''' <summary>
    ''' Consulted only while IsNullSearch is False: a blank sub-account is then listed, and a code
    ''' of spaces resolved to 0, only if this is True and the account's SpaceHojoShiyoKbn is True.
    ''' </summary>
    Private _IsObeyUseSpaceHojo As Boolean = True

#End Region
#Region "プロパティ"

    ''' <summary>科目内部IDを取得または設定します</summary>
    <Category("Jalnorex"), DefaultValue(-1), Description("科目内部IDを取得または設定します")> _
    Public Property KamokuNaibuID() As Integer
        Get
            Return m_KamokuNaibuID
        End Get
        Set(ByVal Value As Integer)
            ' A new account refilters both views and rebuilds the list; before loading MakeGuideDs
            ' returns at once and the value is applied by the later load.
            If Not m_KamokuNaibuID = Value Then
                m_KamokuNaibuID = Value
                Call MakeGuideDs()
            End If
        End Set
    End Property
    ''' <summary>
    ''' キャッシュフロー勘定科目を取得または設定します
    ''' </summary>
    '''  2016/05/10 追加
    <Category("Jalnorex"), DefaultValue(False), Description("キャッシュフロー勘定科目を取得または設定します")> _
    Public Property IsCashFlowFlg() As Boolean
        Get
            Return m_IsCashFlowFlg
        End Get
        Set(ByVal Value As Boolean)
            ' Only the list is rebuilt here, from the sets already loaded; the choice between
            ' cash-flow and ordinary sets is made in GetDBtoGuideData and follows the value at
            ' load time.
            If Not m_IsCashFlowFlg = Value Then
                m_IsCashFlowFlg = Value
                Call MakeGuideDs()
            End If
        End Set
    End Property

    ''' <summary>
    ''' ガイド内のデータセットを取得または設定します
    ''' </summary>
    <Category("Jalnorex"), DefaultValue(""), Description("ガイド内のデータセットを取得または設定します")> _
    Public Overloads Property GuideData() As ZaiHojoKamokuData
        Get
            Return Hojods
        End Get
        Set(ByVal value As ZaiHojoKamokuData)
            ' Nothing is ignored; any other value throws, so data comes only from
            ' GetDBtoGuideData.
            If value Is Nothing Then Exit Property
            Throw New Exception("VerR04.1より本プロパティへの値の設定は使用できません。")
        End Set
    End Property

    ''' <summary>
    ''' ガイドを表示する際にFormPositionConfigを使用するかを取得または設定します
    ''' </summary>
    <DefaultValue(True), Description("ガイドを表示する際にFormPositionConfigを使用するかを取得または設定します"), Category("Jalnorex")>
    Public Property IsUseGuideFormPositionConfig() As Boolean
        Get
            Return _IsUseGuideFormPositionConfig
        End Get
        Set(ByVal value As Boolean)
            ' Read by DisplayGuide: when False, the guide form's SetGuidePosition is called after
            ' the guide is shown.
            _IsUseGuideFormPositionConfig = value
        End Set
    End Property
    ''' <summary>
    ''' 補助コードが未設定の仕訳を検索するか取得または設定します
    ''' </summary>
    ''' <remarks>指定されている場合、空白の補助が未設定の仕訳を検索します</remarks>
    <Description("補助コードが未設定の仕訳を検索するか取得または設定します"), Category("Jalnorex"), DefaultValue(False)>
    Public Property IsNullSearch() As Boolean
        Get
            Return _IsNullSearch
        End Get
        Set(ByVal value As Boolean)
            _IsNullSearch = value
        End Set
    End Property
    ''' <summary>
    ''' 空白の補助を使用する設定に従って「補助コード指定なし」を使用するか否かを取得または設定します
    ''' IsNullSearch=Trueの場合有効ではありません
    ''' </summary>
    ''' <remarks>科目の決算書の表示順12,13,14,15,44,45,46,47,97にの科目で未設定が推奨の
    ''' 設定もありこの場合を本プロパティで制御します</remarks>
    '''  2016/09/20 追加
    <DefaultValue(True), Description("空白の補助を使用する設定に従って「補助コード指定なし」を使用するか否かを取得または設定します。[IsNullSearch]=Falseの場合に有効です。"), Category("Jalnorex")>
    Public Property IsObeyUseSpaceHojo() As Boolean
        Get
            Return _IsObeyUseSpaceHojo
        End Get
        Set(ByVal value As Boolean)
            _IsObeyUseSpaceHojo = value
        End Set
    End Property
#End Region

#Region "ガイドデータ作成処理"
    '****************************************************************
    'Name：InitializeGuide
    '機能：ガイドを初期化する
    'Param:In　なし
    '****************************************************************
    Public Sub InitializeGuide() Implements ZaiGuideInterface.InitializeGuide
        ' ParentForm must already be set; its context is what the gateways receive in
        ' GetDBtoGuideData.
        MyBase.UserContext = ParentForm.UserContext
        Call GetDBtoGuideData()
        '以下必須の設定

        'ガイドのタイトル
        GuideTitle = "補助科目"
        'コードの対応カラムインデックス
        DataIndexTargetCode = 0
        '名称の対応カラムインデックス
        DataIndexTargetName = 1
        'ガイドのカラムのフォーマットと表示順
        Dim fmts(2) As GuideColumnFormat
        ' Three formats matching the Code, Name and Furigana columns built in MakeGuideDs;
        ' Furigana is also what SelectFurigana searches.
        ColumnFormats = fmts
        ColumnFormats(0).Name = "コード"
        ColumnFormats(0).ColumnWidth = 40
        ColumnFormats(0).Visible = True
        ColumnFormats(1).Name = "補助科目名称"
        ColumnFormats(1).ColumnWidth = 203
        ColumnFormats(1).Visible = True
        ColumnFormats(2).Name = "フリガナ"
        ColumnFormats(2).ColumnWidth = 100
        ColumnFormats(2).Visible = True

    End Sub

    '****************************************************************
    'Name：GetDBtoGuideData
    '機能：DBからデータを取得する
    'Param:In　なし
    '****************************************************************
    Public Sub GetDBtoGuideData() Implements ZaiGuideInterface.GetDBtoGuideData
        Dim clsHojoLoGW As New ZaiFwHojoKamokuLogicGW
        If IsCashFlowFlg Then
            ' Cash-flow data is not cached on the parent; HojoAllDs is a copy of the same data so
            ' each set has its own default view and filter.
            Hojods = clsHojoLoGW.GetCFHojoKamokuDataBySpaceHojoShiyoKbn(UserContext)
            Hojods.AcceptChanges()

            HojoAllDs = CType(Hojods.Copy, ZaiHojoKamokuData)
            Kanjods = New ZaiFwKanjoKamokuLogicGW().GetCFKanjoKamoku(UserContext)
            Kanjods.AcceptChanges()
        Else

            ' For a parent form implementing IZaiFwBaseDataInterface, each set is fetched once
            ' into the parent's IZaiFwBaseData and this guide works on a Copy, so guides on one
            ' form share one fetch while this guide's filters and disposal leave the cached set
            ' untouched.
            If TypeOf Me.ParentForm Is IZaiFwBaseDataInterface Then
                If DirectCast(Me.ParentForm, IZaiFwBaseDataInterface).IZaiFwBaseData.IHojoKamokuDataBySpHojo Is Nothing Then
                    DirectCast(Me.ParentForm, IZaiFwBaseDataInterface).IZaiFwBaseData.IHojoKamokuDataBySpHojo = clsHojoLoGW.GetHojoKamokuDataBySpaceHojoShiyoKbn(UserContext)
                End If
                Hojods = DirectCast(DirectCast(Me.ParentForm, IZaiFwBaseDataInterface).IZaiFwBaseData.IHojoKamokuDataBySpHojo.Copy, ZaiHojoKamokuData)
            Else
                Hojods = clsHojoLoGW.GetHojoKamokuDataBySpaceHojoShiyoKbn(UserContext)
            End If

            If TypeOf Me.ParentForm Is IZaiFwBaseDataInterface Then
                If DirectCast(Me.ParentForm, IZaiFwBaseDataInterface).IZaiFwBaseData.IHojoKamokuData Is Nothing Then
                    DirectCast(Me.ParentForm, IZaiFwBaseDataInterface).IZaiFwBaseData.IHojoKamokuData = clsHojoLoGW.GetHojoKamoku(UserContext)
                End If
                HojoAllDs = DirectCast(DirectCast(Me.ParentForm, IZaiFwBaseDataInterface).IZaiFwBaseData.IHojoKamokuData.Copy, ZaiHojoKamokuData)
            Else
                HojoAllDs = clsHojoLoGW.GetHojoKamoku(UserContext)
            End If

            If TypeOf Me.ParentForm Is IZaiFwBaseDataInterface Then
                If DirectCast(Me.ParentForm, IZaiFwBaseDataInterface).IZaiFwBaseData.IKanjoKamokuData Is Nothing Then
                    DirectCast(Me.ParentForm, IZaiFwBaseDataInterface).IZaiFwBaseData.IKanjoKamokuData = New ZaiFwKanjoKamokuLogicGW().GetKanjoKamoku(UserContext)
                End If
                Kanjods = DirectCast(DirectCast(Me.ParentForm, IZaiFwBaseDataInterface).IZaiFwBaseData.IKanjoKamokuData.Copy, ZaiKanjoKamokuData)
            Else
                Kanjods = New ZaiFwKanjoKamokuLogicGW().GetKanjoKamoku(UserContext)
            End If

        End If

        ' Views are taken only after all three sets exist; MakeGuideDs then applies the current
        ' account, so properties set before loading take effect here.
        HojoView = Hojods.M_ZaiHojoKamoku.DefaultView
        HojoAllView = HojoAllDs.M_ZaiHojoKamoku.DefaultView
        Call MakeGuideDs()
    End Sub

    '****************************************************************
    'Name：MakeGuideDs
    '機能：表示するガイドソースを生成する
    'Param:In　なし
    '****************************************************************
    Private Sub MakeGuideDs()

        ' Before loading or in the designer there is nothing to filter, and Guideds stays as it
        ' was.
        If HojoView Is Nothing Then Exit Sub
        If Me.DesignMode = True Then Exit Sub

        ' Both views share the account filter: HojoView limits the lookups, HojoAllView the
        ' displayed list.
        HojoView.RowFilter = "KamokuNaibuID = " & KamokuNaibuID
        HojoView.Sort = "HojoCode"

        HojoAllView.RowFilter = "KamokuNaibuID = " & KamokuNaibuID
        HojoAllView.Sort = "HojoCode"

        ' A new set is built on each call; in cash-flow mode it starts with a '***' row for all
        ' sub-accounts, which GetHojoNaibuID maps to 999 and GetHojoName maps back.
        Guideds = New DataSet("Hojods")
        Guideds.CaseSensitive = True

        With Guideds
            .Tables.Add("GuideInfo")

            .Tables(0).Columns.Add(New DataColumn("Code", GetType(String)))
            .Tables(0).Columns.Add(New DataColumn("Name", GetType(String)))
            .Tables(0).Columns.Add(New DataColumn("Furigana", GetType(String)))
            Dim dr As DataRow
            If IsCashFlowFlg Then
                dr = .Tables(0).NewRow
                dr("Code") = "***"
                dr("Name") = "全補助指定"
                dr("Furigana") = "ｾﾞﾝﾎｼﾞｮｼﾃｲ"
                .Tables(0).Rows.Add(dr)
            End If
            For Each lDRV As DataRowView In HojoAllView
                ' Cash-flow mode and IsNullSearch both list every row; otherwise only rows whose
                ' HojoNaibuID is 0 can be skipped.
                If Not IsCashFlowFlg Then
                    If Not IsNullSearch Then
                        ' With IsObeyUseSpaceHojo False every row with ID 0 is skipped; with it
                        ' True such a row is skipped only when GetSpaceHojoShiyoKbn is False for
                        ' its account. Example: ID 0 under an account with SpaceHojoShiyoKbn True
                        ' is listed when the property is True and skipped when it is False.
                        If (IsNullSearch OrElse IsObeyUseSpaceHojo OrElse NullReplace.NInt(lDRV.Item("HojoNaibuID")) = 0) AndAlso (Not IsObeyUseSpaceHojo OrElse ((Not GetSpaceHojoShiyoKbn(NullReplace.NInt(lDRV.Item("KamokuNaibuID"))) OrElse NullReplace.NInt(lDRV.Item("HojoNaibuID")) <> 0) AndAlso NullReplace.NInt(lDRV.Item("HojoNaibuID")) = 0)) Then
                            Continue For
                        End If
                    End If
                End If

                dr = .Tables(0).NewRow
                dr("Code") = lDRV.Item("HojoCode")
                dr("Name") = lDRV.Item("HyojiName")
                dr("Furigana") = lDRV.Item("Furigana")
                .Tables(0).Rows.Add(dr)
            Next
            .AcceptChanges()
        End With


    End Sub
#End Region

#Region "ガイド表示処理"
    '****************************************************************
    'Name：DisplayGuide
    '機能：ガイドを表示する
    'Param:In　なし
    '****************************************************************
    Public Overloads Sub DisplayGuide()
        MyBase.DisplayGuide(Guideds)
        ' When FormPositionConfig is not used, the position is set by the guide form itself after
        ' the base has shown it.
        If Not (IsUseGuideFormPositionConfig) AndAlso m_GuideForm IsNot Nothing Then
            m_GuideForm.SetGuidePosition()
        End If
    End Sub

#End Region

#Region "ガイド選択処理"

    '****************************************************************
    'Name:GetHojoNaibuID
    '機能:補助コードから補助内部IDを返す
    'Param:In 補助コード
    'Return 補助内部ＩＤ。見つからなかった場合は-1
    '****************************************************************
    Public Function GetHojoNaibuID(ByVal HojoCode As String) As Integer
        Dim wWhere As String = "HojoCode = '" & Strings.EscapeQ(HojoCode, False) & "'"
        Dim returnVal As Integer = -1
        ' Resolution order: in cash-flow mode '***' gives 999; an empty string gives -1; a string
        ' of only spaces gives 0 when IsNullSearch is True or IsObeyUseSpaceHojo and the account's
        ' SpaceHojoShiyoKbn are both True, else -1; any other code is searched.
        If IsCashFlowFlg Then
            If HojoCode = "***" Then
                returnVal = 999
                Return returnVal
            End If

        End If
        If HojoCode.Equals(String.Empty) Then
            Return returnVal
        ElseIf HojoCode.Trim.Equals(String.Empty) AndAlso Not HojoCode.Equals(String.Empty) Then
            If IsNullSearch Then
                Return 0
            ElseIf IsObeyUseSpaceHojo AndAlso GetSpaceHojoShiyoKbn(KamokuNaibuID) Then
                Return 0
            Else
                Return returnVal
            End If
        Else

            ' The search is on Hojods, not the displayed HojoAllDs, limited by HojoView's filter;
            ' for account 5 the condition begins 'KamokuNaibuID = 5 AND '. Exactly one match is
            ' needed.
            If Not HojoView.RowFilter = "" Then
                wWhere = HojoView.RowFilter & " AND " & wWhere
            End If
            Dim foundRows() As DataRow = Hojods.M_ZaiHojoKamoku.Select(wWhere)
            If foundRows.Length = 1 Then
                ' A matched row with ID 0 is refused when the account does not use the blank
                ' sub-account, even if IsNullSearch is True.
                If NInt(foundRows(0)("HojoNaibuID")) = 0 AndAlso Not GetSpaceHojoShiyoKbn(KamokuNaibuID) Then
                    Return returnVal
                End If
                returnVal = NInt(foundRows(0)("HojoNaibuID"))
            End If
            Return returnVal

        End If
    End Function

    '****************************************************************
    'Name:GetHojoName
    '機能:補助内部IＤから補助科目名を返す
    'Param:In 補助内部ID
    'Return 補助科目名。見つからなかった場合はNothing
    '****************************************************************
    Public Function GetHojoName(ByVal HojoNaibuID As Integer) As String
        Dim wWhere As String = "HojoNaibuID = " & HojoNaibuID
        Dim returnVal As String = Nothing

        ' 999 is the cash-flow all-sub-accounts ID that GetHojoNaibuID returns for '***'.
        If IsCashFlowFlg Then
            If HojoNaibuID = 999 Then
                returnVal = "全補助指定"
                Return returnVal
            End If

        End If
        ' -1 is GetHojoNaibuID's not-found value. ID 0 gets a name only when the account's
        ' SpaceHojoShiyoKbn is True: the check here and the one after the search together refuse
        ' it otherwise, and IsObeyUseSpaceHojo is not consulted.
        If HojoNaibuID = -1 Then
            Return returnVal
        ElseIf HojoNaibuID = 0 AndAlso Not IsNullSearch AndAlso Not GetSpaceHojoShiyoKbn(KamokuNaibuID) Then
            Return returnVal
        Else
            If Not HojoView.RowFilter = "" Then
                wWhere = HojoView.RowFilter & " AND " & wWhere
            End If
            Dim foundRows() As DataRow = Hojods.M_ZaiHojoKamoku.Select(wWhere)
            If foundRows.Length = 1 Then
                If HojoNaibuID = 0 AndAlso Not GetSpaceHojoShiyoKbn(KamokuNaibuID) Then
                    Return returnVal
                End If

                returnVal = NStr(foundRows(0)("HyojiName"))
            End If
            Return returnVal
        End If
    End Function

    '****************************************************************
    'Name:GetSelectRow
    '機能:補助内部IＤからＤｅｔａｉｌ行を返す
    'Param:In 補助内部ＩＤ
    'Return M_ZaiHojoKamokuDeta行。見つからなかった場合はNothing
    '****************************************************************
    Public Function GetSelectRow(ByVal HojoNaibuID As Integer) As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim wWhere As String = "HojoNaibuID = " & HojoNaibuID
        Dim returnVal As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Nothing
        ' Same acceptance rules as GetHojoName, but the typed row from Hojods is returned.
        If HojoNaibuID = -1 Then
            Return returnVal
        ElseIf HojoNaibuID = 0 AndAlso Not IsNullSearch AndAlso Not GetSpaceHojoShiyoKbn(KamokuNaibuID) Then
            Return returnVal

        Else
            If Not HojoView.RowFilter = "" Then
                wWhere = HojoView.RowFilter & " AND " & wWhere
            End If
            Dim foundRows() As DataRow = Hojods.M_ZaiHojoKamoku.Select(wWhere)
            If foundRows.Length = 1 Then
                If NInt(foundRows(0)("HojoNaibuID")) = 0 AndAlso Not GetSpaceHojoShiyoKbn(KamokuNaibuID) Then
                    Return returnVal
                End If

                returnVal = CType(foundRows(0), ZaiHojoKamokuData.M_ZaiHojoKamokuRow)
            End If
            Return returnVal
        End If
    End Function

#Region "全体検索"
    '********************************************
    '機能：補助コードに指定された文字列が存するか検索する
    '引数：補助コード
    '返値：なし
    '********************************************
    Private Shadows Function SelectHeader(ByVal HojoCode As String) As Boolean
        ' GuideView's filter is replaced by an exact Code match; on exactly one hit that row is
        ' activated and reported through SenderCellClick, otherwise the previous filter is
        ' restored. Redraw stays off until the filter settles.
        Dim laststr As String = GuideView.RowFilter
        DgdGuide.Redraw = False
        GuideView.RowFilter = "Code = '" & Strings.EscapeQ(HojoCode, False) + "'"
        If GuideView.Count = 1 Then
            Me.DgdGuide.ActivePosition = New Position(0, 0)
            Call SenderCellClick()
            SelectHeader = True
        Else
            GuideView.RowFilter = laststr
            SelectHeader = False
        End If
        If DgdGuide IsNot Nothing Then DgdGuide.Redraw = True
    End Function

    '********************************************
    '機能：フリガナに指定された文字列が存するか検索する
    '引数：フリガナ
    '返値：なし
    '********************************************
    Private Shadows Function SelectFurigana(ByVal FuriganaString As String) As Boolean
        ' Matches Furigana by prefix: no hit restores the filter and returns False, one hit is
        ' selected as in SelectHeader, and several hits leave the list narrowed to them and return
        ' True without selecting a row.
        Dim laststr As String = GuideView.RowFilter
        DgdGuide.Redraw = False
        GuideView.RowFilter = "Furigana Like'" + Strings.EscapeQ(FuriganaString, True) + "*'"
        Select Case GuideView.Count
            Case 0
                GuideView.RowFilter = laststr
                SelectFurigana = False
            Case 1
                Me.DgdGuide.ActivePosition = New Position(0, 0)
                Call SenderCellClick()
                SelectFurigana = True
            Case Else
                SelectFurigana = True
        End Select
        If DgdGuide IsNot Nothing Then DgdGuide.Redraw = True
    End Function
    '********************************************
    '機能：補助コードまたはフリガナに指定された文字列が存するか検索する
    '引数：補助コード
    '返値：なし
    '********************************************
    Public Function SearchGuide(ByVal HojoCode As String) As Boolean
        ' An exact code is tried first, so input that is both a code and a furigana prefix selects
        ' the code row; only on a miss is it read as a furigana prefix.
        Dim returnValue As Boolean = False
        'ｺｰﾄﾞ検索
        returnValue = SelectHeader(HojoCode)
        If Not returnValue Then
            'ﾌﾘｶﾞﾅ検索
            returnValue = SelectFurigana(HojoCode)
        End If
        Return returnValue

    End Function

#End Region
#End Region

    Private Sub frmZaiFwHojoKamokuGuide_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Disposed
        ' Disposes this guide's own views and sets, which are copies or fresh fetches, not the
        ' parent's cached sets; any exception during disposal is ignored.
        Try
            If HojoView IsNot Nothing Then
                HojoView.Dispose()
            End If
            HojoView = Nothing
            If HojoAllView IsNot Nothing Then
                HojoAllView.Dispose()
            End If
            HojoAllView = Nothing
            If Hojods IsNot Nothing Then
                Hojods.Dispose()
            End If
            Hojods = Nothing
            If HojoAllDs IsNot Nothing Then
                HojoAllDs.Dispose()
            End If
            HojoAllDs = Nothing
            If Kanjods IsNot Nothing Then
                Kanjods.Dispose()
            End If
            Kanjods = Nothing

            If Guideds IsNot Nothing Then
                Guideds.Dispose()
            End If
            Guideds = Nothing
        Catch ex As Exception
            ' 何もしない
        End Try
    End Sub


    Private Function GetSpaceHojoShiyoKbn(ByVal targetKamokuNaibuID As Integer) As Boolean
        ' Looks the account up by JimushoID, Komonsaki.NaibuID and the account ID; an account
        ' missing from Kanjods counts as not using the blank sub-account. Kanjods must have been
        ' loaded by GetDBtoGuideData first.
        Dim dr As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.Kanjods.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, targetKamokuNaibuID)
        If dr Is Nothing Then
            Return False
        End If
        Return dr.SpaceHojoShiyoKbn
    End Function
End Class
