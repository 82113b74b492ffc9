' Loads a client's original mid-term plan statement data and builds the data object for the small
' and medium enterprise accounting guideline report. ZaiKsChukiInputBusinessLogic reads one record
' through a data access class and returns it typed, keyed on the user's JimushoID and client
' NaibuID. CreateReportData reads client info, office info and, using the client's KanyoZeirishi
' value, tax accountant info. It then copies their fields, the caller's submission date and the
' output flags into a new ZaiKsChushoKaikeiOutputResultData.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Ks.DataAccess
Imports Jalnorex.Ixvorio.Zai.Cf.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess

<ClassVersion("1.0.0")>
Public Class ZaiKsChukiInputBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 決算書（中期計画）原本データを取得する
    ''' </summary>
    ''' <param name="userContext"></param>
    Public Function GetZaiKessanshoChukiDaiGenponData(ByVal userContext As UserContextData) As ZaiKessanshoChukiDaiGenponData
        Dim dac As New ZaiKessanshoChukiDaiGenponDac
        Dim returnCentranceData As ZaiKessanshoChukiDaiGenponData

        ' DirectCast throws InvalidCastException if SelectInfo returns an object of another type,
        ' while a Nothing result is returned as Nothing.
        returnCentranceData = DirectCast(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), Fw.Data.ZaiKessanshoChukiDaiGenponData)

        Return returnCentranceData
    End Function

    ''' <summary>
    ''' 決算書（中期計画・省略）原本データを取得する
    ''' </summary>
    ''' <param name="userContext"></param>
    Public Function GetZaiKessanshoChukiShoGenponData(ByVal userContext As UserContextData) As ZaiKessanshoChukiShoGenponData
        Dim dac As New ZaiKessanshoChukiShoGenponDac
        Dim returnCentranceData As ZaiKessanshoChukiShoGenponData

        ' Same lookup as the full version, but through the abbreviated-form data access class and
        ' data type.
        returnCentranceData = DirectCast(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), Fw.Data.ZaiKessanshoChukiShoGenponData)

        Return returnCentranceData
    End Function

End Class

