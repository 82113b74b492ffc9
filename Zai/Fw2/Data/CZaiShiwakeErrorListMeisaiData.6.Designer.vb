Option Strict Off
Option Explicit On

Partial Public Class CZaiShiwakeErrorListMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShiwakeErrorListMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Public Property KashiBumonName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiBumonNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiBumonName' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbnName1() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiInputKbnName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiInputKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiInputKbnName1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiInputKbnName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiInputKbnName1' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiInputKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbnName2() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiInputKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiInputKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiInputKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiInputKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiInputKbnName2' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiInputKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbnName3() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiInputKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiInputKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiInputKbnName3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiInputKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiInputKbnName3' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiInputKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsu() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiZeiritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiZeiritsu' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsuName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiZeiritsuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiZeiritsuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiZeiritsuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiZeiritsuName' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbnName1() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKazeiKbnName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKazeiKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbnName1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKazeiKbnName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiKazeiKbnName1' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKazeiKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbnName2() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKazeiKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKazeiKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiKazeiKbnName2' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbnName3() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKazeiKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKazeiKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbnName3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKazeiKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiKazeiKbnName3' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKazeiKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiYukoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKazeiYukoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKazeiYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiYukoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKazeiYukoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiKazeiYukoKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKazeiYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuYukoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSeikyuYukoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSeikyuYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuYukoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSeikyuYukoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiSeikyuYukoKbn' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSeikyuYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnCode() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSeikyuKbnCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbnCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSeikyuKbnCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiSeikyuKbnCode' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSeikyuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSeikyuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiSeikyuKbnName' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnName2() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSeikyuKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSeikyuKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSeikyuKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiSeikyuKbnName2' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSeikyuKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnName3() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSeikyuKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSeikyuKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbnName3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSeikyuKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiSeikyuKbnName3' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiSeikyuKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiJodanInputKazeiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiJodanInputKazeiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiJodanInputKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiJodanInputKazeiKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiJodanInputKazeiKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiJodanInputKazeiKbnName' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiJodanInputKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiGedanZeiritsuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiGedanZeiritsuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiGedanZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiGedanZeiritsuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiGedanZeiritsuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiGedanZeiritsuKbnName' の"& _ 
                            "値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiGedanZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenTitle() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.FusenTitleColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.FusenTitleColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenTitle() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.FusenTitleColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'FusenTitle' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.FusenTitleColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenText() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.FusenTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.FusenTextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenText() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.FusenTextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'FusenText' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.FusenTextColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenColorKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.FusenColorKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.FusenColorKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenColorKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.FusenColorKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'FusenColorKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.FusenColorKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenColorKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.FusenColorKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.FusenColorKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenColorKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.FusenColorKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'FusenColorKbnName' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.FusenColorKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuninMarkName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KakuninMarkNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KakuninMarkNameColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
