' Creates one row of the 仕分 error check master inside its own new ZaiShiwakeErrCheckData set and
' exposes that row. The constructor writes the office ID, internal ID and serial number into the
' row before adding it to the M_ZaiShiwakeErrCheck table. The row therefore enters the table
' already carrying those three values.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 仕分エラー検索パターン設定HOLDER
''' </summary>
<ClassVersionAttribute("1.0.0")>
Public Class ZaiKcShiwakeErrorSearchPatternSetteiHolder
    Inherits DataHolder

#Region "メンバー"

    ''' <summary>
    ''' データテーブル: 仕分エラーチェックマスタ(単一テーブル)
    ''' </summary>
    Private m_table As ZaiShiwakeErrCheckData

    ''' <summary>
    ''' 仕分エラーチェックマスタの行
    ''' </summary>
    Private m_ZaiShiwakeErrCheckDataRow As ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' 仕分エラーチェックマスタの行を取得するプロパティ
    ''' </summary>
    Public Property ZaiShiwakeErrCheckDataRow() As ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow
        Get
            ' Gives the row built by the constructor, unless the setter has replaced it.
            Return Me.m_ZaiShiwakeErrCheckDataRow
        End Get
        Set(value As ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow)
            ' Changes only this reference; the private table keeps the constructor's row and does
            ' not receive the new one.
            Me.m_ZaiShiwakeErrCheckDataRow = value
        End Set
    End Property

#End Region

#Region "初期化"

    ''' <summary>
    ''' 仕分エラーチェックマスタの新しい行を取得、データセットに行追加するコンストラクタ
    ''' </summary>
    Public Sub New(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal serialNumber As Integer)

        'データテーブル: 仕分エラーチェックマスタ(単一テーブル)
        Me.m_table = New ZaiShiwakeErrCheckData

        ' 仕分エラーチェックマスタの新しい行を取得する
        m_ZaiShiwakeErrCheckDataRow = m_table.M_ZaiShiwakeErrCheck.NewM_ZaiShiwakeErrCheckRow

        ' 事務所IDを格納する
        m_ZaiShiwakeErrCheckDataRow.JimushoID = jimushoID
        ' 内部IDを格納する
        m_ZaiShiwakeErrCheckDataRow.NaibuID = naibuID
        ' 通し番号を格納する
        m_ZaiShiwakeErrCheckDataRow.SerialNumber = serialNumber


        ' データセットに行追加
        m_table.M_ZaiShiwakeErrCheck.AddM_ZaiShiwakeErrCheckRow(m_ZaiShiwakeErrCheckDataRow)

    End Sub

#End Region

End Class
