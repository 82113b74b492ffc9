Partial Public Class CZaiShiwakeSearchKekkaInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShiwakeSearchKekkaInfoRow
        Inherits Global.System.Data.DataRow
        
        Public Property KashiZeiritsu() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiZeiritsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiZeiritsu' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiZeiritsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiZeiritsuName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiZeiritsuNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiZeiritsuName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiZeiritsuNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiZeiritsuName' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiZeiritsuNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbnName1() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKazeiKbnName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKazeiKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbnName1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKazeiKbnName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiKazeiKbnName1' の値は D"& _ 
                            "BNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKazeiKbnName1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbnName2() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKazeiKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKazeiKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiKazeiKbnName2' の値は D"& _ 
                            "BNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKazeiKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiKbnName3() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKazeiKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKazeiKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiKbnName3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKazeiKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiKazeiKbnName3' の値は D"& _ 
                            "BNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKazeiKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiKazeiYukoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKazeiYukoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKazeiYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiKazeiYukoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKazeiYukoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiKazeiYukoKbn' の値は DBN"& _ 
                            "ull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiKazeiYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuYukoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuYukoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuYukoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuYukoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiSeikyuYukoKbn' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuYukoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnCode() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuKbnCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbnCode() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuKbnCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiSeikyuKbnCode' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuKbnCodeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiSeikyuKbnName' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnName2() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuKbnName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbnName2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuKbnName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiSeikyuKbnName2' の値は D"& _ 
                            "BNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuKbnName2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiSeikyuKbnName3() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuKbnName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiSeikyuKbnName3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuKbnName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiSeikyuKbnName3' の値は D"& _ 
                            "BNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiSeikyuKbnName3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiJodanInputKazeiKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiJodanInputKazeiKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiJodanInputKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiJodanInputKazeiKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiJodanInputKazeiKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiJodanInputKazeiKbnName' "& _ 
                            "の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiJodanInputKazeiKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKashiGedanZeiritsuKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiGedanZeiritsuKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiGedanZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashiGedanZeiritsuKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiGedanZeiritsuKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KashiGedanZeiritsuKbnName' の"& _ 
                            "値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KashiGedanZeiritsuKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenTitle() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.FusenTitleColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.FusenTitleColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenTitle() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.FusenTitleColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'FusenTitle' の値は DBNull "& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.FusenTitleColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenText() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.FusenTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.FusenTextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenText() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.FusenTextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'FusenText' の値は DBNull "& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.FusenTextColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenColorKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.FusenColorKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.FusenColorKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenColorKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.FusenColorKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'FusenColorKbn' の値は DBNul"& _ 
                            "l です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.FusenColorKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFusenColorKbnName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.FusenColorKbnNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.FusenColorKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property FusenColorKbnName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.FusenColorKbnNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'FusenColorKbnName' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.FusenColorKbnNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKakuninMarkName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KakuninMarkNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KakuninMarkNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KakuninMarkName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KakuninMarkNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'KakuninMarkName' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.KakuninMarkNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiTorihikiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.ShohizeiTorihikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.ShohizeiTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiTorihikiKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.ShohizeiTorihikiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'ShohizeiTorihikiKbn' の値は "& _ 
                            "DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.ShohizeiTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.ShohizeiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.ShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.ShohizeiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'ShohizeiKingaku' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.ShohizeiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeikomiKingaku() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.ZeikomiKingakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.ZeikomiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeikomiKingaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.ZeikomiKingakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeSearchKekkaInfo' にある列 'ZeikomiKingaku' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.ZeikomiKingakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NActionKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.ActionKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeSearchKekkaInfo.ActionKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
