' Carries a has-output flag, a count, an era string, a year, a month and an office name back on
' top of ResultData. Every property stores and returns its field directly, with no derived values.
' The numbers start at 0, the strings as Nothing and the flag as False.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 戻り値．出力結果クラス(KB用)
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiKbKessanKomokuHyoshiOutputResultData
  Inherits ResultData

  Private m_OutputDataFlg As Boolean                     '//柔軟: OutputDataFlg→AUXIL-AREA.出力データセット有無データセットフラグ→AUXIL-AREA.OUTPUT-DATA-FLG
  ''' <summary>
  ''' An Integer defaulting to 0 with no range check, so 0 means the same whether it was assigned or
  ''' never set.
  ''' </summary>
  Private m_Kisu As Integer                                 '//柔軟: Kisu→AUXIL-AREA.表紙期数
  ''' <summary>
  ''' Held as a free-form String and not checked against any list; Nothing until assigned.
  ''' </summary>
  Private m_TeishutsuGengo As String                           '//柔軟: TeishutsuGengo→元号デファイン→在計番組で設定
  ''' <summary>
  ''' The year and month are separate Integers that are never combined or checked here, so a month
  ''' of 0 or 13 is stored as given. Both read 0 until set.
  ''' </summary>
  Private m_TeishutsuYY As Integer                          '//柔軟: TeishutsuYY→AUXIL-AREA.表紙提出年月→AUXIL-AREA.HYOSHI-TEISHUTSU-DATE
  Private m_TeishutsuMM As Integer
  ''' <summary>
  ''' Nothing by default. A VB = test against "" is True for Nothing, but member calls on it throw.
  ''' </summary>
  Private m_JimushoName As String                                '//柔軟: JimushoName→AUXIL-AREA.JIMUSHO-NAME (*事務所情報Wkより設定)

  ''' <summary>出力データセット有無データセットフラグ</summary>
  ''' <value>.</value>
  ''' <returns>出力データセット有無データセットフラグ</returns>
  ''' <remarks>出力データセット有無データセットフラグ</remarks>
  Public Property OutputDataFlg() As Boolean
    Get
      Return Me.m_OutputDataFlg
    End Get
    Set(value As Boolean)
      Me.m_OutputDataFlg = value
    End Set
  End Property

  ''' <summary>表紙期数</summary>
  ''' <value>.</value>
  ''' <returns>表紙期数</returns>
  ''' <remarks></remarks>
  Public Property Kisu() As Integer
    Get
      Return Me.m_Kisu
    End Get
    Set(value As Integer)
      Me.m_Kisu = value
    End Set
  End Property

  ''' <summary>表紙提出元号</summary>
  ''' <value>.</value>
  ''' <returns>表紙提出元号</returns>
  ''' <remarks></remarks>
  Public Property TeishutsuGengo() As String
    Get
      Return Me.m_TeishutsuGengo
    End Get
    Set(value As String)
      Me.m_TeishutsuGengo = value
    End Set
  End Property

  ''' <summary>表紙提出年</summary>
  ''' <value>.</value>
  ''' <returns>表紙提出年</returns>
  ''' <remarks></remarks>
  Public Property TeishutsuYY() As Integer
    Get
      Return Me.m_TeishutsuYY
    End Get
    Set(value As Integer)
      Me.m_TeishutsuYY = value
    End Set
  End Property

  ''' <summary>表紙提出月</summary>
  ''' <value>.</value>
  ''' <returns>表紙提出月</returns>
  ''' <remarks></remarks>
  Public Property TeishutsuMM() As Integer
    Get
      Return Me.m_TeishutsuMM
    End Get
    Set(value As Integer)
      Me.m_TeishutsuMM = value
    End Set
  End Property

  ''' <summary>事務所名称</summary>
  ''' <value>.</value>
  ''' <returns>事務所名称</returns>
  ''' <remarks></remarks>
  Public Property JimushoName() As String
    Get
      Return Me.m_JimushoName
    End Get
    Set(value As String)
      Me.m_JimushoName = value
    End Set
  End Property

End Class
