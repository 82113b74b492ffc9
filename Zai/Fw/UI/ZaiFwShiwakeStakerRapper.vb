' Puts journal rows into a per-user temporary stack and pushes account, sub-account and department
' master changes to it, handing each request to the ZaiFwShiwakeStakerData instance made in the
' constructor. Before stacking, the stack's limits are checked and refusals are shown in message
' boxes. For the master updates, before and after datasets are reduced to a diff dataset. Rows are
' included when they were added, removed or disabled, which are sent with blanked code and name,
' or when their compared fields changed, which are sent as copies of the after row.
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI

Public Class ZaiFwShiwakeStakerRapper

    ''' <summary>
    ''' Created once in the constructor and used by every method, so the same data object serves one
    ''' wrapper instance for its whole life.
    ''' </summary>
    Private _ShiwakeStaker As ZaiFwShiwakeStakerData

    Public Sub New()
        _ShiwakeStaker = New ZaiFwShiwakeStakerData()
    End Sub

    ''' <summary>
    ''' 仕訳データを一時保管領域へデータ追加する
    ''' </summary>
    Public Function SetStackShiwake(ByVal usercontext As UserContextData, ByVal shiwakeData As List(Of CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)) As Boolean


        '条件1;仕訳保管可能件数(99件)を越える場合

        If _ShiwakeStaker.Count(usercontext) + shiwakeData.Count > 99 Then
            ' The count already stacked plus the incoming rows must not pass 99. For example, 95
            ' stored plus 5 new is 100, so the error is shown and nothing is stored; 95 plus 4 is
            ' allowed.
            UIUtil.ShowErrorMessage(My.Resources.ZaiFwUIUtil_StackShiwakeOver, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' True means the rows were refused. Callers get False only after the rows were handed
            ' to the stack.
            Return True
        End If


        '条件2:総仕訳保管可能数(1000件)を越える場合 

        If _ShiwakeStaker.AllCount(usercontext) + shiwakeData.Count > 1000 Then
            '条件2-a:総保管可能件数を超えた場合OK
            Dim yOrN = UIUtil.ShowWarningMessage(My.Resources.ZaiFwUIUtil_StackShiwakeOverAll, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, False)
            ' On Yes, DeleteNoneTarget runs and the rows are then stacked without checking either
            ' count again.
            If yOrN = DialogResult.Yes Then
                _ShiwakeStaker.DeleteNoneTarget(usercontext)
            Else
                ' If the user declines, nothing is deleted and nothing is stacked.
                Return True
                'NG
            End If
        End If

        _ShiwakeStaker.SetStackShiwake(usercontext, shiwakeData)
        Return False
    End Function

    ''' <summary>
    ''' 一時保管中の仕訳データを取得する
    ''' </summary>
    Public Function GetStackShiwake(ByVal usercontext As UserContextData) As CZaiTannitsuInfoData
        Return _ShiwakeStaker.GetStackShiwake(usercontext)
    End Function

    ''' <summary>
    ''' 一時保管中の仕訳データを破棄する
    ''' </summary>
    Public Sub DropStackShiwake(ByVal usercontext As UserContextData)
        _ShiwakeStaker.DropStackShiwake(usercontext)
    End Sub


    Public Function GetNendo(ByVal usercontext As UserContextData) As IDictionary(Of Integer, String)
        Return _ShiwakeStaker.GetNendo(usercontext)
    End Function

    ''' <summary>
    ''' 科目の変更をまとめて更新する
    ''' </summary>
    ''' <param name="usercontext">ユーザコンテキスト</param>
    ''' <param name="beforeData">変更前データ</param>
    ''' <param name="afterData">変更後データ</param>
    Public Sub UpdateKamokuData(ByVal usercontext As UserContextData _
                                         , ByVal beforeData As ZaiKanjoKamokuData _
                                         , ByVal afterData As ZaiKanjoKamokuData)

        ' Only rows of afterData are visited, so an account that exists only in beforeData never
        ' reaches diffData.
        Dim diffData As New ZaiKanjoKamokuData
        Dim slaveInfo As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        ' 変更したデータだけに絞込み
        For Each row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In afterData.M_ZaiKanjoKamoku.Rows
            '補助使用区分が1→0に変わった場合(すべてに適用)
            slaveInfo = beforeData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(row.JimushoID, row.NaibuID, row.KamokuNaibuID)
            ' A row is sent blanked when it is new, meaning there is no before row with the same
            ' three keys, or when it is now unused (ShiyoKbn "0"), even if nothing else changed.
            If slaveInfo Is Nothing OrElse row.ShiyoKbn = "0" Then
                Dim blankRow = diffData.M_ZaiKanjoKamoku.NewM_ZaiKanjoKamokuRow()
                ' Values are copied through ItemArray into a row created by diffData's table. A
                ' DataRow cannot be added to a second table.
                blankRow.ItemArray = row.ItemArray
                ' The blanked row keeps all key columns and flags from the after row; only the
                ' code and display name are cleared.
                blankRow.KamokuCode = 0 'IDVにはnullが定義できないため
                blankRow.HyojiName = String.Empty
                diffData.M_ZaiKanjoKamoku.AddM_ZaiKanjoKamokuRow(blankRow)
                Continue For
            End If

            ' Only these four columns are compared. A change in any other column alone leaves the
            ' row out of the diff.
            If row.KamokuCode = slaveInfo.KamokuCode AndAlso _
                row.HyojiName = slaveInfo.HyojiName AndAlso _
                row.HojoShiyoKbn = slaveInfo.HojoShiyoKbn AndAlso _
                row.ShiyoKbn = slaveInfo.ShiyoKbn Then
                Continue For
            End If

            Dim newRow = diffData.M_ZaiKanjoKamoku.NewM_ZaiKanjoKamokuRow()
            newRow.ItemArray = row.ItemArray
            diffData.M_ZaiKanjoKamoku.AddM_ZaiKanjoKamokuRow(newRow)
        Next

        _ShiwakeStaker.UpdateKamokuData(usercontext, diffData)
    End Sub

    ''' <summary>
    ''' 補助科目の変更をまとめて更新する
    ''' </summary>
    ''' <param name="usercontext">ユーザコンテキスト</param>
    ''' <param name="beforeData">変更前データ</param>
    ''' <param name="afterData">変更後データ</param>
    ''' <param name="beforeKamokuData">科目使用区分反映前データ</param>
    ''' <param name="afterKamokuData">科目使用区分反映後データ</param>
    Public Sub UpdateHojoData(ByVal usercontext As UserContextData _
                                         , ByVal beforeData As ZaiHojoKamokuData _
                                         , ByVal afterData As ZaiHojoKamokuData _
                                         , beforeKamokuData As ZaiKanjoKamokuData _
                                         , afterKamokuData As ZaiKanjoKamokuData)

        Dim diffData As New ZaiHojoKamokuData
        ' Keys are "KamokuNaibuID:HojoNaibuID" strings, so pairs such as 1:23 and 12:3 stay
        ' distinct. The list ends up holding the union of before and after keys with no
        ' duplicates.
        Dim beforeKamokuName As New List(Of String)
        Dim keyWord As String

        '以前使用されていたキーワードを取得
        For Each row As ZaiHojoKamokuData.M_ZaiHojoKamokuRow In beforeData.M_ZaiHojoKamoku.Rows
            beforeKamokuName.Add(row.KamokuNaibuID.ToString & ":" & row.HojoNaibuID.ToString)
        Next

        ' 変更したデータだけに絞込み
        For Each row As ZaiHojoKamokuData.M_ZaiHojoKamokuRow In afterData.M_ZaiHojoKamoku.Rows
            keyWord = row.KamokuNaibuID.ToString & ":" & row.HojoNaibuID.ToString
            If Not beforeKamokuName.Contains(keyWord) Then
                beforeKamokuName.Add(keyWord)
            End If
        Next


        '内部IDを分割してキーワード検索に持っていく

        For Each key In beforeKamokuName

            Dim id As String() = key.Split(":"c)
            If id.Length = 2 Then

                Dim KamokuNaibuID As Integer = CInt(id(0))
                Dim HojoNaibuID As Integer = CInt(id(1))

                ' All four lookups use the office and client IDs from usercontext, not from the
                ' rows, so rows stored under other IDs are not found here.
                Dim afterRow = afterData.M_ZaiHojoKamoku.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, KamokuNaibuID, HojoNaibuID)
                Dim beforeRow = beforeData.M_ZaiHojoKamoku.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, KamokuNaibuID, HojoNaibuID)
                Dim beforeKamokuRow = beforeKamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, KamokuNaibuID)
                Dim afterKamokuRow = afterKamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, KamokuNaibuID)

                '一方にしかない行
                '・更新後には存在(新)
                '・更新前には存在(削除)

                If afterRow Is Nothing OrElse _
                   beforeRow Is Nothing OrElse _
                   afterKamokuRow Is Nothing OrElse _
                   afterKamokuRow.ShiyoKbn = "0" OrElse _
                   afterKamokuRow.HojoShiyoKbn = False Then
                    ' 新規行を追加（または未使用行を追加（切捨で必要かどうか））
                    Dim blankRow = diffData.M_ZaiHojoKamoku.NewM_ZaiHojoKamokuRow()
                    ' When afterRow is Nothing, beforeRow was found, because the key came from one
                    ' of the two datasets and the lookup keys are the same. The blank is therefore
                    ' built from the deleted row.
                    If afterRow Is Nothing Then

                        'いろんなケースを仮定してデータ存在確認にする（新データがないなど）
                        blankRow.ItemArray = beforeRow.ItemArray

                    Else
                        blankRow.ItemArray = afterRow.ItemArray
                    End If

                    ' Every sub-account is blanked when its parent account is missing after the
                    ' change, unused, or has HojoShiyoKbn False. For example, turning HojoShiyoKbn
                    ' off for account 5 sends all of its sub-accounts blanked, even unchanged
                    ' ones.
                    blankRow.HojoCode = Space(3) 'IDVにはnullが定義できないため
                    blankRow.HyojiName = String.Empty
                    diffData.M_ZaiHojoKamoku.AddM_ZaiHojoKamokuRow(blankRow)
                    Continue For
                End If

                'それ以外で比較して一緒のものは処理しない

                If Not afterRow Is Nothing Then
                    ' afterKamokuRow cannot be Nothing here. A row is skipped only when its code
                    ' and name are unchanged and the parent's ShiyoKbn and HojoShiyoKbn are
                    ' unchanged, or when there is no before account row. A parent flag change
                    ' therefore resends every sub-account under it.
                    If (afterRow.HojoCode = beforeRow.HojoCode) AndAlso (afterRow.HyojiName = beforeRow.HyojiName) AndAlso (beforeKamokuRow Is Nothing OrElse afterKamokuRow Is Nothing OrElse (beforeKamokuRow.ShiyoKbn = afterKamokuRow.ShiyoKbn AndAlso beforeKamokuRow.HojoShiyoKbn = afterKamokuRow.HojoShiyoKbn)) Then
                        Continue For
                    End If
                End If

                'それらに該当しない場合更新対象としてデータをマージ

                Dim newRow = diffData.M_ZaiHojoKamoku.NewM_ZaiHojoKamokuRow()
                ' afterRow is always set at this point, because a missing after row took the blank
                ' branch above.
                newRow.ItemArray = afterRow.ItemArray
                diffData.M_ZaiHojoKamoku.AddM_ZaiHojoKamokuRow(newRow)

            End If

        Next

        _ShiwakeStaker.UpdateHojoData(usercontext, diffData)

    End Sub

    ''' <summary>
    ''' 部門の変更をまとめて更新する
    ''' </summary>
    ''' <param name="usercontext">ユーザコンテキスト</param>
    ''' <param name="beforeData">変更前データ</param>
    ''' <param name="afterData">変更後データ</param>
    Public Sub UpdateBumonData(ByVal usercontext As UserContextData _
                                         , ByVal beforeData As CmmZaiKomonsakiBumonInfoData _
                                         , ByVal afterData As CmmZaiKomonsakiBumonInfoData _
                                         , ByVal beforeBasicInfo As ZaiBasicInfoData _
                                         , ByVal afterBasicInfo As ZaiBasicInfoData)

        ' 指定された項目でのみ比較した結果をDiffDataとして返すUtilityDataSetにあった処理を実行

        Dim beforeBumonKanriShiyoKbn As Boolean = beforeBasicInfo.M_ZaiBasicInfo(0).BumonKanriShiyoKbn
        ' Only the first row of each basic-info dataset is read, so both datasets need at least
        ' one row or an exception is raised.
        Dim beforeProjectKanriShiyoKbn As Boolean = beforeBasicInfo.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn
        Dim afterBumonKanriShiyoKbn As Boolean = afterBasicInfo.M_ZaiBasicInfo(0).BumonKanriShiyoKbn
        Dim afterProjectKanriShiyoKbn As Boolean = afterBasicInfo.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn

        Dim diffData As New CmmZaiKomonsakiBumonInfoData
        Dim bothKeyList As New List(Of Integer)

        '比較対象となるキーを整理
        For Each row As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In beforeData.M_CmmZaiKomonsakiBumonInfo.Rows
            ' bothKeyList collects the union of BumonNaibuID values from before and after, with no
            ' duplicates, so added and removed departments are both visited.
            bothKeyList.Add(row.BumonNaibuID)
        Next

        '後データとマージ
        For Each row As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In afterData.M_CmmZaiKomonsakiBumonInfo.Rows
            If bothKeyList.Contains(row.BumonNaibuID) = False Then
                bothKeyList.Add(row.BumonNaibuID)
            End If
        Next

        ' 変更したデータだけに絞込み
        For Each key In bothKeyList
            '一方にしかないもの(内容が異なる）は変更
            '　・更新後には存在(新）
            '　・更新前には存在(削除）

            Dim afterRow = afterData.M_CmmZaiKomonsakiBumonInfo.FindByJimushoIDNaibuIDBumonNaibuID(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, key)
            Dim beforeRow = beforeData.M_CmmZaiKomonsakiBumonInfo.FindByJimushoIDNaibuIDBumonNaibuID(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, key)

            ' KyotsuhiBumon "0" or "1" depends on the department-management flag, and "5" or "6"
            ' depends on the project-management flag. When the matching flag is off after the
            ' change, the row is sent with null code and name. Other KyotsuhiBumon values are
            ' never blanked here.
            If afterRow Is Nothing OrElse _
               beforeRow Is Nothing OrElse _
               ((afterRow.KyotsuhiBumon = "0" OrElse afterRow.KyotsuhiBumon = "1") AndAlso afterBumonKanriShiyoKbn = False) OrElse _
               ((afterRow.KyotsuhiBumon = "5" OrElse afterRow.KyotsuhiBumon = "6") AndAlso afterProjectKanriShiyoKbn = False) Then
                ' 新規行を追加（または未使用行を追加）
                Dim blankRow = diffData.M_CmmZaiKomonsakiBumonInfo.NewM_CmmZaiKomonsakiBumonInfoRow()
                If afterRow Is Nothing Then
                    blankRow.ItemArray = beforeRow.ItemArray
                Else
                    blankRow.ItemArray = afterRow.ItemArray
                End If
                ' The department table accepts DBNull for these columns, so they are nulled
                ' instead of being set to 0 or spaces as in the other two methods.
                blankRow.SetBumonCodeNull() 'IDVにはnullが定義できないため
                blankRow.SetBumonNameNull()
                diffData.M_CmmZaiKomonsakiBumonInfo.AddM_CmmZaiKomonsakiBumonInfoRow(blankRow)
                Continue For
            End If

            '共通に存在する場合は必要項目が異なるか比較

            If Not afterRow Is Nothing Then
                ' Only BumonCode is compared, so a change to BumonName alone is skipped. A row is
                ' still sent when its code is unchanged but the management flag for its
                ' KyotsuhiBumon group changed. For example, KyotsuhiBumon "1" with department
                ' management going from False to True is sent unchanged as an update.
                If (afterRow.BumonCode = beforeRow.BumonCode) AndAlso _
                    Not (((afterRow.KyotsuhiBumon = "0" OrElse afterRow.KyotsuhiBumon = "1") AndAlso beforeBumonKanriShiyoKbn <> afterBumonKanriShiyoKbn) OrElse _
                         ((afterRow.KyotsuhiBumon = "5" OrElse afterRow.KyotsuhiBumon = "6") AndAlso beforeProjectKanriShiyoKbn <> afterProjectKanriShiyoKbn)) Then
                    Continue For
                End If
            End If

            '上記に該当しない場合は変更レコードとして取得

            Dim newRow = diffData.M_CmmZaiKomonsakiBumonInfo.NewM_CmmZaiKomonsakiBumonInfoRow()
            newRow.ItemArray = afterRow.ItemArray
            diffData.M_CmmZaiKomonsakiBumonInfo.AddM_CmmZaiKomonsakiBumonInfoRow(newRow)
        Next

        ' diffData may be empty when nothing differs; it is passed on either way.
        _ShiwakeStaker.UpdateBumonData(usercontext, diffData)
    End Sub

    ''' <summary>
    ''' 部門の変更(すべてのデータ）
    ''' </summary>
    ''' <param name="usercontext">ユーザコンテキスト</param>
    ''' <param name="modifyData">変更後データ</param>
    Public Sub UpdateBumonDataAll(ByVal usercontext As UserContextData, ByVal modifyData As CmmZaiKomonsakiBumonInfoData)
        ' Skips the diff step and sends the whole dataset through the same update call that
        ' UpdateBumonData uses.
        _ShiwakeStaker.UpdateBumonData(usercontext, modifyData)
    End Sub

    ''' <summary>
    ''' シリアル番号を更新する
    ''' </summary>
    ''' <param name="modifyData">シリアル番号を格納したリスト</param>
    Public Sub UpdateSerialNumber(ByVal usercontext As UserContextData, ByVal modifyData As List(Of Integer()))
        ' Each array in the list is passed through unchanged; no checks are made here.
        _ShiwakeStaker.UpdateSerialNumber(usercontext, modifyData)
    End Sub
End Class
