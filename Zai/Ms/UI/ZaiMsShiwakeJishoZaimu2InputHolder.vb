' Stores values for other code to set and read: a TransitionKbn flag, an Integer JishoID, an
' IsAllClose flag, a CZaiTannitsuInfoData object and an IsModified flag, each through a plain
' property. Dispose releases the TannitsuDenpyo object held at that moment.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiMsShiwakeJishoZaimu2InputHolder
    Inherits Framework.UI.DataHolder

    ' 画面遷移先識別設定
    Private m_TransitionKbn As Boolean
    Public Property TransitionKbn() As Boolean
        Get
            Return (m_TransitionKbn)
        End Get
        Set(ByVal Value As Boolean)
            m_TransitionKbn = Value
        End Set
    End Property

    ' 仕訳辞書ID
    Private m_JishoID As Integer
    Public Property JishoID() As Integer
        Get
            Return (m_JishoID)
        End Get
        Set(ByVal Value As Integer)
            m_JishoID = Value
        End Set
    End Property

    ' 全機能完了フラグ
    Private m_IsAllClose As Boolean
    Public Property IsAllClose() As Boolean
        Get
            Return (m_IsAllClose)
        End Get
        Set(ByVal Value As Boolean)
            m_IsAllClose = Value
        End Set
    End Property

    ' 単一伝票データ
    Private m_TannitsuDenpyo As CZaiTannitsuInfoData
    ''' <summary>
    ''' Assigning a new object replaces the reference without disposing the previous one; only the
    ''' object held when Dispose runs is released.
    ''' </summary>
    Public Property TannitsuDenpyo() As CZaiTannitsuInfoData
        Get
            Return (m_TannitsuDenpyo)
        End Get
        Set(ByVal Value As CZaiTannitsuInfoData)
            m_TannitsuDenpyo = Value
        End Set
    End Property

    ' 更新フラグ(次の画面で参照)
    ' TRUE:更新 　FALSE:未更新
    Private m_IsModified As Boolean
    Public Property IsModified() As Boolean
        Get
            Return (m_IsModified)
        End Get
        Set(ByVal Value As Boolean)
            m_IsModified = Value
        End Set
    End Property
    ''' <summary>
    ''' Makes no call when nothing is assigned. The field is not cleared, so TannitsuDenpyo still
    ''' returns the disposed object afterward.
    ''' </summary>
    Public Sub Dispose()
        ' IDisposableを実装していても手動解放しないと
        If Not m_TannitsuDenpyo Is Nothing Then
            m_TannitsuDenpyo.Dispose()
        End If
    End Sub
End Class
