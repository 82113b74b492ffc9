' Loads the key-summary master and its detail rows for the office and client in the user context,
' and writes changed use counts of the detail rows back. UpdateUseCount takes a detail data set
' the caller has edited and copies only its modified rows into a new untyped DataSet of seven
' columns. It passes that set to ZaiTekiyoKeyMeisaiDac.UpdateInfo and then commits the caller's
' changes. Each method makes its own data access object, and nothing is kept between calls.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient

''' <summary>適用キー情報設定ロジック</summary>
''' <remarks>適用キー情報を設定するロジック。</remarks>
Public Class ZaiFwTekiyoKeyLogic
    Inherits BusinessLogicBase

#Region "適用キー情報取得"
    ''' <summary>
    ''' 適用キー情報をデータベースから取得する
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキストデータ</param>
    Public Function GetKeyTekiyoData(ByVal UserContext As UserContextData) As ZaiTekiyoKeyData
        '変数定義
        Dim ZaiTekiyoKeyDS As New ZaiTekiyoKeyData
        Dim keyTekiyoDac As New ZaiTekiyoKeyDac
        '適用キー情報を取得
        ZaiTekiyoKeyDS = keyTekiyoDac.SelectInfo(UserContext.JimushoID, _
                                                 UserContext.Komonsaki.NaibuID)
        ' Returns the SelectInfo result as it is, with no check for Nothing or empty tables.
        Return ZaiTekiyoKeyDS

    End Function
#End Region

#Region "適用キー情報_明細取得"
    ''' <summary>
    ''' 適用キー_明細情報をデータベースから取得する
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキストデータ</param>
    Public Function GetKeyTekiyoMeisaiData(ByVal UserContext As UserContextData) As ZaiTekiyoKeyMeisaiData
        '変数定義
        Dim ZaiTekiyoKeyMeisaiDS As New ZaiTekiyoKeyMeisaiData
        Dim keyTekiyoMeisaiDac As New ZaiTekiyoKeyMeisaiDac
        '適用キー_明細情報を取得
        ZaiTekiyoKeyMeisaiDS = keyTekiyoMeisaiDac.SelectInfo(UserContext.JimushoID, _
                                                             UserContext.Komonsaki.NaibuID)

        Return ZaiTekiyoKeyMeisaiDS
    End Function
#End Region

