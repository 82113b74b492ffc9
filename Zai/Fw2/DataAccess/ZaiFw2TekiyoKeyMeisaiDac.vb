' Physically deletes M_ZaiTekiyoKeyMeisai rows under the given JimushoID and NaibuID. For each key
' row in the supplied ZaiTekiyoKeyData, it deletes the rows sharing that key's KeyTekiyoNaibuID,
' and it returns the sum of the delete results.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 財務会計システム２のＭ_財務摘要内訳明細テーブルのＤＡＣ
''' </summary>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiFw2TekiyoKeyMeisaiDac
    Inherits ZaiTekiyoKeyMeisaiDac

    ''' <summary>	
    ''' 物理削除処理	
    ''' </summary>	
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>	
    Public Function DeleteInfoFw2KeyTekiyoNaibuID( _
        ByVal jimushoID As String, _
        ByVal naibuID As Integer, _
        ByVal UpdateTekiyoKeyMeisaiData As ZaiTekiyoKeyData, _
        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0 _
    ) As Integer
        Dim field As Integer
        Dim intret As Integer
        Dim keyTekiyoNaibuID As Integer
        Dim parameters As DacBase.ParameterCollection

        parameters = New DacBase.ParameterCollection
        parameters.Add("@JimushoID")
        parameters.Add("@NaibuID")
        parameters.Add("@KeyTekiyoNaibuID")

        intret = 0
        ' Runs one DELETE per row of the M_ZaiTekiyoKey table, and an empty table sends no SQL and
        ' returns 0. Each result is added to intret; for example, results of 2, 0 and 5 give 7.
        For field = 0 To UpdateTekiyoKeyMeisaiData.M_ZaiTekiyoKey.Count - 1
            keyTekiyoNaibuID = UpdateTekiyoKeyMeisaiData.M_ZaiTekiyoKey.Item(field).KeyTekiyoNaibuID
            ' The same parameter collection is reused, with all three values overwritten on every
            ' pass.
            parameters.Item("@JimushoID").Value = jimushoID
            parameters.Item("@NaibuID").Value = naibuID
            parameters.Item("@KeyTekiyoNaibuID").Value = keyTekiyoNaibuID
            ' This method begins no transaction itself, so any grouping of the deletes comes from
            ' the con and trans the caller passes.
            If (con Is Nothing) Then
                intret = intret + ExecDelete("DELETE FROM M_ZaiTekiyoKeyMeisai" & _
                                              " WHERE JimushoID = @JimushoID" & _
                                                " AND NaibuID = @NaibuID" & _
                                                " AND KeyTekiyoNaibuID = @KeyTekiyoNaibuID", parameters, 0)
            Else
                intret = intret + ExecDelete(con, trans, "DELETE FROM M_ZaiTekiyoKeyMeisai" & _
                                                          " WHERE JimushoID = @JimushoID" & _
                                                            " AND NaibuID = @NaibuID" & _
                                                            " AND KeyTekiyoNaibuID = @KeyTekiyoNaibuID", parameters, 0)
            End If
        Next

        ' intret is the accumulated total across all keys processed in the loop.
        Return intret
    End Function
End Class
