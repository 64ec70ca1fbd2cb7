''' <summary>
''' The jobs of Log Organizer, through the default instances of Form1, Form2 and Form3 and clicks on
''' their buttons, as the program joins them.
''' </summary>
Public Class JobTests
    Implements IDisposable

    ''' <summary>
    ''' Each default form instance is created on first read of its property in My.Forms, so every
    ''' test that reads Forms.Form1 gets the instance left there since the last reset.
    ''' </summary>
    Private Shared ReadOnly Property Forms As Log_Organizer.My.MyProject.MyForms
        Get
            Return Log_Organizer.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' xUnit makes a new instance of this class for each test and disposes it afterwards, so
    ''' clearing the default instances here makes the next test start from new forms.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.Form1 = Nothing
        Forms.Form2 = Nothing
        Forms.Form3 = Nothing
    End Sub

    Private Shared Sub Raise(ByVal control As Control, ByVal handler As String, ByVal e As EventArgs)
        ' The protected On… method is found on Control and invoked by reflection; the call still
        ' dispatches virtually, so overrides such as ThemeContainer.OnMouseDown run.
        GetType(Control).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ''' <summary>
    ''' Clicks a control the way the mouse does: its Click event is raised.
    ''' </summary>
    Private Shared Sub Press(ByVal control As Control)
        ' Only the Click handlers run; no mouse message is sent, so a DroneButton's painted state
        ' is not changed.
        Raise(control, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Presses the left button at one point of the control and drags to another; returns how far its
    ''' form moved.
    ''' </summary>
    Private Shared Function Drag(ByVal control As Control, ByVal from As Point, ByVal toPoint As Point) As Size
        Dim before As Point = control.FindForm().Location
        ' The move below passes the Left button too, because ThemeContainer.OnMouseMove ignores
        ' moves without it; for a header grab the form moves by toPoint minus from, e.g. (100,10)
        ' to (150,50) gives (50,40).
        Raise(control, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, from.X, from.Y, 0))
        Raise(control, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, toPoint.X, toPoint.Y, 0))
        Return New Size(control.FindForm().Left - before.X, control.FindForm().Top - before.Y)
    End Function

    ''' <summary>
    ''' Runs body, calling onIdle whenever the message loop that body runs is idle.
    ''' </summary>
    Private Shared Sub WhileIdle(ByVal onIdle As Action, ByVal body As Action)
        ' Application.Idle is raised each time the message loop empties its queue, so onIdle can
        ' run many times and must guard itself.
        Dim handler As EventHandler = Sub(sender, e) onIdle()
        AddHandler Application.Idle, handler
        Try
            body()
        Finally
            ' Removed even when body throws, so the handler cannot fire inside a later test's
            ' message loop.
            RemoveHandler Application.Idle, handler
        End Try
    End Sub

    <Fact>
    Public Sub StartOpensForm1AndClosingItEndsTheProgram()
        Dim main As Form1 = Nothing
        Dim isMainForm As Boolean, border As FormBorderStyle, iconWidth As Integer, moved As Size
        Dim header, body As Color, failure As Exception = Nothing
        WhileIdle(Sub()
                      ' Main shows Form1 and then blocks in its message loop, so this idle handler
                      ' is where the test acts; the guard makes it act once.
                      If main IsNot Nothing OrElse Application.OpenForms.Count = 0 Then Return
                      main = Forms.Form1
                      Try
                          isMainForm = Application.OpenForms(0) Is main AndAlso main.Visible
                          border = main.FormBorderStyle
                          iconWidth = main.Icon.Width
                          Dim theme As DroneTheme = main.DroneTheme1
                          Using shot As New Bitmap(theme.Width, theme.Height)
                              theme.DrawToBitmap(shot, theme.ClientRectangle)
                              ' Rows 10 and 40 fall either side of the 30-pixel header, so the two
                              ' pixels compare header colour with body colour.
                              header = shot.GetPixel(theme.Width \ 2, 10)
                              body = shot.GetPixel(theme.Width \ 2, 40)
                          End Using
                          moved = Drag(main.DroneTheme1, New Point(100, 10), New Point(150, 50))
                      Catch ex As Exception
                          ' The exception is kept for the assertion after Main returns, so the
                          ' press below still runs.
                          failure = ex
                      End Try
                      ' Outside the Try, so the main form always closes, which ends Main's loop
                      ' and lets the assertions run.
                      Press(main.DroneButton4)
                  End Sub,
                  Sub() Log_Organizer.My.MyApplication.Main(New String() {}))
        Assert.Null(failure)
        Assert.True(isMainForm)
        Assert.Equal(FormBorderStyle.None, border)
        Assert.Equal(32, iconWidth)
        Assert.NotEqual(body, header)
        Assert.Equal(New Size(50, 40), moved)
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub OnlyTheHeaderOfTheThemeOnTheFormMovesIt()
        Dim main As Form1 = Forms.Form1
        main.Show()
        ' ThemeContainer moves only a parent that is a Form and only from its header (y < 30), so
        ' neither drag may move Form1.
        Assert.Equal(Size.Empty, Drag(main.DroneTheme1, New Point(100, 100), New Point(150, 140)))
        Assert.Equal(Size.Empty, Drag(main.DroneGroupBox1, New Point(50, 10), New Point(100, 50)))
    End Sub

    <Fact>
    Public Sub StatisticsFollowEachChangeOfTheLog()
        Dim main As Form1 = Forms.Form1
        ' Four lines: the second "a b" is the one duplicate, three lines are distinct, and the
        ' three spaces are counted while the tab is not. The labels must follow from setting Text
        ' alone.
        main.TextBox1.Text = "a b" & vbCrLf & "c" & vbCrLf & "a b" & vbCrLf & " " & vbTab
        Assert.Equal("Total Lines: 4", main.Label3.Text)
        Assert.Equal("Duplicate Lines: 1", main.Label4.Text)
        Assert.Equal("Unique Lines: 3", main.Label1.Text)
        Assert.Equal("Spaces: 3", main.Label5.Text)
    End Sub

    <Fact>
    Public Sub RemoveDuplicatesKeepsTheFirstCopyOfEachLine()
        Dim main As Form1 = Forms.Form1
        ' Comparison is case-sensitive, so "B" survives as a line of its own while the second "b",
        ' "" and "a" go.
        main.TextBox1.Lines = {"b", "a", "", "B", "b", "", "a"}
        Press(main.DroneButton1)
        Assert.Equal({"b", "a", "", "B"}, main.TextBox1.Lines)
    End Sub

    ''' <summary>
    ''' Opens a phrase dialog with the open button, types the phrase into its TextBox2 and presses the
    ''' named button (DroneButton4 is Ok, DroneButton3 Cancel), which must close the dialog.
    ''' </summary>
    Private Shared Sub Answer(ByVal open As Control, ByVal dialog As Func(Of Form), ByVal phrase As String, ByVal button As String)
        Press(open)
        ' Read only after Press, so the default instance is the dialog that Press just opened.
        Dim form As Form = dialog()
        Assert.True(form.Visible)
        ' Find searches all nested controls, and Single fails unless exactly one control has that
        ' name.
        form.Controls.Find("TextBox2", True).Single().Text = phrase
        Press(form.Controls.Find(button, True).Single())
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub RemovePhraseOkRemovesItFromEachLineAndCancelOnlyCloses()
        Dim main As Form1 = Forms.Form1
        main.TextBox1.Lines = {"xaay", "b a"}
        ' Every "a" goes, both in "xaay" and in "b a", which keeps its space.
        Answer(main.DroneButton2, Function() Forms.Form2, "a", "DroneButton4")
        Assert.Equal({"xy", "b "}, main.TextBox1.Lines)
        Answer(main.DroneButton2, Function() Forms.Form2, "x", "DroneButton3")
        Assert.Equal({"xy", "b "}, main.TextBox1.Lines)
    End Sub

    <Fact>
    Public Sub IsolateLinesOkKeepsTheLinesHoldingThePhraseAndCancelOnlyCloses()
        Dim main As Form1 = Forms.Form1
        ' Matching is case-sensitive: "A" is dropped like "drop".
        main.TextBox1.Lines = {"keep a", "drop", "A", "a"}
        Answer(main.DroneButton3, Function() Forms.Form3, "a", "DroneButton4")
        Assert.Equal({"keep a", "a"}, main.TextBox1.Lines)
        Answer(main.DroneButton3, Function() Forms.Form3, "keep", "DroneButton3")
        Assert.Equal({"keep a", "a"}, main.TextBox1.Lines)
    End Sub

    <Fact>
    Public Sub RemoveEmptyLinesDropsOnlyLinesThatAreExactlyEmpty()
        Dim main As Form1 = Forms.Form1
        ' " " stays, because only lines exactly equal to "" count as empty.
        main.TextBox1.Lines = {"a", "", " ", "", "b"}
        Press(main.DroneButton7)
        Assert.Equal({"a", " ", "b"}, main.TextBox1.Lines)
    End Sub

    <Fact>
    Public Sub RemoveSpacesRemovesEverySpaceFromEachLine()
        Dim main As Form1 = Forms.Form1
        ' Only the space character is removed; the tab stays.
        main.TextBox1.Lines = {"a b  c", " d ", vbTab & "e"}
        Press(main.DroneButton10)
        Assert.Equal({"abc", "d", vbTab & "e"}, main.TextBox1.Lines)
    End Sub

    <Fact>
    Public Sub SelectAllFocusesTheLogAndSelectsAllOfIt()
        Dim main As Form1 = Forms.Form1
        ' Shown so the text box can take focus and become the ActiveControl.
        main.Show()
        main.TextBox1.Text = "one" & vbCrLf & "two"
        Press(main.DroneButton8)
        Assert.Same(main.TextBox1, main.ActiveControl)
        Assert.Equal(main.TextBox1.Text, main.TextBox1.SelectedText)
    End Sub

    <Fact>
    Public Sub PasteAndCopyMoveTheLogThroughTheClipboard()
        Dim main As Form1 = Forms.Form1
        Clipboard.SetText("pasted log")
        Press(main.DroneButton9)
        Assert.Equal("pasted log", main.TextBox1.Text)

        main.TextBox1.Text = "copied log"
        Press(main.DroneButton6)
        Assert.Equal("copied log", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub SaveWritesTheLogToTheChosenFileAndSaysSo()
        Dim main As Form1 = Forms.Form1
        main.Show()
        main.TextBox1.Text = "saved log"
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Dim answered As New List(Of Form)
        WhileIdle(Sub()
                      ' Forms are listed in opening order, so the last one is the newest dialog;
                      ' answered keeps each dialog from being handled again on later idle calls.
                      Dim dialog As Form = Application.OpenForms.Cast(Of Form)().Last()
                      If dialog Is Nothing OrElse dialog Is main OrElse answered.Contains(dialog) Then Return
                      answered.Add(dialog)
                      ' Only editable combo boxes receive the path; a dialog without one just has
                      ' its AcceptButton clicked.
                      For Each name As ComboBox In Controls(dialog).OfType(Of ComboBox)().Where(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                          name.Text = path
                      Next
                      dialog.AcceptButton.PerformClick()
                  End Sub,
                  Sub() Press(main.DroneButton11))
        ' Two dialogs are expected, and the file is expected to be written at the chosen name with
        ' ".txt" added.
        Assert.Equal(2, answered.Count)
        Assert.Equal("saved log", File.ReadAllText(path & ".txt"))
        File.Delete(path & ".txt")
    End Sub

    Private Shared Function Controls(ByVal parent As Control) As IEnumerable(Of Control)
        ' Depth-first: each control comes before its own descendants.
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Controls(c)))
    End Function

    <Fact>
    Public Sub WindowButtonsMinimizeAndClose()
        Dim main As Form1 = Forms.Form1
        main.Show()
        Press(main.DroneButton5)
        ' The window manager minimizes the window in its own time.
        Dim waited As Stopwatch = Stopwatch.StartNew()
        ' Messages are pumped for at most five seconds while waiting for the state change.
        Do While main.WindowState <> FormWindowState.Minimized AndAlso waited.ElapsedMilliseconds < 5000
            Application.DoEvents()
        Loop
        Assert.Equal(FormWindowState.Minimized, main.WindowState)
        Press(main.DroneButton4)
        Assert.True(main.IsDisposed)
    End Sub
End Class
