''' <summary>
''' Drives Form1 shown under an X display, as the program shows it, and reads what it puts in Form2
''' and in its message boxes.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>Closes what a test left open, so that the next one starts with no window.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToArray copies the list first, because each Close removes a form from
        ' Application.OpenForms and would otherwise change the collection while it is being
        ' walked.
        For Each open In Application.OpenForms.Cast(Of Form)().ToArray()
            open.Close()
        Next
    End Sub

    ''' <summary>
    ''' Shows a new Form1 and pumps pending messages once, so its handle, load handlers and layout
    ''' exist before a test drives it.
    ''' </summary>
    Private Shared Function Shown() As Form1
        Dim f As New Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Searches all nested controls by name and takes the first match; a name with no match throws
    ''' rather than returning Nothing.
    ''' </summary>
    Private Shared Function Find(f As Form, name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    Private Shared Sub Raise(c As Control, handler As String)
        ' The On mouse methods are protected, so reflection calls them directly. The arguments
        ' carry position 0,0, so any window movement a test checks can come only from
        ' Cursor.Position, which is set beforehand.
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
    End Sub

    Private Shared Sub Pick(f As Form1, name As String, item As String)
        ' Setting SelectedItem changes SelectedIndex like a user choice would, so lists that
        ' depend on it, such as the sizes, refill.
        CType(Find(f, name), ComboBox).SelectedItem = item
    End Sub

    ''' <summary>
    ''' The example of Button1_Click, a step a field in the order that it checks them: 230 V, single
    ''' phase, copper, AWG 12, 30 m, 10 A, power factor 1.
    ''' </summary>
    Private Shared Function Steps(f As Form1) As Action()
        ' The order matches the messages in EachEmptyFieldShowsItsOwnMessageAndNoResults: step k
        ' fills the field whose emptiness produces message k. The gauge standard comes before the
        ' size because choosing it fills the size list.
        Return {Sub() Find(f, "TextBox1").Text = "230",
                Sub() Pick(f, "ComboBox1", "Single Phase"),
                Sub() Pick(f, "ComboBox2", "Copper"),
                Sub() Pick(f, "ComboBox6", "AWG"),
                Sub() Pick(f, "ComboBox3", "12"),
                Sub() Find(f, "TextBox2").Text = "30",
                Sub() Pick(f, "ComboBox5", "Meter"),
                Sub() Pick(f, "ComboBox4", "Current"),
                Sub() Find(f, "TextBox3").Text = "10",
                Sub() Find(f, "TextBox4").Text = "1"}
    End Function

    Private Shared Sub Fill(f As Form1)
        For Each fillField In Steps(f)
            fillField()
        Next
    End Sub

    ''' <summary>Clicks See Results and returns the text of the message box it opens, after closing it; Nothing when none opens.</summary>
    Private Shared Function ClickForMessage(f As Form1) As String
        Dim text As String = Nothing
        ' This Windows Forms timer ticks on the test thread, so it fires only while a message loop
        ' runs; the modal message box's own loop inside PerformClick provides one.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each box As Form In Application.OpenForms
                                   If box.GetType().Name = "MessageBoxForm" Then
                                       ' The text is read from a non-public field of the message
                                       ' box form, which is found by its type name, because the
                                       ' dialog exposes no public text.
                                       text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                                       ' Stopping before Close keeps a later tick from handling
                                       ' the same box again.
                                       t.Stop()
                                       box.Close()
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        CType(Find(f, "Button1"), Button).PerformClick()
        ' When no box opened, PerformClick returned before any tick, so text stays Nothing.
        t.Dispose()
        Return text
    End Function

    Private Shared Function ResultsWindow() As Form
        ' Pumps messages so that a Form2 shown by the click is registered; the name indexer yields
        ' Nothing when no such form is open.
        Application.DoEvents()
        Return Application.OpenForms("Form2")
    End Function

    <Fact>
    Public Sub StartOpensTheBorderlessMainWindowWithItsControlsAndIcon()
        Dim found As String = Nothing
        ' Main blocks in its message loop, so the check runs from a timer tick 300 ms after start.
        ' Closing the main window ends that loop and lets Invoke return.
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               Dim main = Application.OpenForms.OfType(Of Form1)().FirstOrDefault()
                               ' If no Form1 is open, ExitThread ends the loop instead, and the
                               ' assertion then fails with found still Nothing.
                               If main Is Nothing Then Application.ExitThread() : Return
                               found = String.Join(",", main.Visible, main.FormBorderStyle, main.Icon.Size, Find(main, "Button1").Text, Find(main, "ComboBox1").Visible)
                               main.Close()
                           End Sub
        t.Start()
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
        ' Expected: visible, no border, a 16×16 icon, the See Results button and a visible phase
        ' list.
        Assert.Equal("True,None,{Width=16, Height=16},See Results,True", found)
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub DraggingThePanelOrTheMenuStripMovesTheWindow()
        Dim f = Shown()
        For Each handle In {Find(f, "TableLayoutPanel1"), Find(f, "MenuStrip1")}
            Dim start = f.Location
            ' Pressing at 30,10 from the window corner and moving to 80,50 must move the window by
            ' the cursor's travel, 50,40.
            Cursor.Position = start + New Size(30, 10)
            Raise(handle, "OnMouseDown")
            Cursor.Position = start + New Size(80, 50)
            Raise(handle, "OnMouseMove")
            Assert.Equal(start + New Size(50, 40), f.Location)
            Raise(handle, "OnMouseUp")
            ' After mouse up, a further move to 200,200 must leave the window where it stopped.
            Cursor.Position = start + New Size(200, 200)
            Raise(handle, "OnMouseMove")
            Assert.Equal(start + New Size(50, 40), f.Location)
        Next
    End Sub

    <Fact>
    Public Sub UnderscoreMinimizesAndXClosesTheWindow()
        Dim f = Shown()
        Dim items = CType(Find(f, "MenuStrip1"), MenuStrip).Items
        items("ToolStripMenuItem1").PerformClick()
        ' Minimizing can take effect later, so messages are pumped for about one second (20 × 50
        ' ms) before the state is checked.
        For wait = 1 To 20
            Threading.Thread.Sleep(50)
            Application.DoEvents()
        Next
        Assert.Equal(FormWindowState.Minimized, f.WindowState)
        items("XToolStripMenuItem").PerformClick()
        ' The X item closes the form, and a closed non-modal form is disposed.
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub ChoosingAGaugeStandardFillsTheSizeList()
        Dim f = Shown()
        Dim standard = CType(Find(f, "ComboBox6"), ComboBox), sizes = CType(Find(f, "ComboBox3"), ComboBox)
        ' Each tuple holds a standard, the number of sizes it lists, and its first and last entry;
        ' for example, SWG lists 57 sizes from "7/0" to "50".
        For Each expected In {("SWG", 57, "7/0", "50"), ("AWG", 44, "0000 4/0", "40"), ("Circular mil.", 15, "250", "2000")}
            standard.SelectedItem = expected.Item1
            Assert.Equal(expected, (expected.Item1, sizes.Items.Count, sizes.Items(0).ToString(), sizes.Items(sizes.Items.Count - 1).ToString()))
        Next
    End Sub

    <Fact>
    Public Sub SeeResultsShowsDropVoltageAndLossAndReopensWithNewValues()
        Dim f = Shown()
        Fill(f)
        ' Valid input opens no message box, only the results window.
        Assert.Null(ClickForMessage(f))
        Dim results = ResultsWindow()
        ' Label14 is voltage times current: 230 × 10 = 2300.
        Assert.Equal({"230", "Single Phase", "30", "10", "1", "2300"}, {"Label9", "Label10", "Label11", "Label12", "Label13", "Label14"}.Select(Function(n) results.Controls(n).Text))
        Assert.Equal(4.171, CDbl(results.Controls("Label15").Text), 3)
        ' The resulting voltage is the supply minus the drop: 230 − 4.171 = 225.829.
        Assert.Equal(225.829, CDbl(results.Controls("Label16").Text), 3)
        ' The loss is the drop times 10 A, which puts the unrounded drop near 4.1709.
        Assert.Equal(41.709, CDbl(results.Controls("Label24").Text), 3)
        results.Close()

        ' Only changed fields are set; 230 V, AWG and size 12 carry over from the first run.
        Pick(f, "ComboBox1", "3 Phases")
        Pick(f, "ComboBox2", "Aluminum")
        Find(f, "TextBox2").Text = "100"
        Pick(f, "ComboBox5", "Feet")
        Pick(f, "ComboBox4", "Load Power")
        Find(f, "TextBox3").Text = "2300"
        Find(f, "TextBox4").Text = "0.8"
        Assert.Null(ClickForMessage(f))
        results = ResultsWindow()
        ' 100 feet show as 30.48 m (100 × 0.3048), and a 2300 load shows as 10 A, that is 2300 /
        ' 230.
        Assert.Equal({"3 Phases", "30.48", "10", "0.8", "2300"}, {"Label10", "Label11", "Label12", "Label13", "Label14"}.Select(Function(n) results.Controls(n).Text))
        Assert.Equal(2.7415, CDbl(results.Controls("Label15").Text), 4)
        ' Again supply minus drop: 230 − 2.7415 = 227.2585.
        Assert.Equal(227.2585, CDbl(results.Controls("Label16").Text), 4)
        Assert.Equal(102.256, CDbl(results.Controls("Label24").Text), 3)
    End Sub

    <Fact>
    Public Sub EachEmptyFieldShowsItsOwnMessageAndNoResults()
        Dim f = Shown()
        ' The power factor field is cleared so that, like the others, it is empty when its turn
        ' comes.
        Find(f, "TextBox4").Text = ""
        Dim messages = {"Enter Voltage!", "Choose Phase System!", "Choose wire material!", "Choose Gauge Standard!", "Choose wire size!",
                        "Enter Wire length!", "Enter Wire Length Format!", "Choose Load or Current!", "Enter Load or current!", "Enter Power Factor!"}
        Dim fillField = Steps(f)
        ' Each click must report the first empty field in check order and open no results. Filling
        ' that field then moves the next click on to the following message.
        For k = 0 To messages.Length - 1
            Assert.Equal(messages(k), ClickForMessage(f))
            Assert.Null(ResultsWindow())
            fillField(k)()
        Next
    End Sub

    <Fact>
    Public Sub ADropLargerThanTheVoltageShowsAMessageAndNoResults()
        Dim f = Shown()
        Fill(f)
        ' With this wire, the drop is about 4.171 V, so a 2 V supply would leave about −2.171 V.
        Find(f, "TextBox1").Text = "2"
        Assert.Equal("Too much voltage drop, the resulting voltage is below Zero!", ClickForMessage(f))
        Assert.Null(ResultsWindow())
    End Sub

End Class
