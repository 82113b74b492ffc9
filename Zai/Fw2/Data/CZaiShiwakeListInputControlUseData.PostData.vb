' Written for this build: the values of an import row as the voucher saved from it holds them, looked up by
' name. The receipt import (068 frmZaiFtReceiptDataImport.12.vb SetDuplicate) joins the values it names into
' the key it compares with the FintechKey of the vouchers already saved. "Acc" is the kind of document the row
' came from (its DataClass); the other names are the voucher's date (yyyyMMdd), debit and credit account,
' amount and description.
Partial Public Class CZaiShiwakeListInputControlUseData

    Partial Public Class C_ZaiShiwakeListInputControlUseRow

        ''' <summary>この行から記録する仕訳の値(名前で引く)</summary>
        Public ReadOnly Property PostData As ShiwakePostData
            Get
                Dim values As New Dictionary(Of String, String)
                values("Acc") = Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me("DataClass"))
                values("Date") = If(IsDBNull(Me("DenpyoDate")), "", CDate(Me("DenpyoDate")).ToString("yyyyMMdd"))
                values("KariKamoku") = Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me("KariKamokuNaibuID"))
                values("KashiKamoku") = Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me("KashiKamokuNaibuID"))
                values("Kingaku") = Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me("Kingaku"))
                values("Tekiyo") = Jalnorex.Ixvorio.Framework.Library.NullReplace.NStr(Me("Tekiyo"))
                Return New ShiwakePostData(values)
            End Get
        End Property

    End Class

    ''' <summary>仕訳の値(名前→値)。ToString(名前...) はその値を "|" で繋いだもの</summary>
    Public Class ShiwakePostData
        Private ReadOnly values As Dictionary(Of String, String)

        Friend Sub New(ByVal values As Dictionary(Of String, String))
            Me.values = values
        End Sub

        Public Overloads Function ToString(ParamArray ByVal keys As String()) As String
            Return String.Join("|", keys.Select(Function(k) values(k)))
        End Function
    End Class

End Class
