' Written for this build: columns of the import list that the receipt import reads and no other piece of this
' set holds (068 frmZaiFtReceiptDataImport.9.vb: the analysed image kind of a list row, found by the row's own
' number). The row number counts up as rows are added; ImageType is the kind of the analysed image (the
' analysis result's ImageType, 0 when it could not be analysed).

Option Strict Off
Option Explicit On

Partial Public Class CZaiSharedImportDataListData

    Partial Public Class C_ZaiSharedImportDataListDataTable

        Private columnC_ZaiSharedImportDataListID As Global.System.Data.DataColumn
        Private columnImageType As Global.System.Data.DataColumn

        ''' <summary>The own Sub New ends with EndInit: the columns the own InitClass lacks are added here, after its columns.</summary>
        Public Overrides Sub EndInit()
            If Me.Columns("C_ZaiSharedImportDataListID") Is Nothing Then
                Me.columnC_ZaiSharedImportDataListID = New Global.System.Data.DataColumn("C_ZaiSharedImportDataListID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element) With {.AutoIncrement = True, .AutoIncrementSeed = 1}
                MyBase.Columns.Add(Me.columnC_ZaiSharedImportDataListID)
                Me.columnImageType = New Global.System.Data.DataColumn("ImageType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnImageType)
            End If
            MyBase.EndInit()
        End Sub

        ''' <summary>The list row with the given number (Nothing when none has it).</summary>
        Public Function GetRowByC_ZaiSharedImportDataListID(ByVal id As Integer) As C_ZaiSharedImportDataListRow
            Return Me.FirstOrDefault(Function(r) r.C_ZaiSharedImportDataListID = id)
        End Function

    End Class

    Partial Public Class C_ZaiSharedImportDataListRow

        Public ReadOnly Property C_ZaiSharedImportDataListID() As Integer
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me("C_ZaiSharedImportDataListID"))
            End Get
        End Property

        Public Property ImageType() As Integer
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me("ImageType"))
            End Get
            Set(value As Integer)
                Me("ImageType") = value
            End Set
        End Property

    End Class

End Class
