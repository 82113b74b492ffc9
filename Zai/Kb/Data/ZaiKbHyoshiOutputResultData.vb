' Carries the result of one output run back on top of ResultData: a has-output flag, a style
' object, header and detail arrays, a report count and an office name. Every property is a direct
' pass-through, so assigned arrays stay shared with whoever assigned them. Only the style is
' created at construction; the other references start as Nothing and the numbers as 0.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 表紙データクラス(KB用)
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiKbHyoshiOutputResultData
  Inherits ResultData

  Private m_OutputDataFlg As Boolean         '//柔軟: OutputDataFlg→AUXIL-AREA.出力データセット有無データセットフラグ→AUXIL-AREA.OUTPUT-DATA-FLG
  ''' <summary>
  ''' Created with New, so OutputStyleDs is usable on a fresh instance until something assigns
  ''' Nothing to it.
  ''' </summary>
  Private m_OutputStyleDs As New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData  '//柔軟: OutputStyleDs→AUXIL-AREA.出力体裁_設定情報DS→AUXIL-AREA.OUTPUT-STYLE-DS
  ''' <summary>
  ''' Both arrays start as Nothing and are set independently. Indexing a Nothing array throws
  ''' NullReferenceException, and index 0 of an empty array throws IndexOutOfRangeException.
  ''' </summary>
  Private m_HyoshiHeaderDs As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiHyoshiHeaderData() '//柔軟: HyoshiHeaderDs→AUXIL-AREA.表紙ヘッダ情報Wk
  Private m_HyoshiMeisaiDs As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiHyoshiMeisaiData()  '//柔軟: HyoshiMeisaiDs→AUXIL-AREA.表紙明細情報Wk
  ''' <summary>
  ''' Defaults to 0 and takes any Integer, including negatives. It is not compared with the length
  ''' of either array.
  ''' </summary>
  Private m_Chohyosu As Integer                               '//柔軟: Chohyosu→AUXIL-AREA.CHOHYOSU
  ''' <summary>
  ''' Nothing until assigned; no office name is filled in by this class.
  ''' </summary>
  Private m_JimushoName As String                             '//柔軟: JimushoName→AUXIL-AREA.JIMUSHO-NAME (*事務所情報Wkより設定)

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

  ''' <summary>帳票体裁データセット 勘定科目データセット</summary>
  ''' <value>.</value>
  ''' <returns>帳票体裁データセット</returns>
  ''' <remarks></remarks>
  Public Property OutputStyleDs() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
    Get
      Return Me.m_OutputStyleDs
    End Get
    Set(value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData)
      Me.m_OutputStyleDs = value
    End Set
  End Property

  ''' <summary>表紙ヘッダ情報</summary>
  ''' <value>.</value>
  ''' <returns>表紙ヘッダ情報</returns>
  ''' <remarks></remarks>
  Public Property HyoshiHeaderDs() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiHyoshiHeaderData()
    Get
      Return Me.m_HyoshiHeaderDs
    End Get
    Set(value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiHyoshiHeaderData())
      Me.m_HyoshiHeaderDs = value
    End Set
  End Property

  ''' <summary>表紙明細情報</summary>
  ''' <value>.</value>
  ''' <returns>表紙明細情報</returns>
  ''' <remarks></remarks>
  Public Property HyoshiMeisaiDs() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiHyoshiMeisaiData()
    Get
      Return Me.m_HyoshiMeisaiDs
    End Get
    Set(value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiHyoshiMeisaiData())
      ' Stores the caller's array reference, so later edits the caller makes to that array are
      ' visible here.
      Me.m_HyoshiMeisaiDs = value
    End Set
  End Property

  ''' <summary>表紙帳票数</summary>
  ''' <value>.</value>
  ''' <returns>表紙帳票数</returns>
  ''' <remarks></remarks>
  Public Property Chohyosu() As Integer
    Get
      Return Me.m_Chohyosu
    End Get
    Set(value As Integer)
      Me.m_Chohyosu = value
    End Set
  End Property

  ''' <summary>事務所名称</summary>
  ''' <value>.</value>
  ''' <returns>事務所名称</returns>
  ''' <remarks>事務所名称</remarks>
  Public Property JimushoName() As String
    Get
      Return Me.m_JimushoName
    End Get
    Set(value As String)
      Me.m_JimushoName = value
    End Set
  End Property

End Class