''' <summary>
''' Reads everything it needs inside CreateReportData and keeps no state between calls.
''' </summary>
Public Class ZaiKsChushoKaikeiYoryoOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 中小会計要領：レポート用データクラスを生成
    ''' </summary>
    ''' <param name="userContext"></param>
    Public Function CreateReportData(userContext As UserContextData, era As String, year As Integer, month As Integer, day As Integer, checkListOutKbn As Boolean, douishoOutKbn As Boolean) As ZaiKsChushoKaikeiOutputResultData

        '0.出力条件：顧問先情報取得
        Dim dacKomonsakiInfo As New CmmKomonsakiInfoDac
        Dim komonsakiInfoData As CmmKomonsakiInfoData = Nothing
        ' Every later M_CmmKomonsakiInfo(0) read assumes this lookup returned at least one row.
        komonsakiInfoData = DirectCast(dacKomonsakiInfo.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), CmmKomonsakiInfoData)

        '0.出力条件：事務所情報取得
        Dim dacJimushoInfo As New CmmJimushoInfoDac
        Dim jimushoInfoData As CmmJimushoInfoData = Nothing

        jimushoInfoData = DirectCast(dacJimushoInfo.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), CmmJimushoInfoData)

        '0.出力条件：共通データアクセス層生成
        Dim kmDac As New Framework.DataAccess.KomonsakiUtilDac()

        ' The tax accountant query is keyed on the client's KanyoZeirishi value rather than the
        ' client ID, and its first table is read for the registration number.
        Dim ds As DataSet = kmDac.GetZeirishiInfo(userContext.JimushoID,
                                                       komonsakiInfoData.M_CmmKomonsakiInfo(0).KanyoZeirishi)

        '1.準備：レポート用データクラス生成
        Dim resultData As New ZaiKsChushoKaikeiOutputResultData

        '1.1 代表者氏名
        resultData.DaihyoshaName = komonsakiInfoData.M_CmmKomonsakiInfo(0).DaihyoshaName

        '1.2 開始年度／終了年度
        Dim jpEra As New JapaneseEra
        Dim dateU As New DateUtil
        ' Both fiscal year bounds go through the same converter, and jpEra is reused, so each
        ' field group is copied before the next conversion overwrites it.
        jpEra = dateU.ToJapaneseEra(userContext.Komonsaki.FromJigyoNendo)
        resultData.FromJigyoNendoEra = jpEra.Era
        resultData.FromJigyoNendoYear = jpEra.Year
        resultData.FromJigyoNendoMonth = jpEra.Month
        resultData.FromJigyoNendoDay = jpEra.Day
        jpEra = dateU.ToJapaneseEra(userContext.Komonsaki.ToJigyoNendo)
        resultData.ToJigyoNendoEra = jpEra.Era
        resultData.ToJigyoNendoYear = jpEra.Year
        resultData.ToJigyoNendoMonth = jpEra.Month
        resultData.ToJigyoNendoDay = jpEra.Day


        '1.3 提出日
        resultData.TeishutsuEra = era
        resultData.TeishutsuYear = year
        resultData.TeishutsuMonth = month
        resultData.TeishutsuDay = day

        '1.4 税理士・税理士事務所情報
        resultData.ZeirishiName = komonsakiInfoData.M_CmmKomonsakiInfo(0).KanyoZeirishi

        Dim sJimushoName As String = jimushoInfoData.M_CmmJimushoInfo(0).JimushoName
        ' Both numbers start empty so that at most one is filled: ZeirishiHoujinKbn False sends
        ' the number to ZeirishiNumber, True to ZeirishiHojinNumber, and an empty table leaves
        ' both empty.
        resultData.ZeirishiNumber = ""
        resultData.ZeirishiHojinNumber = ""
        If ds.Tables(0).Rows.Count > 0 Then
            If jimushoInfoData.M_CmmJimushoInfo(0).ZeirishiHoujinKbn = False Then
                resultData.ZeirishiNumber = NullReplace.NStr(ds.Tables(0).Rows(0).Item("ZeirishiNumber"))
            Else
                resultData.ZeirishiHojinNumber = NullReplace.NStr(ds.Tables(0).Rows(0).Item("ZeirishiNumber"))
            End If
        End If
        ' Joins name, Address1 and Address2 with CrLf, skipping empty parts, so name "A", Address1
        ' "" and Address2 "B" give "A", CrLf, "B"; when the text so far is empty, the next part
        ' replaces it.
        If sJimushoName.Length > 0 Then
            If jimushoInfoData.M_CmmJimushoInfo(0).Address1.Length > 0 Then
                sJimushoName = sJimushoName + ControlChars.CrLf + jimushoInfoData.M_CmmJimushoInfo(0).Address1
            End If
        Else
            sJimushoName = jimushoInfoData.M_CmmJimushoInfo(0).Address1
        End If
        If sJimushoName.Length > 0 Then
            If jimushoInfoData.M_CmmJimushoInfo(0).Address2.Length > 0 Then
                sJimushoName = sJimushoName + ControlChars.CrLf + jimushoInfoData.M_CmmJimushoInfo(0).Address2
            End If

        Else
            sJimushoName = jimushoInfoData.M_CmmJimushoInfo(0).Address2
        End If
        resultData.JimushoName = sJimushoName

        '1.5 税理士連絡先
        Dim Teldata As String = komonsakiInfoData.M_CmmKomonsakiInfo(0).KanyoZeirishiTel        '連絡先
        ' "03-1234-5678" splits into three parts, one per field, while a number without hyphens
        ' fills only ZeirishiTel1 and any fourth or later part is dropped.
        Dim TelArray As String() = Split(Teldata, "-")
        resultData.ZeirishiTel1 = TelArray(0)
        ' ZeirishiTel2 and ZeirishiTel3 are assigned only when the split produced that many parts,
        ' otherwise they keep the result class's initial value.
        If TelArray.Length >= 2 Then
            resultData.ZeirishiTel2 = TelArray(1)
        End If
        If TelArray.Length >= 3 Then
            resultData.ZeirishiTel3 = TelArray(2)
        End If

        '1.7 所属税理士会
        resultData.ShozokuZeirishikai = jimushoInfoData.M_CmmJimushoInfo(0).ShozokuZeirishikai
        '1.8 出力区分
        resultData.CheckListOutkbn = checkListOutKbn
        ' Both output flags are passed through unchanged; this method does not act on them.
        resultData.DouishoOutkbn = douishoOutKbn

        Return resultData
    End Function
End Class
