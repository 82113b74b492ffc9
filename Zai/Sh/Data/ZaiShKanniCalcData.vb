' Holds a kanni calculation result as a set of DataSet fields, each created empty when the object
' is built, so a getter returns Nothing only after a caller assigns Nothing. The 10% region pairs
' eleven table-name constants one-to-one with eleven data set fields. GetMatchDataSetProperty
' turns a table name into its data set, and the three shared functions return ordered name lists
' of seven, nine and ten entries. A caller can therefore walk one list and fetch each data set by
' name. The fields outside that region have no name constant and are reached only through their
' own properties.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' [本処理用]簡易課税計算処理結果データクラス
''' </summary>
''' <remarks></remarks>
<ClassVersion("10.3.0")> _
Public Class ZaiShKanniCalcData
    Inherits ResultData

    ''' <summary> 別表5(1) </summary>
    Private m_Fhyo5KanniDs As New DataSet

    ''' <summary> 申告書(一般用) </summary>
    Private m_ShinkokushoKanniDs As New DataSet

    ''' <summary> 消費税基本 </summary>
    Private m_ShzBaseDs As New DataSet

    ''' <summary> 8%対象別表4 </summary>
    Private m_Shz8perFhyo4Ds As New DataSet

    ''' <summary> 8%対象別表5(1) </summary>
    Private m_Shz8perFhyo5Ds As New DataSet

    ''' <summary> 8%対象別表5(2) </summary>
    Private m_Shz8perFhyo52Ds As New DataSet

    ''' <summary> 8%対象 申告書(一般用) </summary>
    Private m_Shz8perShinkokushoKanniDs As New DataSet

    ''' <summary> 6分方式用別表5(1) </summary>
    Private m_Shz6ShuFhyo5Ds As New DataSet

    ''' <summary> 6分方式用別表5(2) </summary>
    Private m_Shz6ShuFhyo52Ds As New DataSet

    ''' <summary> 6分方式用申告書(一般用) </summary>
    Private m_Shz6ShuShinkokushoKanniDs As New DataSet

#Region " 消費税率１０％対応 "
    ''' <summary>
    ''' Each constant's value is the exact text GetMatchDataSetProperty matches on, so changing a
    ''' value changes which name selects its data set; the three list functions use the constants
    ''' and pick up the change with them.
    ''' </summary>
    Public Const TableName10PerFuhyo4x1 As String = "T_Shz10PerFhyo4_1Kani"

    Public Const TableName10PerFuhyo4x2 As String = "T_Shz10PerFhyo4_2Kani"

    Public Const TableName10PerFuhyo5x1 As String = "T_Shz10PerFhyo5_1Kani"

    Public Const TableName10PerFuhyo5x2 As String = "T_Shz10PerFhyo5_2Kani"

    Public Const TableName10PerShinkokushoKani As String = "T_Shz10PerShinkokushoKani"

    Public Const TableName10PerKazeihyojun As String = "T_Shz10PerKazeihyojun"

    ''' <summary>
    ''' The value of this constant ends in x, and it selects Shz10PerT05x01xDs in
    ''' GetMatchDataSetProperty.
    ''' </summary>
    Public Const TableName10PerT05x01 As String = "T_Shz10PerT05x01x"

    ''' <summary>
    ''' The two VR030 names appear in the VR030 and VR051 lists but not in the list from
    ''' Get10PerTableNames.
    ''' </summary>
    Public Const TableNameVR030Fuhyo4x3 As String = "T_ShzVR030Fhyo4_3Kani"

    Public Const TableNameVR030Fuhyo5x3 As String = "T_ShzVR030Fhyo5_3Kani"

    ''' <summary>
    ''' The two VR051 names appear only in the VR051 list, where VR051ShinkokushoKani takes the
    ''' place of TableName10PerShinkokushoKani.
    ''' </summary>
    Public Const TableNameVR051ShinkokushoKani As String = "T_ShzVR051ShinkokushoKani"

    Public Const TableNameVR051Fhyo6 As String = "T_ShzVR051Fhyo6x"

    ''' <summary>
    ''' Each field starts as a new empty DataSet rather than Nothing, so lookups through
    ''' GetMatchDataSetProperty return a usable object for every listed name until a setter replaces
    ''' it.
    ''' </summary>
    Private _Shz10PerFuhyo41Ds As New DataSet
    Private _Shz10PerFuhyo42Ds As New DataSet
    Private _Shz10PerFuhyo51Ds As New DataSet
    Private _Shz10PerFuhyo52Ds As New DataSet
    Private _Shz10PerShinkokushoKaniDs As New DataSet
    Private _Shz10PerKazeihyojunDs As New DataSet
    Private _Shz10PerT05x01xDs As New DataSet
    Private _ShzVR030Fuhyo43Ds As New DataSet
    Private _ShzVR030Fuhyo53Ds As New DataSet
    Private _ShzVR051ShinkokushoKaniDs As New DataSet
    Private _ShzVR051Fhyo6Ds As New DataSet

