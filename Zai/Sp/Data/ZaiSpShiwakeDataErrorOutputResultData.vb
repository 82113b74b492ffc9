' Result data for the journal detail error list output. It carries the same switches, execution
' date and error data as ZaiSpShiwakeDataErrorOutputData, with the same defaults, plus the report
' output style and the person-in-charge name. Each value is held in a private field behind a
' get/set property whose getter assigns to the property name, which is VB's implicit return value.
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 仕訳明細データエラーり出力結果データクラスです
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.2.0")> _
Public Class ZaiSpShiwakeDataErrorOutputResultData
    Inherits Framework.Data.ResultData


#Region "メンバー"
    Private m_outputStyleDs As ZaiOutputStyleData
    ''' <summary>
    ''' Both switches default to True, matching the input data class, so output of the user name and
    ''' the execution date and time is on by default.
    ''' </summary>
    Private m_userNameOutputKbn As Boolean = True
    Private m_jisshiOutputKbn As Boolean = True
    Private m_jisshiDate As Date
    ''' <summary>
    ''' The getter returns this reference itself and makes no copy, so error rows changed through it
    ''' change here too.
    ''' </summary>
    Private m_shiwakeErrorData As CZaiImportShiwakeDenpyoData
    ''' <summary>
    ''' Nothing until TantoshaName is set.
    ''' </summary>
    Private m_tantoshaName As String
#End Region


#Region "プロパティ"
    ''' <summary>帳票出力形式プロパティ</summary>
    Public Property OutputStyleDs() As ZaiOutputStyleData
        Get
            OutputStyleDs = Me.m_outputStyleDs
        End Get
        Set(ByVal Value As ZaiOutputStyleData)
            Me.m_outputStyleDs = Value
        End Set
    End Property

    ''' <summary>[ユーザー名]出力区分プロパティ</summary>
    Public Property UserNameOutputKbn() As Boolean
        Get
            UserNameOutputKbn = Me.m_userNameOutputKbn
        End Get
        Set(ByVal Value As Boolean)
            Me.m_userNameOutputKbn = Value
        End Set
    End Property

    ''' <summary>[実施日時]出力区分プロパティ</summary>
    Public Property JisshiOutputKbn() As Boolean
        Get
            JisshiOutputKbn = Me.m_jisshiOutputKbn
        End Get
        Set(ByVal Value As Boolean)
            Me.m_jisshiOutputKbn = Value
        End Set
    End Property

    ''' <summary>[実施日時]プロパティ</summary>
    Public Property JisshiDate() As Date
        Get
            JisshiDate = Me.m_jisshiDate
        End Get
        Set(ByVal Value As Date)
            Me.m_jisshiDate = Value
        End Set
    End Property

    ''' <summary>仕訳チェックエラーデータプロパティ</summary>
    ''' <value>仕訳チェックエラーデータを設定します</value>
    Public Property ShiwakeErrorData() As CZaiImportShiwakeDenpyoData
        Get
            ShiwakeErrorData = Me.m_shiwakeErrorData
        End Get
        Set(ByVal Value As CZaiImportShiwakeDenpyoData)
            Me.m_shiwakeErrorData = Value
        End Set
    End Property

    ''' <summary>[担当者]プロパティ</summary>
    Public Property TantoshaName() As String
        Get
            TantoshaName = Me.m_tantoshaName
        End Get
        Set(ByVal Value As String)
            Me.m_tantoshaName = Value
        End Set
    End Property

#End Region

End Class
