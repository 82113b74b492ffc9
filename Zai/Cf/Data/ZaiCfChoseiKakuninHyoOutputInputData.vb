' Input settings for the adjustment category table output: the amount unit and which of two report
' forms to produce, both kept as plain integers with no range check.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 調整区分表・調整科目情報(内訳)の入力用
''' </summary>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiCfChoseiKakuninHyoOutputInputData
    Inherits ResultData
    ''' <summary>単位(0:円、1:千円 ※ここはZaiCfConstの単位と同様で)</summary>
    Private m_Tanni As Integer
    ''' <summary>出力帳票選択(0:調整確認表、1:調整入力表 ※ZaiCfConstの調整帳票フラグと同様)</summary>
    Private m_ShutuChohyo As Integer

    ''' <summary>単位(0:円、1:千円 ※ここはZaiCfConstの単位と同様で)</summary>
    Public Property Tanni() As Integer
        Set(ByVal Value As Integer)
            ' ZaiCfConst.Kingakuflg.SenYenflg converts to 1 because that enum counts from 0, so it
            ' lines up with this field; any other integer is stored as is.
            m_Tanni = Value
        End Set
        Get
            Return m_Tanni
        End Get
    End Property

    ''' <summary>出力帳票選択(0:調整確認表、1:調整入力表 ※ZaiCfConstの調整帳票フラグと同様)</summary>
    Public Property ShutuChohyo() As Integer
        Set(ByVal Value As Integer)
            ' ZaiCfConst.ShuturyokuChohyo.ChoseiNyuryokuHyo converts to 1 here; out-of-range
            ' values pass through unchecked.
            m_ShutuChohyo = Value
        End Set
        Get
            Return m_ShutuChohyo
        End Get
    End Property
End Class
