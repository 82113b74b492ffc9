' Offers three typed entry points that hand the caller's UserContextData, an operation name as a
' string literal and the other parameters packed into an Object array to the inherited Invoke. The
' class holds no fields, so the calls share no state and can be made in any order. SetData
' discards any reply, while the two functions convert the returned Object with CType into Boolean
' or Integer.
Imports System
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

Public Class ZaiSwShiwakeInputBaseBusinessLogicGW
    Inherits ServiceGatewayBase

    '***************************************************************************************************
    ' 機能      ：「SetData」を呼び出す
    '
    ' 返り値    ：
    '
    ' 機能説明  ：
    '
    ' 備考      ：
    '***************************************************************************************************
    Public Sub SetData(ByVal userContext As UserContextData, ByVal InputSettei As ZaiInputSetteiData, ByVal ZaiBasicInfo As ZaiBasicInfoData)

        ' The array is untyped and ordered, with InputSettei first and ZaiBasicInfo second, so
        ' swapping them here would still compile and only go wrong at run time.
        Invoke(userContext, "SetData", New Object() {InputSettei, ZaiBasicInfo})
    End Sub

    '20171220 ADD START　祝祭日の一括登録で、分散科目に振替を実行しているかをチェックする。
    '***************************************************************************************************
    ' 機能      ：「CheckBunsanShokutiZandaka」を呼び出す
    '
    ' 返り値    ：
    '
    ' 機能説明  ：
    '
    ' 備考      ：
    '***************************************************************************************************
    Public Function CheckBunsanShokutiZandaka(ByVal userContext As UserContextData, ByVal shokutiKamokuNaibuID As Integer) As Boolean
        Dim result As Boolean

        ' CType from Object to Boolean is resolved at run time: a Nothing reply becomes False, and
        ' a reply that cannot be converted throws InvalidCastException.
        result = CType(Invoke(userContext, "CheckBunsanShokutiZandaka", New Object() {shokutiKamokuNaibuID}), Boolean)

        Return result
    End Function
    '20171220 ADD END

    '***************************************************************************************************
    ' 機能      ：「GetMaxInputSortNumberTemp」を呼び出す
    '
    ' 返り値    ：
    '
    ' 機能説明  ：
    '
    ' 備考      ：
    '***************************************************************************************************
    Public Function GetMaxInputSortNumberTemp(ByVal userContext As UserContextData, ByVal kiKbn As Integer) As Integer
        Dim result As Integer

        ' A Nothing reply becomes 0, and a boxed Long such as 3000000000 would throw
        ' OverflowException when it is narrowed to Integer.
        result = CType(Invoke(userContext, "GetMaxInputSortNumberTemp", New Object() {kiKbn}), Integer)

        Return result
    End Function
End Class
