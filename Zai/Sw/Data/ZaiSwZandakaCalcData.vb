''' <summary>
''' ZaiSwZandakaCalcData
''' </summary>
<Framework.Library.Attribute.ClassVersionAttribute("1.0.0")> _
Public Class ZaiSwZandakaCalcData
    Inherits Framework.Data.ResultData

    ''' <summary>課税区分別税額集計消費税入力情報</summary>
    Private m_ZeigakuShiwakeBunriData As Zai.Fw2.Data.ZaiFw2ZeigakuShiwakeBunriInputData
    ''' <summary>変換前単位情報行</summary>
    Private m_TannitsuBeforeDataRow As Zai.Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
    ''' <summary>変換後単位情報行</summary>
    Private m_TannitsuAfterDataRow As Zai.Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow

    ''' <summary>課税区分別税額集計消費税入力情報を取得または設定します。</summary>
    Public Property ZeigakuShiwakeBunriData() As Zai.Fw2.Data.ZaiFw2ZeigakuShiwakeBunriInputData
        Get
            ' Returns the stored field as is; it stays Nothing until the setter has been called,
            ' so callers should check it before use.
            Return Me.m_ZeigakuShiwakeBunriData
        End Get
        Set(ByVal value As Zai.Fw2.Data.ZaiFw2ZeigakuShiwakeBunriInputData)
            ' Stores the value without validation; Nothing is accepted and replaces whatever was
            ' held before.
            Me.m_ZeigakuShiwakeBunriData = value
        End Set
    End Property

    ''' <summary>変換前単位情報行を取得または設定します。</summary>
    Public Property TannitsuBeforeDataRow() As Zai.Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Get
            ' Returns the pre-conversion unit row held by this result, or Nothing when none has
            ' been assigned.
            Return Me.m_TannitsuBeforeDataRow
        End Get
        Set(ByVal value As Zai.Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)
            ' Assigns the row with no check against TannitsuAfterDataRow; the two rows are set
            ' independently and nothing here requires both.
            Me.m_TannitsuBeforeDataRow = value
        End Set
    End Property

    ''' <summary>変換後単位情報行を取得または設定します。</summary>
    Public Property TannitsuAfterDataRow() As Zai.Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Get
            ' Returns the post-conversion unit row, or Nothing until it is set.
            Return Me.m_TannitsuAfterDataRow
        End Get
        Set(ByVal value As Zai.Fw.Data.CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)
            ' Stores the row as given, and Nothing is allowed.
            Me.m_TannitsuAfterDataRow = value
        End Set
    End Property


End Class
