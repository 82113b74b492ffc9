' Groups the data used for project input: basic info, project and Komonsaki Bumon info, project
' info, project Kansei dates, a single M_ZaiKanjoKamokuRow and last year's Kansei project info.
' Each property is a plain get and set, and every field stays Nothing until it is assigned.
' Dispose follows the standard IDisposable pattern. The public Dispose calls Dispose(True), which
' clears every reference on the first call only, and then suppresses finalization.
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiPjInputResultData
    Implements IDisposable

    '-------------------------------------------------------------------------------
    '   インナークラス宣言
    '-------------------------------------------------------------------------------
    Private disposedValue As Boolean

    '-------------------------------------------------------------------------------
    '   メンバー変数の宣言
    '-------------------------------------------------------------------------------
    Private m_BasicInfoDs As Fw.Data.ZaiBasicInfoData
    Private m_CZaiProjectBumonInfoDs As CZaiProjectBumonInfoData
    Private m_CmmZaiKomonsakiBumonInfoDs As Fw.Data.CmmZaiKomonsakiBumonInfoData
    Private m_ZaiProjectInfoDs As Fw.Data.ZaiProjectInfoData
    Private m_CZaiProjectKanseiDateDs As CZaiProjectKanseiDateData
    ''' <summary>
    ''' Holds one M_ZaiKanjoKamokuRow, a row type nested in ZaiKanjoKamokuData, rather than a whole
    ''' dataset.
    ''' </summary>
    Private m_MiseikojiKamokuRow As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
    ''' <summary>
    ''' Has the same type as m_ZaiProjectInfoDs but is a separate slot, and it is exposed as
    ''' LastYearKanseiProject, without the Data suffix of the field name.
    ''' </summary>
    Private m_LastYearKanseiProjectData As Fw.Data.ZaiProjectInfoData

    '-------------------------------------------------------------------------------
    '   プロパティの定義
    '-------------------------------------------------------------------------------
    Public Property BasicInfoDs() As Fw.Data.ZaiBasicInfoData
        Set(ByVal Value As Fw.Data.ZaiBasicInfoData)
            m_BasicInfoDs = Value
        End Set
        Get
            Return m_BasicInfoDs
        End Get
    End Property

    Public Property CZaiProjectBumonInfoDs() As CZaiProjectBumonInfoData
        Set(ByVal Value As CZaiProjectBumonInfoData)
            m_CZaiProjectBumonInfoDs = Value
        End Set
        Get
            Return m_CZaiProjectBumonInfoDs
        End Get
    End Property

    Public Property CmmZaiKomonsakiBumonInfoDs() As Fw.Data.CmmZaiKomonsakiBumonInfoData
        Set(ByVal Value As Fw.Data.CmmZaiKomonsakiBumonInfoData)
            m_CmmZaiKomonsakiBumonInfoDs = Value
        End Set
        Get
            Return m_CmmZaiKomonsakiBumonInfoDs
        End Get
    End Property

    Public Property ZaiProjectInfoDs() As Fw.Data.ZaiProjectInfoData
        Set(ByVal Value As Fw.Data.ZaiProjectInfoData)
            m_ZaiProjectInfoDs = Value
        End Set
        Get
            Return m_ZaiProjectInfoDs
        End Get
    End Property


    Public Property CZaiProjectKanseiDateDs() As CZaiProjectKanseiDateData
        Set(ByVal Value As CZaiProjectKanseiDateData)
            m_CZaiProjectKanseiDateDs = Value
        End Set
        Get
            Return m_CZaiProjectKanseiDateDs
        End Get
    End Property

    Public Property MiseikojiKamokuRow() As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Set(ByVal Value As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
            m_MiseikojiKamokuRow = Value
        End Set
        Get
            Return m_MiseikojiKamokuRow
        End Get
    End Property

    Public Property LastYearKanseiProject() As Fw.Data.ZaiProjectInfoData
        Set(ByVal Value As Fw.Data.ZaiProjectInfoData)
            m_LastYearKanseiProjectData = Value
        End Set
        Get
            Return m_LastYearKanseiProjectData
        End Get
    End Property

#Region "IDisposable Support"
    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' This flag makes repeated calls harmless, because after the first call the fields are not
        ' touched again.
        If Not Me.disposedValue Then
            If disposing Then
                ' The fields are only set to Nothing and no Dispose is called on them, so the
                ' datasets are released only once nothing else refers to them.
                Me.m_BasicInfoDs = Nothing
                Me.m_CZaiProjectBumonInfoDs = Nothing
                Me.m_CmmZaiKomonsakiBumonInfoDs = Nothing
                Me.m_ZaiProjectInfoDs = Nothing
                Me.m_CZaiProjectKanseiDateDs = Nothing
                Me.m_MiseikojiKamokuRow = Nothing
                Me.m_LastYearKanseiProjectData = Nothing
            End If
        End If
        ' The flag is set whatever the value of disposing is, so any later call skips the clearing
        ' step.
        Me.disposedValue = True
    End Sub

    ' このコードは、破棄可能なパターンを正しく実装できるように Visual Basic によって追加されました。
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(disposing As Boolean) に記述します。
        Dispose(True)
        ' Keeps the standard pattern, so that if a derived class adds a finalizer, that finalizer
        ' will not run after an explicit Dispose.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
