' Holds the outcome of a 摘要 input update as a ResultData. Four datasets are created when the
' object is built, so each property returns an instance until a caller replaces it. An integer
' records the target button, and two Boolean flags, both False at first, record whether a key
' exists and whether a code was updated. Dispose releases the four datasets and leaves the scalar
' values alone.
Option Strict On
Option Explicit On

Imports System
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 更新結果データクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiSwTekiyoInputResultData
    Inherits ResultData

#Region "変数の宣言"
    ''' <summary>
    ''' 摘要連想マスタのデータセット
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiTekiyoRenso As New ZaiTekiyoRensoData
    ''' <summary>
    ''' 摘要キーのデータセット
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiTekiyoKey As New ZaiTekiyoKeyData
    ''' <summary>
    ''' 摘要キー明細のデータセット
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiTekiyoKeyMeisai As New ZaiTekiyoKeyMeisaiData
    ''' <summary>
    ''' 摘要コードのデータセット
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiTekiyoCode As New ZaiTekiyoCodeData
    ''' <summary>
    ''' 摘要対象ボタン
    ''' </summary>
    ''' <remarks></remarks>
    Private m_TagetTekiyo As Integer
    ''' <summary>
    ''' キーがあるか
    ''' </summary>
    ''' <remarks></remarks>
    Private m_HasKeyExisted As Boolean = False
    ''' <summary>
    ''' コードの更新があるか
    ''' </summary>
    ''' <remarks></remarks>
    Private m_HasCodeUpdated As Boolean = False
#End Region

#Region "摘要連想マスタのデータセット"
    ''' <summary>
    ''' The setter only swaps the reference and never disposes the dataset it replaces, so the
    ''' caller that swaps one out must release the old one.
    ''' </summary>
    Public Property ZaiTekiyoRenso() As ZaiTekiyoRensoData
        Set(ByVal Value As ZaiTekiyoRensoData)
            m_ZaiTekiyoRenso = Value
        End Set
        Get
            ZaiTekiyoRenso = m_ZaiTekiyoRenso
        End Get
    End Property
#End Region
#Region "摘要キーのデータセット"
    Public Property ZaiTekiyoKey() As ZaiTekiyoKeyData
        Set(ByVal Value As ZaiTekiyoKeyData)
            m_ZaiTekiyoKey = Value
        End Set
        Get
            ZaiTekiyoKey = m_ZaiTekiyoKey
        End Get
    End Property
#End Region
#Region "摘要キー明細のデータセット"
    Public Property ZaiTekiyoKeyMeisai() As ZaiTekiyoKeyMeisaiData
        Set(ByVal Value As ZaiTekiyoKeyMeisaiData)
            m_ZaiTekiyoKeyMeisai = Value
        End Set
        Get
            ZaiTekiyoKeyMeisai = m_ZaiTekiyoKeyMeisai
        End Get
    End Property
#End Region

#Region "摘要コードのデータセット"
    Public Property ZaiTekiyoCode() As ZaiTekiyoCodeData
        Set(ByVal Value As ZaiTekiyoCodeData)
            m_ZaiTekiyoCode = Value
        End Set
        Get
            ZaiTekiyoCode = m_ZaiTekiyoCode
        End Get
    End Property
#End Region

#Region "摘要対象ボタンプロパティ"
    ''' <summary>
    ''' Stored exactly as given; this class checks no range and sets no default beyond zero.
    ''' </summary>
    Public Property TagetTekiyo() As Integer
        Set(ByVal Value As Integer)
            m_TagetTekiyo = Value
        End Set
        Get
            TagetTekiyo = m_TagetTekiyo
        End Get
    End Property
#End Region

#Region "キーがあるプロパティ"
    ''' <summary>
    ''' The explicit False initializer gives the flag a defined starting state before any caller
    ''' reports a key.
    ''' </summary>
    Public Property HasKeyExisted() As Boolean
        Set(ByVal Value As Boolean)
            m_HasKeyExisted = Value
        End Set
        Get
            HasKeyExisted = m_HasKeyExisted
        End Get
    End Property
#End Region

#Region "コードの更新があるプロパティ"
    ''' <summary>
    ''' Stays False until a caller sets it, so reading it before the update runs reports that no
    ''' code was updated.
    ''' </summary>
    Public Property HasCodeUpdated() As Boolean
        Set(ByVal Value As Boolean)
            m_HasCodeUpdated = Value
        End Set
        Get
            HasCodeUpdated = m_HasCodeUpdated
        End Get
    End Property
#End Region


#Region "public Sub Dispose()"
    ''' <summary>
    ''' 破棄する
    ''' </summary>
    ''' <remarks>
    ''' データクラスでメンバーにオブジェクトがあればこちらに追記して下さい
    ''' </remarks>
    Public Sub Dispose()
        ' Precondition: none of the four dataset properties may have been set to Nothing. Each is
        ' disposed without a check, and a Nothing here would raise NullReferenceException and skip
        ' the remaining disposals.
        Me.m_ZaiTekiyoRenso.Dispose()
        Me.m_ZaiTekiyoKey.Dispose()
        Me.m_ZaiTekiyoKeyMeisai.Dispose()
        Me.m_ZaiTekiyoCode.Dispose()
    End Sub
#End Region

End Class
