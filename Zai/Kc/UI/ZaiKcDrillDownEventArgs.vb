' Carries a grid click position (column and row) and a search-result data set to whoever handles a
' drill-down event. The public constructor validates all three values, and the parameterless
' constructor is private, so every instance that callers create holds a non-negative column, a
' non-negative row and a non-null result set. GetFirstDenpyoSeriaNo reads the serial number from
' the first row of the result table and returns 0 when the table is empty.
Imports System.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

<ClassVersion("1.3.0")> _
Public Class ZaiKcDrillDownEventArgs
    Inherits System.EventArgs

#Region "メンバー"
    Private m_ShiwakeDenpyoList As CZaiShiwakeSearchKekkaInfoData
    ''' <summary>
    ''' Starts at -1, but instances built through the public constructor never keep -1 because
    ''' negative indexes are rejected there.
    ''' </summary>
    Private m_column As Integer = -1
    Private m_row As Integer = -1
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="eventColumn">列インデックス</param>
    ''' <param name="eventRow">行インデックス</param>
    ''' <param name="matchedShiwakeDenpyoList">検索結果情報データ</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal eventColumn As Integer, ByVal eventRow As Integer, ByVal matchedShiwakeDenpyoList As CZaiShiwakeSearchKekkaInfoData)
        ' Zero is a valid index for both column and row; only negative values such as -1 throw,
        ' and the column is checked before the row, so a call with both negative reports
        ' eventColumn.
        If eventColumn < 0 Then
            Throw New ArgumentException("", "eventColumn")
        End If
        If eventRow < 0 Then
            Throw New ArgumentException("", "eventRow")
        End If
        If matchedShiwakeDenpyoList Is Nothing Then
            Throw New ArgumentNullException("matchedShiwakeDenpyoList")
        End If

        Me.Column = eventColumn
        Me.Row = eventRow
        Me.ShiwakeDenpyoList = matchedShiwakeDenpyoList
    End Sub
#End Region

#Region "メソッド"
    ''' <summary>
    ''' Takes the first element of an unfiltered Select() on the result table and returns its
    ''' SerialNumber; an empty table gives 0, so a caller cannot tell an empty result from a row
    ''' whose serial number is 0.
    ''' </summary>
    Public Function GetFirstDenpyoSeriaNo() As Integer
        Dim fSerialNo As Integer = 0
        If 0 < Me.ShiwakeDenpyoList.C_ZaiShiwakeSearchKekkaInfo.Rows.Count Then
            fSerialNo = CType(Me.ShiwakeDenpyoList.C_ZaiShiwakeSearchKekkaInfo.Select()(0), CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow).SerialNumber
        End If
        Return fSerialNo
    End Function
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' 列インデックス
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property Column() As Integer
        Get
            Return Me.m_column
        End Get
        Set(ByVal value As Integer)
            Me.m_column = value
        End Set
    End Property

    ''' <summary>
    ''' 行インデックス
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property Row() As Integer
        Get
            Return Me.m_row
        End Get
        Set(ByVal value As Integer)
            Me.m_row = value
        End Set
    End Property

    ''' <summary>
    ''' 検索結果情報データ
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property ShiwakeDenpyoList() As CZaiShiwakeSearchKekkaInfoData
        Get
            ' Creates an empty result set on first read when the field is Nothing, so this getter
            ' never returns Nothing, even after Nothing is assigned through the setter.
            If Me.m_ShiwakeDenpyoList Is Nothing Then
                Me.m_ShiwakeDenpyoList = New CZaiShiwakeSearchKekkaInfoData
            End If
            Return Me.m_ShiwakeDenpyoList
        End Get
        Set(ByVal value As CZaiShiwakeSearchKekkaInfoData)
            Me.m_ShiwakeDenpyoList = value
        End Set
    End Property
#End Region

End Class
