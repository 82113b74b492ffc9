Partial Public Class CZaiKeieiUriageKeikakuMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiKeieiUriageKeikakuMeisaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageEra1() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageEra1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageEra1' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageEra2() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageEra2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageEra2' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageEra3() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageEra3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageEra3' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageEra4() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageEra4() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageEra4' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageEra5() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageEra5() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageEra5' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageEra6() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageEra6() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageEra6' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageEra7() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageEra7() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageEra7' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageEra8() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageEra8() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageEra8' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageEra9() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageEra9() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageEra9' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageEra10() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageEra10() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageEra10' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageEra11() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageEra11() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageEra11' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageEra12() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageEra12() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageEra12' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageEra12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageNen1() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageNen1() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageNen1' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageNen2() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageNen2() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageNen2' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageNen3() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageNen3() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageNen3' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageNen4() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageNen4() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageNen4' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageNen5() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageNen5() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageNen5' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageNen6() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageNen6() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageNen6' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageNen7() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageNen7() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageNen7' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageNen8() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageNen8() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageNen8' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageNen9() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageNen9() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageNen9' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageNen10() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageNen10() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageNen10' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen10Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
