Imports System.IO
Imports MimeKit

'Dispatch importers that write NFIRS incidents: each importer form, behind the licence check, reads a
'dispatch message (body, PDF or text attachment) from the local dovecot mailbox of ImporterTests and writes an
'Incidents row with its address, type and times; times come from the units listed in FireStation.ApparatusList.
Public Class NfirsImporterTests
    Implements IClassFixture(Of Mailbox)

    Private ReadOnly importer As ImporterTests
    Private ReadOnly box As Mailbox

    Public Sub New(box As Mailbox)
        Me.box = box
        importer = New ImporterTests(box)
    End Sub

    'The message with the given send time (the importers without times in the text take the mail's date).
    Private Shared Function Sent(m As MimeMessage, Optional time As String = "2024-06-08 09:15") As MimeMessage
        m.Date = New DateTimeOffset(Date.Parse(time))
        Return m
    End Function

    'Number, nature, address and city, then dispatch, enroute, on scene and close as date and time.
    Private Shared Function Incident(customer As Integer) As String
        Return ImporterTests.Rows("SELECT LocalIncidentNumber, IncidentDescription, LocNumberPost, LocPrefix, LocStreetName, LocStreetType, City, " &
            "CONCAT(DispatchDateNFIRS, ' ', DispatchTimeNFIRS), CONCAT(EnrouteDateNFIRS, ' ', EnrouteTimeNFIRS), CONCAT(OnSceneDateNFIRS, ' ', OnsceneTimeNFIRS), " &
            "CONCAT(CloseDateNFIRS, ' ', CloseTimeNFIRS) FROM Incidents WHERE Customers_CustomerID = @p0", customer)
    End Function

    <Fact>
    Public Sub Erie()
        Dim c = importer.Run(Of Data_Demon.frmErie_Importer)("E1", "", Sent(ImporterTests.Mail(ImporterTests.Text("nfirs_erie.txt")), "2024-06-08 14:30"),
                                                             ImporterTests.Mail("Lunch at noon", from:="chief@county.example"))
        Assert.Equal("|STRUCTURE FIRE|123||MAIN|ST|AMHERST|2024-06-08 14:30|2024-06-08 |2024-06-08 |2024-06-08 ", Incident(c))
        Assert.Equal(0, box.Count)
    End Sub

    <Fact>
    Public Sub Montgomery()
        Dim c = importer.Run(Of Data_Demon.frmMontgomery_Importer)("E1", "", ImporterTests.Mail(ImporterTests.Text("nfirs_montgomery.txt")),
                                                                   ImporterTests.Mail("Training tonight", subject:="Drill"))
        Assert.Equal("|STRUCTURE FIRE|123||MAIN|ST|CANAJOHARIE|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Incident(c))
        Assert.Equal(0, box.Count)
    End Sub

    <Fact>
    Public Sub CalnoLio()
        Dim c = importer.Run(Of Data_Demon.frmCalnoLio_Importer)("E1", "", ImporterTests.Mail(ImporterTests.Text("nfirs_calnolio.txt")),
                                                                 ImporterTests.Mail("CALNOLIO FIRE DEPT" & vbLf & "Complaint #24-009999"))
        Assert.Equal("24-001234|STRUCTURE FIRE|123||MAIN|ST|SPRINGFIELD|2024-06-08 09:15|2024-06-08 |2024-06-08 09:22|2024-06-08 10:05", Incident(c))
        'A street type of three letters leaves the street name.
        Dim d = importer.Run(Of Data_Demon.frmCalnoLio_Importer)("E1", "", ImporterTests.Mail(ImporterTests.Text("nfirs_calnolio.txt").Replace("MAIN ST", "PARK AVE")))
        Assert.Equal("24-001234|STRUCTURE FIRE|123||PARK|AVE|SPRINGFIELD|2024-06-08 09:15|2024-06-08 |2024-06-08 09:22|2024-06-08 10:05", Incident(d))
        'A report without a complaint number after a repeated one goes in; so does one whose municipality comes before the cross street.
        Dim u = importer.Run(Of Data_Demon.frmCalnoLio_Importer)("E1", "", ImporterTests.Mail(ImporterTests.Text("nfirs_calnolio.txt")), ImporterTests.Mail(ImporterTests.Text("nfirs_calnolio.txt")),
                                                                 ImporterTests.Mail(ImporterTests.Text("nfirs_calnolio.txt").Replace("Complaint #24-001234", "")),
                                                                 ImporterTests.Mail(ImporterTests.Text("nfirs_calnolio.txt").Replace("24-001234", "24-001235").Replace("Cross Street:   Municipality: SPRINGFIELD  Business: ACME", "Municipality: SPRINGFIELD  Business: ACME  Cross Street:")))
        Assert.Equal(";24-001234;24-001235", ImporterTests.Rows("SELECT LocalIncidentNumber FROM Incidents WHERE Customers_CustomerID = @p0 ORDER BY LocalIncidentNumber", u))
    End Sub

    <Fact>
    Public Sub Ontario()
        Dim c = importer.Run(Of Data_Demon.frmOntario_Importer)("E1", "", ImporterTests.Mail(ImporterTests.Text("nfirs_ontario.txt").Replace("123 MAIN ST", "123 MAIN AVE")))
        Assert.Equal("F24012345|STRUCTURE FIRE|123||MAIN|AVE|CANANDAIGUA|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Incident(c))
        'An apartment stays with its incident: the next mail, without one, stores none.
        Dim d = importer.Run(Of Data_Demon.frmOntario_Importer)("E1", "", ImporterTests.Mail(ImporterTests.Text("nfirs_ontario.txt").Replace("123 MAIN ST", "123 MAIN ST APT 4")),
                                                                ImporterTests.Mail(ImporterTests.Text("nfirs_ontario.txt").Replace("F24012345", "F24012346")))
        Assert.Equal("F24012345|APT 4;F24012346|", ImporterTests.Rows("SELECT LocalIncidentNumber, Appartment FROM Incidents WHERE Customers_CustomerID = @p0 ORDER BY LocalIncidentNumber", d))
    End Sub

    <Fact>
    Public Sub Dalnovio()
        Dim c = importer.Run(Of Data_Demon.frmDalnovio_Importer)("E1", "", ImporterTests.Mail(ImporterTests.Text("nfirs_dalnovio.txt")))
        Assert.Equal("24-001234|STRUCTURE FIRE|123||MAIN|ST|SPRINGFIELD|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Incident(c))
        'A report whose incident the database refuses stays on the server.
        ImporterTests.Refusing("Incidents", Sub() importer.Run(Of Data_Demon.frmDalnovio_Importer)("E1", "", ImporterTests.Mail(ImporterTests.Text("nfirs_dalnovio.txt"))))
        Assert.Equal(1, box.Count)
    End Sub

    'A call that runs past midnight keeps the dates of its unit rows.
    <Fact>
    Public Sub DalnovioPastMidnight()
        Dim c = importer.Run(Of Data_Demon.frmDalnovio_Importer)("E1", "", ImporterTests.Mail(ImporterTests.Text("nfirs_dalnovio.txt").Replace("06/08/24 09:15", "06/08/24 23:58").
            Replace("06/08/24 09:17:00", "06/09/24 00:02:00").Replace("06/08/24 09:22:00", "06/09/24 00:08:00").Replace("06/08/24 10:05:00", "06/09/24 01:00:00")))
        Assert.Equal("24-001234|STRUCTURE FIRE|123||MAIN|ST|SPRINGFIELD|2024-06-08 23:58|2024-06-09 00:02|2024-06-09 00:08|2024-06-09 01:00", Incident(c))
    End Sub

    'The summary PDF is picked in the importer's file dialog.
    <Fact>
    Public Sub IxtatecPdf()
        Dim pdf = Path.Combine(Path.GetTempPath(), "ixtatec_summary.pdf")
        File.WriteAllBytes(pdf, ImporterTests.PdfOf(ImporterTests.Text("nfirs_ixtatec.txt")))
        Dim c As Integer
        Using picker As New DialogWatcher()
            picker.OnShown("DialogForm") = Sub(d) DialogWatcher.PickFile(Application.OpenForms.OfType(Of Data_Demon.frmIxtatec_Importer)().First().OpenIncidentFileDialog, pdf)
            c = importer.Run(Of Data_Demon.frmIxtatec_Importer)("E1", "")
        End Using
        Assert.Equal("20240608_09:15|STRUCTURE|123||MAIN|ST|SPRINGFIELD|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Incident(c))
    End Sub

    'The Caldavel clear report, and the Ixsatra close from the second county's sender and subject (PopEmailFilter_2, PopSubjectFilter_2).
    <Fact>
    Public Sub CaldavelClearReport()
        Dim c = importer.Run(Of Data_Demon.frmCaldavel_Ixsatra_Importer)("E1", ", PopEmailFilter_2 = 'ixsatra@county.example', PopSubjectFilter_2 = 'Close'",
                                                                         ImporterTests.Mail(ImporterTests.Text("nfirs_caldavel_ixsatra.txt")),
                                                                         ImporterTests.Mail(ImporterTests.Text("nfirs_ixsatra.txt"), subject:="Incident Close", from:="ixsatra@county.example"))
        Assert.Equal("24-001234|STRUCTURE FIRE|123||MAIN|ST|SPRINGFIELD|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05;" &
                     "24-005678|BRUSH FIRE|17||PINE|AVE||2024-06-08 11:40|2024-06-08 11:42|2024-06-08 11:47|2024-06-08 12:30", Incident(c))
        'E1 does not take E11's dispatch time.
        Dim d = importer.Run(Of Data_Demon.frmCaldavel_Ixsatra_Importer)("E1", ", PopEmailFilter_2 = 'ixsatra@county.example', PopSubjectFilter_2 = 'Close'",
                                                                         ImporterTests.Mail(ImporterTests.Text("nfirs_ixsatra.txt").Replace("END", "E11 DISP 06/08/24 11:50:00" & vbLf & "END"), subject:="Incident Close", from:="ixsatra@county.example"))
        Assert.Equal("24-005678|BRUSH FIRE|17||PINE|AVE||2024-06-08 11:40|2024-06-08 11:42|2024-06-08 11:47|2024-06-08 12:30", Incident(d))
        Assert.Equal(0, box.Count)
    End Sub

    'An Ixsatra close sent twice goes in once, and the Caldavel clear report after it still goes in.
    <Fact>
    Public Sub CaldavelClearReportAfterARepeatedIxsatraClose()
        Dim close = ImporterTests.Text("nfirs_ixsatra.txt")
        Dim c = importer.Run(Of Data_Demon.frmCaldavel_Ixsatra_Importer)("E1", ", PopEmailFilter_2 = 'ixsatra@county.example', PopSubjectFilter_2 = 'Close'",
                                                                         ImporterTests.Mail(close, subject:="Incident Close", from:="ixsatra@county.example"),
                                                                         ImporterTests.Mail(close, subject:="Incident Close", from:="ixsatra@county.example"),
                                                                         ImporterTests.Mail(ImporterTests.Text("nfirs_caldavel_ixsatra.txt")))
        Assert.Equal("24-005678|BRUSH FIRE|17||PINE|AVE||2024-06-08 11:40|2024-06-08 11:42|2024-06-08 11:47|2024-06-08 12:30;" &
                     "24-001234|STRUCTURE FIRE|123||MAIN|ST|SPRINGFIELD|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Incident(c))
        Assert.Equal(0, box.Count)
    End Sub

    'The Onondaga County text attachment, from the second sender (PopEmailFilter_2); a later mail without an
    'attachment imports nothing, not the attachment before it again.
    <Fact>
    Public Sub OnondagaOswegoTextAttachment()
        Dim settings = ", popEmailFilter = 'oswego@county.example', PopEmailFilter_2 = 'dispatch@county.example', PopSubjectFilter_2 = '', ApparatusList_2 = 'E1', FireOffset_2 = 0"
        Dim c = importer.Run(Of Data_Demon.frmOnondaga_Oswego_Importer)("E1", settings,
                                                                         ImporterTests.Mail("See attached", subject:="Clear", attachment:="report.txt", attachmentData:=System.Text.Encoding.ASCII.GetBytes(ImporterTests.Text("onondaga.txt"))))
        Assert.Equal("F2024-0001234|STRUCTURE FIRE|123||MAIN|ST|TLY|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Incident(c))
        Dim d = importer.Run(Of Data_Demon.frmOnondaga_Oswego_Importer)("E1", settings, ImporterTests.Mail("See attached", subject:="Clear"))
        Assert.Equal("", Incident(d))
        Assert.Equal(0, box.Count)
    End Sub

    'The Galnolix PDF report, from the first sender (popEmailFilter); its street type of three letters leaves the street name.
    <Fact>
    Public Sub GalnolixTorlavexPdf()
        Dim c = importer.Run(Of Data_Demon.frmGalnolix_Torlavex_Importer)("E1", ", PopEmailFilter_2 = 'torlavex@county.example'",
                                                                          ImporterTests.Mail("See attached", attachment:="incident.pdf", attachmentData:=ImporterTests.PdfOf(ImporterTests.Text("nfirs_galnolix.txt").Replace("123 MAIN ST - HILLTOWN", "17 PINE AVE - LAKEVILLE"))))
        Assert.Equal("24-012345|STRUCTURE FIRE|17||PINE|AVE|LAKEVILLE|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Incident(c))
        Assert.Equal(0, box.Count)
    End Sub

    'The Galnolix PDF report, from the first sender (popEmailFilter); its street type of three letters leaves the street name.
    <Fact>
    Public Sub MontgomeryGalnolixPdf()
        Dim c = importer.Run(Of Data_Demon.frmMontgomery_Galnolix_Importer)("E1", ", PopEmailFilter_2 = 'montgomery@county.example'",
                                                                            ImporterTests.Mail("See attached", attachment:="incident.pdf", attachmentData:=ImporterTests.PdfOf(ImporterTests.Text("nfirs_galnolix.txt").Replace("123 MAIN ST - HILLTOWN", "17 PINE AVE - LAKEVILLE"))))
        Assert.Equal("24-012345|STRUCTURE FIRE|17||PINE|AVE|LAKEVILLE|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Incident(c))
        'A Montgomery report, from the second sender, after a repeated Galnolix report goes in.
        Dim galnolix = ImporterTests.PdfOf(ImporterTests.Text("nfirs_galnolix.txt"))
        Dim d = importer.Run(Of Data_Demon.frmMontgomery_Galnolix_Importer)("E1", ", PopEmailFilter_2 = 'montgomery@county.example'",
                                                                            ImporterTests.Mail("See attached", attachment:="incident.pdf", attachmentData:=galnolix),
                                                                            ImporterTests.Mail("See attached", attachment:="incident.pdf", attachmentData:=galnolix),
                                                                            ImporterTests.Mail(ImporterTests.Text("nfirs_montgomery.txt"), from:="montgomery@county.example"))
        Assert.Equal(";24-012345", ImporterTests.Rows("SELECT LocalIncidentNumber FROM Incidents WHERE Customers_CustomerID = @p0 ORDER BY LocalIncidentNumber", d))
        Assert.Equal(0, box.Count)
    End Sub
End Class

'The NERIS importer tests' helpers, for the NFIRS importer tests.
Partial Public Class ImporterTests
    Friend Function Run(Of T As {Form, New})(apparatus As String, settings As String, ParamArray messages() As MimeMessage) As Integer
        Return Import(Of T)(apparatus, settings, messages)
    End Function

    Friend Shared Function Mail(body As String, Optional subject As String = "CAD Dispatch", Optional from As String = "dispatch@county.example",
                                Optional attachment As String = Nothing, Optional attachmentData As Byte() = Nothing) As MimeMessage
        Return Message(body, subject, from, attachment, attachmentData)
    End Function

    Friend Shared Function PdfOf(text As String) As Byte()
        Return Pdf(text)
    End Function

    Friend Shared Function Text(name As String) As String
        Return Sample(name)
    End Function

    Friend Shared Function Rows(sql As String, customer As Integer) As String
        Return Row(sql, customer)
    End Function
End Class
