' Chooses which report-building business logic to run from the settlement category in the output
' instruction, and returns whatever that object's execute produces. KessanshoCreateReportData
' builds the plain statement and HikakuKessanshoCreateReportData the comparative one. Each method
' has its own pair of interim and quarterly classes. Both pass the user context and instruction to
' the chosen constructor and call execute once.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ks.Data

''' --------------------------------------------------
''' <summary>
''' 決算書出力作成ロジック
''' </summary>
''' <remarks>
''' 決算区分に応じた決算書作成ロジックを呼び出す
''' </remarks>
''' --------------------------------------------------
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiKsKessanshoOutputCreateLogic
    Inherits BusinessLogicBase

    ''' --------------------------------------------------
    ''' <summary>
    ''' 決算書データを作成します。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="shijiData">決算書出力指示データクラス</param>
    ''' <returns>決算書出力結果データ</returns>
    ''' <remarks>
    ''' 決算書出力を行う
    ''' </remarks>
    ''' --------------------------------------------------
    Public Function KessanshoCreateReportData( _
     ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, _
     ByVal shijiData As ZaiKsKessanshoShijiData) As ZaiKsKessanshoResultData

        ' The quarterly object is also stored in this variable of the interim type, so execute is
        ' called through the interim type in both cases.
        Dim zaiKsKessanshoOutputBL As ZaiKsCreateChukanKessanBusinessLogic = Nothing

        ' 決算書出力区分を判定
        Select Case shijiData.KessanKbn
            ' Categories 0 and 1 both go to the interim logic.
            Case 0, 1
                ' 中間
                zaiKsKessanshoOutputBL = New ZaiKsCreateChukanKessanBusinessLogic(userContext, shijiData)
            Case 2
                ' 四半期
                zaiKsKessanshoOutputBL = New ZaiKsCreateShihankiKessanBusinessLogic(userContext, shijiData)
            Case Else
                ' Any other category returns Nothing without building anything, so execute is
                ' never reached with an empty variable and callers must allow for a Nothing
                ' result.
                Return Nothing
        End Select

        ' レポートを作成する
        Return zaiKsKessanshoOutputBL.execute()
    End Function

    ''' --------------------------------------------------
    ''' <summary>
    ''' 比較決算書データを作成します。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="shijiData">決算書出力指示データクラス</param>
    ''' <returns>決算書出力結果データ</returns>
    ''' <remarks>
    ''' 比較決算書出力を行う
    ''' </remarks>
    ''' --------------------------------------------------
    Public Function HikakuKessanshoCreateReportData( _
     ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, _
     ByVal shijiData As ZaiKsKessanshoShijiData) As ZaiKsKessanshoResultData

        ' Same dispatch as KessanshoCreateReportData, but with the comparative classes.
        Dim zaiKsKessanshoOutputBL As ZaiKsCreateChukanHikakuBusinessLogic = Nothing

        ' 決算書出力区分を判定
        Select Case shijiData.KessanKbn
            Case 0, 1
                ' 中間
                zaiKsKessanshoOutputBL = New ZaiKsCreateChukanHikakuBusinessLogic(userContext, shijiData)
            Case 2
                ' 四半期
                zaiKsKessanshoOutputBL = New ZaiKsCreateShihankiHikakuBusinessLogic(userContext, shijiData)
            Case Else
                Return Nothing
        End Select

        ' レポートを作成する
        Return zaiKsKessanshoOutputBL.execute()
    End Function

End Class
