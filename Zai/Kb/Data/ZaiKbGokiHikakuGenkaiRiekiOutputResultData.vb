' Carries the result of one output run back on top of ResultData: a has-output flag, a style
' object, header and detail arrays, a count and a title. Properties pass straight through to their
' fields, so a getter returns the very object or array last assigned. The style is created at
' construction; the arrays and title start as Nothing, the count as 0 and the flag as False.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' 期間比較損益試算表データクラス(KB用)
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiKbGokiHikakuGenkaiRiekiOutputResultData
  Inherits ResultData

  Private m_OutputDataFlg As Boolean                                            '//柔軟: OutputDataFlg→AUXIL-AREA.出力データセット有無データセットフラグ→AUXIL-AREA.OUTPUT-DATA-FLG
  ''' <summary>
  ''' Created with New, so the style is present on a fresh instance unless a caller later assigns
  ''' Nothing.
  ''' </summary>
  Private m_OutputStyleDs As New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData     '//柔軟: OutputStyleDs→AUXIL-AREA.出力体裁_設定情報DS→AUXIL-AREA.OUTPUT-STYLE-DS
  ''' <summary>
  ''' The header and detail arrays are set separately, and nothing links their lengths; either may
  ''' be Nothing while the other holds data.
  ''' </summary>
  Private m_GokiHikakuGenkaiRiekiHeaderDs As CZaiGokiHikakuGenkaiRiekiHeaderData()   '//柔軟: HyoshiHeaderDs→AUXIL-AREA.期間比較損益試算表ヘッダ情報
  Private m_GokiHikakuGenkaiRiekiMeisaiDs As CZaiGokiHikakuGenkaiRiekiMeisaiData()   '//柔軟: HyoshiMeisaiDs→AUXIL-AREA.期間比較損益試算表絶対データ
  ''' <summary>
  ''' An Integer starting at 0 with no range check, so a stored 0 cannot be told apart from a value
  ''' never set.
  ''' </summary>
  Private m_ChohyoNumber As Integer                                             '//柔軟: ChohyoNumber→計数
  ''' <summary>
  ''' Nothing by default. A VB = comparison with "" is True for Nothing, but member calls such as
  ''' Length throw.
  ''' </summary>
  Private m_KomokuTitle As String                                               '//柔軟: KomokuTitle→AUXIL-AREA.期間比較損益試算表科目タイトル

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

  ''' <summary>帳票体裁データセット</summary>
  ''' <value>.</value>
  ''' <returns>帳票体裁データセット</returns>
  ''' <remarks>帳票体裁データセット</remarks>
  Public Property OutputStyleDs() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
    Get
      Return Me.m_OutputStyleDs
    End Get
    Set(value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData)
      Me.m_OutputStyleDs = value
    End Set
  End Property

  ''' <summary>期間比較損益試算表ヘッダ情報</summary>
  ''' <value>.</value>
  ''' <returns>期間比較損益試算表ヘッダ情報</returns>
  ''' <remarks></remarks>
  Public Property GokiHikakuGenkaiRiekiHeaderDs() As CZaiGokiHikakuGenkaiRiekiHeaderData()
    Get
      Return Me.m_GokiHikakuGenkaiRiekiHeaderDs
    End Get
    Set(value As CZaiGokiHikakuGenkaiRiekiHeaderData())
      Me.m_GokiHikakuGenkaiRiekiHeaderDs = value
    End Set
  End Property

  ''' <summary>期間比較損益試算表明細情報</summary>
  ''' <value>.</value>
  ''' <returns>期間比較損益試算表明細情報</returns>
  ''' <remarks></remarks>
  Public Property GokiHikakuGenkaiRiekiMeisaiDs() As CZaiGokiHikakuGenkaiRiekiMeisaiData()
    Get
      ' Returns the array itself, not a copy: changing an element through it changes what this
      ' result holds.
      Return Me.m_GokiHikakuGenkaiRiekiMeisaiDs
    End Get
    Set(value As CZaiGokiHikakuGenkaiRiekiMeisaiData())
      Me.m_GokiHikakuGenkaiRiekiMeisaiDs = value
    End Set
  End Property

  ''' <summary>作成数</summary>
  ''' <value>.</value>
  ''' <returns>作成数</returns>
  ''' <remarks></remarks>
  Public Property ChohyoNumber() As Integer
    Get
      Return Me.m_ChohyoNumber
    End Get
    Set(value As Integer)
      Me.m_ChohyoNumber = value
    End Set
  End Property

  ''' <summary>期間比較損益試算表科目タイトル</summary>
  ''' <value>.</value>
  ''' <returns>期間比較損益試算表科目タイトル</returns>
  ''' <remarks></remarks>
  Public Property KomokuTitle() As String
    Get
      Return Me.m_KomokuTitle
    End Get
    Set(value As String)
      Me.m_KomokuTitle = value
    End Set
  End Property

End Class
