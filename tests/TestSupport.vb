Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program as a user starts it (My.MyApplication, splash, login) on a UI thread of its
''' own, with a fresh data file, and drives its forms on that thread.
''' </summary>
Friend Module TestSupport
    Private uiThread As Thread

    ''' <summary>Points the program at a new, not yet existing data file.</summary>
    Function NewDataFile() As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "zenlerex-" & Guid.NewGuid.ToString("N") & ".dat")
        zenlerex.My.MySettings.Default("zenlerexConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path
        Return path
    End Function

    Sub StartProgram()
        uiThread = New Thread(Sub()
                                  ' an error on the program's thread fails the test that caused it, not the ones after it
                                  AddHandler Application.ThreadException, Sub(sender, e) Console.WriteLine("UI thread: " & e.Exception.ToString())
                                  Try
                                      zenlerex.My.MyApplication.Main(New String() {})
                                      ' once the program's loop has ended its windows are disposed on its own thread;
                                      ' hidden dialogs are not in OpenForms: under Mono an undisposed form fails in its finalizer
                                      For Each f In OpenForms()
                                          f.Dispose()
                                      Next
                                      Dim defaultInstances = zenlerex.My.MyProject.Forms
                                      For Each field In defaultInstances.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
                                          TryCast(field.GetValue(defaultInstances), Form)?.Dispose()
                                      Next
                                  Catch ex As Exception
                                      Console.WriteLine("UI thread: " & ex.ToString())
                                  End Try
                              End Sub)
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.IsBackground = True
        uiThread.Start()
    End Sub

    ''' <summary>Starts the program on a fresh data file (seeded first if asked) and logs in, setting the passwords on the first start.</summary>
    Function StartAndLogIn(Optional userPassword As String = "userpass1", Optional adminPassword As String = "adminpass1", Optional seed As Action = Nothing) As Form
        NewDataFile()
        seed?.Invoke()
        StartProgram()
        Dim login = WaitForDialog("frmPassword")
        OnUi(login, Sub() login.Controls.Find("PasswordTextBox", True)(0).Text = "Emergency")
        Click(login, "OKButton")
        Answer("Password reset invoked", "OK")
        Dim setPassword = WaitForDialog("frmSetPassword")
        OnUi(setPassword, Sub()
                              For Each name In {"NewPassword1TextBox", "NewPassword2TextBox"}
                                  setPassword.Controls.Find(name, True)(0).Text = userPassword
                              Next
                              For Each name In {"NewAdminPassword1TextBox", "NewAdminPassword2TextBox"}
                                  setPassword.Controls.Find(name, True)(0).Text = adminPassword
                              Next
                          End Sub)
        Click(setPassword, "SetPasswordOKbtn")
        Return WaitForForm("frmMain")
    End Function

    ''' <summary>
    ''' Saves a client and, for each test date given, a test with a resting person's breaths, through the
    ''' program's own DataSet and adapters into the data file (made first if it does not exist yet).
    ''' </summary>
    Function AddClientWithTests(surname As String, ParamArray testDates As Date()) As String
        zenlerex.modDatabase.CreateDatabaseIfMissing()
        Dim ds As New zenlerex.zenlerexDataSet
        Dim client = ds.Client.NewRow()
        Dim clientId = Guid.NewGuid.ToString
        client("ClientId") = clientId : client("SName") = surname : client("FName") = "Ann"
        client("Gender") = 1 : client("DOB") = #3/4/1980# : client("Address1") = "1 Main St"
        client("Country") = "15" : client("Weight") = 70.0 : client("Height") = 170.0
        ds.Client.Rows.Add(client)
        Dim n = 0
        For Each testDate In testDates
            n += 1
            Dim test = ds.Test.NewRow()
            test("TestId") = Guid.NewGuid.ToString : test("ClientId") = clientId : test("DateTime") = testDate
            test("AnthropometricData") = False
            ds.Test.Rows.Add(test)
            For breath = 0 To 59
                Dim m = ds.ZenleRexMeasurements.NewRow()
                m("MeasurementId") = Guid.NewGuid.ToString : m("TestId") = test("TestId")
                m("Time") = breath * 5.0 : m("SampledTime") = breath * 5.0
                m("FEO2") = 16.5 + (breath Mod 3) * 0.1 : m("FECO2") = 3.9 + (breath Mod 2) * 0.1 + n * 0.1
                m("VolEx") = 0.5 : m("RR") = 12.0 : m("VO2") = 0.25 : m("VCO2") = 0.2 + n * 0.01
                m("RQ") = 0.8 + n * 0.04 : m("kCal") = 1500.0 + n * 100 : m("Fat") = 0.0
                ds.ZenleRexMeasurements.Rows.Add(m)
            Next
        Next
        Dim manager As New zenlerex.zenlerexDataSetTableAdapters.TableAdapterManager With {
            .ClientTableAdapter = New zenlerex.zenlerexDataSetTableAdapters.ClientTableAdapter,
            .TestTableAdapter = New zenlerex.zenlerexDataSetTableAdapters.TestTableAdapter,
            .ZenleRexMeasurementsTableAdapter = New zenlerex.zenlerexDataSetTableAdapters.ZenleRexMeasurementsTableAdapter}
        manager.UpdateAll(ds)
        Return clientId
    End Function

    ''' <summary>Waits for a visible form of the program by name.</summary>
    Function WaitForForm(name As String, Optional seconds As Integer = 30) As Form
        Dim found = WaitFor(Function() OpenForms().LastOrDefault(Function(f) f.Name = name AndAlso f.Visible AndAlso Not f.IsDisposed), seconds)
        If found Is Nothing Then Throw New TimeoutException("No form " & name & "; open: " & String.Join(", ", OpenForms().Select(Function(f) f.Name & "/" & f.Text)))
        ' under Mono a form turns visible before its Load has run (which may clear what a test types): wait for Shown
        Dim shown = GetType(Form).GetField("shown_raised", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If shown IsNot Nothing AndAlso WaitFor(Function() If(CBool(OnUi(found, Function() shown.GetValue(found))), found, Nothing), seconds) Is Nothing Then Throw New TimeoutException(name & " was not shown")
        Return found
    End Function

    ''' <summary>Waits for a message box whose text contains the given words and clicks one of its buttons; returns its text.</summary>
    Function Answer(contains As String, button As String, Optional seconds As Integer = 30) As String
        Dim box = WaitFor(Function() OpenForms().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso MessageText(f).Contains(contains)), seconds)
        If box Is Nothing Then Throw New TimeoutException("No message """ & contains & """; open: " & String.Join(", ", OpenForms().Select(Function(f) f.Name & "/" & MessageText(f))))
        Dim text = MessageText(box)
        OnUiAsync(box, Sub() box.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = button).PerformClick())
        WaitFor(Function() If(box.IsDisposed OrElse Not box.Visible, box, Nothing), seconds)
        Return text
    End Function

    Function MessageText(f As Form) As String
        Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If field Is Nothing Then Return f.Text
        Return CStr(field.GetValue(f))
    End Function

    ''' <summary>Clicks a button or tool strip item of a form the way a user does, without waiting for what it opens.</summary>
    Sub Click(f As Form, name As String)
        OnUiAsync(f, Sub()
                         Dim found = f.Controls.Find(name, True)
                         If found.Length > 0 Then
                             DirectCast(found(0), Button).PerformClick()
                         Else
                             FindItem(f, name).PerformClick()
                         End If
                     End Sub)
    End Sub

    Function FindItem(f As Form, name As String) As ToolStripItem
        For Each strip In AllControls(f).OfType(Of ToolStrip)()
            Dim items = strip.Items.Find(name, True)
            If items.Length > 0 Then Return items(0)
            For Each item As ToolStripItem In strip.Items
                If item.Text = name Then Return item
            Next
        Next
        Throw New ArgumentException("No item " & name & " on " & f.Name)
    End Function

    Function AllControls(parent As Control) As IEnumerable(Of Control)
        Dim list As New List(Of Control)
        For Each c As Control In parent.Controls
            list.Add(c)
            list.AddRange(AllControls(c))
        Next
        Return list
    End Function

    Sub OnUi(f As Control, action As Action)
        f.Invoke(action)
    End Sub

    Function OnUi(Of T)(f As Control, fn As Func(Of T)) As T
        Return DirectCast(f.Invoke(fn), T)
    End Function

    Sub OnUiAsync(f As Control, action As Action)
        f.BeginInvoke(action)
    End Sub

    Function OpenForms() As List(Of Form)
        Try
            Return Application.OpenForms.Cast(Of Form)().ToList()
        Catch ex As InvalidOperationException
            Return New List(Of Form)
        End Try
    End Function

    Function WaitFor(Of T As Class)(probe As Func(Of T), seconds As Integer) As T
        Dim until = DateTime.Now.AddSeconds(seconds)
        Do
            Dim result = probe()
            If result IsNot Nothing Then Return result
            Thread.Sleep(50)
        Loop While DateTime.Now < until
        Return Nothing
    End Function

    ''' <summary>
    ''' Ends the program's UI thread, which then disposes its windows: first lets what a test started
    ''' finish, then ends open dialogs from the top as Cancel would, then ends the program's loop.
    ''' </summary>
    Sub StopProgram()
        For round = 1 To 10
            If uiThread Is Nothing OrElse Not uiThread.IsAlive Then Exit For
            ' Mono keeps the splash, closed while it loads, in OpenForms: call on a live form
            Dim live = OpenForms().FirstOrDefault(Function(f) Not f.IsDisposed AndAlso f.IsHandleCreated)
            If live Is Nothing Then ' none while the program changes OpenForms as it is read: look again
                Thread.Sleep(200)
                Continue For
            End If
            Try
                ' a call that is never answered (its window went meanwhile) must not stop the tests
                live.BeginInvoke(Sub()
                                 End Sub).AsyncWaitHandle.WaitOne(10000)
                Dim dialog = OpenForms().LastOrDefault(Function(f) Not f.IsDisposed AndAlso f.Visible AndAlso f.Modal)
                If dialog Is Nothing OrElse round = 10 Then
                    ' a modal loop still ending takes the quit meant for the program's loop: ask until the thread ends
                    OnUiAsync(live, Sub() Application.ExitThread())
                    uiThread.Join(3000)
                Else
                    OnUiAsync(dialog, Sub() dialog.DialogResult = DialogResult.Cancel)
                    WaitFor(Function() If(dialog.IsDisposed OrElse Not dialog.Visible, dialog, Nothing), 5)
                End If
            Catch ex As Exception
            End Try
        Next
        ' a program still running beside the next one takes X events meant for it, and both stop
        If uiThread IsNot Nothing AndAlso Not uiThread.Join(60000) Then Throw New TimeoutException("The program's UI thread did not end")
        ' libgdiplus frees fonts unsafely when the finalizer thread deletes them while another thread
        ' makes fonts (a double free that ends the test host): finalize this program's before the next starts
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    ''' <summary>Raises the form's Activated, as a window manager does when the form gets the focus.</summary>
    Sub RaiseActivated(f As Form)
        OnUi(f, Sub() GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {EventArgs.Empty}))
    End Sub

    ''' <summary>Picks an entry of the main window's menus, given by its field.</summary>
    Sub PickMenu(main As Form, pick As Func(Of zenlerex.frmMain, ToolStripItem))
        OnUiAsync(main, Sub() pick(DirectCast(main, zenlerex.frmMain)).PerformClick())
    End Sub

    ''' <summary>Makes a row of the client list current, as clicking it does, once the list shows it.</summary>
    Sub SelectClientRow(clients As Form, index As Integer)
        Dim grid = DirectCast(clients.Controls.Find("ClientDataGridView", True)(0), DataGridView)
        If WaitFor(Function() If(OnUi(clients, Function() grid.RowCount) > index, grid, Nothing), 10) Is Nothing Then Throw New TimeoutException("The client list shows no row " & index)
        OnUi(clients, Sub() grid.CurrentCell = grid.Rows(index).Cells(1))
    End Sub
    ''' <summary>Answers the open file dialog (Mono's own form) with a file name and its accept button.</summary>
    Sub SaveAs(path As String, Optional seconds As Integer = 30)
        Dim dialog = WaitFor(Function() OpenForms().FirstOrDefault(Function(f) f.GetType().FullName = "System.Windows.Forms.CommonDialog+DialogForm" AndAlso f.Visible), seconds)
        If dialog Is Nothing Then Throw New TimeoutException("No file dialog; open: " & String.Join(", ", OpenForms().Select(Function(f) f.GetType().FullName)))
        OnUiAsync(dialog, Sub()
                              AllControls(dialog).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                              AllControls(dialog).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Save" OrElse b.Text.Replace("&", "") = "Open").PerformClick()
                          End Sub)
        WaitFor(Function() If(dialog.IsDisposed OrElse Not dialog.Visible, dialog, Nothing), seconds)
    End Sub

    ''' <summary>
    ''' Waits for a dialog to be shown with its text boxes made: under Mono a dialog is visible before
    ''' it finishes showing, and text typed into a box before the box is made is lost.
    ''' </summary>
    Function WaitForDialog(name As String, Optional seconds As Integer = 30) As Form
        Dim found = WaitForForm(name, seconds)
        WaitUntilShown(found, seconds)
        Return found
    End Function

    ''' <param name="replacing">the window of a dialog that closes to be shown again, as a refused login is: wait for its new window</param>
    Sub WaitUntilShown(f As Form, Optional seconds As Integer = 30, Optional replacing As IntPtr = Nothing)
        Dim shown = Function()
                        Try
                            Return f.IsHandleCreated AndAlso OnUi(f, Function() f.Handle <> replacing AndAlso f.Visible AndAlso AllControls(f).OfType(Of TextBoxBase)().Where(Function(c) c.Visible).All(Function(c) c.IsHandleCreated))
                        Catch ex As InvalidOperationException ' closed meanwhile: a dialog shown again gets a new window
                            Return False
                        End Try
                    End Function
        If WaitFor(Function() If(shown(), f, Nothing), seconds) Is Nothing Then Throw New TimeoutException(f.Name & " did not finish showing")
    End Sub
    ''' <summary>Waits until a toolbar button of the form is enabled.</summary>
    Sub WaitUntilEnabled(f As Form, item As String, Optional seconds As Integer = 10)
        Assert.True(WaitFor(Function() If(OnUi(f, Function() FindItem(f, item).Enabled), f, Nothing), seconds) IsNot Nothing, item & " never became enabled")
    End Sub

    ''' <summary>Tools ▸ Admin Mode with the admin password StartAndLogIn sets, until the client screen shows admin mode.</summary>
    Sub EnterAdminMode(main As Form)
        PickMenu(main, Function(m) m.AdminModeToolStripMenuItem)
        Dim password = WaitForDialog("frmAdminPassword")
        OnUi(password, Sub() password.Controls.Find("PasswordTextBox", True)(0).Text = "adminpass1")
        Click(password, "OKButton")
        Dim clients = WaitForForm("frmClient")
        Dim label = clients.Controls.Find("AdminModeLabel", True)(0)
        Assert.NotNull(WaitFor(Function() If(OnUi(clients, Function() label.Visible), clients, Nothing), 10))
    End Sub
End Module
