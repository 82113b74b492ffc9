' Holds the result of producing the adjustment account output: a has-data flag, output style
' settings and one data object. Unlike the other result classes here, both object fields are
' created at declaration. Their getters therefore return an empty instance rather than Nothing
' until they are replaced.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' [CON]調整科目_出力の結果格納データクラスです。
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiCfChoseiKamokuOutputResultData
    Inherits ResultData

    'フラグ
    Private Flg As Boolean

    ''' <summary>スタイル情報格納クラスを保持します。</summary>
    Private StyleDs As New Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData

    ''' <summary>調整科目_出力時に使用するデータを保持します。</summary>
    Private OutputDs As New CZaiCfChoseiKamokuOutputData


    ''' <summary>
    ''' データの有無フラグを設定・取得します。
    ''' </summary>
    Public Property OutputDataFlg() As Boolean
        Set(ByVal Value As Boolean)
            ' Flg has no initializer or constructor, so it starts at the Boolean default of False.
            Flg = Value
        End Set
        Get
            Return Flg
        End Get
    End Property


    ''' <summary>
    ''' Exel出力設定を設定・取得します。
    ''' </summary>
    ''' <value>財務_出力_スタイル情報に格納される内容</value>
    Public Property OutputStyleDs() As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData
        Set(ByVal Value As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiOutputStyleData)
            ' Replacing the style object drops the instance created at declaration; passing
            ' Nothing makes the getter return Nothing afterwards.
            StyleDs = Value
        End Set
        Get
            Return StyleDs
        End Get
    End Property


    ''' <summary>
    ''' 調整科目_出力時に使用するデータを設定・取得します。
    ''' </summary>
    ''' <value>調整科目_出力時に使用するデータ</value>
    Public Property ChoseiKamokuOutputDs() As CZaiCfChoseiKamokuOutputData
        Set(ByVal Value As CZaiCfChoseiKamokuOutputData)
            OutputDs = Value
        End Set
        Get
            Return OutputDs
        End Get
    End Property

End Class
