Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Xml.Serialization
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 消費税エラーリストの結果データを保持します
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiShShohizeiErrorListResultData
    Inherits ResultData

    ''' <summary>
    ''' 区分名称情報を保持します
    ''' </summary>
    Private m_KbnNameInfo As New ZaiKbnNameInfoData

    ''' <summary>
    ''' 区分名称情報を取得します
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property KbnNameInfo() As ZaiKbnNameInfoData
        Get
            Return m_KbnNameInfo
        End Get
        Set(ByVal value As ZaiKbnNameInfoData)
            m_KbnNameInfo = value
        End Set
    End Property

    ''' <summary>
    ''' 開放処理を行います
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Public Sub Dispose()
        ' The held dataset is released without a Nothing check, so KbnNameInfo must not be set
        ' to Nothing before this runs; an instance assigned from outside is released here as
        ' well.
        Me.m_KbnNameInfo.Dispose()
    End Sub

End Class
