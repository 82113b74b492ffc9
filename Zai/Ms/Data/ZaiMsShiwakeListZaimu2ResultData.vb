' Groups basic info, tax-category, client and early consumption-tax datasets into one result
' object. The class creates none of them, and Dispose releases each one a caller has set.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
'''   ZaiMsShiwakeListZaimu2ResultData クラス
''' </summary>
Public Class ZaiMsShiwakeListZaimu2ResultData
    Inherits ResultData

#Region "プロパティ"

    ''' <summary>
    '''   基本情報
    ''' </summary>
    Public Property ZaiBasicInfo As ZaiBasicInfoData

    ''' <summary>
    '''   課税区分情報
    ''' </summary>
    Public Property ZaiKazeiKbn As ZaiKazeiKbnData

    ''' <summary>
    '''   顧問先
    ''' </summary>
    Public Property CmmKomonsakiInfo As CmmKomonsakiInfoData

    ''' <summary>
    '''   顧問先
    ''' </summary>
    Public Property CmmKomonsakiEarlyShohizei As CmmKomonsakiEarlyShohizeiInfoData

#End Region

#Region "関数"

    ''' <summary>
    '''   Dispose メソッド：リソースの後始末を行う
    ''' </summary>
    Public Overloads Sub Dispose()
        ' Each property is tested separately, so leaving any of the four unset only skips its
        ' Dispose call; being declared Overloads, this routine is not reached through a
        ' ResultData-typed reference.
        If Me.ZaiBasicInfo IsNot Nothing Then Me.ZaiBasicInfo.Dispose()
        If Me.ZaiKazeiKbn IsNot Nothing Then Me.ZaiKazeiKbn.Dispose()
        If Me.CmmKomonsakiInfo IsNot Nothing Then Me.CmmKomonsakiInfo.Dispose()
        If Me.CmmKomonsakiEarlyShohizei IsNot Nothing Then Me.CmmKomonsakiEarlyShohizei.Dispose()
    End Sub

#End Region

End Class
