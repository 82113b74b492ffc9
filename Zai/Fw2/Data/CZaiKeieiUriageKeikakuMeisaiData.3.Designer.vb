Option Strict Off
Option Explicit On

Partial Public Class CZaiKeieiUriageKeikakuMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiKeieiUriageKeikakuMeisaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageNen11() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageNen11() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageNen11' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageNen12() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageNen12() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageNen12' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageNen12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageTsuki1() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageTsuki1() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageTsuki1' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageTsuki2() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageTsuki2() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageTsuki2' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageTsuki3() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageTsuki3() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageTsuki3' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageTsuki4() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageTsuki4() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageTsuki4' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageTsuki5() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageTsuki5() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageTsuki5' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageTsuki6() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageTsuki6() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageTsuki6' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageTsuki7() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageTsuki7() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageTsuki7' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageTsuki8() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki8Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageTsuki8() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageTsuki8' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageTsuki9() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki9Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageTsuki9() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageTsuki9' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageTsuki10() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki10Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageTsuki10() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageTsuki10' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageTsuki11() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki11Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageTsuki11() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageTsuki11' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageTsuki12() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki12Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageTsuki12() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'UriageTsuki12' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.UriageTsuki12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukiUriageKingaku1() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukiUriageKingaku1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'TsukiUriageKingaku1' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukiUriageKingaku2() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukiUriageKingaku2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'TsukiUriageKingaku2' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukiUriageKingaku3() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukiUriageKingaku3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'TsukiUriageKingaku3' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukiUriageKingaku4() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukiUriageKingaku4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'TsukiUriageKingaku4' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukiUriageKingaku5() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukiUriageKingaku5() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'TsukiUriageKingaku5' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukiUriageKingaku6() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukiUriageKingaku6() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'TsukiUriageKingaku6' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukiUriageKingaku7() As Object
            Get
                Return Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukiUriageKingaku7() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiKeieiUriageKeikakuMeisai' にある列 'TsukiUriageKingaku7' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKeieiUriageKeikakuMeisai.TsukiUriageKingaku7Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
