Partial Public Class CZaiBumonGokeiZandakaShukeiData
	Inherits Global.System.Data.DataSet
	
	Partial Public Class C_ZaiBumonGokeiZandakaShukeiDataTable
		Inherits Global.System.Data.DataTable
		Implements Global.System.Collections.IEnumerable
		
		Public Overloads Function NewC_ZaiBumonGokeiZandakaShukeiRow() As C_ZaiBumonGokeiZandakaShukeiRow
			Return CType(Me.NewRow,C_ZaiBumonGokeiZandakaShukeiRow)
		End Function
		
		Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
			Return New C_ZaiBumonGokeiZandakaShukeiRow(builder)
		End Function
		
		Protected Overrides Function GetRowType() As Global.System.Type
			Return GetType(C_ZaiBumonGokeiZandakaShukeiRow)
		End Function
		
		Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanged(e)
			If (Not (Me.C_ZaiBumonGokeiZandakaShukeiRowChangedEvent) Is Nothing) Then
				RaiseEvent C_ZaiBumonGokeiZandakaShukeiRowChanged(Me, New C_ZaiBumonGokeiZandakaShukeiRowChangeEvent(CType(e.Row,C_ZaiBumonGokeiZandakaShukeiRow), e.Action))
			End If
		End Sub
		
		Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowChanging(e)
			If (Not (Me.C_ZaiBumonGokeiZandakaShukeiRowChangingEvent) Is Nothing) Then
				RaiseEvent C_ZaiBumonGokeiZandakaShukeiRowChanging(Me, New C_ZaiBumonGokeiZandakaShukeiRowChangeEvent(CType(e.Row,C_ZaiBumonGokeiZandakaShukeiRow), e.Action))
			End If
		End Sub
		
		Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleted(e)
			If (Not (Me.C_ZaiBumonGokeiZandakaShukeiRowDeletedEvent) Is Nothing) Then
				RaiseEvent C_ZaiBumonGokeiZandakaShukeiRowDeleted(Me, New C_ZaiBumonGokeiZandakaShukeiRowChangeEvent(CType(e.Row,C_ZaiBumonGokeiZandakaShukeiRow), e.Action))
			End If
		End Sub
		
		Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
			MyBase.OnRowDeleting(e)
			If (Not (Me.C_ZaiBumonGokeiZandakaShukeiRowDeletingEvent) Is Nothing) Then
				RaiseEvent C_ZaiBumonGokeiZandakaShukeiRowDeleting(Me, New C_ZaiBumonGokeiZandakaShukeiRowChangeEvent(CType(e.Row,C_ZaiBumonGokeiZandakaShukeiRow), e.Action))
			End If
		End Sub
		
		Public Sub RemoveC_ZaiBumonGokeiZandakaShukeiRow(ByVal row As C_ZaiBumonGokeiZandakaShukeiRow)
			Me.Rows.Remove(row)
		End Sub
	End Class
	
	<System.Diagnostics.DebuggerStepThrough()>  _
	Partial Public Class C_ZaiBumonGokeiZandakaShukeiRow
		Inherits Global.System.Data.DataRow
		
		Private tableC_ZaiBumonGokeiZandakaShukei As C_ZaiBumonGokeiZandakaShukeiDataTable
		
		Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
			MyBase.New(rb)
			Me.tableC_ZaiBumonGokeiZandakaShukei = CType(Me.Table,C_ZaiBumonGokeiZandakaShukeiDataTable)
		End Sub
		
        Public Property NBumonNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.BumonNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property BumonNaibuID() As System.Int32
            Get
                Return Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.BumonNaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Int32)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.BumonNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NBumonCode() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.BumonCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.BumonCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property BumonCode() As System.String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.BumonCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.BumonCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGokeiNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.GokeiNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.GokeiNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property GokeiNaibuID() As System.Int32
            Get
                Return Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.GokeiNaibuIDColumn.ColumnName))
            End Get
            Set(ByVal value As Int32)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.GokeiNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGokeiCode() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.GokeiCodeColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.GokeiCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property GokeiCode() As System.Int32
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.GokeiCodeColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Int32)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.GokeiCodeColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGokeiCodeChar() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.GokeiCodeCharColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.GokeiCodeCharColumn.ColumnName) = value
            End Set
        End Property

        Public Property GokeiCodeChar() As System.String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.GokeiCodeCharColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.GokeiCodeCharColumn.ColumnName) = value
            End Set
        End Property

        Public Property NGokeiHyojiName() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.GokeiHyojiNameColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.GokeiHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property GokeiHyojiName() As System.String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.GokeiHyojiNameColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.GokeiHyojiNameColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHyoKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HyoKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HyoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property HyoKbn() As System.String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HyoKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HyoKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NLevelKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.LevelKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.LevelKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property LevelKbn() As System.Int32
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.LevelKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Int32)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.LevelKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NSeifuKbn() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.SeifuKbnColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.SeifuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property SeifuKbn() As System.String
            Get
                Try
                    Return Framework.Library.NullReplace.NStr(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.SeifuKbnColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.SeifuKbnColumn.ColumnName) = value
            End Set
        End Property

        Public Property NShukeisakiNaibuID() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.ShukeisakiNaibuIDColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.ShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property ShukeisakiNaibuID() As System.Int32
            Get
                Try
                    Return Framework.Library.NullReplace.NInt(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.ShukeisakiNaibuIDColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Int32)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.ShukeisakiNaibuIDColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKarikataHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku1KessanNashi() As System.Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku1KessanNashi() As System.Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku1KessanNashi() As System.Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka1KessanNashi() As System.Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka1KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuHasseiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku1KessanNashi() As System.Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku1KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuRuikeiGaku1KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku1KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HaifuRuikeiGaku1KessanNashi() As System.Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku1KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku1KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKarikataHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KarikataHasseiGaku2KessanNashi() As System.Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KarikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKashikataHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property KashikataHasseiGaku2KessanNashi() As System.Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.KashikataHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HasseiGaku2KessanNashi() As System.Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NZandaka2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka2KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property Zandaka2KessanNashi() As System.Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka2KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.Zandaka2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuHasseiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property HaifuHasseiGaku2KessanNashi() As System.Decimal
            Get
                Try
                    Return Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku2KessanNashiColumn.ColumnName))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuHasseiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property

        Public Property NHaifuRuikeiGaku2KessanNashi() As Object
            Get
                Return Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku2KessanNashiColumn.ColumnName)
            End Get
            Set(ByVal value As Object)
                Me(Me.tableC_ZaiBumonGokeiZandakaShukei.HaifuRuikeiGaku2KessanNashiColumn.ColumnName) = value
            End Set
        End Property
	End Class
	
End Class
