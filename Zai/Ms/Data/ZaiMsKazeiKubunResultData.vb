' Holds an array of ZaiFwKazeiKbnData and a ZaiBasicInfoData object as the data part of a
' ResultData result. Both are Nothing until set, and nothing in this class disposes them.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiMsKazeiKubunResultData
    Inherits ResultData

    ''' <summary>
    ''' The array is stored and returned by reference. An unset array reads as Nothing, not as an
    ''' empty array.
    ''' </summary>
    Private m_ZaiFwKazeiKbnData As ZaiFwKazeiKbnData()
    Private _ZaiBasicInfo As ZaiBasicInfoData
    ''' <summary>
    ''' ZaiFwKazeiKbnDataオブジェクトを取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property ZaiFwKazeiKbnData() As ZaiFwKazeiKbnData()
        Get
            Return m_ZaiFwKazeiKbnData
        End Get
        Set(ByVal value As ZaiFwKazeiKbnData())
            m_ZaiFwKazeiKbnData = value
        End Set
    End Property

    ''' <summary>
    ''' ZaiBasicInfo
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>Bug-661対応</remarks>
    Public Property ZaiBasicInfo() As ZaiBasicInfoData
        Get
            Return Me._ZaiBasicInfo
        End Get
        Set(ByVal value As ZaiBasicInfoData)
            Me._ZaiBasicInfo = value
        End Set
    End Property

End Class
