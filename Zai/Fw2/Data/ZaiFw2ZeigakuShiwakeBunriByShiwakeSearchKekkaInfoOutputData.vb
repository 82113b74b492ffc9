' Carries the result of an operation: one CZaiShiwakeSearchKekkaInfoData dataset, a string
' HanteiKbn and a Boolean BunriKbn, built on the framework's ResultData. FindDataset hands the
' dataset out by its type name. Dispose releases whatever dataset instance the property holds at
' that moment.
Option Strict Off

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data

<ClassVersionAttribute("1.0.0")> Public Class ZaiFw2ZeigakuShiwakeBunriByShiwakeSearchKekkaInfoOutputData
    Inherits ResultData

#Region "--------メンバー変数--------"
    ''' <summary>
    ''' Starts as a new empty dataset, so the property returns a usable instance even if it is never
    ''' assigned; a value passed to the setter replaces it.
    ''' </summary>
    Private m_CShiwakeSearchKekkaDs As New CZaiShiwakeSearchKekkaInfoData
    Private m_HanteiKbn As String
#End Region
#Region "-------公開デリゲート宣言--------"

#End Region

#Region "--------コンストラクタ・デストラクタ--------"

#End Region

#Region "--------プロパティ--------"

    Public Property CShiwakeSearchKekkaDs() As CZaiShiwakeSearchKekkaInfoData
        Get
            Return m_CShiwakeSearchKekkaDs
        End Get
        Set(ByVal value As CZaiShiwakeSearchKekkaInfoData)
            m_CShiwakeSearchKekkaDs = value
        End Set
    End Property
    Public Property HanteiKbn() As String
        Get
            Return Me.m_HanteiKbn
        End Get
        Set(ByVal value As String)
            Me.m_HanteiKbn = value
        End Set
    End Property

    Public Property BunriKbn As Boolean

#End Region

#Region "--------Publicメソッド--------"

    ''' <summary>
    ''' The id must equal the type name exactly; any other id, including Nothing, falls through and
    ''' returns Nothing.
    ''' </summary>
    Public Overrides Function FindDataset(ByVal TypeDataSetId As String) As DataSet
        Select Case TypeDataSetId
            Case "CZaiShiwakeSearchKekkaInfoData"
                Return Me.m_CShiwakeSearchKekkaDs
        End Select

        Return Nothing
    End Function

    ''' <summary>
    ''' 破棄処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub Dispose()
        ' Assumes the property was not set to Nothing, since there is no null check before the
        ' call.
        Me.m_CShiwakeSearchKekkaDs.Dispose()

    End Sub

#End Region

End Class
