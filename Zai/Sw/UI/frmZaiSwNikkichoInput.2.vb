' Works on the search-result journal entries shown in this entry form and maps positions in them
' to single-entry rows. Assigning the search-result data binds ShiwakeDataView to its table's
' default view, adds helper columns and hands the data to the filter panel. The current and
' previous entry properties read that view by CurrentDenpyoIndex and find the matching row in
' ShiwakeInterfaceData.TannitsuInfoDs through a composite InputKey. Data must therefore be
' assigned before those properties are read.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

Partial Public Class frmZaiSwNikkichoInput
    Inherits frmZaiSwZaimu2InputBase


    Private ReadOnly Property MyDataHolder() As ZaiSwNikkichoInputHolder
        Get
            ' Two casts in a row: the base holder must be a ZaiFwShiwakeInputBaseDataHolder whose
            ' inner holder is a ZaiSwNikkichoInputHolder, otherwise DirectCast throws
            ' InvalidCastException.
            Return DirectCast(DirectCast(DataHolder, ZaiFwShiwakeInputBaseDataHolder).DataHolder, ZaiSwNikkichoInputHolder)
        End Get
    End Property

    '画面に表示されている仕訳情報
    Private Property ShiwakeSearchKekkaInfoData() As CZaiShiwakeSearchKekkaInfoData
        Get
            Return m_ShiwakeSearchKekkaInfoData
        End Get
        Set(value As CZaiShiwakeSearchKekkaInfoData)
            ' The setter can run again on the same dataset, so each helper column below is added
            ' only when it is missing, which avoids a duplicate-column exception.
            m_ShiwakeSearchKekkaInfoData = value

            ' The view is taken from the table's DefaultView, so sorting or filtering applied to
            ' it also changes what CurrentDenpyoIndex points at.
            ShiwakeDataView = m_ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.DefaultView

            ' IsFilterEdit and FilterDate are plain columns with no expression, so their values
            ' must be written by other code.
            If Not m_ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Columns.Contains("IsFilterEdit") Then
                m_ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Columns.Add(New DataColumn("IsFilterEdit", GetType(Boolean)))
            End If

            If Not m_ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Columns.Contains("KariBumonProjectKbn") Then
                Dim dtBumon As DataColumn = New DataColumn("KariBumonProjectKbn", GetType(Boolean))
                ' The result is True when either the department flag or the project flag is set,
                ' for example False and True gives True.
                dtBumon.Expression = "IIF(KariBumonShiyoKbn=True OR KariProjectShiyoKbn=True,True,False)"
                m_ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Columns.Add(dtBumon)
            End If

            If Not m_ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Columns.Contains("KashiBumonProjectKbn") Then
                Dim dtBumon As DataColumn = New DataColumn("KashiBumonProjectKbn", GetType(Boolean))
                dtBumon.Expression = "IIF(KashiBumonShiyoKbn=True OR KashiProjectShiyoKbn=True,True,False)"
                m_ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Columns.Add(dtBumon)
            End If

            If Not m_ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Columns.Contains("FilterDate") Then
                Dim dt As DataColumn = New DataColumn("FilterDate", GetType(String))
                m_ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Columns.Add(dt)
            End If

            If Not m_ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Columns.Contains("KariKamokuCodeChar") Then
                Dim dtBumon As DataColumn = New DataColumn("KariKamokuCodeChar", GetType(String))
                ' DataColumn expression Substring is 1-based, so this pads the code with four
                ' spaces and keeps the first four characters, for example 12 becomes "12  " and
                ' 123456 becomes "1234".
                dtBumon.Expression = "Substring(Convert(KariKamokuCode,'System.String')+'    ',1,4)"
                m_ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Columns.Add(dtBumon)
            End If
            If Not m_ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Columns.Contains("KashiKamokuCodeChar") Then
                Dim dtBumon As DataColumn = New DataColumn("KashiKamokuCodeChar", GetType(String))
                dtBumon.Expression = "Substring(Convert(KashiKamokuCode,'System.String')+'    ',1,4)"
                m_ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Columns.Add(dtBumon)
            End If

            If Not m_ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Columns.Contains("KariSeikyuSearch") Then
                Dim seikyuColumn = New DataColumn("KariSeikyuSearch", GetType(String))
                ' Joins the category code and its name with a colon, for example code 1 and name A
                ' give "1:A", giving one string that can be searched.
                seikyuColumn.Expression = "KariSeikyuKbn+':'+KariSeikyuKbnName"

                m_ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Columns.Add(seikyuColumn)
            End If

            If Not m_ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Columns.Contains("KashiSeikyuSearch") Then
                Dim seikyuColumn = New DataColumn("KashiSeikyuSearch", GetType(String))
                seikyuColumn.Expression = "KashiSeikyuKbn+':'+KashiSeikyuKbnName"

                m_ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Columns.Add(seikyuColumn)
            End If

            ' The filter panel receives the data only after the columns exist, so it can use the
            ' added columns.
            pnlFilter.Data = m_ShiwakeSearchKekkaInfoData
        End Set
    End Property

    ''' <summary>
    ''' 表示されている仕訳伝票を取得します
    ''' </summary>
    ''' <value>表示されている仕訳伝票に該当する行を返します。</value>
    ''' <returns>表示されている仕訳伝票</returns>
    ''' <remarks>ADD UC_CZ_010 2012/02/29</remarks>
    Protected Overrides ReadOnly Property CurrentShiwakeDenpyo() As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Get
            ' Returns Nothing when the view is empty or the index is past its end, which is what
            ' happens when the position is beyond the last shown entry.
            If ShiwakeDataView.Count = 0 OrElse ShiwakeDataView.Count <= CurrentDenpyoIndex Then
                Return Nothing
            End If

            ' The index counts rows in the view's order, not in the underlying table's order.
            Dim sk As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow = DirectCast(ShiwakeDataView(CurrentDenpyoIndex).Row, CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow)

            ' The key is ZaimuKbn, "_ZaiShiwakeDenpyo_", slip number, "_ZaiShiwake_", line number.
            ' For example 1, 100 and 2 give "1_ZaiShiwakeDenpyo_100_ZaiShiwake_2". FirstOrDefault
            ' yields Nothing when no single-entry row has that key.
            Return ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.FirstOrDefault(Function(n) n.InputKey = sk.ZaimuKbn & "_ZaiShiwakeDenpyo_" & sk.ShiwakeDenpyoNo & "_ZaiShiwake_" & sk.ShiwakeRenban)
        End Get
    End Property

    ''' <summary>
    ''' 前に表示されている仕訳伝票を取得します
    ''' </summary>
    ''' <value>前に表示されている仕訳伝票に該当する行を返します。</value>
    ''' <returns>表示されている仕訳伝票</returns>
    ''' <remarks>ADD UC_CZ_010 2013/02/05</remarks>
    Protected Overrides ReadOnly Property PreShiwakeDenpyo() As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Get
            ' Outside Insert mode there is nothing before the first entry, but in Insert mode
            ' index 0 can still have an existing previous entry.
            If CurrentDenpyoIndex = 0 AndAlso CurrentInputAreaMode <> frmZaiSwShiwakeInputBase.InputAreaMode.Insert Then
                Return Nothing
            End If

            Dim PreSk As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow

            ' Returns Nothing if the index is more than one past the end of the view.
            If ShiwakeDataView.Count <= CurrentDenpyoIndex - 1 Then
                Return Nothing
            End If

            '--- 2014/01/20 初期化画面での次伝票取得を可能に MOD START ---
            If CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Insert Then
                Dim indexTemp As Integer

                ' In Insert mode the index can sit past the last shown row, so it is clamped to
                ' the last row. With five rows and index 5, row 4 is used.
                If CurrentDenpyoIndex >= ShiwakeDataView.Count Then
                    indexTemp = ShiwakeDataView.Count - 1
                Else
                    indexTemp = CurrentDenpyoIndex
                End If

                Return GetNikkichoIndexShiwakeData(indexTemp)
            End If

            ' Outside Insert mode the previous row is taken from GetNextShiwakeData called with
            ' False, and a Nothing result is passed on to the caller.
            PreSk = GetNextShiwakeData(CurrentDenpyoIndex, False)
            '--- 2014/01/20 初期化画面での次伝票取得を可能に MOD END   ---

            If PreSk Is Nothing Then
                Return Nothing
            End If

            Return ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.FirstOrDefault(Function(n) n.InputKey = PreSk.ZaimuKbn & "_ZaiShiwakeDenpyo_" & PreSk.ShiwakeDenpyoNo & "_ZaiShiwake_" & PreSk.ShiwakeRenban)
        End Get
    End Property

    ''' <summary>
    ''' 前に表示されている仕訳伝票を取得します
    ''' </summary>
    ''' <value>前に表示されている仕訳伝票に該当する行を返します。</value>
    ''' <returns>表示されている仕訳伝票</returns>
    Protected Overrides ReadOnly Property PreShiwakeDenpyoNoDelete() As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Get
            ' The checks at the start match PreShiwakeDenpyo. Only the search after the Insert
            ' branch is different.
            If CurrentDenpyoIndex = 0 AndAlso CurrentInputAreaMode <> frmZaiSwShiwakeInputBase.InputAreaMode.Insert Then
                Return Nothing
            End If

            Dim PreSk As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow

            If ShiwakeDataView.Count <= CurrentDenpyoIndex - 1 Then
                Return Nothing
            End If

            '--- 2014/01/20 初期化画面での次伝票取得を可能に MOD START ---
            If CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Insert Then
                Dim indexTemp As Integer

                If CurrentDenpyoIndex >= ShiwakeDataView.Count Then
                    indexTemp = ShiwakeDataView.Count - 1
                Else
                    indexTemp = CurrentDenpyoIndex
                End If
                Return GetNikkichoIndexShiwakeData(indexTemp)
            End If

            ' Goes back one position each time the returned entry is marked deleted, so the result
            ' is the nearest earlier entry that is not deleted. For example, index 5 whose entry
            ' is deleted retries from 4. The loop ends only on a non-deleted row or when
            ' GetNextShiwakeData returns Nothing.
            Dim indexTempNew As Integer = CurrentDenpyoIndex
            Do
                PreSk = GetNextShiwakeData(indexTempNew, False)
                If PreSk Is Nothing Then
                    Return Nothing
                End If

                If PreSk.DeleteKbn = True Then
                    indexTempNew = indexTempNew - 1
                Else
                    Exit Do
                End If
            Loop
            '--- 2014/01/20 初期化画面での次伝票取得を可能に MOD END   ---

            Return ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.FirstOrDefault(Function(n) n.InputKey = PreSk.ZaimuKbn & "_ZaiShiwakeDenpyo_" & PreSk.ShiwakeDenpyoNo & "_ZaiShiwake_" & PreSk.ShiwakeRenban)
        End Get
    End Property

    ''' <summary>
    ''' 会社基本情報
    ''' </summary>
    Private ReadOnly Property BasicInfo() As ZaiBasicInfoData.M_ZaiBasicInfoRow
        Get
            ' Only the first company row is used, and an empty table makes the indexer throw
            ' instead of returning Nothing.
            Return BasicInfoData.M_ZaiBasicInfo(0)
        End Get
    End Property

End Class
