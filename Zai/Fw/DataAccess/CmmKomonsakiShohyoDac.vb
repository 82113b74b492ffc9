' Reads and deletes rows of the M_CmmKomonsakiShohyo table keyed by a JimushoID and NaibuID pair,
' building parameterised SQL for ExecSelect or ExecDelete of ZaiDacBase. The connection and
' transaction overloads are used only when the caller supplies a connection. Selects pass
' GetCmmKomonsakiShohyoSet by delegate, tied to the typed CmmKomonsakiShohyoData set. Insert and
' update forward unchanged to the base class.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess

#Region "M_CmmKomonsakiShohyo用データアクセス"

Public Class CmmKomonsakiShohyoDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "コーディング"


    ''' <summary>
    ''' Must stay equal to the class name instantiated in GetCmmKomonsakiShohyoSet.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String _
            Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "CmmKomonsakiShohyoData"
        End Get
    End Property

    ''' <summary>
    ''' CmmKomonsakiShohyo主キーの値を条件にデータを取得する
    ''' </summary>
    Public Function SelectInfo( _
                        ByVal JimushoID As String, _
                        ByVal NaibuID As Int32, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Int32 = 0 _
                        ) As DataSet Implements ZaiDacInterface.SelectInfo
        Dim prmCol As New ParameterCollection   'パラメータ格納コレクション
        Dim sql As String = ""

        ' Returns every row of the pair. Both ORDER BY columns are fixed by the WHERE clause, so
        ' they do not decide the order among those rows.
        sql &= "SELECT * "
        sql &= "FROM M_CmmKomonsakiShohyo "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID"


        ' Placeholder names must match those in the SQL text exactly.
        prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)


        ' Supplying a connection selects the overload that also receives trans, which is passed on
        ' even when it is Nothing.
        If con Is Nothing Then
            Return MyBase.ExecSelect(sql, prmCol, AddressOf GetCmmKomonsakiShohyoSet, DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql, prmCol, AddressOf GetCmmKomonsakiShohyoSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' データセットを生成する
    ''' </summary>
    Private Function GetCmmKomonsakiShohyoSet() As DataSet
        ' Built fresh on each call. CaseSensitive = True makes string comparisons within the data
        ' set distinguish case.
        Dim ds As New CmmKomonsakiShohyoData
        ds.CaseSensitive = True

        Return ds
    End Function

    ''' <summary>
    ''' CmmKomonsakiShohyoテーブルへデータの挿入（新規登録）を行う
    ''' </summary>
    Public Overrides Function InsertInfo( _
                        ByVal ds As DataSet, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Int32 = 0, _
                        Optional ByVal UserID As String = "" _
                        ) As Integer Implements ZaiDacInterface.InsertInfo
        ' Passes all arguments through so ZaiDacInterface.InsertInfo maps to the base
        ' implementation.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' CmmKomonsakiShohyoテーブルへデータの更新を行う
    ''' </summary>        
    Public Overrides Function UpdateInfo( _
                        ByVal ds As DataSet, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Int32 = 0, _
                        Optional ByVal UserID As String = "" _
                        ) As Integer Implements ZaiDacInterface.UpdateInfo
        ' Same pass-through for ZaiDacInterface.UpdateInfo.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' CmmKomonsakiShohyoテーブルへデータの削除を行う
    ''' </summary>
    Public Function DeleteInfo( _
                        ByVal JimushoID As String, _
                        ByVal NaibuID As Int32, _
                        Optional ByVal con As SqlConnection = Nothing, _
                        Optional ByVal trans As SqlTransaction = Nothing, _
                        Optional ByVal DataVersion As Int32 = 0 _
                        ) As Integer Implements ZaiDacInterface.DeleteInfo
        Dim prmCol As New ParameterCollection   'パラメータ格納コレクション
        Dim sql As String = ""

        ' Removes all rows of the pair in one statement. This class offers no narrower delete.
        sql &= "DELETE FROM M_CmmKomonsakiShohyo "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(NaibuID = @NaibuID)"

        prmCol.Add("@JimushoID", JimushoID)
        prmCol.Add("@NaibuID", NaibuID)

        ' Returns whatever ExecDelete reports, using the same connection rule as SelectInfo.
        If con Is Nothing Then
            Return MyBase.ExecDelete(sql, prmCol, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, sql, prmCol, DataVersion)
        End If
    End Function

#End Region

End Class
#End Region
