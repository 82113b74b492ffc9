' Builds the result for the extended auxiliary input screen, which holds one piece of data: the
' client's bank information from CmmKomonsakiBankDac. It is read for the user's office ID and the
' selected client's NaibuID at the user's subsystem data version.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' [財務]拡張補助入力（以下、当画面) 結果（Result）データアクセスクラス
''' </summary>
<ClassVersion("1.3.0")>
Public Class ZaiMsKakuchoHojoInputResultDac
    Inherits ZaiDacBase
    ''' <summary>
    ''' データを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    Public Function SelectData(
        ByVal userContext As UserContextData) _
        As ZaiMsKakuchoHojoInputResultData

        Dim resultData As ZaiMsKakuchoHojoInputResultData = New ZaiMsKakuchoHojoInputResultData

        ' ------------------------------
        ' [共通]顧問先銀行情報
        ' ------------------------------
        Dim cmmKomonsakiBankDac As CmmKomonsakiBankDac = New CmmKomonsakiBankDac
        Dim cmmKomonsakiBankSet As DataSet = cmmKomonsakiBankDac.SelectInfo(
            userContext.JimushoID,
            userContext.Komonsaki.NaibuID,
            dataVersion:=userContext.SubSystemVersion)

        ' CType throws InvalidCastException unless SelectInfo returned a CmmKomonsakiBankData, so
        ' that DAC must create that typed set.
        resultData.CmmKomonsakiBank = CType(cmmKomonsakiBankSet, CmmKomonsakiBankData)

        Return resultData
    End Function

End Class
