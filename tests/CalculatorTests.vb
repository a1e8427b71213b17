''' <summary>
''' Tools ▸ RQ Calculator and Tools ▸ Glucose Calculator: the numeric fields take keystrokes
''' through modKey.keyIsNumeric (whose decimal point comes from the Windows API stand-in) and the
''' forms compute as they are typed into.
''' </summary>
Public Class CalculatorTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit disposes the class after each test, so the program each test starts is stopped once
    ''' that test ends.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        StopProgram()
    End Sub

    ''' <summary>Logs in and clicks the Tools menu item that opens the calculator.</summary>
    Private Function OpenCalculator(menuItem As Func(Of zenlerex.frmMain, ToolStripItem), formName As String) As Form
        ' The caller's lambda picks which Tools item to click on the main window that
        ' StartAndLogIn returns.
        PickMenu(StartAndLogIn(), menuItem)
        Return WaitForForm(formName)
    End Function

    ''' <summary>Types into a text box as keystrokes (WM_CHAR), so its KeyPress handler decides what is kept. Runs on the UI thread.</summary>
    Private Sub TypeKeys(box As Control, keys As String)
        ' WndProc is Protected on Control, so reflection with NonPublic and Instance is the only
        ' way to call it from outside.
        Dim wndProc = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each key In keys
            ' Each character goes in as its own WM_CHAR message, with the character code as
            ' wParam, so KeyPress runs and can reject it. Setting Text would skip that handler.
            wndProc.Invoke(box, New Object() {Message.Create(box.Handle, &H102, New IntPtr(AscW(key)), IntPtr.Zero)})
        Next
    End Sub

    Private Sub TypeInto(f As Form, boxName As String, keys As String)
        Dim box = f.Controls.Find(boxName, True)(0)
        OnUi(f, Sub() TypeKeys(box, keys))
    End Sub

    Private Function TextOf(f As Form, name As String) As String
        Dim c = f.Controls.Find(name, True)(0)
        Return OnUi(f, Function() c.Text)
    End Function

    <Fact>
    Public Sub RQCalculatorGivesGlucoseAndLipidForTypedRQ()
        Dim rq = OpenCalculator(Function(main) main.mnuRQCalculator, "frmRQCalculator")
        ' The box is cleared first so the typed keys make the whole value instead of joining the
        ' value the form opens with.
        OnUi(rq, Sub() rq.Controls.Find("txtRQ", True)(0).Text = "")
        TypeInto(rq, "txtRQ", "0.85")
        Assert.Equal("0.85", TextOf(rq, "txtRQ"))
        ' For RQ 0.85 the two shares add up to 100: 51.7 + 48.3.
        Assert.Equal("51.7", TextOf(rq, "labGlucoseValue"))
        Assert.Equal("48.3", TextOf(rq, "labLipidValue"))
    End Sub

    <Fact>
    Public Sub RQAboveOneUsesTheCurveAndLipidStopsAtZero()
        Dim rq = OpenCalculator(Function(main) main.mnuRQCalculator, "frmRQCalculator")
        OnUi(rq, Sub() rq.Controls.Find("txtRQ", True)(0).Text = "")
        TypeInto(rq, "txtRQ", "1.1")
        ' Above RQ 1 glucose goes past 100, and lipid is held at 0 instead of going negative.
        Assert.Equal("126.7", TextOf(rq, "labGlucoseValue"))
        Assert.Equal("0", TextOf(rq, "labLipidValue"))
    End Sub

    <Fact>
    Public Sub LetterIsRefusedWithTheProgramsMessage()
        Dim rq = OpenCalculator(Function(main) main.mnuRQCalculator, "frmRQCalculator")
        Dim box = rq.Controls.Find("txtRQ", True)(0)
        ' The key is sent without waiting because the handler's message box blocks the UI thread
        ' until Answer clicks OK on it.
        OnUiAsync(rq, Sub() TypeKeys(box, "x"))
        Answer("Please enter a number", "OK")
        Assert.Equal("0.76", TextOf(rq, "txtRQ"))
    End Sub

    <Fact>
    Public Sub GlucoseCalculatorGivesGlycogenForTypedHeightWeightAndFat()
        Dim glucose = OpenCalculator(Function(main) main.mnuGlucoseCalculator, "frmGlucoseCalculator")
        TypeInto(glucose, "HeightTextBoxValue", "175.5")
        TypeInto(glucose, "WeightTextBoxValue", "80")
        TypeInto(glucose, "txtFatPercentageValue", "25")
        ' Worked numbers: 175.5 cm is 1.755 m. 80 / 1.755² ≈ 25.97 shows as 26. Lean mass is 80 kg
        ' less 25 %, which is 60. The muscle and liver values, 373.92 + 82.08, add up to the total
        ' of 456.
        Assert.Equal("1.755", TextOf(glucose, "labPersonHeight"))
        Assert.Equal("26", TextOf(glucose, "labPersonBMI"))
        Assert.Equal("60", TextOf(glucose, "labLBMValue"))
        Assert.Equal("456", TextOf(glucose, "labTotalGlycogenMaxValue"))
        Assert.Equal("373.92", TextOf(glucose, "labMuscleGlycogenMaxValue"))
        Assert.Equal("82.08", TextOf(glucose, "labLiverGlycogenMaxValue"))
    End Sub

    <Fact>
    Public Sub FatPercentageOverHundredIsRefused()
        Dim glucose = OpenCalculator(Function(main) main.mnuGlucoseCalculator, "frmGlucoseCalculator")
        TypeInto(glucose, "txtFatPercentageValue", "10")
        Dim box = glucose.Controls.Find("txtFatPercentageValue", True)(0)
        ' After "10", one more "1" would make 101, so this keystroke is refused and the text stays
        ' 10.
        OnUiAsync(glucose, Sub() TypeKeys(box, "1"))
        Answer("Please enter value between 0 ~ 100", "OK")
        Assert.Equal("10", TextOf(glucose, "txtFatPercentageValue"))
    End Sub
End Class
