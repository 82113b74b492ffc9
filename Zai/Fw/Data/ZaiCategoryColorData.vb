Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' One keyword colour of a report category, as ZaiFwColorSettingLogic builds it from a row of
''' M_ZaiColorSetting: Color is an HTML colour text, ExColor the colour as a number (-1 none).
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiCategoryColorData

    Public Sub New(ByVal keyWord As String, ByVal color As String, ByVal exColor As Integer)
        Me.KeyWord = keyWord
        Me.Color = color
        Me.ExColor = exColor
    End Sub

    Public Property KeyWord As String

    Public Property Color As String

    Public Property ExColor As Integer

End Class
