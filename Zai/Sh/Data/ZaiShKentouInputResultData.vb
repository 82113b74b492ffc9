' Bundles the five data sets that the consumption tax review input screen gets back, each created
' when the object is built, so every property is non-Nothing until a caller assigns one.
' FindDataset gives generic code a way to reach those instances by type name and returns them as
' DataSet. Dispose releases whichever five instances the fields hold at that moment, so it belongs
' after all reads through the properties or FindDataset.
Imports Jalnorex.Ixvorio.Framework

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 消費税検討入力の結果データを保持します。
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiShKentouInputResultData
    Inherits ResultData


    ''' <summary>
    ''' 消費税顧問先情報を保持します
    ''' </summary>
    Private m_ShzKomonsakiInfoData As New CmmKomonsakiInfoData

    ''' <summary>
    ''' 消費税顧問先営業成績情報を保持します
    ''' </summary>
    Private m_ShzKomonsakiEigyoSeisekiData As New CmmKomonsakiEigyoSeisekiData

    ''' <summary>
    ''' 消費税顧問先消費税届出情報を保持します
    ''' </summary>
    Private m_ShzKomonsakiShohizeiTodokeInfoData As New CmmKomonsakiShohizeiTodokeInfoData

    ''' <summary>
    ''' 消費税職員情報を保持します。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private m_ShzShokuinInfoData As New CmmShokuinInfoData

    ''' <summary>
    ''' 消費税検討情報を保持します
    ''' </summary>
    Private m_ShzKentoInfoData As New ZaiShKentoInfoData

    ''' <summary>
    ''' 消費税顧問先情報を取得・設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShzKomonsakiInfoData() As CmmKomonsakiInfoData
        Get
            Return m_ShzKomonsakiInfoData
        End Get
        Set(ByVal value As CmmKomonsakiInfoData)
            ' Replacing the instance does not dispose the old one; Dispose later releases only the
            ' object assigned last.
            m_ShzKomonsakiInfoData = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税顧問先営業成績情報を取得・設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShzKomonsakiEigyoSeisekiData() As CmmKomonsakiEigyoSeisekiData
        Get
            Return m_ShzKomonsakiEigyoSeisekiData
        End Get
        Set(ByVal value As CmmKomonsakiEigyoSeisekiData)
            m_ShzKomonsakiEigyoSeisekiData = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税顧問先消費税届出情報を取得・設定します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ShzKomonsakiShohizeiTodokeInfoData() As CmmKomonsakiShohizeiTodokeInfoData
        Get
            Return m_ShzKomonsakiShohizeiTodokeInfoData
        End Get
        Set(ByVal value As CmmKomonsakiShohizeiTodokeInfoData)
            m_ShzKomonsakiShohizeiTodokeInfoData = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税職員情報
    ''' を取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property ShzShokuinInfoData() As CmmShokuinInfoData
        Get
            Return m_ShzShokuinInfoData
        End Get
        Set(ByVal value As CmmShokuinInfoData)
            m_ShzShokuinInfoData = value
        End Set
    End Property

    ''' <summary>
    ''' 検討情報を取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Public Property ShzKentoInfoData() As ZaiShKentoInfoData
        Get
            Return m_ShzKentoInfoData
        End Get
        Set(ByVal value As ZaiShKentoInfoData)
            m_ShzKentoInfoData = value
        End Set
    End Property
    ''' <summary>
    ''' 引数にて指定されたデータセット名により、Webサービスから返されたデータセットを返します。
    ''' データセットが存在しない場合、Nothingを返します。
    ''' </summary>
    ''' <param name="TypeDataSetId">検索するデータセットのデータ型名</param>
    ''' <returns>検索したデータセット</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function FindDataset(ByVal TypeDataSetId As String) As DataSet

        ' 引数のデータセットIDによって判定
        Select Case TypeDataSetId
            ' The keys are type names, not property names. For example, "ZaiShKentoInfoData"
            ' returns the instance behind ShzKentoInfoData, and "ShzKentoInfoData" falls through
            ' to Case Else.
            Case "CmmKomonsakiInfoData"
                Return m_ShzKomonsakiInfoData

            Case "CmmKomonsakiEigyoSeisekiData"
                Return m_ShzKomonsakiEigyoSeisekiData

            Case "CmmKomonsakiShohizeiTodokeInfoData"
                Return m_ShzKomonsakiShohizeiTodokeInfoData

            Case "CmmShokuinInfoData"
                Return m_ShzShokuinInfoData

            Case "ZaiShKentoInfoData"
                Return m_ShzKentoInfoData

            ' Any unlisted name, including an empty string or Nothing, gives Nothing, so callers
            ' must check the result before using it.
            Case Else
                Return Nothing
        End Select

    End Function

    ''' <summary>
    ''' 開放処理を行います
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Sub Dispose()

        ' Each field is disposed without a Nothing check. If a setter stored Nothing, this call or
        ' a later one throws NullReferenceException, and the fields after it are left undisposed.
        Me.m_ShzKomonsakiInfoData.Dispose()
        Me.m_ShzKomonsakiEigyoSeisekiData.Dispose()
        Me.m_ShzKomonsakiShohizeiTodokeInfoData.Dispose()
        Me.m_ShzShokuinInfoData.Dispose()
        Me.m_ShzKentoInfoData.Dispose()
    End Sub

End Class
