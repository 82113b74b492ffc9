' Fetches the rows of the held profit-disposition name data whose KomokuID matches a given item,
' filtering by the item's integer value.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Framework.UI
Partial Public Class frmZaiKsHikakuShihonJoyokin
	Inherits TreePageBase2


#Region " Enum, 定数 "
#End Region

#Region " Private メソッド "
	'''<summary>指定された項目名に該当する、M_ZaiKessanshoRiekikinShobunNameGenpon行コレクションを取得する</summary>
	'''<param name="komoku">取得する対象の項目名</param>
	'''<returns>指定項目に該当する、M_ZaiKessanshoRiekikinShobunNameGenpon行コレクション</returns>
	Private Function GetRiekikinShobunNameGenponRow(ByVal komoku As ZaiKsConst.RiekiKomokuName) As ZaiKessanshoRiekikinShobunNameGenponData.M_ZaiKessanshoRiekikinShobunNameGenponRow()
		' The enum is turned into its integer for a filter such as "KomokuID=3". Select returns an
		' empty array when nothing matches.
		Return CType(CType(m_RiekikinNameGenponData.M_ZaiKessanshoRiekikinShobunNameGenpon, DataTable).Select(String.Format("KomokuID={0}", CInt(komoku))), ZaiKessanshoRiekikinShobunNameGenponData.M_ZaiKessanshoRiekikinShobunNameGenponRow())
	End Function

#End Region

End Class
