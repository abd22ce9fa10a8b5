Imports System.IO
Imports System.Reflection
Imports System.Security.Cryptography
Imports System.Text
Imports MySql.Data.MySqlClient
''' <summary>
''' Login form that reads the licence file, resolves the department's customer record, checks that
''' this computer is registered and then authenticates a user. The Friend fields it fills
''' (connection string, customer and stock room IDs, permission flags) are visible across the
''' assembly. Startup runs as a chain in which each step calls the next: LoadLicenseFile,
''' GetDepartmentID, GetCPUid, CheckIfRegistered, then ConnectionTimeStamp and LoadUserList. Most
''' failures along the chain close the splash screen and this form.
''' </summary>
Public Class frmLogin
    Friend ApplicationPath As String = Application.StartupPath
    ''' <summary>
    ''' Full path of the licence file that LoadLicenseFile reads; the import on the lock picture
    ''' copies a chosen file to this same location.
    ''' </summary>
    Friend LicensePath As String = ApplicationPath & "\License.bdd"
    ''' <summary>
    ''' Set from the first five characters of a decrypted licence line, either automatically when
    ''' the licence yields one entry or from the customer list selection. GetDepartmentID looks up
    ''' the customer by this value.
    ''' </summary>
    Friend DepartmentFDID As String = String.Empty
    ''' <summary>
    ''' Empty until GetDepartmentID finds an active customer row. The registration, user list, login
    ''' and stock room queries all filter by it, so they must run after it is set.
    ''' </summary>
    Friend GlobalCustomerID As String = String.Empty
    ''' <summary>
    ''' Processor IDs joined with ", ", or "Not Available". Together with the machine name and
    ''' customer ID it forms the key that the registration queries match on.
    ''' </summary>
    Friend cpu_ids As String = String.Empty
    ''' <summary>
    ''' These folder paths keep a trailing backslash so a file name can be appended directly.
    ''' </summary>
    Friend DataFilePath As String = ApplicationPath & "\Data\"
    Friend PhotoFilePath As String = ApplicationPath & "\Photos\"
    Friend NFIRSFilePath As String = ApplicationPath & "\NFIRS\"
    Friend NERISFilePath As String = ApplicationPath & "\NERIS\"
    Friend AttachmentsFilePath As String = ApplicationPath & "\Attachments\"
    Friend AttachmentsServerPath As String = String.Empty
    Friend PhotoServerPath As String = String.Empty
    ''' <summary>
    ''' Taken from the licence file and also written into two application settings. Every database
    ''' call in this form opens a new connection with it.
    ''' </summary>
    Friend MySqlDatabaseConnectionString As String = String.Empty
    Friend CurrentUser As String = String.Empty
    ''' <summary>
    ''' Password holds the stored encrypted value read from the matched user row, and myPassword
    ''' holds the encrypted form of what was typed. login compares the two, and LoginTimeStamp
    ''' reuses Password to find the row again.
    ''' </summary>
    Friend Password As String = String.Empty
    Friend myPassword As String = String.Empty
    Friend GlobalStockRoomID As String = String.Empty
    ''' <summary>
    ''' Permission flags default to False. In this form only login sets them, from the matched user
    ''' row, so a flag with no column read, or with a NULL column, keeps its prior value.
    ''' </summary>
    Friend StationButtonEnabled As Boolean = False
    Friend StationButtonEdit As Boolean = False
    Friend MembersButtonEnabled As Boolean = False
    Friend MembersButtonEdit As Boolean = False
    Friend OfficersButtonEnabled As Boolean = False
    Friend OfficersButtonEdit As Boolean = False
    Friend AttendanceButtonEnabled As Boolean = False
    Friend AttendanceButtonEdit As Boolean = False
    Friend IncidentsButtonEnabled As Boolean = False
    Friend IncidentsButtonEdit As Boolean = False
    Friend InventoryButtonEnabled As Boolean = False
    Friend InventoryButtonEdit As Boolean = False
    Friend CalendarButtonEnabled As Boolean = False
    Friend CalendarButtonEdit As Boolean = False
    Friend ScbaButtonEnabled As Boolean = False
    Friend ScbaButtonEdit As Boolean = False
    Friend EquipmentMaintButtonEnabled As Boolean = False
    Friend EquipmentMaintButtonEdit As Boolean = False
    Friend FuelUsageButtonEnabled As Boolean = False
    Friend FuelUsageButtonEdit As Boolean = False
    Friend WaterUsageButtonEnabled As Boolean = False
    Friend WaterUsageButtonEdit As Boolean = False
    Friend BackUpButtonEnabled As Boolean = False
    Friend BackUpButtonEdit As Boolean = False
    Friend AdminButtonEnabled As Boolean = False
    Friend UpdateSoftwareButtonEnabled As Boolean = False
    Friend ReportWizardButtonEnabled As Boolean = False
    Friend LinkAdiButtonEnabled As Boolean = False
    Friend SendIncidentReports As Boolean = False
    Friend ExpressTextButtonEnabled As Boolean = False
    Friend ApparatusButtonEnabled As Boolean = False
    Friend ApparatusButtonEdit As Boolean = False
    Friend ContactsButtonEnabled As Boolean = False
    Friend ContactsButtonEdit As Boolean = False
    Friend EducationButtonEnabled As Boolean = False
    Friend EducationButtonEdit As Boolean = False
    Friend myMachineName As String = String.Empty
    Friend myMachineUser As String = String.Empty
    Private Sub LoginForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' The form stays hidden while the startup checks run. Order matters here: the licence
            ' must be loaded and the customer resolved before LookUpStockRoomID can use
            ' GlobalCustomerID. An exception escaping any step skips the remaining steps without a
            ' message.
            Me.Visible = False
            ' The licence browse dialog starts at the user's desktop.
            BrowseLicenseDialogBox.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            CheckNetworkConnection()
            LoadLicenseFile()
            CreatePhotoFolder()
            CreateAttachmentFolder()
            CreateNERISFolder()
            CreateDataFolder()
            CreateDownloadsFolder()
            LookUpStockRoomID()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CheckNetworkConnection()
        Try
            ' Having no local network at all is fatal: the splash is closed if it has a window
            ' handle, and then this form is closed.
            If My.Computer.Network.IsAvailable = False Then
                MessageBox.Show("You have no local network connection." & vbNewLine & "Repair your connection and then restart Data Demon.", "Network Connection Failure", MessageBoxButtons.OK, MessageBoxIcon.Error)
                If frmSplashScreen.IsHandleCreated Then frmSplashScreen.Close()
                Me.Close()
            End If
            ' Internet reachability is tried two ways. First comes a ping to the configured
            ' address with a one-second timeout. Only if that fails is the configured URL opened.
            ' Either success sets the flag, and an exception from either probe just leaves it
            ' False.
            Dim internetConnection As Boolean = False
            Try
                If My.Computer.Network.Ping(My.Settings.ConnectivityPingAddress, 1000) Then
                    internetConnection = True
                End If
            Catch
            End Try
            Try
                If internetConnection = False Then
                    Using client = New System.Net.WebClient()
                        Using stream = client.OpenRead(My.Settings.ConnectivityCheckUrl)
                            internetConnection = True
                        End Using
                    End Using
                End If
            Catch
            End Try
            ' Without internet the user may still continue; answering No closes the splash and
            ' this form.
            If internetConnection = False Then
                If MessageBox.Show("You have no internet connection." & vbNewLine & "Ignor this error and start Data Demon?", "Internet Connection Failure", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                    If frmSplashScreen.IsHandleCreated Then frmSplashScreen.Close()
                    Me.Close()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub LockPictureBox1_DoubleClick(sender As Object, e As EventArgs) Handles LockPictureBox1.DoubleClick
        Try
            If txtPassword.Text = "admin" And UserNameComboBox.Text = "admin" Then
                If BrowseLicenseDialogBox.ShowDialog = Windows.Forms.DialogResult.OK Then
                    Dim selectedLicensePath As String = BrowseLicenseDialogBox.FileName
                    ' A chosen file is accepted only if it exists and is named exactly
                    ' License.bdd. It overwrites the current licence, and then the licence is
                    ' reloaded and the stock room looked up again, so the new customer takes
                    ' effect without a restart.
                    If File.Exists(selectedLicensePath) Then
                        If Path.GetFileName(selectedLicensePath) = "License.bdd" Then
                            File.Copy(selectedLicensePath, ApplicationPath & "/License.bdd", True) 'copies the selected License.bdd file to the applications directory
                            LoadLicenseFile()
                            LookUpStockRoomID()
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Reading License.bdd", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub LoadLicenseFile()
        Try
            Dim decryptedtext As String = ""
            ' The list is cleared first so that a reload from the import path does not duplicate
            ' entries.
            CustomerCheckedListBox.Items.Clear()
            If System.IO.File.Exists(LicensePath) = True Then
                Dim tempLine As String = String.Empty
                Dim reader As StreamReader = My.Computer.FileSystem.OpenTextFileReader(LicensePath)
                ' Each licence line is a separate Base64 ciphertext. Convert.FromBase64String
                ' throws on a malformed line, which lands in the catch and closes the form.
                Do While reader.EndOfStream <> True
                    Dim line As String = reader.ReadLine
                    Dim licenseKey = "LICENSE_KEY_PLACEHOLDER"
                    Dim bytesToBeDecrypted As Byte() = Convert.FromBase64String(line)
                    Using aesAlg As Aes = Aes.Create()
                        ' Key and IV come from one Rfc2898DeriveBytes stream: the first 32 bytes
                        ' become the AES-256 key and the next 16 become the IV. The order of these
                        ' two calls therefore matters, and login derives them the same way.
                        Dim pdb As New Rfc2898DeriveBytes(licenseKey, Encoding.ASCII.GetBytes("SALT_PLACEHOLDER"))
                        aesAlg.Key = pdb.GetBytes(32)
                        aesAlg.IV = pdb.GetBytes(16)
                        Using ms As New MemoryStream()
                            Using cs As New CryptoStream(ms, aesAlg.CreateDecryptor(), CryptoStreamMode.Write)
                                cs.Write(bytesToBeDecrypted, 0, bytesToBeDecrypted.Length)
                                ' Closing the CryptoStream flushes the final block and strips the
                                ' padding; reading ms before this would lose the last block.
                                cs.Close()
                            End Using
                            ' The plaintext is decoded as UTF-16 (Encoding.Unicode), the same
                            ' encoding login uses for passwords.
                            decryptedtext = Encoding.Unicode.GetString(ms.ToArray())
                        End Using
                    End Using
                    ' Lines of 20 characters or fewer are ignored. A kept line splits at a fixed
                    ' position: characters 1 to 5 are the department FDID and the rest is the
                    ' connection string. For a 30-character line, Mid from 6 with length 25 takes
                    ' characters 6 to 30. Each kept line overwrites the connection string, so
                    ' after the loop it holds the last kept line's value.
                    If decryptedtext.Length > 20 Then
                        MySqlDatabaseConnectionString = Mid(decryptedtext, 6, decryptedtext.Length - 5).Trim
                        CustomerCheckedListBox.Items.Add(Mid(decryptedtext, 1, 5).Trim)
                    End If
                Loop
                reader.Close()
                ' Both setting entries receive the same connection string that the loop left
                ' behind.
                My.Settings("DataDemonConnectionString1") = MySqlDatabaseConnectionString
                My.Settings("DataDemonConnectionString") = MySqlDatabaseConnectionString
                ' Each customer entry gets 20 pixels of list height. With two or more entries the
                ' form grows to fit them and the user must pick one; three entries give a 60-pixel
                ' list and a 310-pixel-high form. With exactly one entry it is chosen
                ' automatically and the chain continues. With none, Items(0) throws and the catch
                ' closes the form.
                CustomerCheckedListBox.Height = CustomerCheckedListBox.Items.Count * 20
                If CustomerCheckedListBox.Items.Count >= 2 Then
                    Me.Size = New Size(360, 250 + CustomerCheckedListBox.Height)
                Else
                    Me.Size = New Size(360, 180)
                    DepartmentFDID = CustomerCheckedListBox.Items(0).ToString
                    GetDepartmentID()
                End If
            Else
                Me.Cursor = Cursors.Default
                ' Without a licence file, the import form is shown modally instead.
                frmImportLicenseFile.ShowDialog()
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Reading License.bdd", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If frmSplashScreen.IsHandleCreated Then frmSplashScreen.Close()
            Me.Close()
        End Try
    End Sub
    Private Sub PicShowPassword_MouseDown(sender As Object, e As EventArgs) Handles PicShowPassword.MouseDown
        ' Assigning an empty string removes the mask while the button is held down; MouseUp puts
        ' the asterisk back.
        txtPassword.PasswordChar = ""
    End Sub
    Private Sub PicShowPassword_MouseUp(sender As Object, e As EventArgs) Handles PicShowPassword.MouseUp
        txtPassword.PasswordChar = "*"
    End Sub
    Private Sub CustomerCheckedListBox_SelectedIndexChanged(sender As System.Object, e As EventArgs) Handles CustomerCheckedListBox.SelectedIndexChanged
        Try
            ' Makes the checked list behave as single-choice: every item is unchecked, and then
            ' only the selected one is checked. A negative index, meaning the selection was
            ' cleared, is ignored.
            If CustomerCheckedListBox.SelectedIndex < 0 Then Exit Sub
            For i As Integer = 0 To CustomerCheckedListBox.Items.Count - 1
                CustomerCheckedListBox.SetItemCheckState(i, CheckState.Unchecked)
            Next
            CustomerCheckedListBox.SetItemCheckState(CustomerCheckedListBox.SelectedIndex, CheckState.Checked)
            If CustomerCheckedListBox.CheckedItems.Count > 0 Then
                ' The loop finds the checked item and takes its text as the FDID. It then reruns
                ' the customer lookup chain and the stock room lookup for that department.
                For i As Integer = 0 To CustomerCheckedListBox.Items.Count - 1
                    If CustomerCheckedListBox.GetItemChecked(i) Then
                        DepartmentFDID = CustomerCheckedListBox.Items(i).ToString
                    End If
                Next
                GetDepartmentID()
                LookUpStockRoomID()
            Else
                MessageBox.Show("You need to select one connection", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Reading Customer List", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If frmSplashScreen.IsHandleCreated Then frmSplashScreen.Close()
            Me.Close()
        End Try
    End Sub
    Private Sub GetDepartmentID()
        Try
            ' Cleared first so that a failed lookup for a newly chosen department cannot keep the
            ' previous department's ID.
            GlobalCustomerID = String.Empty
            Dim suspended As Boolean = False
            Dim MySqlconn1 As MySqlConnection
            MySqlconn1 = New MySqlConnection
            MySqlconn1.ConnectionString = MySqlDatabaseConnectionString
            MySqlconn1.Open()
            Dim Query1 As String = "SELECT CustomerID, Suspended FROM Customers WHERE FDID = @FDID AND Active = true"
            Dim cmd0 As MySqlCommand
            cmd0 = New MySqlCommand(Query1, MySqlconn1)
            cmd0.Parameters.AddWithValue("@FDID", DepartmentFDID)
            ' CloseConnection makes closing the reader also close the connection. If several
            ' active rows share the FDID, the last one read wins.
            Dim reader0 As MySqlDataReader = cmd0.ExecuteReader(CommandBehavior.CloseConnection)
            If reader0.HasRows Then
                While reader0.Read
                    GlobalCustomerID = (reader0("CustomerID")).ToString
                    suspended = CBool(reader0("Suspended"))
                End While
            End If
            reader0.Close()
            MySqlconn1.Close()
            cmd0.Dispose()
            MySqlconn1.Dispose()
            ' A suspended customer gets a warning, and the splash and form are closed.
            If suspended = True Then
                MessageBox.Show("Your account has been suspended due to non payment" & vbNewLine & "Please contact the billing department ASAP" & vbNewLine & "billing@vendor.example or 555-0100.", "DATA DEMON", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                If frmSplashScreen.IsHandleCreated Then frmSplashScreen.Close()
                Me.Close()
            End If
            ' A non-empty customer ID carries the chain on into GetCPUid. An empty one means no
            ' active row matched, so a message is shown and the form closes.
            If GlobalCustomerID <> "" Then
                GetCPUid()
            Else
                MessageBox.Show("You are not a current customer of Contoso Software" & vbNewLine & "or your department subscription has expired." & vbNewLine & "Please contact Contoso Software!", "DATA DEMON", MessageBoxButtons.OK, MessageBoxIcon.Error)
                If frmSplashScreen.IsHandleCreated Then frmSplashScreen.Close()
                Me.Close()
            End If
        Catch ex As Exception
            ' Any database failure during the lookup is reported as a connection problem and
            ' closes the form.
            MessageBox.Show("Check your internet connection." & vbNewLine & "If this continues please contact Contoso Software." & vbNewLine & vbNewLine & "Message:" & vbNewLine & ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If frmSplashScreen.IsHandleCreated Then frmSplashScreen.Close()
            Me.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Builds the processor ID text used to identify this computer, then hands off to
    ''' CheckIfRegistered.
    ''' </summary>
    Private Sub GetCPUid()
        Try
            cpu_ids = ""
            Dim mo As Object
            Dim sname As String = "."
            ' Queries WMI on the local machine, named ".", for every Win32_Processor instance
            ' through late binding.
            mo = GetObject("winmgmts:{impersonationLevel=impersonate}!\\" & sname & "\root\cimv2").ExecQuery("Select * from Win32_Processor")
            For Each p In mo
                cpu_ids &= ", " & p.ProcessorId
            Next
            ' Substring(2) cuts off the leading separator: for two processors with IDs A and B,
            ' the text builds as ", A, B" and ends as "A, B". If no processor is returned or the
            ' query throws, the value becomes "Not Available". Every path ends by calling
            ' CheckIfRegistered.
            If cpu_ids.Length > 0 Then
                cpu_ids = cpu_ids.Substring(2)
                CheckIfRegistered()
            Else
                cpu_ids = "Not Available"
                CheckIfRegistered()
            End If
        Catch ex As Exception
            cpu_ids = "Not Available"
            CheckIfRegistered()
        End Try
    End Sub
    ''' <summary>
    ''' Counts active RegisteredComputers rows that match the processor ID text, this machine name
    ''' and the customer. One or more matches count as registered: the connection is stamped and the
    ''' user list loaded. Otherwise a message is shown, a registration row is requested and the form
    ''' closes before the user list is loaded. Changing how cpu_ids is built would make
    ''' already-registered rows stop matching.
    ''' </summary>
    Private Sub CheckIfRegistered()
        Try
            myMachineName = Environment.MachineName
            myMachineUser = Environment.UserName
            Dim registered As Boolean = False
            Dim MySqlconn1 As MySqlConnection
            MySqlconn1 = New MySqlConnection
            MySqlconn1.ConnectionString = MySqlDatabaseConnectionString
            MySqlconn1.Open()
            Dim Query1 As String = "SELECT COUNT(*) FROM RegisteredComputers WHERE RegisteredComputers = @RegisteredComputers AND MachineName = @MachineName AND Customers_CustomerID = @CustomerID AND Active = true"
            Dim cmd As MySqlCommand
            cmd = New MySqlCommand(Query1, MySqlconn1)
            cmd.Parameters.AddWithValue("@RegisteredComputers", cpu_ids)
            cmd.Parameters.AddWithValue("@MachineName", myMachineName)
            cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim numberOfRows = CInt(cmd.ExecuteScalar())
            If numberOfRows >= 1 Then
                registered = True
            End If
            MySqlconn1.Close()
            cmd.Dispose()
            MySqlconn1.Dispose()
            If registered = True Then
                ConnectionTimeStamp()
                LoadUserList()
            Else
                MessageBox.Show("This computer is not registered with the Data Demon network" & vbNewLine & "Please contact Contoso Software for assistance!", "DATA DEMON", MessageBoxButtons.OK, MessageBoxIcon.Error)
                AddComputerRequest()
                If frmSplashScreen.IsHandleCreated Then frmSplashScreen.Close()
                Me.Close()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Database Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If frmSplashScreen.IsHandleCreated Then frmSplashScreen.Close()
            Me.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Inserts a registration row for this machine unless one already exists for the same processor
    ''' IDs, machine name and customer. This check ignores Active, so an inactive existing row also
    ''' prevents a second insert. The insert does not set Active. Errors are shown but do not close
    ''' the form, because CheckIfRegistered closes it afterwards.
    ''' </summary>
    Private Sub AddComputerRequest()
        Try
            Dim MySqlconn1 As MySqlConnection
            MySqlconn1 = New MySqlConnection
            MySqlconn1.ConnectionString = MySqlDatabaseConnectionString
            MySqlconn1.Open()
            Dim Query1 As String = "SELECT COUNT(*) FROM RegisteredComputers WHERE RegisteredComputers = @RegisteredComputers AND MachineName = @MachineName AND Customers_CustomerID = @CustomerID"
            Dim cmd As MySqlCommand
            cmd = New MySqlCommand(Query1, MySqlconn1)
            cmd.Parameters.AddWithValue("@RegisteredComputers", cpu_ids)
            cmd.Parameters.AddWithValue("@MachineName", myMachineName)
            cmd.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim numberOfRows = CInt(cmd.ExecuteScalar())
            If numberOfRows >= 1 Then
                Exit Sub
            End If
            MySqlconn1.Close()
            cmd.Dispose()
            MySqlconn1.Dispose()
            Dim MySqlconn2 As MySqlConnection = New MySqlConnection(MySqlDatabaseConnectionString)
            Dim Query2 As String = "INSERT RegisteredComputers  SET Customers_CustomerID=@CustomerID, FDID=@FDID, RegisteredComputers=@RegisteredComputers, LastConnection=@LastConnection, MachineName=@MachineName, MachineUser=@MachineUser"
            Dim Command2 As MySqlCommand = New MySqlCommand(Query2, MySqlconn2)
            Command2.Parameters.Add("@CustomerID", MySqlDbType.Double).Value = GlobalCustomerID
            Command2.Parameters.Add("@FDID", MySqlDbType.VarChar).Value = DepartmentFDID
            Command2.Parameters.Add("@RegisteredComputers", MySqlDbType.VarChar).Value = cpu_ids.ToString
            ' LastConnection, MachineName and MachineUser record when the request was made and
            ' from which computer and Windows account.
            Command2.Parameters.Add("@LastConnection", MySqlDbType.DateTime).Value = Now
            Command2.Parameters.Add("@MachineName", MySqlDbType.VarChar).Value = myMachineName
            Command2.Parameters.Add("@MachineUser", MySqlDbType.VarChar).Value = myMachineUser
            MySqlconn2.Open()
            Command2.ExecuteNonQuery()
            MySqlconn2.Close()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error requesting this computer to be added to the network", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Updates this machine's registration row with the current time, the Windows user and the
    ''' executing assembly's version. It matches on the same processor, machine and customer triple
    ''' as CheckIfRegistered. MachineName is both set and matched with the same value, so it does
    ''' not change. A failure is treated as the servers being unavailable and closes the form.
    ''' </summary>
    Private Sub ConnectionTimeStamp()
        Try
            Dim MyAppVer As String = Assembly.GetExecutingAssembly.GetName().Version.ToString
            Dim MySqlconn2 As MySqlConnection = New MySqlConnection(MySqlDatabaseConnectionString)
            Dim Query2 As String = "UPDATE RegisteredComputers  SET LastConnection=@LastConnection, MachineName=@MachineName, MachineUser=@MachineUser, InstalledSoftwareVersion=@MyVersion WHERE RegisteredComputers = @RegisteredComputers AND MachineName = @MachineName AND Customers_CustomerID = @CustomerID"
            Dim Command2 As MySqlCommand = New MySqlCommand(Query2, MySqlconn2)
            Command2.Parameters.Add("@LastConnection", MySqlDbType.DateTime).Value = Now
            Command2.Parameters.Add("@MachineName", MySqlDbType.VarChar).Value = myMachineName
            Command2.Parameters.Add("@MachineUser", MySqlDbType.VarChar).Value = myMachineUser
            Command2.Parameters.Add("@MyVersion", MySqlDbType.VarChar).Value = MyAppVer
            Command2.Parameters.AddWithValue("@RegisteredComputers", cpu_ids)
            Command2.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            MySqlconn2.Open()
            Command2.ExecuteNonQuery()
            MySqlconn2.Close()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show("The servers are currently unavailable... Please try again later." & vbNewLine & "If this continues contact Contoso Software 555-0101.", "DATA DEMON", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If frmSplashScreen.IsHandleCreated Then frmSplashScreen.Close()
            Me.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fills the user name list for the current customer, ordered by user name. It then restores
    ''' the form, keeps it on top and focuses it so it is ready for input. A failure closes the
    ''' form.
    ''' </summary>
    Private Sub LoadUserList()
        Try
            UserNameComboBox.Items.Clear()
            Dim MySqlconn1 As MySqlConnection
            MySqlconn1 = New MySqlConnection
            MySqlconn1.ConnectionString = MySqlDatabaseConnectionString
            MySqlconn1.Open()
            Dim Query1 As String = "SELECT* FROM Users WHERE Customers_CustomerID = @CustomerID ORDER BY UserName"
            Dim cmd0 As MySqlCommand
            cmd0 = New MySqlCommand(Query1, MySqlconn1)
            cmd0.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim reader0 As MySqlDataReader = cmd0.ExecuteReader(CommandBehavior.CloseConnection)
            If reader0.HasRows Then
                While reader0.Read
                    UserNameComboBox.Items.Add(reader0("UserName")).ToString()
                End While
            End If
            reader0.Close()
            MySqlconn1.Close()
            cmd0.Dispose()
            MySqlconn1.Dispose()
            Me.WindowState = FormWindowState.Normal
            Me.TopMost = True
            Me.Cursor = Cursors.Default
            Me.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Loading Users", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If frmSplashScreen.IsHandleCreated Then frmSplashScreen.Close()
            Me.Close()
        End Try
    End Sub
    ''' <summary>
    ''' The button and the Enter key in the password box both call login; exceptions are swallowed
    ''' at both call sites.
    ''' </summary>
    Private Sub LoginButton_Click(sender As System.Object, e As System.EventArgs) Handles LoginButton.Click
        Try
            login()
        Catch
        End Try
    End Sub
    Private Sub txtPassword_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtPassword.KeyDown
        Try
            If e.KeyCode = Keys.Enter Then
                login()
            End If
        Catch
        End Try
    End Sub
    Public Sub login()
        Try
            Me.Cursor = Cursors.WaitCursor
            CurrentUser = UserNameComboBox.Text
            ' The typed password is trimmed, so leading and trailing spaces are ignored. It is
            ' then encrypted with the same derived AES key, IV and UTF-16 encoding used for the
            ' licence. Because the key and IV are fixed, the Base64 result is the same for the
            ' same password and can be matched directly against the stored Password column.
            Dim enteredPassword As String = txtPassword.Text.Trim
            Dim encryptionAlgorithm As String = "LICENSE_KEY_PLACEHOLDER"
            Dim bytesToBeEncrypted As Byte() = Encoding.Unicode.GetBytes(enteredPassword)
            Using aesAlg As Aes = Aes.Create()
                Dim pdb As New Rfc2898DeriveBytes(encryptionAlgorithm, Encoding.ASCII.GetBytes("SALT_PLACEHOLDER"))
                aesAlg.Key = pdb.GetBytes(32)
                aesAlg.IV = pdb.GetBytes(16)
                Using ms As New MemoryStream()
                    Using cs As New CryptoStream(ms, aesAlg.CreateEncryptor(), CryptoStreamMode.Write)
                        cs.Write(bytesToBeEncrypted, 0, bytesToBeEncrypted.Length)
                        cs.Close()
                    End Using
                    ' Base64 of the ciphertext is what the query binds as @Password; it must come
                    ' out exactly as the stored text for a row to match.
                    myPassword = Convert.ToBase64String(ms.ToArray())
                End Using
            End Using
            Using MySqlconn9 As New MySqlConnection
            MySqlconn9.ConnectionString = MySqlDatabaseConnectionString
            MySqlconn9.Open()
            Dim Query9 As String
            Query9 = "SELECT* FROM Users WHERE (Customers_CustomerID = @CustomerID AND UserName = @UserName AND Password = @Password)OR (Customers_CustomerID = 4 And UserName = @UserName AND Password = @Password)"
            Using cmd9 As New MySqlCommand(Query9, MySqlconn9)
            cmd9.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            cmd9.Parameters.AddWithValue("@UserName", CurrentUser)
            cmd9.Parameters.AddWithValue("@Password", myPassword)
            Using reader9 As MySqlDataReader = cmd9.ExecuteReader(CommandBehavior.CloseConnection)
            ' For each matched row, the stored password and the permission flags are copied into
            ' the Friend fields. A NULL column leaves that flag unchanged, and a later row
            ' overwrites an earlier one. This loop does not read StationButtonEdit,
            ' WaterUsageButtonEnabled, WaterUsageButtonEdit, LinkAdiButtonEnabled or
            ' BackUpButtonEdit.
            If reader9.HasRows Then
                While reader9.Read()
                    Password = (reader9("Password")).ToString()
                    If Not IsDBNull(reader9("StationButtonEnabled")) Then StationButtonEnabled = CBool(reader9("StationButtonEnabled"))
                    If Not IsDBNull(reader9("MembersButtonEnabled")) Then MembersButtonEnabled = CBool(reader9("MembersButtonEnabled"))
                    If Not IsDBNull(reader9("MembersButtonEdit")) Then MembersButtonEdit = CBool(reader9("MembersButtonEdit"))
                    If Not IsDBNull(reader9("OfficersButtonEnabled")) Then OfficersButtonEnabled = CBool(reader9("OfficersButtonEnabled"))
                    If Not IsDBNull(reader9("OfficersButtonEdit")) Then OfficersButtonEdit = CBool(reader9("OfficersButtonEdit"))
                    If Not IsDBNull(reader9("AttendanceButtonEnabled")) Then AttendanceButtonEnabled = CBool(reader9("AttendanceButtonEnabled"))
                    If Not IsDBNull(reader9("AttendanceButtonEdit")) Then AttendanceButtonEdit = CBool(reader9("AttendanceButtonEdit"))
                    If Not IsDBNull(reader9("IncidentsButtonEnabled")) Then IncidentsButtonEnabled = CBool(reader9("IncidentsButtonEnabled"))
                    If Not IsDBNull(reader9("IncidentsButtonEdit")) Then IncidentsButtonEdit = CBool(reader9("IncidentsButtonEdit"))
                    If Not IsDBNull(reader9("InventoryButtonEnabled")) Then InventoryButtonEnabled = CBool(reader9("InventoryButtonEnabled"))
                    If Not IsDBNull(reader9("InventoryButtonEdit")) Then InventoryButtonEdit = CBool(reader9("InventoryButtonEdit"))
                    If Not IsDBNull(reader9("CalendarButtonEnabled")) Then CalendarButtonEnabled = CBool(reader9("CalendarButtonEnabled"))
                    If Not IsDBNull(reader9("CalendarButtonEdit")) Then CalendarButtonEdit = CBool(reader9("CalendarButtonEdit"))
                    If Not IsDBNull(reader9("ScbaButtonEnabled")) Then ScbaButtonEnabled = CBool(reader9("ScbaButtonEnabled"))
                    If Not IsDBNull(reader9("ScbaButtonEdit")) Then ScbaButtonEdit = CBool(reader9("ScbaButtonEdit"))
                    If Not IsDBNull(reader9("EquipmentMaintButtonEnabled")) Then EquipmentMaintButtonEnabled = CBool(reader9("EquipmentMaintButtonEnabled"))
                    If Not IsDBNull(reader9("EquipmentMaintButtonEdit")) Then EquipmentMaintButtonEdit = CBool(reader9("EquipmentMaintButtonEdit"))
                    ' The fuel usage fields are read from columns spelled FuelUseageLog, so
                    ' renaming either side means editing this mapping.
                    If Not IsDBNull(reader9("FuelUseageLogButtonEnabled")) Then FuelUsageButtonEnabled = CBool(reader9("FuelUseageLogButtonEnabled"))
                    If Not IsDBNull(reader9("FuelUseageLogButtonEdit")) Then FuelUsageButtonEdit = CBool(reader9("FuelUseageLogButtonEdit"))
                    If Not IsDBNull(reader9("AdminButtonEnabled")) Then AdminButtonEnabled = CBool(reader9("AdminButtonEnabled"))
                    If Not IsDBNull(reader9("UpdateSoftwareButtonEnabled")) Then UpdateSoftwareButtonEnabled = CBool(reader9("UpdateSoftwareButtonEnabled"))
                    If Not IsDBNull(reader9("ReportWizardButtonEnabled")) Then ReportWizardButtonEnabled = CBool(reader9("ReportWizardButtonEnabled"))
                    If Not IsDBNull(reader9("SendIncidentReports")) Then SendIncidentReports = CBool(reader9("SendIncidentReports"))
                    If Not IsDBNull(reader9("ExpressTextButtonEnabled")) Then ExpressTextButtonEnabled = CBool(reader9("ExpressTextButtonEnabled"))
                    If Not IsDBNull(reader9("ApparatusButtonEnabled")) Then ApparatusButtonEnabled = CBool(reader9("ApparatusButtonEnabled"))
                    If Not IsDBNull(reader9("ApparatusButtonEdit")) Then ApparatusButtonEdit = CBool(reader9("ApparatusButtonEdit"))
                    If Not IsDBNull(reader9("ContactsButtonEnabled")) Then ContactsButtonEnabled = CBool(reader9("ContactsButtonEnabled"))
                    If Not IsDBNull(reader9("ContactsButtonEdit")) Then ContactsButtonEdit = CBool(reader9("ContactsButtonEdit"))
                    If Not IsDBNull(reader9("EducationButtonEnabled")) Then EducationButtonEnabled = CBool(reader9("EducationButtonEnabled"))
                    If Not IsDBNull(reader9("EducationButtonEdit")) Then EducationButtonEdit = CBool(reader9("EducationButtonEdit"))
                    If Not IsDBNull(reader9("BackupButtonEnabled")) Then BackUpButtonEnabled = CBool(reader9("BackupButtonEnabled"))
                End While
            End If
            reader9.Close()
            MySqlconn9.Close()
            cmd9.Dispose()
            MySqlconn9.Dispose()
            End Using
            End Using
            End Using
            'Use the following to compare passwords
            If myPassword <> "" And Password <> "" Then
                If myPassword = Password Then
                    ' The query already filtered on the encrypted password, so a non-empty
                    ' Password normally equals myPassword. On success the form hides, the login
                    ' time is recorded, the main menu opens and the splash closes. On failure the
                    ' password box is cleared and refocused.
                    Me.Cursor = Cursors.Default
                    Me.Hide()
                    LoginTimeStamp()
                    frmMainMenu.Show()
                    If frmSplashScreen.IsHandleCreated Then frmSplashScreen.Close()
                Else
                    Me.Cursor = Cursors.Default
                    txtPassword.Text = ""
                    txtPassword.Select()
                    MessageBox.Show("Incorrect username or password", "Login Failed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Else
                Me.Cursor = Cursors.Default
                txtPassword.Text = ""
                txtPassword.Select()
                MessageBox.Show("Incorrect username or password", "Login Failed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            If frmSplashScreen.IsHandleCreated Then frmSplashScreen.Close()
            MessageBox.Show(ex.Message, "Login Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Switching users clears any typed password and puts the cursor in the password box.
    ''' </summary>
    Private Sub UserNameComboBox_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles UserNameComboBox.SelectedIndexChanged
        Try
            txtPassword.Text = ""
            txtPassword.Select()
        Catch
        End Try
    End Sub
    Private Sub UserNameComboBox_Keydown(sender As System.Object, e As System.EventArgs) Handles UserNameComboBox.KeyDown
        ' Any key press in the user box collapses its drop-down list.
        UserNameComboBox.DroppedDown = False
    End Sub
    Private Sub CancelButton_Click(sender As System.Object, e As System.EventArgs) Handles CancelLoginButton.Click
        Try
            If frmSplashScreen.IsHandleCreated Then frmSplashScreen.Close()
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Close Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Records the login time, machine name and Windows account on the user row. It matches by
    ''' customer, user name and the stored encrypted password read at login. Errors are reported but
    ''' do not undo the login, since the main menu is shown after this call either way.
    ''' </summary>
    Private Sub LoginTimeStamp()
        Try
            Dim machineName As String = System.Environment.MachineName
            Dim userName As String = System.Environment.UserName
            Dim MySqlconn3 As MySqlConnection = New MySqlConnection(MySqlDatabaseConnectionString)
            Dim Query3 As String = "UPDATE Users  SET LastLogin=@LastLogin, MachineName=@MachineName, MachineUser=@MachineUser WHERE Customers_CustomerID = @CustomerID AND UserName = @UserName AND Password = @Password"
            Dim Command3 As MySqlCommand = New MySqlCommand(Query3, MySqlconn3)
            Command3.Parameters.Add("@LastLogin", MySqlDbType.DateTime).Value = Now
            Command3.Parameters.Add("@MachineName", MySqlDbType.VarChar).Value = machineName
            Command3.Parameters.Add("@MachineUser", MySqlDbType.VarChar).Value = userName
            Command3.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Command3.Parameters.AddWithValue("@UserName", CurrentUser)
            Command3.Parameters.AddWithValue("@Password", Password)
            MySqlconn3.Open()
            Command3.ExecuteNonQuery()
            MySqlconn3.Close()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Error Updating Login Timestamp", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Each folder helper creates its directory under the application folder if it is absent. Any
    ''' error, such as missing write permission, is swallowed so that startup continues.
    ''' </summary>
    Private Sub CreatePhotoFolder()
        Try
            Dim photoPath As String = ApplicationPath & "\Photos"
            If (Not System.IO.Directory.Exists(photoPath)) Then
                System.IO.Directory.CreateDirectory(photoPath)
            End If
        Catch
        End Try
    End Sub
    Private Sub CreateAttachmentFolder()
        Try
            Dim photoPath As String = ApplicationPath & "\Attachments"
            If (Not System.IO.Directory.Exists(photoPath)) Then
                System.IO.Directory.CreateDirectory(photoPath)
            End If
        Catch
        End Try
    End Sub
    Private Sub CreateNERISFolder()
        Try
            Dim photoPath As String = ApplicationPath & "\NERIS"
            If (Not System.IO.Directory.Exists(photoPath)) Then
                System.IO.Directory.CreateDirectory(photoPath)
            End If
        Catch
        End Try
    End Sub
    Private Sub CreateDataFolder()
        Try
            Dim dataPath As String = ApplicationPath & "\Data"
            If (Not System.IO.Directory.Exists(dataPath)) Then
                System.IO.Directory.CreateDirectory(dataPath)
            End If
        Catch
        End Try
    End Sub
    Private Sub CreateDownloadsFolder()
        Try
            Dim downloadpath As String = ApplicationPath & "\Downloads"
            If (Not System.IO.Directory.Exists(downloadpath)) Then
                System.IO.Directory.CreateDirectory(downloadpath)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Finds the customer's equipment location named exactly 'Stock Room' and keeps its ID. With
    ''' several matches the last one read wins; with none, GlobalStockRoomID keeps whatever it held
    ''' before. Errors show a message but leave the form open. The lookup runs at startup and again
    ''' after a department or licence change, and it depends on GlobalCustomerID already being set.
    ''' </summary>
    Private Sub LookUpStockRoomID()
        Try
            Dim MySqlconn9 As MySqlConnection
            MySqlconn9 = New MySqlConnection
            MySqlconn9.ConnectionString = MySqlDatabaseConnectionString
            MySqlconn9.Open()
            Dim Query9 As String
            Query9 = "SELECT* FROM EquipmentLocations WHERE Customers_CustomerID = @CustomerID AND EquipmentLocation = 'Stock Room'"
            Dim cmd9 As MySqlCommand
            cmd9 = New MySqlCommand(Query9, MySqlconn9)
            cmd9.Parameters.AddWithValue("@CustomerID", GlobalCustomerID)
            Dim reader9 As MySqlDataReader = cmd9.ExecuteReader(CommandBehavior.CloseConnection)
            If reader9.HasRows Then
                While reader9.Read()
                    GlobalStockRoomID = (reader9("EquipmentLocationsID")).ToString()
                End While
            End If
            reader9.Close()
            MySqlconn9.Close()
            cmd9.Dispose()
            MySqlconn9.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Looking up Stock Room Location ID", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
