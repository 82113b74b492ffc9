' Carries an operation's result: one ZaiShiwakeDenpyoData dataset, a string HanteiKbn and three
' Boolean flags, all False at construction. FindDataset exposes only the dataset, and Dispose
' releases it.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFw2ZeigakuShiwakeBunriOutputData
    Inherits ResultData

#Region "--------メンバー変数--------"

    ''' <summary>
    ''' Starts as an empty dataset, so the property is usable before anything is assigned.
    ''' </summary>
    Private m_CShiwakeDs As New ZaiShiwakeDenpyoData
    Private m_HanteiKbn As String

#End Region

#Region "-------公開デリゲート宣言--------"

#End Region

#Region "--------コンストラクタ・デストラクタ--------"

#End Region

#Region "--------プロパティ--------"

    Public Property CShiwakeDs() As ZaiShiwakeDenpyoData
        Get
            Return m_CShiwakeDs
        End Get
        Set(ByVal value As ZaiShiwakeDenpyoData)
            m_CShiwakeDs = value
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

    ''' <summary>
    ''' The explicit False matches Boolean's default, so all three flags, BunriKbn included, start
    ''' False.
    ''' </summary>
    Public Property IsKariMenzeiShiire As Boolean = False

    Public Property IsKashiMenzeiShiire As Boolean = False

#End Region

#Region "--------Publicメソッド--------"

    ''' <summary>
    ''' Only "ZaiShiwakeDenpyoData" resolves; every other id returns Nothing.
    ''' </summary>
    Public Overrides Function FindDataset(ByVal TypeDataSetId As String) As DataSet
        Select Case TypeDataSetId
            Case "ZaiShiwakeDenpyoData"
                Return Me.m_CShiwakeDs

        End Select

        Return Nothing
    End Function

    ''' <summary>
    ''' 破棄処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub Dispose()
        ' There is no null check and the field is not cleared, so this requires CShiwakeDs to be
        ' non-Nothing, and the property still returns the disposed instance afterwards.
        Me.m_CShiwakeDs.Dispose()

    End Sub

#End Region

End Class
