' Runs the attachment and follow-up actions of the event attendance form. Attachment names for the
' current customer and event are kept in a MySQL table and the files sit in an FTP-over-TLS
' folder; uploads write the remote file first and add the row only after that succeeds, while
' deletes remove the row first and the remote file second. Downloads and deletes run on background
' threads and reach the form through Invoke; uploads run on the form's thread, with callers
' setting the shared SourcePath field before each UploadAttachment call and then refreshing the
' list. The form also saves pending attendance edits before opening the share-calendar dialog, and
' copies the event onto each attendee's training records.
Imports MySql.Data.MySqlClient
Imports System.Threading
Imports System.IO

Partial Public Class frmEventAttendance
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The share-calendar dialog opens only after Validate, EndEdit and UpdateAll all succeed. If
    ''' any of them throws, the current edit is cancelled and the message is shown, and the inner
    ''' Try stops a failure during that recovery from escaping the handler.
    ''' </summary>
    Private Sub PicSend_Click(sender As Object, e As EventArgs) Handles PicSend.Click
        Try
            'end edit here
            Me.Validate()
            Me.AttendanceBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.DataDemonDataSet)
            frmShareCalendar.ShowDialog()
        Catch ex As Exception
            Try
                Me.AttendanceBindingSource.CancelEdit()
                Me.Cursor = Cursors.Default
                MessageBox.Show(ex.Message, "Save Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Every tab change calls LoadAttachmentList, which does nothing unless the tab at index 2 is
    ''' selected.
    ''' </summary>
    Private Sub ApparatusTabControl_SelectionChanged(sender As Object, e As EventArgs) Handles EventsTabControl.SelectedIndexChanged
        LoadAttachmentList()
    End Sub
    ''' <summary>
    ''' Rebuilds the list box from the distinct stored names for GlobalCustomerID and the event ID
    ''' text, sorted by name. The list is cleared before the query, so a failed query leaves it
    ''' empty. It touches controls directly, so background threads must reach it through Invoke, as
    ''' DeleteAttachment does.
    ''' </summary>
    Private Sub LoadAttachmentList()
        Try
            If EventsTabControl.SelectedIndex = 2 Then
                Dim MysqlConnection As MySqlConnection
                Dim dr As MySqlDataReader = Nothing
                Dim sql As String
                Dim cmd As MySqlCommand = Nothing
                Me.Cursor = Cursors.WaitCursor
                AttachmentsListBox.Items.Clear()
                'LOAD DATABASE RECORDS FOR WORKING WITH
                MysqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
                Try
                MysqlConnection.Open()
                sql = "SELECT DISTINCT(AttachmentFileName) FROM EventAttachments " +
            "WHERE Customers_CustomerID = @Customers_CustomerID AND Attendance_EventID = @Attendance_EventID " +
            " ORDER BY AttachmentFileName"
                cmd = New MySqlCommand(sql, MysqlConnection)
                cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
                cmd.Parameters.Add("@Attendance_EventID", MySqlDbType.VarChar).Value = EventIDTextBox.Text
                ' CloseConnection closes the connection when the reader closes; the Finally still
                ' closes and disposes everything in case the reader was never created.
                dr = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                If dr.HasRows = True Then
                    Do While dr.Read()
                        AttachmentsListBox.Items.Add(dr("AttachmentFileName").ToString)
                    Loop
                End If
                Me.Cursor = Cursors.Default
                Finally
                    If dr IsNot Nothing Then dr.Close()
                    MysqlConnection.Close()
                    If cmd IsNot Nothing Then cmd.Dispose()
                    MysqlConnection.Dispose()
                End Try
            End If
        Catch ex As Exception
            ' A failure inside the inner Try skips the cursor reset there, so it is restored here
            ' instead.
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error reading attachment list", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a double-click or the Open menu item. A missing selection makes
    ''' SelectedItem.ToString throw, and a name that resolves outside the attachments folder makes
    ''' GetAttachmentLocalPath throw; the general Catch reports both. Both branches start the same
    ''' download thread, so any local copy is overwritten each time.
    ''' </summary>
    Private Sub AttachmentsListBox_DoubleClick(sender As Object, e As EventArgs) Handles AttachmentsListBox.DoubleClick, Open_ToolStripMenuItem.Click
        Try
            'BUILD FULL ATTACHMENT PATH + SELECTED ITEM
            Dim SearchTerm As String = AttachmentsListBox.SelectedItem.ToString()
            Dim currentFilePath As String = GetAttachmentLocalPath(AttachmentsListBox.SelectedItem.ToString)
            If File.Exists(currentFilePath) = False Then
                Thread4 = New Thread(Sub() OpenAttachments(SearchTerm))
                Thread4.IsBackground = True
                Thread4.Start()
            Else
                'Open file if it exists
                Dim filestream As FileStream = File.Open(currentFilePath, FileMode.Open, FileAccess.Read, FileShare.None)
                filestream.Close()
                Thread4 = New Thread(Sub() OpenAttachments(SearchTerm))
                Thread4.IsBackground = True
                Thread4.Start()
            End If
        Catch ex As IOException
            Me.Cursor = Cursors.Default
            MessageBox.Show("File is aready open", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Opening Attachemts ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on a background thread, so the cursor changes go through SetCursorFromThread. In Visual
    ''' Basic, comparing a string with Nothing treats Nothing as an empty string, so both a Nothing
    ''' and an empty name skip the download.
    ''' </summary>
    Private Sub OpenAttachments(ByVal SearchTerm As String)
        Try
            SetCursorFromThread(Cursors.WaitCursor)
            'CHECK OUT FILE
            If SearchTerm <> Nothing Then
                'GET FILENAME THEN DOWNLOAD IT
                ' This throws before any download if the name resolves outside the attachments
                ' folder, and the Catch reports it.
                Dim currentFilePath As String = GetAttachmentLocalPath(SearchTerm)
                ' The listed name is the full server name built by UploadAttachment. It is used
                ' unchanged for the remote path and also as the local file name.
                Dim request As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://" + ftpUrl + ":" + ftpPort + "/event_attachments/" + SearchTerm)
                'Specify secure connection
                System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
                request.EnableSsl = True
                request.Credentials = New System.Net.NetworkCredential(ftpUser, ftpPW)
                request.Method = System.Net.WebRequestMethods.Ftp.DownloadFile
                Using response As System.Net.FtpWebResponse = request.GetResponse()
                    Dim stream As Stream = response.GetResponseStream()
                    'CREATE FILE
                    Using WriteSteam As Stream = File.Create(currentFilePath)
                        stream.CopyTo(WriteSteam)
                        WriteSteam.Close()
                    End Using
                    response.Close()
                End Using
                'OPEN FILE
                Process.Start(currentFilePath)
            End If
            SetCursorFromThread(Cursors.Default)

        Catch ex As Exception
            SetCursorFromThread(Cursors.Default)
            MessageBox.Show(ex.Message, "Error Opening Attachemts ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Sets the form's cursor from a worker thread through the form's own thread. Once the form is
    ''' closed there is no cursor to set, so that failure is ignored rather than ending the program.
    ''' </summary>
    Private Sub SetCursorFromThread(c As Cursor)
        Try
            ' Invoke blocks until the form's thread has run the delegate.
            Me.Invoke(New MethodInvoker(Sub() Me.Cursor = c))
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Resolves an attachment name to a full path inside AttachmentsFilePath, or the current
    ''' directory when that is Nothing. GetFullPath normalises both paths and resolves ".."
    ''' segments, and Path.Combine returns the name unchanged when it is rooted. For example, with
    ''' base C:\Att the name "a.pdf" gives C:\Att\a.pdf and passes the check, while "..\a.pdf" gives
    ''' C:\a.pdf and throws.
    ''' </summary>
    Private Function GetAttachmentLocalPath(fileName As String) As String
        Dim baseFolder As String = Path.GetFullPath(Path.Combine(If(AttachmentsFilePath, String.Empty), "."))
        Dim fullPath As String = Path.GetFullPath(Path.Combine(baseFolder, fileName))
        ' The trailing separator keeps a sibling folder such as C:\Att2 from matching base C:\Att,
        ' and the comparison ignores case.
        Dim prefix As String = baseFolder.TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar) & Path.DirectorySeparatorChar
        If Not fullPath.StartsWith(prefix, StringComparison.OrdinalIgnoreCase) Then
            Throw New ArgumentException("Invalid attachment file name")
        End If
        Return fullPath
    End Function
    Private Sub AttachmentsListBox_DragEnter(sender As Object, e As DragEventArgs) Handles AttachmentsListBox.DragEnter
        Try
            ' Only file drops get the Copy effect; for anything else the effect stays None and
            ' DragDrop does not fire.
            If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
                e.Effect = DragDropEffects.Copy
            End If
        Catch
        End Try
    End Sub
    Private Sub AttachmentsListBox_DragDrop(sender As Object, e As DragEventArgs) Handles AttachmentsListBox.DragDrop
        Try
            Me.Cursor = Cursors.WaitCursor
            ' UploadAttachment reports its own errors and returns normally, so one rejected or
            ' failed file does not stop the rest. The list is refreshed once, after the last file.
            For Each i As String In CType(e.Data.GetData(DataFormats.FileDrop), String())
                SourcePath = i
                UploadAttachment()
            Next
            LoadAttachmentList()
            Me.Cursor = Cursors.Default
        Catch
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    Private Sub AddAttachment_Click(sender As Object, e As EventArgs) Handles PicAddAttachment.Click, AddToolStripMenuItem.Click
        Try
            ' The dialog yields one file, which goes through the same SourcePath and
            ' UploadAttachment path as dropped files.
            If OpenFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                SourcePath = OpenFileDialog.FileName
                UploadAttachment()
                LoadAttachmentList()
                Me.Cursor = Cursors.Default
            End If
        Catch
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub ToolStripMenuItem1_Paste_Click(sender As Object, e As EventArgs) Handles Paste_ToolStripMenuItem.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' When the clipboard holds no file list, GetData returns Nothing and the For Each
            ' throws. The empty Catch only restores the cursor, so nothing is shown to the user.
            Dim data As IDataObject = Clipboard.GetDataObject()
            For Each i In data.GetData(DataFormats.FileDrop)
                Dim file As String = i
                SourcePath = Path.GetFullPath(file)
                UploadAttachment()
            Next
            LoadAttachmentList()
            Me.Cursor = Cursors.Default
        Catch
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Uploads the file named by SourcePath, so callers must set that field first. Blocked,
    ''' oversized or failed uploads show a message and return before any database work, so a row is
    ''' added only after the FTP write completes.
    ''' </summary>
    Private Sub UploadAttachment()
        Dim fileName As String = String.Empty
        Dim ServerFileName As String = String.Empty
        Try
            Me.Cursor = Cursors.WaitCursor
            fileName = Path.GetFileName(SourcePath)
            'ENFORCE 5MB LIMIT
            Dim info As New IO.FileInfo(SourcePath)
            'RESTRICT FILE SIZE TO 5MB
            If info.Length > 5000000 Then
                Me.Cursor = Cursors.Default
                MessageBox.Show("File is too large to upload",
                                "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            ElseIf fileName.IndexOf(".zip", StringComparison.OrdinalIgnoreCase) >= 0 Then
                Me.Cursor = Cursors.Default
                MessageBox.Show("Prohibited file type (.zip)",
                                "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            ElseIf fileName.IndexOf(".exe", StringComparison.OrdinalIgnoreCase) >= 0 Then
                Me.Cursor = Cursors.Default
                MessageBox.Show("Prohibited file type (.exe)",
                                "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            ' For customer 12, event 345 and "plan.pdf" this gives "doc12_VID345! plan.pdf". That
            ' exact string is stored in the table and listed, and the download and delete code
            ' later use it as the remote name.
            ServerFileName = ("doc" + GlobalCustomerID) + "_VID" + EventIDTextBox.Text + "! " + fileName
            'UPLOAD ATTACHMENTS TO SERVER
            Dim request As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://" + ftpUrl + ":" + ftpPort + "/event_attachments/" + ServerFileName)
            'Specify secure connection
            System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
            request.EnableSsl = True
            request.Credentials = New System.Net.NetworkCredential(ftpUser, ftpPW)
            request.Method = System.Net.WebRequestMethods.Ftp.UploadFile
            ' The whole file is read into memory and written to the request stream in one call.
            Dim bytes() As Byte = File.ReadAllBytes(SourcePath)
            Dim uploadStream As Stream = request.GetRequestStream()
            uploadStream.Write(bytes, 0, bytes.Length)
            uploadStream.Close()
            uploadStream.Dispose()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Adding Attachment", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        'UPDATE DATABASE ALONG WITH FTP
        Try
            Dim MysqlConnection As MySqlConnection
            Dim sql As String
            Dim cmd As MySqlCommand
            MysqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            Try
            sql = "INSERT INTO EventAttachments (Customers_CustomerID, Attendance_EventID, AttachmentFileName) " +
                " VALUES (@Customers_CustomerID, @Attendance_EventID, @AttachmentFileName)"
            cmd = New MySqlCommand(sql, MysqlConnection)
            cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            cmd.Parameters.Add("@Attendance_EventID", MySqlDbType.VarChar).Value = EventIDTextBox.Text
            cmd.Parameters.Add("@AttachmentFileName", MySqlDbType.VarChar).Value = ServerFileName
            MysqlConnection.Open()
            cmd.ExecuteNonQuery()
            MysqlConnection.Close()
            Finally
                MysqlConnection.Dispose()
            End Try
            ' When the insert throws, this reset is skipped, but every caller sets the cursor back
            ' to Default afterwards.
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error updating database with new attachment", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub PicDeleteAttachment_Click(sender As Object, e As EventArgs) Handles PicDeleteAttachment.Click, DeleteToolStripMenuItem.Click
        Try
            ' The name and event ID are captured before the thread starts because the background
            ' thread cannot read the controls directly.
            If AttachmentsListBox.SelectedItem <> Nothing Then
                If MessageBox.Show("Are you sure you want to permanently delete this attachment?", "DELETE ATTACHMENT", MessageBoxButtons.YesNo,
                       MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                    ' The selection and the event are read here, on the form's thread, and passed
                    ' to DeleteAttachment.
                    Dim SearchTerm As String = AttachmentsListBox.SelectedItem.ToString
                    Dim EventID As String = EventIDTextBox.Text
                    Thread3 = New Threading.Thread(Sub() DeleteAttachment(SearchTerm, EventID))
                    Thread3.IsBackground = True
                    Thread3.Start()
                End If
            Else
                MessageBox.Show("No file selected", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Runs on a background thread. The row is deleted first; if that fails, the method exits and
    ''' the remote file is left in place. If the FTP delete fails after the row delete succeeded,
    ''' the file stays on the server but no longer appears in the list.
    ''' </summary>
    Private Sub DeleteAttachment(ByVal SearchTerm As String, ByVal EventID As String)
        'DELETE RECORDS FROM MYSQL DATABASE
        Try
            SetCursorFromThread(Cursors.WaitCursor)
            Dim MysqlConnection As MySqlConnection
            Dim cmd As MySqlCommand
            Dim sql As String
            MysqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            sql = "DELETE FROM EventAttachments " +
           "WHERE Customers_CustomerID = @Customers_CustomerID" +
           " AND Attendance_EventID = @Attendance_EventID" +
           " AND AttachmentFileName = @AttachmentFileName "
            cmd = New MySqlCommand(sql, MysqlConnection)
            cmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            cmd.Parameters.Add("@Attendance_EventID", MySqlDbType.VarChar).Value = EventID
            cmd.Parameters.Add("@AttachmentFileName", MySqlDbType.VarChar).Value = SearchTerm
            Try
            MysqlConnection.Open()
            cmd.ExecuteNonQuery()
            MysqlConnection.Close()
            Finally
                MysqlConnection.Dispose()
            End Try
            ' This clears the list box, which is why the selected name is passed in as SearchTerm.
            ' The FTP delete below still needs that name.
            Me.Invoke(New MethodInvoker(AddressOf LoadAttachmentList))
            SetCursorFromThread(Cursors.Default)
        Catch ex As Exception
            SetCursorFromThread(Cursors.Default)
            MessageBox.Show(ex.Message, "Error deleting attacment from database", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        'REMOVE FROM FTP (only when the row delete above succeeded)
        Try
            Dim request As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://" + ftpUrl + ":" + ftpPort + "/event_attachments/" + SearchTerm)
            'Specify secure connection
            System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
            request.EnableSsl = True
            request.Credentials = New System.Net.NetworkCredential(ftpUser, ftpPW)
            request.Method = System.Net.WebRequestMethods.Ftp.DeleteFile
            ' The FTP delete runs when GetResponse is called; the response is closed straight away
            ' because its content is not used.
            Dim response As System.Net.FtpWebResponse = request.GetResponse()
            response.Close()
        Catch ex As Exception
            SetCursorFromThread(Cursors.Default)
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Hovering over one picture box gives it a border and removes the other's, and clicking the
    ''' list removes both.
    ''' </summary>
    Private Sub AddAttachment_Mouse_Enter(sender As Object, e As EventArgs) Handles PicAddAttachment.MouseEnter
        Try
            PicAddAttachment.BorderStyle = BorderStyle.FixedSingle
            PicDeleteAttachment.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicDeleteAttachment_MouseEnter(sender As Object, e As EventArgs) Handles PicDeleteAttachment.MouseEnter
        Try
            PicDeleteAttachment.BorderStyle = BorderStyle.FixedSingle
            PicAddAttachment.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub AttachmentsListBox_Click(sender As Object, e As EventArgs) Handles AttachmentsListBox.Click
        Try
            PicAddAttachment.BorderStyle = BorderStyle.None
            PicDeleteAttachment.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Copies the event to each attendee's training records. For each grid row, column 9 supplies
    ''' the member ID and column 0 the course number. A member is skipped when a Training row
    ''' already has the same customer, member, course name and completion date; the course number
    ''' plays no part in that check.
    ''' </summary>
    Private Sub PicUpdateEducation_Click(sender As Object, e As EventArgs) Handles PicUpdateEducation.Click
        'Update the training file (Education) so that instructors can view event attendance on education page
        Try

            Dim DuplicateChecker As Integer
            ' The wait cursor is set before the question. Answering No still reaches the summary,
            ' which then reports 0 members.
            Me.Cursor = Cursors.WaitCursor
            Dim UpdateCount As Integer = 0
            If MessageBox.Show("Update each member's education with the selected event?", "UPDATE", MessageBoxButtons.YesNo,
                          MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
                'CHECK IF MEMBER ALREADY HAS RECORD FROM SELECTED EVENT 
                Dim MemberID As String = String.Empty
                Dim CourseNumber As String = String.Empty
                'ASSIGN EVENT DETAILS
                Dim CourseName As String = DescriptionComboBox.Text
                ' The quoted slashes are literal, so the date always uses "/" as the separator,
                ' whatever the culture's date separator is.
                Dim CompletionDate As String = DateTime.Parse(DateDateTimePicker.Value).ToString("yyyy'/'MM'/'dd")
                Dim Instructor As String = InstructorComboBox.Text
                Dim ClassNumber As String = ClassNumberTextBox.Text
                Dim DeficiencyCourse As String = String.Empty
                Dim Location As String = LocationComboBox.Text
                ' Every inserted record gets 0 credits and an empty deficiency course.
                Dim Credits As Integer = 0
                Dim DrillLength As Decimal = Drill_Length__hrs_NumericUpDown.Value
                Dim Local As Boolean = LocalTrainingCheckBox.Checked

                For i As Integer = 0 To TblAttendanceLinkDataGridView.Rows.Count - 1
                    MemberID = TblAttendanceLinkDataGridView.Item(9, i).Value
                    CourseNumber = TblAttendanceLinkDataGridView.Item(0, i).Value
                    ' Each row opens and disposes its own connection. A failure on one row shows
                    ' that member's ID and the loop goes on to the next row, so the count includes
                    ' only successful inserts.
                    Dim XSQLconnect As MySqlConnection = Nothing
                    Try
                        'CHECK IF RECORD ALREADY EXISTS
                        XSQLconnect = New MySqlConnection(MysqlDatabaseConnectionString)
                        XSQLconnect.Open()
                        Dim XSqlQuery As String
                        XSqlQuery = "SELECT Count(*) FROM Training WHERE Customers_CustomerID = @Customers_CustomerID " _
                                            + "AND MemberInformation_MemberID = @MemberID AND Training.CourseName = @CourseName" _
                                            + " AND Training.CompletionDate = @CompletionDate"
                        Dim XCmd As MySqlCommand
                        XCmd = New MySqlCommand(XSqlQuery, XSQLconnect)
                        XCmd.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
                        XCmd.Parameters.Add("@MemberID", MySqlDbType.VarChar).Value = MemberID
                        XCmd.Parameters.Add("@CourseName", MySqlDbType.VarChar).Value = CourseName
                        XCmd.Parameters.Add("@CompletionDate", MySqlDbType.VarChar).Value = CompletionDate
                        ' Count(*) comes back as a 64-bit value, and CInt converts it for the zero
                        ' test.
                        DuplicateChecker = CInt(XCmd.ExecuteScalar())
                        'RECORD DOES NOT EXIST IN EDUCATION, ADD IT
                        If DuplicateChecker = 0 Then
                            TrainingTableAdapter.InsertEducation(GlobalCustomerID, MemberID, CourseNumber, CourseName,
                                                         DrillLength, CompletionDate, Instructor, Credits,
                                                         ClassNumber, Local, DeficiencyCourse, Location)
                            UpdateCount += 1
                        End If
                        XCmd.Dispose()
                        XSQLconnect.Dispose()
                    Catch ex As Exception
                        If XSQLconnect IsNot Nothing Then XSQLconnect.Dispose()
                        MessageBox.Show(ex.Message, "Error updating member " & MemberID, MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                Next
            End If
            Me.Cursor = Cursors.Default
            MessageBox.Show(UpdateCount & " Member(s) Updated", "UPDATE COMPLETE", MessageBoxButtons.OK,
                                                                MessageBoxIcon.Information)
        Catch ex As Exception
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub frm_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        ' Once the form is disposed, background threads that are still running can no longer set
        ' its cursor; SetCursorFromThread ignores that failure.
        Me.Dispose()
    End Sub
End Class
