Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 財務会計定数クラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.1")> _
Public Class ZaiKaConst

    ''' <summary>
    ''' 科目行
    ''' </summary>
    ''' <remarks>科目属性テーブルStatusCale＝0の行のこと</remarks>
    Public Const KamokuGyo As String = "0"

    ''' <summary>
    ''' 小計行
    ''' </summary>
    ''' <remarks>科目属性テーブルStatusCale=2の行のこと</remarks>
    Public Const GokeiGyo As String = "2"

    ''' <summary>
    ''' 調書コード
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum ChohyoNumber As Integer
        ''' <summary>汎用</summary>
        Hanyo = 1
        ''' <summary>
        ''' These members are fixed report codes, not positions. 2 to 12 are unused here, and
        ''' the result classes hold the code as a plain Integer. Renumbering a member changes
        ''' the value that code is compared against, so keep existing numbers when adding
        ''' members.
        ''' </summary>
        KeieiBunsekiPLForm = 13
    End Enum

    ''' <summary>
    ''' 表区分
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum HyoKbn As Integer
        ''' <summary>損益計算書</summary>
        SonnekiKeisansho = 1
        ''' <summary>製造原価報告書</summary>
        SeizoGenkaHokokusho = 2
    End Enum

    ''' <summary>
    ''' 科目体系ID（財務会計）
    ''' </summary>
    ''' <remarks>科目体系ID(Cale_M.KmkTaikei_ID)での科目体系を定義</remarks>
    Public Enum KamokutaikeiID As Integer
        ''' <summary>一般法人</summary>
        IppanHojin = 0
        ''' <summary>一般個人</summary>
        IppanKojin = 1
        ''' <summary>医業法人</summary>
        IgyoHojin = 2
        ''' <summary>医業個人</summary>
        IgyoKojin = 3
        ''' <summary>建設業</summary>
        Kensetsugyo = 4
    End Enum

    ''' <summary>
    ''' Executeクラス引数（予算管理項目）
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum YosanKanriKbn As Integer

        ''' <summary>実行予算　損益計算書</summary>
        SonnekiKeisansho = 0


        ''' <summary>実行予算　製造原価報告書</summary>
        SeizoGenkaHokokusho = 1

    End Enum

End Class
