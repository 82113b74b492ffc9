' Carries a ZaiKakuninMarkData object as the data part of a ResultData result. The object is
' created along with the instance and released by Dispose.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 確認マーク作成入力 検索結果データクラス 
''' </summary>
''' <remarks>対応No.693</remarks>
<Framework.Library.Attribute.ClassVersion("1.0.0")> _
Public Class ZaiMsKakuninMarkInputResultData
    Inherits ResultData

    ''' <summary>ZaiKakuninMarkData</summary>
    Private m_ZaiKakuninMarkData As New ZaiKakuninMarkData()

    ''' <summary>
    ''' ZaiKakuninMarkDataオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    Public Property ZaiKakuninMarkData() As ZaiKakuninMarkData
        Get
            Return m_ZaiKakuninMarkData
        End Get
        Set(ByVal value As ZaiKakuninMarkData)
            ' Dispose calls this object's Dispose without checking for Nothing, so storing Nothing
            ' here makes a later Dispose throw.
            m_ZaiKakuninMarkData = value
        End Set
    End Property

    ''' <summary>
    ''' リソースを明示的に破棄する
    ''' </summary>
    Public Overloads Sub Dispose()
        'ZaiKakuninMarkDataの破棄
        Me.m_ZaiKakuninMarkData.Dispose()
    End Sub

End Class
