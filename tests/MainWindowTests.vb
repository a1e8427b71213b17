''' <summary>
''' The main window: File ▸ Practitioner Details and Exit, Help ▸ About, and the toolbar buttons
''' that switch between the Client, Test, Results and Help screens.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' Captured when the test class is constructed, so Dispose can restore the module-wide licence
    ''' values that the About test overwrites. ToArray copies the list's entries, so the later Clear
    ''' cannot empty this saved copy.
    ''' </summary>
    Private ReadOnly expiry As Date = zenlerex.modDeclaration.ExpiryDate
    Private ReadOnly allowed As String() = zenlerex.modDeclaration.AllowedSerialNumberList.ToArray()

    Public Sub Dispose() Implements IDisposable.Dispose
        StopProgram()
        ' The program is stopped before the licence values are restored. The list is cleared and
        ' refilled in place rather than replaced, so any code holding the same list object sees
        ' the restored entries.
        zenlerex.modDeclaration.ExpiryDate = expiry
        zenlerex.modDeclaration.AllowedSerialNumberList.Clear()
        zenlerex.modDeclaration.AllowedSerialNumberList.AddRange(allowed)
    End Sub

    Private Shared Function TextOf(f As Form, name As String) As String
        Return OnUi(f, Function() f.Controls.Find(name, True)(0).Text)
    End Function

    ''' <summary>Types into boxes one after another, moving the focus as a user does (bound boxes save on leaving).</summary>
    Private Shared Sub TypeInto(f As Form, ParamArray nameThenText As String())
        ' nameThenText alternates box name and text, and Step 2 walks the pairs. An odd count
        ' makes nameThenText(i + 1) run past the end of the array.
        OnUi(f, Sub()
                    For i = 0 To nameThenText.Length - 1 Step 2
                        Dim box = f.Controls.Find(nameThenText(i), True)(0)
                        ' Focusing each box before setting its text means that moving on to the
                        ' next box makes the previous one lose focus. The last box is left only
                        ' when ClickWithMouse takes the focus.
                        box.Focus()
                        box.Text = nameThenText(i + 1)
                    Next
                End Sub)
    End Sub

    ''' <summary>Clicks a button as the mouse does, taking the focus from the box being edited.</summary>
    Private Shared Sub ClickWithMouse(f As Form, name As String)
        ' The click is queued without waiting for its handler. Callers then wait for the effect
        ' separately, for instance with WaitClosed.
        OnUiAsync(f, Sub()
                         Dim button = DirectCast(f.Controls.Find(name, True)(0), Button)
                         button.Focus()
                         button.PerformClick()
                     End Sub)
    End Sub

    ''' <summary>
    ''' WaitFor gets Nothing while the dialog is still visible or modal and gets the form once it is
    ''' neither. A null result means it did not close within 10.
    ''' </summary>
    Private Shared Sub WaitClosed(main As Form, f As Form)
        Assert.NotNull(WaitFor(Function() If(OnUi(main, Function() f.Visible OrElse f.Modal), Nothing, f), 10))
    End Sub

    Private Shared Function Active(main As Form) As String
        ' The ?. yields Nothing when no MDI child is active, so assertions compare against a
        ' missing name rather than throwing.
        Return OnUi(main, Function() DirectCast(main, zenlerex.frmMain).ActiveMdiChild?.Name)
    End Function

    <Fact>
    Public Sub PractitionerDetailsAreSavedAndShownAgainButCancelKeepsThem()
        Dim main = StartAndLogIn()
        PickMenu(main, Function(m) m.mnuPractitionerDetails)
        Dim details = WaitForDialog("frmPractitionerDetails")
        TypeInto(details, "NameTextBox", "Dr Jane Roe", "CompanyNameTextBox", "Roe Clinic", "Address1TextBox", "2 High St", "EmailTextBox", "jane@roe.example")
        ClickWithMouse(details, "SaveCloseBtn")
        WaitClosed(main, details)

        ' A fresh table filled from the database proves the save reached storage, not just the
        ' dialog's bound copy. Exactly one company row is expected.
        Dim table As New zenlerex.zenlerexDataSet.CompanyInfoDataTable
        Call New zenlerex.zenlerexDataSetTableAdapters.CompanyInfoTableAdapter().Fill(table)
        Assert.Equal(1, table.Rows.Count)
        Assert.Equal({"Dr Jane Roe", "Roe Clinic", "2 High St", "jane@roe.example"},
                     {"Name", "CompanyName", "Address1", "Email"}.Select(Function(c) CStr(table.Rows(0)(c))).ToArray())

        PickMenu(main, Function(m) m.mnuPractitionerDetails)
        details = WaitForDialog("frmPractitionerDetails")
        Assert.Equal("Roe Clinic", TextOf(details, "CompanyNameTextBox"))
        Assert.Equal("jane@roe.example", TextOf(details, "EmailTextBox"))
        ' The changed name is typed and then cancelled. The third opening must still show the name
        ' saved earlier.
        TypeInto(details, "NameTextBox", "Someone Else")
        ClickWithMouse(details, "CancelBtn")
        WaitClosed(main, details)

        PickMenu(main, Function(m) m.mnuPractitionerDetails)
        details = WaitForDialog("frmPractitionerDetails")
        Assert.Equal("Dr Jane Roe", TextOf(details, "NameTextBox"))
    End Sub

    <Fact>
    Public Sub AboutShowsVersionBuildLicenceExpiryAndAllowedMachines()
        ' These values are set before the program starts so that Help reads them. Dispose puts the
        ' originals back.
        zenlerex.modDeclaration.ExpiryDate = #6/30/2027#
        zenlerex.modDeclaration.AllowedSerialNumberList.Clear()
        zenlerex.modDeclaration.AllowedSerialNumberList.AddRange({"ZX0000000001", "ZX0000000002"})
        Dim main = StartAndLogIn()
        Click(main, "MainHelpBtn")
        Dim help = WaitForForm("frmHelp")
        Assert.Equal("frmHelp", Active(main))
        Assert.Equal("Version 1.0", TextOf(help, "VersionLabel"))
        Assert.Equal("Build 1.0.0.0", TextOf(help, "txtBuild"))
        Assert.Equal(#6/30/2027#.ToShortDateString, TextOf(help, "txtExpiryDate"))
        ' Each serial is followed by vbCrLf, the last one included.
        Assert.Equal("ZX0000000001" & vbCrLf & "ZX0000000002" & vbCrLf, TextOf(help, "txtAllowedMachines"))

        ' a UNIVERSAL entry allows any machine
        zenlerex.modDeclaration.AllowedSerialNumberList.Add("UNIVERSAL")
        ' Clicking About again makes Help re-read the list, which now holds UNIVERSAL. WaitFor
        ' polls until the box shows ANY.
        Click(help, "AboutButton")
        Assert.NotNull(WaitFor(Function() If(TextOf(help, "txtAllowedMachines") = "ANY", help, Nothing), 10))

        ' no Troubleshooting.pdf here: the program says so
        Click(help, "TroubleshootingButton")
        Answer("Error launching document in Acrobat: ", "OK")
    End Sub

    <Fact>
    Public Sub ToolbarSwitchesBetweenClientResultsHelpAndTestScreens()
        Dim main = StartAndLogIn(seed:=Sub() AddClientWithTests("Baker"))
        Dim m = DirectCast(main, zenlerex.frmMain)
        ' The client saved by the seed is row 0, and the Test screen opens for this selected row.
        SelectClientRow(WaitForForm("frmClient"), 0)

        Click(main, "MainResultsBtn")
        WaitForForm("frmResult")
        Assert.Equal("frmResult", Active(main))
        Click(main, "MainHelpBtn")
        WaitForForm("frmHelp")
        Assert.Equal("frmHelp", Active(main))

        ' the test screen opens for the selected client and blocks Admin Mode until Client is picked
        Click(main, "MainTestBtn")
        Dim test = WaitForForm("frmTest")
        Assert.Equal("frmTest", Active(main))
        Assert.Contains("Ann Baker", OnUi(test, Function() FindItem(test, "ClientNameToolStripLabel").Text))
        ' Admin Mode stays disabled while the Test screen is active and becomes enabled again once
        ' Client is active.
        Assert.False(OnUi(main, Function() m.AdminModeToolStripMenuItem.Enabled))
        Click(main, "MainClientBtn")
        Assert.NotNull(WaitFor(Function() If(Active(main) = "frmClient", main, Nothing), 10))
        Assert.True(OnUi(main, Function() m.AdminModeToolStripMenuItem.Enabled))
    End Sub

    <Fact>
    Public Sub TestAndResultsAskForTheClientsWeightFirst()
        ' The seed clears the only client's Weight to DBNull and writes it back. clients.Select()
        ' with no filter passes every row to Update.
        Dim main = StartAndLogIn(seed:=Sub()
                                            AddClientWithTests("Baker")
                                            Dim clients As New zenlerex.zenlerexDataSet.ClientDataTable
                                            Dim adapter As New zenlerex.zenlerexDataSetTableAdapters.ClientTableAdapter
                                            adapter.Fill(clients)
                                            clients.Rows(0)("Weight") = DBNull.Value
                                            adapter.Update(clients.Select())
                                        End Sub)
        SelectClientRow(WaitForForm("frmClient"), 0)
        Click(main, "MainTestBtn")
        Answer("Please enter Client's Weight!", "OK")
        Click(main, "MainResultsBtn")
        Answer("Please enter Client's Weight!", "OK")
        ' After both refusals, the Client screen is still the active child.
        Assert.Equal("frmClient", Active(main))
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgram()
        Dim main = StartAndLogIn()
        PickMenu(main, Function(m) m.mnuExit)
        Assert.NotNull(WaitFor(Function() If(main.IsDisposed, main, Nothing), 10))
        ' Every form left open must be disposed once main has closed.
        Assert.Empty(OpenForms().Where(Function(f) Not f.IsDisposed))
    End Sub
End Class
