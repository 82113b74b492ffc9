' Carries the data for an annual budget input screen as a ResultData: account master data, name
' master data and three separate ZaiYosanData objects. The three hold the budget itself, the rows
' to delete, and the rows to add or update. All five objects are created with the instance, so
' each property returns a ready object until a setter replaces it. The class defines no Dispose.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

<Framework.Library.Attribute.ClassVersion("1.0.0")> _
Public Class ZaiMsNenkanYosanInputResultData
    Inherits ResultData

    ''' <summary>科目マスタデータ</summary>
    Private m_ZaiKanjoKamokuData As New ZaiKanjoKamokuData()

    ''' <summary>年単位予算データ</summary>
    Private m_ZaiYosanData As New ZaiYosanData()

    ''' <summary>名称マスタデータ</summary>
    Private m_ZaiKbnNameInfoData As New ZaiKbnNameInfoData()

    ''' <summary>年単位予算データ(削除用)</summary>
    Private m_DeleteZaiYosanData As New ZaiYosanData()

    ''' <summary>年単位予算データ(追加・更新用)</summary>
    Private m_AddZaiYosanData As New ZaiYosanData()


    ''' <summary>科目マスタデータプロパティ</summary>
    Public Property ZaiKanjoKamokuData() As ZaiKanjoKamokuData
        Get
            Return m_ZaiKanjoKamokuData
        End Get
        Set(ByVal value As ZaiKanjoKamokuData)
            m_ZaiKanjoKamokuData = value
        End Set
    End Property

    ''' <summary>年単位予算データプロパティ</summary>
    Public Property ZaiYosanData() As ZaiYosanData
        Get
            Return m_ZaiYosanData
        End Get
        Set(ByVal value As ZaiYosanData)
            m_ZaiYosanData = value
        End Set
    End Property

    ''' <summary>ZaiKbnNameInfoDataオブジェクトを取得および設定する</summary>
    Public Property ZaiKbnNameInfoData() As ZaiKbnNameInfoData
        Get
            Return m_ZaiKbnNameInfoData
        End Get
        Set(ByVal value As ZaiKbnNameInfoData)
            m_ZaiKbnNameInfoData = value
        End Set
    End Property

    ''' <summary>年単位予算データ(削除用)データを取得および設定する</summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property DeleteZaiYosanData() As ZaiYosanData
        Get
            Return m_DeleteZaiYosanData
        End Get
        Set(ByVal value As ZaiYosanData)
            ' Each of the three ZaiYosanData properties holds a distinct instance. Rows placed in
            ' one therefore do not appear in the others, unless the same object is assigned to
            ' more than one property.
            m_DeleteZaiYosanData = value
        End Set
    End Property

    ''' <summary>年単位予算データ(追加・更新用)データを取得および設定する</summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property AddZaiYosanData() As ZaiYosanData
        Get
            Return m_AddZaiYosanData
        End Get
        Set(ByVal value As ZaiYosanData)
            ' Replacing any of these does not dispose the previous object.
            m_AddZaiYosanData = value
        End Set
    End Property

End Class
