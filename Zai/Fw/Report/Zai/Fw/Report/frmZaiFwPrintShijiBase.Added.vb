' Adds the UseBarcode setting and reads the period kind from the output-month editor, defaulting
' to monthly.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Namespace Zai.Fw.Report

    Partial Public Class frmZaiFwPrintShijiBase

        ''' <summary>バーコードのチェックを行うか(設定値として保持します)</summary>
        <System.ComponentModel.DefaultValue(True)>
        Public Property UseBarcode As Boolean = True

        ''' <summary>
        ''' 出力月の期区分(画面の出力月 uclFromOutputMonth の KiKbn。出力月がない画面は月次)
        ''' </summary>
        Protected Function GetKiKbn() As Integer
            ' The search includes nested containers, and only the first match is used.
            Dim found As Control() = Me.Controls.Find("uclFromOutputMonth", True)
            ' A control of another type also falls back to the monthly default.
            Dim month As ZaiFwTsukiAppointTextEditor = If(found.Length > 0, TryCast(found(0), ZaiFwTsukiAppointTextEditor), Nothing)
            Return CInt(If(month Is Nothing, ZaiFwConst.KiKbn.Gessji, month.KiKbn))
        End Function

    End Class

End Namespace
