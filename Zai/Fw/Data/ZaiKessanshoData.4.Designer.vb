Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

Partial Public Class ZaiKessanshoData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiKessanshoRow
        Inherits Global.System.Data.DataRow
        
        '株主資本等変動計算書タイトル
        Public Property KabunushiShihontoHendoKeisanshoTitle() As String
            Get
                Try
                    Return NStr(Me(Me.tableM_ZaiKessansho.KabunushiShihontoHendoKeisanshoTitleColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KabunushiShihontoHendoKeisanshoTitle' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KabunushiShihontoHendoKeisanshoTitleColumn.ColumnName) = value
            End Set
        End Property
        
        '株主資本印字解除区分
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKabunushiShihonInyoKaijoKbn() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KabunushiShihonInyoKaijoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KabunushiShihonInyoKaijoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '株主資本印字解除区分
        Public Property KabunushiShihonInyoKaijoKbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableM_ZaiKessansho.KabunushiShihonInyoKaijoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KabunushiShihonInyoKaijoKbn' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KabunushiShihonInyoKaijoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        '株主資本行名１
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKabunushiShihonRowName1() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KabunushiShihonRowName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KabunushiShihonRowName1Column.ColumnName) = value
            End Set
        End Property
        
        '株主資本行名１
        Public Property KabunushiShihonRowName1() As String
            Get
                Try 
                    Return NStr(Me(Me.tableM_ZaiKessansho.KabunushiShihonRowName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KabunushiShihonRowName1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KabunushiShihonRowName1Column.ColumnName) = value
            End Set
        End Property
        
        '株主資本行名２
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKabunushiShihonRowName2() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KabunushiShihonRowName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KabunushiShihonRowName2Column.ColumnName) = value
            End Set
        End Property
        
        '株主資本行名２
        Public Property KabunushiShihonRowName2() As String
            Get
                Try 
                    Return NStr(Me(Me.tableM_ZaiKessansho.KabunushiShihonRowName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KabunushiShihonRowName2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KabunushiShihonRowName2Column.ColumnName) = value
            End Set
        End Property
        
        '脚注勘定科目１
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyakuchuKanjoName1() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KyakuchuKanjoName1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoName1Column.ColumnName) = value
            End Set
        End Property
        
        '脚注勘定科目１
        Public Property KyakuchuKanjoName1() As String
            Get
                Try 
                    Return NStr(Me(Me.tableM_ZaiKessansho.KyakuchuKanjoName1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KyakuchuKanjoName1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoName1Column.ColumnName) = value
            End Set
        End Property
        
        '脚注勘定科目金額１区分
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyakuchuKanjoKingaku1Kbn() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku1KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        '脚注勘定科目金額１区分
        Public Property KyakuchuKanjoKingaku1Kbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku1KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KyakuchuKanjoKingaku1Kbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku1KbnColumn.ColumnName) = value
            End Set
        End Property
        
        '脚注勘定科目金額１
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyakuchuKanjoKingaku1() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        '脚注勘定科目金額１
        Public Property KyakuchuKanjoKingaku1() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KyakuchuKanjoKingaku1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku1Column.ColumnName) = value
            End Set
        End Property
        
        '脚注勘定科目２
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyakuchuKanjoName2() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KyakuchuKanjoName2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoName2Column.ColumnName) = value
            End Set
        End Property
        
        '脚注勘定科目２
        Public Property KyakuchuKanjoName2() As String
            Get
                Try 
                    Return NStr(Me(Me.tableM_ZaiKessansho.KyakuchuKanjoName2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KyakuchuKanjoName2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoName2Column.ColumnName) = value
            End Set
        End Property
        
        '脚注勘定科目金額２区分
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyakuchuKanjoKingaku2Kbn() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku2KbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        '脚注勘定科目金額２区分
        Public Property KyakuchuKanjoKingaku2Kbn() As Boolean
            Get
                Try 
                    Return NBool(Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku2KbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KyakuchuKanjoKingaku2Kbn' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku2KbnColumn.ColumnName) = value
            End Set
        End Property
        
        '脚注勘定科目金額２
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyakuchuKanjoKingaku2() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        '脚注勘定科目金額２
        Public Property KyakuchuKanjoKingaku2() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KyakuchuKanjoKingaku2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku2Column.ColumnName) = value
            End Set
        End Property
        
        '脚注勘定科目３
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyakuchuKanjoName3() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KyakuchuKanjoName3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoName3Column.ColumnName) = value
            End Set
        End Property
        
        '脚注勘定科目３
        Public Property KyakuchuKanjoName3() As String
            Get
                Try 
                    Return NStr(Me(Me.tableM_ZaiKessansho.KyakuchuKanjoName3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KyakuchuKanjoName3' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoName3Column.ColumnName) = value
            End Set
        End Property
        
        '脚注勘定科目金額３
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyakuchuKanjoKingaku3() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        '脚注勘定科目金額３
        Public Property KyakuchuKanjoKingaku3() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KyakuchuKanjoKingaku3' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku3Column.ColumnName) = value
            End Set
        End Property
        
        '脚注勘定科目４
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyakuchuKanjoName4() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KyakuchuKanjoName4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoName4Column.ColumnName) = value
            End Set
        End Property
        
        '脚注勘定科目４
        Public Property KyakuchuKanjoName4() As String
            Get
                Try 
                    Return NStr(Me(Me.tableM_ZaiKessansho.KyakuchuKanjoName4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KyakuchuKanjoName4' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoName4Column.ColumnName) = value
            End Set
        End Property
        
        '脚注勘定科目金額４
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyakuchuKanjoKingaku4() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        '脚注勘定科目金額４
        Public Property KyakuchuKanjoKingaku4() As Decimal
            Get
                Try 
                    Return NDec(Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KyakuchuKanjoKingaku4' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuKanjoKingaku4Column.ColumnName) = value
            End Set
        End Property
        
        '備考１
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyakuchuChui1() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KyakuchuChui1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuChui1Column.ColumnName) = value
            End Set
        End Property
        
        '備考１
        Public Property KyakuchuChui1() As String
            Get
                Try 
                    Return NStr(Me(Me.tableM_ZaiKessansho.KyakuchuChui1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KyakuchuChui1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuChui1Column.ColumnName) = value
            End Set
        End Property
        
        '備考２
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyakuchuChui2() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KyakuchuChui2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuChui2Column.ColumnName) = value
            End Set
        End Property
        
        '備考２
        Public Property KyakuchuChui2() As String
            Get
                Try 
                    Return NStr(Me(Me.tableM_ZaiKessansho.KyakuchuChui2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KyakuchuChui2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuChui2Column.ColumnName) = value
            End Set
        End Property
        
        '備考３
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyakuchuChui3() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KyakuchuChui3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuChui3Column.ColumnName) = value
            End Set
        End Property
        
        '備考３
        Public Property KyakuchuChui3() As String
            Get
                Try 
                    Return NStr(Me(Me.tableM_ZaiKessansho.KyakuchuChui3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KyakuchuChui3' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuChui3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKyakuchuPLChui() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.KyakuchuPLChuiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuPLChuiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyakuchuPLChui() As String
            Get
                Try 
                    Return NStr(Me(Me.tableM_ZaiKessansho.KyakuchuPLChuiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'KyakuchuPLChui' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.KyakuchuPLChuiColumn.ColumnName) = value
            End Set
        End Property
        
        '評点比較_決算書
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyodaiHikakuKessan() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.HyodaiHikakuKessanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiHikakuKessanColumn.ColumnName) = value
            End Set
        End Property
        
        '評点比較_決算書
        Public Property HyodaiHikakuKessan() As String
            Get
                Try 
                    Return NStr(Me(Me.tableM_ZaiKessansho.HyodaiHikakuKessanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'HyodaiHikakuKessan' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiHikakuKessanColumn.ColumnName) = value
            End Set
        End Property
        
        '評点比較_中間試算表
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyodaiHikakuChukan() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.HyodaiHikakuChukanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiHikakuChukanColumn.ColumnName) = value
            End Set
        End Property
        
        '評点比較_中間試算表
        Public Property HyodaiHikakuChukan() As String
            Get
                Try 
                    Return NStr(Me(Me.tableM_ZaiKessansho.HyodaiHikakuChukanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'HyodaiHikakuChukan' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiHikakuChukanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyodaiHikakuShihanki1() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.HyodaiHikakuShihanki1Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiHikakuShihanki1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HyodaiHikakuShihanki1() As String
            Get
                Try 
                    Return NStr(Me(Me.tableM_ZaiKessansho.HyodaiHikakuShihanki1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'HyodaiHikakuShihanki1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiHikakuShihanki1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyodaiHikakuShihanki2() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.HyodaiHikakuShihanki2Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiHikakuShihanki2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HyodaiHikakuShihanki2() As String
            Get
                Try 
                    Return NStr(Me(Me.tableM_ZaiKessansho.HyodaiHikakuShihanki2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M_ZaiKessansho' にある列 'HyodaiHikakuShihanki2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiHikakuShihanki2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NHyodaiHikakuShihanki3() As Object
            Get
                Return Me(Me.tableM_ZaiKessansho.HyodaiHikakuShihanki3Column.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiKessansho.HyodaiHikakuShihanki3Column.ColumnName) = value
            End Set
        End Property
    End Class
    
End Class
