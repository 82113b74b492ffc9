' Passes budget input data straight between callers and ZaiBmYosanInputResultDac: GetData returns
' what SelectData reads for the user context, and SetData hands a result object to WriteData. Each
' call creates its own data-access object. The class holds no fields, so nothing is kept between
' calls.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess

<ClassVersionAttribute("1.0.0")> _
Public Class ZaiBmYosanInputBusinessLogic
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
        ' Construction does no setup beyond the base class.
        MyBase.New()

    End Sub

#End Region

#Region "データの取得"

    ''' ---------------------------------------------------------------------------------
    ''' <summary>
    ''' データの取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks>
    ''' <para>
    ''' </para>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Public Function GetData(ByVal userContext As UserContextData) As ZaiBmYosanInputResultData
        ' The result comes back exactly as SelectData returned it, with no checks or conversion
        ' here.
        Dim dac As New ZaiBmYosanInputResultDac
        Return dac.SelectData(userContext)
    End Function

#End Region

#Region "データの設定"

    ''' ---------------------------------------------------------------------------------
    ''' <summary>
    ''' データの設定
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="resultData"></param>
    ''' <remarks>
    ''' <para>
    ''' </para>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiBmYosanInputResultData)

        ' Any exception from WriteData reaches the caller, since nothing here catches it.
        Dim dac As New ZaiBmYosanInputResultDac
        dac.WriteData(userContext, resultData)

    End Sub

#End Region

End Class
