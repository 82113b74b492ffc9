Option Strict Off
Option Explicit On

Partial Public Class CZaiShohizeiErrorListOutputMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShohizeiErrorListOutputMeisaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiBumonCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiBumonCode' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonName() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiBumonNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiBumonName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiBumonNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiBumonName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbnName1() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiInputKbnName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiInputKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiInputKbnName1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiInputKbnName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiInputKbnName1' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiInputKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbnName2() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiInputKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiInputKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiInputKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiInputKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiInputKbnName2' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiInputKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbnName3() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiInputKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiInputKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiInputKbnName3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiInputKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiInputKbnName3' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiInputKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsu() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiZeiritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiZeiritsu' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsuName() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiZeiritsuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiZeiritsuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiZeiritsuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiZeiritsuName' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbnName1() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKazeiKbnName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKazeiKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbnName1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKazeiKbnName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiKazeiKbnName1' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKazeiKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbnName2() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKazeiKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKazeiKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiKazeiKbnName2' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbnName3() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKazeiKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKazeiKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbnName3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKazeiKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiKazeiKbnName3' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKazeiKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiYukoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKazeiYukoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKazeiYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiYukoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKazeiYukoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiKazeiYukoKbn' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKazeiYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuYukoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuYukoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuYukoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuYukoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiSeikyuYukoKbn' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnCode() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuKbnCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbnCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuKbnCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiSeikyuKbnCode' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiSeikyuKbnName' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnName2() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiSeikyuKbnName2' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnName3() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbnName3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiSeikyuKbnName3' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiSeikyuKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiJodanInputKazeiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiJodanInputKazeiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiJodanInputKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiJodanInputKazeiKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiJodanInputKazeiKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiJodanInputKazeiKbnName"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiJodanInputKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiGedanZeiritsuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiGedanZeiritsuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiGedanZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiGedanZeiritsuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiGedanZeiritsuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiGedanZeiritsuKbnName"& _ 
                            "' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiGedanZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenTitle() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.FusenTitleColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.FusenTitleColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenTitle() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.FusenTitleColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'FusenTitle' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.FusenTitleColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenText() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.FusenTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.FusenTextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenText() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.FusenTextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'FusenText' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.FusenTextColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenColorKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.FusenColorKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.FusenColorKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
