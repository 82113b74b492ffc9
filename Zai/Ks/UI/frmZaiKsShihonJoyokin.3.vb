' Maps items of the profit appropriation statement, keyed by a RiekiKomokuName value, onto rows of
' typed data tables. Display names and an overwrite flag live in m_RiekikinNameData, original
' names in m_RiekikinNameGenponData, and amounts in a ZaiKessanshoRiekikinShobunData the caller
' passes in. Each lookup filters its table with DataTable.Select on the item's integer value, and
' each accessor reads or changes a row only when exactly one row matches. Otherwise a setter adds
' a new row stamped with the office and client IDs from the user context, so the tables must be
' loaded before these properties are used.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data.Consolidation
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.BaseGrid
Imports System.Linq
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiKsShihonJoyokin
    Inherits TreePageBase2


#Region "変数定義"


#End Region


#Region "利益金処分計算書_一覧"

#Region "利益金処分計算書の名称表示"

    ''' <summary>利益金処分計算書(表示時の名称)</summary>
    Default Friend Property NameValue(ByVal komoku As ZaiKsConst.RiekiKomokuName) As Object
        Get
            Dim rows() As ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow
            rows = GetRiekikinShobunNameRow(komoku)

            ' Zero matches and several matches both give an empty string, so callers cannot tell
            ' an unset name from a duplicated one.
            If rows.Length = 1 Then
                Return rows(0).NColumnName
            End If

            Return String.Empty
        End Get
        Set(ByVal Value As Object)

            Dim rows() As ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow
            rows = GetRiekikinShobunNameRow(komoku)

            If rows.Length = 1 Then
                rows(0).NColumnName = Value
            Else
                ' When the item does not have exactly one row, a new row is added. With two or
                ' more existing matches, this adds another row and changes none of the existing
                ' ones.
                Dim row As ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow = m_RiekikinNameData.M_ZaiKessanshoRiekikinShobunName.NewM_ZaiKessanshoRiekikinShobunNameRow
                row.NJimushoID = m_usercontext.JimushoID
                row.NNaibuID = m_usercontext.Komonsaki.NaibuID
                row.NKomokuID = CInt(komoku)
                row.NColumnName = Value
                ' A name written through this setter starts with its overwrite flag cleared;
                ' OverWriteValue sets the flag separately.
                row.NColumnNameKbn = False

                m_RiekikinNameData.M_ZaiKessanshoRiekikinShobunName.Rows.Add(row)
            End If

        End Set
    End Property


#End Region

#Region "利益金処分計算書の上書き区分表示"

    ''' <summary>
    ''' Get returns False both when no row exists for the item and when several rows match.
    ''' </summary>
    Private Property OverWriteValue(ByVal komoku As ZaiKsConst.RiekiKomokuName) As Boolean
        Get

            Dim rows() As ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow
            rows = GetRiekikinShobunNameRow(komoku)

            If rows.Length = 1 Then
                Return rows(0).ColumnNameKbn
            Else
                Return False
            End If

        End Get
        Set(ByVal Value As Boolean)
            Dim rows() As ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow
            rows = GetRiekikinShobunNameRow(komoku)

            If rows.Length = 1 Then
                rows(0).NColumnNameKbn = Value
            Else
                ' A row added here carries only the IDs and the flag; its name column is not set
                ' until NameValue assigns it.
                Dim row As ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow = m_RiekikinNameData.M_ZaiKessanshoRiekikinShobunName.NewM_ZaiKessanshoRiekikinShobunNameRow
                row.NJimushoID = m_usercontext.JimushoID
                row.NNaibuID = m_usercontext.Komonsaki.NaibuID
                row.NKomokuID = CInt(komoku)
                row.NColumnNameKbn = Value
                m_RiekikinNameData.M_ZaiKessanshoRiekikinShobunName.Rows.Add(row)
            End If
        End Set
    End Property
#End Region

#Region "利益金処分計算書の名称表示(変更された旧名称)"


    ''' <summary>
    ''' Read-only counterpart of NameValue over the original-name table; it returns an empty string
    ''' unless exactly one row matches.
    ''' </summary>
    Private ReadOnly Property GenponNameValue(ByVal komoku As ZaiKsConst.RiekiKomokuName) As Object
        Get
            Dim rows() As ZaiKessanshoRiekikinShobunNameGenponData.M_ZaiKessanshoRiekikinShobunNameGenponRow
            rows = GetRiekikinShobunNameGenponRow(komoku)

            If rows.Length = 1 Then
                Return rows(0).NColumnName
            End If

            Return String.Empty
        End Get
    End Property

