Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data.DataBaseProvider
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class CZaiBumonKyotsuhiHaifuData
    Inherits Global.System.Data.DataSet
    
    Partial Public Class C_ZaiBumonKyotsuhiHaifuDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Overloads Function NewC_ZaiBumonKyotsuhiHaifuRow() As C_ZaiBumonKyotsuhiHaifuRow
            Return CType(Me.NewRow,C_ZaiBumonKyotsuhiHaifuRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New C_ZaiBumonKyotsuhiHaifuRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(C_ZaiBumonKyotsuhiHaifuRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.C_ZaiBumonKyotsuhiHaifuRowChangedEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonKyotsuhiHaifuRowChanged(Me, New C_ZaiBumonKyotsuhiHaifuRowChangeEvent(CType(e.Row,C_ZaiBumonKyotsuhiHaifuRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.C_ZaiBumonKyotsuhiHaifuRowChangingEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonKyotsuhiHaifuRowChanging(Me, New C_ZaiBumonKyotsuhiHaifuRowChangeEvent(CType(e.Row,C_ZaiBumonKyotsuhiHaifuRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.C_ZaiBumonKyotsuhiHaifuRowDeletedEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonKyotsuhiHaifuRowDeleted(Me, New C_ZaiBumonKyotsuhiHaifuRowChangeEvent(CType(e.Row,C_ZaiBumonKyotsuhiHaifuRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.C_ZaiBumonKyotsuhiHaifuRowDeletingEvent) Is Nothing) Then
                RaiseEvent C_ZaiBumonKyotsuhiHaifuRowDeleting(Me, New C_ZaiBumonKyotsuhiHaifuRowChangeEvent(CType(e.Row,C_ZaiBumonKyotsuhiHaifuRow), e.Action))
            End If
        End Sub
        
        Public Sub RemoveC_ZaiBumonKyotsuhiHaifuRow(ByVal row As C_ZaiBumonKyotsuhiHaifuRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
    <DebuggerStepThrough()>  _
    Partial Public Class C_ZaiBumonKyotsuhiHaifuRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableC_ZaiBumonKyotsuhiHaifu = CType(Me.Table,C_ZaiBumonKyotsuhiHaifuDataTable)
        End Sub
        
        Public Property NKyotsuhiBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KyotsuhiBumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KyotsuhiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KyotsuhiBumonNaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KyotsuhiBumonNaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KyotsuhiBumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.BumonNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonNaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.BumonNaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKamokuNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KamokuNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuNaibuID() As Integer
            Get
                Return NullReplace.NInt(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KamokuNaibuIDColumn.ColumnName))
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KamokuNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.BumonCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.BumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property BumonCode() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.BumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.BumonCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKamokuCode() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KamokuCodeColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuCode() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KamokuCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KamokuCodeColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKamokuCodeChar() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KamokuCodeCharColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuCodeChar() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KamokuCodeCharColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KamokuCodeCharColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKamokuHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KamokuHyojiNameColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KamokuHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KamokuHyojiName() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KamokuHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KamokuHyojiNameColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKariKashiKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KariKashiKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KariKashiKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KariKashiKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KariKashiKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HyoKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HyoKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HyoKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NLevelKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.LevelKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.LevelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property LevelKbn() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.LevelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.LevelKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NSeifuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.SeifuKbnColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.SeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property SeifuKbn() As String
            Get
                Try 
                    Return NullReplace.NStr(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.SeifuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.SeifuKbnColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NShukeisakiNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.ShukeisakiNaibuIDColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.ShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property ShukeisakiNaibuID() As Integer
            Get
                Try 
                    Return NullReplace.NInt(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.ShukeisakiNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.ShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku1KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku1KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku1KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka1KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka1KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka1KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuHasseiGaku1KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuRuikeiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HaifuRuikeiGaku1KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku1KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuRuikeiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKarikataHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KarikataHasseiGaku2KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NKashikataHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property KashikataHasseiGaku2KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property HasseiGaku2KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NZandaka2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property Zandaka2KessanNashi() As Decimal
            Get
                Try 
                    Return NullReplace.NDec(Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka2KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.Zandaka2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
        Public Property NHaifuHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiBumonKyotsuhiHaifu.HaifuHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
        
    End Class
    
End Class
