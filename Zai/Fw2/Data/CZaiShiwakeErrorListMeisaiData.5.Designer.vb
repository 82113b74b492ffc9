Option Strict Off
Option Explicit On

Partial Public Class CZaiShiwakeErrorListMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShiwakeErrorListMeisaiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariZeiritsu() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariZeiritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariZeiritsu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariZeiritsuName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariZeiritsuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariZeiritsuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariZeiritsuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariZeiritsuName' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbnName1() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKazeiKbnName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKazeiKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbnName1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKazeiKbnName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariKazeiKbnName1' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKazeiKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbnName2() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKazeiKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKazeiKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariKazeiKbnName2' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbnName3() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKazeiKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKazeiKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbnName3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKazeiKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariKazeiKbnName3' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKazeiKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiYukoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKazeiYukoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKazeiYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiYukoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKazeiYukoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariKazeiYukoKbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariKazeiYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuYukoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSeikyuYukoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSeikyuYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuYukoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSeikyuYukoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariSeikyuYukoKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSeikyuYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnCode() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSeikyuKbnCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSeikyuKbnCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariSeikyuKbnCode' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSeikyuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSeikyuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariSeikyuKbnName' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnName2() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSeikyuKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSeikyuKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSeikyuKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariSeikyuKbnName2' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSeikyuKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnName3() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSeikyuKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSeikyuKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnName3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSeikyuKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariSeikyuKbnName3' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariSeikyuKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariJodanInputKazeiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariJodanInputKazeiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariJodanInputKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariJodanInputKazeiKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariJodanInputKazeiKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariJodanInputKazeiKbnName'"& _ 
                            " の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariJodanInputKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariGedanZeiritsuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariGedanZeiritsuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariGedanZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariGedanZeiritsuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariGedanZeiritsuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KariGedanZeiritsuKbnName' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KariGedanZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiKamokuCode' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiKamokuName' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHyojiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiHyojiName' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiHojoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiHojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiHojoShiyoKbn' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiHojoCode' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiHojoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiHojoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiHojoName' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiHojoHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoHyojiName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiHojoHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiHojoHyojiName' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiBumonCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeErrorListMeisai' にある列 'KashiBumonCode' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiBumonNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeErrorListMeisai.KashiBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