#End Region
    ''' <summary> 別表5(1) </summary>
    Public Property Fhyo5KanniDs() As DataSet
        Get
            ' Returns the held instance itself, so rows added through the returned DataSet stay in
            ' this object; the setter may also replace it with Nothing.
            Return m_Fhyo5KanniDs
        End Get
        Set(ByVal value As DataSet)
            m_Fhyo5KanniDs = value
        End Set
    End Property

    ''' <summary> 申告書(一般用) </summary>
    Public Property ShinkokushoKanniDs() As DataSet
        Get
            Return m_ShinkokushoKanniDs
        End Get
        Set(ByVal value As DataSet)
            m_ShinkokushoKanniDs = value
        End Set
    End Property

    ''' <summary> 消費税基本 </summary>
    Public Property ShzBaseDs() As DataSet
        Get
            Return m_ShzBaseDs
        End Get
        Set(ByVal value As DataSet)
            m_ShzBaseDs = value
        End Set
    End Property

    ''' <summary> 8%対象別表4 </summary>
    Public Property Shz8perFhyo4Ds() As DataSet
        Get
            Return m_Shz8perFhyo4Ds
        End Get
        Set(ByVal value As DataSet)
            m_Shz8perFhyo4Ds = value
        End Set
    End Property

    ''' <summary> 8%対象別表5(1) </summary>
    Public Property Shz8perFhyo5Ds() As DataSet
        Get
            Return m_Shz8perFhyo5Ds
        End Get
        Set(ByVal value As DataSet)
            m_Shz8perFhyo5Ds = value
        End Set
    End Property

    ''' <summary> 8%対象別表5(2) </summary>
    Public Property Shz8perFhyo52Ds() As DataSet
        Get
            Return m_Shz8perFhyo52Ds
        End Get
        Set(ByVal value As DataSet)
            m_Shz8perFhyo52Ds = value
        End Set
    End Property

    ''' <summary> 8%対象 申告書(一般用) </summary>
    Public Property Shz8perShinkokushoKanniDs() As DataSet
        Get
            Return m_Shz8perShinkokushoKanniDs
        End Get
        Set(ByVal value As DataSet)
            m_Shz8perShinkokushoKanniDs = value
        End Set
    End Property

    ''' <summary> 6分方式用別表5(1) </summary>
    Public Property Shz6ShuFhyo5Ds() As DataSet
        Get
            Return m_Shz6ShuFhyo5Ds
        End Get
        Set(ByVal value As DataSet)
            m_Shz6ShuFhyo5Ds = value
        End Set
    End Property

    ''' <summary> 6分方式用別表5(2) </summary>
    Public Property Shz6ShuFhyo52Ds() As DataSet
        Get
            Return m_Shz6ShuFhyo52Ds
        End Get
        Set(ByVal value As DataSet)
            m_Shz6ShuFhyo52Ds = value
        End Set
    End Property

    ''' <summary> 6分方式用申告書(一般用) </summary>
    Public Property Shz6ShuShinkokushoKanniDs() As DataSet
        Get
            Return m_Shz6ShuShinkokushoKanniDs
        End Get
        Set(ByVal value As DataSet)
            m_Shz6ShuShinkokushoKanniDs = value
        End Set
    End Property
