Option Strict Off
Option Explicit On

Partial Public Class ZaiMotoChoSearchPatternData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiMotoChoSearchPatternRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKessanShiwakeKbn() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.KessanShiwakeKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.KessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KessanShiwakeKbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiMotoChoSearchPattern.KessanShiwakeKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'KessanShiwakeKbn' �̒l�� DBNull �ł"& _ 
                            "��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.KessanShiwakeKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoChoKinoKbn() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKinoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKinoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MotoChoKinoKbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKinoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'MotoChoKinoKbn' �̒l�� DBN"& _ 
                            "ull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKinoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoChoInputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MotoChoInputKbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoInputKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'MotoChoInputKbn' �̒l�� DB"& _ 
                            "Null �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoChoZeiritsuKbn() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MotoChoZeiritsuKbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'MotoChoZeiritsuKbn' �̒l��"& _ 
                            " DBNull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoChoKazeiKbnFrom() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKazeiKbnFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKazeiKbnFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MotoChoKazeiKbnFrom() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKazeiKbnFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'MotoChoKazeiKbnFrom' �̒l��"& _ 
                            " DBNull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKazeiKbnFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoChoKazeiKbnTo() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKazeiKbnToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKazeiKbnToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MotoChoKazeiKbnTo() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKazeiKbnToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'MotoChoKazeiKbnTo' �̒l�"& _ 
                            "� DBNull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKazeiKbnToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoChoSeikyuKbn() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MotoChoSeikyuKbn() As String
            Get
                Try 
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'MotoChoSeikyuKbn' �̒l��"& _ 
                            " DBNull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoChoBackColorRed() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoBackColorRedColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoBackColorRedColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MotoChoBackColorRed() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoBackColorRedColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'MotoChoBackColorRed' �̒l��"& _ 
                            " DBNull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoBackColorRedColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoChoBackColorGreen() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoBackColorGreenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoBackColorGreenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MotoChoBackColorGreen() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoBackColorGreenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'MotoChoBackColorGreen' �̒l�"& _ 
                            "� DBNull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoBackColorGreenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoChoBackColorBlue() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoBackColorBlueColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoBackColorBlueColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MotoChoBackColorBlue() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoBackColorBlueColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'MotoChoBackColorBlue' �̒l��"& _ 
                            " DBNull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoBackColorBlueColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoChoKeigenZeiColorDisplayKbn() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKeigenZeiColorDisplayKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKeigenZeiColorDisplayKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MotoChoKeigenZeiColorDisplayKbn() As Boolean
            Get
                Try 
                    Return Framework.Library.NullReplace.NBool(Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKeigenZeiColorDisplayKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'MotoChoKeigenZeiColorDisplay"& _ 
                            "Kbn' �̒l�� DBNull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKeigenZeiColorDisplayKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoChoKeigenZeiBackColorRed() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKeigenZeiBackColorRedColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKeigenZeiBackColorRedColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MotoChoKeigenZeiBackColorRed() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKeigenZeiBackColorRedColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'MotoChoKeigenZeiBackColorRed' "& _ 
                            "�̒l�� DBNull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKeigenZeiBackColorRedColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoChoKeigenZeiBackColorGreen() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKeigenZeiBackColorGreenColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKeigenZeiBackColorGreenColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MotoChoKeigenZeiBackColorGreen() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKeigenZeiBackColorGreenColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'MotoChoKeigenZeiBackColorGree"& _ 
                            "n' �̒l�� DBNull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKeigenZeiBackColorGreenColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMotoChoKeigenZeiBackColorBlue() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKeigenZeiBackColorBlueColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKeigenZeiBackColorBlueColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MotoChoKeigenZeiBackColorBlue() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKeigenZeiBackColorBlueColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'MotoChoKeigenZeiBackColorBlue'"& _ 
                            " �̒l�� DBNull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.MotoChoKeigenZeiBackColorBlueColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchMonthFrom() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchMonthFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchMonthFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchMonthFrom() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchMonthFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchMonthFrom' �̒l�� DBNul"& _ 
                            "l �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchMonthFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchDayFrom() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchDayFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchDayFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchDayFrom() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchDayFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchDayFrom' �̒l�� DBNul"& _ 
                            "l �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchDayFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchMonthTo() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchMonthToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchMonthToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchMonthTo() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchMonthToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchMonthTo' �̒l�� DBNull"& _ 
                            " �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchMonthToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchDayTo() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchDayToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchDayToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchDayTo() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchDayToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchDayTo' �̒l�� DBNull "& _ 
                            "�ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchDayToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchDenpyoNumberFrom() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchDenpyoNumberFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchDenpyoNumberFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchDenpyoNumberFrom() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchDenpyoNumberFromColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchDenpyoNumberFrom' �̒"& _ 
                            "l�� DBNull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchDenpyoNumberFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchDenpyoNumberTo() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchDenpyoNumberToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchDenpyoNumberToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchDenpyoNumberTo() As Integer
            Get
                Try 
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchDenpyoNumberToColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchDenpyoNumberTo' �̒l"& _ 
                            "�� DBNull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchDenpyoNumberToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchKamokuNaibuIDFrom() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKamokuNaibuIDFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKamokuNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
