' Input data for the journal detail error list output. It holds two Boolean switches for printing
' the user name and the execution date and time, the execution date itself, and the import journal
' slip data that holds the check errors, each behind a get/set property.
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 仕訳明細データエラーリスト出力データクラスです
''' </summary>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.2.0")> _
Public Class ZaiSpShiwakeDataErrorOutputData
    Inherits Framework.Data.ResultData


#Region "メンバー"
    ''' <summary>
    ''' Both switches start True, so the user name and the execution date and time are output unless
    ''' a caller turns them off.
    ''' </summary>
    Private m_userNameOutputKbn As Boolean = True
    Private m_jisshiOutputKbn As Boolean = True
    ''' <summary>
    ''' Holds Date's default value (Date.MinValue) until JisshiDate is set.
    ''' </summary>
    Private m_jisshiDate As Date
    Private m_shiwakeErrorData As CZaiImportShiwakeDenpyoData
#End Region


#Region "プロパティ"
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
            Return Me.m_shiwakeErrorData
        End Get
        Set(ByVal Value As CZaiImportShiwakeDenpyoData)
            Me.m_shiwakeErrorData = Value
        End Set
    End Property

#End Region

End Class