#Region " 消費税率１０％対応 "
    ''' <summary>
    ''' The setters accept any DataSet, including Nothing. Once Nothing is assigned,
    ''' GetMatchDataSetProperty returns Nothing for the matching name too, which a caller cannot
    ''' tell apart from an unknown name.
    ''' </summary>
    Public Property Shz10PerFuhyo41Ds() As DataSet
        Get
            Return _Shz10PerFuhyo41Ds
        End Get
        Set(value As DataSet)
            _Shz10PerFuhyo41Ds = value
        End Set
    End Property
    Public Property Shz10PerFuhyo42Ds() As DataSet
        Get
            Return _Shz10PerFuhyo42Ds
        End Get
        Set(value As DataSet)
            _Shz10PerFuhyo42Ds = value
        End Set
    End Property
    Public Property Shz10PerFuhyo51Ds() As DataSet
        Get
            Return _Shz10PerFuhyo51Ds
        End Get
        Set(value As DataSet)
            _Shz10PerFuhyo51Ds = value
        End Set
    End Property
    Public Property Shz10PerFuhyo52Ds() As DataSet
        Get
            Return _Shz10PerFuhyo52Ds
        End Get
        Set(value As DataSet)
            _Shz10PerFuhyo52Ds = value
        End Set
    End Property
    Public Property Shz10PerShinkokushoKaniDs() As DataSet
        Get
            Return _Shz10PerShinkokushoKaniDs
        End Get
        Set(value As DataSet)
            _Shz10PerShinkokushoKaniDs = value
        End Set
    End Property
    Public Property Shz10PerKazeihyojunDs() As DataSet
        Get
            Return _Shz10PerKazeihyojunDs
        End Get
        Set(value As DataSet)
            _Shz10PerKazeihyojunDs = value
        End Set
    End Property
    Public Property Shz10PerT05x01xDs() As DataSet
        Get
            Return _Shz10PerT05x01xDs
        End Get
        Set(value As DataSet)
            _Shz10PerT05x01xDs = value
        End Set
    End Property
    Public Property ShzVR030Fuhyo43Ds() As DataSet
        Get
            Return _ShzVR030Fuhyo43Ds
        End Get
        Set(value As DataSet)
            _ShzVR030Fuhyo43Ds = value
        End Set
    End Property
    Public Property ShzVR030Fuhyo53Ds() As DataSet
        Get
            Return _ShzVR030Fuhyo53Ds
        End Get
        Set(value As DataSet)
            _ShzVR030Fuhyo53Ds = value
        End Set
    End Property
    Public Property ShzVR051ShinkokushoKaniDs() As DataSet
        Get
            Return _ShzVR051ShinkokushoKaniDs
        End Get
        Set(value As DataSet)
            _ShzVR051ShinkokushoKaniDs = value
        End Set
    End Property
    Public Property ShzVR051Fhyo6Ds() As DataSet
        Get
            Return _ShzVR051Fhyo6Ds
        End Get
        Set(value As DataSet)
            _ShzVR051Fhyo6Ds = value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Maps a table name to the data set held for it by going through the public properties, so it
    ''' returns whatever a setter last stored. It is the lookup used for the names returned by the
    ''' three list functions, every one of which is matched by a Case here.
    ''' </summary>
    Public Function GetMatchDataSetProperty(ByVal targetTableName As String) As DataSet
        Select Case targetTableName
