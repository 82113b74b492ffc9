Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library


Imports Dao = Jalnorex.Ixvorio.Zai.Bm.DataAccess
Imports Ent = Jalnorex.Ixvorio.Zai.Bm.Data

Imports Jalnorex.Ixvorio.Zai.Bm.Data.BmGyosekiHyokaOutput ' 20100813 追加 部用
Imports Jalnorex.Ixvorio.Zai.Bm.Data.BmGyosekiHyokaKeisanHoshiki
Imports Jalnorex.Ixvorio.Zai.Bm.Data.BmBumonGyosekiHyokaAlloc

Imports GA = Jalnorex.Ixvorio.Zai.Gt.BusinessLogic.ZaiGtSystemConstLogic
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess ' 20100813 追加 部用

''' <summary>
''' ZaiBmGyosekiHyokaOutputCreateLogic に関する概要の説明です。
''' </summary>
Partial Public Class ZaiBmGyosekiHyokaOutputCreateLogic
    Inherits BusinessLogicBase

#Region "定数"
    ''' <summary>
    ''' 帳票番号
    ''' </summary>
    Private Const ChohyoNumber As Integer = 14
#End Region

#Region "変数"

    'USER ADD START 2010/08/16
#Region "クラス変数"
    ''' <summary>
    ''' 決算時の処理かどうか
    ''' </summary>
    Private kessanFlg As Boolean

    ''' <summary>
    ''' 共通費合計科目内部ID
    ''' </summary>
    Private kyoutuuhiGokeiKamokuNaibuID As New ArrayList()

    ''' <summary>
    ''' 業績合計科目内部ID
    ''' </summary>
    Private gyousekiGokeiKamokuNaibuID As New ArrayList()

    '20100813 部品対応 ---------ST
    ''' <summary>
    ''' 集計先データ
    ''' </summary>
    Private shukesakiArrayList() As ArrayList = New ArrayList() {}
    '20100813 部品対応 ---------ED
    ''' <summary>
    ''' 科目コード
    ''' </summary>
    Private kamokuCode As String
    ''' <summary>
    ''' 科目コードが初回当たった際のフラグ
    ''' </summary>
    Private kamokuFirstFlag As Boolean
    ''' <summary>
    ''' 科目名
    ''' </summary>
    Private kamokuName As String

    '20100813 部品対応 ---------ST
    ''' <summary>
    ''' 部門内部ID
    ''' </summary>
    Private m_bumonNaibuID As New ArrayList
    '20100813 部品対応 ---------ED

    'USER ADD END 2010/08/16

#End Region

#End Region


End Class
