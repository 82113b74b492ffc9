Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiBumonRengetsuOutputHeaderData
    Inherits DataSet
    
    Partial Public Class C_ZaiBumonRengetsuOutputHeaderRow
        Inherits DataRow
        
        Public Property Nen4() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Nen4' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki4() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki4Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Tsuki4' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era5() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Era5' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen5() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Nen5' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki5() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki5Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Tsuki5' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era6() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Era6' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen6() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Nen6' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki6() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki6() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki6Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Tsuki6' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era7() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Era7' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen7() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Nen7' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki7() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki7() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki7Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Tsuki7' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era8() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Era8' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen8() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Nen8' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki8() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki8() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki8Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Tsuki8' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era9() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Era9' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen9() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Nen9' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki9() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki9() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki9Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Tsuki9' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era10() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Era10' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen10() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Nen10' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki10() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki10() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki10Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Tsuki10' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Era11() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Era11' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNen11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Nen11() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Nen11' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Nen11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsuki11() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Tsuki11() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki11Column.ColumnName))
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'C_ZaiBumonRengetsuOutputHeader' にある列 'Tsuki11' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Tsuki11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NEra12() As Object
            Get
                Return Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonRengetsuOutputHeader.Era12Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
