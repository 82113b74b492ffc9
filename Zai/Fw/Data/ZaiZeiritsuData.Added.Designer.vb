'------------------------------------------------------------------------------
' Typed DataSet ZaiZeiritsuData: the member the own Designer lacks, which only the ledger screen reads (083 frmZaiSwMotochoInput.6.vb).
'------------------------------------------------------------------------------

Option Strict Off
Option Explicit On

Partial Public Class ZaiZeiritsuData
    
    Partial Public Class M_ZaiZeiritsuRow
        
        ''' <summary>
        ''' The rate as the ledger screen matches it with its lines' (C_ZaiMotochoResult's ShohizeiritsuNaibuID, their
        ''' JiZeiritsuKbn): the rates carry no number of their own (neither this DataSet nor ZaiZeiritsuDac's SQL has one),
        ''' so this reads the row's ZeiritsuKbn.
        ''' </summary>
        Public ReadOnly Property ShohizeiritsuNaibuID() As Integer
            Get
                Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiZeiritsu.ZeiritsuKbnColumn.ColumnName))
            End Get
        End Property
    End Class
End Class
