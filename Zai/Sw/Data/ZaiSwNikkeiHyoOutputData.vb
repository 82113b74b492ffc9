Option Explicit On
Option Strict On

Imports System
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' -----------------------------------------------------------------------------
''' Project	 : 財務インターフェース
''' Class	 : ZaiSwNikkeiHyoOutputData
''' -----------------------------------------------------------------------------
''' <summary>
''' 仕訳帳処理　出力データクラス
''' </summary>
''' <remarks></remarks>
''' <history>
'''     2011/02/05
'''         データクラスバージョン　1.2.0　に変更する
''' </history>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiSwNikkeiHyoOutputData
    Inherits ResultData

#Region "変数宣言"

    ''' <summary>
    ''' 伝票選択コントロール日付
    ''' </summary>
    ''' <remarks></remarks>
    Private m_DenpyoDate As Date

    ''' <summary>
    ''' 現金出納帳作成データ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_NikkeiHyoOutputMeisai As CZaiNikkeihyoOutputMeisaiData

#End Region

#Region "プロパティ"
    ''' <summary>
    ''' 伝票選択コントロール日付のプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    '''    2008/08/17 スタイル確定が実行された時の伝票選択日付データ
    ''' </history>
    Public Property DenpyoDate() As Date
        Set(ByVal Value As Date)
            ' No check is applied, and the value reads as Date.MinValue until a caller sets it.
            m_DenpyoDate = Value
        End Set
        Get
            DenpyoDate = m_DenpyoDate
        End Get
    End Property

    ''' <summary>
    ''' 現金出納帳作成データのプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Public Property NikkeiHyoOutputMeisai() As CZaiNikkeihyoOutputMeisaiData
        Set(ByVal Value As CZaiNikkeihyoOutputMeisaiData)
            ' Dispose releases only the instance held here when it runs. An instance replaced
            ' earlier is not released by this class.
            m_NikkeiHyoOutputMeisai = Value
        End Set
        Get
            NikkeiHyoOutputMeisai = m_NikkeiHyoOutputMeisai
        End Get
    End Property

#End Region

#Region "public Sub Dispose()"
    ''' <summary>
    ''' 破棄する
    ''' </summary>
    ''' <remarks>
    ''' データクラスでメンバーにオブジェクトがあればこちらに追記して下さい
    ''' </remarks>
    Public Sub Dispose()
        ' This dataset is never created by this class, so it must be assigned before Dispose. If
        ' it is Nothing, this line throws NullReferenceException.
        m_NikkeiHyoOutputMeisai.Dispose()
    End Sub
#End Region

End Class
