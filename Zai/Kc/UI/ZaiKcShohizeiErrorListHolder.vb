' Holds the values used by the consumption-tax error list: the period division, the FROM and TO
' output months, a modified flag, the serial numbers of modified records and a string naming the
' calling function. Each property is a direct read and write of its private field. Values
' therefore return exactly as last stored, and unset fields stay zero, False or Nothing.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 消費税エラーリスト処理用データ(UIデータ容器)
''' </summary>
<ClassVersionAttribute("1.3.0")>
Public Class ZaiKcShohizeiErrorListHolder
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

    ''' <summary>
    ''' 消費税エラーリストで使う機能(他画面等から消費税エラーリストを呼ぶ機能)
    ''' </summary>
    Private m_UseFunction As String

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
            ' Kept separate from OutputMonthTo, with no ordering check; for example, FROM 12 with
            ' TO 1 is stored as given.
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
            ' False until a caller sets it; the holder itself never changes it.
            m_IsModified = value
        End Set
    End Property

    ''' <summary>
    ''' 更新されたレコードの通し番号を返すプロパティ
    ''' </summary>
    Public Property ModifiedSerialNumber() As Integer()
        Get
            ' Returns the stored array itself, not a copy, so element edits made through it reach
            ' every reader.
            Return m_ModifiedSerialNumber
        End Get
        Set(ByVal value As Integer())
            m_ModifiedSerialNumber = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税エラーリストで使う機能プロパティ
    ''' </summary>
    Public Property UseFunction() As String
        Get
            ' Returned unchanged as stored, including Nothing when it was never set.
            Return m_UseFunction
        End Get
        Set(ByVal value As String)
            m_UseFunction = value
        End Set
    End Property

#End Region

End Class
