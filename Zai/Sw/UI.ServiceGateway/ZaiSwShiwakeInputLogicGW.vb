' Forwards six operations through the inherited Invoke. Each one passes the user context, the
' operation name as a literal matching the method's own name, and the remaining parameters in
' declaration order inside an Object array. Three of the functions send a
' ZaiSwShiwakeInterfaceData and return one, and the result is whatever Invoke yields after the
' cast, so callers should read it from the return value. No fields are held, so nothing carries
' over between calls and this class enforces no call order.
Imports System
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

Public Class ZaiSwShiwakeInputLogicGW
    Inherits ServiceGatewayBase

    '***************************************************************************************************
    ' 機能      ：「GetDenpyoNumbering」を呼び出す
    '
    ' 返り値    ：
    '
    ' 機能説明  ：
    '               連番の取得
    '
    ' 備考      ：
    '***************************************************************************************************
    Public Function GetDenpyoNumbering(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal tsuki As Integer, ByVal shiwakeDenpyoInfo As ZaiSwShiwakeInterfaceData, ByVal saibanKbn As String) As Integer
        Dim result As Integer

        ' kiKbn and tsuki are boxed Integers at positions 0 and 1, and saibanKbn is the only
        ' String and sits last. A Nothing reply comes back as 0.
        result = CType(Invoke(userContext, "GetDenpyoNumbering", New Object() {kiKbn, tsuki, shiwakeDenpyoInfo, saibanKbn}), Integer)

        Return result
    End Function

    '***************************************************************************************************
    ' 機能      ：「InputOrderReNumbering」を呼び出す
    '
    ' 返り値    ：
    '
    ' 機能説明  ：
    '               入力順序の再採番
    '
    ' 備考      ：
    '***************************************************************************************************
    Public Function InputOrderReNumbering(ByVal userContext As UserContextData, ByVal jigyoNendoFrom As Date, ByVal jigyoNendoTo As Date, ByVal inputSortNumber As Integer, ByVal shiwakeDenpyoInfo As ZaiSwShiwakeInterfaceData) As ZaiSwShiwakeInterfaceData
        Dim result As ZaiSwShiwakeInterfaceData

        ' The two Dates are value types, so each is boxed as a copy, while shiwakeDenpyoInfo goes
        ' into the array as a reference. A Nothing reply returns Nothing, and a reply of any other
        ' type throws InvalidCastException.
        result = CType(Invoke(userContext, "InputOrderReNumbering", New Object() {jigyoNendoFrom, jigyoNendoTo, inputSortNumber, shiwakeDenpyoInfo}), ZaiSwShiwakeInterfaceData)

        Return result
    End Function

    '***************************************************************************************************
    ' 機能      ：「GetInputOrderNumbering」を呼び出す
    '
    ' 返り値    ：
    '
    ' 機能説明  ：
    '               入力順の再採番
    '
    ' 備考      ：
    '***************************************************************************************************
    Public Function GetInputOrderNumbering(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal inputSortNumber As Integer, ByVal shiwakeDenpyoInfo As ZaiSwShiwakeInterfaceData, _
                                           ByVal maxInputSortNumber As Integer) As ZaiSwShiwakeInterfaceData
        Dim result As ZaiSwShiwakeInterfaceData

        ' This array has four elements. GetInputOrderNumberingDBLess inserts jigyoNendoData
        ' between shiwakeDenpyoInfo and maxInputSortNumber, so the two calls differ in length and
        ' in the position of the last value.
        result = CType(Invoke(userContext, "GetInputOrderNumbering", New Object() {kiKbn, inputSortNumber, shiwakeDenpyoInfo, maxInputSortNumber}), ZaiSwShiwakeInterfaceData)

        Return result
    End Function

    ''' <summary>
    ''' Works like GetInputOrderNumbering but also sends the caller's ZaiFw6JigyoNendoData array,
    ''' under a different operation name.
    ''' </summary>
    Public Function GetInputOrderNumberingDBLess(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal inputSortNumber As Integer, ByVal shiwakeDenpyoInfo As ZaiSwShiwakeInterfaceData, _
                                           ByVal jigyoNendoData() As ZaiFw6JigyoNendoData, ByVal maxInputSortNumber As Integer) As ZaiSwShiwakeInterfaceData
        Dim result As ZaiSwShiwakeInterfaceData

        ' jigyoNendoData goes in as one element of the Object array and is not spread out, so the
        ' call always carries five arguments, even when that array is empty or Nothing.
        result = CType(Invoke(userContext, "GetInputOrderNumberingDBLess", New Object() {kiKbn, inputSortNumber, shiwakeDenpyoInfo, jigyoNendoData, maxInputSortNumber}), ZaiSwShiwakeInterfaceData)

        Return result
    End Function

    '消費税関連-----------------------------------------------------------------------------------'20150810
    '***************************************************************************************************
    ' 機能      ：「CheckShohizeiKentoTokuteiKazeiKikan」を呼び出す
    '
    ' 返り値    ：
    '
    ' 機能説明  ：
    '               特定課税期間の消費税の課税事業者チェック
    '
    '***************************************************************************************************
    Public Function CheckShohizeiKentoTokuteiKazeiKikan(ByVal userContext As UserContextData) As Boolean

        ' When there are no arguments, an empty array is passed rather than Nothing. A Nothing
        ' reply becomes False.
        Return CType(Invoke(userContext, "CheckShohizeiKentoTokuteiKazeiKikan", New Object() {}), Boolean)

    End Function

    '***************************************************************************************************
    ' 機能      ：「UpdateKazeiGyoshaCheckExecKbn」を呼び出す
    '
    ' 返り値    ：
    '
    ' 機能説明  ：
    '
    ' 備考      ：
    '***************************************************************************************************
    Public Sub UpdateKazeiGyoshaCheckExecKbn(ByVal userContext As UserContextData, ByVal kazeiGyoshaCheckExecKbn As Boolean)

        ' The Boolean is boxed into the array. Because this is a Sub, anything Invoke returns is
        ' dropped.
        Invoke(userContext, "UpdateKazeiGyoshaCheckExecKbn", New Object() {kazeiGyoshaCheckExecKbn})
    End Sub
    '消費税関連--------------------------------------------------20150810

End Class
