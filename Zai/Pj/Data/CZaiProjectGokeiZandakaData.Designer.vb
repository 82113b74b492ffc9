Option Strict Off
Option Explicit On

Partial Public Class CZaiProjectGokeiZandakaData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiProjectGokeiZandakaRow
        Inherits Global.System.Data.DataRow
        
        Private tableC_ZaiProjectGokeiZandaka As C_ZaiProjectGokeiZandakaDataTable
        
        Public Property NKashikataHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_KashikataHasseiGaku3 のための列の値------
        '''</summary>
        Public Property KashikataHasseiGaku3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_HasseiGaku3 のための列の値------
        '''</summary>
        Public Property HasseiGaku3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka3() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka3Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_Zandaka3 のための列の値------
        '''</summary>
        Public Property Zandaka3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_HaifuHasseiGaku3 のための列の値------
        '''</summary>
        Public Property HaifuHasseiGaku3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku3() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku3Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_HaifuRuikeiGaku3 のための列の値------
        '''</summary>
        Public Property HaifuRuikeiGaku3() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku3Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku3Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_KarikataHasseiGaku4 のための列の値------
        '''</summary>
        Public Property KarikataHasseiGaku4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_KashikataHasseiGaku4 のための列の値------
        '''</summary>
        Public Property KashikataHasseiGaku4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_HasseiGaku4 のための列の値------
        '''</summary>
        Public Property HasseiGaku4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka4() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka4Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_Zandaka4 のための列の値------
        '''</summary>
        Public Property Zandaka4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_HaifuHasseiGaku4 のための列の値------
        '''</summary>
        Public Property HaifuHasseiGaku4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku4() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku4Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_HaifuRuikeiGaku4 のための列の値------
        '''</summary>
        Public Property HaifuRuikeiGaku4() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku4Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku4Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_KarikataHasseiGaku5 のための列の値------
        '''</summary>
        Public Property KarikataHasseiGaku5() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_KashikataHasseiGaku5 のための列の値------
        '''</summary>
        Public Property KashikataHasseiGaku5() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_HasseiGaku5 のための列の値------
        '''</summary>
        Public Property HasseiGaku5() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka5() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka5Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_Zandaka5 のための列の値------
        '''</summary>
        Public Property Zandaka5() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_HaifuHasseiGaku5 のための列の値------
        '''</summary>
        Public Property HaifuHasseiGaku5() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku5() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku5Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_HaifuRuikeiGaku5 のための列の値------
        '''</summary>
        Public Property HaifuRuikeiGaku5() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku5Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku5Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_KarikataHasseiGaku6 のための列の値------
        '''</summary>
        Public Property KarikataHasseiGaku6() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_KashikataHasseiGaku6 のための列の値------
        '''</summary>
        Public Property KashikataHasseiGaku6() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_HasseiGaku6 のための列の値------
        '''</summary>
        Public Property HasseiGaku6() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka6() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka6Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_Zandaka6 のための列の値------
        '''</summary>
        Public Property Zandaka6() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_HaifuHasseiGaku6 のための列の値------
        '''</summary>
        Public Property HaifuHasseiGaku6() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuHasseiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku6() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku6Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_HaifuRuikeiGaku6 のための列の値------
        '''</summary>
        Public Property HaifuRuikeiGaku6() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku6Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HaifuRuikeiGaku6Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_KarikataHasseiGaku7 のための列の値------
        '''</summary>
        Public Property KarikataHasseiGaku7() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KarikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_KashikataHasseiGaku7 のための列の値------
        '''</summary>
        Public Property KashikataHasseiGaku7() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.KashikataHasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku7() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        '''<summary>
        '''FIELD_NAME_HasseiGaku7 のための列の値------
        '''</summary>
        Public Property HasseiGaku7() As Decimal
            Get
                Try 
                    Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku7Column.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.HasseiGaku7Column.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka7() As Object
            Get
                Return Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka7Column.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectGokeiZandaka.Zandaka7Column.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
