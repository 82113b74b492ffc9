' Holds the conditions and the result for an error check list output: a period kind, start and end
' month and day as plain integers, and the error list data set. The properties store and return
' values without checks, so a range such as month 1 to 12 is not enforced here. The constructor
' creates an empty data set, so ErrorListData is not Nothing unless Nothing is assigned through
' its setter.
Imports Jalnorex.Ixvorio.Zai.Fw.Const
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data

<ClassVersion("1.0.0")> _
Public Class ZaiKcErrorCheckListOutputHolder
    Inherits DataHolder


#Region "メンバー"
    ''' <summary>期区分</summary>
    ''' <remarks></remarks>
    Private m_KiKbn As Integer
    ''' <summary>対象期間（開始月）</summary>
    ''' <remarks></remarks>
    Private m_FromMonth As Integer
    ''' <summary>対象期間（開始日)</summary>
    ''' <remarks></remarks>
    Private m_FromDay As Integer
    ''' <summary>対象期間(終了月)</summary>
    ''' <remarks></remarks>
    Private m_ToMonth As Integer
    ''' <summary>対象期間(終了日)</summary>
    ''' <remarks></remarks>
    Private m_ToDay As Integer
    ''' <summary>エラーチェックリストデータ</summary>
    ''' <remarks></remarks>
    Private m_ErrorListData As CZaiShiwakeErrorListMeisaiData
#End Region


#Region "コンストラクタ"
    Public Sub New()

        ' Gives the holder an empty data set from the start so readers of ErrorListData need not
        ' create one.
        Me.m_ErrorListData = New CZaiShiwakeErrorListMeisaiData()

    End Sub
#End Region

#Region "プロパティ"
    ''' <summary>期区分</summary>
    ''' <remarks></remarks>
    Public Property KiKbn() As Integer
        Get
            Return Me.m_KiKbn
        End Get
        Set(ByVal value As Integer)
            Me.m_KiKbn = value
        End Set
    End Property

    ''' <summary>対象期間（開始月）</summary>
    ''' <remarks></remarks>
    Public Property FromMonth() As Integer
        Get
            Return Me.m_FromMonth
        End Get
        Set(ByVal value As Integer)
            Me.m_FromMonth = value
        End Set
    End Property

    ''' <summary>対象期間（開始日)</summary>
    ''' <remarks></remarks>
    Public Property FromDay() As Integer
        Get
            Return Me.m_FromDay
        End Get
        Set(ByVal value As Integer)
            Me.m_FromDay = value
        End Set
    End Property

    ''' <summary>対象期間(終了月)</summary>
    ''' <remarks></remarks>
    Public Property ToMonth() As Integer
        Get
            Return Me.m_ToMonth
        End Get
        Set(ByVal value As Integer)
            Me.m_ToMonth = value
        End Set
    End Property

    ''' <summary>対象期間(終了日)</summary>
    ''' <remarks></remarks>
    Public Property ToDay() As Integer
        Get
            Return Me.m_ToDay
        End Get
        Set(ByVal value As Integer)
            Me.m_ToDay = value
        End Set
    End Property
    ''' <summary>エラーチェックリストデータ</summary>
    ''' <remarks></remarks>
    Public Property ErrorListData() As CZaiShiwakeErrorListMeisaiData
        Get
            Return Me.m_ErrorListData
        End Get
        Set(ByVal value As CZaiShiwakeErrorListMeisaiData)
            Me.m_ErrorListData = value
        End Set
    End Property
#End Region
End Class
