' Carries a has-output flag, a style object, a header object and a detail object back on top of
' ResultData. All three objects are created at construction, so a fresh instance returns usable
' references. Each setter replaces the reference it holds, and each getter returns that same
' object.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 決算項目データクラス(KB用)
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiKbKessanKomokuOutputResultData
  Inherits ResultData

  ''' <summary>
  ''' False until a caller assigns it; nothing here sets it.
  ''' </summary>
  Private m_OutputDataFlg As Boolean
  Private m_OutputStyleDs As New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
  ''' <summary>
  ''' Header and detail are single objects here, not arrays as in the other result classes. Because
  ''' they are created with New, they are not Nothing unless a caller assigns Nothing.
  ''' </summary>
  Private m_ZaiKessanKomokuHeaderDs As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKessanKomokuHeaderData
  Private m_ZaiKessanKomokuMeisaiDs As New Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKessanKomokuMeisaiData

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

  ''' <summary>決算項目ヘッダ情報</summary>
  ''' <value>.</value>
  ''' <returns>決算項目ヘッダ情報</returns>
  ''' <remarks></remarks>
  Public Property ZaiKessanKomokuHeaderDs() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKessanKomokuHeaderData
    Get
      Return Me.m_ZaiKessanKomokuHeaderDs
    End Get
    Set(value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKessanKomokuHeaderData)
      Me.m_ZaiKessanKomokuHeaderDs = value
    End Set
  End Property

  ''' <summary>決算項目明細情報</summary>
  ''' <value>.</value>
  ''' <returns>決算項目明細情報</returns>
  ''' <remarks></remarks>
  Public Property ZaiKessanKomokuMeisaiDs() As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKessanKomokuMeisaiData
    Get
      ' Returns the held object itself, so edits made through it change this result directly.
      Return Me.m_ZaiKessanKomokuMeisaiDs
    End Get
    Set(value As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKessanKomokuMeisaiData)
      Me.m_ZaiKessanKomokuMeisaiDs = value
    End Set
  End Property

End Class
