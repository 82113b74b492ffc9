' Carries the inputs and results of the consumption-tax error check settings: the period division,
' the FROM and TO totalling months, the error list and breakdown sheet data objects, and the flag
' for outputting tax-excluded P&L accounts. Every property is a plain read and write of its own
' field. The holder therefore enforces no rule between the two months or between the two data
' objects.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 消費税エラーチェック設定処理用データ
''' </summary>
<ClassVersionAttribute("1.9.0")>
Public Class ZaiKcShohizeiErrorCheckKikanSetteiHolder
    Inherits DataHolder

#Region "メンバー"

    ''' <summary>
    ''' 期区分
    ''' </summary>
    Private m_Kikbn As ZaiFwConst.KiKbn

    ''' <summary>
    ''' 集計月From
    ''' </summary>
    Private m_FromMonth As Integer

    ''' <summary>
    ''' 集計月To
    ''' </summary>
    Private m_ToMonth As Integer

    ''' <summary>
    ''' 消費税エラーリストに出力するデータ
    ''' </summary>
    Private m_ErrorListData As Zai.Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData

    ''' <summary>
    ''' 消費税内訳票に出力するデータ
    ''' </summary>
    Private m_UchiwakeHyoData As Zai.Sh.Data.ZaiShKeisanOutputResultData

    ''' <summary>
    ''' 税抜損益科目を出力するかどうかの区分
    ''' </summary>
    Private m_ZeigaiPLKamokuOutputKbn As Boolean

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
    Public Property FromMonth() As Integer
        Get
            Return m_FromMonth
        End Get
        Set(ByVal value As Integer)
            ' Stored independently of ToMonth; for example, FromMonth 10 with ToMonth 4 is
            ' accepted here unchanged.
            m_FromMonth = value
        End Set
    End Property

    ''' <summary>
    ''' 集計月To プロパティ
    ''' </summary>
    Public Property ToMonth() As Integer
        Get
            Return m_ToMonth
        End Get
        Set(ByVal value As Integer)
            m_ToMonth = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税エラーリストに出力するデータのプロパティ
    ''' </summary>
    Public Property ErrorListData() As Zai.Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData
        Get
            ' Returns the same object that was set, not a copy, so changes made through it are
            ' visible to every reader of this holder; it is Nothing until set.
            Return m_ErrorListData
        End Get
        Set(ByVal value As Zai.Fw2.Data.CZaiShohizeiErrorListOutputMeisaiData)
            m_ErrorListData = value
        End Set
    End Property

    ''' <summary>
    ''' 消費税内訳票に出力するデータのプロパティ
    ''' </summary>
    Public Property UchiwakeHyoData() As Zai.Sh.Data.ZaiShKeisanOutputResultData
        Get
            ' Like ErrorListData, returns the stored reference itself and is Nothing until set.
            Return m_UchiwakeHyoData
        End Get
        Set(ByVal value As Zai.Sh.Data.ZaiShKeisanOutputResultData)
            m_UchiwakeHyoData = value
        End Set
    End Property

    ''' <summary>
    ''' 税抜損益科目を出力するかどうかの区分のプロパティ
    ''' </summary>
    Public Property ZeigaiPLKamokuOutputKbn() As Boolean
        Get
            ' False by default, so the output flag stays off unless a caller sets it to True.
            Return m_ZeigaiPLKamokuOutputKbn
        End Get
        Set(ByVal value As Boolean)
            m_ZeigaiPLKamokuOutputKbn = value
        End Set
    End Property

#End Region

End Class