#Region " 消費税率１０％対応 "
            ' Each Case compares against one constant; for example, passing the value of
            ' TableName10PerFuhyo5x2 returns Shz10PerFuhyo52Ds.
            Case TableName10PerFuhyo4x1
                Return Me.Shz10PerFuhyo41Ds
            Case TableName10PerFuhyo4x2
                Return Me.Shz10PerFuhyo42Ds
            Case TableName10PerFuhyo5x1
                Return Me.Shz10PerFuhyo51Ds
            Case TableName10PerFuhyo5x2
                Return Me.Shz10PerFuhyo52Ds
            Case TableName10PerShinkokushoKani
                Return Me.Shz10PerShinkokushoKaniDs
            Case TableName10PerKazeihyojun
                Return Me.Shz10PerKazeihyojunDs
            Case TableName10PerT05x01
                Return Me.Shz10PerT05x01xDs
            Case TableNameVR030Fuhyo4x3
                Return Me.ShzVR030Fuhyo43Ds
            Case TableNameVR030Fuhyo5x3
                Return Me.ShzVR030Fuhyo53Ds
            Case TableNameVR051ShinkokushoKani
                Return Me.ShzVR051ShinkokushoKaniDs
            Case TableNameVR051Fhyo6
                Return Me.ShzVR051Fhyo6Ds
#End Region
            ' Any name not among the eleven constants returns Nothing, including the names of
            ' tables held in the fields outside the 10% region, so callers must check the result
            ' before use.
            Case Else
                Return Nothing
        End Select
    End Function
#Region " 共通定数 "
    ''' <summary>
    ''' Returns seven names in a fixed order: the two Fuhyo4 tables, the two Fuhyo5 tables, the 10%
    ''' shinkokusho, kazeihyojun and T05x01. A new array is built on each call, so callers may
    ''' change it freely.
    ''' </summary>
    Public Shared Function Get10PerTableNames() As String()
        Return New String() {TableName10PerFuhyo4x1, _
                             TableName10PerFuhyo4x2, _
                             TableName10PerFuhyo5x1, _
                             TableName10PerFuhyo5x2, _
                             TableName10PerShinkokushoKani, _
                             TableName10PerKazeihyojun, _
                             TableName10PerT05x01}
    End Function
    ''' <summary>
    ''' Returns nine names: the seven 10% names with VR030Fuhyo4x3 inserted after the Fuhyo4 pair
    ''' and VR030Fuhyo5x3 after the Fuhyo5 pair, keeping each group together.
    ''' </summary>
    Public Shared Function GetVR030TableNames() As String()
        Return New String() {TableName10PerFuhyo4x1, _
                             TableName10PerFuhyo4x2, _
                             TableNameVR030Fuhyo4x3, _
                             TableName10PerFuhyo5x1, _
                             TableName10PerFuhyo5x2, _
                             TableNameVR030Fuhyo5x3, _
                             TableName10PerShinkokushoKani, _
                             TableName10PerKazeihyojun, _
                             TableName10PerT05x01}
    End Function
    ''' <summary>
    ''' Returns ten names: the VR030 order with VR051Fhyo6 added after the Fuhyo5 group.
    ''' VR051ShinkokushoKani replaces TableName10PerShinkokushoKani, so the 10% shinkokusho table is
    ''' the one name in the earlier lists that is absent here.
    ''' </summary>
    Public Shared Function GetVR051TableNames() As String()
        Return New String() {TableName10PerFuhyo4x1, _
                             TableName10PerFuhyo4x2, _
                             TableNameVR030Fuhyo4x3, _
                             TableName10PerFuhyo5x1, _
                             TableName10PerFuhyo5x2, _
                             TableNameVR030Fuhyo5x3, _
                             TableNameVR051Fhyo6, _
                             TableNameVR051ShinkokushoKani, _
                             TableName10PerKazeihyojun, _
                             TableName10PerT05x01}
    End Function
#End Region
End Class
