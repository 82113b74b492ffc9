Option Strict Off
Option Explicit On

Imports System

Partial Public Class CZaiProjectYosoZandakaData
    Inherits System.Data.DataSet

Partial Public Class C_ZaiProjectYosoZandakaRow
        Inherits System.Data.DataRow

        Public Property Keihi6HaifuZengetsuZandaka() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6HaifuZengetsuZandakaColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6HaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKeihi6HaifuHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6HaifuHasseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6HaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Keihi6HaifuHasseiGaku() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6HaifuHasseiGakuColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6HaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKeihi6HaifuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6HaifuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6HaifuZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property Keihi6HaifuZandaka() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6HaifuZandakaColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6HaifuZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKeihi6JikkoYosangaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6JikkoYosangakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6JikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Keihi6JikkoYosangaku() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6JikkoYosangakuColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi6JikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKeihi7ZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7ZengetsuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7ZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property Keihi7ZengetsuZandaka() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7ZengetsuZandakaColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7ZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKeihi7HasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7HasseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7HasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Keihi7HasseiGaku() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7HasseiGakuColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7HasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKeihi7Zandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7ZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7ZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property Keihi7Zandaka() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7ZandakaColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7ZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKeihi7HaifuZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7HaifuZengetsuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7HaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property Keihi7HaifuZengetsuZandaka() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7HaifuZengetsuZandakaColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7HaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKeihi7HaifuHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7HaifuHasseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7HaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Keihi7HaifuHasseiGaku() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7HaifuHasseiGakuColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7HaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKeihi7HaifuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7HaifuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7HaifuZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property Keihi7HaifuZandaka() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7HaifuZandakaColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7HaifuZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKeihi7JikkoYosangaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7JikkoYosangakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7JikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Keihi7JikkoYosangaku() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7JikkoYosangakuColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi7JikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKeihi8ZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8ZengetsuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8ZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property Keihi8ZengetsuZandaka() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8ZengetsuZandakaColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8ZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKeihi8HasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8HasseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8HasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Keihi8HasseiGaku() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8HasseiGakuColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8HasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKeihi8Zandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8ZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8ZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property Keihi8Zandaka() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8ZandakaColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8ZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKeihi8HaifuZengetsuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8HaifuZengetsuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8HaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property Keihi8HaifuZengetsuZandaka() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8HaifuZengetsuZandakaColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8HaifuZengetsuZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKeihi8HaifuHasseiGaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8HaifuHasseiGakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8HaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Keihi8HaifuHasseiGaku() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8HaifuHasseiGakuColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8HaifuHasseiGakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKeihi8HaifuZandaka() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8HaifuZandakaColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8HaifuZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property Keihi8HaifuZandaka() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8HaifuZandakaColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8HaifuZandakaColumn.ColumnName) = value
            End Set
        End Property

        Public Property NKeihi8JikkoYosangaku() As Object
            Get
                Return Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8JikkoYosangakuColumn.ColumnName)
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8JikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property

        Public Property Keihi8JikkoYosangaku() As Decimal
            Get
                Try
                    Return Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8JikkoYosangakuColumn.ColumnName))
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("�l�� DBNull �ł��邽�߁A�擾�ł��܂���B",e)
                End Try
            End Get
            Set
                Me(Me.tableC_ZaiProjectYosoZandaka.Keihi8JikkoYosangakuColumn.ColumnName) = value
            End Set
        End Property

        Public Function IsBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.BumonCodeColumn.ColumnName)
        End Function

        Public Sub SetBumonCodeNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.BumonCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsBumonNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.BumonNameColumn.ColumnName)
        End Function

        Public Sub SetBumonNameNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.BumonNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsParentBumonNaibuIDNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.ParentBumonNaibuIDColumn.ColumnName)
        End Function

        Public Sub SetParentBumonNaibuIDNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.ParentBumonNaibuIDColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsParentBumonCodeNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.ParentBumonCodeColumn.ColumnName)
        End Function

        Public Sub SetParentBumonCodeNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.ParentBumonCodeColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsParentBumonNameNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.ParentBumonNameColumn.ColumnName)
        End Function

        Public Sub SetParentBumonNameNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.ParentBumonNameColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsParentBumonSortKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.ParentBumonSortKbnColumn.ColumnName)
        End Function

        Public Sub SetParentBumonSortKbnNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.ParentBumonSortKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKanseiTsukisuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.KanseiTsukisuColumn.ColumnName)
        End Function

        Public Sub SetKanseiTsukisuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.KanseiTsukisuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsKanseiKbnNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.KanseiKbnColumn.ColumnName)
        End Function

        Public Sub SetKanseiKbnNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.KanseiKbnColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsMiseiKojiUkeireKinZengetsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.MiseiKojiUkeireKinZengetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetMiseiKojiUkeireKinZengetsuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.MiseiKojiUkeireKinZengetsuZandakaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsMiseiKojiUkeireKinHasseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.MiseiKojiUkeireKinHasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetMiseiKojiUkeireKinHasseiGakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.MiseiKojiUkeireKinHasseiGakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsMiseiKojiUkeireKinZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.MiseiKojiUkeireKinZandakaColumn.ColumnName)
        End Function

        Public Sub SetMiseiKojiUkeireKinZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.MiseiKojiUkeireKinZandakaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZairyohiZengetsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.ZairyohiZengetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetZairyohiZengetsuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiZengetsuZandakaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZairyohiHasseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetZairyohiHasseiGakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHasseiGakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZairyohiZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.ZairyohiZandakaColumn.ColumnName)
        End Function

        Public Sub SetZairyohiZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiZandakaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZairyohiHaifuZengetsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHaifuZengetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetZairyohiHaifuZengetsuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHaifuZengetsuZandakaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZairyohiHaifuHasseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHaifuHasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetZairyohiHaifuHasseiGakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHaifuHasseiGakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZairyohiHaifuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHaifuZandakaColumn.ColumnName)
        End Function

        Public Sub SetZairyohiHaifuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiHaifuZandakaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsZairyohiJikkoYosangakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.ZairyohiJikkoYosangakuColumn.ColumnName)
        End Function

        Public Sub SetZairyohiJikkoYosangakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.ZairyohiJikkoYosangakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsRomuhiZengetsuZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.RomuhiZengetsuZandakaColumn.ColumnName)
        End Function

        Public Sub SetRomuhiZengetsuZandakaNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiZengetsuZandakaColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsRomuhiHasseiGakuNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.RomuhiHasseiGakuColumn.ColumnName)
        End Function

        Public Sub SetRomuhiHasseiGakuNull()
            Me(Me.tableC_ZaiProjectYosoZandaka.RomuhiHasseiGakuColumn.ColumnName) = System.Convert.DBNull
        End Sub

        Public Function IsRomuhiZandakaNull() As Boolean
            Return Me.IsNull(Me.tableC_ZaiProjectYosoZandaka.RomuhiZandakaColumn.ColumnName)
        End Function

    End Class

End Class
