' Stand-in written for this project: the XBRL module of the closing-statement program (DSS), which no part holds.
' Start writes what 006 frmZaiKsTsudoiRenkeiXBRLOutput reads, %APPDATA%\JalnorexSoftware\ePAP\Dss\XML\<client ID>\XBRL.XML:
' the client the user context names, its fiscal year and, per account, the year's debit and credit totals of its
' journal. It is no XBRL taxonomy: its elements are this stand-in's own.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

Namespace Report

    ''' <summary>XBRLデータ作成</summary>
    Public Class ZaiXBRLReportLogic

        Private ReadOnly userContext As UserContextData

        Private Sub New(ByVal userContext As UserContextData)
            Me.userContext = userContext
        End Sub

        Public Shared Function Create(ByVal userContext As UserContextData) As ZaiXBRLReportLogic
            Return New ZaiXBRLReportLogic(userContext)
        End Function

        ''' <summary>顧問先のXBRL.XMLを作成する</summary>
        Public Sub Start(ByVal data As Data.ZaiXBRLReportShijiData)
            Dim komonsaki = userContext.Komonsaki
            Dim doc As New XmlDocument()
            Dim root As XmlElement = doc.CreateElement("XBRL")
            doc.AppendChild(root)
            Dim head As XmlElement = Add(root, "Komonsaki")
            head.SetAttribute("ID", komonsaki.KomonsakiID)
            head.SetAttribute("Name", komonsaki.Name)
            head.SetAttribute("From", komonsaki.FromJigyoNendo.ToString("yyyy-MM-dd"))
            head.SetAttribute("To", komonsaki.ToJigyoNendo.ToString("yyyy-MM-dd"))
            Dim sakusei As XmlElement = Add(root, "Sakusei")
            sakusei.SetAttribute("Day", data.SakuseiDay)
            sakusei.SetAttribute("NM", data.SakuseiNM)
            sakusei.SetAttribute("Soft", data.SoftNM)
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Using cmd As New SqlCommand("SELECT K.KamokuCode, K.KamokuName, " &
                        "(SELECT SUM(D.KariKingaku) FROM M_ZaiShiwakeDenpyo AS D WHERE D.JimushoID = K.JimushoID AND D.NaibuID = K.NaibuID AND D.KariKamokuNaibuID = K.KamokuNaibuID AND D.DeleteKbn = 0 AND D.DenpyoDate BETWEEN @From AND @To), " &
                        "(SELECT SUM(D.KashiKingaku) FROM M_ZaiShiwakeDenpyo AS D WHERE D.JimushoID = K.JimushoID AND D.NaibuID = K.NaibuID AND D.KashiKamokuNaibuID = K.KamokuNaibuID AND D.DeleteKbn = 0 AND D.DenpyoDate BETWEEN @From AND @To) " &
                        "FROM M_ZaiKanjoKamoku AS K WHERE K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID ORDER BY K.KamokuCode", con)
                    cmd.Parameters.AddWithValue("@JimushoID", userContext.JimushoID)
                    cmd.Parameters.AddWithValue("@NaibuID", komonsaki.NaibuID)
                    cmd.Parameters.AddWithValue("@From", komonsaki.FromJigyoNendo)
                    cmd.Parameters.AddWithValue("@To", komonsaki.ToJigyoNendo)
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            Dim kamoku As XmlElement = Add(root, "Kamoku")
                            kamoku.SetAttribute("Code", Convert.ToString(reader(0)))
                            kamoku.SetAttribute("Name", Convert.ToString(reader(1)))
                            kamoku.SetAttribute("Kari", Amount(reader(2)))
                            kamoku.SetAttribute("Kashi", Amount(reader(3)))
                        End While
                    End Using
                End Using
            End Using
            Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "JalnorexSoftware", "ePAP", "Dss", "XML", komonsaki.KomonsakiID)
            Directory.CreateDirectory(folder)
            doc.Save(Path.Combine(folder, "XBRL.XML"))
        End Sub

        Private Shared Function Add(ByVal parent As XmlElement, ByVal name As String) As XmlElement
            Return DirectCast(parent.AppendChild(parent.OwnerDocument.CreateElement(name)), XmlElement)
        End Function

        Private Shared Function Amount(ByVal value As Object) As String
            Return If(IsDBNull(value), 0D, Convert.ToDecimal(value)).ToString("0")
        End Function

    End Class

End Namespace
