''' <summary>
''' 事業分類別計算結果Info2 の集計区分列（KazeiKubun、KazeiKubun2、ShukeiID）と支払対価の額の列（ShiireShiharaiTaikei1～7）。
''' 表の InitClass は既存の部品にあるため、列は EndInit で足す。
''' </summary>
Partial Public Class CZaiJigyoBunruiCalcKekkaInfo2Data

    Partial Public Class C_ZaiJigyoBunruiCalcKekkaInfo2DataTable

        ''' <summary>
        ''' Runs after the base EndInit, so the extra columns come after the existing ones and take
        ''' the last ItemArray positions. Each Contains check lets a repeated EndInit, or a schema
        ''' that already carries the column, skip it instead of throwing DuplicateNameException.
        ''' </summary>
        Public Overrides Sub EndInit()
            MyBase.EndInit()
            If Not Me.Columns.Contains("KazeiKubun") Then Me.Columns.Add("KazeiKubun", GetType(String))
            If Not Me.Columns.Contains("KazeiKubun2") Then Me.Columns.Add("KazeiKubun2", GetType(String))
            ' ShukeiID is an Integer column, and the ShohizeiShukei enum names its values.
            If Not Me.Columns.Contains("ShukeiID") Then Me.Columns.Add("ShukeiID", GetType(Integer))
            ' Builds the names ShiireShiharaiTaikei1 to ShiireShiharaiTaikei7, the exact names the
            ' seven Decimal properties below index by.
            For i As Integer = 1 To 7
                If Not Me.Columns.Contains("ShiireShiharaiTaikei" & i) Then Me.Columns.Add("ShiireShiharaiTaikei" & i, GetType(Decimal))
            Next
        End Sub
    End Class

    Partial Public Class C_ZaiJigyoBunruiCalcKekkaInfo2Row

        ''' <summary>課税区分</summary>
        Public Property KazeiKubun() As String
            Get
                ' The row properties index by column name rather than through cached column
                ' fields. They work on any row of a table whose EndInit has run, and on a table
                ' without these columns the indexer throws ArgumentException. A column never set
                ' holds DBNull, which is handed to NullReplace.NStr.
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me("KazeiKubun"))
            End Get
            Set(ByVal value As String)
                Me("KazeiKubun") = value
            End Set
        End Property

        ''' <summary>課税区分2</summary>
        Public Property KazeiKubun2() As String
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me("KazeiKubun2"))
            End Get
            Set(ByVal value As String)
                Me("KazeiKubun2") = value
            End Set
        End Property

        ''' <summary>集計ID（ShohizeiShukei）</summary>
        Public Property ShukeiID() As Integer
            Get
                ' The getter hands the stored value, DBNull when unset, to NullReplace.NInt.
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me("ShukeiID"))
            End Get
            Set(ByVal value As Integer)
                ' A ShohizeiShukei value widens to Integer here, so 二課税売上 is stored as 0.
                Me("ShukeiID") = value
            End Set
        End Property

        ''' <summary>課税仕入れに係る支払対価の額1</summary>
        Public Property ShiireShiharaiTaikei1() As Decimal
            Get
                ' Each of the seven amount getters passes the stored Decimal, or DBNull when
                ' unset, through NullReplace.NDec.
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me("ShiireShiharaiTaikei1"))
            End Get
            Set(ByVal value As Decimal)
                ' Stores the Decimal under the column added by EndInit. Amounts 2 to 7 work the
                ' same way.
                Me("ShiireShiharaiTaikei1") = value
            End Set
        End Property

        ''' <summary>課税仕入れに係る支払対価の額2</summary>
        Public Property ShiireShiharaiTaikei2() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me("ShiireShiharaiTaikei2"))
            End Get
            Set(ByVal value As Decimal)
                Me("ShiireShiharaiTaikei2") = value
            End Set
        End Property

        ''' <summary>課税仕入れに係る支払対価の額3</summary>
        Public Property ShiireShiharaiTaikei3() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me("ShiireShiharaiTaikei3"))
            End Get
            Set(ByVal value As Decimal)
                Me("ShiireShiharaiTaikei3") = value
            End Set
        End Property

        ''' <summary>課税仕入れに係る支払対価の額4</summary>
        Public Property ShiireShiharaiTaikei4() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me("ShiireShiharaiTaikei4"))
            End Get
            Set(ByVal value As Decimal)
                Me("ShiireShiharaiTaikei4") = value
            End Set
        End Property

        ''' <summary>課税仕入れに係る支払対価の額5</summary>
        Public Property ShiireShiharaiTaikei5() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me("ShiireShiharaiTaikei5"))
            End Get
            Set(ByVal value As Decimal)
                Me("ShiireShiharaiTaikei5") = value
            End Set
        End Property

        ''' <summary>課税仕入れに係る支払対価の額6</summary>
        Public Property ShiireShiharaiTaikei6() As Decimal
            Get
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me("ShiireShiharaiTaikei6"))
            End Get
            Set(ByVal value As Decimal)
                Me("ShiireShiharaiTaikei6") = value
            End Set
        End Property

        ''' <summary>課税仕入れに係る支払対価の額7</summary>
        Public Property ShiireShiharaiTaikei7() As Decimal
            Get
                ' This is the last amount column. The upper bound 7 in EndInit's loop must stay in
                ' step with these seven properties.
                Return Global.Jalnorex.Ixvorio.Framework.Library.NullReplace.NDec(Me("ShiireShiharaiTaikei7"))
            End Get
            Set(ByVal value As Decimal)
                Me("ShiireShiharaiTaikei7") = value
            End Set
        End Property
    End Class
End Class

''' <summary>
''' 消費税集計区分（C_ZaiJigyoBunruiCalcKekkaInfo2.ShukeiID）
''' </summary>
''' <remarks>値は呼び出し側からは決まらないため、最初の空き番号。</remarks>
Public Enum ShohizeiShukei
    二課税売上 = 0
End Enum
