Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiShohizeiErrorListOutputMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShohizeiErrorListOutputMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Public Property KariInputKbnName3() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariInputKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariInputKbnName3' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariInputKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariZeiritsu() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariZeiritsu() As Decimal
            Get
                Try
                    Return NullReplace.NDec(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariZeiritsu' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariZeiritsuName() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariZeiritsuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariZeiritsuName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariZeiritsuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariZeiritsuName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbnName1() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKazeiKbnName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKazeiKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbnName1() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKazeiKbnName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariKazeiKbnName1' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKazeiKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbnName2() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKazeiKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbnName2() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKazeiKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariKazeiKbnName2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbnName3() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKazeiKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKazeiKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbnName3() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKazeiKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariKazeiKbnName3' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKazeiKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiYukoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKazeiYukoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKazeiYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiYukoKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKazeiYukoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariKazeiYukoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariKazeiYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuYukoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuYukoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuYukoKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuYukoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariSeikyuYukoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnCode() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuKbnCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnCode() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuKbnCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariSeikyuKbnCode' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariSeikyuKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnName2() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnName2() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariSeikyuKbnName2' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnName3() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnName3() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariSeikyuKbnName3' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariSeikyuKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariJodanInputKazeiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariJodanInputKazeiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariJodanInputKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariJodanInputKazeiKbnName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariJodanInputKazeiKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariJodanInputKazeiKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariJodanInputKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariGedanZeiritsuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariGedanZeiritsuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariGedanZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariGedanZeiritsuKbnName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariGedanZeiritsuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KariGedanZeiritsuKbnName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KariGedanZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuCode() As Integer
            Get
                Try
                    Return NullReplace.NInt(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiKamokuCode' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuName() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiKamokuName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHyojiName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHojoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoShiyoKbn() As Boolean
            Get
                Try
                    Return NullReplace.NBool(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiHojoShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoCode() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoCode() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiHojoCode' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoName() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHojoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHojoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiHojoName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHojoHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoHyojiName() As String
            Get
                Try
                    Return NullReplace.NStr(Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHojoHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShohizeiErrorListOutputMeisai' にある列 'KashiHojoHyojiName' の値は DBNull です。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiShohizeiErrorListOutputMeisai.KashiHojoHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
