' Reads the category-name rows for one office and one KbnNameID, for the book-value screen's
' initial display. The query lists its columns explicitly and orders rows by KbnNameItemID
' converted to an integer. The inherited ExecSelect fills a case-sensitive ZaiKbnNameInfoData
' produced by GetZaiKbnNameInfoSet, using the caller's connection when one is given.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Constants
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Data.SqlClient
Imports System.Text

''' <summary>
''' 【財務】区分名称情報Daoクラス	
''' </summary>
<ClassVersion("1.3.0")>
Public Class ZaiMsKbnNameInfoDac
	Inherits ZaiKbnNameInfoDac

	'----------------------------------------------------------------------------------
	'	ユースケース単位のメソッド
	'----------------------------------------------------------------------------------

	''' <summary> 簿価管理初期表示用</summary>
	''' <param name="con">コネクション                </param>
	''' <param name="trans">トランザクション           </param>
	''' <param name="dataVersion">データバージョン </param>
	Public Function SelectInfoMsKbnNameID(ByVal jimushoID As String,
								ByVal kbnNameID As Integer,
								Optional ByVal con As SqlConnection = Nothing,
								Optional ByVal trans As SqlTransaction = Nothing,
								Optional ByVal dataVersion As Integer = 0) As DataSet

		Dim cmdParms As ParameterCollection = New ParameterCollection

		Dim sql As StringBuilder = New StringBuilder
		sql.Append("SELECT JimushoID")

		sql.Append("      , KbnNameID")
		sql.Append("      , KbnNameItemID")
		sql.Append("      , KbnName")
		sql.Append("      , KbnNameItemName1")
		sql.Append("      , KbnNameItemName2")
		sql.Append("      , KbnNameItemName3")
		sql.Append("      , RowVersion")
		sql.Append("      , LastUpdateUserID")
		sql.Append("      , LastUpdateTime")
		sql.Append("   FROM M_ZaiKbnNameInfo ")
		' The filter uses office and KbnNameID only, with no client NaibuID, so the same rows come
		' back for every client of that office.
		sql.Append(" WHERE JimushoID = @JimushoID ")
		sql.Append("   AND KbnNameID = @KbnNameID ")
		' Sorting by the cast value gives numeric order: item IDs 1, 10 and 2 come back as 1, 2,
		' 10, where a text sort would give 1, 10, 2; a value that cannot convert to an integer
		' makes SQL Server fail the query.
		sql.Append(" ORDER BY CAST(KbnNameItemID AS INTEGER)")
		cmdParms.Add("@JimushoID", jimushoID)
		cmdParms.Add("@KbnNameID", kbnNameID)

		' trans is used only when con is given; without con, any transaction passed in is ignored.
		If con Is Nothing Then
			Return ExecSelect(sql.ToString, cmdParms, AddressOf GetZaiKbnNameInfoSet, dataVersion)
		Else
			Return ExecSelect(con, trans, sql.ToString, cmdParms, AddressOf GetZaiKbnNameInfoSet, dataVersion)
		End If
	End Function

	''' <summary>
	''' 区分名称情報用
	''' </summary>
	Private Function GetZaiKbnNameInfoSet() As DataSet
		Dim ds = New ZaiKbnNameInfoData
		' This is set on the whole DataSet, so its tables compare strings case-sensitively unless
		' a table sets its own CaseSensitive.
		ds.CaseSensitive = True
		Return ds
	End Function

	'----------------------------------------------------------------------------------
	'	単一テーブルのメソッド
	'----------------------------------------------------------------------------------
#Region "Select"
#End Region

#Region "Insert"
#End Region

#Region "Update"
#End Region

#Region "Delete"
#End Region


End Class