#End Region


#Region "解約返戻金に係る利益金に関する処分の状況 明細"

    ''' <summary>
    ''' Shared, so no form instance is needed. For an item whose integer value is 3, the filter
    ''' becomes KomokuID=3 and KiKbn='1', so rows with any other KiKbn are ignored.
    ''' </summary>
    Friend Shared Function GetRiekikinShobunRow(ByVal komoku As ZaiKsConst.RiekiKomokuName, ByVal RiekikinShobunData As ZaiKessanshoRiekikinShobunData) As ZaiKessanshoRiekikinShobunData.M_ZaiKessanshoRiekikinShobunRow()

        Return DirectCast(RiekikinShobunData.M_ZaiKessanshoRiekikinShobun.Select(String.Format("KomokuID={0} and KiKbn='1'", CInt(komoku))), ZaiKessanshoRiekikinShobunData.M_ZaiKessanshoRiekikinShobunRow())

    End Function

    ''' <summary>
    ''' Shared accessor for an item's amount in the supplied data set. Get returns DBNull.Value
    ''' rather than Nothing when no single row matches, and callers must treat that as no amount.
    ''' </summary>
    Friend Shared Property KingakuValue(ByVal komoku As ZaiKsConst.RiekiKomokuName, ByVal RiekikinShobunData As ZaiKessanshoRiekikinShobunData, ByVal usercontext As UserContextData) As Object
        Get

            Dim rows() As ZaiKessanshoRiekikinShobunData.M_ZaiKessanshoRiekikinShobunRow = GetRiekikinShobunRow(komoku, RiekikinShobunData)

            If rows.Length = 1 Then
                Return rows(0).NKingaku
            End If

            Return System.DBNull.Value

        End Get
        Set(ByVal Value As Object)

            Dim rows() As ZaiKessanshoRiekikinShobunData.M_ZaiKessanshoRiekikinShobunRow = GetRiekikinShobunRow(komoku, RiekikinShobunData)

            If rows.Length = 1 Then
                rows(0).NKingaku = Value

            Else

                Dim row As ZaiKessanshoRiekikinShobunData.M_ZaiKessanshoRiekikinShobunRow = RiekikinShobunData.M_ZaiKessanshoRiekikinShobun.NewM_ZaiKessanshoRiekikinShobunRow
                row.NJimushoID = usercontext.JimushoID
                row.NNaibuID = usercontext.Komonsaki.NaibuID
                ' KiKbn is stored as the string "1" so that the new row matches the KiKbn='1'
                ' filter in GetRiekikinShobunRow and a later Get finds it.
                row.NKiKbn = 1.ToString
                row.NKomokuID = CInt(komoku)
                row.NKingaku = Value

                RiekikinShobunData.M_ZaiKessanshoRiekikinShobun.Rows.Add(row)

            End If

        End Set
    End Property


#End Region

#Region "利益金処分計算書の名称表示"

    ''' <summary>
    ''' Filters only on KomokuID, so the accessors above act on an item only while the name table
    ''' holds exactly one row for it.
    ''' </summary>
    Private Function GetRiekikinShobunNameRow(ByVal komoku As ZaiKsConst.RiekiKomokuName) As ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow()

        Return DirectCast(m_RiekikinNameData.M_ZaiKessanshoRiekikinShobunName.Select(String.Format("KomokuID={0}", CInt(komoku))), ZaiKessanshoRiekikinShobunNameData.M_ZaiKessanshoRiekikinShobunNameRow())

    End Function

#End Region

#Region "利益金処分計算書の名称表示(変更された旧名称)"

    ''' <summary>
    ''' Same lookup as GetRiekikinShobunNameRow, but over the original-name table read by
    ''' GenponNameValue.
    ''' </summary>
    Private Function GetRiekikinShobunNameGenponRow(ByVal komoku As ZaiKsConst.RiekiKomokuName) As ZaiKessanshoRiekikinShobunNameGenponData.M_ZaiKessanshoRiekikinShobunNameGenponRow()

        Return DirectCast(m_RiekikinNameGenponData.M_ZaiKessanshoRiekikinShobunNameGenpon.Select(String.Format("KomokuID={0}", CInt(komoku))), ZaiKessanshoRiekikinShobunNameGenponData.M_ZaiKessanshoRiekikinShobunNameGenponRow())

    End Function

#End Region

#End Region

End Class
