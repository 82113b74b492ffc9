' Looks up rows of M_ZaiKanjoKamokuGenpon for an account-system internal ID by several keys: none,
' code, internal ID, ShiyoKbn, or YosoKbn reached through element-identification rows. Every
' method makes its own DAC, passes the office ID from the user context, and passes Nothing for
' connection and transaction. The By* lookups return Nothing when no row matches.
' GetGenponKanjoKamoku and GetYosoShikibetsuData return the data set even when it is empty, so
' callers need a different empty check for each.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.8.0")> Public Class ZaiFwGenponKanjoKamokuLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 原本勘定科目情報取得
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="KamokuTaikeiNaibuID"></param>
    ''' <returns>原本勘定科目</returns>
    ''' <remarks></remarks>
    Public Function GetGenponKanjoKamoku(ByVal UserContext As UserContextData, _
        ByVal KamokuTaikeiNaibuID As Integer) As ZaiKanjoKamokuGenponData

        Dim dac As New ZaiKanjoKamokuGenponDac
        ' Returns the DAC result unchanged; an empty table comes back as an empty data set, not
        ' Nothing.
        Return CType(dac.SelectInfoKamokuTaikeiNaibuID(UserContext.JimushoID, KamokuTaikeiNaibuID, Nothing, Nothing, 0), ZaiKanjoKamokuGenponData)

    End Function

    ''' <summary>
    ''' 科目コードから原本勘定科目情報取得
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="KamokuTaikeiNaibuID"></param>
    ''' <returns>原本勘定科目</returns>
    ''' <remarks></remarks>
    Public Function GetGenponKamokuDataByKamokuCode(ByVal UserContext As UserContextData, _
        ByVal KamokuTaikeiNaibuID As Integer, ByVal KamokuCode As Integer) As ZaiKanjoKamokuGenponData

        Dim dac As New ZaiKanjoKamokuGenponDac

        Dim zaiKanjoKamokuGenponData As ZaiKanjoKamokuGenponData = CType(dac.SelectInfoFwKamokuCode(UserContext.JimushoID, KamokuTaikeiNaibuID, KamokuCode, Nothing, Nothing, 0), ZaiKanjoKamokuGenponData)
        ' An empty result becomes Nothing, so callers must test for Nothing rather than a zero row
        ' count.
        If zaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenpon.Rows.Count = 0 Then
            zaiKanjoKamokuGenponData = Nothing
            Return zaiKanjoKamokuGenponData
        End If

        Return zaiKanjoKamokuGenponData

    End Function

    ''' <summary>
    ''' 内部IDから原本勘定科目情報取得
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="KamokuTaikeiNaibuID"></param>
    ''' <param name="KamokuNaibuID"></param>
    ''' <returns>原本勘定科目</returns>
    ''' <remarks></remarks>
    Public Function GetGenponKamokuDataByNaibuID(ByVal UserContext As UserContextData, _
        ByVal KamokuTaikeiNaibuID As Integer, ByVal KamokuNaibuID As Integer) As ZaiKanjoKamokuGenponData

        Dim dac As New ZaiKanjoKamokuGenponDac
        Dim zaiKanjoKamokuGenponData As ZaiKanjoKamokuGenponData = CType(dac.SelectInfo(UserContext.JimushoID, KamokuTaikeiNaibuID, KamokuNaibuID, Nothing, Nothing, 0), ZaiKanjoKamokuGenponData)

        ' Same empty-to-Nothing rule as the code lookup.
        If zaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenpon.Rows.Count = 0 Then
            zaiKanjoKamokuGenponData = Nothing
            Return zaiKanjoKamokuGenponData
        End If

        Return zaiKanjoKamokuGenponData

    End Function


    ''' <summary>
    ''' 使用区分から原本勘定科目情報取得
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="KamokuTaikeiNaibuID"></param>
    ''' <param name="ShiyoKbn"></param>
    ''' <returns>原本勘定科目</returns>
    ''' <remarks></remarks>
    Public Function GetGenponKamokuDataByShiyoKbn(ByVal UserContext As UserContextData, _
        ByVal KamokuTaikeiNaibuID As Integer, ByVal ShiyoKbn As Integer) As ZaiKanjoKamokuGenponData

        Dim dac As New ZaiKanjoKamokuGenponDac
        Dim zaiKanjoKamokuGenponData As ZaiKanjoKamokuGenponData = CType(dac.SelectInfoShiyoKbn(UserContext.JimushoID, KamokuTaikeiNaibuID, ShiyoKbn, Nothing, Nothing, 0), ZaiKanjoKamokuGenponData)

        ' Same empty-to-Nothing rule.
        If zaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenpon.Rows.Count = 0 Then
            Return Nothing
        End If

        Return zaiKanjoKamokuGenponData

    End Function

    ''' <summary>
    ''' 要素識別IDから原本勘定科目情報取得
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="KamokuTaikeiNaibuID"></param>
    ''' <param name="YosoShikibetsuID"></param>
    ''' <returns>原本勘定科目</returns>
    ''' <remarks></remarks>
    Public Function GetGenponKamokuDataByYosoShikibetsuID(ByVal UserContext As UserContextData, _
        ByVal KamokuTaikeiNaibuID As Integer, ByVal YosoShikibetsuID As String) As ZaiKanjoKamokuGenponData

        Dim yosoShikibetsuDac As New ZaiYosoShikibetsuDac
        Dim yosoShikibetsuData As ZaiYosoShikibetsuData
        ' First finds the element-identification rows for the given ID; the account query below is
        ' keyed by each row's YosoKbn, not by the ID itself.
        yosoShikibetsuData = CType(yosoShikibetsuDac.SelectInfoByKamoku(UserContext.JimushoID, YosoShikibetsuID, Nothing, Nothing, 0), ZaiYosoShikibetsuData)

        Dim dac As New ZaiKanjoKamokuGenponDac
        Dim zaiKanjoKamokuGenponData As ZaiKanjoKamokuGenponData
        ' Starts from an empty data set so that the results for several YosoKbn values can be
        ' merged into one.
        zaiKanjoKamokuGenponData = New ZaiKanjoKamokuGenponData

        ' Runs one DAC query per element row. If the ID matched no rows, the loop does nothing and
        ' the check below returns Nothing. Merge combines rows by primary key only if the table
        ' defines one; otherwise it appends them.
        For Each item As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow In yosoShikibetsuData.M_ZaiYosoShikibetsu.Rows
            zaiKanjoKamokuGenponData.Merge(dac.SelectInfoYosoKbn(UserContext.JimushoID, KamokuTaikeiNaibuID, item.YosoKbn, Nothing, Nothing, 0))
        Next

        ' Nothing here means no account row matched any of the YosoKbn values.
        If zaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenpon.Rows.Count = 0 Then
            Return Nothing
        End If

        Return zaiKanjoKamokuGenponData

    End Function


    ''' <summary>
    ''' 要素識別情報取得
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="YosoShikibetsuID"></param>
    ''' <returns>要素識別情報</returns>
    ''' <remarks></remarks>
    Public Function GetYosoShikibetsuData(ByVal UserContext As UserContextData, _
        ByVal YosoShikibetsuID As String) As ZaiYosoShikibetsuData

        Dim dac As New ZaiYosoShikibetsuDac
        ' Same query as the first step of GetGenponKamokuDataByYosoShikibetsuID, returned as is
        ' without the empty-to-Nothing rule.
        Return CType(dac.SelectInfoByKamoku(UserContext.JimushoID, YosoShikibetsuID, Nothing, Nothing, 0), ZaiYosoShikibetsuData)

    End Function

End Class
