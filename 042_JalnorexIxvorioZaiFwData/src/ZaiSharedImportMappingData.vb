Partial Public Class ZaiSharedImportMappingData
    ''' <summary>
    ''' InitClass sets this as DataSetName; keep it equal to the XmlRoot name.
    ''' </summary>
    Public Const TypeDataSetId As String = "ZaiSharedImportMappingData"
End Class
