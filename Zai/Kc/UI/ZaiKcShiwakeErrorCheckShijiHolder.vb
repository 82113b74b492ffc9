' Holds the values for a 仕分 error check instruction: the period division, the FROM and TO output
' months, a modified flag and the serial numbers of modified records. Each property reads or
' writes its own private field with no checks. A value therefore comes back exactly as it was last
' set, and an unset field keeps its default of zero, False or Nothing.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 仕分エラーチェック指示処理用データ
''' </summary>
<ClassVersionAttribute("1.3.0")>
Public Class ZaiKcShiwakeErrorCheckShijiHolder
    Inherits DataHolder

#Region "メンバー"

    ''' <summary>
    ''' 期区分
    ''' </summary>
    Private m_kikbn As ZaiFwConst.KiKbn

    ''' <summary>
    ''' 出力月 FROM
    ''' </summary>
    Private m_OutputMonthFrom As Integer

    ''' <summary>
    ''' 出力月 TO
    ''' </summary>
    Private m_OutputMonthTo As Integer

    ''' <summary>
    ''' データ更新されたかどうかは示す変数
    ''' </summary>
    Private m_IsModified As Boolean

    ''' <summary>
    ''' 更新されたレコードの通し番号
    ''' </summary>
    Private m_ModifiedSerialNumber() As Integer

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' 期区分プロパティ
    ''' </summary>
    Public Property kikbn() As ZaiFwConst.KiKbn
        Get
            Return m_kikbn
        End Get
        Set(ByVal value As ZaiFwConst.KiKbn)
            m_kikbn = value
        End Set
    End Property

    ''' <summary>
    ''' 出力月 FROM プロパティ
    ''' </summary>
    Public Property OutputMonthFrom() As Integer
        Get
            Return m_OutputMonthFrom
        End Get
        Set(ByVal value As Integer)
            ' Stored separately from OutputMonthTo, so nothing here keeps FROM at or below TO; for
            ' example, FROM 9 with TO 3 is kept unchanged.
            m_OutputMonthFrom = value
        End Set
    End Property

    ''' <summary>
    ''' 出力月 TO プロパティ
    ''' </summary>
    Public Property OutputMonthTo() As Integer
        Get
            Return m_OutputMonthTo
        End Get
        Set(ByVal value As Integer)
            m_OutputMonthTo = value
        End Set
    End Property

    ''' <summary>
    ''' データ更新されたかどうかは示すプロパティ
    ''' </summary>
    Public Property IsModified() As Boolean
        Get
            Return m_IsModified
        End Get
        Set(ByVal value As Boolean)
            m_IsModified = value
        End Set
    End Property

    ''' <summary>
    ''' 更新されたレコードの通し番号を返すプロパティ
    ''' </summary>
    Public Property ModifiedSerialNumber() As Integer()
        Get
            ' Returns the array held in the field itself rather than a copy, so element changes
            ' made through it are seen by every reader; it is Nothing until set.
            Return m_ModifiedSerialNumber
        End Get
        Set(ByVal value As Integer())
            m_ModifiedSerialNumber = value
        End Set
    End Property

#End Region

End Class
