' Extends ZaiFw2MotochoOutputResultDataBase with two data-object properties, MotochoHeaderDs and
' MotochoMeisaiDs, plus two Integer values. All four are plain read/write properties. Both
' data-object properties start as Nothing, so code reading them before assignment gets Nothing.
' The class is Serializable but carries no ClassVersion attribute.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
<Serializable()> _
Public Class ZaiGtMotochoOutputResultData
    Inherits ZaiFw2MotochoOutputResultDataBase

#Region "Properties"

    Private _MotochoHeaderDs As CZaiMotochoHeaderData = Nothing
    ''' <summary>
    ''' 固有値作成用手動データテーブル(ヘッダ)プロパティ
    ''' </summary> 
    Public Property MotochoHeaderDs() As CZaiMotochoHeaderData
        Get
            Return _MotochoHeaderDs
        End Get
        Set(Value As CZaiMotochoHeaderData)
            _MotochoHeaderDs = Value
        End Set
    End Property

    Private _MotochoMeisaiDs As CZaiMotochoMeisaiData = Nothing
    ''' <summary>
    ''' 固有値作成用手動データテーブル(明細)プロパティ
    ''' </summary>
    Public Property MotochoMeisaiDs() As CZaiMotochoMeisaiData
        Get
            Return _MotochoMeisaiDs
        End Get
        Set(Value As CZaiMotochoMeisaiData)
            _MotochoMeisaiDs = Value
        End Set
    End Property
    ''' <summary>
    ''' Explicitly initialised to 0, the Integer default. _ShoriKbn below has no initialiser and
    ''' likewise starts at 0.
    ''' </summary>
    Private _MiseiKojiKamokuCode As Integer = 0
    ''' <summary>
    ''' 未成工事科目コード
    ''' </summary>
    Public Property MiseiKojiKamokuCode() As Integer
        Get
            Return _MiseiKojiKamokuCode
        End Get
        Set(Value As Integer)
            _MiseiKojiKamokuCode = Value
        End Set
    End Property

    Private _ShoriKbn As Integer
    ''' <summary>
    '''処理区分を設定する
    ''' </summary>
    Public Property ShoriKbn() As Integer
        Get
            Return _ShoriKbn
        End Get
        Set(Value As Integer)
            _ShoriKbn = Value
        End Set
    End Property

#End Region '"Properties"

End Class
