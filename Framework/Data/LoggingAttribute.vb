Namespace Jalnorex.Ixvorio.Framework.Library.Attribute

    ''' <summary>
    ''' 呼び出しをログに残すクラスの印
    ''' </summary>
    <AttributeUsage(AttributeTargets.Class Or AttributeTargets.Method, Inherited:=True)>
    Public NotInheritable Class LoggingAttribute
        Inherits System.Attribute

    End Class

End Namespace
