Option Strict Off
Option Explicit On

Partial Public Class VZaiShiwakeJishoMeisaiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_ZaiShiwakeJishoMeisaiRow
        Inherits Global.System.Data.DataRow
        
        Public Property KariInputKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariInputKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariInputKbnName2' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariInputKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariInputKbnName3() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariInputKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariInputKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariInputKbnName3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariInputKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariInputKbnName3' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariInputKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariZeiritsu() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariZeiritsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariZeiritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariZeiritsu' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariZeiritsuName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariZeiritsuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariZeiritsuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariZeiritsuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariZeiritsuName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariZeiritsuReplaceName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariZeiritsuReplaceNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariZeiritsuReplaceNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariZeiritsuReplaceName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariZeiritsuReplaceNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariZeiritsuReplaceName' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariZeiritsuReplaceNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbnName1() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKazeiKbnName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKazeiKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbnName1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKazeiKbnName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariKazeiKbnName1' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKazeiKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariKazeiKbnName2() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKazeiKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKazeiKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKazeiKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariKazeiKbnName2' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnCode() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariSeikyuKbnCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariSeikyuKbnCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariSeikyuKbnCode' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariSeikyuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariSeikyuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariSeikyuKbnName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnName2() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariSeikyuKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariSeikyuKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariSeikyuKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariSeikyuKbnName2' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariSeikyuKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariSeikyuKbnName3() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariSeikyuKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariSeikyuKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KariSeikyuKbnName3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariSeikyuKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariSeikyuKbnName3' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariSeikyuKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKariBumonShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KariBumonShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariBumonShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeJishoMeisai.KariBumonShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KariBumonShiyoKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KariBumonShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuCode() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiKamokuCode' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuCodeChar() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKamokuCodeCharColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuCodeChar() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKamokuCodeCharColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiKamokuCodeChar' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKamokuName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKamokuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKamokuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKamokuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiKamokuName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiKamokuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoShiyoKbn() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiHojoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiHojoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiHojoShiyoKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiHojoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoCode() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiHojoCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiHojoCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiHojoCode' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiHojoCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiHojoName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiHojoNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiHojoName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiHojoNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiHojoName' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiHojoNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonCode() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiBumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiBumonCode() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiBumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiBumonCode' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiBumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiBumonName() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiBumonNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiBumonName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiBumonNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiBumonName' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiBumonNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbnName1() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiInputKbnName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiInputKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiInputKbnName1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiInputKbnName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiInputKbnName1' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiInputKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiInputKbnName2() As Object
            Get
                Return Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiInputKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiInputKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiInputKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiInputKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'V_ZaiShiwakeJishoMeisai' にある列 'KashiInputKbnName2' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableV_ZaiShiwakeJishoMeisai.KashiInputKbnName2Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