#Region "適用キー_明細のマージ(使用回数更新)"
    ''' <summary>
    ''' 使用回数を1UP
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキストデータ</param>
    ''' <param name="TekiyoKeyMeisaiDS">ZaiTekiyoKeyMeisaiData</param>
    Public Function UpdateUseCount(ByVal UserContext As UserContextData, _
                                    ByVal TekiyoKeyMeisaiDS As Zai.Fw.Data.ZaiTekiyoKeyMeisaiData) As Integer
        Dim ZaiTekiyoKeyMeisaiDac As New ZaiTekiyoKeyMeisaiDac
        Dim ZaiTekiyoKeyMeisaiDS As ZaiTekiyoKeyMeisaiData = TekiyoKeyMeisaiDS
        Dim ds As New DataSet
        Dim dr As DataRow

        ' ModifiedCurrent limits the default view to rows changed since the last AcceptChanges,
        ' with their current values; added, deleted and unchanged rows are left out. Example: 12
        ' rows loaded with 3 use counts raised gives a view count of 3, so 3 rows are copied
        ' below.
        ZaiTekiyoKeyMeisaiDS.M_ZaiTekiyoKeyMeisai.DefaultView.RowStateFilter = DataViewRowState.ModifiedCurrent
        ' The copy table is untyped: Columns.Add with only a name creates String columns, so every
        ' copied value, LastUpdateTime included, is held as text.
        ds.Tables.Add("M_ZaiTekiyoKeyMeisai")

        ds.Tables("M_ZaiTekiyoKeyMeisai").Columns.Add("JimushoID")
        ds.Tables("M_ZaiTekiyoKeyMeisai").Columns.Add("NaibuID")
        ds.Tables("M_ZaiTekiyoKeyMeisai").Columns.Add("KeyTekiyoNaibuID")
        ds.Tables("M_ZaiTekiyoKeyMeisai").Columns.Add("KeyTekiyoNumber")
        ds.Tables("M_ZaiTekiyoKeyMeisai").Columns.Add("UseCount")
        ds.Tables("M_ZaiTekiyoKeyMeisai").Columns.Add("LastUpdateUserID")
        ds.Tables("M_ZaiTekiyoKeyMeisai").Columns.Add("LastUpdateTime")

        With ds.Tables("M_ZaiTekiyoKeyMeisai")
            ' pk(3) declares four elements, 0 to 3. Under this composite key, two view rows that
            ' share all four values would make Rows.Add throw a ConstraintException.
            Dim pk(3) As DataColumn
            pk(0) = ds.Tables("M_ZaiTekiyoKeyMeisai").Columns("JimushoID")
            pk(1) = ds.Tables("M_ZaiTekiyoKeyMeisai").Columns("NaibuID")
            pk(2) = ds.Tables("M_ZaiTekiyoKeyMeisai").Columns("KeyTekiyoNaibuID")
            pk(3) = ds.Tables("M_ZaiTekiyoKeyMeisai").Columns("KeyTekiyoNumber")
            .PrimaryKey = pk
        End With

        For i As Integer = 0 To CInt(ZaiTekiyoKeyMeisaiDS.M_ZaiTekiyoKeyMeisai.DefaultView.Count) - 1
            ' Rows added to the copy table have RowState Added, whatever their state was in the
            ' caller's table.
            dr = ds.Tables("M_ZaiTekiyoKeyMeisai").NewRow
            dr.Item("JimushoID") = ZaiTekiyoKeyMeisaiDS.M_ZaiTekiyoKeyMeisai.DefaultView.Item(i).Item("JimushoID")
            dr.Item("NaibuID") = ZaiTekiyoKeyMeisaiDS.M_ZaiTekiyoKeyMeisai.DefaultView.Item(i).Item("NaibuID")
            dr.Item("KeyTekiyoNaibuID") = ZaiTekiyoKeyMeisaiDS.M_ZaiTekiyoKeyMeisai.DefaultView.Item(i).Item("KeyTekiyoNaibuID")
            dr.Item("KeyTekiyoNumber") = ZaiTekiyoKeyMeisaiDS.M_ZaiTekiyoKeyMeisai.DefaultView.Item(i).Item("KeyTekiyoNumber")
            dr.Item("UseCount") = ZaiTekiyoKeyMeisaiDS.M_ZaiTekiyoKeyMeisai.DefaultView.Item(i).Item("UseCount")
            dr.Item("LastUpdateUserID") = ZaiTekiyoKeyMeisaiDS.M_ZaiTekiyoKeyMeisai.DefaultView.Item(i).Item("LastUpdateUserID")
            dr.Item("LastUpdateTime") = ZaiTekiyoKeyMeisaiDS.M_ZaiTekiyoKeyMeisai.DefaultView.Item(i).Item("LastUpdateTime")
            ds.Tables("M_ZaiTekiyoKeyMeisai").Rows.Add(dr)
        Next

        ' The filter goes back to CurrentRows, and AcceptChanges marks every row Unchanged
        ' only after UpdateInfo succeeds. If the update throws, the caller's data still shows
        ' these rows as modified.
        ZaiTekiyoKeyMeisaiDS.M_ZaiTekiyoKeyMeisai.DefaultView.RowStateFilter = DataViewRowState.CurrentRows
        Dim result As Integer = ZaiTekiyoKeyMeisaiDac.UpdateInfo(ds)
        ' AcceptChanges runs on the whole caller data set, so added rows that were never copied
        ' are committed too, and deleted rows are removed from it.
        ZaiTekiyoKeyMeisaiDS.AcceptChanges()

        ' The count from UpdateInfo is passed back unchanged.
        Return result

    End Function
#End Region

End Class
