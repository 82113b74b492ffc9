' Loads the summary-association master for the office and client in the user context and writes
' changed use counts back. UpdateUseCount takes the same steps as the key-summary detail version,
' keyed by KamokuNaibuID and RensoTekiyoNumber instead. It also clears the caller's RowFilter
' while collecting rows and restores it afterwards. The caller's data set is changed in place: its
' view filters are switched during the call, and its changes are committed once UpdateInfo
' returns.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient


''' <summary>適用連想情報設定ロジック</summary>
''' <remarks>適用連想情報を設定するロジック。</remarks>
Public Class ZaiFwTekiyoRensoLogic
    Inherits BusinessLogicBase

#Region "適用連想情報取得"
    ''' <summary>
    ''' 適用連想情報をデータベースから取得する
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキストデータ</param>
    Public Function GetRensoTekiyoData(ByVal UserContext As UserContextData) As ZaiTekiyoRensoData
        '変数定義
        Dim ZaiTekiyoRensoDS As New ZaiTekiyoRensoData
        Dim rensoTekiyoDac As New ZaiTekiyoRensoDac
        '適用連想情報を取得
        ZaiTekiyoRensoDS = rensoTekiyoDac.SelectInfo(UserContext.JimushoID, _
                                                     UserContext.Komonsaki.NaibuID)
        ' Returns the SelectInfo result as it is, with no check for Nothing or empty tables.
        Return ZaiTekiyoRensoDS

    End Function
#End Region

#Region "適用キー_明細のマージ(使用回数更新)"
    ''' <summary>
    ''' 使用回数を1UP
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキストデータ</param>
    ''' <param name="TekiyoRensoDS">ZaiTekiyoRensoData</param>
    Public Function UpdateUseCount(ByVal UserContext As UserContextData, _
                                    ByVal TekiyoRensoDS As Zai.Fw.Data.ZaiTekiyoRensoData) As Integer
        Dim ZaiTekiyoRensoDac As New ZaiTekiyoRensoDac
        Dim ZaiTekiyoRensoDS As ZaiTekiyoRensoData = TekiyoRensoDS
        Dim filter As String
        Dim ds As New DataSet
        Dim dr As DataRow
        With ZaiTekiyoRensoDS.M_ZaiTekiyoRenso
            ' The caller's RowFilter is saved and then cleared so that rows it hides are still
            ' sent. Example: with a filter of KamokuNaibuID = '5', a changed row with another
            ' KamokuNaibuID would otherwise be left out of the update.
            filter = .DefaultView.RowFilter
            .DefaultView.RowFilter = String.Empty
            ' Only modified rows stay visible, with their current values; added, deleted and
            ' unchanged rows are not copied.
            .DefaultView.RowStateFilter = DataViewRowState.ModifiedCurrent
            ds.Tables.Add("M_ZaiTekiyoRenso")

            ds.Tables("M_ZaiTekiyoRenso").Columns.Add("JimushoID")
            ds.Tables("M_ZaiTekiyoRenso").Columns.Add("NaibuID")
            ds.Tables("M_ZaiTekiyoRenso").Columns.Add("KamokuNaibuID")
            ds.Tables("M_ZaiTekiyoRenso").Columns.Add("RensoTekiyoNumber")
            ds.Tables("M_ZaiTekiyoRenso").Columns.Add("UseCount")
            ds.Tables("M_ZaiTekiyoRenso").Columns.Add("LastUpdateUserID")
            ds.Tables("M_ZaiTekiyoRenso").Columns.Add("LastUpdateTime")


            With ds.Tables("M_ZaiTekiyoRenso")
                ' Four-column composite key, indices 0 to 3. Copied rows sharing all four values
                ' would make Rows.Add throw a ConstraintException. Columns added by name only are
                ' String columns, so values are held as text.
                Dim pk(3) As DataColumn
                pk(0) = ds.Tables("M_ZaiTekiyoRenso").Columns("JimushoID")
                pk(1) = ds.Tables("M_ZaiTekiyoRenso").Columns("NaibuID")
                pk(2) = ds.Tables("M_ZaiTekiyoRenso").Columns("KamokuNaibuID")
                pk(3) = ds.Tables("M_ZaiTekiyoRenso").Columns("RensoTekiyoNumber")
                .PrimaryKey = pk
            End With

            For i As Integer = 0 To .DefaultView.Count - 1
                ' Each copied row enters the new table with RowState Added.
                dr = ds.Tables("M_ZaiTekiyoRenso").NewRow
                dr.Item("JimushoID") = .DefaultView.Item(i).Item("JimushoID")
                dr.Item("NaibuID") = .DefaultView.Item(i).Item("NaibuID")
                dr.Item("KamokuNaibuID") = .DefaultView.Item(i).Item("KamokuNaibuID")
                dr.Item("RensoTekiyoNumber") = .DefaultView.Item(i).Item("RensoTekiyoNumber")
                dr.Item("UseCount") = .DefaultView.Item(i).Item("UseCount")
                dr.Item("LastUpdateUserID") = .DefaultView.Item(i).Item("LastUpdateUserID")
                dr.Item("LastUpdateTime") = .DefaultView.Item(i).Item("LastUpdateTime")
                ds.Tables("M_ZaiTekiyoRenso").Rows.Add(dr)
            Next

            ' Both filters are restored, and AcceptChanges marks every row Unchanged only
            ' after UpdateInfo succeeds. If the update throws, the caller's data still shows
            ' these rows as modified, so a later call sends them again.
            .DefaultView.RowStateFilter = DataViewRowState.CurrentRows
            .DefaultView.RowFilter = filter
        End With
        ' UpdateInfo runs after the With block, so the caller's filters are already back in place
        ' whether it succeeds or throws.
        Dim result As Integer = ZaiTekiyoRensoDac.UpdateInfo(ds)
        ' Commits the whole caller data set, including rows outside the copied set: added rows
        ' that were not copied become Unchanged, and deleted rows are dropped.
        ZaiTekiyoRensoDS.AcceptChanges()
        Return result

    End Function
#End Region

End Class
