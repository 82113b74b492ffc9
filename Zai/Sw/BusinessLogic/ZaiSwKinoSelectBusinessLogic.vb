' Reads and updates the function-selection result data for the current user context by passing
' each call to a new ZaiSwKinoSelectResultDac. No state is kept between calls, so GetData and
' SetData can be called in any order.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.DataAccess

''' <summary>
''' 斯波：機能選択機能 ビジネスロジック
''' </summary>
<ClassVersion("1.0.0")> _
Public Class ZaiSwKinoSelectBusinessLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' データを取得します。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <returns>斯波：機能選択結果データ</returns>
    ''' <remarks></remarks>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiSwKinoSelectResultData

        ' A new data-access object is created on every call. The result is whatever SelectData
        ' returns for this user context, with no filtering or defaults added at this layer.
        Dim dacKinoSelect As ZaiSwKinoSelectResultDac
        dacKinoSelect = New ZaiSwKinoSelectResultDac

        '機能選択結果データ取得
        Return dacKinoSelect.SelectData(userContext)

    End Function

    ''' <summary>
    ''' データを更新します。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="dataResult">斯波：機能選択結果データ</param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal dataResult As ZaiSwKinoSelectResultData)

        Dim dacKinoSelect As ZaiSwKinoSelectResultDac
        dacKinoSelect = New ZaiSwKinoSelectResultDac

        '機能選択結果データを更新
        dacKinoSelect.UpdateData(userContext, dataResult)

    End Sub

End Class
