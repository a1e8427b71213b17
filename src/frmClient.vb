Friend Class frmClient

    Private emptyfilterstring As String
    Private clientfilterstring As String

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        ' Mono's Binding constructors drop formattingEnabled, so an empty date (a new row, or the
        ' never-set hidden dates) throws instead of being skipped, and the client grid stays unbound.
        For Each datePicker As DateTimePicker In New DateTimePicker() {DOBDateTimePicker, LastSavedDateTimeDateTimePicker, LastMeasuredDateDateTimePicker}
            datePicker.DataBindings(0).FormattingEnabled = True
        Next
        ' frmMain is the default instance, so this form always opens inside it.
        Me.MdiParent = frmMain
    End Sub

    Private Sub frmClient_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        Me.Dock = Windows.Forms.DockStyle.Fill
    End Sub

    ''' <summary>
    ''' Starts True so the first load counts as a client change.
    ''' </summary>
    Private MyChangedClientFlag As Boolean = True
    Public Property ChangedClientFlag() As Boolean
        Get
            Return MyChangedClientFlag
        End Get
        Set(ByVal value As Boolean)
            MyChangedClientFlag = value
        End Set
    End Property

    Private Sub frmClient_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        'Button images for Client tabs
        Toolbar1.Items(0).Image = ImageListClient.Images.Item(0)
        Toolbar1.Items(1).Image = ImageListClient.Images.Item(1)
        Toolbar1.Items(2).Image = ImageListClient.Images.Item(2)
        Toolbar1.Items(3).Image = ImageListClient.Images.Item(3)
        Toolbar1.Items(4).Image = ImageListClient.Images.Item(4)

        ' clientfilterstring starts with " AND " so it can follow another condition.
        ' emptyfilterstring is the same condition on its own. Both must change together.
        clientfilterstring = " AND InActiveCard = False"
        emptyfilterstring = "InActiveCard = False"
        'Set up the client data table and display the first row
        ClientBindingSource.Filter = " InActiveCard = False"
        Me.ClientTableAdapter.Fill(Me.ZenlerexDataSet.Client)
        ' An empty table leaves nothing to edit.
        If ClientDataGridView.RowCount = 0 Then
            ClientEditBtn.Enabled = False
        End If
        lockTextbox(True)


        ChangedClientFlag = True

    End Sub

    Public Sub enterAdminMode()
        ClientDeleteBtn.Visible = True
        ClientInactiveCardCheckBox.Visible = True
        ClientInactiveCardLabel.Visible = True
        AdminModeLabel.Visible = True
        ' Empty filters show inactive clients as well.
        clientfilterstring = ""
        emptyfilterstring = ""
        ClientBindingSource.Filter = clientfilterstring
        ' Reselects the client that was current before the mode change.
        FillGridandFind(ClientIdTextBox.Text)
    End Sub

    Public Sub enterUserMode()
        ClientDeleteBtn.Visible = False
        ClientInactiveCardCheckBox.Visible = False
        ClientInactiveCardLabel.Visible = False
        AdminModeLabel.Visible = False
        clientfilterstring = " AND InActiveCard = False"
        emptyfilterstring = "InActiveCard = False"
        ' Hides inactive clients again, then reselects the current client. Mono pushes the current
        ' row to the bound controls before it fits the position to the filtered list, so the list
        ' starts from its first row, as in loadClientList: a hidden client would stay current.
        ClientBindingSource.MoveFirst()
        ClientBindingSource.Filter = "InActiveCard = False"
        FillGridandFind(ClientIdTextBox.Text)
    End Sub

    Public Sub loadClientList()

        Dim NewFilter As String

        ' Mono pushes the current row to the bound controls before it fits the position to the
        ' filtered list, so a current row beyond the new list's end would stop the grid refreshing.
        ClientBindingSource.MoveFirst()
        If frmMain.DOBRadioButton.Checked = True Then
            'check if searching on date of birth
            ClientBindingSource.Filter = "DOB = '" & frmMain.DateTimePicker1.Value.Date.ToString("dd MMM yyyy") & "'" & clientfilterstring
        ElseIf String.IsNullOrWhiteSpace(frmMain.NameFilterTextBox.Text) Then
            'check that the name filter is not empty
            If clientfilterstring = "" Then
                ClientBindingSource.Filter = ""
            Else
                ' Strips the leading " AND " (5 characters) so the mode condition can stand alone.
                ' For example, " AND InActiveCard = False" becomes "InActiveCard = False".
                ClientBindingSource.Filter = "" & clientfilterstring.Remove(0, 5)
            End If

        ElseIf frmMain.LastNameRadioButton.Checked = True Then
            'So its last name then
            NewFilter = ("SName LIKE '*" & frmMain.NameFilterTextBox.Text.Replace("'", "''") & "*'")
            ' BindingSource raises an error on a filter it cannot parse. The previous filter then
            ' stays in force.
            Try
                ClientBindingSource.Filter = NewFilter & clientfilterstring
            Catch ex As System.Exception
                MsgBox("Error when searching.  Is there an invalid character in the search string?")
            End Try
        ElseIf frmMain.FirstNameRadioButton.Checked = True Then
            'Ok, so its first name
            NewFilter = ("FName LIKE '*" & frmMain.NameFilterTextBox.Text.Replace("'", "''") & "*' " & clientfilterstring)
            Try
                ClientBindingSource.Filter = NewFilter & clientfilterstring
            Catch ex As System.Exception
                MsgBox("Error when searching.  Is there an invalid character in the search string?")
            End Try
        End If
    End Sub

    'Dedicated function to lock and unlock the client textboxes - minimises code in other subs
    Private Sub lockTextbox(ByRef enable As Boolean)

        ' True locks the fields and enables the grid. False unlocks the fields and disables the
        ' grid, so the selection cannot move during an edit.
        ClientDataGridView.Enabled = enable
        FNameTextBox.ReadOnly = enable
        SNameTextBox.ReadOnly = enable
        combGender.Enabled = Not enable
        InitialTextBox.ReadOnly = enable
        DOBDateTimePicker.Enabled = Not enable
        Address1TextBox.ReadOnly = enable
        Address2TextBox.ReadOnly = enable
        Address3TextBox.ReadOnly = enable
        CityTextBox.ReadOnly = enable
        StateTextBox.ReadOnly = enable
        PostCodeTextBox.ReadOnly = enable
        combCountry.Enabled = Not enable
        Phone1TextBox.ReadOnly = enable
        Phone2TextBox.ReadOnly = enable
        MobileTextBox.ReadOnly = enable
        FaxTextBox.ReadOnly = enable
        EmailTextBox.ReadOnly = enable
        NotesTextBox.ReadOnly = enable
        HeightTextBox.ReadOnly = enable
        WeightTextBox.ReadOnly = enable
        Dim lockcolour As Object

        If enable = True Then
            ' 14737632 is &HE0E0E0, a light grey marking locked fields.
            lockcolour = 14737632
            Me.ClientInactiveCardCheckBox.Enabled = False
        Else
            lockcolour = 16777215
            Me.ClientInactiveCardCheckBox.Enabled = True
        End If

        FNameTextBox.BackColor = ColorTranslator.FromOle(lockcolour)
        SNameTextBox.BackColor = ColorTranslator.FromOle(lockcolour)
        combGender.BackColor = ColorTranslator.FromOle(lockcolour)
        InitialTextBox.BackColor = ColorTranslator.FromOle(lockcolour)
        Address1TextBox.BackColor = ColorTranslator.FromOle(lockcolour)
        Address2TextBox.BackColor = ColorTranslator.FromOle(lockcolour)
        Address3TextBox.BackColor = ColorTranslator.FromOle(lockcolour)
        CityTextBox.BackColor = ColorTranslator.FromOle(lockcolour)
        StateTextBox.BackColor = ColorTranslator.FromOle(lockcolour)
        PostCodeTextBox.BackColor = ColorTranslator.FromOle(lockcolour)
        combCountry.BackColor = ColorTranslator.FromOle(lockcolour)
        Phone1TextBox.BackColor = ColorTranslator.FromOle(lockcolour)
        Phone2TextBox.BackColor = ColorTranslator.FromOle(lockcolour)
        MobileTextBox.BackColor = ColorTranslator.FromOle(lockcolour)
        FaxTextBox.BackColor = ColorTranslator.FromOle(lockcolour)
        EmailTextBox.BackColor = ColorTranslator.FromOle(lockcolour)
        NotesTextBox.BackColor = ColorTranslator.FromOle(lockcolour)
        HeightTextBox.BackColor = ColorTranslator.FromOle(lockcolour)
        WeightTextBox.BackColor = ColorTranslator.FromOle(lockcolour)

    End Sub

    ''' <summary>
    ''' One handler serves all five toolbar buttons.
    ''' </summary>
    Private Sub Toolbar1_ButtonClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ClientNewBtn.Click, ClientEditBtn.Click, ClientSaveBtn.Click, ClientDeleteBtn.Click, ClientCancelBtn.Click
        Dim Button As ToolStripItem = eventSender

        ' Dispatch is by button caption. Renaming a ToolStripButton's Text stops its case from
        ' running.
        Select Case Button.Text
            Case "New"
                ' create a new client record
                frmMain.SearchGroupBox.Enabled = False
                SNameTextBox.Focus()
                ' AddNew comes first so the new row becomes current. The field and cell
                ' assignments below then land on it, not on the previously selected client.
                ClientBindingSource.AddNew()
                ' Mono's BindingSource leaves its position and the grid's current row where they were:
                ' making the added (last) row's Surname cell current moves both onto the new row.
                ClientDataGridView.CurrentCell = ClientDataGridView.Rows(ClientDataGridView.RowCount - 1).Cells(1)
                'enable the cancel button and disable main buttons, then disable the new and edit tab buttons, enable the save tab button
                ClientNewBtn.Enabled = False
                ClientEditBtn.Enabled = False
                'main test and results button
                frmMain.MainTestBtn.Enabled = False
                frmMain.MainResultsBtn.Enabled = False
                'main buttons are enabled when moved to previous tab and then back to client tab
                'this is undone below on exit (save or cancel)
                'create blank record on screen and new clientid
                ClientIdTextBox.Text = System.Guid.NewGuid.ToString
                ClientDataGridView.CurrentRow.Cells("ClientGenderCol").Value = 0
                FNameTextBox.Text = ""
                SNameTextBox.Text = ""
                combGender.SelectedIndex = 0
                InitialTextBox.Text = ""
                'Clear the DOB's to blank so the if statement is ok
                ClientDataGridView.CurrentRow.Cells("ClientDOBCol").Value = "01/01/1970"
                ' The string is converted to a Date with the current culture's date rules.
                DOBDateTimePicker.Value = "01/01/1970"
                Address1TextBox.Text = ""
                Address2TextBox.Text = ""
                Address3TextBox.Text = ""
                CityTextBox.Text = ""
                StateTextBox.Text = ""
                PostCodeTextBox.Text = ""
                ' Index 15 is "Australia" in the combCountry item list (Afghanistan is 0).
                ' Inserting a name before it moves this default.
                combCountry.SelectedIndex = 15 ' australia
                Phone1TextBox.Text = ""
                Phone2TextBox.Text = ""
                MobileTextBox.Text = ""
                FaxTextBox.Text = ""
                EmailTextBox.Text = ""
                NotesTextBox.Text = ""
                HeightTextBox.Text = ""
                WeightTextBox.Text = ""
                ClientInactiveCardCheckBox.Checked = False
                lockTextbox(False)
                ClientCancelBtn.Enabled = True
                ClientSaveBtn.Enabled = True
                ClientDeleteBtn.Enabled = False
            Case "Edit"
                ' edit an existing client record
                ' Mono's Binding writes a field into the row when it is left, without beginning an edit
                ' on the row: begin it here, so that Cancel's CancelEdit undoes every field.
                CType(ClientBindingSource.Current, DataRowView).BeginEdit()
                frmMain.SearchGroupBox.Enabled = False
                lockTextbox(False)
                ClientNewBtn.Enabled = False
                ClientEditBtn.Enabled = False
                ClientSaveBtn.Enabled = True
                ClientCancelBtn.Enabled = True
                ClientDeleteBtn.Enabled = False
                'main test and results button
                frmMain.MainTestBtn.Enabled = False
                frmMain.MainResultsBtn.Enabled = False
                'main buttons are enabled when moved to previous tab and then back to client tab
                'this is undone below on exit (save or cancel)

            Case "Save"
                ' Moving focus off the date picker pushes its pending value into the binding
                ' before the save reads it.
                If DOBDateTimePicker.Focused = True Then
                    SNameTextBox.Focus()
                End If
                saveDemographics()
                frmMain.SearchGroupBox.Enabled = True

            Case "Delete"
                deleteClient()

            ' CancelEdit discards uncommitted changes to the current row, including a row created
            ' by New.
            Case "Cancel"
                If MsgBox("Are you sure you want to cancel?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    lockTextbox(True)
                    ClientNewBtn.Enabled = True
                    ' Delete is enabled here, but it stays hidden outside admin mode.
                    ClientDeleteBtn.Enabled = True
                    'if no records then cannot enable edit
                    If ClientDataGridView.RowCount > 0 Then
                        ClientEditBtn.Enabled = True
                    End If
                    ClientSaveBtn.Enabled = False
                    ClientCancelBtn.Enabled = False
                    ClientBindingSource.CancelEdit()
                    'main test and results button
                    frmMain.MainTestBtn.Enabled = True
                    frmMain.MainResultsBtn.Enabled = True
                    frmMain.SearchGroupBox.Enabled = True
                End If
        End Select
    End Sub

    Private Sub saveDemographics()

        Dim rowindex As Integer
        Dim ClientID As String
        Dim ErrorMessage As String = ""
        Dim ErrorString As String = ""

        'bail if afriendly user forgets the forced entry textboxes (others will be ok)
        If FNameTextBox.Text = "" Or SNameTextBox.Text = "" Or combGender.Text = "" Or Address1TextBox.Text = "" Or HeightTextBox.Text = "" Or WeightTextBox.Text = "" Then
            ErrorString &= modStatus.Status(102)
        Else


            'From here on, either mandatory fields are populated or we have a live one here
            'If string is too long, its going to cause trouble - so throw a warning and stop saving.

            If Len(FNameTextBox.Text) > 50 Then ErrorString &= "'First Name' cannot be more than 50 characters long." & ControlChars.NewLine
            If Len(InitialTextBox.Text) > 10 Then ErrorString &= "'Initial' cannot be more than 10 characters long." & ControlChars.NewLine
            If Len(SNameTextBox.Text) > 50 Then ErrorString &= "'Last Name' cannot be more than 50 characters long." & ControlChars.NewLine
            If Len(Address1TextBox.Text) > 50 Then ErrorString &= "'Address1' cannot be more than 50 characters long." & ControlChars.NewLine
            If Len(Address2TextBox.Text) > 50 Then ErrorString &= "'Address2' cannot be more than 50 characters long." & ControlChars.NewLine
            If Len(Address3TextBox.Text) > 50 Then ErrorString &= "'Address3' cannot be more than 50 characters long." & ControlChars.NewLine
            If Len(CityTextBox.Text) > 50 Then ErrorString &= "'City' cannot be more than 50 characters long." & ControlChars.NewLine
            If Len(StateTextBox.Text) > 50 Then ErrorString &= "'State' cannot be more than 50 characters long." & ControlChars.NewLine
            If Len(PostCodeTextBox.Text) > 10 Then ErrorString &= "'Post Code' cannot be more than 10 characters long." & ControlChars.NewLine
            If Len(Phone1TextBox.Text) > 20 Then ErrorString &= "'Phone#1 (Home)' cannot be more than 20 characters long." & ControlChars.NewLine
            If Len(Phone2TextBox.Text) > 20 Then ErrorString &= "'Phone#2 (Work)' cannot be more than 20 characters long." & ControlChars.NewLine
            If Len(MobileTextBox.Text) > 20 Then ErrorString &= "'Mobile' cannot be more than 20 characters long." & ControlChars.NewLine
            If Len(FaxTextBox.Text) > 20 Then ErrorString &= "'Fax' cannot be more than 20 characters long." & ControlChars.NewLine
            If Len(EmailTextBox.Text) > 50 Then ErrorString &= "'E-mail' cannot be more than 50 characters long." & ControlChars.NewLine

            ' The mandatory check above has already rejected an empty Height. CInt rounds, so
            ' "175.6" is checked as 176. The range 100 to 250 is inclusive.
            If Len(HeightTextBox.Text) > 0 And Not IsNumeric(HeightTextBox.Text) Then
                ErrorString &= invalidNumber("Height")
            ElseIf CInt(HeightTextBox.Text) < 100 Or CInt(HeightTextBox.Text) > 250 Then
                ErrorString &= "Height must be between 100cm and 250cm." & ControlChars.NewLine
            End If

            If Len(WeightTextBox.Text) > 0 And Not IsNumeric(WeightTextBox.Text) Then
                ErrorString &= invalidNumber("Weight")
            ElseIf CInt(WeightTextBox.Text) < 30 Or CInt(WeightTextBox.Text) > 300 Then
                ErrorString &= "Weight must be between 30kg and 300kg." & ControlChars.NewLine
            End If

            ' AgeTextBox holds the value produced by CalculateAge, or "0" if that failed. "0"
            ' fails this 10 to 100 check.
            If CInt(AgeTextBox.Text) < 10 Or CInt(AgeTextBox.Text) > 100 Then
                ErrorString &= "Age must be between 10 and 100." & ControlChars.NewLine
            End If

        End If

        'If any errorstrings are produced, do not save
        If ErrorString <> "" Then

            MsgBox(modStatus.Status("104") & ControlChars.NewLine & ErrorString)

        Else

            ' Gender and country are stored as combo indices, not text. Reordering the items of
            ' combGender or combCountry changes the meaning of every saved row.
            ClientDataGridView.CurrentRow.Cells("ClientGenderCol").Value = combGender.SelectedIndex
            ClientDataGridView.CurrentRow.Cells("ClientCountryCol").Value = combCountry.SelectedIndex

            'Record the current rowindex and current client id so the current row can be refound

            rowindex = ClientDataGridView.CurrentRow.Index
            ' The id is captured before the table is refilled, because the refill loses the
            ' current row.
            ClientID = ClientIdTextBox.Text

            'Now update the dataset and database
            Try
                ' ValidateChildren and EndEdit commit pending control edits into the data row. Without
                ' them Update would write the old values. (Mono's Validate does nothing.)
                Me.ValidateChildren()
                Me.ClientBindingSource.EndEdit()
                Me.ClientTableAdapter.Update(Me.ZenlerexDataSet)
            Catch ex As System.Exception
                MsgBox("Error updating client details in database. " & ex.Message)
                Exit Sub
            End Try

            'Show the client info again and make sure the save is for the right client.

            FillGridandFind(ClientID)

            ' re-lock the screen
            lockTextbox(True)
            ClientSaveBtn.Enabled = False
            ClientCancelBtn.Enabled = False

            'main test and results button
            frmMain.MainClientBtn.Enabled = True
            frmMain.MainTestBtn.Enabled = True
            frmMain.MainResultsBtn.Enabled = True
            ClientNewBtn.Enabled = True
            ClientEditBtn.Enabled = True
            ClientDeleteBtn.Enabled = True
        End If
    End Sub

    Private Sub deleteClient()
        'Delete Client
        Dim SQLString As String

        ' The client deleted is whichever row is current in the grid.
        Dim ClientID As String = ClientDataGridView.CurrentRow.Cells("ClientClientIDCol").Value
        Dim conString As String = My.Settings.zenlerexConnectionString
        Dim count As Integer
        Dim dialogres As Integer

        Dim DeleteConnection As OleDb.OleDbConnection
        Dim DeleteCommand As OleDb.OleDbCommand
        Dim DeleteAdapter As OleDb.OleDbDataAdapter

        Try
            DeleteConnection = New OleDb.OleDbConnection(conString)

            'Count test results, require confirmation if tests present.

            SQLString = "SELECT COUNT(*) FROM test WHERE ClientID = ?"
            DeleteCommand = New OleDb.OleDbCommand(SQLString, DeleteConnection)
            ' OLE DB parameters are positional. The "?" name is not matched against the SQL.
            DeleteCommand.Parameters.AddWithValue("?", ClientID)
            DeleteAdapter = New OleDb.OleDbDataAdapter(DeleteCommand)
            'Use the open since datasets seem to ignore OLE provider "loose SQL conventions"
            DeleteConnection.Open()
            count = DeleteCommand.ExecuteScalar
            DeleteConnection.Close()
        Catch ex As System.Exception
            If DeleteConnection IsNot Nothing Then DeleteConnection.Close()
            MessageBox.Show("Failed to connect to database." & ControlChars.NewLine & ex.Message)
            Exit Sub
        End Try

        dialogres = MessageBox.Show("Are you sure?  Proceeding will delete all details for this client, including " & CStr(count) & " stored test results.  This cannot be reversed.", "RennoTor Message", MessageBoxButtons.YesNo)
        ' MessageBox returns DialogResult.Yes, which has the same value as vbYes.
        If dialogres = vbYes Then

            Try 'Delete all the test results

                ' Deletion runs from the innermost data outward: measurements per test, then the
                ' tests, then the client.
                SQLString = "SELECT TestID FROM test WHERE ClientID = ?"
                DeleteCommand = New OleDb.OleDbCommand(SQLString, DeleteConnection)
                DeleteCommand.Parameters.AddWithValue("?", ClientID)
                DeleteAdapter = New OleDb.OleDbDataAdapter(DeleteCommand)
                'Use the open since datasets seem to ignore OLE provider "loose SQL conventions"
                DeleteConnection.Open()
                Dim DeleteTransaction As OleDb.OleDbTransaction = DeleteConnection.BeginTransaction()
                DeleteCommand.Transaction = DeleteTransaction
                Dim TestDataReader As OleDb.OleDbDataReader
                TestDataReader = DeleteCommand.ExecuteReader()

                If TestDataReader.HasRows Then
                    Do While TestDataReader.Read()
                        SQLString = "DELETE FROM ZenleRexMeasurements WHERE TestID = ?"

                        DeleteCommand = New OleDb.OleDbCommand(SQLString, DeleteConnection)
                        ' TestID is read as a string, so the column must hold text or GetString
                        ' throws.
                        DeleteCommand.Parameters.AddWithValue("?", TestDataReader.GetString(0))
                        DeleteAdapter = New OleDb.OleDbDataAdapter(DeleteCommand)
                        ' All deletes share one transaction, committed once the client is deleted.
                        DeleteCommand.Transaction = DeleteTransaction
                        DeleteCommand.ExecuteNonQuery()
                    Loop
                Else
                    Console.WriteLine("No rows found.")
                End If

                SQLString = "DELETE FROM test WHERE ClientID = ?"

                DeleteCommand = New OleDb.OleDbCommand(SQLString, DeleteConnection)
                DeleteCommand.Parameters.AddWithValue("?", ClientID)
                DeleteAdapter = New OleDb.OleDbDataAdapter(DeleteCommand)
                DeleteCommand.Transaction = DeleteTransaction
                DeleteCommand.ExecuteNonQuery()

                ' The reader is closed before the connection is reused for the Client delete.
                TestDataReader.Close()
                'Reuse the open connection to operate on Clients now that Tests are done
                SQLString = "DELETE FROM Client WHERE ClientID = ?"

                DeleteCommand = New OleDb.OleDbCommand(SQLString, DeleteConnection)
                DeleteCommand.Parameters.AddWithValue("?", ClientID)
                DeleteAdapter = New OleDb.OleDbDataAdapter(DeleteCommand)
                DeleteCommand.Transaction = DeleteTransaction
                DeleteCommand.ExecuteNonQuery()
                DeleteTransaction.Commit()

            Catch ex As System.Exception
                DeleteConnection.Close()
                MessageBox.Show("Failed to connect to database." & ControlChars.NewLine & ex.Message)
                Exit Sub
            End Try


            'Then clean up the grid
            Me.ClientTableAdapter.Fill(Me.ZenlerexDataSet.Client)
            If ClientDataGridView.RowCount = 0 Then
                ClientEditBtn.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds one line of the validation message for a non-numeric field.
    ''' </summary>
    Private Function invalidNumber(ByVal Field As String) As String
        invalidNumber = "'" & Field & "' must be a number." & ControlChars.NewLine
    End Function

    Private Sub ClientDataGridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClientDataGridView.CurrentCellChanged

        ' Skipped when the grid has no current row, or when the gender cell is DBNull, as on a row
        ' not yet saved.
        If Not IsNothing(ClientDataGridView.CurrentRow) AndAlso Not IsDBNull(ClientDataGridView.CurrentRow.Cells("ClientGenderCol").Value) Then

            combGender.SelectedIndex = ClientDataGridView.CurrentRow.Cells("ClientGenderCol").Value

            ' Country is applied only when the stored value is a number.
            If IsNumeric(ClientDataGridView.CurrentRow.Cells("ClientCountryCol").Value) Then
                combCountry.SelectedIndex = ClientDataGridView.CurrentRow.Cells("ClientCountryCol").Value
            End If

            Dim client As String = ClientDataGridView.CurrentRow.Cells("ClientClientIdCol").Value
        End If

        ' CalculateAge can throw, for example on a date it cannot handle. The age then shows "0".
        Try
            AgeTextBox.Text = CalculateAge(DOBDateTimePicker.Value)
        Catch ex As System.Exception
            AgeTextBox.Text = "0"
        End Try

        SNameTextBox.Focus()
        ' Set on every change of current cell, whether or not the client actually differs.
        ChangedClientFlag = True

    End Sub

    ''' <summary>
    ''' Keeps the displayed age in step with the date of birth while editing.
    ''' </summary>
    Private Sub DOBDateTimePicker_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DOBDateTimePicker.ValueChanged

        AgeTextBox.Text = CalculateAge(DOBDateTimePicker.Value)

    End Sub

    Private Sub FillGridandFind(ByVal TargetClientID As String)

        'Refill the grid and force it into an unfiltered state
        'Then find the relevant client and select it.
        'TargetClientID is the ID to find on return

        ClientBindingSource.Filter = emptyfilterstring
        Me.ClientTableAdapter.Fill(Me.ZenlerexDataSet.Client)
        Dim i As Integer
        Dim FoundRow As Integer

        Try
            'Find the client row

            FoundRow = -1

            For i = 0 To ClientDataGridView.RowCount - 1
                If CStr(ClientDataGridView.Item("ClientClientIdCol", i).Value) = TargetClientID Then
                    FoundRow = i
                    Exit For
                End If
            Next i

            ' With no match, FoundRow stays -1, so the message is shown and the selection is left
            ' as the refill set it.
            If FoundRow = -1 Then
                MsgBox("Error finding client in database")
                Exit Sub
            End If

            'Then re-establish selection

            ClientDataGridView.Rows(0).Selected = False
            ' Cell 1 is the Surname column. Column 0 holds the ClientId and is hidden, and a
            ' hidden cell cannot become the current cell.
            ClientDataGridView.CurrentCell = ClientDataGridView.Rows(FoundRow).Cells(1)


        Catch ex As Exception
            MsgBox("Error finding client. " & ex.Message)
        End Try
    End Sub

End Class
