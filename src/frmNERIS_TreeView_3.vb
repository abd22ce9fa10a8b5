' Builds a three-level tree from the active rows of the table named in tableName and passes a
' picked leaf's values back to frmNERIS_Incidents. On Load, LoadParentNodes adds the roots and
' then calls LoadChildNodes, which in turn calls LoadGrandchildNodes. Each level finds its parent
' through the node key, which is the description text, so this order has to hold. Every node's Tag
' holds the comma-joined values along its path. Choosing a leaf sends those values to fields
' picked by myObject, typing in the search box highlights matching nodes, and closing the form
' re-enables the incidents form.
Imports MySql.Data.MySqlClient
Imports System.Text.Json

Public Class frmNERIS_TreeView_3
    Inherits Form

    ''' <summary>
    ''' Both values are read from frmLogin once, when this form is created, so later changes on
    ''' frmLogin are not seen here.
    ''' </summary>
    Friend MysqlDatabaseConnectionString As String = frmLogin.MySqlDatabaseConnectionString
    Friend GlobalCustomerID As String = frmLogin.GlobalCustomerID
    ''' <summary>
    ''' tableName is pasted into every query as the table name, and myObject decides which
    ''' incidents-form fields get a selection; both need a value before Load runs.
    ''' </summary>
    Friend tableName As String
    Friend myObject As String
    ''' <summary>
    ''' All three loaders use these description and value fields as shared scratch space, and each
    ''' row read overwrites them.
    ''' </summary>
    Friend desc1 As String = String.Empty
    Friend desc2 As String = String.Empty
    Friend desc3 As String = String.Empty
    Friend value1 As String = String.Empty
    Friend value2 As String = String.Empty
    Friend value3 As String = String.Empty
    ''' <summary>
    ''' These hold the trimmed comma-separated parts of a chosen leaf's Tag.
    ''' </summary>
    Friend Selection1 As String = String.Empty
    Friend Selection2 As String = String.Empty
    Friend Selection3 As String = String.Empty
    Friend SelectedString As String = String.Empty


    Private Sub frmNERIS_TreeView_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadParentNodes()
    End Sub

    ''' <summary>
    ''' Clears the tree and adds one root for each distinct (description_1, value_1) pair among
    ''' active rows, keyed and labelled by the description, with value_1 as its Tag.
    ''' </summary>
    Sub LoadParentNodes()
        Try
            NERIS_TreeView_3.Nodes.Clear()
            lblSelectedPath.Text = "Selection:"

            Dim ConnectionString As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            ConnectionString.Open()
            Dim mysqlCom As String = "Select DISTINCT description_1, value_1 FROM " & tableName & " WHERE active = 'true'"
            Dim cmd As MySqlCommand = New MySqlCommand(mysqlCom, ConnectionString)
            ' CloseConnection closes the connection as soon as the reader closes.
            Dim Reader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)

            If Reader.HasRows Then
                While Reader.Read()
                    desc1 = String.Empty
                    value1 = String.Empty
                    desc1 = Reader.Item("description_1").ToString
                    value1 = Reader.Item("value_1").ToString

                    ' A blank description_1 gives no root, and the later loaders then add nothing
                    ' under it either.
                    If desc1 <> "" Then
                        NERIS_TreeView_3.Nodes.Add(key:=desc1, text:=desc1)
                        NERIS_TreeView_3.Nodes(desc1).Tag = value1
                    End If

                End While
            End If
            Reader.Close()
            ConnectionString.Close()
            cmd.Dispose()
            ConnectionString.Dispose()
            ' This call sits inside the Try, so an error while loading roots also skips loading
            ' children and grandchildren.
            LoadChildNodes()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading parent nodes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Adds the second-level nodes under their roots, using a query that keeps the same active
    ''' filter as the root query.
    ''' </summary>
    Sub LoadChildNodes()
        Try
            Using ConnectionString As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            ConnectionString.Open()
            Dim mysqlCom As String = "Select DISTINCT description_2, description_1, value_2, value_1 FROM " & tableName & " WHERE active = 'true'"
            Dim cmd As MySqlCommand = New MySqlCommand(mysqlCom, ConnectionString)
            Using Reader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)

            If Reader.HasRows Then
                While Reader.Read()
                    desc1 = Reader.Item("description_1").ToString
                    desc2 = Reader.Item("description_2").ToString
                    value1 = Reader.Item("value_1").ToString
                    value2 = Reader.Item("value_2").ToString

                    If desc2 <> "" AndAlso desc1 <> "" Then
                        ' Nodes(desc1) finds the parent by its key, so LoadParentNodes must have
                        ' run first; it skips a blank description_1, and so does this.
                        NERIS_TreeView_3.Nodes(desc1).Nodes.Add(key:=desc2, text:=desc2)
                        ' With value_1 "A" and value_2 "B", the child's Tag becomes "A, B".
                        NERIS_TreeView_3.Nodes(desc1).Nodes(desc2).Tag = value1 & ", " & value2
                    End If

                End While
            End If
            Reader.Close()
            ConnectionString.Close()
            cmd.Dispose()
            ConnectionString.Dispose()
            End Using
            End Using
            ' Called once both Using blocks have closed the reader and connection, so each level
            ' opens its own connection.
            LoadGrandchildNodes()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading child Nodes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' This query has no DISTINCT, so every active row with all three descriptions becomes its own
    ''' leaf.
    ''' </summary>
    Sub LoadGrandchildNodes()
        Try
            Using ConnectionString As MySqlConnection = New MySqlConnection(MysqlDatabaseConnectionString)
            ConnectionString.Open()
            Dim mysqlCom As String = "Select description_3,description_2, description_1, value_3, value_2, value_1 FROM " & tableName & " WHERE active = 'true'"
            Dim cmd As MySqlCommand = New MySqlCommand(mysqlCom, ConnectionString)
            Using Reader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)

            If Reader.HasRows Then
                While Reader.Read()
                    desc1 = Reader.Item("description_1").ToString
                    desc2 = Reader.Item("description_2").ToString
                    desc3 = Reader.Item("description_3").ToString

                    value1 = Reader.Item("value_1").ToString
                    value2 = Reader.Item("value_2").ToString
                    value3 = Reader.Item("value_3").ToString

                    If desc3 <> "" AndAlso desc2 <> "" AndAlso desc1 <> "" Then
                        NERIS_TreeView_3.Nodes(desc1).Nodes(desc2).Nodes.Add(key:=desc3, text:=desc3)
                        ' With values "A", "B" and "C", the Tag becomes "A, B, C"; the select
                        ' handler splits this back into three parts.
                        NERIS_TreeView_3.Nodes(desc1).Nodes(desc2).Nodes(desc3).Tag = value1 & ", " & value2 & ", " & value3
                    End If

                End While
            End If
            Reader.Close()
            ConnectionString.Close()
            cmd.Dispose()
            ConnectionString.Dispose()
            End Using
            End Using
            ' Collapses the tree so it opens showing only the roots.
            NERIS_TreeView_3.CollapseAll()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error loading grandchild nodes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Acts only on nodes with no children, so a leaf at any depth counts, including a root with no
    ''' children whose Tag is value_1 alone.
    ''' </summary>
    Private Sub Type_Incident_TreeView_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles NERIS_TreeView_3.AfterSelect
        Try
            If NERIS_TreeView_3.SelectedNode.Nodes.Count = 0 Then
                SelectedString = NERIS_TreeView_3.SelectedNode.Tag
                lblSelectedPath.Text = "Selection: " & SelectedString

                'Split the numbers on the comma
                'Populate the three variables
                Try
                    ' Because of the empty Catch, a Tag with fewer than three parts still sets the
                    ' parts it has. The later Selection fields keep their earlier values. For
                    ' example, "A, B" sets Selection1 and Selection2 and leaves Selection3
                    ' unchanged.
                    Dim StringCollection As Array = SelectedString.Split(",")
                    Selection1 = StringCollection(0).trim
                    Selection2 = StringCollection(1).trim
                    Selection3 = StringCollection(2).trim
                Catch
                End Try


                ' If the incidents form has no handle, a selection only updates the label and this
                ' form stays open.
                If frmNERIS_Incidents.IsHandleCreated Then
                    If myObject = "Incident_type" Then
                        ' The Tag is wrapped in pipes, for example "|A, B, C|". The incidents form
                        ' then rebuilds its array from the list box.
                        frmNERIS_Incidents.IncidentTypeListBox.Items.Add("|" & SelectedString & "|")
                        frmNERIS_Incidents.BuildIncidentTypeStringArray()
                        Me.Close()
                    End If

                    If myObject = "Action_Taken" Then
                        frmNERIS_Incidents.ActionTakenListBox.Items.Add("|" & SelectedString & "|")
                        frmNERIS_Incidents.BuildActionTakenStringArray()
                        Me.Close()
                    End If

                    ' myObject has to match this literal exactly, spelling included, for the three
                    ' parts to reach the electrical text boxes.
                    If myObject = "Emerging_Hazzard" Then
                        frmNERIS_Incidents.Elec_categoryTextBox.Text = Selection1
                        frmNERIS_Incidents.Elec_typeTextBox.Text = Selection2
                        frmNERIS_Incidents.Elec_subtypeTextBox.Text = Selection3
                        Me.Close()
                    End If

                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error Reading Selected Item", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub SearchKeyup(sender As Object, e As KeyEventArgs) Handles SearchCriteriaTextBox.KeyUp
        SearchTree()
    End Sub

    Private Sub PicDelete_Click(sender As Object, e As EventArgs) Handles PicDelete.Click
        SearchCriteriaTextBox.Text = ""
        SearchTree()
    End Sub

    ''' <summary>
    ''' Searches all three levels, case-insensitively, highlighting matching text in yellow and
    ''' resetting every other node to white.
    ''' </summary>
    Private Sub SearchTree()
        Try
            ' Collapsing first means the only branches left open afterwards are those expanded for
            ' the current matches.
            NERIS_TreeView_3.CollapseAll()
            lblSelectedPath.Text = "Selection:"

            Dim mySearch As String
            mySearch = SearchCriteriaTextBox.Text.ToLower.Trim

            If mySearch = "" Then
                ' An empty string would be found in every text by Contains. Swapping it for this
                ' literal clears all highlights, unless a node's text actually contains it.
                mySearch = "zzzzzzzzzzzzz"
            End If

            For Each node As TreeNode In NERIS_TreeView_3.Nodes
                If node.Text.ToLower.Contains(mySearch) Then
                    node.BackColor = Color.Yellow
                Else
                    node.BackColor = Color.White
                End If
                If node.Nodes.Count > 0 Then
                    For Each childNode As TreeNode In node.Nodes
                        If childNode.Text.ToLower.Contains(mySearch) Then
                            childNode.BackColor = Color.Yellow
                            ' A child or grandchild match expands its ancestors so it can be seen;
                            ' a root match is highlighted but no node is expanded for it.
                            node.Expand()
                            childNode.Expand()
                        Else
                            childNode.BackColor = Color.White
                        End If
                        If childNode.Nodes.Count > 0 Then

                            For Each grandChild As TreeNode In childNode.Nodes
                                If grandChild.Text.ToLower.Contains(mySearch) Then
                                    grandChild.BackColor = Color.Yellow
                                    node.Expand()
                                    childNode.Expand()
                                    grandChild.Expand()
                                Else
                                    grandChild.BackColor = Color.White
                                End If
                            Next grandChild
                        End If
                    Next childNode
                End If
            Next node
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error searching tree", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Re-enables and shows the incidents form and runs its error check, then disposes this form;
    ''' any exception here is ignored.
    ''' </summary>
    Private Sub frmNERIS_TreeView_Close(sender As Object, e As EventArgs) Handles Me.FormClosed
        Try
            If frmNERIS_Incidents.IsHandleCreated Then
                frmNERIS_Incidents.Enabled = True
                frmNERIS_Incidents.Show()
                frmNERIS_Incidents.RunErrorCheck()
            End If
            Me.Dispose()

        Catch
        End Try
    End Sub

End Class
