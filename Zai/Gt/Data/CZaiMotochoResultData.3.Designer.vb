Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiMotochoResultData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiMotochoResultRow
        Inherits Global.System.Data.DataRow
        
        Public Property AiteKamokuCodeChar() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.AiteKamokuCodeCharColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'AiteKamokuCodeChar' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteKamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsMenzei() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.IsMenzeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.IsMenzeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsMenzei() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiMotochoResult.IsMenzeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'IsMenzei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.IsMenzeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiInvoceAddName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiInvoceAddNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiInvoceAddNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiInvoceAddName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.JiInvoceAddNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiInvoceAddName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiInvoceAddNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiKazeiKbnName2() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiKazeiKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JiKazeiKbnName2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.JiKazeiKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiKazeiKbnName2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteInputKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.AiteInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteInputKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.AiteInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'AiteInputKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteInputKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.AiteInputKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteInputKbnName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.AiteInputKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'AiteInputKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteInputKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.AiteZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteZeiritsuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.AiteZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'AiteZeiritsuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteZeiritsuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.AiteZeiritsuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteZeiritsuKbnName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.AiteZeiritsuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'AiteZeiritsuKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteKazeiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.AiteKazeiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteKazeiKbn() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoResult.AiteKazeiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'AiteKazeiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteKazeiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteKazeiKbnName2() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.AiteKazeiKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteKazeiKbnName2() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.AiteKazeiKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'AiteKazeiKbnName2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteSeikyuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.AiteSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteSeikyuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.AiteSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'AiteSeikyuKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteSeikyuKbnCode() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.AiteSeikyuKbnCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteSeikyuKbnCode() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiMotochoResult.AiteSeikyuKbnCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'AiteSeikyuKbnCode' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteSeikyuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.AiteSeikyuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteSeikyuKbnName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.AiteSeikyuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'AiteSeikyuKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiBumonShiyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiBumonShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiBumonShiyoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiMotochoResult.JiBumonShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiBumonShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiProjectShiyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.JiProjectShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiProjectShiyoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiMotochoResult.JiProjectShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'JiProjectShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.JiProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteBumonShiyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.AiteBumonShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteBumonShiyoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiMotochoResult.AiteBumonShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'AiteBumonShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NAiteProjectShiyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.AiteProjectShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property AiteProjectShiyoKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiMotochoResult.AiteProjectShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'AiteProjectShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.AiteProjectShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuninMarkName() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.KakuninMarkNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.KakuninMarkNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuninMarkName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiMotochoResult.KakuninMarkNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'KakuninMarkName' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.KakuninMarkNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsOutsideData() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.IsOutsideDataColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.IsOutsideDataColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsOutsideData() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiMotochoResult.IsOutsideDataColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'IsOutsideData' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.IsOutsideDataColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsFilterEdit() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.IsFilterEditColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.IsFilterEditColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsFilterEdit() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableC_ZaiMotochoResult.IsFilterEditColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'IsFilterEdit' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.IsFilterEditColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOutsideKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiMotochoResult.OutsideKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.OutsideKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property OutsideKingaku() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiMotochoResult.OutsideKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiMotochoResult' にある列 'OutsideKingaku' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiMotochoResult.OutsideKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJimushoIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoResult.JimushoIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJimushoIDNull()
            Me(Me.tableC_ZaiMotochoResult.JimushoIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoResult.NaibuIDColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNaibuIDNull()
            Me(Me.tableC_ZaiMotochoResult.NaibuIDColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSerialNumberNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoResult.SerialNumberColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSerialNumberNull()
            Me(Me.tableC_ZaiMotochoResult.SerialNumberColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKessanKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiMotochoResult.KessanKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKessanKbnNull()
            Me(Me.tableC_ZaiMotochoResult.KessanKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
