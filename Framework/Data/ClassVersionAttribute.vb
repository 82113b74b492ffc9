' Attribute that stores a version string and, optionally, an author and remarks, read back through
' read-only properties. It can be put on any target, and Inherited:=False keeps derived types from
' reporting the base type's attribute.
Namespace Jalnorex.Ixvorio.Framework.Library.Attribute

    ''' <summary>
    ''' クラスのバージョンを表す属性
    ''' </summary>
    <AttributeUsage(AttributeTargets.All, Inherited:=False)>
    Public NotInheritable Class ClassVersionAttribute
        Inherits System.Attribute

        ''' <summary>バージョンを指定して作成する</summary>
        ''' <param name="version">バージョン（例 "11.0.0"）</param>
        Public Sub New(ByVal version As String)
            ' With this constructor, Author and Remarks stay Nothing.
            Me.Version = version
        End Sub

        ''' <summary>バージョンと更新者・備考を指定して作成する</summary>
        Public Sub New(ByVal version As String, ByVal author As String, ByVal remarks As String)
            Me.Version = version
            Me.Author = author
            Me.Remarks = remarks
        End Sub

        ''' <summary>バージョン</summary>
        Public ReadOnly Property Version As String
        ''' <summary>更新者</summary>
        Public ReadOnly Property Author As String
        ''' <summary>備考</summary>
        Public ReadOnly Property Remarks As String

    End Class

End Namespace
