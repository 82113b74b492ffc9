' Carries the input for one operation. It holds five datasets (ZaiShiwakeDenpyoData,
' ZaiKazeiKbnData, CmmKomonsakiInfoData, ZaiBasicInfoData and ZaiZeiritsuData), an integer
' ShoriKbn and an optional Decimal OverWriteShohizeigaku. Each dataset field starts as a new empty
' instance that callers fill or replace through its property. FindDataset returns a dataset by its
' type name. Dispose releases each dataset that is still set and then clears all five fields.
Option Strict Off

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFw2ZeigakuShiwakeBunriInputData
    Inherits ResultData


#Region "--------メンバー変数--------"

    ''' <summary>
    ''' Like the other four dataset fields, this is created at construction, so every property
    ''' returns a usable empty dataset until it is replaced or disposed.
    ''' </summary>
    Private m_CShiwakeDs As New ZaiShiwakeDenpyoData

    Private m_KazeiKbnDs As New ZaiKazeiKbnData

    Private m_CmmKomonsakiDs As New CmmKomonsakiInfoData
    Private m_ZaiBasicInfoDs As New ZaiBasicInfoData
    Private m_ZaiZeiritsuDs As New ZaiZeiritsuData

    '税区分コード:1：入力仕訳データの差替 
    '-2：入力仕訳EDIT用データの登録（課税区分を空白にする場合）
    '-3：入力仕訳EDIT用データの登録（課税区分をデフォルトにする場合） 
    Private m_ShoriKbn As Integer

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



    Public Property KazeiKbnDs() As ZaiKazeiKbnData
        Get
            Return m_KazeiKbnDs
        End Get
        Set(ByVal value As ZaiKazeiKbnData)
            m_KazeiKbnDs = value
        End Set
    End Property

    Public Property CmmKomonsakiDs() As CmmKomonsakiInfoData
        Get
            Return m_CmmKomonsakiDs
        End Get
        Set(ByVal value As CmmKomonsakiInfoData)
            m_CmmKomonsakiDs = value
        End Set
    End Property

    Public Property ZaiBasicInfoDs() As ZaiBasicInfoData
        Get
            Return m_ZaiBasicInfoDs
        End Get
        Set(ByVal value As ZaiBasicInfoData)
            m_ZaiBasicInfoDs = value
        End Set
    End Property

    Public Property ZaiZeiritsuDs() As ZaiZeiritsuData
        Get
            Return m_ZaiZeiritsuDs
        End Get
        Set(ByVal value As ZaiZeiritsuData)
            m_ZaiZeiritsuDs = value
        End Set
    End Property

    Public Property ShoriKbn() As Integer
        Get
            Return m_ShoriKbn
        End Get
        Set(ByVal value As Integer)
            m_ShoriKbn = value
        End Set
    End Property

    ''' <summary>
    ''' Being Nullable, Nothing (HasValue False) stays distinct from an explicit 0D, so readers can
    ''' tell "no override given" from "override to zero".
    ''' </summary>
    Public Property OverWriteShohizeigaku As Nullable(Of Decimal) = Nothing

#End Region

#Region "--------Publicメソッド--------"

    ''' <summary>
    ''' Ids are dataset type names, not property names: "ZaiKazeiKbnData" returns m_KazeiKbnDs, but
    ''' "KazeiKbnDs" matches no case and returns Nothing.
    ''' </summary>
    Public Overrides Function FindDataset(ByVal TypeDataSetId As String) As DataSet
        Select Case TypeDataSetId
            Case "ZaiShiwakeDenpyoData"
                Return Me.m_CShiwakeDs
            Case "ZaiKazeiKbnData"
                Return Me.m_KazeiKbnDs
            Case "CmmKomonsakiInfoData"
                Return Me.m_CmmKomonsakiDs
            Case "ZaiBasicInfoData"
                Return Me.m_ZaiBasicInfoDs
            Case "ZaiZeiritsuData"
                Return Me.m_ZaiZeiritsuDs
        End Select

        Return Nothing
    End Function

    ''' <summary>
    ''' 破棄処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub Dispose()

        ' Each check skips fields that are already Nothing, either set that way through a property
        ' or cleared by an earlier Dispose, so a second call disposes nothing again.
        If Me.m_CShiwakeDs IsNot Nothing Then
            Me.m_CShiwakeDs.Dispose()
        End If
        If Me.m_KazeiKbnDs IsNot Nothing Then
            Me.m_KazeiKbnDs.Dispose()
        End If

        If Me.m_CmmKomonsakiDs IsNot Nothing Then
            Me.m_CmmKomonsakiDs.Dispose()
        End If

        If Me.m_ZaiBasicInfoDs IsNot Nothing Then
            Me.m_ZaiBasicInfoDs.Dispose()
        End If

        If Me.m_ZaiZeiritsuDs IsNot Nothing Then
            Me.m_ZaiZeiritsuDs.Dispose()
        End If

        ' After disposal the fields are cleared, so later property reads and FindDataset calls
        ' return Nothing instead of a disposed dataset.
        Me.m_CShiwakeDs = Nothing
        Me.m_KazeiKbnDs = Nothing
        Me.m_CmmKomonsakiDs = Nothing
        Me.m_ZaiBasicInfoDs = Nothing
        Me.m_ZaiZeiritsuDs = Nothing

    End Sub

#End Region

End Class
