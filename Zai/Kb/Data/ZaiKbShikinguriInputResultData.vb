' Holds two string keys and three data objects in one ResultData-derived result, with all three
' objects created empty on construction. Dispose releases those three one after another. The
' detail object has the same type as the detail held by ZaiKbShikinguriOutputResultData, so a
' single instance can be passed between the two through their properties. If it is, disposing this
' result also disposes the instance the other result still holds.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 資金繰り表結果データ
''' </summary>
''' <remarks>Section : 
''' 　History : 2014/01/01
''' </remarks>
<ClassVersion("1.0.0")> _
Public Class ZaiKbShikinguriInputResultData
    Inherits ResultData

    '******************************************************************
    '   Instance変数宣言
    '******************************************************************

    ''' <summary>機関区分</summary>
    Private m_KiKbn As String

    ''' <summary>業種区分</summary>
    Private m_GyoshuKbn As String

    ''' <summary>基本情報データ</summary>
    Private m_BasicInfoData As New ZaiBasicInfoData

    ''' <summary>機関、項目名称データ</summary>
    Private m_KbnNameInfoData As New ZaiKbnNameInfoData

    ''' <summary>資金繰りデータ</summary>
    Private m_ShikinGuriData As New CZaiShikinguriOutputMeisaiData

    '******************************************************************
    '   Property定義
    '******************************************************************

    ''' <summary>機関区分</summary>
    '''<value></value>
    '''<returns></returns>
    Public Property KiKbn() As String
        Get
            ' Nothing until set.
            Return m_KiKbn
        End Get
        Set(ByVal Value As String)
            m_KiKbn = Value
        End Set
    End Property

    ''' <summary>業種区分</summary>
    '''<value></value>
    '''<returns></returns>
    Public Property GyoshuKbn() As String
        Get
            ' Nothing until set; no list of allowed values is checked here.
            Return m_GyoshuKbn
        End Get
        Set(ByVal Value As String)
            m_GyoshuKbn = Value
        End Set
    End Property

    ''' <summary>基本情報データ</summary>
    '''<value></value>
    '''<returns></returns>
    Public Property BasicInfoData() As ZaiBasicInfoData
        Get
            ' Returns the live object that Dispose later releases.
            Return m_BasicInfoData
        End Get
        Set(ByVal Value As ZaiBasicInfoData)
            m_BasicInfoData = Value
        End Set
    End Property

    ''' <summary>機関、項目名称データ</summary>
    '''<value></value>
    '''<returns></returns>
    Public Property KbnNameInfoData() As ZaiKbnNameInfoData
        Get
            Return m_KbnNameInfoData
        End Get
        Set(ByVal Value As ZaiKbnNameInfoData)
            m_KbnNameInfoData = Value
        End Set
    End Property

    ''' <summary>資金繰りデータ</summary>
    '''<value></value>
    '''<returns></returns>
    Public Property ShikinGuriData() As CZaiShikinguriOutputMeisaiData
        Get
            Return m_ShikinGuriData
        End Get
        Set(ByVal Value As CZaiShikinguriOutputMeisaiData)
            ' Replacing does not dispose the old object, and if the new one is also held
            ' elsewhere, Dispose here releases it for that holder too.
            m_ShikinGuriData = Value
        End Set
    End Property

    '******************************************************************
    '   Method定義
    '******************************************************************
    ''' <summary>
    '''     後処理
    ''' </summary>
    ''' <remarks></remarks>
    Public Overloads Sub Dispose()
        ' Declared Overloads, not Overrides, so it is not a virtual override: it runs only when
        ' called through a variable of this class type. Each field must be non-Nothing, and an
        ' exception from an earlier call skips the later ones.
        m_BasicInfoData.Dispose()
        m_KbnNameInfoData.Dispose()
        m_ShikinGuriData.Dispose()
    End Sub

End Class
