Option Strict Off
Option Explicit On

Partial Public Class CZaiShZeigakuOutput1Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiShZeigakuOutput1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJokenShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.JokenShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.JokenShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JokenShohizei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.JokenShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'JokenShohizei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.JokenShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJokenGyoshu() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.JokenGyoshuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.JokenGyoshuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JokenGyoshu() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1.JokenGyoshuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'JokenGyoshu' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.JokenGyoshuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJokenAnbunKbn2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.JokenAnbunKbn2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.JokenAnbunKbn2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JokenAnbunKbn2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1.JokenAnbunKbn2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'JokenAnbunKbn2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.JokenAnbunKbn2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJoKenWariai2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.JoKenWariai2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.JoKenWariai2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property JoKenWariai2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1.JoKenWariai2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'JoKenWariai2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.JoKenWariai2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJokenKanniShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.JokenKanniShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.JokenKanniShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JokenKanniShohizei() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.JokenKanniShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'JokenKanniShohizei' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.JokenKanniShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJokenKanniShiireZeigaku() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.JokenKanniShiireZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.JokenKanniShiireZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JokenKanniShiireZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.JokenKanniShiireZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'JokenKanniShiireZeigaku' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.JokenKanniShiireZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJokenHonsokuShiireZeigaku() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.JokenHonsokuShiireZeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.JokenHonsokuShiireZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JokenHonsokuShiireZeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShZeigakuOutput1.JokenHonsokuShiireZeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'JokenHonsokuShiireZeigaku' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.JokenHonsokuShiireZeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoNo1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.SankoNo1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoNo1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SankoNo1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1.SankoNo1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'SankoNo1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoNo1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoShurui1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.SankoShurui1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoShurui1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SankoShurui1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1.SankoShurui1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'SankoShurui1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoShurui1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoTeishutsubi1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.SankoTeishutsubi1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoTeishutsubi1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SankoTeishutsubi1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1.SankoTeishutsubi1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'SankoTeishutsubi1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoTeishutsubi1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoKaishibi1() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.SankoKaishibi1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoKaishibi1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SankoKaishibi1() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1.SankoKaishibi1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'SankoKaishibi1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoKaishibi1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoNo2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.SankoNo2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoNo2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SankoNo2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1.SankoNo2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'SankoNo2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoNo2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoShurui2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.SankoShurui2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoShurui2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SankoShurui2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1.SankoShurui2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'SankoShurui2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoShurui2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoTeishutsubi2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.SankoTeishutsubi2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoTeishutsubi2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SankoTeishutsubi2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1.SankoTeishutsubi2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'SankoTeishutsubi2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoTeishutsubi2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoKaishibi2() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.SankoKaishibi2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoKaishibi2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SankoKaishibi2() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1.SankoKaishibi2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'SankoKaishibi2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoKaishibi2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoNo3() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.SankoNo3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoNo3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SankoNo3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1.SankoNo3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'SankoNo3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoNo3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoShurui3() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.SankoShurui3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoShurui3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SankoShurui3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1.SankoShurui3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'SankoShurui3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoShurui3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoTeishutsubi3() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.SankoTeishutsubi3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoTeishutsubi3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SankoTeishutsubi3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1.SankoTeishutsubi3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'SankoTeishutsubi3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoTeishutsubi3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoKaishibi3() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.SankoKaishibi3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoKaishibi3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SankoKaishibi3() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1.SankoKaishibi3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'SankoKaishibi3' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoKaishibi3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoNo4() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.SankoNo4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoNo4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SankoNo4() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1.SankoNo4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'SankoNo4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoNo4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoShurui4() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.SankoShurui4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoShurui4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SankoShurui4() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1.SankoShurui4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'SankoShurui4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoShurui4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoTeishutsubi4() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.SankoTeishutsubi4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoTeishutsubi4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property SankoTeishutsubi4() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShZeigakuOutput1.SankoTeishutsubi4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShZeigakuOutput1' にある列 'SankoTeishutsubi4' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoTeishutsubi4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSankoKaishibi4() As Object
            Get
                Return Me(Me.tableC_ZaiShZeigakuOutput1.SankoKaishibi4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShZeigakuOutput1.SankoKaishibi4Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
