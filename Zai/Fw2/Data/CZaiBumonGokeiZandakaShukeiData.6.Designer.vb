Partial Public Class CZaiBumonGokeiZandakaShukeiData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiBumonGokeiZandakaShukeiRow
        Inherits Global.System.Data.DataRow
        
        Public Property HaifuHasseiGaku1() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku1Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku1() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku1Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku1() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku1Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku1Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku2() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku2() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku2() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka2() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku2() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku2() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku2Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku2() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku2Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku2Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku3() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku3Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku3() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku3Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku3() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku3Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka3() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka3Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku3() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku3Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku3() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku3Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku4() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku4Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku4() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku4Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku4() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku4Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka4() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka4Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku4() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku4Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku4() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku4Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku5() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku5Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku5() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku5Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku5() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku5Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka5() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka5Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku5() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku5Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku5() As Decimal
            Get
                Try 
                    Return CType(Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku5Column.ColumnName)),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("値が DBNull であるため、取得できません。", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku5Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
