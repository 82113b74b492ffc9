' Carries a pattern code, an internal ID and two setting-data objects back on top of ResultData,
' and releases those objects through Dispose. Both data objects are created at construction, so
' Dispose has something to release on a fresh instance. The pattern code starts as Nothing and the
' ID as 0.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
'''    固定費比率原本設定情報データクラス(KB用)
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiKbKoteihiHiritsuGenponResultData
    Inherits ResultData

    ''' <summary>
    ''' Nothing until assigned, and stored without checks.
    ''' </summary>
    Private m_PatternKbn As String                              '//柔軟: PatternKbn→AUXIL-AREA.PATTERN-KBN
    ''' <summary>
    ''' An Integer defaulting to 0; any value is accepted.
    ''' </summary>
    Private m_TaikeiNaibuID As Integer                          '//柔軟: TaikeiNaibuID→AUXIL-AREA.TAIKEI-NAIBU-ID
    ''' <summary>
    ''' Created with New together with the next field, so both properties return usable objects on a
    ''' fresh instance.
    ''' </summary>
    Private m_KanjoKamokuGenponData As New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuGenponData         '//柔軟: KanjoKamokuGenponData→SASHI.ZAI-KANJO-KAMOKU-GENPON-DATA
    Private m_KoteihiGenponData As New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKoteihiHiritsuGenponData         '//柔軟: KoteihiHiritsuGenponData→SASHI.ZAI-KOTEIHI-HIRITSU-GENPON-DATA

    ''' <summary>パターン区分</summary>
    Public Property PatternKbn() As String
        Get
            Return Me.m_PatternKbn
        End Get
        Set(ByVal value As String)
            Me.m_PatternKbn = value
        End Set
    End Property

    ''' <summary>大系内部ID</summary>
    Public Property TaikeiNaibuID() As Integer
        Get
            Return Me.m_TaikeiNaibuID
        End Get
        Set(ByVal value As Integer)
            Me.m_TaikeiNaibuID = value
        End Set
    End Property

    ''' <summary>勘定科目原本設定情報</summary>
    Public Property KanjoKamokuGenponData() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuGenponData
        Get
            Return Me.m_KanjoKamokuGenponData
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKanjoKamokuGenponData)
            Me.m_KanjoKamokuGenponData = value
        End Set
    End Property

    ''' <summary>固定費比率原本設定情報</summary>
    Public Property KoteihiHiritsuGenponData() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKoteihiHiritsuGenponData
        Get
            ' The property named KoteihiHiritsuGenponData reads and writes m_KoteihiGenponData.
            Return Me.m_KoteihiGenponData
        End Get
        Set(ByVal value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKoteihiHiritsuGenponData)
            Me.m_KoteihiGenponData = value
        End Set
    End Property


    ''' <summary>
    ''' 領域の開放
    ''' </summary>
    ''' <remarks></remarks>
    Public Overloads Sub Dispose()
        ' Neither field is checked for Nothing, so Dispose throws NullReferenceException if a
        ' setter assigned Nothing. If the first call throws, the second object is not released.
        ' Whatever objects are held at that moment are disposed, including ones a caller supplied.
        Me.m_KanjoKamokuGenponData.Dispose()
        Me.m_KoteihiGenponData.Dispose()
    End Sub
End Class
