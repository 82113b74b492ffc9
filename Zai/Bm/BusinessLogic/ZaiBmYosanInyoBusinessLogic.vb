' Looks up data for one kbnNameID by passing it, with the user context, to a new
' ZaiBmYosanInyoResultDac and returning its SelectData result unchanged.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess

<ClassVersionAttribute("1.0.0")> _
Public Class ZaiBmYosanInyoBusinessLogic
    Inherits BusinessLogicBase

#Region " コンストラクタ "

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Public Sub New()
        ' Nothing beyond the base constructor runs.
        MyBase.New()

    End Sub

#End Region

    ''' ---------------------------------------------------------------------------------
    ''' <summary>
    ''' 拡張項目名IDを元に拡張項目名称の取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="kbnNameID"></param>
    ''' <returns></returns>
    ''' <remarks>
    ''' <para>
    ''' </para>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Public Function GetData(ByVal userContext As UserContextData, ByVal kbnNameID As Integer) As ZaiBmYosanInyoResultData
        ' A new data-access object per call means no state is shared between lookups, and errors
        ' from SelectData are not caught here.
        Dim dac As New ZaiBmYosanInyoResultDac
        Return dac.SelectData(userContext, kbnNameID)
    End Function

End Class
