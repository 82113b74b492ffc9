' Tracks edits made by other users in a multi-user journal entry form. It answers whether a given
' month index is being edited by someone else, and it pulls in master and journal changes that
' other users made. GetOtherUserUpdateData empties the pending-update flags and name lists held in
' ShiwakeInputBaseDataHolder.OtherUserUpdateData under SyncLock. It then reloads master data and
' guides, and merges re-fetched tannitsu rows into ShiwakeInterfaceData.TannitsuInfoDs. A progress
' window is created by ShowRefreshProgress and always removed by CloseRefreshProgress in the
' journal step's Finally. The date helpers turn a month and day into the combined index that
' GetUseOtherUser and GetFixLockNoneGetsujiSelector expect, adding KessanTsuki outside the Kihon
' period.
Option Explicit On

Imports System.Collections.Generic
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUIMsg
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ZaiSwClass

Partial Public Class frmZaiSwShiwakeInputBase
    Inherits frmZaiFwShiwakeInputBase
    Implements IMessageFilter


#Region "削除不可・挿入不可"

#End Region


#Region "他ユーザによる・Update処理"

    ''' <summary>指定月が他ユーザー編集中であるか否か</summary>
    Friend Function GetUseOtherUser(ByVal tsukisu As Integer) As Boolean

        ' In single-user mode this returns before any selector state or held data is read, so the
        ' answer is always False there.
        If ZaiFwUIUtil.IsMultiUserEnable = False Then
            '共通包括が「単独ユーザ」での運用の場合、他ユーザ編集中ではない
            Return False
        End If

        ' A visible month selector is the source of truth through its per-button decision states;
        ' otherwise the held selector info rows and the lock state recorded at startup are used.
        If GetsujiSelector1.Visible Then
            ' Each case maps tsukisu N to ButtonNN and returns False unless that button is in one
            ' of the two other-user states. A tsukisu outside 1 to 16 matches no case and reaches
            ' the final Return True.
            Select Case tsukisu
                Case 1
                    ' Not binds to the equality only, so the test reads "state is neither
                    ' EditOtherUser nor EditAlreadyOtherUser".
                    If (Not GetsujiSelector1.Button01DecisionState = ZaiFwGetsujiSelector.TsukiState.EditOtherUser AndAlso
                        GetsujiSelector1.Button01DecisionState <> ZaiFwGetsujiSelector.TsukiState.EditAlreadyOtherUser) Then
                        Return False
                    End If
                Case 2
                    If (Not GetsujiSelector1.Button02DecisionState = ZaiFwGetsujiSelector.TsukiState.EditOtherUser AndAlso
                        GetsujiSelector1.Button02DecisionState <> ZaiFwGetsujiSelector.TsukiState.EditAlreadyOtherUser) Then
                        Return False
                    End If
                Case 3
                    If (Not GetsujiSelector1.Button03DecisionState = ZaiFwGetsujiSelector.TsukiState.EditOtherUser AndAlso
                        GetsujiSelector1.Button03DecisionState <> ZaiFwGetsujiSelector.TsukiState.EditAlreadyOtherUser) Then
                        Return False
                    End If
                Case 4
                    If (Not GetsujiSelector1.Button04DecisionState = ZaiFwGetsujiSelector.TsukiState.EditOtherUser AndAlso
                        GetsujiSelector1.Button04DecisionState <> ZaiFwGetsujiSelector.TsukiState.EditAlreadyOtherUser) Then
                        Return False
                    End If
                Case 5
                    If (Not GetsujiSelector1.Button05DecisionState = ZaiFwGetsujiSelector.TsukiState.EditOtherUser AndAlso
                        GetsujiSelector1.Button05DecisionState <> ZaiFwGetsujiSelector.TsukiState.EditAlreadyOtherUser) Then
                        Return False
                    End If
                Case 6
                    If (Not GetsujiSelector1.Button06DecisionState = ZaiFwGetsujiSelector.TsukiState.EditOtherUser AndAlso
                        GetsujiSelector1.Button06DecisionState <> ZaiFwGetsujiSelector.TsukiState.EditAlreadyOtherUser) Then
                        Return False
                    End If
                Case 7
                    If (Not GetsujiSelector1.Button07DecisionState = ZaiFwGetsujiSelector.TsukiState.EditOtherUser AndAlso
                        GetsujiSelector1.Button07DecisionState <> ZaiFwGetsujiSelector.TsukiState.EditAlreadyOtherUser) Then
                        Return False
                    End If
                Case 8
                    If (Not GetsujiSelector1.Button08DecisionState = ZaiFwGetsujiSelector.TsukiState.EditOtherUser AndAlso
                        GetsujiSelector1.Button08DecisionState <> ZaiFwGetsujiSelector.TsukiState.EditAlreadyOtherUser) Then
                        Return False
                    End If
                Case 9
                    If (Not GetsujiSelector1.Button09DecisionState = ZaiFwGetsujiSelector.TsukiState.EditOtherUser AndAlso
                        GetsujiSelector1.Button09DecisionState <> ZaiFwGetsujiSelector.TsukiState.EditAlreadyOtherUser) Then
                        Return False
                    End If
                Case 10
                    If (Not GetsujiSelector1.Button10DecisionState = ZaiFwGetsujiSelector.TsukiState.EditOtherUser AndAlso
                        GetsujiSelector1.Button10DecisionState <> ZaiFwGetsujiSelector.TsukiState.EditAlreadyOtherUser) Then
                        Return False
                    End If
                Case 11
                    If (Not GetsujiSelector1.Button11DecisionState = ZaiFwGetsujiSelector.TsukiState.EditOtherUser AndAlso
                        GetsujiSelector1.Button11DecisionState <> ZaiFwGetsujiSelector.TsukiState.EditAlreadyOtherUser) Then
                        Return False
                    End If
                Case 12
                    If (Not GetsujiSelector1.Button12DecisionState = ZaiFwGetsujiSelector.TsukiState.EditOtherUser AndAlso
                        GetsujiSelector1.Button12DecisionState <> ZaiFwGetsujiSelector.TsukiState.EditAlreadyOtherUser) Then
                        Return False
                    End If
                Case 13
                    If (Not GetsujiSelector1.Button13DecisionState = ZaiFwGetsujiSelector.TsukiState.EditOtherUser AndAlso
                        GetsujiSelector1.Button13DecisionState <> ZaiFwGetsujiSelector.TsukiState.EditAlreadyOtherUser) Then
                        Return False
                    End If
                Case 14
                    If (Not GetsujiSelector1.Button14DecisionState = ZaiFwGetsujiSelector.TsukiState.EditOtherUser AndAlso
                        GetsujiSelector1.Button14DecisionState <> ZaiFwGetsujiSelector.TsukiState.EditAlreadyOtherUser) Then
                        Return False
                    End If
                Case 15
                    If (Not GetsujiSelector1.Button15DecisionState = ZaiFwGetsujiSelector.TsukiState.EditOtherUser AndAlso
                        GetsujiSelector1.Button15DecisionState <> ZaiFwGetsujiSelector.TsukiState.EditAlreadyOtherUser) Then
                        Return False
                    End If
                Case 16
                    If (Not GetsujiSelector1.Button16DecisionState = ZaiFwGetsujiSelector.TsukiState.EditOtherUser AndAlso
                        GetsujiSelector1.Button16DecisionState <> ZaiFwGetsujiSelector.TsukiState.EditAlreadyOtherUser) Then
                        Return False
                    End If
            End Select
        Else
            ' Another user's selector info row for the month is enough to return True (the
            ' user's own row, as in GetsujiSelecterUpdate, is not another user's).
            Dim row = (From m In ShiwakeInputBaseDataHolder.OtherUserUpdateData.GetsujiSelecterData.T_ZaiGetsujiSelecterInfo
                           Where m.Tsukisu = tsukisu AndAlso m.UserID <> UserContext.User.UserID).FirstOrDefault
            ' With no other-user row for the month, the answer falls back to the lock state
            ' captured at startup.
            If row Is Nothing Then
                ' AndAlso binds tighter than OrElse, so this returns False when the month has no
                ' entry or its entry is not ANOTHER_USER_EDIT. For example, a missing key gives
                ' False, while a key holding ANOTHER_USER_EDIT falls through to True.
                If Me.m_StartupLockState.ContainsKey(tsukisu) = False OrElse Me.m_StartupLockState.ContainsKey(tsukisu) AndAlso Not Me.m_StartupLockState(tsukisu) = StartupLockState.ANOTHER_USER_EDIT Then
                    Return False
                End If
            End If
        End If
        ' Reached when the selector button shows another user, when an other-user row exists, or
        ' when the startup lock says ANOTHER_USER_EDIT.
        Return True
    End Function

    ''' <summary>
    ''' 他ユーザ更新情報を反映する
    ''' </summary>
    Public Function GetOtherUserUpdateData() As Integer

        ' Both steps always run, master first, so reloaded BasicInfoData is what the journal step
        ' then passes to the gateway.
        Dim refreshMaster = GetOtherUserUpdateMaster()
        Dim refreshShiwake = GetOtherUserUpdateShiwake()

        ' The result is a bit mask: 1 means masters were reloaded and 2 means journal rows were
        ' merged. For example, both gives 3, only journal gives 2, and neither gives 0.
        Return If(refreshMaster, 1, 0 _
                ) + (If(refreshShiwake, 2, 0))


    End Function

    ''' <summary>
    ''' Reloads each master named in the pending list and its guide, then hands old and new copies
    ''' to ShiwakeStaker. It returns False only when the list was empty.
    ''' </summary>
    Private Function GetOtherUserUpdateMaster() As Boolean

        ' On an empty list no progress window is shown. The count is read outside the lock, so a
        ' name added right after this check waits for the next call.
        If ShiwakeInputBaseDataHolder.OtherUserUpdateData.OtherUserMasterUpdate.Count = 0 Then
            Return False
        End If

        ' This window is not closed here; the Finally in GetOtherUserUpdateShiwake closes it, and
        ' that method runs right after this one in GetOtherUserUpdateData.
        ShowRefreshProgress()

        Dim list As List(Of String)

        ' The names are snapshotted and cleared inside one lock, so any name queued after the lock
        ' is released stays for the next call instead of being dropped.
        SyncLock ShiwakeInputBaseDataHolder.OtherUserUpdateData.OtherUserMasterUpdate
            list = New List(Of String)()
            list.AddRange(ShiwakeInputBaseDataHolder.OtherUserUpdateData.OtherUserMasterUpdate)
            ShiwakeInputBaseDataHolder.OtherUserUpdateData.OtherUserMasterUpdate.Clear()
        End SyncLock

        Dim tmpBasicInfoData As ZaiBasicInfoData = Nothing
        Dim tmpKanjoKamokuData As ZaiKanjoKamokuData = Nothing
        Dim tmpHojoKamokuData As ZaiHojoKamokuData = Nothing
        Dim tmpKomonsakiBumonInfoData As CmmZaiKomonsakiBumonInfoData = Nothing
        ' Records the masters already reloaded in this pass, so overlapping names reload each
        ' table once. For example, after M_Zaimu_Teki_Renso_Key, a later M_Zaimu_Teki_Key finds
        ' Teki_Key already recorded and is skipped.
        Dim refreshMastertable As List(Of UpdateMaster) = New List(Of UpdateMaster)


        For Each i As String In list

            ' Names are matched against UpdateMaster member names; a name matching no case is
            ' ignored.
            Select Case i

                Case UpdateMaster.M_Kigyo_Zaimu.ToString()
                    ' Keeps the current BasicInfoData reference rather than a Copy, as the old
                    ' value for UpdateBumonData after the loop.
                    tmpBasicInfoData = BasicInfoData
                    RefreshBasicInfo()

                Case UpdateMaster.M_Zaimu_Kanjo_Kamoku.ToString()
                    If refreshMastertable.Contains(UpdateMaster.M_Zaimu_Kanjo_Kamoku) = False Then
                        ' The old data is copied before the reload so ShiwakeStaker can compare
                        ' old against new once the loop ends.
                        tmpKanjoKamokuData = CType(KanjoKamoku.Copy, ZaiKanjoKamokuData)
                        RefreshKanjoKamoku()
                        KamokuGuide.GetDBtoGuideData()
                        ReBindKamokuInfo()
                        refreshMastertable.Add(UpdateMaster.M_Zaimu_Kanjo_Kamoku)
                    End If

                Case UpdateMaster.M_Zaimu_Hojo_Kamoku.ToString()
                    ' A hojo change also reloads kanjo kamoku, once per pass. The hojo reload
                    ' below is not guarded, so repeated hojo names reload hojo each time.
                    If refreshMastertable.Contains(UpdateMaster.M_Zaimu_Kanjo_Kamoku) = False Then
                        tmpKanjoKamokuData = CType(KanjoKamoku.Copy, ZaiKanjoKamokuData)
                        RefreshKanjoKamoku()
                        KamokuGuide.GetDBtoGuideData()
                        ReBindKamokuInfo()
                        refreshMastertable.Add(UpdateMaster.M_Zaimu_Kanjo_Kamoku)
                    End If
                    tmpHojoKamokuData = CType(HojoKamoku.Copy, ZaiHojoKamokuData)
                    RefreshHojoKamoku()
                    HojoGuide.GetDBtoGuideData()
                    ReBindHojoInfo()

                Case UpdateMaster.M_Zaimu_Bumon_Kanri.ToString()
                    ' Bumon is not guarded either; each occurrence takes a fresh copy and reloads.
                    tmpKomonsakiBumonInfoData = CType(KomonsakiBumonInfo.Copy, CmmZaiKomonsakiBumonInfoData)
                    RefreshBumon()
                    BumonGuide.GetDBtoGuideData()
                    ReBindBumonInfo()

                Case UpdateMaster.M_Zaimu_Teki_Renso.ToString()
                    If refreshMastertable.Contains(UpdateMaster.M_Zaimu_Teki_Renso) = False Then
                        RefreshTekiyoRenso()
                        RensoTekiyoGuide.GetDBtoGuideData()
                        refreshMastertable.Add(UpdateMaster.M_Zaimu_Teki_Renso)
                    End If

                Case UpdateMaster.M_Zaimu_Teki_Key.ToString()
                    If refreshMastertable.Contains(UpdateMaster.M_Zaimu_Teki_Key) = False Then
                        RefreshTekiyoKey()
                        KeyTekiyoGuide.GetDBtoGuideData()
                        refreshMastertable.Add(UpdateMaster.M_Zaimu_Teki_Key)
                    End If

                Case UpdateMaster.M_Zaimu_Teki_Code.ToString()
                    If refreshMastertable.Contains(UpdateMaster.M_Zaimu_Teki_Code) = False Then
                        RefreshTekiyoCode()
                        CodeTekiyoGuide.GetDBtoGuideData()
                        refreshMastertable.Add(UpdateMaster.M_Zaimu_Teki_Code)
                    End If

                ' The combined tekiyo names reload each component table. They share flags with the
                ' single names, so no table is reloaded twice in one pass.
                Case UpdateMaster.M_Zaimu_Teki_Renso_Key.ToString()
                    If refreshMastertable.Contains(UpdateMaster.M_Zaimu_Teki_Renso) = False Then
                        RefreshTekiyoRenso()
                        RensoTekiyoGuide.GetDBtoGuideData()
                        refreshMastertable.Add(UpdateMaster.M_Zaimu_Teki_Renso)
                    End If
                    If refreshMastertable.Contains(UpdateMaster.M_Zaimu_Teki_Key) = False Then
                        RefreshTekiyoKey()
                        KeyTekiyoGuide.GetDBtoGuideData()
                        refreshMastertable.Add(UpdateMaster.M_Zaimu_Teki_Key)
                    End If

                Case UpdateMaster.M_Zaimu_Teki_Renso_Code.ToString()
                    If refreshMastertable.Contains(UpdateMaster.M_Zaimu_Teki_Renso) = False Then
                        RefreshTekiyoRenso()
                        RensoTekiyoGuide.GetDBtoGuideData()
                        refreshMastertable.Add(UpdateMaster.M_Zaimu_Teki_Renso)
                    End If
                    If refreshMastertable.Contains(UpdateMaster.M_Zaimu_Teki_Code) = False Then
                        RefreshTekiyoCode()
                        CodeTekiyoGuide.GetDBtoGuideData()
                        refreshMastertable.Add(UpdateMaster.M_Zaimu_Teki_Code)
                    End If

                Case UpdateMaster.M_Zaimu_Teki_Key_Code.ToString()
                    If refreshMastertable.Contains(UpdateMaster.M_Zaimu_Teki_Key) = False Then
                        RefreshTekiyoKey()
                        KeyTekiyoGuide.GetDBtoGuideData()
                        refreshMastertable.Add(UpdateMaster.M_Zaimu_Teki_Key)
                    End If
                    If refreshMastertable.Contains(UpdateMaster.M_Zaimu_Teki_Code) = False Then
                        RefreshTekiyoCode()
                        CodeTekiyoGuide.GetDBtoGuideData()
                        refreshMastertable.Add(UpdateMaster.M_Zaimu_Teki_Code)
                    End If

                Case UpdateMaster.M_Zaimu_Teki_Renso_Key_Code.ToString()
                    If refreshMastertable.Contains(UpdateMaster.M_Zaimu_Teki_Renso) = False Then
                        RefreshTekiyoRenso()
                        RensoTekiyoGuide.GetDBtoGuideData()
                        refreshMastertable.Add(UpdateMaster.M_Zaimu_Teki_Renso)
                    End If
                    If refreshMastertable.Contains(UpdateMaster.M_Zaimu_Teki_Key) = False Then
                        RefreshTekiyoKey()
                        KeyTekiyoGuide.GetDBtoGuideData()
                        refreshMastertable.Add(UpdateMaster.M_Zaimu_Teki_Key)
                    End If
                    If refreshMastertable.Contains(UpdateMaster.M_Zaimu_Teki_Code) = False Then
                        RefreshTekiyoCode()
                        CodeTekiyoGuide.GetDBtoGuideData()
                        refreshMastertable.Add(UpdateMaster.M_Zaimu_Teki_Code)
                    End If

                Case UpdateMaster.M_Zaimu_Tannitsu_Jisho.ToString()
                    TannitsuJishoGuide.GetDBtoGuideData()
                    ' The guide is reloaded and its IsNotModified flag is reset.
                    TannitsuJishoGuide.IsNotModified = False

                Case UpdateMaster.M_Zaimu_Shohizei.ToString()
                    ShohizeiGuide.GetDBtoGuideData()

                Case UpdateMaster.T_Zaimu_Kessanki.ToString()
                    ' A change to the period table refreshes the confirmation marks and calls the
                    ' overridable ControlDataRefresh hook, which is empty in this class.
                    RefrashKakuninMark()
                    ControlDataRefresh()
                    ReBindKakuninMark()

            End Select

        Next

        ' Each tmp variable is non-Nothing only if its master was reloaded. The hojo update also
        ' runs when only kanjo changed, and the bumon update runs when basic info or bumon
        ' changed; either may then receive Nothing for the unchanged old value.
        If Not tmpKanjoKamokuData Is Nothing Then
            ZaiFwUIUtil.ShiwakeStaker.UpdateKamokuData(UserContext, tmpKanjoKamokuData, KanjoKamoku)
        End If
        If Not tmpKanjoKamokuData Is Nothing OrElse Not tmpHojoKamokuData Is Nothing Then
            ZaiFwUIUtil.ShiwakeStaker.UpdateHojoData(UserContext, tmpHojoKamokuData, HojoKamoku, tmpKanjoKamokuData, KanjoKamoku)
        End If
        If Not tmpKomonsakiBumonInfoData Is Nothing OrElse Not tmpBasicInfoData Is Nothing Then
            ZaiFwUIUtil.ShiwakeStaker.UpdateBumonData(UserContext, tmpKomonsakiBumonInfoData, KomonsakiBumonInfo, tmpBasicInfoData, BasicInfoData)
        End If
        ' TryCast yields Nothing both for a Nothing variable and for a type that is not
        ' IDisposable, so only real disposable snapshots are disposed.
        Dim tmpi = TryCast(tmpBasicInfoData, IDisposable)
        If Not tmpi Is Nothing Then tmpi.Dispose()
        Dim tmpj = TryCast(tmpKanjoKamokuData, IDisposable)
        If Not tmpj Is Nothing Then tmpj.Dispose()
        Dim tmpk = TryCast(tmpHojoKamokuData, IDisposable)
        If Not tmpk Is Nothing Then tmpk.Dispose()
        Dim tmpl = TryCast(tmpKomonsakiBumonInfoData, IDisposable)
        If Not tmpl Is Nothing Then tmpl.Dispose()
        tmpBasicInfoData = Nothing
        tmpKanjoKamokuData = Nothing
        tmpHojoKamokuData = Nothing
        tmpKomonsakiBumonInfoData = Nothing
        ' Returns True whenever the list was non-empty, even if no name matched a case.
        Return True
    End Function


    ''' <summary>
    ''' Re-fetches journal summary rows for the whole input date range and merges them into the
    ''' local tannitsu table. It clears local rows for months queued for replacement, and returns
    ''' False when no journal update is pending.
    ''' </summary>
    Private Function GetOtherUserUpdateShiwake() As Boolean
        '仕訳の場合簡易化のため転記せず全取得
        Dim isOtherUserShiwakeExtensionUpdate As Boolean
        Dim isOtherUserShiwakeReplaceTsukisu As List(Of Integer)

        Try
            ' The flag check, flag reset, extension flag and month list are all read and cleared
            ' under one lock, so the values stay consistent with each other.
            SyncLock ShiwakeInputBaseDataHolder.OtherUserUpdateData
                If ShiwakeInputBaseDataHolder.OtherUserUpdateData.IsOtherUserShiwakeUpdate = False Then
                    ' Returning inside Try still runs the Finally, so a window shown by the master
                    ' step is closed here too.
                    Return False
                End If
                ShiwakeInputBaseDataHolder.OtherUserUpdateData.IsOtherUserShiwakeUpdate = False
                isOtherUserShiwakeExtensionUpdate = ShiwakeInputBaseDataHolder.OtherUserUpdateData.IsOtherUserShiwakeExtensionUpdate
                isOtherUserShiwakeReplaceTsukisu = New List(Of Integer)(ShiwakeInputBaseDataHolder.OtherUserUpdateData.IsOtherUserShiwakeReplaceTsukisu)
                ShiwakeInputBaseDataHolder.OtherUserUpdateData.IsOtherUserShiwakeExtensionUpdate = False
                ShiwakeInputBaseDataHolder.OtherUserUpdateData.IsOtherUserShiwakeReplaceTsukisu.Clear()
            End SyncLock

            ShowRefreshProgress()

            ' The date range spans every month whose ShiwakeInputUmu is True. If no row qualifies,
            ' Compute gives DBNull and CDate throws.
            Dim cZaiTsukisuData = TsukisuCalcGW.GetTsukiInfoDBLess(UserContext, 1, ShiwakeInputStartMonth)
            Dim mindate As DateTime = CDate(cZaiTsukisuData.C_ZaiTsukisu.Compute("MIN(KikanFrom)", "ShiwakeInputUmu = True"))
            Dim maxdate As DateTime = CDate(cZaiTsukisuData.C_ZaiTsukisu.Compute("MAX(KikanTo)", "ShiwakeInputUmu = True"))

            ' Holds the highest local RowVersion as a hex literal; the preset literal is kept when
            ' there are no rows or the value is DBNull. For example, bytes 00-00-00-00-00-00-1A-2B
            ' become "0x0000000000001A2B".
            Dim tannitsuVersion As String = "0x0000000000000000"
            ' The rows are sorted by RowVersion descending, so element 0 holds the largest value.
            Dim selectResults = CType(ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Select("", "RowVersion DESC"), CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow())
            If selectResults.Length <> 0 Then
                If Not IsDBNull(selectResults(0)("RowVersion")) Then
                    tannitsuVersion = "0x" & BitConverter.ToString(CType(selectResults(0)("RowVersion"), Byte())).Replace("-", "")
                End If
            End If

            Dim shiwakeGW = New ZaiSwSuitochoInputLogicGW
            ' Passes the date range and version string to the gateway; the rows it returns are
            ' merged below.
            Dim otherUserData = shiwakeGW.GetUpdateShiwakeList(UserContext, mindate, maxdate, 0, BasicInfoData, tannitsuVersion)

            If Not isOtherUserShiwakeReplaceTsukisu.Count = 0 Then

                For Each kiList In isOtherUserShiwakeReplaceTsukisu
                    ' The queued value is a combined month index. Values above KessanTsuki map to
                    ' KiKbn 0 with KessanTsuki subtracted, and the rest map to KiKbn 1 unchanged.
                    ' For example, with KessanTsuki 12, 14 becomes Tsukisu 2 with KiKbn 0, and 5
                    ' becomes Tsukisu 5 with KiKbn 1.
                    Dim kiKbnValue As Integer = If(kiList > KessanTsuki, 0, 1)
                    Dim tsukiRows = CType(cZaiTsukisuData.C_ZaiTsukisu.Select(String.Format("Tsukisu={0} AND KiKbn={1}", kiList - If(kiKbnValue = 0, KessanTsuki, 0), kiKbnValue)), CZaiTsukisuData.C_ZaiTsukisuRow())

                    ' Rows are removed only when exactly one month row matches. Those rows start
                    ' on that month's KikanFrom and end within it, so the fetched rows can take
                    ' their place.
                    If tsukiRows.Length = 1 Then
                        ' ToList materialises the matches first, so removing rows does not disturb
                        ' the enumeration.
                        For Each delRow In ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Where(Function(m) m.KikanFrom = tsukiRows(0).KikanFrom AndAlso m.KikanTo <= tsukiRows(0).KikanTo).ToList()
                            ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Rows.Remove(delRow)
                        Next
                    End If
                Next
                ' Commits the removals before the merge, so the removed rows no longer take part
                ' in matching.
                ShiwakeInterfaceData.TannitsuInfoDs.AcceptChanges()
            End If

            If otherUserData.C_ZaiTannitsuInfo.Count <> 0 Then
                ' The bar is shown only when there are rows to merge, but Value and Maximum are
                ' set in either case.
                Me.otherUserDataUpdateProgress.ShowProgressBar()
            End If

            '項目数を指定
            Me.otherUserDataUpdateProgress.Value = 0
            Me.otherUserDataUpdateProgress.Maximum = otherUserData.C_ZaiTannitsuInfo.Count

            'データバインド対応
            Dim tanitsuuikanriid = GetMaxTannitsuUIKanriID() + 1
            ' Constraints are off during the merge so intermediate states, such as the placeholder
            ' ID, do not raise. Turning them back on below fails if the merged table breaks a
            ' constraint.
            ShiwakeInterfaceData.TannitsuInfoDs.EnforceConstraints = False
            otherUserData.EnforceConstraints = False

            For Each row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In otherUserData.C_ZaiTannitsuInfo
                '他ユーザのKEY項目と同じデータが存在する場合
                Const temporaryKanriID = Integer.MinValue
                ' A local row matches on every listed key column, with HasPublicCd_Project
                ' compared as Boolean. Only the first match is used.
                Dim selectResult = (From r In ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo
                                    Where r.BumonCD = row.BumonCD AndAlso
                                          r.TantoushaCD = row.TantoushaCD AndAlso
                                          r.KanjoKamokuCD = row.KanjoKamokuCD AndAlso
                                          r.HojoKamokuCD = row.HojoKamokuCD AndAlso
                                          r.BaraiUkeTorihikisakiCD = row.BaraiUkeTorihikisakiCD AndAlso
                                          r.Kazei = row.Kazei AndAlso
                                          r.ZeikbnCD = row.ZeikbnCD AndAlso
                                          r.IsGaika = row.IsGaika AndAlso
                                          r.GaikaCurrCD = row.GaikaCurrCD AndAlso
                                          r.GaikaRate = row.GaikaRate AndAlso
                                          r.GaikaTeiseiKanjoKamokuCD = row.GaikaTeiseiKanjoKamokuCD AndAlso
                                          r.GaikaTeiseiHojoKamokuCD = row.GaikaTeiseiHojoKamokuCD AndAlso
                                          r.GaikaTeiseiKomokuCD = row.GaikaTeiseiKomokuCD AndAlso
                                          r.Zeiritsu = row.Zeiritsu AndAlso
                                          r.KanjoKamokuEda = row.KanjoKamokuEda AndAlso
                                          r.HojoKamokuEda = row.HojoKamokuEda AndAlso
                                          r.BaraiUkeTorihikisakiEda = row.BaraiUkeTorihikisakiEda AndAlso
                                          r.KomokuKamokuList = row.KomokuKamokuList AndAlso
                                          r.KomokuList = row.KomokuList AndAlso
                                          CBool(row.HasPublicCd_Project) = CBool(r.HasPublicCd_Project) AndAlso
                                          r.PublicCd_Project = row.PublicCd_Project
                                    ).FirstOrDefault()

                If selectResult Is Nothing Then 'ユーザーの更新データが無かった場合インポート(KEY項目に一致する物が存在していた場合置き換え)
                    ' Unmatched rows get sequential IDs starting after the local maximum. For
                    ' example, a maximum of 40 gives 41, 42 and so on.
                    row.TanitsuUIKanriID = tanitsuuikanriid
                    tanitsuuikanriid = tanitsuuikanriid + 1
                    ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.ImportRow(row)
                Else
                    ' A matched row takes every column from the fetched row but keeps its own ID.
                    ' The fetched row's ID is set to the placeholder first, so the copied array
                    ' briefly carries MinValue until the saved ID is restored.
                    Dim kanriid = selectResult.TanitsuUIKanriID
                    row.TanitsuUIKanriID = temporaryKanriID
                    selectResult.ItemArray = row.ItemArray
                    selectResult.TanitsuUIKanriID = kanriid
                End If

                Me.otherUserDataUpdateProgress.Value += 1
            Next

            ' Re-enabling constraints checks the merged table, and AcceptChanges then commits the
            ' imports and overwrites before sorting.
            ShiwakeInterfaceData.TannitsuInfoDs.EnforceConstraints = True
            ShiwakeInterfaceData.TannitsuInfoDs.AcceptChanges()
            SortTannitsuData()

            ' Extension data is refreshed only if the flag captured under the lock was set.
            If isOtherUserShiwakeExtensionUpdate Then
                RefreshShiwakeDenpyoExtensionData()
            End If

            Return True
        Finally
            'プログレスを消去
            CloseRefreshProgress()
        End Try
    End Function

    ''' <summary>
    ''' An empty overridable hook, called from the master refresh when the period table changes.
    ''' </summary>
    Public Overridable Sub ControlDataRefresh()

    End Sub

    ''' <summary>
    ''' 他ユーザによる更新処理中です表示
    ''' </summary>
    Private Sub ShowRefreshProgress()
        ' A window is created only when none exists, so repeated calls reuse the one already
        ' shown, owned by this form.
        If IsNothing(Me.otherUserDataUpdateProgress) Then
            Me.otherUserDataUpdateProgress = New ZaiSwShiwakeInputDataUpdateProgressControl()
            Me.otherUserDataUpdateProgress.Show(Me)
        End If
    End Sub

    ''' <summary>
    ''' 他ユーザによる更新処理中です表示を消す
    ''' </summary>
    Private Sub CloseRefreshProgress()
        ' Closing, disposing and clearing the field lets the next ShowRefreshProgress create a
        ' fresh window.
        If Not IsNothing(Me.otherUserDataUpdateProgress) Then
            Me.otherUserDataUpdateProgress.Close()
            Me.otherUserDataUpdateProgress.Dispose()
            Me.otherUserDataUpdateProgress = Nothing
        End If
    End Sub


    ''' <summary>
    ''' 単担一覧で使える連番（単担管理ID）の最大値を取得する
    ''' </summary>
    Public Function GetMaxTannitsuUIKanriID() As Integer
        ' Compute over an empty table gives DBNull, and the result passes through NInt before it
        ' is returned.
        Return NInt(ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Compute("Max(TanitsuUIKanriID)", ""))
    End Function
#End Region

    ''' <summary>
    ''' 月と日付から通し数を取得する
    ''' </summary>
    Public Function GetTsukisu(ByVal month As Integer, ByVal day As Integer) As Integer
        ' Uses the form's KiKbn and the input start month to map a month and day to the month
        ' index.
        Return TsukisuCalcGW.ConvertGappiToTsukisuDBLess(UserContext, KiKbn, month, day, ShiwakeInputStartMonth)
    End Function
    ''' <summary>
    ''' 年月日から通し数を取得する
    ''' </summary>
    Public Function GetTsukisu(ByVal denpyoDate As DateTime) As Integer
        ' Maps a full date using only the input start month; the form's KiKbn is not passed.
        Return TsukisuCalcGW.ConvertNengetsuToTsukisuDBLess(UserContext, denpyoDate, ShiwakeInputStartMonth)
    End Function

    ''' <summary>
    ''' 他ユーザーでアクセス中であるか（伝票の日付から月・日を取得する）
    ''' </summary>
    ''' <returns>他ユーザーでアクセス中ならtrue</returns>
    Public Function GetUseOtherUserFlg(ByVal month As Integer, ByVal day As Integer) As Boolean

        ' Adds KessanTsuki outside the Kihon period to form the combined index that
        ' GetUseOtherUser expects. For example, with KessanTsuki 12, a non-Kihon date mapping to 3
        ' is checked as 15.
        Return GetUseOtherUser(CInt(Me.GetTsukisu(month, day) + If(Me.KiKbn = KiKbn.Kihon, 0, KessanTsuki)))

    End Function

    Friend Function GetFixLockNoneGetsujiSelector(ByVal month As Integer, ByVal day As Integer) As Boolean
        ' Builds the same combined index as GetUseOtherUserFlg, then defers to the Integer
        ' overload.
        Dim tsukisu As Integer = GetTsukisu(month, day) + If(Me.KiKbn = KiKbn.Kihon, 0, KessanTsuki)
        Return GetFixLockNoneGetsujiSelector(tsukisu)
    End Function

End Class
