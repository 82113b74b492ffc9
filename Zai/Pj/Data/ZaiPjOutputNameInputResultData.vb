Imports Jalnorex.Ixvorio.Framework.Data

'===============================================================================
'   概要           ：   プロジェクト残高の出力の出力名入力処理のうち、
'                   　　Service層とForm層の受渡しに使用するデータクラスです。
'===============================================================================
''' <summary>
''' Both references start as Nothing. The class has no Dispose, so the caller that created the
''' datasets remains responsible for releasing them.
''' </summary>
<Framework.Library.Attribute.ClassVersion("1.7.0")> _
Public Class ZaiPjOutputNameInputResultData
    '-------------------------------------------------------------------------------
    '   インナークラス宣言
    '-------------------------------------------------------------------------------

    '-------------------------------------------------------------------------------
    '   メンバー変数の宣言
    '-------------------------------------------------------------------------------
    Private m_BasicInfoDs As Fw.Data.ZaiBasicInfoData
    Private m_ChohyoNameDs As Fw.Data.ZaiProjectChohyoNameData

    '-------------------------------------------------------------------------------
    '   プロパティの定義
    '-------------------------------------------------------------------------------
    ''' <summary>
    ''' 固定情報を取得または設定します
    ''' </summary>
    Public Property BasicInfoDs() As Fw.Data.ZaiBasicInfoData
        Set(ByVal Value As Fw.Data.ZaiBasicInfoData)
            m_BasicInfoDs = Value
        End Set
        Get
            Return m_BasicInfoDs
        End Get
    End Property


    ''' <summary>
    ''' 帳票名情報を取得または設定します
    ''' </summary>
    Public Property ChohyoNameDs() As Fw.Data.ZaiProjectChohyoNameData
        Set(ByVal Value As Fw.Data.ZaiProjectChohyoNameData)
            m_ChohyoNameDs = Value
        End Set
        Get
            Return m_ChohyoNameDs
        End Get
    End Property

End Class
