Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiJigyoBunruiCalcKekkaInfo2Data
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiJigyoBunruiCalcKekkaInfo2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage5() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage5() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'KazeiUriage5' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiUriage6() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiUriage6() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'KazeiUriage6' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiUriage6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiKazeiUriage() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.GokeiKazeiUriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.GokeiKazeiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiKazeiUriage() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.GokeiKazeiUriageColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'GokeiKazeiUriage' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.GokeiKazeiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaKazeiUriage() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.SonotaKazeiUriageColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.SonotaKazeiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaKazeiUriage() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.SonotaKazeiUriageColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'SonotaKazeiUriage' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.SonotaKazeiUriageColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei1() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'Shohizei1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei2() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'Shohizei2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei3() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'Shohizei3' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei4() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'Shohizei4' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei5() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei5() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'Shohizei5' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NShohizei6() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Shohizei6() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'Shohizei6' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.Shohizei6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiShouhizei() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.GokeiShouhizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.GokeiShouhizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiShouhizei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.GokeiShouhizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'GokeiShouhizei' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.GokeiShouhizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSonotaShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.SonotaShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.SonotaShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SonotaShohizei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.SonotaShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'SonotaShohizei' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.SonotaShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageRate1() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageRate1() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'UriageRate1' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate1Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageRate2() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageRate2() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'UriageRate2' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate2Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageRate3() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageRate3() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'UriageRate3' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate3Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageRate4() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageRate4() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'UriageRate4' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate4Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageRate5() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageRate5() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'UriageRate5' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate5Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUriageRate6() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property UriageRate6() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'UriageRate6' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.UriageRate6Column.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NGokeiUriageRate() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.GokeiUriageRateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.GokeiUriageRateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property GokeiUriageRate() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.GokeiUriageRateColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'GokeiUriageRate' の値は D"& _ 
                            "BNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.GokeiUriageRateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKazeiHyojunShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiHyojunShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiHyojunShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KazeiHyojunShohizei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiHyojunShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'KazeiHyojunShohizei' の値"& _ 
                            "は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KazeiHyojunShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKasidaoreKaishuShohizei() As Object
            Get
                Return Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KasidaoreKaishuShohizeiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KasidaoreKaishuShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KasidaoreKaishuShohizei() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KasidaoreKaishuShohizeiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiJigyoBunruiCalcKekkaInfo2' にある列 'KasidaoreKaishuShohizei' "& _ 
                            "の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiJigyoBunruiCalcKekkaInfo2.KasidaoreKaishuShohizeiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
