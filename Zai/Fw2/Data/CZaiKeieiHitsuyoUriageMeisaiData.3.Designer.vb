Partial Public Class CZaiKeieiHitsuyoUriageMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiKeieiHitsuyoUriageMeisaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageEra3() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageEra3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageEra3' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageEra4() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageEra4() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageEra4' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageEra5() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageEra5() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageEra5' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageEra6() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageEra6() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageEra6' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageEra7() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageEra7() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageEra7' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageEra8() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageEra8() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageEra8' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageEra9() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageEra9() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageEra9' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageEra10() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageEra10() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageEra10' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageEra11() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageEra11() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageEra11' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageEra12() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageEra12() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageEra12' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageEra12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageNen1() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageNen1() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageNen1' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageNen2() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageNen2() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageNen2' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageNen3() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageNen3() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageNen3' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageNen4() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageNen4() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageNen4' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageNen5() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageNen5() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageNen5' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageNen6() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageNen6() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageNen6' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageNen7() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageNen7() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageNen7' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageNen8() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageNen8() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageNen8' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageNen9() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageNen9() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageNen9' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageNen10() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageNen10() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageNen10' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRiekiUriageNen11() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property RiekiUriageNen11() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiHitsuyoUriageMeisai' にある列 'RiekiUriageNen11' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiHitsuyoUriageMeisai.RiekiUriageNen11Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
