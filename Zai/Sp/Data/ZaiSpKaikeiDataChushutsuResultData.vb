' Returns the result of the accounting data extraction as two ArrayLists: the written file names
' and the data to export. Both lists are created lazily on first get or set, so the getters never
' return Nothing. A getter hands out the internal list itself, while a setter replaces that list's
' contents with the items of the given list. Dispose drops both lists, and the next access starts
' a fresh empty one.
Imports System
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>会計データ抽出処理を行う</summary>
''' <remarks>
''' </remarks>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.2.0")> _
Public Class ZaiSpKaikeiDataChushutsuResultData
    Inherits Jalnorex.Ixvorio.Framework.Data.ResultData

    ''' <summary>
    '''  出力したファイル名の一覧(ファイル名+拡張子)
    ''' </summary>
    ''' <remarks></remarks>
    Private m_OutputFileName As System.Collections.ArrayList

    ''' <summary>
    ''' 出力対象データのリスト
    ''' </summary>
    ''' <remarks></remarks>
    Private m_KaikeiDataExportStrList As System.Collections.ArrayList

    ''' <summary>
    ''' 出力したファイル名の一覧(ファイル名+拡張子)を取得、設定します。
    ''' </summary>
    ''' <value />
    ''' <returns />
    ''' <remarks></remarks>
    Public Property OutputFileName() As System.Collections.ArrayList
        Get
            If m_OutputFileName Is Nothing Then
                m_OutputFileName = New System.Collections.ArrayList()
            End If
            Return m_OutputFileName
        End Get
        Set(ByVal Value As System.Collections.ArrayList)
            ' The setter copies items rather than keeping Value, so later changes to the caller's
            ' list do not show here. For example, if the list holds 5 names and a 3-item list is
            ' set, the 5 are cleared and the 3 added, leaving Count 3. Value must not be Nothing,
            ' because Value.Count is read unchecked. An empty Value simply leaves this list
            ' cleared.
            If m_OutputFileName Is Nothing Then
                m_OutputFileName = New System.Collections.ArrayList()
            End If
            m_OutputFileName.Clear()
            For iCnt As Integer = 0 To Value.Count - 1
                m_OutputFileName.Add(Value(iCnt))
            Next
        End Set
    End Property


    ''' <summary>
    ''' 出力対象データのリストを取得、設定します。
    ''' </summary>
    ''' <value />
    ''' <returns />
    ''' <remarks></remarks>
    Public Property KaikeiDataExportStrList() As System.Collections.ArrayList
        Get
            If m_KaikeiDataExportStrList Is Nothing Then
                m_KaikeiDataExportStrList = New System.Collections.ArrayList()
            End If
            Return m_KaikeiDataExportStrList
        End Get
        Set(ByVal Value As System.Collections.ArrayList)
            ' This setter follows the same copy-in rule as OutputFileName: the old items are
            ' cleared, each item of Value is added, and a Nothing Value throws at Value.Count.
            If m_KaikeiDataExportStrList Is Nothing Then
                m_KaikeiDataExportStrList = New System.Collections.ArrayList()
            End If
            m_KaikeiDataExportStrList.Clear()
            For iCnt As Integer = 0 To Value.Count - 1
                m_KaikeiDataExportStrList.Add(Value(iCnt))
            Next
        End Set
    End Property

    Public Overloads Sub Dispose()
        m_OutputFileName = Nothing
        m_KaikeiDataExportStrList = Nothing
    End Sub
End Class
