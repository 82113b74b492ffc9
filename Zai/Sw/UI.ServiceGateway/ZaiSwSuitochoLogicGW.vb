' Offers five calls through the inherited Invoke. Two of them run between CZaiTannitsuInfoData and
' CZaiChoboInfoData in opposite directions, and both begin with the same four values: choboKamoku,
' kariKashiKbn, choboHojoKamoku and choboBumon. The other three are FixedTempData, which sends no
' arguments, and the two Entry methods, which each send a CZaiTannitsuInfoData and return one.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiSwSuitochoLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' Sends eight values: the four leading keys shared with ConvertSuitochoToTannitsu, a Boolean
    ''' and a String flag, shiwakeSortNumber as a String, and the source CZaiTannitsuInfoData last.
    ''' </summary>
    Public Function ConvertTannitsuToSuitocho(ByVal userContext As UserContextData, _
            ByVal choboKamoku As Integer, _
            ByVal kariKashiKbn As String, _
            ByVal choboHojoKamoku As Integer, _
            ByVal choboBumon As Integer, _
            ByVal delDenpyoDispKbn As Boolean, _
            ByVal suitouchoIchiranDispKbn As String, _
            ByVal shiwakeSortNumber As String, _
            ByVal tannitsuDs As CZaiTannitsuInfoData) As CZaiChoboInfoData

        Return CType(Invoke(userContext, "ConvertTannitsuToSuitocho", New Object() {choboKamoku, kariKashiKbn, choboHojoKamoku, choboBumon, delDenpyoDispKbn, suitouchoIchiranDispKbn, shiwakeSortNumber, tannitsuDs}), CZaiChoboInfoData)
    End Function

    ''' <summary>
    ''' Takes the same four leading keys in the same order as ConvertTannitsuToSuitocho, then the
    ''' CZaiChoboInfoData, so the arguments for both directions line up.
    ''' </summary>
    Public Function ConvertSuitochoToTannitsu(ByVal userContext As UserContextData, _
            ByVal choboKamoku As Integer, _
            ByVal kariKashiKbn As String, _
            ByVal choboHojoKamoku As Integer, _
            ByVal choboBumon As Integer, _
            ByVal suitochoRow As CZaiChoboInfoData) As CZaiTannitsuInfoData

        Return CType(Invoke(userContext, "ConvertSuitochoToTannitsu", New Object() {choboKamoku, kariKashiKbn, choboHojoKamoku, choboBumon, suitochoRow}), CZaiTannitsuInfoData)
    End Function

    ''' <summary>
    ''' Sends an empty argument array, so the call depends only on the user context, and it returns
    ''' nothing.
    ''' </summary>
    Public Sub FixedTempData(ByVal userContext As UserContextData)

        Invoke(userContext, "FixedTempData", New Object() {})
    End Sub

    ''' <summary>
    ''' The two Dates come after tannitsuData, followed by mainInputKbn and then isMultiUserEnable.
    ''' Because both are Booleans, swapping them would compile unnoticed.
    ''' </summary>
    Public Function EntryTempTannitsuInfoAddData(ByVal userContext As UserContextData, _
            ByVal tannitsuData As CZaiTannitsuInfoData, _
            ByVal jigyoNendoFrom As Date, _
            ByVal jigyoNendoto As Date, _
            ByVal mainInputKbn As Boolean, _
            ByVal isMultiUserEnable As Boolean) As CZaiTannitsuInfoData

        Return CType(Invoke(userContext, "EntryTempTannitsuInfoAddData", New Object() {tannitsuData, jigyoNendoFrom, jigyoNendoto, mainInputKbn, isMultiUserEnable}), CZaiTannitsuInfoData)
    End Function

    ''' <summary>
    ''' Sends two values, the data set and isFusenOnly, and casts the reply back to
    ''' CZaiTannitsuInfoData.
    ''' </summary>
    Public Function EntryTempTannitsuInfoEditData(ByVal userContext As UserContextData, _
            ByVal tannitsuData As CZaiTannitsuInfoData, _
            ByVal isFusenOnly As Boolean) As CZaiTannitsuInfoData

        Return CType(Invoke(userContext, "EntryTempTannitsuInfoEditData", New Object() {tannitsuData, isFusenOnly}), CZaiTannitsuInfoData)

    End Function
End Class
