' Wraps four calls through the inherited Invoke, each passing its parameters in declaration order
' inside an Object array. Two of them return a CZaiTannitsuInfoData for a date range, input kind
' and ZaiBasicInfoData: one also passes an array of serial numbers, the other a timestamp string.
' GetSuitochoKaishiZandaka returns a Decimal, and SuitochoGenzaiZandakaUpdateCalc takes a Decimal
' as kaishiZandaka and returns a CZaiChoboInfoData, so a caller can pass the first result to the
' second call. The class holds no state that links them.
Imports System
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

Public Class ZaiSwSuitochoInputLogicGW
    Inherits ServiceGatewayBase

    '***************************************************************************************************
    ' 機能      ：「GetShiwakeListBySerialNumber」を呼び出す
    '
    ' 返り値    ：
    '
    ' 機能説明  ：
    '
    ' 備考      ：
    '***************************************************************************************************
    Public Function GetShiwakeListBySerialNumber(ByVal userContext As UserContextData, ByVal fromDate As Date, ByVal toDate As Date, _
            ByVal inputKbn As Integer, ByVal basicInfoDs As ZaiBasicInfoData, ByVal serialNumber() As Integer) As CZaiTannitsuInfoData

        Dim result As CZaiTannitsuInfoData

        ' fromDate and toDate are boxed copies. serialNumber travels as one array element, so an
        ' empty or Nothing array still yields a five-element argument list.
        result = CType(Invoke(userContext, "GetShiwakeListBySerialNumber", New Object() {fromDate, toDate, inputKbn, basicInfoDs, serialNumber}), CZaiTannitsuInfoData)

        Return result
    End Function

    '***************************************************************************************************
    ' 機能      ：「GetSuitochoKaishiZandaka」を呼び出す
    '
    ' 返り値    ：
    '
    ' 機能説明  ：
    '
    ' 備考      ：
    '***************************************************************************************************
    Public Function GetSuitochoKaishiZandaka(ByVal userContext As UserContextData, ByVal choboKamokuNaibuID As Integer, _
        ByVal choboHojoNaibuID As Integer, ByVal choboBumonNaibuID As Integer, ByVal kiKbn As Integer, ByVal tsukisu As Integer, _
        ByVal kariKashiKbn As String, ByVal suitouchoIchiranDispKbn As String, _
        ByVal tannitsuData As CZaiTannitsuInfoData, ByVal komonsakiInfoData As CmmKomonsakiInfoData, _
        ByVal basicInfoData As ZaiBasicInfoData, ByVal komonsakiEaryShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData) As Decimal

        Dim result As Decimal

        ' Eleven values go in this order: the three chobo IDs, kiKbn, tsukisu, the two String
        ' values, and then the four data sets. The first five are all Integer, so a slip in their
        ' order still compiles and runs with the wrong values. A Nothing reply becomes 0D.
        result = CType(Invoke(userContext, "GetSuitochoKaishiZandaka", _
            New Object() {choboKamokuNaibuID, choboHojoNaibuID, choboBumonNaibuID, kiKbn, tsukisu, kariKashiKbn, suitouchoIchiranDispKbn, tannitsuData, komonsakiInfoData, basicInfoData, komonsakiEaryShohizeiInfoData}), Decimal)

        Return result
    End Function

    '***************************************************************************************************
    ' 機能      ：「SuitochoGenzaiZandakaUpdateCalc」を呼び出す
    '
    ' 返り値    ：
    '
    ' 機能説明  ：
    '
    ' 備考      ：
    '***************************************************************************************************
    Public Function SuitochoGenzaiZandakaUpdateCalc(ByVal userContext As UserContextData, ByVal kaishiZandaka As Decimal, _
                                            ByVal kanriID As Integer, ByVal choboInfo As CZaiChoboInfoData, _
                                            ByVal choboKamokuNaibuId As Integer, ByVal choboHojoNaibuId As Integer, ByVal choboBumonNaibuId As Integer, _
                                                    ByVal komonsakiInfoData As CmmKomonsakiInfoData, _
                                                    ByVal basicInfoData As ZaiBasicInfoData, _
                                                    ByVal komonsakiEaryShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData) As CZaiChoboInfoData

        Dim result As CZaiChoboInfoData

        ' Nine values go in: kaishiZandaka, kanriID, choboInfo, the three chobo IDs and the three
        ' info data sets. Here the IDs come after choboInfo, whereas in GetSuitochoKaishiZandaka
        ' they lead, so copying one array layout into the other call would misplace them.
        result = CType(Invoke(userContext, "SuitochoGenzaiZandakaUpdateCalc", _
                        New Object() {kaishiZandaka, kanriID, choboInfo, choboKamokuNaibuId, choboHojoNaibuId, choboBumonNaibuId, _
                                    komonsakiInfoData, basicInfoData, komonsakiEaryShohizeiInfoData}), CZaiChoboInfoData)

        Return result
    End Function

    '***************************************************************************************************
    ' 機能      ：「GetUpdateShiwakeList」を呼び出す
    '
    ' 返り値    ：
    '
    ' 機能説明  ：
    '
    ' 備考      ：
    '***************************************************************************************************
    Public Function GetUpdateShiwakeList(ByVal userContext As UserContextData, ByVal fromDate As Date, ByVal toDate As Date, _
            ByVal inputKbn As Integer, ByVal basicInfoDs As ZaiBasicInfoData, ByVal timestamp As String) As CZaiTannitsuInfoData

        Dim result As CZaiTannitsuInfoData

        ' timestamp is passed as the String the caller gave; this method does not parse or format
        ' it.
        result = CType(Invoke(userContext, "GetUpdateShiwakeList", New Object() {fromDate, toDate, inputKbn, basicInfoDs, timestamp}), CZaiTannitsuInfoData)

        Return result
    End Function

End Class
