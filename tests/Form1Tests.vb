' Drives the real Form1 as the program joins it: its buttons, menu items and PictureBox1's mouse
' events. Reflection reaches what is Private; a timer answers the modal boxes, so none hangs.
Public Class Form1Tests

    Const CAPTION As String = " - パターンエディタ GARTATIX WORKSHOP"

    Shared Sub New()
        ' Runs once; every relative path the tests and Form1 use, such as patterneditor.ini and
        ' the .ptn files, then falls in a new empty temporary folder.
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "synovo-tests-" & Guid.NewGuid().ToString("N"))).FullName
    End Sub

    ' A shown Form1 whose Load read patterneditor.ini holding these lines, or found none.
    Private Shared Function NewForm1(ByVal ParamArray ini() As String) As synovo.Form1
        ' Deleting first keeps an ini written by an earlier test or a closed Form1 out of this
        ' one; File.Delete ignores an absent file.
        IO.File.Delete("patterneditor.ini")
        If ini.Length > 0 Then IO.File.WriteAllLines("patterneditor.ini", ini)
        Dim f As New synovo.Form1()
        f.Show()
        Return f
    End Function

    Private Shared Function Field(ByVal target As Object, ByVal name As String) As Object
        ' GetField sees only fields declared on the runtime type; a wrong name yields Nothing and
        ' then a NullReferenceException.
        Return target.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(target)
    End Function

    Private Shared Function Run(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Function

    ' Raises PictureBox1's MouseDown or MouseMove at pixel (x, y), as a real pointer would.
    Private Shared Sub Mouse(ByVal f As synovo.Form1, ByVal kind As String, ByVal button As MouseButtons, ByVal x As Integer, ByVal y As Integer)
        ' OnMouseDown and OnMouseMove are protected members of Control; calling one raises the
        ' event, so Form1's own handlers run.
        Run(f.PictureBox1, "OnMouse" & kind, New MouseEventArgs(button, 1, x, y, 0))
    End Sub

    ' Presses the left button over cell (x, y), 16 pixels a cell.
    Private Shared Sub Draw(ByVal f As synovo.Form1, ByVal x As Integer, ByVal y As Integer)
        ' Cell (3, 2) becomes pixel (56, 40), the cell's centre.
        Mouse(f, "Down", MouseButtons.Left, x * 16 + 8, y * 16 + 8)
    End Sub

    ' The lit cells, column by column, as "x,y x,y".
    Private Shared Function Lit(ByVal f As synovo.Form1) As String
        ' Reads the data rather than the drawn picture; the x-outer loop makes 4,3 come before
        ' 47,0.
        Dim p As synovo.PatternData = Field(f, "m_PatternData")
        Dim cells As New List(Of String)
        For x = 0 To p.getWidth - 1
            For y = 0 To p.getHeight - 1
                If p.getPattern(x, y) = 1 Then cells.Add(x & "," & y)
            Next
        Next
        Return String.Join(" ", cells)
    End Function

    ' Once a form of that class opens, hands it to answer.
    Private Shared Sub Answer(ByVal formClass As String, ByVal answerBox As Action(Of Object))
        ' A modal box blocks the call that opens it, so the answer is set up first; the timer
        ' still ticks inside the box's message loop and stops at its first match, so each call
        ' answers one box.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(o) o.GetType().Name = formClass And o.Visible)
                               If box Is Nothing Then Exit Sub
                               t.Stop()
                               answerBox(box)
                           End Sub
        t.Start()
    End Sub

    ' Answers the next message box with that button; its message goes into messages.
    Private Shared Sub AnswerMessage(ByVal button As String, ByVal messages As List(Of String))
        Answer("MessageBoxForm", Sub(box)
                                     ' The button is found by its caption; First throws if no
                                     ' button reads as asked.
                                     messages.Add(Field(box, "msgbox_text"))
                                     CType(box, Form).Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
                                 End Sub)
    End Sub

    <Fact>
    Public Sub DrawingLightsAndClearsCellsAndIgnoresTheOutside()
        Dim f = NewForm1()
        Draw(f, 3, 2)
        Assert.Equal("3,2", Lit(f))
        ' Pixel (49, 47) still lies in cell (3, 2), as 49 \ 16 = 3 and 47 \ 16 = 2, and a right
        ' press clears it.
        Mouse(f, "Down", MouseButtons.Right, 3 * 16 + 1, 2 * 16 + 15)
        Assert.Equal("", Lit(f))

        ' The left drag lights each cell it passes: (24, 20) is cell (1, 1), (40, 20) is (2, 1);
        ' the buttonless move to (2, 2) draws nothing.
        Mouse(f, "Down", MouseButtons.Left, 8, 8)
        Mouse(f, "Move", MouseButtons.Left, 24, 20)
        Mouse(f, "Move", MouseButtons.Left, 40, 20)
        Mouse(f, "Move", MouseButtons.None, 40, 40)
        Assert.Equal("0,0 1,1 2,1", Lit(f))

        ' Points off every side of the 48 x 8 grid, with either button, leave the cells as they
        ' were.
        Mouse(f, "Move", MouseButtons.Left, -5, 20)
        Mouse(f, "Move", MouseButtons.Left, 48 * 16 + 3, 8 * 16 + 40)
        Mouse(f, "Move", MouseButtons.Right, 40, -1)
        Assert.Equal("0,0 1,1 2,1", Lit(f))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ClearButtonAndMenuClearTheGrid()
        Dim f = NewForm1()
        Draw(f, 0, 0)
        Draw(f, 47, 7)
        f.Button2.PerformClick()
        Assert.Equal("", Lit(f))
        Draw(f, 5, 5)
        f.ClearToolStripMenuItem.PerformClick()
        Assert.Equal("", Lit(f))

        ' Canvus.clear alone also wipes the cell off the screen.
        Draw(f, 5, 5)
        CType(Field(f, "m_Canvus"), synovo.Canvus).clear()
        ' Cell (5, 5)'s centre is black after Canvus.clear, so dark cells draw black.
        Assert.Equal(Color.Black.ToArgb(), CType(f.PictureBox1.Image, Bitmap).GetPixel(5 * 16 + 8, 5 * 16 + 8).ToArgb())
        f.Dispose()
    End Sub

    <Fact>
    Public Sub ScrollingMovesOneCellAndWrapsAround()
        Dim f = NewForm1()
        Draw(f, 0, 0)
        Draw(f, 5, 3)
        ' Button4 moves each lit cell one column left, wrapping column 0 to 47: (0, 0) to (47, 0),
        ' (5, 3) to (4, 3); Button5 moves right, Button3 up with row 0 wrapping to 7, Button6
        ' down.
        f.Button4.PerformClick()
        Assert.Equal("4,3 47,0", Lit(f))
        f.Button5.PerformClick()
        Assert.Equal("0,0 5,3", Lit(f))
        f.Button3.PerformClick()
        Assert.Equal("0,7 5,2", Lit(f))
        f.Button6.PerformClick()
        Assert.Equal("0,0 5,3", Lit(f))

        f.ScrollRightToolStripMenuItem.PerformClick()
        f.ScrollDownToolStripMenuItem.PerformClick()
        Assert.Equal("1,1 6,4", Lit(f))
        ' 48 moves left and 8 up each go once round the 48 x 8 grid, so every cell comes back
        ' unchanged.
        For i = 1 To 48
            f.ScrollLeftToolStripMenuItem.PerformClick()
        Next
        For i = 1 To 8
            f.ScrollUpToolStripMenuItem.PerformClick()
        Next
        Assert.Equal("1,1 6,4", Lit(f))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub UndoTakesBackTheLastStrokeAndASecondUndoBringsItBack()
        Dim f = NewForm1()
        Draw(f, 2, 2)
        Draw(f, 10, 5)
        ' Pixel (176, 80) is cell (11, 5), so one stroke lights (10, 5) and (11, 5).
        Mouse(f, "Move", MouseButtons.Left, 11 * 16, 5 * 16)
        ' Cancelling the open dialog leaves the undo step as it was.
        Answer("DialogForm", Sub(box) CType(box, Form).CancelButton.PerformClick())
        f.OpenToolStripMenuItem.PerformClick()
        f.UndoToolStripMenuItem.PerformClick()
        Assert.Equal("2,2", Lit(f))
        ' The first undo dropped both cells of the last stroke and kept (2, 2); the second
        ' restores that stroke rather than going further back.
        f.UndoToolStripMenuItem.PerformClick()
        Assert.Equal("2,2 10,5 11,5", Lit(f))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub NewClearsTheGridAndTheFileName()
        Dim f = NewForm1()
        Draw(f, 4, 4)
        ' The private saveFile gives the form a file name, so the check can show New resets the
        ' caption to the new-file title.
        Run(f, "saveFile", IO.Path.GetFullPath("new.ptn"))
        f.NewToolStripMenuItem.PerformClick()
        Assert.Equal("", Lit(f))
        Assert.Equal("新規ファイル" & CAPTION, f.Text)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub SavedPatternOpensAgainAndAnotherHeaderIsRefused()
        Dim path = IO.Path.GetFullPath("saved.ptn")
        Dim f = NewForm1()
        Draw(f, 1, 0)
        Run(f, "saveFile", path)
        Draw(f, 0, 7)
        f.SaveToolStripMenuItem.PerformClick()
        Dim lines = IO.File.ReadAllLines(path)
        Assert.Equal("gartatix.edu bravolor campus workshop2008.3 v1", lines(0))
        ' The body is 384 = 48 x 8 digits, column by column, so cell (x, y) is digit x * 8 + y:
        ' (0, 7) is digit 7, (1, 0) digit 8; "111" below is thus (0, 0) to (0, 2).
        Assert.Equal(New String("0"c, 7) & "11" & New String("0"c, 375), lines(1))
        Assert.Equal(path & CAPTION, f.Text)
        f.Dispose()

        Dim g = NewForm1()
        Run(g, "loadFile", path)
        Assert.Equal("0,7 1,0", Lit(g))
        Assert.Equal(path & CAPTION, g.Text)

        ' A file that ends early opens with its missing cells dark, and with no message.
        Dim shortPath = IO.Path.GetFullPath("short.ptn")
        IO.File.WriteAllText(shortPath, "gartatix.edu bravolor campus workshop2008.3 v1" & vbCrLf & "111")
        Dim messages As New List(Of String)
        AnswerMessage("OK", messages)
        Run(g, "loadFile", shortPath)
        Assert.Equal("0,0 0,1 0,2", Lit(g))

        ' The answer set above takes this file's box.
        IO.File.WriteAllLines("other.ptn", {"gartatix.edu bravolor campus workshop2008.3 v2", New String("1"c, 384)})
        Run(g, "loadFile", IO.Path.GetFullPath("other.ptn"))
        ' Only the other header's refusal came, so the short file raised no box; grid and caption
        ' keep the short file's.
        Assert.Equal({"このファイルはKCG WORKSHOPパターンファイルではありません。"}, messages)
        Assert.Equal("0,0 0,1 0,2", Lit(g))
        Assert.Equal(shortPath & CAPTION, g.Text)
        g.Dispose()
    End Sub

    <Fact>
    Public Sub PortDialogSetsThePortThatClosingSavesForTheNextStart()
        Dim f = NewForm1()
        Dim port As IO.Ports.SerialPort = Field(f, "m_ComPort")
        Dim messages As New List(Of String)
        Answer("frmComOption", Sub(o)
                                   Dim d As synovo.frmComOption = o
                                   Assert.Equal("COM1", d.ComboBox1.Text)
                                   d.ComboBox1.Text = ""
                                   ' Set up before OK, as the empty-name box opens inside that
                                   ' click.
                                   AnswerMessage("OK", messages)
                                   d.OK_Button.PerformClick()
                                   d.ComboBox1.Text = "/dev/ttyCancelled"
                                   d.Cancel_Button.PerformClick()
                               End Sub)
        f.OptionToolStripMenuItem.PerformClick()
        ' One box, from the empty name; neither that OK nor the cancelled name changed the port,
        ' which with no ini reads COM1.
        Assert.Equal(1, messages.Count)
        Assert.Equal("COM1", port.PortName)

        Answer("frmComOption", Sub(o)
                                   Dim d As synovo.frmComOption = o
                                   Assert.Equal("COM1", d.ComboBox1.Text)
                                   d.ComboBox1.Text = "/dev/ttyBoard"
                                   d.OK_Button.PerformClick()
                               End Sub)
        f.OptionToolStripMenuItem.PerformClick()
        Assert.Equal("/dev/ttyBoard", port.PortName)

        ' Closing asks first: Cancel keeps the form and writes no ini, OK closes it and saves the
        ' port.
        AnswerMessage("Cancel", messages)
        f.Close()
        Assert.False(f.IsDisposed)
        Assert.False(IO.File.Exists("patterneditor.ini"))
        AnswerMessage("OK", messages)
        f.Close()
        Assert.True(f.IsDisposed)

        ' Built without NewForm1, which would delete the ini just written.
        Dim g As New synovo.Form1()
        g.Show()
        Assert.Equal("/dev/ttyBoard", CType(Field(g, "m_ComPort"), IO.Ports.SerialPort).PortName)
        g.Dispose()
    End Sub

    <Fact>
    Public Sub AboutShowsTheNameAndVersion()
        Dim f = NewForm1()
        Dim shown As String = Nothing
        Answer("frmAbout", Sub(o)
                               Dim d As synovo.frmAbout = o
                               shown = d.LabelProductName.Text & " " & d.LabelVersion.Text
                               d.OKButton.PerformClick()
                           End Sub)
        f.AboutToolStripMenuItem.PerformClick()
        Assert.Equal("パターンエディタ GARTATIX WORKSHOP バージョン " & GetType(synovo.Form1).Assembly.GetName().Version.ToString(), shown)
        f.Dispose()
    End Sub

    <Fact>
    Public Sub DownloadSendsOneByteAColumnOverTheLine()
        ' socat makes the line: the program's end at tty, what it sends goes into the file received.
        Dim tty = IO.Path.GetFullPath("tty")
        Dim received = IO.Path.GetFullPath("received")
        Dim line = Function()
                       IO.File.Delete(tty)
                       IO.File.Delete(received)
                       ' socat -u copies one way, from a raw, echo-off pseudo-terminal linked at
                       ' tty into received; each call deletes both first, so received holds only
                       ' the latest transfer.
                       Dim started = Process.Start("socat", "-u PTY,link=" & tty & ",raw,echo=0 OPEN:" & received & ",creat")
                       While Not IO.File.Exists(tty) And Not started.WaitForExit(20)
                       End While
                       Return started
                   End Function
        Dim messages As New List(Of String)
        ' Form1 takes tty as its port from this ini, as the failure message quoting tty later
        ' shows.
        Dim f = NewForm1("header", "[PORT_NAME]", tty)
        Draw(f, 0, 0)
        Draw(f, 0, 7)
        Draw(f, 1, 7)
        Draw(f, 2, 4)
        Draw(f, 2, 6)
        Draw(f, 47, 0)

        ' The line goes dead a second into the first transfer; the next one, on a new line, goes through.
        Dim dropped = line()
        Dim unplug As New Threading.Thread(Sub()
                                               Threading.Thread.Sleep(1000)
                                               dropped.Kill()
                                           End Sub)
        unplug.Start()
        AnswerMessage("OK", messages)
        f.Button1.PerformClick()
        ' The click returns once its box is answered; joining and waiting ensure the first socat
        ' is gone before the next links tty again.
        unplug.Join()
        dropped.WaitForExit()

        Dim socat = line()
        Try
            AnswerMessage("OK", messages)
            f.Button1.PerformClick()
            ' socat holds the line open after the port closes: give it the last byte, then stop it.
            Threading.Thread.Sleep(300)
        Finally
            socat.Kill()
            socat.WaitForExit()
        End Try
        ' The first transfer reports it could not start communication on tty, the second that the
        ' transfer finished.
        Assert.Equal(2, messages.Count)
        Assert.StartsWith("通信ポート「" & tty & "」で通信を開始できませんでした。", messages(0))
        Assert.Equal("転送終了しました。", messages(1))

        ' One byte a column, row 0 as bit 128 down to row 7 as 1: column 0 has rows 0 and 7, 128 +
        ' 1 = 129; column 2 rows 4 and 6, 8 + 2 = 10.
        Dim expected(47) As Byte
        expected(0) = 129
        expected(1) = 1
        expected(2) = 10
        expected(47) = 128
        Assert.Equal(expected, IO.File.ReadAllBytes(received))
        f.Dispose()
    End Sub

    <Fact>
    Public Sub DownloadToAPortThatCannotOpenSaysSoAndSendsNothing()
        Dim f = NewForm1()
        Dim messages As New List(Of String)
        AnswerMessage("OK", messages)
        ' With no ini the port is COM1, which the test expects not to open; download then shows a
        ' box and returns False.
        Assert.False(Run(f, "download"))
        AnswerMessage("OK", messages)
        f.DownloadToolStripMenuItem.PerformClick()
        Assert.Equal(2, messages.Count)
        Assert.All(messages, Sub(m) Assert.StartsWith("通信ポート「COM1」で通信を開始できませんでした。", m))
        Assert.True(f.Button1.Enabled)
        f.Dispose()
    End Sub

End Class
