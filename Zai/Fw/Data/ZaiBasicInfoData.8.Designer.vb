Partial Public Class ZaiBasicInfoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiBasicInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUseKeikasochiOutSide() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.UseKeikasochiOutSideColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.UseKeikasochiOutSideColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UseKeikasochiOutSide() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.UseKeikasochiOutSideColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'UseKeikasochiOutSide' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.UseKeikasochiOutSideColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUseKeikasochiKimatsu() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.UseKeikasochiKimatsuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.UseKeikasochiKimatsuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property UseKeikasochiKimatsu() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.UseKeikasochiKimatsuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'UseKeikasochiKimatsu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.UseKeikasochiKimatsuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsMenuZandakaReCalc() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.IsMenuZandakaReCalcColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.IsMenuZandakaReCalcColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsMenuZandakaReCalc() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.IsMenuZandakaReCalcColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'IsMenuZandakaReCalc' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.IsMenuZandakaReCalcColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsImageDisplay() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.IsImageDisplayColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.IsImageDisplayColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsImageDisplay() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.IsImageDisplayColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'IsImageDisplay' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.IsImageDisplayColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller1() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.Filler1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler1() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.Filler1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'Filler1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller2() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.Filler2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler2() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.Filler2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'Filler2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller3() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.Filler3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler3() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.Filler3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'Filler3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller4() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.Filler4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler4() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.Filler4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'Filler4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller5() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.Filler5Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler5() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiBasicInfo.Filler5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'Filler5' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller6() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.Filler6Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler6() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.Filler6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'Filler6' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller7() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.Filler7Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler7() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.Filler7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'Filler7' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler7Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller8() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.Filler8Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler8Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler8() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.Filler8Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'Filler8' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler8Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller9() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.Filler9Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler9Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler9() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.Filler9Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'Filler9' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler9Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller10() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.Filler10Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler10Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler10() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiBasicInfo.Filler10Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'Filler10' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler10Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller11() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.Filler11Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler11Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler11() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.Filler11Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'Filler11' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler11Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller12() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.Filler12Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler12Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler12() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.Filler12Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'Filler12' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler12Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller13() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.Filler13Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler13Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler13() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.Filler13Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'Filler13' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler13Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller14() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.Filler14Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler14Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler14() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.Filler14Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'Filler14' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler14Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NFiller15() As Object
            Get
                Return Me(Me.tableM_ZaiBasicInfo.Filler15Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler15Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Filler15() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiBasicInfo.Filler15Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiBasicInfo' にある列 'Filler15' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiBasicInfo.Filler15Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiwakeInputKaishiTsukiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBasicInfo.ShiwakeInputKaishiTsukiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiwakeInputKaishiTsukiNull()
            Me(Me.tableM_ZaiBasicInfo.ShiwakeInputKaishiTsukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaishuShoriTsukiTokiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBasicInfo.SaishuShoriTsukiTokiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaishuShoriTsukiTokiNull()
            Me(Me.tableM_ZaiBasicInfo.SaishuShoriTsukiTokiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSaishuShoriTsukiYokukiNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBasicInfo.SaishuShoriTsukiYokukiColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSaishuShoriTsukiYokukiNull()
            Me(Me.tableM_ZaiBasicInfo.SaishuShoriTsukiYokukiColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMenzeiShohizeiCalcKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBasicInfo.MenzeiShohizeiCalcKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMenzeiShohizeiCalcKbnNull()
            Me(Me.tableM_ZaiBasicInfo.MenzeiShohizeiCalcKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJigyobunruiHohoKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBasicInfo.JigyobunruiHohoKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJigyobunruiHohoKbnNull()
            Me(Me.tableM_ZaiBasicInfo.JigyobunruiHohoKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShiwakeKazeiCheckLevelKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBasicInfo.ShiwakeKazeiCheckLevelKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShiwakeKazeiCheckLevelKbnNull()
            Me(Me.tableM_ZaiBasicInfo.ShiwakeKazeiCheckLevelKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDirectDebitKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBasicInfo.DirectDebitKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDirectDebitKbnNull()
            Me(Me.tableM_ZaiBasicInfo.DirectDebitKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsShohizeiCalcMethodKbnNull() As Boolean
            Return Me.IsNull(Me.tableM_ZaiBasicInfo.ShohizeiCalcMethodKbnColumn.ColumnName)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetShohizeiCalcMethodKbnNull()
            Me(Me.tableM_ZaiBasicInfo.ShohizeiCalcMethodKbnColumn.ColumnName) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
