' Reads and saves the result data of the bulk sub-account input screen by passing each call
' straight to ZaiMsHojoKamokuInputResultDac. No transaction or checks are added at this level.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic.LogicInterface
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports System.Data.SqlClient

Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.BusinessLogic

Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic

<ClassVersionAttribute("1.0.0")>
Public Class ZaiMsHojoKamokuInputBusinessLogic
    Inherits BusinessLogicBase

#Region "財務職員-資料-補助科目一括入力 データ取得処理"
    Public Function GetData(ByVal userContext As UserContextData) As ZaiMsHojoKamokuInputResultData

        Dim dataAccess As New ZaiMsHojoKamokuInputResultDac
        Return dataAccess.SelectData(userContext)

    End Function
#End Region

#Region "財務職員-資料-補助科目一括入力 更新処理"

    ''' <summary>
    ''' 印刷データ更新処理
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="resultData">印刷するデータ</param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiMsHojoKamokuInputResultData)


        Dim dataAccess As New ZaiMsHojoKamokuInputResultDac

        ' The whole save is done by the data-access call, which is passed the full result data at
        ' once.
        dataAccess.DeleteInsertData(userContext, resultData)


    End Sub

#End Region
End Class
