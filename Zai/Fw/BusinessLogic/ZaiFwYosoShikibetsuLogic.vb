' Loads forecast-identification data for the office and client named in the user context through
' ZaiYosoShikibetsuDac, with no further processing.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 予想識別データ 処理クラス
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersion("1.8.0")> _
Public Class ZaiFwYosoShikibetsuLogic
    Inherits BusinessLogicBase

#Region "Medthos"
    ''' <summary>
    ''' 予想識別データ取得
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <returns>予想識別データ</returns>
    ''' <remarks></remarks>
    Public Function SelectInfoYosoShikibetsuData(ByVal UserContext As UserContextData) As ZaiYosoShikibetsuData

        Dim dac As ZaiYosoShikibetsuDac = New ZaiYosoShikibetsuDac()
        Dim JimushoID As String = UserContext.JimushoID
        Dim NaibuID As Integer = UserContext.Komonsaki.NaibuID
        ' DirectCast needs the DAC's result to actually be a ZaiYosoShikibetsuData, or Nothing;
        ' any other type throws InvalidCastException at runtime instead of being converted.
        Return DirectCast(dac.SelectInfo(JimushoID, NaibuID, Nothing, Nothing, Nothing), ZaiYosoShikibetsuData)

    End Function
#End Region

#Region "History"


#End Region
End Class
