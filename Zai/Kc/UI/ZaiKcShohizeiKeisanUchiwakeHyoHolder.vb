' Carries the values for the consumption-tax calculation breakdown sheet: the period division, the
' FROM and TO totalling months, the tax-excluded P&L output flag, a no-data flag, a modified flag,
' the serial numbers of modified records and the breakdown data object. Every property reads or
' writes only its own field. Nothing here links IsNoData to UchiwakeHyoData or IsModified to
' ModifiedSerialNumber, so each must be set separately.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 消費税計算内訳表処理用データ
''' </summary>
<ClassVersionAttribute("1.9.0")>
Public Class ZaiKcShohizeiKeisanUchiwakeHyoHolder
    Inherits DataHolder

#Region "メンバー"

    ''' <summary>
    ''' 期区分
    ''' </summary>
    Private m_Kikbn As ZaiFwConst.KiKbn

    ''' <summary>
    ''' 集計月From
    ''' </summary>
    Private m_FromCheckMonth As Integer

    ''' <summary>
    ''' 集計月To
    ''' </summary>
    Private m_ToCheckMonth As Integer

    ''' <summary>
    ''' 税抜損益科目を出力するかどうかの区分
    ''' </summary>
    Private m_ZeigaiPLKamokuOutputKbn As Boolean

    ''' <summary>
    ''' 対象データがあるかどうかの区分
    ''' </summary>
    Private m_IsNoData As Boolean

    ''' <summary>
    ''' データ更新されたかどうかは示す変数
    ''' </summary>
    Private m_IsModified As Boolean

    ''' <summary>
    ''' 更新されたレコードの通し番号
    ''' </summary>
    Private m_ModifiedSerialNumber() As Integer

    ''' <summary>
    ''' 消費税内訳票に出力するデータ
    ''' </summary>
    Private m_UchiwakeHyoData As Zai.Sh.Data.ZaiShKeisanOutputResultData

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' 期区分プロパティ
    ''' </summary>
    Public Property Kikbn() As ZaiFwConst.KiKbn
        Get
            Return m_Kikbn
        End Get
        Set(ByVal value As ZaiFwConst.KiKbn)
            m_Kikbn = value
        End Set
    End Property

    ''' <summary>
    ''' 集計月From プロパティ
    ''' </summary>
    Public Property FromCheckMonth() As Integer
        Get
            Return m_FromCheckMonth
        End Get
        Set(ByVal value As Integer)
            ' Stored separately from ToCheckMonth; for example, FromCheckMonth 7 with ToCheckMonth
            ' 2 is kept as given.
            m_FromCheckMonth = value
        End Set
    End Property

    ''' <summary>
    ''' 集計月To プロパティ
    ''' </summary>
    Public Property ToCheckMonth() As Integer
        Get
            Return m_ToCheckMonth
        End Get
        Set(ByVal value As Integer)
            m_ToCheckMonth = value
        End Set
    End Property

    ''' <summary>
    ''' 税抜損益科目を出力するかどうかの区分のプロパティ
    ''' </summary>
    Public Property ZeigaiPLKamokuOutputKbn() As Boolean
        Get
            ' False by default, so the tax-excluded P&L output flag stays off unless it is set to
            ' True.
            Return m_ZeigaiPLKamokuOutputKbn
        End Get
        Set(ByVal value As Boolean)
            m_ZeigaiPLKamokuOutputKbn = value
        End Set
    End Property

    ''' <summary>
    ''' 対象データがあるかどうかの区分のプロパティ
    ''' </summary>
    Public Property IsNoData() As Boolean
        Get
            ' False by default, so IsNoData reads False until some caller sets it to True,
            ' whatever UchiwakeHyoData holds.
            Return m_IsNoData
        End Get
        Set(value As Boolean)
            m_IsNoData = value
        End Set
    End Property

    ''' <summary>
    ''' データ更新されたかどうかは示すプロパティ
    ''' </summary>
    Public Property IsModified() As Boolean
        Get
            ' False until set; the holder itself never changes it.
            Return m_IsModified
        End Get
        Set(ByVal value As Boolean)
            m_IsModified = value
        End Set
    End Property

    ''' <summary>
    ''' 更新されたレコードの通し番号を返すプロパティ
    ''' </summary>
    Public Property ModifiedSerialNumber() As Integer()
        Get
            ' Returns the stored array itself, not a copy, so element edits made through it reach
            ' every reader; it is Nothing until set.
            Return m_ModifiedSerialNumber
        End Get
        Set(ByVal value As Integer())
            m_ModifiedSerialNumber = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税内訳票に出力するデータのプロパティ
    ''' </summary>
    Public Property UchiwakeHyoData() As Zai.Sh.Data.ZaiShKeisanOutputResultData
        Get
            ' Returns the stored reference itself, not a copy; it is Nothing until set.
            Return m_UchiwakeHyoData
        End Get
        Set(ByVal value As Zai.Sh.Data.ZaiShKeisanOutputResultData)
            m_UchiwakeHyoData = value
        End Set
    End Property

#End Region

End Class
