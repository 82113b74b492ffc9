Option Strict Off
Option Explicit On

Partial Public Class CZaiShiwakeListInputControlUseData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class C_ZaiShiwakeListInputControlUseRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInvoiceStatus() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceStatusColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceStatusColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InvoiceStatus() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceStatusColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'InvoiceStatus' の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceStatusColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInvoiceRegistrationDate() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceRegistrationDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceRegistrationDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InvoiceRegistrationDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceRegistrationDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'InvoiceRegistrationDate' の値"& _ 
                            "は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceRegistrationDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInvoiceDisposalDate() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceDisposalDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceDisposalDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InvoiceDisposalDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceDisposalDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'InvoiceDisposalDate' の値は"& _ 
                            " DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceDisposalDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NInvoiceExpireDate() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceExpireDateColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceExpireDateColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property InvoiceExpireDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceExpireDateColumn.ColumnName),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'InvoiceExpireDate' の値は D"& _ 
                            "BNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.InvoiceExpireDateColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NReceiptKamokuInferenceData() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.ReceiptKamokuInferenceDataColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.ReceiptKamokuInferenceDataColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ReceiptKamokuInferenceData() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.ReceiptKamokuInferenceDataColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'ReceiptKamokuInferenceData'"& _ 
                            " の値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.ReceiptKamokuInferenceDataColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTelephoneNumber() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.TelephoneNumberColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.TelephoneNumberColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TelephoneNumber() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.TelephoneNumberColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'TelephoneNumber' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.TelephoneNumberColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NTradeName() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.TradeNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.TradeNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property TradeName() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.TradeNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'TradeName' の値は DBNull"& _ 
                            " です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.TradeNameColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NDataClass() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.DataClassColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.DataClassColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property DataClass() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.DataClassColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'DataClass' の値は DBNull "& _ 
                            "です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.DataClassColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NPaymant() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.PaymantColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.PaymantColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Paymant() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.PaymantColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'Paymant' の値は DBNull で"& _ 
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.PaymantColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMappingJiRenban() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.MappingJiRenbanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.MappingJiRenbanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MappingJiRenban() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShiwakeListInputControlUse.MappingJiRenbanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'MappingJiRenban' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.MappingJiRenbanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NMappingAiteRenban() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.MappingAiteRenbanColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.MappingAiteRenbanColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property MappingAiteRenban() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShiwakeListInputControlUse.MappingAiteRenbanColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'MappingAiteRenban' の値は D"& _ 
                            "BNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.MappingAiteRenbanColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsPointPay() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.IsPointPayColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.IsPointPayColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsPointPay() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiShiwakeListInputControlUse.IsPointPayColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'IsPointPay' の値は DBNu"& _ 
                            "ll です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.IsPointPayColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NJiKarikashiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.JiKarikashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.JiKarikashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property JiKarikashiKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiShiwakeListInputControlUse.JiKarikashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'JiKarikashiKbn' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.JiKarikashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNotSetZeiritsuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.NotSetZeiritsuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.NotSetZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NotSetZeiritsuKbn() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.NotSetZeiritsuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'NotSetZeiritsuKbn' の値は"& _ 
                            " DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.NotSetZeiritsuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNotSetShohizeigaku() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.NotSetShohizeigakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.NotSetShohizeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NotSetShohizeigaku() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShiwakeListInputControlUse.NotSetShohizeigakuColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'NotSetShohizeigaku' の値は"& _ 
                            " DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.NotSetShohizeigakuColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NNotSetInvoiceSeikyuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.NotSetInvoiceSeikyuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.NotSetInvoiceSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NotSetInvoiceSeikyuKbn() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiShiwakeListInputControlUse.NotSetInvoiceSeikyuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'NotSetInvoiceSeikyuKbn' の"& _ 
                            "値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.NotSetInvoiceSeikyuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuCandidateID() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.KamokuCandidateIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.KamokuCandidateIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuCandidateID() As Integer
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiShiwakeListInputControlUse.KamokuCandidateIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'KamokuCandidateID' の値は "& _ 
                            "DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.KamokuCandidateIDColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NKamokuCandidateType() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.KamokuCandidateTypeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.KamokuCandidateTypeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuCandidateType() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.KamokuCandidateTypeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'KamokuCandidateType' の値"& _ 
                            "は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.KamokuCandidateTypeColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsAutoAnalysis() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.IsAutoAnalysisColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.IsAutoAnalysisColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsAutoAnalysis() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiShiwakeListInputControlUse.IsAutoAnalysisColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'IsAutoAnalysis' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.IsAutoAnalysisColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NVerificationZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.VerificationZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.VerificationZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property VerificationZandaka() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiShiwakeListInputControlUse.VerificationZandakaColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'VerificationZandaka' の値"& _ 
                            "は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.VerificationZandakaColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NIsVerification() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.IsVerificationColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.IsVerificationColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property IsVerification() As Boolean
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NBool(Me(Me.tableC_ZaiShiwakeListInputControlUse.IsVerificationColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'IsVerification' の値は DB"& _ 
                            "Null です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.IsVerificationColumn.ColumnName) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NCrediTekiyoRemoveText() As Object
            Get
                Return Me(Me.tableC_ZaiShiwakeListInputControlUse.CrediTekiyoRemoveTextColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.CrediTekiyoRemoveTextColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property CrediTekiyoRemoveText() As String
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiShiwakeListInputControlUse.CrediTekiyoRemoveTextColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'C_ZaiShiwakeListInputControlUse' にある列 'CrediTekiyoRemoveText' の"& _ 
                            "値は DBNull です。",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiShiwakeListInputControlUse.CrediTekiyoRemoveTextColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
