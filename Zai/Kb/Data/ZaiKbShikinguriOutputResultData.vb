' Holds an output flag plus three data objects, for print style, header and detail, each created
' empty when the result is constructed. Consumers can therefore read them without checking for
' Nothing, unless a setter has replaced one with Nothing. The class has no Dispose, so releasing
' these objects is left to whoever owns the result.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
''' <summary>
''' 資金繰り表結果データ
''' </summary>
''' <remarks>Section : 
''' 　History : 2014/11/11
''' </remarks>
<ClassVersion("1.0.0")> _
Public Class ZaiKbShikinguriOutputResultData
    Inherits ResultData

    '******************************************************************
    '   Instance変数宣言
    '******************************************************************

    ''' <summary>出力対象データ有無</summary>
    Private m_OutputDataFlg As Boolean
    ''' <summary>印刷スタイルデータ</summary>
    Private m_OutputStyleDs As New ZaiOutputStyleData
    ''' <summary>資金繰りヘッダーデータ</summary>
    Private m_ShikinguriHeaderDs As New CZaiShikinguriOutputHeaderData
    ''' <summary>資金繰り明細データ</summary>
    Private m_ShikinguriMeisaiDs As New CZaiShikinguriOutputMeisaiData

    '******************************************************************
    '   Property定義
    '******************************************************************

    ''' <summary>
    ''' 出力対象データ有無
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property OutputDataFlg() As Boolean
        Get
            ' False until set, so a fresh instance reports nothing to output.
            Return m_OutputDataFlg
        End Get
        Set(ByVal Value As Boolean)
            m_OutputDataFlg = Value
        End Set
    End Property
    ''' <summary>
    ''' 印刷スタイルデータ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property OutputStyleDs() As ZaiOutputStyleData
        Get
            Return m_OutputStyleDs
        End Get
        Set(ByVal Value As ZaiOutputStyleData)
            m_OutputStyleDs = Value
        End Set
    End Property
    ''' <summary>
    ''' 資金繰りヘッダーデータ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property ShikinguriHeaderDs() As CZaiShikinguriOutputHeaderData
        Get
            ' Returns the object created at construction unless it has been replaced.
            Return m_ShikinguriHeaderDs
        End Get
        Set(ByVal Value As CZaiShikinguriOutputHeaderData)
            ' Drops the old header object without disposing it.
            m_ShikinguriHeaderDs = Value
        End Set
    End Property
    ''' <summary>
    ''' 資金繰り明細データ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property ShikinguriMeisaiDs() As CZaiShikinguriOutputMeisaiData
        Get
            ' Returns the live object; it can be the same instance a
            ' ZaiKbShikinguriInputResultData holds if one was passed across.
            Return m_ShikinguriMeisaiDs
        End Get
        Set(ByVal Value As CZaiShikinguriOutputMeisaiData)
            ' Replacement only swaps the reference; the old object is not released here.
            m_ShikinguriMeisaiDs = Value
        End Set
    End Property

End Class
