Option Strict Off
Option Explicit On

Partial Public Class ZaiMotoChoSearchPatternData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class M_ZaiMotoChoSearchPatternRow
        Inherits Global.System.Data.DataRow
        
        Public Property SearchKamokuNaibuIDFrom() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKamokuNaibuIDFromColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchKamokuNaibuIDFrom' �̒l�� DBN"& _ 
                            "ull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKamokuNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchHojoNaibuIDFrom() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchHojoNaibuIDFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchHojoNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchHojoNaibuIDFrom() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchHojoNaibuIDFromColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchHojoNaibuIDFrom' �̒l�� D"& _ 
                            "BNull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchHojoNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchKamokuNaibuIDTo() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKamokuNaibuIDToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKamokuNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchKamokuNaibuIDTo() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKamokuNaibuIDToColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchKamokuNaibuIDTo' �̒l�� D"& _ 
                            "BNull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKamokuNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchHojoNaibuIDTo() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchHojoNaibuIDToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchHojoNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchHojoNaibuIDTo() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchHojoNaibuIDToColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchHojoNaibuIDTo' �̒l�� DB"& _ 
                            "Null �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchHojoNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchKariKashiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchKariKashiKbn() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKariKashiKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchKariKashiKbn' �̒l�� DBN"& _ 
                            "ull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchBumonNaibuIDFrom() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchBumonNaibuIDFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchBumonNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchBumonNaibuIDFrom() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchBumonNaibuIDFromColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchBumonNaibuIDFrom' �̒l�"& _ 
                            "� DBNull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchBumonNaibuIDFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchBumonNaibuIDTo() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchBumonNaibuIDToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchBumonNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchBumonNaibuIDTo() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchBumonNaibuIDToColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchBumonNaibuIDTo' �̒l��"& _ 
                            " DBNull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchBumonNaibuIDToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchKingakuFrom() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKingakuFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKingakuFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchKingakuFrom() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKingakuFromColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchKingakuFrom' �̒l�� DBN"& _ 
                            "ull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKingakuFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchKingakuTo() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKingakuToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKingakuToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchKingakuTo() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKingakuToColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchKingakuTo' �̒l�� DBNu"& _ 
                            "ll �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKingakuToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchTekiyo() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchTekiyoColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchTekiyo() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchTekiyoColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchTekiyo' �̒l�� DBNul"& _ 
                            "l �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchTekiyoColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchInputKbn() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchInputKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchInputKbn() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchInputKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchInputKbn' �̒l�� DBNu"& _ 
                            "ll �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchInputKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchZeiritsuKbn() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchZeiritsuKbn() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchZeiritsuKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchZeiritsuKbn' �̒l�� DB"& _ 
                            "Null �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchKazeiKbnFrom() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKazeiKbnFromColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKazeiKbnFromColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchKazeiKbnFrom() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKazeiKbnFromColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchKazeiKbnFrom' �̒l�� "& _ 
                            "DBNull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKazeiKbnFromColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchKazeiKbnTo() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKazeiKbnToColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKazeiKbnToColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchKazeiKbnTo() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKazeiKbnToColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchKazeiKbnTo' �̒l�� DBN"& _ 
                            "ull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKazeiKbnToColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchSeikyuKbn() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchSeikyuKbn() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchSeikyuKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchSeikyuKbn' �̒l�� DBN"& _ 
                            "ull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchZeikomiSanmanKbn() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchZeikomiSanmanKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchZeikomiSanmanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchZeikomiSanmanKbn() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchZeikomiSanmanKbnColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchZeikomiSanmanKbn' �̒l�� "& _ 
                            "DBNull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchZeikomiSanmanKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchKakuninMarkNaibuID() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKakuninMarkNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKakuninMarkNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchKakuninMarkNaibuID() As Integer
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NInt(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKakuninMarkNaibuIDColumn.ColumnName)),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchKakuninMarkNaibuID' �̒l"& _ 
                            "�� DBNull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKakuninMarkNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchFusenColorKbn() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchFusenColorKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchFusenColorKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchFusenColorKbn() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchFusenColorKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchFusenColorKbn' �̒l�� "& _ 
                            "DBNull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchFusenColorKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchFusenText() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchFusenTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchFusenTextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchFusenText() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchFusenTextColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchFusenText' �̒l�� DBNul"& _ 
                            "l �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchFusenTextColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchNaibuTorihikiKbn() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchNaibuTorihikiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchNaibuTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchNaibuTorihikiKbn() As String
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NStr(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchNaibuTorihikiKbnColumn.ColumnName)),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchNaibuTorihikiKbn' �̒l"& _ 
                            "�� DBNull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchNaibuTorihikiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchKaishiZandaka() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKaishiZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKaishiZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SearchKaishiZandaka() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKaishiZandakaColumn.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�e�[�u�� 'M_ZaiMotoChoSearchPattern' �ɂ���� 'SearchKaishiZandaka' �̒l�� DBN"& _ 
                            "ull �ł��B", e)
                End Try
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchKaishiZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NSearchReceiptDataImportKbn() As Object
            Get
                Return Me(Me.tableM_ZaiMotoChoSearchPattern.SearchReceiptDataImportKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableM_ZaiMotoChoSearchPattern.SearchReceiptDataImportKbnColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
