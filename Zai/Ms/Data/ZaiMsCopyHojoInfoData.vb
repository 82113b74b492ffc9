' Holds the source ZaiHojoKamokuData for a copy as a ResultData, with a lookup by type name and a
' Dispose that releases it.
Option Strict On
Option Explicit On

Imports System.Data

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.FW
Imports Jalnorex.Ixvorio.Zai.FW.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.0.0")>
Public Class ZaiMsCopyHojoInfoData
    Inherits ResultData

    Public Sub New()
    End Sub
    ''' <summary>
    ''' 補助科目コピー元データセットハンドル
    ''' </summary>
    Private m_HojoKamokuDs As ZaiHojoKamokuData = New ZaiHojoKamokuData( )


    ''' <summary>
    ''' 補助科目コピー元データセットを取得または設定する
    ''' </summary>
    Public Property HojoKamokuDs() As ZaiHojoKamokuData
        Get
            Return m_HojoKamokuDs
        End Get
        Set(Value As ZaiHojoKamokuData)
            m_HojoKamokuDs = Value
        End Set
    End Property

    ''' <summary>
    ''' 対象データセットを戻す
    ''' </summary>
    ''' <param name="TypeDataSetId">テーブル等の識別ID</param>
    ''' <returns>データテーブル等への参照</returns>
    Public Function FindDataset(ByVal TypeDataSetId As String) As DataSet
        ' Only the exact text "ZaiHojoKamokuData" matches; any other id, including Nothing, skips
        ' the Case and reaches Return Nothing, so callers must check the result for Nothing.
        Select Case TypeDataSetId
        Case "ZaiHojoKamokuData"
            ' Under Option Strict this return compiles only because ZaiHojoKamokuData widens to
            ' DataSet; the caller gets the same object the property holds.
            Return Me.m_HojoKamokuDs
        End Select
        Return Nothing
    End Function


    Public Sub Dispose()
        m_HojoKamokuDs.Dispose( )
    End Sub

End Class
