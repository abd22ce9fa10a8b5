' Shows a two-level tree of active descriptions read from a MySQL table and passes a chosen leaf's
' value pair back to frmNERIS_Incidents. On load, LoadParentNodes builds top-level nodes keyed by
' description_1 and then calls LoadChildNodes. LoadChildNodes attaches description_2 nodes under
' those parents by key, so parents must exist first. Typing in the search box highlights matching
' nodes. Selecting a leaf fills the use type and subtype boxes chosen by myObject and closes the
' form, and closing re-enables the incidents form and runs its error check.
Option Explicit On

Imports MySql.Data.MySqlClient


Public Class frmNERIS_TreeView_2

    ''' <summary>
    ''' Both values are copied from frmLogin when this form instance is created, not re-read later.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID

    ''' <summary>
    ''' Must be set before the form loads, because the Load handler builds both queries from it; it
    ''' may carry a schema prefix.
    ''' </summary>
    Friend tableName As String
    ''' <summary>
    ''' Chooses which pair of incident text boxes receives the selection; any other value only
    ''' updates the selection label.
    ''' </summary>
    Friend myObject As String
    ''' <summary>
    ''' The desc and value fields are scratch storage that each loader overwrites for every row it
    ''' reads.
    ''' </summary>
    Friend desc1 As String = String.Empty
    Friend desc2 As String = String.Empty
    Friend desc3 As String = String.Empty
    Friend value1 As String = String.Empty
    Friend value2 As String = String.Empty
    Friend SelectedString As String = String.Empty

    Private Sub frmNERIS_TreeView_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        LoadParentNodes()

    End Sub

    ''' <summary>
    ''' Backticks each dot-separated part and doubles any embedded backtick, so "db.uses" becomes
    ''' "`db`.`uses`"; null or empty is returned unchanged.
    ''' </summary>
    Private Function QuotedTableName() As String
        If String.IsNullOrEmpty(tableName) Then Return tableName
        Return "`" & tableName.Replace("`", "``").Replace(".", "`.`") & "`"
    End Function

    Sub LoadParentNodes()
        Try
            NERIS_TreeView_2.Nodes.Clear()
            lblSelectedPath.Text = "Selection:"

            Dim connection As New MySqlConnection(MysqlDatabaseConnectionString)
            connection.Open()
            Dim sql As String = "Select DISTINCT description_1, value_1 FROM " & QuotedTableName() & " WHERE active = 'true'"
            Dim command As New MySqlCommand(sql, connection)
            ' CloseConnection ties the connection's lifetime to the reader, so closing the reader
            ' also closes the connection.
            Dim reader As MySqlDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                While reader.Read()
                    desc1 = String.Empty
                    value1 = String.Empty
                    desc1 = reader("description_1").ToString()
                    value1 = reader("value_1").ToString()
                    ' Rows with an empty description_1 are skipped; the description serves as both
                    ' the node key and its text.
                    If desc1 <> "" Then
                        NERIS_TreeView_2.Nodes.Add(desc1, desc1)
                        ' A parent's Tag holds only value_1, unlike child tags, which hold both
                        ' values.
                        NERIS_TreeView_2.Nodes(desc1).Tag = value1
                    End If
                End While
            End If
            reader.Close()
            connection.Close()
            command.Dispose()
            connection.Dispose()

            'Load all child nodes of parent
            LoadChildNodes()



        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading parent nodes", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Sub LoadChildNodes()

        Try

            Using connection As New MySqlConnection(MysqlDatabaseConnectionString)
            connection.Open()
            ' Every active row with a non-empty description_1 already produced a parent with that
            ' key, so the lookup below finds it.
            Dim sql As String = "SELECT DISTINCT description_2, description_1, value_2, value_1 FROM " & QuotedTableName() & " WHERE active = 'true'"
            Using command As New MySqlCommand(sql, connection)
            Using reader As MySqlDataReader = command.ExecuteReader(CommandBehavior.CloseConnection)
            If reader.HasRows Then
                While reader.Read()
                    desc1 = reader("description_1").ToString()
                    desc2 = reader("description_2").ToString()
                    value1 = reader("value_1").ToString()
                    value2 = reader("value_2").ToString()
                    If desc2 <> "" AndAlso desc1 <> "" Then
                        NERIS_TreeView_2.Nodes(desc1).Nodes.Add(desc2, desc2)
                        ' The Tag becomes "value1, value2", for example "A, B", which the
                        ' selection handler later splits on the comma.
                        NERIS_TreeView_2.Nodes(desc1).Nodes(desc2).Tag = value1 & ", " & value2
                    End If
                End While
            End If
            reader.Close()
            connection.Close()
            command.Dispose()
            connection.Dispose()
            End Using
            End Using
            End Using

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading child Nodes", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub Type_Incident_TreeView_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles NERIS_TreeView_2.AfterSelect

        Try
            ' Only nodes without children act; a childless parent's Tag holds one value, so
            ' indexing the second split element raises an error that the Catch block reports.
            If NERIS_TreeView_2.SelectedNode.Nodes.Count = 0 Then
                SelectedString = CStr(NERIS_TreeView_2.SelectedNode.Tag)
                lblSelectedPath.Text = "Selection: " & SelectedString
                ' IsHandleCreated checks that the incidents form's default instance has actually
                ' been shown before writing into it.
                If frmNERIS_Incidents.IsHandleCreated = True AndAlso myObject = "Primary_Location_Use" Then
                    ' Splitting "A, B" gives "A" and " B", and Trim removes the leading space from
                    ' the second part.
                    Dim myArray As Array = SelectedString.Split(",")
                    frmNERIS_Incidents.Use_typeTextBox.Text = myArray(0).trim
                    frmNERIS_Incidents.Use_subtypeTextBox.Text = myArray(1).trim
                    Me.Close()
                End If

                If frmNERIS_Incidents.IsHandleCreated = True AndAlso myObject = "Secondary_Location_Use" Then
                    Dim myArray As Array = SelectedString.Split(",")
                    frmNERIS_Incidents.Use_type_secondaryTextBox.Text = myArray(0).trim
                    frmNERIS_Incidents.Use_subtype_secondaryTextBox.Text = myArray(1).trim
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message(), "Error Reading Selected Item", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub SearchKeyup(sender As Object, e As KeyEventArgs) Handles SearchCriteriaTextBox.KeyUp


        SearchTree()

    End Sub

    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click

        SearchCriteriaTextBox.Text = ""

        SearchTree()

    End Sub

    Private Sub SearchTree()

        Dim SearchCriteria As String
        Dim ParentNode As TreeNode


        Try

            ' First collapse all nodes to start from a known state
            NERIS_TreeView_2.CollapseAll()
            lblSelectedPath.Text = "Selection:"
            SearchCriteria = SearchCriteriaTextBox.Text.ToLower.Trim
            ' An empty search is replaced with a string that does not occur in node text, so every
            ' node reverts to white.
            If SearchCriteria = "" Then SearchCriteria = "zzzzzzzzzzzzz"

            ' Loop through all parent nodes
            For Each ParentNode In NERIS_TreeView_2.Nodes
                ' Matching is a case-insensitive substring test, since both sides are lowercased.
                If ParentNode.Text.ToLower.Contains(SearchCriteria) Then
                    ParentNode.BackColor = Color.Yellow
                Else
                    ParentNode.BackColor = Color.White
                End If

                If ParentNode.Nodes.Count > 0 Then
                    ' Loop through all child nodes of this parent
                    For Each ChildNode As TreeNode In ParentNode.Nodes
                        If ChildNode.Text.ToLower.Contains(SearchCriteria) Then
                            ChildNode.BackColor = Color.Yellow
                            ' Expand immediate parent and highlighted node
                            ParentNode.Expand()
                            ChildNode.Expand()
                        Else
                            ChildNode.BackColor = Color.White
                        End If
                    Next
                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error searching tree", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Runs whether the form closed after a selection or was closed by the user.
    ''' </summary>
    Private Sub frmNERIS_TreeView_Close(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.FormClosed

        Try

            If frmNERIS_Incidents.IsHandleCreated = True Then
                frmNERIS_Incidents.Enabled = True
                frmNERIS_Incidents.Show()
                ' Re-validates the incidents form after its use fields may have changed.
                frmNERIS_Incidents.RunErrorCheck()
            End If
            ' Any exception raised while restoring the incidents form is swallowed by the empty
            ' Catch block.
            Dispose()
        Catch
        End Try

    End Sub

End Class
