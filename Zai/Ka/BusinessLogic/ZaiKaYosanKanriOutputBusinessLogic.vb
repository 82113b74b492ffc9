' Loads the client's financial basic info and, only when its first row's KamokuTaikeiID is 2, 3 or
' 4, calls UpdateInfoKaYosanKanriHyoPaperKbn on ZaiKaOutputStyleDac. Both the lookup and the
' update are keyed by the user context's JimushoID and Komonsaki.NaibuID, so the caller must have
' a client selected.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Ka.Data
Imports Jalnorex.Ixvorio.Zai.Ka.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess

''' <summary>
''' 財務会計 予算管理 予算管理ビジネスロジック
''' </summary>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiKaYosanKanriOutputBusinessLogic
	Inherits BusinessLogicBase

    ''' <summary>
       ''' デフォルトコンストラクタ
       ''' </summary>
       Public Sub New()
           MyBase.New()
       End Sub

#Region "出力順の更新処理"
       ''' <summary>
       ''' 出力書式を更新
       ''' </summary>
       ''' <param name="uc">ユーザーコンテキスト　ユーザー情報格納DTO</param>
	Public Sub UpdateOutputStyle(ByVal uc As UserContextData)

           Dim dacZaiBasicInfo As New ZaiBasicInfoDac
           ' Only row 0 of M_ZaiBasicInfo is read below, so the check assumes the lookup returns
           ' at least one row.
           Dim dtoZaiBasicInfo As ZaiBasicInfoData = CType(dacZaiBasicInfo.SelectInfo(uc.JimushoID, uc.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)

           ' Any other KamokuTaikeiID, for example 1, skips the update and the method returns
           ' without changing anything.
           If dtoZaiBasicInfo.M_ZaiBasicInfo(0).KamokuTaikeiID = 2 OrElse _
                      dtoZaiBasicInfo.M_ZaiBasicInfo(0).KamokuTaikeiID = 3 OrElse _
                      dtoZaiBasicInfo.M_ZaiBasicInfo(0).KamokuTaikeiID = 4 Then

               Dim dacZaiKaOutputStyle As New ZaiKaOutputStyleDac
               ' Uses the same keys and trailing Nothing, Nothing, 0 arguments as the lookup
               ' above.
               dacZaiKaOutputStyle.UpdateInfoKaYosanKanriHyoPaperKbn(uc.JimushoID, uc.Komonsaki.NaibuID, Nothing, Nothing, 0)
       
           End If
       End Sub
#End Region

End Class
