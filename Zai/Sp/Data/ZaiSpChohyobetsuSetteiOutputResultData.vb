' Carries the outcome of the report-by-report setting output as a ResultData. It holds a flag for
' whether output data exists, the output style set, the report name and number, and the output
' data set. Nothing is created up front: the flag starts False, the number starts at 0 and every
' reference starts as Nothing. No setter checks its value, so anything, Nothing included, is
' stored as given.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

'************************************************************************************************
'* [機能概要]
'*帳票別設定確定結果データ
'*
'* [備考]
'*
'************************************************************************************************
<ClassVersionAttribute("1.0.1")> _
Public Class ZaiSpChohyobetsuSetteiOutputResultData
    Inherits ResultData

#Region "メンバ変数"

    ''' <summary>出力データ有りフラグ</summary>
    Private m_OutputDataFlag As Boolean

    ''' <summary>財務出力データスタイル</summary>
    Private m_OutputStyleDs As ZaiOutputStyleData

    ''' <summary>帳票種類名</summary>
    Private m_ChohyoName As String

    ''' <summary>CZaiChohyobetsuSetteiOutputResultDataクラス</summary>
    Private m_ChohyobetsuSetteiOutputDs As CZaiChohyobetsuSetteiOutputResultData

    ''' <summary>帳票種類番号</summary>
    Private m_ChohyoNumber As Integer

#End Region

#Region "プロパティ"

    ''' <summary>出力データ有りフラグ</summary>
    Public Property OutputDataFlag() As Boolean
        Get
            ' OutputDataFlag reads and writes only its own field. It is not derived from whether
            ' ChohyobetsuSetteiOutputDs or OutputStyleDs holds rows, so producers must set it
            ' themselves.
            Return Me.m_OutputDataFlag
        End Get
        Set(ByVal value As Boolean)
            Me.m_OutputDataFlag = value
        End Set
    End Property

    ''' <summary>財務出力データスタイル</summary>
    Public Property OutputStyleDs() As ZaiOutputStyleData
        Get
            ' Returns the instance the producer stored, not a copy, or Nothing if none was set.
            Return Me.m_OutputStyleDs
        End Get
        Set(ByVal value As ZaiOutputStyleData)
            Me.m_OutputStyleDs = value
        End Set
    End Property

    ''' <summary>帳票種類名</summary>
    Public Property ChohyoName() As String
        Get
            Return Me.m_ChohyoName
        End Get
        Set(ByVal value As String)
            Me.m_ChohyoName = value
        End Set
    End Property

    ''' <summary>CZaiChohyobetsuSetteiOutputResultDataクラス</summary>
    Public Property ChohyobetsuSetteiOutputDs() As CZaiChohyobetsuSetteiOutputResultData
        Get
            Return Me.m_ChohyobetsuSetteiOutputDs
        End Get
        Set(ByVal value As CZaiChohyobetsuSetteiOutputResultData)
            Me.m_ChohyobetsuSetteiOutputDs = value
        End Set
    End Property

    ''' <summary>帳票種類番号</summary>
    Public Property ChohyoNumber() As Integer
        Get
            Return Me.m_ChohyoNumber
        End Get
        Set(ByVal value As Integer)
            Me.m_ChohyoNumber = value
        End Set
    End Property
#End Region

End Class
