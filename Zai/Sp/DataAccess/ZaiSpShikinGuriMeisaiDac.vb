' Builds one parameterised SELECT that lists every M_ZaiShikinGuriName row for the caller's
' JimushoID and a given GyoshuKbn, each paired with the M_ZaiShikinGuri amounts stored for the
' caller's Komonsaki NaibuID and the requested KiKbn. GetShikinGuriMeisaiData assembles the SQL
' text and the four parameters, then hands them to the inherited ExecSelect.
' GetCZaiShikinguriMeisaiDataSet is passed as the factory that supplies the empty typed DataSet
' for ExecSelect to fill. Any exception raised on the way is rethrown as Pap05DBException with the
' original as inner exception.
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Text

<ClassVersion("1.2.0")>
Public Class ZaiSpShikinGuriMeisaiDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' Returns one row per name row, whether or not amounts exist for that name, because the
    ''' amounts come in through a LEFT JOIN. A missing amount row comes back filled with defaults.
    ''' For example, a name row with no match for NaibuID=N and KiKbn=2 returns NaibuID=N, KiKbn=2
    ''' and all 26 ShikinGuriJisseki columns as 0.
    ''' </summary>
    Public Function GetShikinGuriMeisaiData(ByVal userContext As UserContextData, ByVal shikinJissekiKbn As String, ByVal kiKbn As Integer) As CZaiShikinGuriMeisaiData

        Try

            Dim param As New ParameterCollection

            Dim sqlstr As StringBuilder = New StringBuilder
            sqlstr.Append("SELECT ")
            sqlstr.Append("N.JimushoID as JimushoID,")
            sqlstr.Append("N.GyoshuKbn as GyoshuKbn,")
            sqlstr.Append("N.ShikinGuriCode as ShikinGuriCode,")
            sqlstr.Append("N.ShikinGuriName as ShikinGuriName,")
            sqlstr.Append("N.KariYosoShikibetsuID as KariYosoShikibetsuID,")
            sqlstr.Append("N.KashiYosoShikibetsuID as KashiYosoShikibetsuID,")
            ' When the join finds nothing, NaibuID and KiKbn fall back to the parameter values, so
            ' every returned row carries the requested keys.
            sqlstr.Append("isNull(M.NaibuID,@NaibuID) as NaibuID,")
            sqlstr.Append("isNull(M.KiKbn,@KiKbn)as KiKbn,")
            ' There are 13 KessanNashi columns followed by 13 plain columns, each turned from NULL
            ' into 0 when no amount row matched.
            sqlstr.Append("isNull(M.ShikinGuriJisseki1KessanNashi,0) as ShikinGuriJisseki1KessanNashi,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki2KessanNashi,0) as ShikinGuriJisseki2KessanNashi,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki3KessanNashi,0) as ShikinGuriJisseki3KessanNashi,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki4KessanNashi,0) as ShikinGuriJisseki4KessanNashi,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki5KessanNashi,0) as ShikinGuriJisseki5KessanNashi,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki6KessanNashi,0) as ShikinGuriJisseki6KessanNashi,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki7KessanNashi,0) as ShikinGuriJisseki7KessanNashi,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki8KessanNashi,0) as ShikinGuriJisseki8KessanNashi,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki9KessanNashi,0) as ShikinGuriJisseki9KessanNashi,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki10KessanNashi,0) as ShikinGuriJisseki10KessanNashi,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki11KessanNashi,0) as ShikinGuriJisseki11KessanNashi,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki12KessanNashi,0) as ShikinGuriJisseki12KessanNashi,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki13KessanNashi,0) as ShikinGuriJisseki13KessanNashi,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki1,0) as ShikinGuriJisseki1,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki2,0) as ShikinGuriJisseki2,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki3,0) as ShikinGuriJisseki3,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki4,0) as ShikinGuriJisseki4,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki5,0) as ShikinGuriJisseki5,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki6,0) as ShikinGuriJisseki6,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki7,0) as ShikinGuriJisseki7,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki8,0) as ShikinGuriJisseki8,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki9,0) as ShikinGuriJisseki9,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki10,0) as ShikinGuriJisseki10,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki11,0) as ShikinGuriJisseki11,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki12,0) as ShikinGuriJisseki12,")
            sqlstr.Append("isNull(M.ShikinGuriJisseki13,0) as ShikinGuriJisseki13 ")
            sqlstr.Append("FROM M_ZaiShikinGuriName N LEFT JOIN ")

            'サブクエリ
            sqlstr.Append("(SELECT ")
            sqlstr.Append("JimushoID, ")
            sqlstr.Append("NaibuID, ")
            sqlstr.Append("kiKbn, ")
            sqlstr.Append("ShikinGuriCode, ")
            sqlstr.Append("ShikinGuriJisseki1KessanNashi, ")
            sqlstr.Append("ShikinGuriJisseki2KessanNashi, ")
            sqlstr.Append("ShikinGuriJisseki3KessanNashi, ")
            sqlstr.Append("ShikinGuriJisseki4KessanNashi, ")
            sqlstr.Append("ShikinGuriJisseki5KessanNashi, ")
            sqlstr.Append("ShikinGuriJisseki6KessanNashi, ")
            sqlstr.Append("ShikinGuriJisseki7KessanNashi, ")
            sqlstr.Append("ShikinGuriJisseki8KessanNashi, ")
            sqlstr.Append("ShikinGuriJisseki9KessanNashi, ")
            sqlstr.Append("ShikinGuriJisseki10KessanNashi, ")
            sqlstr.Append("ShikinGuriJisseki11KessanNashi, ")
            sqlstr.Append("ShikinGuriJisseki12KessanNashi, ")
            sqlstr.Append("ShikinGuriJisseki13KessanNashi, ")
            sqlstr.Append("ShikinGuriJisseki1, ")
            sqlstr.Append("ShikinGuriJisseki2, ")
            sqlstr.Append("ShikinGuriJisseki3, ")
            sqlstr.Append("ShikinGuriJisseki4, ")
            sqlstr.Append("ShikinGuriJisseki5, ")
            sqlstr.Append("ShikinGuriJisseki6, ")
            sqlstr.Append("ShikinGuriJisseki7, ")
            sqlstr.Append("ShikinGuriJisseki8, ")
            sqlstr.Append("ShikinGuriJisseki9, ")
            sqlstr.Append("ShikinGuriJisseki10, ")
            sqlstr.Append("ShikinGuriJisseki11, ")
            sqlstr.Append("ShikinGuriJisseki12, ")
            sqlstr.Append("ShikinGuriJisseki13 ")
            sqlstr.Append("FROM ")
            sqlstr.Append("M_ZaiShikinGuri ")
            sqlstr.Append("WHERE ")
            sqlstr.Append("NaibuID = @NaibuID AND ")
            sqlstr.Append("KiKbn = @KiKbn")
            sqlstr.Append(")as M ON ")

            ' The subquery is not limited by JimushoID, so this join condition is what keeps
            ' amounts from another JimushoID out of the result.
            sqlstr.Append("N.JimushoID = M.JimushoID AND ")
            sqlstr.Append("N.ShikinGuriCode = M.ShikinGuriCode ")

            sqlstr.Append("WHERE ")
            sqlstr.Append("N.JimushoID = @JimushoID AND ")
            sqlstr.Append("N.GyoshuKbn = @GyoshuKbn ")
            ' Rows come back in ascending ShikinGuriCode order.
            sqlstr.Append("ORDER BY N.ShikinGuriCode ASC")

            ' @NaibuID and @KiKbn each appear twice in the SQL, in the subquery filter and in the
            ' isNull fallbacks, and take one value for both uses.
            param.Add("@JimushoID", userContext.JimushoID)
            param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
            param.Add("@GyoshuKbn", shikinJissekiKbn)
            param.Add("@KiKbn", kiKbn)

            Dim TEMP As String = sqlstr.ToString
            Return CType(Me.ExecSelect(sqlstr.ToString, param, AddressOf GetCZaiShikinguriMeisaiDataSet, 0), CZaiShikinGuriMeisaiData)

        Catch ex As System.Exception
            ' Any failure, whether in building the query or in running it, surfaces only as this
            ' exception type with the original kept inside it.
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        End Try

    End Function

    ''' <summary>
    ''' Creates the empty typed DataSet that ExecSelect fills. CaseSensitive=True makes string
    ''' comparisons inside C_ZaiShikinGuriMeisai, such as Select, sorting and filtering, distinguish
    ''' upper and lower case.
    ''' </summary>
    Private Function GetCZaiShikinguriMeisaiDataSet() As DataSet
        Dim ds As New CZaiShikinGuriMeisaiData
        CType(ds.C_ZaiShikinGuriMeisai, DataTable).CaseSensitive = True

        Return ds
    End Function
End Class
