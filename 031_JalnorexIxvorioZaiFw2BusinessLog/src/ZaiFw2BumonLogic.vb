Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 部門の階層（M_CmmZaiKomonsakiBumonInfo の ParentBumonNaibuID）をたどるロジック
''' </summary>
Public Class ZaiFw2BumonLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' 部門の配下（その部門自身を含む）のうち、部門レベルが bumonLevel の部門。
    ''' 部門が登録されていなければ空のデータセット。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="bumonNaibuID">親部門の部門内部ID</param>
    ''' <param name="bumonLevel">取得する部門レベル（"0" は最下位の部門）</param>
    Public Function GetChildBumon(ByVal userContext As UserContextData, ByVal bumonNaibuID As Integer, ByVal bumonLevel As String) As CmmZaiKomonsakiBumonInfoData
        Dim all As CmmZaiKomonsakiBumonInfoData = DirectCast(New CmmZaiKomonsakiBumonInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), CmmZaiKomonsakiBumonInfoData)
        Dim result As New CmmZaiKomonsakiBumonInfoData

        For Each row As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In all.M_CmmZaiKomonsakiBumonInfo
            If Not bumonLevel.Equals(Convert.ToString(row("BumonLevel"))) Then Continue For
            If IsUnder(all, row, bumonNaibuID) Then
                result.M_CmmZaiKomonsakiBumonInfo.ImportRow(row)
            End If
        Next

        Return result
    End Function

    ''' <summary>部門自身か、親部門をたどって bumonNaibuID に着くか（循環していれば False）</summary>
    Private Shared Function IsUnder(ByVal all As CmmZaiKomonsakiBumonInfoData, ByVal row As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow, ByVal bumonNaibuID As Integer) As Boolean
        Dim current As DataRow = row
        For depth As Integer = 0 To all.M_CmmZaiKomonsakiBumonInfo.Count
            If CInt(current("BumonNaibuID")) = bumonNaibuID Then Return True
            If current.IsNull("ParentBumonNaibuID") Then Return False
            Dim parentID As Integer = CInt(current("ParentBumonNaibuID"))
            If parentID = CInt(current("BumonNaibuID")) Then Return False
            Dim found() As DataRow = all.M_CmmZaiKomonsakiBumonInfo.Select("BumonNaibuID = " & parentID)
            If found.Length = 0 Then Return False
            current = found(0)
        Next
        Return False
    End Function

End Class
