Option Strict Off
Option Explicit On

Partial Public Class CZaiKamokuZandakaAndKoteihiData
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class C_ZaiKamokuZandakaAndKoteihiRow
        Inherits Global.System.Data.DataRow
        
        Public Property KoteihiRuikei13KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei13KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHendohiRuikei13KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei13KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HendohiRuikei13KessanNashi() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei13KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei13KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku1() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku1() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku1() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka1() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKoteihi1() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Koteihi1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHendohi1() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Hendohi1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKoteihiRuikei1() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KoteihiRuikei1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHendohiRuikei1() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HendohiRuikei1() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei1Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka2() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKoteihi2() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Koteihi2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHendohi2() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Hendohi2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKoteihiRuikei2() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KoteihiRuikei2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHendohiRuikei2() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HendohiRuikei2() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei2Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KashikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka3() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Zandaka3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKoteihi3() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Koteihi3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Koteihi3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHendohi3() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Hendohi3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.Hendohi3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKoteihiRuikei3() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KoteihiRuikei3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KoteihiRuikei3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHendohiRuikei3() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HendohiRuikei3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("cS—ñ‚Ì’l‚Í DBNull ‚Å‚·B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.HendohiRuikei3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiKamokuZandakaAndKoteihi.KarikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
