' Keeps a member's attachments as files in the FTP folder member_attachments, with one
' MemberAttachments row in MySQL per file, and also handles report printing and toolbar hover
' styling. Drag-drop, the file dialog and clipboard paste each put a path in the shared SourcePath
' field, call UploadAttachment, then call LoadAttachmentList to refresh the list. Opening a file
' downloads it over FTP with TLS into AttachmentsFilePath and starts it. Deleting runs on a
' background thread: it removes the row first and then the server file, and it sends cursor
' changes and the list reload back to the form's thread through Invoke. The printing handlers save
' pending member edits before opening a report viewer, and the remaining handlers move a single
' border between picture boxes as the mouse passes over them.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Threading
Imports MySql.Data.MySqlClient
Imports Microsoft.VisualBasic.FileIO

Partial Public Class frmMembers
    Inherits System.Windows.Forms.Form

#Region "ATTACHMENTS"

    ''' <summary>
    ''' Cursor changes go through SetCursorFromWorker, so the same calls work whether this runs on
    ''' the form's thread or on another one.
    ''' </summary>
    Private Sub OpenAttachments(ByVal fName As String)
        Try
            SetCursorFromWorker(Cursors.WaitCursor)
            Dim StrPath As String
            ' In VB, comparing a String to Nothing with = is also true for an empty string, so
            ' both Nothing and "" skip the download. The cursor is still restored below.
            If fName = Nothing Then
            Else
                ' The same name serves as the server file name under member_attachments and as the
                ' local file name. File.Create overwrites a local file that already has that name.
                StrPath = Path.Combine(AttachmentsFilePath, fName)
                Dim request As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://" & ftpUrl & ":" & ftpPort & "/member_attachments/" & fName)

                ' SecurityProtocol is process-wide, so this affects every later
                ' ServicePointManager connection, not only this request. EnableSsl makes the FTP
                ' session switch to TLS before logging in.
                System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12
                request.EnableSsl = True
                request.Credentials = New Net.NetworkCredential(ftpUser, ftpPW)
                request.Method = System.Net.WebRequestMethods.Ftp.DownloadFile
                ' The nested Using blocks dispose the response and both streams even when CopyTo
                ' throws partway through.
                Using response As System.Net.FtpWebResponse = request.GetResponse()
                    Using responseStream As IO.Stream = response.GetResponseStream()

                        Using fs As System.IO.Stream = File.Create(StrPath)
                            responseStream.CopyTo(fs)
                            fs.Close()
                        End Using
                    End Using
                    response.Close()
                End Using

                ' Process.Start is only reached after the local stream has been closed, so the
                ' program associated with the file's extension opens a complete file.
                System.Diagnostics.Process.Start(StrPath)
            End If

            SetCursorFromWorker(Cursors.Default)

        Catch ex As Exception
            ' Any failure along the way lands here and is shown by message; this includes a
            ' network or login error, an unwritable local folder, or no program registered for the
            ' extension.
            SetCursorFromWorker(Cursors.Default)
            MessageBox.Show(ex.Message, "Error Opening Attachemts ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the cursor from the download thread through the form's thread; a form closed in the
    ''' meantime has no cursor left to set.
    ''' </summary>
    Private Sub SetCursorFromWorker(ByVal NewCursor As Cursor)
        Try
            ' Invoke waits until the lambda has run on the form's thread, so the cursor is set
            ' before the caller goes on. Called from the form's own thread, it runs directly.
            Me.Invoke(New MethodInvoker(Sub() Cursor = NewCursor))
        Catch
        End Try
    End Sub

    Private Sub AttachmentsListBox_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles AttachmentsListBox.DragEnter
        Try
            ' Only a file list gets the Copy effect. Any other dragged data keeps the None effect,
            ' so DragDrop is not raised for it.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.Copy
            End If
        Catch
        End Try
    End Sub

    Private Sub AttachmentsListBox_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles AttachmentsListBox.DragDrop
        Try
            Cursor = Cursors.WaitCursor
            ' Files are uploaded one at a time on the form's thread through the shared SourcePath
            ' field. UploadAttachment reports its own failures and returns, so a blocked or
            ' failing file does not stop the rest, and the list is reloaded once at the end.
            For Each attachment As String In CType(e.Data.GetData(DataFormats.FileDrop), String())
                SourcePath = attachment
                UploadAttachment()
            Next
            LoadAttachmentList()
            Cursor = Cursors.Default
        Catch
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub AddAttachment_Click(sender As Object, e As System.EventArgs) Handles PicAddAttachment.Click, AddToolStripMenuItem.Click
        Try
            ' Cancelling the dialog skips everything. Only one file can be chosen here.
            Dim result As DialogResult = OpenFileDialog.ShowDialog
            If result = Windows.Forms.DialogResult.OK Then
                SourcePath = OpenFileDialog.FileName()
                UploadAttachment()
                LoadAttachmentList()
                ' UploadAttachment's database catch shows its message without restoring the
                ' cursor, so the caller restores it after the reload.
                Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub ToolStripMenuItem1_Paste_Click(sender As Object, e As System.EventArgs) Handles Paste_ToolStripMenuItem.Click
        Try
            Cursor = Cursors.WaitCursor
            Dim data As IDataObject
            data = Clipboard.GetDataObject()
            ' If the clipboard holds no file list, GetData returns Nothing and the loop throws.
            ' The catch then only restores the cursor, so nothing is uploaded and no message
            ' appears.
            For Each File As String In data.GetData(DataFormats.FileDrop)
                ' GetFullPath turns each clipboard entry into an absolute path before
                ' UploadAttachment opens it through FileInfo and ReadAllBytes.
                SourcePath = Path.GetFullPath(File)
                UploadAttachment()
            Next File
            LoadAttachmentList()

            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Works in two phases, each with its own catch. The FTP upload runs first, and the
    ''' MyAttachments row is inserted only if the upload got through, because the first catch exits
    ''' the method. Input comes from SourcePath, GlobalCustomerID and the member text boxes as they
    ''' are at call time.
    ''' </summary>
    Private Sub UploadAttachment()
        Dim fname As String = String.Empty
        Dim NewAttachmentFileName As String = String.Empty
        Try
            Cursor = Cursors.WaitCursor
            fname = System.IO.Path.GetFileName(SourcePath)
            Dim SourceFileInfo As New FileInfo(SourcePath)
            ' A path that names a folder or a missing file makes Length throw. The first catch
            ' then shows the message and nothing is uploaded.
            Dim SourceFileLen As Long = SourceFileInfo.Length
            ' The limit is strict: a 5,000,000-byte file is uploaded, while one of 5,000,001 bytes
            ' is refused before any connection is made.
            If SourceFileLen > 5000000 Then
                Cursor = Cursors.Default
                MessageBox.Show("File is too large to upload", "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' The check lowercases the name and looks for the text anywhere in it, not only at the
            ' end. "Backup.ZIP" and "data.zip.pdf" are both refused.
            If fname.ToLowerInvariant().Contains(".zip") Then
                Cursor = Cursors.Default
                MessageBox.Show("Prohibited file type (.zip)", "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' Because this is a substring test, "my.executive.pdf" is also refused, since it
            ' contains ".exe".
            If fname.ToLowerInvariant().Contains(".exe") Then
                Cursor = Cursors.Default
                MessageBox.Show("Prohibited file type (.exe)", "FILE BLOCKED", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            ' The server name ties the file to its customer and member. For example, customer 12,
            ' member 345 and file "scan.pdf" give "doc12_MID345! scan.pdf". This exact string is
            ' stored in AttachmentFileName, and DeleteAttachment later uses it both to match the
            ' row and as the FTP file name.
            NewAttachmentFileName = "doc" & GlobalCustomerID & "_MID" & MemberIDTextBox1.Text & "! " & fname
            Dim request As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://" & ftpUrl & ":" & ftpPort & "/member_attachments/" & NewAttachmentFileName)
            System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12
            request.EnableSsl = True
            request.Credentials = New Net.NetworkCredential(ftpUser, ftpPW)
            request.Method = System.Net.WebRequestMethods.Ftp.UploadFile
            ' The whole file is read into memory at once; the size check above limits this to
            ' about 5 MB.
            Dim fileContents As Byte() = IO.File.ReadAllBytes(SourcePath)
            Using requestStream As IO.Stream = request.GetRequestStream
                requestStream.Write(fileContents, 0, fileContents.Length)
                requestStream.Close()  'places the file in the ftp folder
                requestStream.Dispose()
            End Using
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Adding Attachment", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Try
            Using memberconnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ' The insert records the customer, the member, the ID number from txtIDNumber and the
            ' server file name. Parameters keep the values out of the SQL text.
            Dim insertstring = "INSERT INTO MemberAttachments (Customers_CustomerID, MemberInformation_MemberID, IDNumber, AttachmentFileName)  " &
                "VALUES (@Customers_CustomerID, @MemberInformation_MemberID, @IDNumber, @AttachmentFileName)"
            Dim sqlcomm As New MySqlCommand(insertstring, memberconnection)

            sqlcomm.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            sqlcomm.Parameters.Add("@MemberInformation_MemberID", MySqlDbType.VarChar).Value = MemberIDTextBox1.Text
            sqlcomm.Parameters.Add("@IDNumber", MySqlDbType.VarChar).Value = txtIDNumber.Text
            sqlcomm.Parameters.Add("@AttachmentFileName", MySqlDbType.VarChar).Value = NewAttachmentFileName
            memberconnection.Open()
            sqlcomm.ExecuteNonQuery()
            memberconnection.Close()
            End Using
            Cursor = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error updating database with new attachment", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub PicDeleteAttachment_Click(sender As Object, e As System.EventArgs) Handles PicDeleteAttachment.Click, DeleteToolStripMenuItem.Click
        Try
            ' With no selection, a warning is shown and nothing else happens. A thread starts only
            ' after the user answers Yes.
            If AttachmentsListBox.SelectedItem = Nothing Then
                MessageBox.Show("No file selected", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                Dim response = MessageBox.Show("Are you sure you want to permanently delete this attachment?", "DELETE ATTACHMENT", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If response = DialogResult.Yes Then
                    ' The delete is started from a separate thread. IsBackground means this thread does
                    ' not keep the process alive if the form closes while it runs.
                    Dim itemname As String = AttachmentsListBox.SelectedItem.ToString
                    Dim MemberID As String = MemberIDTextBox1.Text
                    ' Thread3 is a shared field, so a second delete started before the first ends
                    ' replaces the reference; both threads still run to completion.
                    Thread3 = New Thread(Sub() DeleteAttachment(itemname, MemberID))
                    Thread3.IsBackground = True
                    Thread3.Start()
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the database row first, then the server file. Each step has its own catch and
    ''' message; the FTP delete is tried only when the row delete succeeded.
    ''' </summary>
    Private Sub DeleteAttachment(ByVal itemname As String, ByVal MemberID As String)
        ' The name and member are read by the click handler, on the form's thread, because
        ' LoadAttachmentList below reloads the list. After the reload, SelectedItem can no longer
        ' be relied on.
        Try
            SetCursorFromWorker(Cursors.WaitCursor)
            Using memberconnection As New MySqlConnection(MysqlDatabaseConnectionString)
            ' The row is matched on customer, member and file name. If no row matches,
            ' ExecuteNonQuery simply affects zero rows without an error, so the FTP delete below
            ' is still attempted.
            Dim deletestring = "DELETE FROM MemberAttachments WHERE Customers_CustomerID = @Customers_CustomerID AND " &
                 "MemberInformation_MemberID = @MemberInformation_MemberID AND AttachmentFileName = @AttachmentFileName "

            Dim sqlcomm As New MySqlCommand(deletestring, memberconnection)
            sqlcomm.Parameters.Add("@Customers_CustomerID", MySqlDbType.VarChar).Value = GlobalCustomerID
            sqlcomm.Parameters.Add("@MemberInformation_MemberID", MySqlDbType.VarChar).Value = MemberID
            sqlcomm.Parameters.Add("@AttachmentFileName", MySqlDbType.VarChar).Value = itemname
            memberconnection.Open()
            sqlcomm.ExecuteNonQuery()
            memberconnection.Close()
            memberconnection.Dispose()
            End Using
            ' The list is reloaded on the form's thread, and before the server file is removed.
            ' The entry therefore leaves the list even if the FTP delete that follows fails.
            Me.Invoke(New MethodInvoker(AddressOf LoadAttachmentList))
            SetCursorFromWorker(Cursors.Default)
        Catch ex As Exception
            SetCursorFromWorker(Cursors.Default)
            ' Exit Sub here keeps the server file in place whenever the row could not be deleted.
            MessageBox.Show(ex.Message, "Error deleting attacment from database", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Try
            ' The list item text is used directly as the server file name, matching the name
            ' UploadAttachment wrote.
            Dim request As System.Net.FtpWebRequest = System.Net.WebRequest.Create("ftp://" & ftpUrl & ":" & ftpPort & "/member_attachments/" & itemname)
            System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12
            request.EnableSsl = True
            request.Credentials = New Net.NetworkCredential(ftpUser, ftpPW)
            request.Method = System.Net.WebRequestMethods.Ftp.DeleteFile
            ' GetResponse sends the delete command and Close releases the response. A server
            ' error, such as a file that is already gone, raises an exception that the catch
            ' reports.
            request.GetResponse.Close()

        Catch ex As Exception
            SetCursorFromWorker(Cursors.Default)
            MessageBox.Show(ex.Message, "Delete Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub AddAttachment_Mouse_Enter(sender As Object, e As System.EventArgs) Handles PicAddAttachment.MouseEnter

        Try
            ' Hovering the add or delete icon gives it a single border and clears the other one;
            ' clicking the list clears both.
            PicAddAttachment.BorderStyle = BorderStyle.FixedSingle
            PicDeleteAttachment.BorderStyle = BorderStyle.None
        Catch
        End Try

    End Sub

    Private Sub DeleteAttachment_MouseEnter(sender As Object, e As System.EventArgs) Handles PicDeleteAttachment.MouseEnter
        Try
            PicDeleteAttachment.BorderStyle = BorderStyle.FixedSingle
            PicAddAttachment.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    Private Sub AttachmentsListBox_Click(sender As Object, e As System.EventArgs) Handles AttachmentsListBox.Click
        Try
            PicAddAttachment.BorderStyle = BorderStyle.None
            PicDeleteAttachment.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub


#End Region

#Region "PRINTING"

    ''' <summary>
    ''' With edit rights, Validate and EndEdit push pending edits into DataDemonDataSet, and UpdateAll
    ''' writes them to the database before the report dialog opens. If any step throws, the dialog
    ''' is not shown and no message appears.
    ''' </summary>
    Private Sub Print_Accountability_Tags_Pic_Click(sender As Object, e As System.EventArgs) Handles Print_Accountability_Tags_Pic.Click
        Try
            ' Pending edits are saved only when MembersButtonEdit is True. Otherwise the report
            ' opens on the data as it stands in DataDemonDataSet.
            If MembersButtonEdit = True Then
                Validate()
                MemberInformationBindingSource.EndEdit()
                TableAdapterManager1.UpdateAll(DataDemonDataSet)
            End If
            ' ShowDialog blocks until the report viewer is closed.
            frmAccountabilityTagsReportViewer.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Unlike the picture-box handler, this saves without checking MembersButtonEdit. It has no
    ''' Handles clause, so it runs only when attached with AddHandler.
    ''' </summary>
    Private Sub lblPrintTags_Click(sender As System.Object, e As System.EventArgs)
        Try
            Validate()
            MemberInformationBindingSource.EndEdit()
            TableAdapterManager1.UpdateAll(DataDemonDataSet)
            frmAccountabilityTagsReportViewer.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Print_ID_Cards_Pic_Click_1(sender As Object, e As System.EventArgs) Handles Print_ID_Cards_Pic.Click
        Try
            ' Uses the same save-then-show order as the tags report, here before the ID card
            ' viewer opens; a failure in any step is swallowed silently.
            If MembersButtonEdit = True Then
                Validate()
                MemberInformationBindingSource.EndEdit()
                TableAdapterManager1.UpdateAll(DataDemonDataSet)
            End If
            frmMemberID_CardReportViewer.ShowDialog()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Saves unconditionally like lblPrintTags_Click, and likewise has no Handles clause.
    ''' </summary>
    Private Sub lblPrintID_Cards_Click(sender As System.Object, e As System.EventArgs)
        Try
            Validate()
            MemberInformationBindingSource.EndEdit()
            TableAdapterManager1.UpdateAll(DataDemonDataSet)
            frmMemberID_CardReportViewer.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub


#End Region

#Region "MENU BAR"
    Private Sub PicSave_Mouse_Enter(sender As Object, e As System.EventArgs) Handles PicSave.MouseEnter
        Try
            ' Entering one of the four toolbar boxes gives it the border and clears the other
            ' three, so at most one of them is outlined at a time.
            PicSave.BorderStyle = BorderStyle.FixedSingle
            PicAdd.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicAdd_Mouse_Enter(sender As Object, e As System.EventArgs) Handles PicAdd.MouseEnter
        Try
            PicAdd.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicDElete_Mouse_Enter(sender As Object, e As System.EventArgs) Handles PicDelete.MouseEnter
        Try
            PicDelete.BorderStyle = BorderStyle.FixedSingle
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicPrint_Mouse_Enter(sender As Object, e As System.EventArgs) Handles PicPrint.MouseEnter
        Try
            PicPrint.BorderStyle = BorderStyle.FixedSingle
            PicDelete.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicAdd.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Each MouseLeave handler clears all four boxes, whichever one was left.
    ''' </summary>
    Private Sub PicSave_Mouse_Leave(sender As Object, e As System.EventArgs) Handles PicSave.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicAdd_Mouse_Leave(sender As Object, e As System.EventArgs) Handles PicAdd.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicDelete_Mouse_Leave(sender As Object, e As System.EventArgs) Handles PicDelete.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicPrint_Mouse_Leave(sender As Object, e As System.EventArgs) Handles PicPrint.MouseLeave
        Try
            PicAdd.BorderStyle = BorderStyle.None
            PicSave.BorderStyle = BorderStyle.None
            PicDelete.BorderStyle = BorderStyle.None
            PicPrint.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    'INVENTORY CONTEXT MENU MOUSEIN/MOUSEOUT
    Private Sub PicAddInventory_Mouse_Enter(sender As Object, e As System.EventArgs) Handles PicAddInventory.MouseEnter
        Try
            ' Same scheme for the five inventory boxes: the entered box gets the border and the
            ' other four are cleared.
            PicAddInventory.BorderStyle = BorderStyle.FixedSingle
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicViewStockRoom.BorderStyle = BorderStyle.None
            PicPrintInventory.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicDEleteInventory_Mouse_Enter(sender As Object, e As System.EventArgs) Handles PicDeleteInventory.MouseEnter
        Try
            PicDeleteInventory.BorderStyle = BorderStyle.FixedSingle
            PicAddInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicViewStockRoom.BorderStyle = BorderStyle.None
            PicPrintInventory.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicMoveInventory_Mouse_Enter(sender As Object, e As System.EventArgs) Handles PicMoveInventory.MouseEnter
        Try
            PicMoveInventory.BorderStyle = BorderStyle.FixedSingle
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicAddInventory.BorderStyle = BorderStyle.None
            PicViewStockRoom.BorderStyle = BorderStyle.None
            PicPrintInventory.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicViewStockRoom_Mouse_Enter(sender As Object, e As System.EventArgs) Handles PicViewStockRoom.MouseEnter
        Try
            PicViewStockRoom.BorderStyle = BorderStyle.FixedSingle
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicAddInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicPrintInventory.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicPrintInventory_Mouse_Enter(sender As Object, e As System.EventArgs) Handles PicPrintInventory.MouseEnter
        Try
            PicViewStockRoom.BorderStyle = BorderStyle.None
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicAddInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            ' The order differs from the other handlers, but the result is the same: only
            ' PicPrintInventory keeps a border.
            PicPrintInventory.BorderStyle = BorderStyle.FixedSingle
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Clears four of the inventory boxes but leaves PicViewStockRoom unchanged. It has no Handles
    ''' clause.
    ''' </summary>
    Private Sub PicSaveInventory_Mouse_Leave(sender As Object, e As System.EventArgs)
        Try
            PicAddInventory.BorderStyle = BorderStyle.None
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicPrintInventory.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicAddInventory_Mouse_Leave(sender As Object, e As System.EventArgs) Handles PicAddInventory.MouseLeave
        Try
            ' All five inventory boxes are cleared on leave, whichever box the mouse left.
            PicAddInventory.BorderStyle = BorderStyle.None
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicViewStockRoom.BorderStyle = BorderStyle.None
            PicPrintInventory.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicDeleteInventory_Mouse_Leave(sender As Object, e As System.EventArgs) Handles PicDeleteInventory.MouseLeave
        Try
            PicAddInventory.BorderStyle = BorderStyle.None
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicViewStockRoom.BorderStyle = BorderStyle.None
            PicPrintInventory.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicMoveInventory_Mouse_Leave(sender As Object, e As System.EventArgs) Handles PicMoveInventory.MouseLeave
        Try
            PicAddInventory.BorderStyle = BorderStyle.None
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicViewStockRoom.BorderStyle = BorderStyle.None
            PicPrintInventory.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicViewStockRoom_Mouse_Leave(sender As Object, e As System.EventArgs) Handles PicViewStockRoom.MouseLeave
        Try
            PicAddInventory.BorderStyle = BorderStyle.None
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicViewStockRoom.BorderStyle = BorderStyle.None
            PicPrintInventory.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicPrintInventory_Mouse_Leave(sender As Object, e As System.EventArgs) Handles PicPrintInventory.MouseLeave
        Try
            PicAddInventory.BorderStyle = BorderStyle.None
            PicDeleteInventory.BorderStyle = BorderStyle.None
            PicMoveInventory.BorderStyle = BorderStyle.None
            PicViewStockRoom.BorderStyle = BorderStyle.None
            PicPrintInventory.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

    'TRAINING CONTEXT MENU MOUSEIN/MOUSEOUT
    Private Sub PicAddTraining_Mouse_Enter(sender As Object, e As System.EventArgs) Handles PicAddTraining.MouseEnter
        Try
            ' The three training boxes use the same scheme on MouseEnter, with the entered box
            ' outlined and the other two cleared.
            PicAddTraining.BorderStyle = BorderStyle.FixedSingle
            PicDeleteTraining.BorderStyle = BorderStyle.None
            PicPrintTraining.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub

#End Region


End Class
