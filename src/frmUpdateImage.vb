' Lets the user refresh, replace or delete member photos that are kept both in the local Photos
' folder and on an FTP server. Update starts a background thread that reads every member of the
' current customer from MySQL, builds each file name as pic<customer>_MID<member>.jpg, and
' downloads that file over FTPS into the Photos folder, skipping any member whose download fails.
' Delete removes the local and remote copies for the member shown on frmMembers and points its
' picture box at a placeholder. Settings are copied from frmLogin and frmMainMenu when the form is
' created. Closing the form saves frmMembers' pending edits and reloads its photo; Update and
' Delete reach that step by calling Me.Close.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.IO
Imports MySql.Data.MySqlClient
Imports System.Net


Public Class frmUpdateImage
    ' set customer id
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    ''' <summary>
    ''' These initializers run once, when this form instance is created, so a later change on
    ''' frmLogin or frmMainMenu is not seen by this instance.
    ''' </summary>
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    Friend CurrentUser As String = frmLogin.UserNameComboBox.Text
    Friend ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' The trailing backslash lets a bare file name be appended directly, as UpdatePhotos does.
    ''' </summary>
    Friend PhotoFilePath As String = ApplicationPath & "\Photos\"
    Friend AttachmentsFilePath As String = ApplicationPath & "\Attachments\"
    Friend MembersButtonEdit As Boolean = frmLogin.MembersButtonEdit
    ''' <summary>
    ''' Stays empty until a file is chosen in PicChooseNewImage_Click; it is set before the crop
    ''' dialog opens.
    ''' </summary>
    Friend SelectedImage As String = String.Empty
    Friend ftpUrl As String = frmMainMenu.ftpUrl
    Friend ftpPort As String = frmMainMenu.ftpPort
    Friend ftpUser As String = frmMainMenu.ftpUser
    Friend ftpPW As String = frmMainMenu.ftpPW
    ''' <summary>
    ''' Holds only the most recent download thread; another click replaces the reference without
    ''' waiting for the earlier thread.
    ''' </summary>
    Friend Thread1 As System.Threading.Thread

    Private Sub frmUpdateImage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Cursor = Cursors.Default
            PicUpdateImage.Visible = True
            lblUpdateImage.Visible = True

            ' Turning the check off lets UpdatePhotos, running on Thread1, set Cursor, change
            ' lblFileName and call Close without the cross-thread InvalidOperationException.
            CheckForIllegalCrossThreadCalls = False
        Catch
        End Try
    End Sub

    Private Sub PicChooseNewImage_Click(sender As Object, e As EventArgs) Handles PicChooseNewImage.Click
        Try
            If OpenFileDialog.ShowDialog() = DialogResult.OK Then
                SelectedImage = OpenFileDialog.FileName

                ' The crop dialog opens only when the chosen path still exists on disk; a
                ' cancelled dialog leaves SelectedImage unchanged.
                If System.IO.File.Exists(SelectedImage) = True Then
                    frmCropMemberPhoto.ShowDialog()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub PicUpdateImage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PicUpdateImage.Click
        Try
            ' Use Thread.Start to kick off a secondary thread and begin execution
            ' ... Define ThreadStart with address of thread entry point

            Thread1 = New System.Threading.Thread(AddressOf UpdatePhotos)
            ' A background thread does not keep the process alive, so exiting the application ends
            ' a download that is still running.
            Thread1.IsBackground = True
            Thread1.Start() ' Begin execution of thread
            ' "Start" posts thread as eligible for a time slice only. 
            ' OS will schedule when thread is actually executed
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Runs on Thread1. Each member row is handled on its own, so one failed row or download moves
    ''' on to the next member instead of stopping the loop.
    ''' </summary>
    Public Sub UpdatePhotos()
        Try
            ' set cursor to hour glass
            Cursor = Cursors.WaitCursor

            ' declare variables
            Dim MemberID As String = String.Empty
            Dim MemberFirstName As String = String.Empty
            Dim MemberLastname As String = String.Empty
            Dim MemberPhotoName As String = String.Empty
            Dim MemberPhotoLocation As String = String.Empty
            ' check to see if photo directory exist
            If System.IO.Directory.Exists(PhotoFilePath) Then
                ' download files
                Dim SqlString As String = String.Empty
                ' The Using block disposes the connection even when an exception jumps to the
                ' outer Catch.
                Using MySQLConnection As New MySqlConnection(MysqlDatabaseConnectionString)
                MySQLConnection.Open()
                ' select all members
                SqlString = "SELECT MemberId, FirstName, LastName FROM MemberInformation WHERE Customers_CustomerID = @CustomerID ORDER BY LastName, FirstName"
                Dim cmd As MySqlCommand = New MySqlCommand(SqlString, MySQLConnection)
                cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
                ' With CloseConnection, closing the reader also closes the connection.
                Dim MySQLDataReader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                ' When the customer has no members, nothing is downloaded and the form still
                ' closes below.
                If MySQLDataReader.HasRows Then
                    ' loop through the members and download photo
                    While MySQLDataReader.Read()
                        Try
                            ' Clearing the values keeps one member's name or path from carrying
                            ' over into the next member if a column read throws.
                            MemberID = String.Empty
                            MemberFirstName = String.Empty
                            MemberLastname = String.Empty
                            MemberPhotoName = String.Empty
                            MemberPhotoLocation = String.Empty
                            ' get the next id
                            MemberID = MySQLDataReader("MemberID").ToString
                            MemberFirstName = MySQLDataReader("FirstName").ToString
                            MemberLastname = MySQLDataReader("LastName").ToString
                            ' set the file name
                            MemberPhotoName = "pic" & GlobalCustomerID & "_MID" & MemberID & ".jpg"
                            MemberPhotoLocation = PhotoFilePath & MemberPhotoName
                            ' Display the status.
                            lblFileName.Text = "Updating:  //" & MemberFirstName & "." & MemberLastname & "/" & MemberPhotoName
                            ' Refresh repaints the label at once so each member's name shows while
                            ' its download runs.
                            lblFileName.Refresh()

                            ' try and download photos
                            Try
                                Dim ftpWebRequest As FtpWebRequest = DirectCast(WebRequest.Create("ftp://" & ftpUrl & ":" & ftpPort & "/images/" & MemberPhotoName), FtpWebRequest)

                                ' This sets the protocol for the whole process, not only this
                                ' request.
                                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                                ' EnableSsl makes the request ask the server for TLS before
                                ' sending credentials.
                                ftpWebRequest.EnableSsl = True

                                ftpWebRequest.Credentials = New NetworkCredential(ftpUser, ftpPW)
                                ftpWebRequest.Method = WebRequestMethods.Ftp.DownloadFile

                                ' GetResponse throws when the server has no such file; the empty
                                ' Catch below then skips the member, and the local file is left
                                ' untouched because File.Create has not run yet.
                                Using ftpResponse As FtpWebResponse = DirectCast(ftpWebRequest.GetResponse(), FtpWebResponse)
                                Dim ftpResponseStream As IO.Stream = ftpResponse.GetResponseStream()

                                ' File.Create overwrites any existing local photo with the
                                ' downloaded bytes.
                                Using fileStream = File.Create(MemberPhotoLocation)
                                ftpResponseStream.CopyTo(fileStream)

                                fileStream.Close()
                                End Using
                                ftpResponse.Close()
                                End Using

                            Catch
                            End Try
                        Catch
                        End Try
                    End While
                End If

                ' close reader
                MySQLDataReader.Close()
                'close connection
                MySQLConnection.Close()

                ' Always call Dispose.
                cmd.Dispose()
                MySQLConnection.Dispose()
                End Using
                ' reset text
                lblFileName.Text = ""
            Else
                ' path not valid
                MessageBox.Show("Image path is not vailid", "Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            ' reset the cursor
            Cursor = Cursors.Default
            ' reset text
            lblFileName.Text = ""
            ' Closing runs frmUpdateImage_Closing, which saves frmMembers and reloads its photo.
            Me.Close()
        Catch ex As Exception
            ' reset the cursor
            Cursor = Cursors.Default
            ' reset text
            lblFileName.Text = ""
            ' Any exception that reaches this point, a database failure included, shows this same
            ' message, and the form stays open.
            MessageBox.Show("Image does not exist on the server.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the photo for the member shown on frmMembers in two independent steps, the local
    ''' file first and then the server copy.
    ''' </summary>
    Private Sub PicDeleteImage_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PicDeleteImage.Click
        Try
            If MessageBox.Show("Are you sure you want to delete the member image ?", "DELETE IMAGE", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' first try to delete the local file
                Try
                    ' set cursor to hour glass
                    Cursor = Cursors.WaitCursor
                    ' set file name
                    Dim MemberPhotoName = "pic" & GlobalCustomerID & "_MID" & frmMembers.MemberIDTextBox1.Text & ".jpg"
                    ' set the file path
                    Dim MemberPhotoLocation As String = ApplicationPath & "\Photos\" & MemberPhotoName
                    ' if file exist delete it
                    If System.IO.File.Exists(MemberPhotoLocation) = True Then
                        System.IO.File.Delete(MemberPhotoLocation)
                    End If
                    ' set file missing picture
                    Dim PhotoMissing As String = ApplicationPath & "\MaltCross.jpg"
                    ' set picture box for no photo
                    If System.IO.File.Exists(PhotoMissing) = True Then
                        frmMembers.PicMember.ImageLocation = PhotoMissing
                    End If
                Catch sqldb_err As Exception
                    ' set cursor to default 
                    Cursor = Cursors.Default
                    ' A local failure is reported, but the remote delete below is still attempted.
                    MessageBox.Show(sqldb_err.Message, "Error deleting local file", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try

                ' delete remote file
                Try
                    ' delete the photo
                    Dim MemberPhotoName = "pic" & GlobalCustomerID & "_MID" & frmMembers.MemberIDTextBox1.Text & ".jpg"
                    Dim request As FtpWebRequest = DirectCast(WebRequest.Create("ftp://" & ftpUrl & ":" & ftpPort & "/images/" & MemberPhotoName), FtpWebRequest)
                    ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
                    request.EnableSsl = True
                    request.Credentials = New NetworkCredential(ftpUser, ftpPW)
                    ' DeleteFile throws a WebException when the server refuses or the file does
                    ' not exist; the Catch reports it and the form stays open.
                    request.Method = WebRequestMethods.Ftp.DeleteFile

                    ' Get the FTP server's response.
                    Dim response As FtpWebResponse = DirectCast(request.GetResponse(), FtpWebResponse)
                    response.Close()
                    ' set cursor to default 
                    Cursor = Cursors.Default
                    ' The form closes only after the server delete succeeds, and closing reloads
                    ' the photo on frmMembers.
                    Me.Close()
                Catch sqldb_err As Exception
                    ' set cursor to default 
                    Cursor = Cursors.Default
                    MessageBox.Show(sqldb_err.Message, "Error deleting remote file", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End If

        Catch
        End Try
    End Sub
    Private Sub PicUpdateImage_Mouse_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles PicUpdateImage.MouseEnter
        Try
            ' Each mouse-enter handler gives a border only to the hovered picture box and clears
            ' the other two.
            PicUpdateImage.BorderStyle = BorderStyle.FixedSingle
            PicChooseNewImage.BorderStyle = BorderStyle.None
            PicDeleteImage.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicChooseNewImage_Mouse_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles PicChooseNewImage.MouseEnter
        Try
            PicUpdateImage.BorderStyle = BorderStyle.None
            PicChooseNewImage.BorderStyle = BorderStyle.FixedSingle
            PicDeleteImage.BorderStyle = BorderStyle.None
        Catch
        End Try
    End Sub
    Private Sub PicDeleteImage_Mouse_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles PicDeleteImage.MouseEnter
        Try
            PicUpdateImage.BorderStyle = BorderStyle.None
            PicChooseNewImage.BorderStyle = BorderStyle.None
            PicDeleteImage.BorderStyle = BorderStyle.FixedSingle
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Runs on every close, whether from code or by the user, so frmMembers is saved and its photo
    ''' reloaded each time.
    ''' </summary>
    Private Sub frmUpdateImage_Closing(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Closing
        ' code to reload the picture before exit the form
        Try
            frmMembers.Validate()
            ' EndEdit commits the pending row edit to the dataset, so UpdateAll can write it to
            ' the database before LoadPhoto runs.
            frmMembers.MemberInformationBindingSource.EndEdit()
            frmMembers.TableAdapterManager1.UpdateAll(frmMembers.DataDemonDataSet)
            ' reload the picture box
            frmMembers.LoadPhoto()
        Catch ex As Exception
            ' A failed save skips LoadPhoto, because the exception jumps straight here.
            MessageBox.Show(ex.Message, "SAve Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

End Class
