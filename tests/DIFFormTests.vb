' The form and the stand-in board are shared state: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives DIFForm as Sub Main joins it, against stand-in boards whose files live in a folder of
''' each test's own; what reached a board is read from the stand-in's printed lines.
''' </summary>
Public Class DIFFormTests
    Implements IDisposable

    Private Const Failure As String = "DLL関数の実行に失敗しました。デバイスをクローズします。"
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly Previous As String = Environment.CurrentDirectory
    Private ReadOnly Sent As New StringWriter
    Private ReadOnly Original As TextWriter = Console.Out
    Private Panel As DIFForm
    ' Closes each message box as it shows, so that none waits for a click, and keeps its texts.
    Private ReadOnly Closer As New Windows.Forms.Timer With {.Interval = 50}
    Private ReadOnly Boxes As New List(Of String)

    Public Sub New()
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        Console.SetOut(Sent)
        AddHandler Closer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.Visible AndAlso Not TypeOf f Is DIFForm).ToList()
                    Boxes.AddRange(From field In box.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                   Where field.FieldType Is GetType(String) Select CStr(field.GetValue(box)))
                    box.Close()
                Next
            End Sub
        Closer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Closer.Dispose()
        If Panel IsNot Nothing Then Panel.Dispose()
        Console.SetOut(Original)
        Environment.CurrentDirectory = Previous
        Directory.Delete(Folder, True)
    End Sub

    ' Plugs in board id with the given input lines, opens it and shows a form for it as Sub Main does.
    Private Function Start(ByVal id As Short, ByVal inputs As String) As DIFForm
        File.WriteAllText("tusbdif" & id & ".txt", inputs)
        Assert.Equal(0S, Tusbdif_Device_Open(id))
        Panel = New DIFForm
        Panel.DevId = id
        Panel.Enaopen = True
        Panel.Show()
        Application.DoEvents()
        Return Panel
    End Function

    ' Lets the panel's timer tick for a while.
    Private Sub Wait(ByVal milliseconds As Integer)
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Private Function Lines() As String()
        Return Sent.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    Private Function LastLine() As String
        Return Lines().LastOrDefault()
    End Function

    <Fact>
    Public Sub StartShowsTheIdInHexHidesTheOutputButtonsSendsBothDirectionsAndPolls()
        File.WriteAllText("tusbdif10.txt", "")
        Dim title As String = Nothing, anyButtonShown As Boolean = True, polling As Boolean
        Using watcher As New Windows.Forms.Timer With {.Interval = 50}
            AddHandler watcher.Tick,
                Sub()
                    ' Waits for the panel alone, so that Load and its message boxes are over.
                    Dim shown As DIFForm = Application.OpenForms.OfType(Of DIFForm)().FirstOrDefault()
                    If shown Is Nothing OrElse Not shown.Visible OrElse Application.OpenForms.Count > 1 Then Return
                    watcher.Stop()
                    title = shown.Text
                    anyButtonShown = shown.Controls.OfType(Of GroupBox)().SelectMany(Function(g) g.Controls.OfType(Of Button)()).Any(Function(b) b.Visible)
                    polling = shown.Timer1.Enabled
                    ' INPUT reaches the board only once Sub Main has set Enaopen.
                    shown.OUTRB0.PerformClick()
                    shown.INRB0.PerformClick()
                    shown.Close()
                End Sub
            watcher.Start()
            Startup.Main({"10"})
        End Using
        Assert.Equal("TUSB-16DIF ID=A", title)
        Assert.False(anyButtonShown)
        Assert.True(polling)
        Assert.Equal({"TUSBDIF 10 Device_Open", "TUSBDIF 10 Low_Dir 00", "TUSBDIF 10 High_Dir 00", "TUSBDIF 10 Low_Dir 00", "TUSBDIF 10 Low_Dir 01",
                      "TUSBDIF 10 Low_Dir 01", "TUSBDIF 10 Low_Dir 00", "TUSBDIF 10 Device_Close"}, Lines())
    End Sub

    <Fact>
    Public Sub StartWithABoardThatIsNotPluggedInSaysSoAndShowsNoPanel()
        Startup.Main({"2"})
        Assert.Contains("デバイスをオープンできませんでした。", Boxes)
        Assert.Empty(Lines())
    End Sub

    <Fact>
    Public Sub ConstructingTheFormSendsNothingToTheBoard()
        File.WriteAllText("tusbdif0.txt", "")
        Assert.Equal(0S, Tusbdif_Device_Open(0))
        Sent.GetStringBuilder().Clear()
        Panel = New DIFForm
        Assert.Empty(Lines())
        Assert.Empty(Boxes)
    End Sub

    <Fact>
    Public Sub TheBoxesShowTheInputLinesAfterATimerTick()
        Dim form = Start(1, "A5C3")
        Wait(600)
        Dim boxes = Enumerable.Range(0, 16).Select(Function(n) form.Controls.Find("INBOX" & n, True)(0).Text)
        Assert.Equal("1100001110100101", String.Concat(boxes))
    End Sub

    <Fact>
    Public Sub OutputShowsTheButtonsWithZeroMarkedAndSetsTheDirectionBitInTheWholeByte()
        Dim form = Start(1, "")
        form.OUTRB0.PerformClick()
        form.OUTRB3.PerformClick()
        Assert.Equal("TUSBDIF 1 Low_Dir 09", LastLine())
        Assert.True(form.OUTH3.Visible And form.OUTL3.Visible)
        Assert.False(form.INBOX3.Visible)
        Assert.Equal(Color.Red, form.OUTL3.BackColor)
        Assert.Equal(Color.LightGray, form.OUTH3.BackColor)
        form.OUTRB10.PerformClick()
        Assert.Equal("TUSBDIF 1 High_Dir 04", LastLine())
    End Sub

    <Fact>
    Public Sub InputHidesTheButtonsShowsTheBoxAndClearsOnlyItsDirectionBit()
        Dim form = Start(1, "")
        form.OUTRB0.PerformClick()
        form.OUTRB3.PerformClick()
        form.INRB3.PerformClick()
        Assert.Equal("TUSBDIF 1 Low_Dir 01", LastLine())
        Assert.False(form.OUTH3.Visible Or form.OUTL3.Visible)
        Assert.True(form.INBOX3.Visible)
    End Sub

    <Fact>
    Public Sub OneAndZeroMarkThePressedButtonAndSendTheWholeOutputByte()
        Dim form = Start(1, "")
        form.OUTRB0.PerformClick()
        form.OUTRB3.PerformClick()
        Dim before = Lines().Length
        form.OUTH3.PerformClick()
        Assert.Equal(Color.Red, form.OUTH3.BackColor)
        Assert.Equal(Color.LightGray, form.OUTL3.BackColor)
        form.OUTH0.PerformClick()
        form.OUTL3.PerformClick()
        Assert.Equal(Color.LightGray, form.OUTH3.BackColor)
        Assert.Equal(Color.Red, form.OUTL3.BackColor)
        Assert.Equal({"TUSBDIF 1 LowByte_Write 08", "TUSBDIF 1 LowByte_Write 09", "TUSBDIF 1 LowByte_Write 01"}, Lines().Skip(before))
    End Sub

    <Fact>
    Public Sub AFailedCallShowsTheFailureMessageAndClosesTheBoard()
        Dim form = Start(1, "")
        form.OUTRB0.PerformClick()
        File.Delete("tusbdif1.txt")
        form.OUTH0.PerformClick()
        Assert.Contains(Failure, Boxes)
        ' The next read of the closed board fails once more and stops the timer: no more messages.
        Wait(1000)
        Dim shown = Boxes.Count
        Wait(1000)
        Assert.Equal(shown, Boxes.Count)
        Assert.False(form.Timer1.Enabled)
        File.WriteAllText("tusbdif1.txt", "")
        Assert.NotEqual(0S, Tusbdif_Word_Read(1, 0))
    End Sub

    ' Each channel goes OUTPUT, 1, 0 and INPUT with every other bit 0, then 0, 1, INPUT and OUTPUT
    ' with every other bit 1, so a wrong mask or half in any of the 64 handlers shows in a byte sent.
    <Fact>
    Public Sub EveryChannelSendsOnlyItsOwnBitThroughItsOwnHalf()
        Dim form = Start(1, "")
        Dim press = Sub(name As String) CallByName(form.Controls.Find(name, True)(0), "PerformClick", CallType.Method)
        Dim expect = Sub(n As Integer, kind As String, word As Integer)
                         Dim half = If(n < 8, "Low", "High")
                         Dim value = If(n < 8, word And &HFF, word >> 8)
                         Assert.Equal(String.Format("TUSBDIF 1 {0}{1} {2:X2}", half, kind, value), LastLine())
                     End Sub
        For n = 0 To 15
            press("OUTRB" & n) : expect(n, "_Dir", 1 << n)
            press("OUTH" & n) : expect(n, "Byte_Write", 1 << n)
            press("OUTL" & n) : expect(n, "Byte_Write", 0)
            press("INRB" & n) : expect(n, "_Dir", 0)
        Next
        For n = 0 To 15
            press("OUTRB" & n) : press("OUTH" & n)
        Next
        For n = 0 To 15
            press("OUTL" & n) : expect(n, "Byte_Write", &HFFFF Xor (1 << n))
            press("OUTH" & n) : expect(n, "Byte_Write", &HFFFF)
            press("INRB" & n) : expect(n, "_Dir", &HFFFF Xor (1 << n))
            press("OUTRB" & n) : expect(n, "_Dir", &HFFFF)
        Next
    End Sub
End Class
