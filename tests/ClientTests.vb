''' <summary>
''' The client screen (frmClient) and the search box of the main window: browse and select,
''' search, add, edit or cancel an edit (with Inactive Card in admin mode) and delete a client with its tests.
''' </summary>
Public Class ClientTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        StopProgram()
    End Sub

    <Fact>
    Public Sub SelectingAClientShowsItsDetailsGenderAndAge()
        ' SetClient turns Carter into Bob, male (gender 0), born 15 June 1990. Baker keeps the
        ' values AddClientWithTests gives it.
        StartAndLogIn(seed:=Sub()
                                 AddClientWithTests("Baker")
                                 SetClient(AddClientWithTests("Carter"), "Bob", #6/15/1990#, 0)
                             End Sub)
        Dim clients = WaitForForm("frmClient")
        AssertListed(clients, "Baker", "Carter")

        SelectRow(clients, 1)
        OnUi(clients, Sub()
                          Assert.Equal("Bob", Field(clients, "FNameTextBox").Text)
                          Assert.Equal("Male", Field(clients, "combGender").Text)
                          ' The age is the difference in years, less one while this year's 15 June
                          ' is still ahead.
                          Assert.Equal(CStr(Today.Year - 1990 - If(Today < New Date(Today.Year, 6, 15), 1, 0)), Field(clients, "AgeTextBox").Text)
                      End Sub)
        SelectRow(clients, 0)
        ' Baker is stored with gender 1, which shows as Female.
        Assert.Equal("Female", OnUi(clients, Function() Field(clients, "combGender").Text))
    End Sub

    <Fact>
    Public Sub SearchFiltersByLastNameFirstNameAndDateOfBirthAndResetShowsAll()
        Dim main = StartAndLogIn(seed:=Sub()
                                            AddClientWithTests("Baker")
                                            SetClient(AddClientWithTests("O'Hara"), "Bob", #6/15/1990#, 0)
                                        End Sub)
        Dim clients = WaitForForm("frmClient")
        SelectRow(clients, 1)

        ' The apostrophe in the filter must still match, and lower-case "ha" finds "O'Hara". The
        ' test expects a case-insensitive substring match.
        Search(main, "LastNameRadioButton", "'ha")
        AssertListed(clients, "O'Hara")
        ' "an" matches Baker's first name, Ann, but not Bob.
        Search(main, "FirstNameRadioButton", "an")
        AssertListed(clients, "Baker")
        ' The date-of-birth search uses the picker's value, so the filter text is left empty.
        OnUi(main, Sub() DirectCast(Field(main, "DateTimePicker1"), DateTimePicker).Value = #6/15/1990#)
        Search(main, "DOBRadioButton", "")
        AssertListed(clients, "O'Hara")

        Click(main, "SearchResetButton")
        AssertListed(clients, "Baker", "O'Hara")
        OnUi(main, Sub()
                       Assert.Equal("", Field(main, "NameFilterTextBox").Text)
                       Assert.True(DirectCast(Field(main, "LastNameRadioButton"), RadioButton).Checked)
                   End Sub)
    End Sub

    <Fact>
    Public Sub NewClientIsSavedAsEnteredLeavingTheSelectedClientAlone()
        StartAndLogIn(seed:=Sub() AddClientWithTests("Baker"))
        Dim clients = WaitForForm("frmClient")

        Click(clients, "ClientNewBtn")
        WaitUntilEnabled(clients, "ClientSaveBtn")
        ' Country and date of birth are not entered. The stored 15 and 1/1/1970 are the values the
        ' form supplies on its own.
        EnterDetails(clients, "Smith", "John", "Female", "2 High St", "180", "82.5")
        Click(clients, "ClientSaveBtn")
        WaitUntilEnabled(clients, "ClientNewBtn")

        AssertListed(clients, "Baker", "Smith")
        Assert.Equal("Smith", OnUi(clients, Function() Field(clients, "SNameTextBox").Text))
        Dim saved = StoredClients()
        Dim smith = saved.Single(Function(r) r("SName").Equals("Smith"))
        Assert.Equal("John", smith("FName"))
        ' "Female" as entered is stored as 1.
        Assert.Equal(1, CInt(smith("Gender")))
        Assert.Equal("15", CStr(smith("Country")))
        Assert.Equal(#1/1/1970#, CDate(smith("DOB")))
        Assert.Equal(180.0, CDbl(smith("Height")))
        Assert.Equal(82.5, CDbl(smith("Weight")))
        ' Baker, the client selected before New, must come through the save unchanged.
        Dim baker = saved.Single(Function(r) r("SName").Equals("Baker"))
        Assert.Equal("Ann", baker("FName"))
        Assert.Equal(#3/4/1980#, CDate(baker("DOB")))
    End Sub

    <Fact>
    Public Sub SaveRefusesMissingFieldsAndOutOfRangeHeightWeightAndAge()
        StartAndLogIn()
        Dim clients = WaitForForm("frmClient")

        Click(clients, "ClientNewBtn")
        WaitUntilEnabled(clients, "ClientSaveBtn")
        ' The empty address alone brings up the required-field message.
        EnterDetails(clients, "Smith", "John", "Male", "", "180", "80")
        Click(clients, "ClientSaveBtn")
        Assert.Contains("Please enter all the required fields (marked with *)", Answer("Error", "OK"))

        ' Height 99, weight 300.6 and age 9 are each just outside their ranges. All three errors
        ' come back together in one message.
        EnterDetails(clients, "Smith", "John", "Male", "2 High St", "99", "300.6")
        OnUi(clients, Sub() DirectCast(Field(clients, "DOBDateTimePicker"), DateTimePicker).Value = Today.AddYears(-9))
        Click(clients, "ClientSaveBtn")
        Dim message = Answer("Error", "OK")
        Assert.Contains("Height must be between 100cm and 250cm.", message)
        Assert.Contains("Weight must be between 30kg and 300kg.", message)
        Assert.Contains("Age must be between 10 and 100.", message)

        ' 250 cm, 30 kg and age 10 are the range ends, and they are accepted, so the bounds are
        ' inclusive.
        EnterDetails(clients, "Smith", "John", "Male", "2 High St", "250", "30")
        OnUi(clients, Sub() DirectCast(Field(clients, "DOBDateTimePicker"), DateTimePicker).Value = Today.AddYears(-10))
        Click(clients, "ClientSaveBtn")
        WaitUntilEnabled(clients, "ClientNewBtn")
        ' Single proves the two refused saves wrote nothing.
        Assert.Equal("Smith", StoredClients().Single()("SName"))
    End Sub

    <Fact>
    Public Sub AdminEditsAClientAndMarksItsCardInactiveWhichUserModeHides()
        Dim main = StartAndLogIn(seed:=Sub()
                                            AddClientWithTests("Baker")
                                            AddClientWithTests("Carter")
                                        End Sub)
        Dim clients = WaitForForm("frmClient")
        ' Admin mode is needed here for the Inactive Card check box.
        EnterAdminMode(main)

        SelectRow(clients, 1)
        Click(clients, "ClientEditBtn")
        WaitUntilEnabled(clients, "ClientSaveBtn")
        OnUi(clients, Sub()
                          Type(clients, "WeightTextBox", "64")
                          DirectCast(Field(clients, "ClientInactiveCardCheckBox"), CheckBox).Checked = True
                          ' Focus moves off the check box and weight field before Save, as a user
                          ' moving on would.
                          Field(clients, "SNameTextBox").Focus()
                      End Sub)
        Click(clients, "ClientSaveBtn")
        WaitUntilEnabled(clients, "ClientNewBtn")
        Dim carter = StoredClients().Single(Function(r) r("SName").Equals("Carter"))
        Assert.Equal(64.0, CDbl(carter("Weight")))
        Assert.True(CBool(carter("InActiveCard")))
        ' Admin mode still lists the client whose card is now inactive.
        AssertListed(clients, "Baker", "Carter")

        ' Carter, the current client, is hidden now: User Mode lists Baker alone, with no message.
        PickMenu(main, Function(m) m.UserModeToolStripMenuItem)
        AssertListed(clients, "Baker")
        ' WaitFor polls for two seconds for a message box and must return Nothing.
        Assert.Null(WaitFor(Function() OpenForms().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm"), 2))
        Assert.False(OnUi(clients, Function() Field(clients, "ClientInactiveCardCheckBox").Visible))
    End Sub

    <Fact>
    Public Sub CancelOfAnEditKeepsTheClientAsItWasWhenAnotherIsSaved()
        StartAndLogIn(seed:=Sub()
                                 AddClientWithTests("Baker")
                                 AddClientWithTests("Carter")
                             End Sub)
        Dim clients = WaitForForm("frmClient")
        SelectRow(clients, 1)
        Click(clients, "ClientEditBtn")
        WaitUntilEnabled(clients, "ClientSaveBtn")
        OnUi(clients, Sub()
                          Type(clients, "CityTextBox", "Brisbane")
                          Type(clients, "WeightTextBox", "95")
                      End Sub)
        Click(clients, "ClientCancelBtn")
        ' Answer matches the confirmation by its text and clicks Yes on it.
        Answer("Are you sure you want to cancel?", "Yes")
        WaitUntilEnabled(clients, "ClientEditBtn")
        ' The edited city and weight go back to the stored empty city and 70 kg.
        Assert.Equal({"", "70"}, OnUi(clients, Function() {Field(clients, "CityTextBox").Text, Field(clients, "WeightTextBox").Text}))

        ' the next save, of another client, writes nothing of the cancelled edit
        SelectRow(clients, 0)
        Click(clients, "ClientEditBtn")
        WaitUntilEnabled(clients, "ClientSaveBtn")
        Click(clients, "ClientSaveBtn")
        WaitUntilEnabled(clients, "ClientNewBtn")
        Dim carter = StoredClients().Single(Function(r) r("SName").Equals("Carter"))
        Assert.True(carter.IsNull("City"))
        Assert.Equal(70.0, CDbl(carter("Weight")))
    End Sub

    <Fact>
    Public Sub AdminDeletesAClientWithItsTestsAndMeasurements()
        Dim bakerId As String = Nothing
        Dim main = StartAndLogIn(seed:=Sub()
                                            ' Baker gets two tests and Carter one, so the delete
                                            ' prompt has to count two.
                                            bakerId = AddClientWithTests("Baker", #1/2/2020#, #1/3/2020#)
                                            AddClientWithTests("Carter", #1/4/2020#)
                                        End Sub)
        Dim clients = WaitForForm("frmClient")
        EnterAdminMode(main)

        SelectRow(clients, 0)
        Click(clients, "ClientDeleteBtn")
        ' Only part of the prompt is matched: the count of Baker's stored tests.
        Answer("including 2 stored test results", "Yes")
        AssertListed(clients, "Carter")
        Assert.Equal({"Carter"}, StoredClients().Select(Function(r) CStr(r("SName"))).ToArray())
        Dim tests As New zenlerex.zenlerexDataSet.TestDataTable
        Call New zenlerex.zenlerexDataSetTableAdapters.TestTableAdapter().Fill(tests)
        ' Only Carter's single test is left in the Test table.
        Assert.Equal(1, tests.Rows.Count)
        Dim measurements As New zenlerex.zenlerexDataSet.ZenleRexMeasurementsDataTable
        Call New zenlerex.zenlerexDataSetTableAdapters.ZenleRexMeasurementsTableAdapter().Fill(measurements)
        ' Every measurement row left belongs to Carter's test, so Baker's measurements went with
        ' its tests.
        Assert.True(measurements.Rows.Cast(Of DataRow).All(Function(m) m("TestId").Equals(tests.Rows(0)("TestId"))))
        Assert.Equal(60, measurements.Rows.Count)
    End Sub

    ' --- helpers: a user's actions on these screens ---

    Private Shared Function Field(f As Form, name As String) As Control
        ' Find searches nested containers too. Index 0 takes the first match, and the lookup
        ' throws if no control has that name.
        Return f.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Focuses a field and types into it, as a user moving through the form does.</summary>
    Private Shared Sub Type(f As Form, name As String, text As String)
        ' Focusing before setting Text gives the field the focus order a user causes.
        Field(f, name).Focus()
        Field(f, name).Text = text
    End Sub

    Private Shared Sub EnterDetails(clients As Form, surname As String, firstName As String, gender As String, address As String, height As String, weight As String)
        OnUi(clients, Sub()
                          Type(clients, "SNameTextBox", surname)
                          Type(clients, "FNameTextBox", firstName)
                          Field(clients, "combGender").Focus()
                          ' SelectedItem takes the string, which must equal one of the list's
                          ' entries, such as "Male" or "Female".
                          DirectCast(Field(clients, "combGender"), ComboBox).SelectedItem = gender
                          Type(clients, "Address1TextBox", address)
                          Type(clients, "HeightTextBox", height)
                          Type(clients, "WeightTextBox", weight)
                      End Sub)
    End Sub

    Private Shared Sub SelectRow(clients As Form, index As Integer)
        OnUi(clients, Sub()
                          Dim grid = DirectCast(Field(clients, "ClientDataGridView"), DataGridView)
                          ' Setting CurrentCell moves the grid's current row, and the form shows
                          ' that client. Column 1 holds the surname that Listed reads.
                          grid.CurrentCell = grid.Rows(index).Cells(1)
                      End Sub)
    End Sub

    Private Shared Function Listed(clients As Form) As String()
        Return OnUi(clients, Function() DirectCast(Field(clients, "ClientDataGridView"), DataGridView).Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToArray())
    End Function

    ''' <summary>Waits until the client list shows the given surnames, then checks it does.</summary>
    Private Shared Sub AssertListed(clients As Form, ParamArray surnames As String())
        ' WaitFor polls for up to ten seconds until the list equals the names in this order. The
        ' Assert that follows then reports the actual list if it never does.
        WaitFor(Function() If(Listed(clients).SequenceEqual(surnames), clients, Nothing), 10)
        Assert.Equal(surnames, Listed(clients))
    End Sub

    Private Shared Sub Search(main As Form, radio As String, text As String)
        OnUi(main, Sub()
                       ' The radio button picks the field to search. txtSearch is the control that
                       ' runs the search, so it is clicked after the text is set.
                       DirectCast(Field(main, radio), RadioButton).Checked = True
                       Field(main, "NameFilterTextBox").Text = text
                   End Sub)
        Click(main, "txtSearch")
    End Sub

    ''' <summary>Gives a stored client another first name, date of birth and gender (0 Male, 1 Female).</summary>
    Private Shared Sub SetClient(clientId As String, firstName As String, dob As Date, gender As Integer)
        Dim ds As New zenlerex.zenlerexDataSet
        Dim adapter As New zenlerex.zenlerexDataSetTableAdapters.ClientTableAdapter
        adapter.Fill(ds.Client)
        ' Single throws unless exactly one stored client has this id.
        Dim row = ds.Client.Rows.Cast(Of DataRow)().Single(Function(r) r("ClientId").Equals(clientId))
        row("FName") = firstName : row("DOB") = dob : row("Gender") = gender
        ' Update writes only the changed row back to the data file.
        adapter.Update(ds)
    End Sub

    Private Shared Function StoredClients() As zenlerex.zenlerexDataSet.ClientDataTable
        ' Each call fills a new table, so the checks see what is stored and not what the form
        ' holds.
        Dim table As New zenlerex.zenlerexDataSet.ClientDataTable
        Call New zenlerex.zenlerexDataSetTableAdapters.ClientTableAdapter().Fill(table)
        Return table
    End Function
End Class
