Partial Public Class ZaiBasicInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiBasicInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoFuriganaSearchKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.TekiyoFuriganaSearchKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.TekiyoFuriganaSearchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoFuriganaSearchKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.TekiyoFuriganaSearchKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'TekiyoFuriganaSearchKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.TekiyoFuriganaSearchKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiwakeJishoKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ShiwakeJishoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShiwakeJishoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiwakeJishoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.ShiwakeJishoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ShiwakeJishoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShiwakeJishoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanjoGuideSortNumber() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.KanjoGuideSortNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KanjoGuideSortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanjoGuideSortNumber() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.KanjoGuideSortNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'KanjoGuideSortNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KanjoGuideSortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoGuideSortNumber() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.TekiyoGuideSortNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.TekiyoGuideSortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoGuideSortNumber() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.TekiyoGuideSortNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'TekiyoGuideSortNumber' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.TekiyoGuideSortNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKanjoGuideDispKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.KanjoGuideDispKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KanjoGuideDispKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KanjoGuideDispKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.KanjoGuideDispKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'KanjoGuideDispKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KanjoGuideDispKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHojoGuideDispKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.HojoGuideDispKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.HojoGuideDispKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HojoGuideDispKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.HojoGuideDispKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'HojoGuideDispKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.HojoGuideDispKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NBumonGuideDispKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.BumonGuideDispKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.BumonGuideDispKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonGuideDispKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.BumonGuideDispKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'BumonGuideDispKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.BumonGuideDispKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTekiyoGuideDispKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.TekiyoGuideDispKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.TekiyoGuideDispKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TekiyoGuideDispKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.TekiyoGuideDispKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'TekiyoGuideDispKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.TekiyoGuideDispKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizeiGuideDispKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ShohizeiGuideDispKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShohizeiGuideDispKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShohizeiGuideDispKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.ShohizeiGuideDispKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ShohizeiGuideDispKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShohizeiGuideDispKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandakaDispKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ZandakaDispKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZandakaDispKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZandakaDispKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.ZandakaDispKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ZandakaDispKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZandakaDispKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandakaKamokuNaibuID1() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ZandakaKamokuNaibuID1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZandakaKamokuNaibuID1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZandakaKamokuNaibuID1() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.ZandakaKamokuNaibuID1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ZandakaKamokuNaibuID1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZandakaKamokuNaibuID1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandakaKamokuNaibuID2() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ZandakaKamokuNaibuID2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZandakaKamokuNaibuID2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZandakaKamokuNaibuID2() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.ZandakaKamokuNaibuID2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ZandakaKamokuNaibuID2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZandakaKamokuNaibuID2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandakaKamokuNaibuID3() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ZandakaKamokuNaibuID3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZandakaKamokuNaibuID3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZandakaKamokuNaibuID3() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.ZandakaKamokuNaibuID3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ZandakaKamokuNaibuID3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZandakaKamokuNaibuID3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandakaKamokuNaibuID4() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ZandakaKamokuNaibuID4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZandakaKamokuNaibuID4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZandakaKamokuNaibuID4() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.ZandakaKamokuNaibuID4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ZandakaKamokuNaibuID4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZandakaKamokuNaibuID4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZandakaKamokuNaibuID5() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ZandakaKamokuNaibuID5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZandakaKamokuNaibuID5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property ZandakaKamokuNaibuID5() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.ZandakaKamokuNaibuID5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ZandakaKamokuNaibuID5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZandakaKamokuNaibuID5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiwakeInputStyleKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ShiwakeInputStyleKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShiwakeInputStyleKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiwakeInputStyleKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.ShiwakeInputStyleKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ShiwakeInputStyleKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShiwakeInputStyleKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NZeiGakuShiwakeAutoKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ZeiGakuShiwakeAutoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZeiGakuShiwakeAutoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ZeiGakuShiwakeAutoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.ZeiGakuShiwakeAutoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ZeiGakuShiwakeAutoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ZeiGakuShiwakeAutoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTsukijiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.TsukijiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.TsukijiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TsukijiKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.TsukijiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'TsukijiKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.TsukijiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUchiwakeshoShiyoKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.UchiwakeshoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.UchiwakeshoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UchiwakeshoShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.UchiwakeshoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'UchiwakeshoShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.UchiwakeshoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShiharaiChoshoShiyoKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.ShiharaiChoshoShiyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShiharaiChoshoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShiharaiChoshoShiyoKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.ShiharaiChoshoShiyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'ShiharaiChoshoShiyoKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.ShiharaiChoshoShiyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJikkouKbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.JikkouKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.JikkouKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JikkouKbn() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.JikkouKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'JikkouKbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.JikkouKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKeisanKikankbn() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.KeisanKikankbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KeisanKikankbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KeisanKikankbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.KeisanKikankbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'KeisanKikankbn' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.KeisanKikankbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
