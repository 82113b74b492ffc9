' Carries four scalar key values and three data-set objects together as one ResultData-derived
' result. The three data sets are created empty when the object is built, so callers can fill them
' without constructing them first. Each setter swaps in a new reference without disposing the one
' it replaces. Dispose releases the three held data sets one after another and leaves the scalar
' keys untouched.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 固定費比率の結果データ
''' </summary>
''' <remarks>Section : 
''' 　History : 2013/12/27 勘定科目データ
''' </remarks>
<ClassVersion("1.0.0")> _
Public Class ZaiKbKoteihiHiritsuResultData
    Inherits ResultData

    '******************************************************************
    '   Instance変数宣言
    '******************************************************************

    ''' <summary>機関区分</summary>
    Private m_KiKbn As String

    ''' <summary>試用区分</summary>
    Private m_ShiyoKbn As Integer

    ''' <summary>パターン区分</summary>
    Private m_PatternKbn As String

    ''' <summary>体系内部ID</summary>
    Private m_TaikeiNaibuID As Integer

    ''' <summary>勘定科目表DSデータ</summary>
    Private m_KanjoKamokuData As New ZaiKanjoKamokuData
    ''' <summary>固定比率DSデータ</summary>
    Private m_KoteihiHiritsuData As New ZaiKoteihiHiritsuData
    ''' <summary>固定比率原本DSデータ</summary>
    Private m_KoteihiGenponData As New ZaiKoteihiHiritsuGenponData

    '******************************************************************
    '   Property定義
    '******************************************************************

    ''' <summary>機関区分</summary>
    '''<value></value>
    '''<returns></returns>
    Public Property KiKbn() As String
        Get
            ' Nothing until a caller assigns it; no default key is supplied.
            Return m_KiKbn
        End Get
        Set(ByVal Value As String)
            m_KiKbn = Value
        End Set
    End Property

    ''' <summary>試用区分</summary>
    '''<value></value>
    '''<returns></returns>
    Public Property ShiyoKbn() As Integer
        Get
            ' Integer, so an unset value reads as 0 and cannot be told apart from an explicit 0.
            Return m_ShiyoKbn
        End Get
        Set(ByVal Value As Integer)
            m_ShiyoKbn = Value
        End Set
    End Property

    ''' <summary>パターン区分</summary>
    '''<value></value>
    '''<returns></returns>
    Public Property PatternKbn() As String
        Get
            Return m_PatternKbn
        End Get
        Set(ByVal Value As String)
            m_PatternKbn = Value
        End Set
    End Property

    ''' <summary>体系内部ID</summary>
    '''<value></value>
    '''<returns></returns>
    Public Property TaikeiNaibuID() As Integer
        Get
            ' Reads 0 until set; nothing here checks that the value points at an existing record.
            Return m_TaikeiNaibuID
        End Get
        Set(ByVal Value As Integer)
            m_TaikeiNaibuID = Value
        End Set
    End Property

    ''' <summary>勘定科目表DSデータ</summary>
    '''<value></value>
    '''<returns></returns>
    Public Property KanjoKamokuData() As ZaiKanjoKamokuData
        Get
            ' Returns the live object, not a copy, so anything a caller adds to it stays in this
            ' result and is later released by Dispose.
            Return m_KanjoKamokuData
        End Get
        Set(ByVal Value As ZaiKanjoKamokuData)
            ' Replaces only the reference: the previous data set is not disposed here, so a caller
            ' that swaps it must release the old one itself. Assigning Nothing makes Dispose throw
            ' NullReferenceException on this field.
            m_KanjoKamokuData = Value
        End Set
    End Property

    ''' <summary>固定比率DSデータ</summary>
    '''<value></value>
    '''<returns></returns>
    Public Property KoteihiHiritsuData() As ZaiKoteihiHiritsuData
        Get
            ' Same live object that Dispose releases; callers should not use it after disposal.
            Return m_KoteihiHiritsuData
        End Get
        Set(ByVal Value As ZaiKoteihiHiritsuData)
            ' Old instance is dropped without disposal; Nothing here breaks Dispose as for the
            ' field above.
            m_KoteihiHiritsuData = Value
        End Set
    End Property

    ''' <summary>固定比率原本DSデータ</summary>
    '''<value></value>
    '''<returns></returns>
    Public Property KoteihiHiritsuGenponData() As ZaiKoteihiHiritsuGenponData
        Get
            ' The backing field is m_KoteihiGenponData, whose name differs from the property's,
            ' which matters when searching for its uses.
            Return m_KoteihiGenponData
        End Get
        Set(ByVal Value As ZaiKoteihiHiritsuGenponData)
            m_KoteihiGenponData = Value
        End Set
    End Property
    '******************************************************************
    '   Method定義
    '****************************************************************** 
    ''' <summary>
    '''     後処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Shadows Sub Dispose()

        ' The method is declared Shadows, so it hides any inherited Dispose by name: code that
        ' holds this object as ResultData calls the base member instead, and these data sets are
        ' not released.
        m_KanjoKamokuData.Dispose()
        ' Each call assumes its field is not Nothing; with no Try/Finally, an exception from an
        ' earlier call leaves the later data sets undisposed.
        m_KoteihiHiritsuData.Dispose()
        m_KoteihiGenponData.Dispose()

    End Sub
End Class
