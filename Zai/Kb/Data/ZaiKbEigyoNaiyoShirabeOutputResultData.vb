' Carries the result of one output run back on top of ResultData: a has-output flag, an output
' style, header and detail arrays, an office name and an industry code. Each setter keeps the
' given reference and each getter returns that same reference, so nothing is copied or validated.
' Only the style starts as a new object; the arrays and strings start as Nothing and the flag as
' False.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 営業内容調データクラス(KB用)
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiKbEigyoNaiyoShirabeOutputResultData
  Inherits ResultData

  ''' <summary>
  ''' Defaults to False. Nothing in this class sets it, so it reads True only after a caller assigns
  ''' it.
  ''' </summary>
  Private m_OutputDataFlg As Boolean                                    '//柔軟: OutputDataFlg→AUXIL-AREA.出力データセット有無データセットフラグ→AUXIL-AREA.OUTPUT-DATA-FLG
  ''' <summary>
  ''' Created with New, so OutputStyleDs is not Nothing on a fresh instance. In
  ''' ZaiKbKeieiNaiyoShirabeOutputResultData, by contrast, the style starts as Nothing.
  ''' </summary>
  Private m_OutputStyleDs As New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData   '//柔軟: OutputStyleDs→AUXIL-AREA.出力体裁_設定情報DS→AUXIL-AREA.OUTPUT-STYLE-DS
  ''' <summary>
  ''' The header and detail arrays are independent: nothing keeps their lengths in step, and callers
  ''' must handle both Nothing and a zero-length array.
  ''' </summary>
  Private m_EigyoNaiyoShirabeHeaderDs As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiEigyoNaiyoShirabeHeaderData()   '//柔軟: EigyoNaiyoShirabeHeaderDs→AUXIL-AREA.営業内容調ヘッダ情報
  Private m_EigyoNaiyoShirabeMeisaiDs As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiEigyoNaiyoShirabeMeisaiData()   '//柔軟: EigyoNaiyoShirabeMeisaiDs→AUXIL-AREA.営業内容調明細情報
  ''' <summary>
  ''' Nothing until assigned. In VB an equality test against "" is True for Nothing, but reading
  ''' Length on it throws.
  ''' </summary>
  Private m_JimushoName As String                                       '//柔軟: JimushoName→AUXIL-AREA.JIMUSHO-NAME (*事務所情報Wkより設定)
  Private m_GyoshuKbn As String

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

  ''' <summary>営業内容調ヘッダ情報</summary>
  ''' <value>.</value>
  ''' <returns>営業内容調ヘッダ情報/returns>
  ''' <remarks></remarks>
  Public Property EigyoNaiyoShirabeHeaderDs() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiEigyoNaiyoShirabeHeaderData()
    Get
      Return Me.m_EigyoNaiyoShirabeHeaderDs
    End Get
    Set(value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiEigyoNaiyoShirabeHeaderData())
      Me.m_EigyoNaiyoShirabeHeaderDs = value
    End Set
  End Property

  ''' <summary>営業内容調明細情報</summary>
  ''' <value>.</value>
  ''' <returns>営業内容調明細情報/returns>
  ''' <remarks></remarks>
  Public Property EigyoNaiyoShirabeMeisaiDs() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiEigyoNaiyoShirabeMeisaiData()
    Get
      Return Me.m_EigyoNaiyoShirabeMeisaiDs
    End Get
    Set(value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiEigyoNaiyoShirabeMeisaiData())
      Me.m_EigyoNaiyoShirabeMeisaiDs = value
    End Set
  End Property

  ''' <summary>業種区分</summary>
  ''' <value>.</value>
  ''' <returns>業種区分</returns>
  ''' <remarks></remarks>
  Public Property GyoshuKbn() As String
    Get
      Return Me.m_GyoshuKbn
    End Get
    Set(value As String)
      Me.m_GyoshuKbn = value
    End Set
  End Property
End Class
