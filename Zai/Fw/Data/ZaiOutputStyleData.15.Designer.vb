Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ZaiOutputStyleData
    Inherits Global.System.Data.DataSet

    Partial Public Class M_ZaiOutputStyleRow
        Inherits Global.System.Data.DataRow

        Public Property NikiHikakuSonnekiKessanShiwakeKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiKessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'NikiHikakuSonnekiKessanShiwakeKbn' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiKessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNikiHikakuSonnekiTanniKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiTanniKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiTanniKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NikiHikakuSonnekiTanniKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiTanniKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'NikiHikakuSonnekiTanniKbn' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiTanniKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNikiHikakuSonnekiZenkiOutput() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiZenkiOutputColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiZenkiOutputColumn.ColumnName) = value
            End Set
        End Property

        Public Property NikiHikakuSonnekiZenkiOutput() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiZenkiOutputColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'NikiHikakuSonnekiZenkiOutput' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiZenkiOutputColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNikiHikakuSonnekiSeizoGenkaKoseihiBunbo() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiSeizoGenkaKoseihiBunboColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiSeizoGenkaKoseihiBunboColumn.ColumnName) = value
            End Set
        End Property

        Public Property NikiHikakuSonnekiSeizoGenkaKoseihiBunbo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiSeizoGenkaKoseihiBunboColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'NikiHikakuSonnekiSeizoGenkaKoseihiBunbo' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.NikiHikakuSonnekiSeizoGenkaKoseihiBunboColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaichoTorihikiNashiProjectOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.DaichoTorihikiNashiProjectOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.DaichoTorihikiNashiProjectOutputKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaichoTorihikiNashiProjectOutputKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.DaichoTorihikiNashiProjectOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'DaichoTorihikiNashiProjectOutputKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.DaichoTorihikiNashiProjectOutputKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaichoDenpyoNumberOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.DaichoDenpyoNumberOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.DaichoDenpyoNumberOutputKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaichoDenpyoNumberOutputKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.DaichoDenpyoNumberOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'DaichoDenpyoNumberOutputKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.DaichoDenpyoNumberOutputKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaichoKamokuCodeOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.DaichoKamokuCodeOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.DaichoKamokuCodeOutputKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaichoKamokuCodeOutputKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.DaichoKamokuCodeOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'DaichoKamokuCodeOutputKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.DaichoKamokuCodeOutputKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaichoShohizeiInfoOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.DaichoShohizeiInfoOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.DaichoShohizeiInfoOutputKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaichoShohizeiInfoOutputKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.DaichoShohizeiInfoOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'DaichoShohizeiInfoOutputKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.DaichoShohizeiInfoOutputKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaichoKazeiKbnOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.DaichoKazeiKbnOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.DaichoKazeiKbnOutputKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaichoKazeiKbnOutputKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.DaichoKazeiKbnOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'DaichoKazeiKbnOutputKbn' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.DaichoKazeiKbnOutputKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaichoKazeiKbnRyakuShikiOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.DaichoKazeiKbnRyakuShikiOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.DaichoKazeiKbnRyakuShikiOutputKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaichoKazeiKbnRyakuShikiOutputKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.DaichoKazeiKbnRyakuShikiOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'DaichoKazeiKbnRyakuShikiOutputKbn' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.DaichoKazeiKbnRyakuShikiOutputKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDaichoJimushoNameOutputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.DaichoJimushoNameOutputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.DaichoJimushoNameOutputKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property DaichoJimushoNameOutputKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.DaichoJimushoNameOutputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'DaichoJimushoNameOutputKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.DaichoJimushoNameOutputKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonNikiHikakuSonnekiZenkiOutput() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.BumonNikiHikakuSonnekiZenkiOutputColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.BumonNikiHikakuSonnekiZenkiOutputColumn.ColumnName) = value
            End Set
        End Property

        Public Property BumonNikiHikakuSonnekiZenkiOutput() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.BumonNikiHikakuSonnekiZenkiOutputColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'BumonNikiHikakuSonnekiZenkiOutput' の値は "& _ 
                            "DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.BumonNikiHikakuSonnekiZenkiOutputColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.BumonNikiHikakuSonnekiSeizoGenkaKoseihiBunboColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.BumonNikiHikakuSonnekiSeizoGenkaKoseihiBunboColumn.ColumnName) = value
            End Set
        End Property

        Public Property BumonNikiHikakuSonnekiSeizoGenkaKoseihiBunbo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.BumonNikiHikakuSonnekiSeizoGenkaKoseihiBunboColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'BumonNikiHikakuSonnekiSeizoGenkaKoseihiBunb"& _ 
                            "o' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.BumonNikiHikakuSonnekiSeizoGenkaKoseihiBunboColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonSankiHikakuSonnekiZenkiOutput() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.BumonSankiHikakuSonnekiZenkiOutputColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.BumonSankiHikakuSonnekiZenkiOutputColumn.ColumnName) = value
            End Set
        End Property

        Public Property BumonSankiHikakuSonnekiZenkiOutput() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.BumonSankiHikakuSonnekiZenkiOutputColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'BumonSankiHikakuSonnekiZenkiOutput' の値は"& _ 
                            " DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.BumonSankiHikakuSonnekiZenkiOutputColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.BumonSankiHikakuSonnekiSeizoGenkaKoseihiBunboColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.BumonSankiHikakuSonnekiSeizoGenkaKoseihiBunboColumn.ColumnName) = value
            End Set
        End Property

        Public Property BumonSankiHikakuSonnekiSeizoGenkaKoseihiBunbo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.BumonSankiHikakuSonnekiSeizoGenkaKoseihiBunboColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'BumonSankiHikakuSonnekiSeizoGenkaKoseihiBu"& _ 
                            "nbo' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.BumonSankiHikakuSonnekiSeizoGenkaKoseihiBunboColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoKingakuFontSizeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.MotoKingakuFontSizeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.MotoKingakuFontSizeKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property MotoKingakuFontSizeKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.MotoKingakuFontSizeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'MotoKingakuFontSizeKbn' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.MotoKingakuFontSizeKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFurikaeKingakuFontSizeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.FurikaeKingakuFontSizeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.FurikaeKingakuFontSizeKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property FurikaeKingakuFontSizeKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.FurikaeKingakuFontSizeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'FurikaeKingakuFontSizeKbn' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.FurikaeKingakuFontSizeKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKessanKoseihiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.HikakuKessanKoseihiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.HikakuKessanKoseihiKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property HikakuKessanKoseihiKbn() As Boolean
            Get
                Try 
                    Return NullReplace.NBool(Me(Me.tableM_ZaiOutputStyle.HikakuKessanKoseihiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'HikakuKessanKoseihiKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.HikakuKessanKoseihiKbnColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHikakuKessanSeizoGenkaKoseihiBunbo() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.HikakuKessanSeizoGenkaKoseihiBunboColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.HikakuKessanSeizoGenkaKoseihiBunboColumn.ColumnName) = value
            End Set
        End Property

        Public Property HikakuKessanSeizoGenkaKoseihiBunbo() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.HikakuKessanSeizoGenkaKoseihiBunboColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'HikakuKessanSeizoGenkaKoseihiBunbo' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.HikakuKessanSeizoGenkaKoseihiBunboColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NRowVersion() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.RowVersionColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        Public Property RowVersion() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableM_ZaiOutputStyle.RowVersionColumn.ColumnName),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'RowVersion' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.RowVersionColumn.ColumnName) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NLastUpdateUserID() As Object
            Get
                Return Me(Me.tableM_ZaiOutputStyle.LastUpdateUserIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property LastUpdateUserID() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableM_ZaiOutputStyle.LastUpdateUserIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiOutputStyle' にある列 'LastUpdateUserID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiOutputStyle.LastUpdateUserIDColumn.ColumnName) = value
            End Set
        End Property

    End Class

End Class
