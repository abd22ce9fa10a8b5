Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports MailKit
Imports MailKit.Net.Imap
Imports MimeKit

'Dispatch importers that write NERIS incidents: each importer form, behind the licence check, reads
'a dispatch message from a local dovecot mailbox, writes the incident, its location and its units, and
'deletes the message.
Public Class ImporterTests
    Implements IClassFixture(Of Mailbox)

    Private ReadOnly box As Mailbox

    ''' <summary>
    ''' xUnit builds a new test-class instance for every test but passes the same Mailbox fixture
    ''' each time, so clearing it here gives every test an empty inbox. That is what the closing
    ''' box.Count assertions rely on.
    ''' </summary>
    Public Sub New(box As Mailbox)
        Me.box = box
        box.Clear()
        ' The seed runs only when StreetTypeList is empty, so later constructions add no duplicate
        ' pairs. These short/long pairs are what the Location assertions expect in sn_post_type,
        ' for example ST in a report stored as Street. COUNT(*) comes back as a 64-bit value,
        ' hence CLng.
        If CLng(Db.Scalar("SELECT COUNT(*) FROM StreetTypeList")) = 0 Then
            Db.Exec("INSERT INTO StreetTypeList (ShortStreetType, LongStreetType) VALUES ('RD','Road'),('ST','Street'),('AVE','Avenue'),('LN','Lane'),('DR','Drive')")
        End If
    End Sub

    'Puts the messages in the mailbox, points FireStation at it and runs the importer's Get Mail button.
    'Returns the new customer; the importer form is closed afterwards.
    Private Function Import(Of T As {Form, New})(apparatus As String, settings As String, ParamArray messages() As MimeMessage) As Integer
        ' Each import gets its own customer, and every query below filters on
        ' Customers_CustomerID. So two imports in one test (c and d) are read apart even though
        ' earlier rows stay in the tables.
        Dim customer = Db.NewCustomer()
        ' settings is pasted after ApparatusList = @p3, so it must start with a comma. It can add
        ' columns (CountyID, EmsID) or name the server and port again, as the IMAP test does. The
        ' sender and subject filters match Message's defaults; "CAD Dispatch" contains "CAD".
        Db.Exec("UPDATE FireStation SET PopServerName = '127.0.0.1', popPortNumber = @p0, PopEmailAddress = @p1, PopPassword = @p2, " &
                "popEmailFilter = 'dispatch@county.example', popSubjectFilter = 'CAD', `Fire Offset` = 0, `EMS Offset` = 0, NFIRSoffset = 0, ApparatusList = @p3" & settings & " WHERE Customers_CustomerID = @p4",
                box.PopPort, Mailbox.User, Mailbox.Password, apparatus, customer)
        Db.BehindLicence(customer)
        ' File.WriteAllLines below throws when the Data folder is missing, so it is created first.
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Data"))
        ' Messages are appended before the form exists, so the Get Mail run sees them. With none
        ' given, as in the St. Lawrence retry, it only processes what an earlier run left on the
        ' server.
        For Each m In messages
            box.Put(m)
        Next
        ' The New constraint on T is what lets the form be created here without knowing which
        ' importer it is.
        Dim f As New T
        Using watcher As New DialogWatcher()
            ' Show runs the form's Load handler, and DoEvents drains the pending window messages.
            ' The form is then in the state a user would see before pressing the button.
            f.Show()
            Application.DoEvents()
            ' The click handler is private, so it is reached by reflection with the form as
            ' sender. A renamed handler makes GetMethod return Nothing and Invoke throw. An
            ' exception inside the handler arrives wrapped in a TargetInvocationException.
            f.GetType().GetMethod("GetMailButton_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
            'What the importer showed, for a failing test: Data/Import_test_log.txt beside its POP_log.txt.
            File.WriteAllLines(Path.Combine(Application.StartupPath, "Data", "Import_test_log.txt"), watcher.Seen.Concat(
                {"LogListBox", "IncidentListBox"}.SelectMany(Function(n) CType(f.Controls.Find(n, True)(0), ListBox).Items.Cast(Of Object).Select(Function(o) o.ToString()))))
            ' The form closes inside the Using block, so the watcher is disposed only after the
            ' form is gone.
            f.Close()
        End Using
        Return customer
    End Function

    ''' <summary>
    ''' The defaults pass the importers' filters: the sender equals popEmailFilter and the subject
    ''' contains popSubjectFilter. The To address only fills the header, because IMAP APPEND stores
    ''' the message in the folder regardless of recipients.
    ''' </summary>
    Private Shared Function Message(body As String, Optional subject As String = "CAD Dispatch", Optional from As String = "dispatch@county.example",
                                    Optional attachment As String = Nothing, Optional attachmentData As Byte() = Nothing) As MimeMessage
        Dim m As New MimeMessage()
        m.From.Add(MailboxAddress.Parse(from))
        m.To.Add(MailboxAddress.Parse(Mailbox.User & "@localhost"))
        m.Subject = subject
        ' With an attachment, BodyBuilder yields multipart/mixed holding the text and the file.
        ' Without one, the body is a single text/plain part.
        Dim b As New BodyBuilder With {.TextBody = body}
        If attachment IsNot Nothing Then b.Attachments.Add(attachment, attachmentData)
        m.Body = b.ToMessageBody()
        Return m
    End Function

    'A PDF (iTextSharp.LGPLv2.Core) with one paragraph a line of the given sample.
    Private Shared Function Pdf(text As String) As Byte()
        Using ms As New MemoryStream()
            Dim doc As New iTextSharp.text.Document()
            iTextSharp.text.pdf.PdfWriter.GetInstance(doc, ms)
            doc.Open()
            For Each line In text.Split({vbLf}, StringSplitOptions.None)
                doc.Add(New iTextSharp.text.Paragraph(line))
            Next
            ' Closing the document writes the end of the PDF into the stream. MemoryStream.ToArray
            ' still returns the bytes after the stream itself is closed.
            doc.Close()
            Return ms.ToArray()
        End Using
    End Function

    ''' <summary>
    ''' Samples are read from a data folder beside the test assembly, not from the source tree, so
    ''' they must be copied to the build output.
    ''' </summary>
    Private Shared Function Sample(name As String) As String
        Return File.ReadAllText(Path.Combine(Path.GetDirectoryName(GetType(ImporterTests).Assembly.Location), "data", name))
    End Function

    'Runs an import while the database refuses new rows of the table, or the statement given (a trigger stands in for a
    'database that is down).
    Friend Shared Sub Refusing(table As String, import As Action, Optional statement As String = "INSERT")
        ' SIGNAL SQLSTATE '45000' makes every matching statement on the table fail with the given
        ' text. The trigger name is built from the statement kind, so only one refusing trigger
        ' per kind can exist at a time.
        Db.Exec("CREATE TRIGGER refuse_" & statement & " BEFORE " & statement & " ON " & table & " FOR EACH ROW SIGNAL SQLSTATE '45000' SET MESSAGE_TEXT = 'Database unavailable'")
        Try
            import()
        Finally
            ' The drop sits in Finally so the table accepts rows again even when the import
            ' throws. Without it, later tests would fail on the same trigger.
            Db.Exec("DROP TRIGGER refuse_" & statement)
        End Try
    End Sub

    'The incident, its location and its units as one line each, to compare with what the message held.
    Private Shared Function Row(sql As String, customer As Integer) As String
        ' Columns are joined with | and rows with ; in reader order. DateTime values are cut to
        ' minutes, so 09:15:10 becomes 09:15. NULL prints as an empty field through
        ' DBNull.ToString. TIME columns print as TimeSpan, for example 00:05:00, and IS NULL tests
        ' print 1 or 0.
        Dim parts As New List(Of String)
        Using conn As New MySql.Data.MySqlClient.MySqlConnection(Db.ConnectionString), cmd As New MySql.Data.MySqlClient.MySqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@p0", customer)
            conn.Open()
            Using r = cmd.ExecuteReader()
                While r.Read()
                    Dim cols As New List(Of String)
                    For i = 0 To r.FieldCount - 1
                        cols.Add(If(TypeOf r(i) Is DateTime, CDate(r(i)).ToString("yyyy-MM-dd HH:mm"), r(i).ToString()))
                    Next
                    parts.Add(String.Join("|", cols))
                End While
            End Using
        End Using
        Return String.Join(";", parts)
    End Function

    Private Shared Function Incident(customer As Integer) As String
        ' The incident query has no ORDER BY, so the expected strings hold one row, one incident
        ' per import.
        Return Row("SELECT LocalIncidentNumber, Nature, DispatchDate FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @p0", customer)
    End Function

    Private Shared Function Location(customer As Integer) As String
        ' The empty fields in "123||MAIN|Street|||SPRINGFIELD" are an_prefix, an_suffix and
        ' cross_street. That is: no prefix, no suffix, no cross street.
        Return Row("SELECT an_number, an_prefix, sn_street_name, sn_post_type, an_suffix, cross_street, csop_postal_comm FROM NERIS_mod_civic_location WHERE Customers_CustomerID = @p0", customer)
    End Function

    Private Shared Function Units(customer As Integer) As String
        ' Ordering by unit id keeps multi-unit results stable. E1 sorts before E11, and A51 before
        ' E1.
        Return Row("SELECT unit_id_reported, time_dispatch, time_enroute_to_scene, time_on_scene, time_unit_clear FROM NERIS_mod_unit_response WHERE Customers_CustomerID = @p0 ORDER BY unit_id_reported", customer)
    End Function

    <Fact>
    Public Sub Bryx()
        ' An empty apparatus list and no extra settings: this importer's expected unit rows are
        ' not checked.
        Dim c = Import(Of Data_Demon.frmBryx_Importer)("", "", Message(Sample("bryx.txt")))
        'its first timestamp, 2023-06-08 13:15:10 UTC, in Eastern daylight time
        Assert.Equal("0x1234567890ab|250: VEHICLE LOCKOUT|2023-06-08 09:15", Incident(c))
        Assert.Equal("123||FOX FIRE|Road|||LONDON", Location(c))
        ' A count of zero shows the imported message was removed from the server.
        Assert.Equal(0, box.Count)
    End Sub

    <Fact>
    Public Sub Caldavel()
        ' CountyID 'E1' is set to the same text as the apparatus.
        Dim c = Import(Of Data_Demon.frmCaldavel_Importer)("E1", ", CountyID = 'E1'", Message(Sample("caldavel.txt")))
        Assert.Equal("FD24-CAL00123 12345|STRUCTURE FIRE|2024-06-08 09:15", Incident(c))
        Assert.Equal("123||MAIN|Street|||SPRINGFIELD", Location(c))
        Assert.Equal("E1|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Units(c))
        Assert.Equal(0, box.Count)
    End Sub

    'Over IMAP (a server name with "imap" in it; the zone "imap" changes nothing of the address) a sender with a display
    'name passes the sender filter, as over POP: the mail is imported, not deleted as from an unknown sender.
    <Fact>
    Public Sub ImapMailFromTheFilterSenderWithADisplayNameIsImported()
        ' The server is an IPv4-mapped IPv6 loopback with a zone suffix, and the port is replaced
        ' by the IMAP listener's. The display-name sender must still match the bare address in
        ' popEmailFilter.
        Dim c = Import(Of Data_Demon.frmBryx_Importer)("", ", PopServerName = '::ffff:127.0.0.1%imap', popPortNumber = " & box.ImapPort,
                                                       Message(Sample("bryx.txt"), from:="County Dispatch <dispatch@county.example>"))
        Assert.Equal("0x1234567890ab|250: VEHICLE LOCKOUT|2023-06-08 09:15", Incident(c))
        Assert.Equal(0, box.Count)
    End Sub

    'A direction after the street, in two letters or as a word, is the street's suffix (EAST is E).
    <Fact>
    Public Sub CaldavelDirectionAfterTheStreetIsItsSuffix()
        ' Each variant is a fresh import under its own customer. The suffix expected is NE for the
        ' letter form and E for the word form.
        Dim c = Import(Of Data_Demon.frmCaldavel_Importer)("E1", ", CountyID = 'E1'", Message(Sample("caldavel.txt").Replace("123 MAIN ST,", "123 MAIN ST NE,")))
        Assert.Equal("123||MAIN|Street|NE||SPRINGFIELD", Location(c))
        Dim d = Import(Of Data_Demon.frmCaldavel_Importer)("E1", ", CountyID = 'E1'", Message(Sample("caldavel.txt").Replace("123 MAIN ST,", "123 MAIN ST EAST,")))
        Assert.Equal("123||MAIN|Street|E||SPRINGFIELD", Location(d))
        Assert.Equal(0, box.Count)
    End Sub

    <Fact>
    Public Sub Dutches()
        ' CountyID 'ARFD' differs from the apparatus E1, yet the incident number expected has no
        ' ARFD in it.
        Dim c = Import(Of Data_Demon.frmDutches_Importer)("E1", ", CountyID = 'ARFD'", Message(Sample("dutches.txt")))
        Assert.Equal("FD24-00001234|STRUCTURE FIRE|2024-06-08 09:15", Incident(c))
        Assert.Equal("123||MAIN|Street|||MILLBROOK", Location(c))
        Assert.Equal("E1|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Units(c))
        'The common names line gives the site name.
        Dim d = Import(Of Data_Demon.frmDutches_Importer)("E1", ", CountyID = 'ARFD'", Message(Sample("dutches.txt").Replace("Cross Streets", "Common Names: ACME WAREHOUSE" & vbLf & "Cross Streets")))
        Assert.Equal("ACME WAREHOUSE", Row("SELECT nl_site FROM NERIS_mod_civic_location WHERE Customers_CustomerID = @p0", d))
        'One space after "First Unit Dispatched:": the date is read whole.
        Dim e = Import(Of Data_Demon.frmDutches_Importer)("E1", ", CountyID = 'ARFD'", Message(Sample("dutches.txt").Replace("Dispatched:  06/08", "Dispatched: 12/08")))
        Assert.Equal("FD24-00001234|STRUCTURE FIRE|2024-12-08 09:15", Incident(e))
        Assert.Equal(0, box.Count)
    End Sub

    <Fact>
    Public Sub ErieCharms()
        Dim c = Import(Of Data_Demon.frmErie_CHARMS_Importer)("E1", "", Message(Sample("erie_charms.txt").Replace("123 MAIN ST", "123 MAIN AVE")))
        Assert.Equal("24012345|STRUCTURE FIRE|2024-06-08 09:15", Incident(c))
        Assert.Equal("123||MAIN|Avenue|||AMHERST", Location(c))
        Assert.Equal("E1|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Units(c))
        Assert.Equal(0, box.Count)
    End Sub

    <Fact>
    Public Sub GalnolixPdf()
        ' The mail body is only "See attached". All incident data sits in the PDF built from the
        ' sample text.
        Dim c = Import(Of Data_Demon.frmGalnolix_Importer)("E1", "", Message("See attached", attachment:="incident.pdf", attachmentData:=Pdf(Sample("galnolix.txt"))))
        Assert.Equal("24-012345|STRUCTURE FIRE|2024-06-08 09:15", Incident(c))
        Assert.Equal("123||MAIN|Street|||HILLTOWN", Location(c))
        ' The dispatch time expected here is 09:16, unlike the other importers' 09:15, so this
        ' importer takes its dispatch from a different line of the report.
        Assert.Equal("E1|2024-06-08 09:16|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Units(c))
        'A unit listed within the report's last twelve lines is found too.
        Dim d = Import(Of Data_Demon.frmGalnolix_Importer)("E1", "", Message("See attached", attachment:="incident.pdf", attachmentData:=Pdf(Sample("galnolix.txt").Replace("ALARM RESET" & vbLf, "").Replace("ALL UNITS CLEAR" & vbLf, ""))))
        Assert.Equal("E1|2024-06-08 09:16|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Units(d))
        Assert.Equal(0, box.Count)
    End Sub

    <Fact>
    Public Sub WyomingPdf()
        Dim c = Import(Of Data_Demon.frmWyoming_Importer)("E1", "", Message("See attached", attachment:="incident.pdf", attachmentData:=Pdf(Sample("wyoming.txt"))))
        Assert.Equal("24-0012345|STRUCTURE FIRE|2024-06-08 09:15", Incident(c))
        Assert.Equal("123||MAIN|Street|||ARCADE", Location(c))
        Assert.Equal("E1|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Units(c))
        'A street type of three letters leaves the street name.
        Dim d = Import(Of Data_Demon.frmWyoming_Importer)("E1", "", Message("See attached", attachment:="incident.pdf", attachmentData:=Pdf(Sample("wyoming.txt").Replace("123 MAIN ST", "9 MAPLE AVE"))))
        Assert.Equal("9||MAPLE|Avenue|||ARCADE", Location(d))
        Assert.Equal(0, box.Count)
    End Sub

    <Fact>
    Public Sub Ixsatra()
        Dim c = Import(Of Data_Demon.frmIxsatra_Importer)("E1", ", CountyID = 'FD'", Message(Sample("ixsatra.txt")))
        Assert.Equal("24FD-00123|STRUCTURE FIRE|2024-06-08 09:15", Incident(c))
        Assert.Equal("123||MAIN|Street|||", Location(c))
        Assert.Equal("E1|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Units(c))
        'An apartment is cut off the address, so the street type before it is found.
        Dim d = Import(Of Data_Demon.frmIxsatra_Importer)("E1", ", CountyID = 'FD'", Message(Sample("ixsatra.txt").Replace("123 MAIN ST; ACME WAREHOUSE", "55 FACTORY LN APT 3")))
        Assert.Equal("55||FACTORY|Lane|||", Location(d))
        Assert.Equal("APARTMENT|3", Row("SELECT nl_unit_pre_type, nl_unit_value FROM NERIS_mod_civic_location WHERE Customers_CustomerID = @p0", d))
        Assert.Equal(0, box.Count)
    End Sub

    <Fact>
    Public Sub Jefferson()
        Dim c = Import(Of Data_Demon.frmJefferson_Importer)("E1", "", Message(Sample("jefferson.txt")))
        Assert.Equal("24-001234|STRUCTURE FIRE|2024-06-08 09:15", Incident(c))
        Assert.Equal("123||MAIN|Street|||WATERTOWN", Location(c))
        Assert.Equal("E1|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Units(c))
        Assert.Equal(0, box.Count)
    End Sub

    <Fact>
    Public Sub Meldetec()
        Dim c = Import(Of Data_Demon.frmMeldetec_Importer)("E1", ", CountyID = 'FD'", Message(Sample("meldetec.txt")))
        Assert.Equal("24FD-0123|STRUCTURE FIRE|2024-06-08 09:15", Incident(c))
        Assert.Equal("123||MAIN|Street|||SPRINGFIELD", Location(c))
        Assert.Equal("E1|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Units(c))
        Assert.Equal(0, box.Count)
        'A report whose incident the database refuses stays on the server.
        Refusing("NERIS_core_mod_incident", Sub() Import(Of Data_Demon.frmMeldetec_Importer)("E1", ", CountyID = 'FD'", Message(Sample("meldetec.txt"))))
        Assert.Equal(1, box.Count)
    End Sub

    <Fact>
    Public Sub OnondagaTextAttachment()
        ' The report arrives as a text/plain attachment encoded in ASCII, and the body is only
        ' "See attached".
        Dim c = Import(Of Data_Demon.frmOnondaga_Importer)("E1", "", Message("See attached", attachment:="report.txt", attachmentData:=System.Text.Encoding.ASCII.GetBytes(Sample("onondaga.txt"))))
        Assert.Equal("F2024-0001234|STRUCTURE FIRE,  RESIDENTIAL|2024-06-08 09:15", Incident(c))
        Assert.Equal("123||MAIN|Street|||LYSANDER", Location(c))
        Assert.Equal("E1|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Units(c))
        'A unit whose name begins another's (E1, E11) keeps its own times.
        Dim d = Import(Of Data_Demon.frmOnondaga_Importer)("E1,E11", "", Message("See attached", attachment:="report.txt", attachmentData:=System.Text.Encoding.ASCII.GetBytes(
                                                           Sample("onondaga.txt").Replace("END", "E11" & vbTab & "CFC" & vbTab & "OS" & vbTab & "06-08-2024 09:30:00" & vbLf & "END"))))
        Assert.Equal("E1|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05;E11|||2024-06-08 09:30|", Units(d))
        Assert.Equal(0, box.Count)
    End Sub

    <Fact>
    Public Sub Oswego()
        Dim c = Import(Of Data_Demon.frmOswego_Importer)("E1", ", CountyID = 'FD'", Message(Sample("oswego.txt")))
        Assert.Equal("24FD00123|STRUCTURE FIRE|2024-06-08 09:15", Incident(c))
        Assert.Equal("123||MAIN|Street|||SPRINGFIELD", Location(c))
        Assert.Equal("E1|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Units(c))
        'A report sent with an HTML body only is imported too.
        Dim html = Message("")
        ' The text body from Message is replaced by a single text/html part with the report
        ' wrapped in pre tags. The message then has no plain-text part at all.
        html.Body = New TextPart("html") With {.Text = "<pre>" & Sample("oswego.txt") & "</pre>"}
        Dim d = Import(Of Data_Demon.frmOswego_Importer)("E1", ", CountyID = 'FD'", html)
        Assert.Equal("24FD00123|STRUCTURE FIRE|2024-06-08 09:15", Incident(d))
        'An apartment is cut off the address, and RM inside a word is no room.
        Dim u = Import(Of Data_Demon.frmOswego_Importer)("E1", ", CountyID = 'FD'", Message(Sample("oswego.txt").Replace("123 MAIN ST; ACME WAREHOUSE", "55 FARM RD APT 3")))
        Assert.Equal("55||FARM|Road|||SPRINGFIELD|3", Row("SELECT an_number, an_prefix, sn_street_name, sn_post_type, an_suffix, cross_street, csop_postal_comm, nl_unit_value FROM NERIS_mod_civic_location WHERE Customers_CustomerID = @p0", u))
        Assert.Equal(0, box.Count)
    End Sub

    <Fact>
    Public Sub Pelrinor()
        Dim c = Import(Of Data_Demon.frmPelrinor_Importer)("E1", ", CountyID = 'FD'", Message(Sample("pelrinor.txt")))
        Assert.Equal("24FD-00123|STRUCTURE FIRE|2024-06-08 09:15", Incident(c))
        Assert.Equal("123||MAIN|Street|||SPRINGFIELD", Location(c))
        Assert.Equal("E1|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Units(c))
        'Dates with a four-digit year and a status after the time, as the dispatch center writes them.
        Dim d = Import(Of Data_Demon.frmPelrinor_Importer)("E1", ", CountyID = 'FD'", Message(Sample("pelrinor.txt").Replace("/24", "/2025").Replace("09:15:10", "09:15:10 Status: CMPLT")))
        Assert.Equal("24FD-00123|STRUCTURE FIRE|2025-06-08 09:15", Incident(d))
        Assert.Equal("E1|2025-06-08 09:15|2025-06-08 09:17|2025-06-08 09:22|2025-06-08 10:05", Units(d))
        Assert.Equal(0, box.Count)
    End Sub

    <Fact>
    Public Sub Solnolor()
        Dim c = Import(Of Data_Demon.frmSolnolor_Importer)("E1", ", CountyID = 'SFD'", Message(Sample("solnolor.txt")))
        Assert.Equal("24SFD0123|STRUCTURE FIRE|2024-06-08 09:15", Incident(c))
        Assert.Equal("123||MAIN|Street|||SPRINGFIELD", Location(c))
        Assert.Equal("E1|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Units(c))
        Assert.Equal(0, box.Count)
    End Sub

    <Fact>
    Public Sub StLawrence()
        Dim c = Import(Of Data_Demon.frmStLawrence_Importer)("E1", "", Message(Sample("stlawrence.txt")))
        Assert.Equal("24-001234|STRUCTURE FIRE|2024-06-08 09:15", Incident(c))
        Assert.Equal("123||MAIN|Street|||", Location(c))
        Assert.Equal("E1|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Units(c))
        Assert.Equal(0, box.Count)
        'A report whose incident the database refuses stays on the server, and the next run imports it.
        Refusing("NERIS_core_mod_incident", Sub() Import(Of Data_Demon.frmStLawrence_Importer)("E1", "", Message(Sample("stlawrence.txt"))))
        Assert.Equal(1, box.Count)
        ' The retry passes no messages, so it imports what the refused run left. It runs under a
        ' new customer, which is why the incident is read through d.
        Dim d = Import(Of Data_Demon.frmStLawrence_Importer)("E1", "")
        Assert.Equal("24-001234|STRUCTURE FIRE|2024-06-08 09:15", Incident(d))
        Assert.Equal(0, box.Count)
    End Sub

    <Fact>
    Public Sub Tioga()
        Dim c = Import(Of Data_Demon.frmTioga_Importer)("E1", ", CountyID = 'T'", Message(Sample("tioga.txt")))
        Assert.Equal("F24-T00123|STRUCTURE FIRE|2024-06-08 09:15", Incident(c))
        ' This importer stores the street type as written (ST), not through StreetTypeList.
        Assert.Equal("123||MAIN|ST|||", Location(c))
        Assert.Equal("E1|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Units(c))
        'A site named RIVERVIEW APTS keeps its name and is no apartment.
        Dim s = Import(Of Data_Demon.frmTioga_Importer)("E1", ", CountyID = 'T'", Message(Sample("tioga.txt").Replace("ACME WAREHOUSE", "RIVERVIEW APTS")))
        Assert.Equal("RIVERVIEW APTS|", Row("SELECT nl_site, nl_unit_value FROM NERIS_mod_civic_location WHERE Customers_CustomerID = @p0", s))
        'A report labelled "Incident:" keeps its whole number; a unit without an en route time has no turnout or travel time (NULL, not 00:00:00).
        Dim u = Import(Of Data_Demon.frmTioga_Importer)("E1", ", CountyID = 'T'", Message(Sample("tioga.txt").Replace("Incident #:", "Incident:").Replace("E1 ENRT 06/08/24 09:17:00" & vbLf, "")))
        ' The join matches Incident_incidentID to IncidentID, so each unit row comes paired with
        ' its own incident's number.
        Assert.Equal("F24-T00123|1|1", Row("SELECT LocalIncidentNumber, time_turnout IS NULL, time_travel IS NULL FROM NERIS_core_mod_incident JOIN NERIS_mod_unit_response ON Incident_incidentID = IncidentID WHERE NERIS_core_mod_incident.Customers_CustomerID = @p0", u))
        Assert.Equal(0, box.Count)
    End Sub

    <Fact>
    Public Sub Torlavex()
        Dim c = Import(Of Data_Demon.frmTorlavex_Importer)("E1", "", Message(Sample("torlavex.txt")))
        Assert.Equal("FD24-TOR00123 12345|STRUCTURE FIRE|2024-06-08 09:15", Incident(c))
        Assert.Equal("123||MAIN|Street|||SPRINGFIELD", Location(c))
        Assert.Equal("E1|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Units(c))
        'A unit without its dispatched time has no turnout time (NULL, not 00:00:00); its travel time stays.
        Dim d = Import(Of Data_Demon.frmTorlavex_Importer)("E1", "", Message(Sample("torlavex.txt").Replace("Dispatched: 06/08/2024 09:15:30" & vbLf, "")))
        ' Worked from the first import's times: en route 09:17 and on scene 09:22 give a travel
        ' time of 00:05:00. Without a dispatch time, turnout is NULL and prints as an empty field.
        Assert.Equal("|00:05:00", Row("SELECT time_turnout, time_travel FROM NERIS_mod_unit_response WHERE Customers_CustomerID = @p0", d))
        Assert.Equal(0, box.Count)
    End Sub

    <Fact>
    Public Sub Welvivia()
        Dim c = Import(Of Data_Demon.frmWelvivia_Importer)("E1", ", CountyID = 'WFD'", Message(Sample("welvivia.txt")))
        Assert.Equal("24WFD123|STRUCTURE FIRE|2024-06-08 09:15", Incident(c))
        Assert.Equal("123||MAIN|Street|||SPRINGFIELD", Location(c))
        Assert.Equal("E1|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Units(c))
        Assert.Equal(0, box.Count)
        'A report whose incident the database refuses stays on the server.
        Refusing("NERIS_core_mod_incident", Sub() Import(Of Data_Demon.frmWelvivia_Importer)("E1", ", CountyID = 'WFD'", Message(Sample("welvivia.txt"))))
        Assert.Equal(1, box.Count)
    End Sub

    <Fact>
    Public Sub IxnotoFire()
        Dim c = Import(Of Data_Demon.frmIxnoto_Importer)("E1", ", CountyID = 'F'", Message(Sample("ixnoto.txt")))
        Assert.Equal("F24-001234|STRUCTURE FIRE|2024-06-08 09:15", Incident(c))
        Assert.Equal("123||MAIN|Street|||SPRINGFIELD", Location(c))
        Assert.Equal("E1|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Units(c))
        'A next report whose unit has no CMPLT line yet: the unit's dispatch comes from that report, not the one before.
        Dim d = Import(Of Data_Demon.frmIxnoto_Importer)("E1", ", CountyID = 'F'", Message(Sample("ixnoto.txt")),
                                                         Message(Sample("ixnoto.txt").Replace("E1 CMPLT 06/08/24 10:05:00" & vbLf, "").Replace("06/08/24", "06/09/24").Replace("F24-001234", "F24-001235")))
        Assert.Equal("E1|2024-06-08 09:15|2024-06-08 09:17;E1|2024-06-09 09:15|2024-06-09 09:17",
                     Row("SELECT unit_id_reported, time_dispatch, time_enroute_to_scene FROM NERIS_mod_unit_response WHERE Customers_CustomerID = @p0 ORDER BY time_enroute_to_scene", d))
        Assert.Equal(0, box.Count)
    End Sub

    'An EMS message after a fire message: its close and its EMS unit's dispatch come from its own units' lines.
    <Fact>
    Public Sub IxnotoEmsAfterFire()
        ' EmsID and EmsApparatus mark A51 and A52 as EMS units, so the second message is read as
        ' an EMS incident.
        Dim c = Import(Of Data_Demon.frmIxnoto_Importer)("E1", ", CountyID = 'F', EmsID = 'A', EmsApparatus = 'A51,A52'", Message(Sample("ixnoto.txt")), Message(Sample("ixnoto_ems.txt")))
        ' Ordering by incident number puts A24 before F24. Each close time is the last clear time
        ' from that incident's own units: 04:30 and 10:05.
        Assert.Equal("A24-005678|2024-06-09 04:30;F24-001234|2024-06-08 10:05",
                     Row("SELECT LocalIncidentNumber, close_date_time FROM NERIS_core_mod_incident WHERE Customers_CustomerID = @p0 ORDER BY LocalIncidentNumber", c))
        Assert.Equal("A51|2024-06-09 03:15|2024-06-09 03:17|2024-06-09 03:24|2024-06-09 04:30;E1|2024-06-08 09:15|2024-06-08 09:17|2024-06-08 09:22|2024-06-08 10:05", Units(c))
        Assert.Equal(0, box.Count)
    End Sub

    'A message from another sender or with another subject is not imported (the importers delete it, as their
    'log says: "Unknown Sender..Email Deleted", "Incorrect Subject..Email Deleted").
    <Fact>
    Public Sub MessagesOutsideTheFiltersAreNotImported()
        ' One message fails the sender filter and the other fails the subject filter.
        Dim c = Import(Of Data_Demon.frmCaldavel_Importer)("E1", ", CountyID = 'E1'", Message(Sample("caldavel.txt"), from:="someone@else.example"),
                                                          Message(Sample("caldavel.txt"), subject:="Lunch"))
        ' No incident rows means an empty string. A box count of zero means both messages were
        ' deleted rather than left.
        Assert.Equal("", Incident(c))
        Assert.Equal(0, box.Count)
    End Sub

    'Setup tab: the mailbox settings are saved to FireStation with the save button.
    <Fact>
    Public Sub SavingTheMailboxSettingsStoresThemInFireStation()
        Dim customer = Db.NewCustomer()
        ' The port starts at 110, so the 993 stored afterwards can only come from the typed value.
        Db.Exec("UPDATE FireStation SET `Fire Offset` = 0, `EMS Offset` = 0, NFIRSoffset = 0, popPortNumber = 110 WHERE Customers_CustomerID = @p0", customer)
        Db.BehindLicence(customer)
        Dim f As New Data_Demon.frmBryx_Importer
        f.Show()
        ' The mailbox settings boxes are on the second tab, which is selected before they are
        ' filled.
        f.TabControl1.SelectedTab = f.TabPage2
        Application.DoEvents()
        'Typed in as a user does: each box takes the focus, gets its text and is validated when the next one takes it.
        Dim type = Sub(box As Control, text As String)
                       f.ActiveControl = box
                       box.Text = text
                   End Sub
        type(f.PortNumber2, "993")
        type(f.PopServerNameTextBox2, "imap.county.example")
        type(f.UserextBox2, "station7")
        type(f.FromTextBox2, "cad@county.example")
        ' Moving the focus back to the port box takes it off the last typed box, so that box is
        ' validated before the save handler runs.
        f.ActiveControl = f.PortNumber2
        ' The save handler is private too and is called by reflection, like the Get Mail handler
        ' in Import.
        f.GetType().GetMethod("PicSave_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
        f.Close()
        Assert.Equal("imap.county.example|station7|cad@county.example|993",
                     Row("SELECT PopServerName, PopEmailAddress, popEmailFilter, popPortNumber FROM FireStation WHERE Customers_CustomerID = @p0", customer))
    End Sub
End Class

'dovecot on 127.0.0.1 for one user from a passwd-file, with a Maildir under a temporary folder. Started for the
'test class and stopped (its own process, by id) when the class is done.
Public Class Mailbox
    Implements IDisposable
    ''' <summary>
    ''' These values go both into the passwd file below and into FireStation in Import, so the
    ''' importers log in as this user.
    ''' </summary>
    Public Const User As String = "dispatch"
    Public Const Password As String = "secret"
    ''' <summary>
    ''' Both ports are picked by field initialisers, which run before the constructor body. The
    ''' config text can therefore use them.
    ''' </summary>
    Public ReadOnly PopPort As Integer = FreePort()
    Public ReadOnly ImapPort As Integer = FreePort()
    ''' <summary>
    ''' Using the process id in the folder name keeps mailboxes of test runs in separate processes
    ''' apart.
    ''' </summary>
    Private ReadOnly dir As String = Path.Combine(Path.GetTempPath(), "dd-mailbox-" & Process.GetCurrentProcess().Id)
    Private ReadOnly dovecot As Process

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(dir, "run"))
        Directory.CreateDirectory(Path.Combine(dir, "home"))
        ' Run trims the output of id, so uid is the bare number, for example 1000.
        Dim uid = Run("id", "-u"), gid = Run("id", "-g"), who = Run("id", "-un")
        Dim extra = ""
        ' When running as root, the mail user becomes 65534 and the home folder is handed to it.
        ' Otherwise dovecot's internal and login users are set to the current user, so dovecot
        ' runs without root.
        If uid = "0" Then
            uid = "65534" : gid = "65534"
            Run("chown", "65534:65534 " & Path.Combine(dir, "home"))
        Else
            extra = "default_internal_user = " & who & vbLf & "default_login_user = " & who & vbLf
        End If
        ' One passwd-file line: name, {PLAIN} password, uid, gid, an empty field, the home folder,
        ' then the empty remaining fields.
        File.WriteAllText(Path.Combine(dir, "passwd"), $"{User}:{{PLAIN}}{Password}:{uid}:{gid}::{Path.Combine(dir, "home")}::" & vbLf)
        ' Plain-text logins are allowed with SSL off, matching the tests' unencrypted connections.
        ' The imaps and pop3s listeners are turned off with port 0. Maildir sits under the home
        ' folder.
        File.WriteAllText(Path.Combine(dir, "dovecot.conf"), extra &
            $"protocols = pop3 imap
listen = 127.0.0.1
base_dir = {dir}/run
state_dir = {dir}/run
log_path = {dir}/dovecot.log
ssl = no
disable_plaintext_auth = no
auth_mechanisms = plain login
mail_location = maildir:~/Maildir
pop3_uidl_format = %08Xu%08Xv
passdb {{
  driver = passwd-file
  args = {dir}/passwd
}}
userdb {{
  driver = passwd-file
  args = {dir}/passwd
}}
service imap-login {{
  inet_listener imap {{
    port = {ImapPort}
  }}
  inet_listener imaps {{
    port = 0
  }}
}}
service pop3-login {{
  inet_listener pop3 {{
    port = {PopPort}
  }}
  inet_listener pop3s {{
    port = 0
  }}
}}
")
        ' -F keeps dovecot in the foreground, so this Process is dovecot itself and Dispose can
        ' kill it by id.
        dovecot = Process.Start(New ProcessStartInfo("/usr/sbin/dovecot", $"-F -c {dir}/dovecot.conf") With {.UseShellExecute = False})
        ' The loop waits up to 100 tries of 100 ms for the IMAP port to accept a connection. If it
        ' never does, the loop ends silently and the first Inbox call fails.
        For i = 1 To 100
            Try
                Using t As New TcpClient("127.0.0.1", ImapPort)
                End Using
                Exit For
            Catch
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

    'A free port below 10000: the importers' port boxes go up to 9999.
    Private Shared Function FreePort() As Integer
        ' The Static local keeps one Random for both calls, so the two ports come from one
        ' sequence.
        Static rnd As New Random()
        Do
            ' Random.Next excludes the upper bound, so ports run from 9000 to 9998.
            Dim port = rnd.Next(9000, 9999)
            Try
                ' Start throws when the port is taken. The empty Catch sends the loop on to
                ' another random port.
                Dim l As New TcpListener(IPAddress.Loopback, port)
                l.Start()
                l.Stop()
                Return port
            Catch
            End Try
        Loop
    End Function

    Private Shared Function Run(cmd As String, args As String) As String
        ' Output is read to the end before WaitForExit, so the child's output is fully drained
        ' before the wait.
        Using p = Process.Start(New ProcessStartInfo(cmd, args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim s = p.StandardOutput.ReadToEnd().Trim()
            p.WaitForExit()
            Return s
        End Using
    End Function

    ''' <summary>
    ''' Each call opens its own IMAP session, runs work on the read-write inbox and returns the
    ''' message count. The count is read after work, so it reflects what work did.
    ''' </summary>
    Private Function Inbox(work As Action(Of MailKit.IMailFolder)) As Integer
        Using c As New ImapClient()
            c.Connect("127.0.0.1", ImapPort, MailKit.Security.SecureSocketOptions.None)
            c.Authenticate(User, Password)
            c.Inbox.Open(MailKit.FolderAccess.ReadWrite)
            work(c.Inbox)
            Dim n = c.Inbox.Count
            ' Disconnect(True) logs out cleanly before the client is disposed.
            c.Disconnect(True)
            Return n
        End Using
    End Function

    Public Sub Put(m As MimeMessage)
        ' APPEND stores the message straight in the inbox, with no delivery step.
        Inbox(Sub(f) f.Append(m))
    End Sub

    Public Function Count() As Integer
        ' An empty action leaves only the count that Inbox returns.
        Return Inbox(Sub(f)
                     End Sub)
    End Function

    Public Function Subjects() As List(Of String)
        Dim s As New List(Of String)
        ' Indexes 0 to -1 fetch envelopes for every message in the folder.
        Inbox(Sub(f) s.AddRange(f.Fetch(0, -1, MailKit.MessageSummaryItems.Envelope).Select(Function(x) x.Envelope.Subject)))
        Return s
    End Function

    Public Sub Clear()
        Inbox(Sub(f)
                  ' Every message is flagged deleted, then expunged. Both steps are skipped when
                  ' the folder is already empty.
                  If f.Count > 0 Then f.AddFlags(Enumerable.Range(0, f.Count).ToList(), MailKit.MessageFlags.Deleted, True) : f.Expunge()
              End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Waiting for exit after Kill lets dovecot release its files before the folder is deleted.
        dovecot.Kill()
        dovecot.WaitForExit()
        Directory.Delete(dir, True)
    End Sub
End Class
