' Stand-in written for this project: namespaces the report parts import (C# `using` needs them to
' exist) but take no type from. Each holds one empty marker type and nothing else.
Namespace GrapeCity.ActiveReports.Data
    Friend NotInheritable Class NamespaceMarker
    End Class
End Namespace

Namespace GrapeCity.ActiveReports.Extensibility.Barcode
    Friend NotInheritable Class NamespaceMarker
    End Class
End Namespace

Namespace GrapeCity.ActiveReports.Document.Drawing
    Friend NotInheritable Class NamespaceMarker
    End Class
End Namespace
