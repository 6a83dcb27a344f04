' The form's fields are Shared, so the tests run one at a time and none depends on another's order.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' xUnit makes a new instance for each test, so each test gets its own CWBeacon window from the
''' constructor and loses it in Dispose. The form keeps Results, AllResults and SaveIP as Shared
''' values, though, so these carry over between tests and only their ends are checked.
''' </summary>
Public Class CWBeaconTests
    Implements IDisposable

    Private ReadOnly window As CWBeacon

    Public Sub New()
        ' Invariant culture keeps expected texts such as "9.678" the same whatever the machine's
        ' locale is.
        System.Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        window = New CWBeacon()
        ' The window is shown so its controls are visible, because Button.PerformClick raises
        ' Click only on a button that can be selected.
        window.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        window.Dispose()
    End Sub

    ''' <summary>
    ''' Fills the four fields of one frame in the order the KIWI lines hold them: battery word, mode
    ''' word, message number and ROM id.
    ''' </summary>
    Private Sub TypeFrame(ByVal d1 As String, ByVal d2 As String, ByVal d3 As String, ByVal d4 As String)
        window.Data1.Text = d1
        window.Data2.Text = d2
        window.Data3.Text = d3
        window.Data4.Text = d4
    End Sub

    ''' <summary>
    ''' Takes the names of the Telemetry panel's direct children that have a green background, sorts
    ''' them ordinally and joins them with single spaces. The InlineData strings must therefore be
    ''' in ordinal order, so "FMTx" comes before "Fast" because capital M sorts before lower-case a.
    ''' </summary>
    Private Function GreenBoxes() As String
        Dim names As New List(Of String)
        For Each box As Control In window.Telemetry.Controls
            If box.BackColor = Color.Green Then names.Add(box.Name)
        Next
        names.Sort(StringComparer.Ordinal)
        Return String.Join(" ", names)
    End Function

    ''' <summary>
    ''' These are the expected readings of the frame 0A3F 0C1E 3C 7: 0C1E written as 16 bits, 3C as
    ''' decimal 60, and the ROM id 7 unchanged.
    ''' </summary>
    Private Sub AssertFirstFrameDecoded()
        Assert.Equal("9.678", window.BatteryV.Text)
        Assert.Equal("0000110000011110", window.Mode.Text)
        Assert.Equal("60", window.Message.Text)
        Assert.Equal("7", window.ROMID.Text)
    End Sub

    <Fact>
    Public Sub ProgramStartsAndItsWindowStaysOpen()
        ' Runs the built program with Mono as a separate process from the test output folder.
        Dim program As New ProcessStartInfo("mono", "QuabeNor.exe")
        program.WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory
        program.UseShellExecute = False
        Using running As Diagnostics.Process = Diagnostics.Process.Start(program)
            ' WaitForExit returns True only if the program ended within 5 s. A program still
            ' running at that point is killed so it does not outlive the test, and the test
            ' passes.
            Dim exitedEarly As Boolean = running.WaitForExit(5000)
            If Not exitedEarly Then running.Kill()
            Assert.False(exitedEarly)
        End Using
    End Sub

    <Fact>
    Public Sub DecodeButtonShowsTheFrameAndAddsAResultLine()
        TypeFrame("0A3F", "0C1E", "3C", "7")
        window.Decode1.PerformClick()

        AssertFirstFrameDecoded()
        Assert.Equal(Color.White, window.BatteryV.BackColor)
        Assert.Equal("On", window.modem2.Text)
        Dim line As String = "Battery Voltage = 9.678 Mode = 0000110000011110 Last Message Number = 60 ROMID = 7"
        ' Results is Shared and grows from test to test, so only its end is checked: a CrLf and
        ' then this frame's line.
        Assert.EndsWith(vbCrLf & line, CWBeacon.Results)
        ' AllResults is the heading joined directly to Results, with no separator between them.
        Assert.Equal("DravoTor CW Telemetry Results:" & CWBeacon.Results, CWBeacon.AllResults)
    End Sub

    <Theory>
    <InlineData("0C1E", "Beacon FMTx Fast LinearTx modem2")>
    <InlineData("0320", "Morse SHFRx TLMOff modem1 packetGen")>
    <InlineData("0401", "Rx0Audio VSLow")>
    <InlineData("0803", "Rx1Audio SlowT")>
    Public Sub ModeBitsTurnTheirBoxesGreen(ByVal mode As String, ByVal green As String)
        ' The other fields are held at zero, so the rows differ only in the mode word.
        TypeFrame("0000", mode, "00", "0")
        window.Decode()

        Assert.Equal(green, GreenBoxes())
    End Sub

    <Fact>
    Public Sub NonHexOrShortFieldsShowErrorAndTheNextDecodeReadsCleanly()
        ' Each field holds a character that is not hex, and the ROM id has two digits where the
        ' frames use one.
        TypeFrame("0A3G", "0C1Z", "3X", "12")
        window.Decode()

        Assert.Equal("Error", window.BatteryV.Text)
        Assert.Equal(Color.Red, window.BatteryV.BackColor)
        Assert.Equal("Error", window.Mode.Text)
        Assert.Equal(Color.Red, window.Mode.BackColor)
        Assert.Equal("Error", window.Message.Text)
        Assert.Equal("Error", window.ROMID.Text)

        ' Short and empty fields also give Error, and this time the decode runs through the button
        ' rather than through Decode directly.
        TypeFrame("0A3", "", "3", "")
        window.Decode1.PerformClick()

        Assert.Equal("Error", window.BatteryV.Text)
        Assert.Equal("Error", window.Mode.Text)
        Assert.Equal("Error", window.Message.Text)

        ' A valid frame right after the errors must decode in full and turn Mode back to white, so
        ' no error state carries over into the next decode.
        TypeFrame("0A3F", "0C1E", "3C", "7")
        window.Decode()

        AssertFirstFrameDecoded()
        Assert.Equal(Color.White, window.Mode.BackColor)
    End Sub

    <Fact>
    Public Sub FrameTypedIntoFileInputIsDecoded()
        ' The Data fields are empty in this new window, so the expected values can only come from
        ' the KIWI line in Input, which is written in lower-case hex.
        window.Input.Text = "KIWI 0a3f 0c1e 3c 7"
        window.Decode1.PerformClick()

        AssertFirstFrameDecoded()
    End Sub

    <Fact>
    Public Sub KiwiDecodesTheHeadFrameAndStepTheNextUpToTheLast()
        ' File > Open puts the file's text in the box and calls Kiwi.
        window.Input.Text = "KIWI 0A3F 0C1E 3C 7" & vbCrLf & "73 KIWI 1234 0001 01 2" & vbCrLf & "KIWI 0000 0000 00 0"
        ' The second line has a number ahead of KIWI, and the test expects the four fields after
        ' KIWI to be the ones taken.
        window.Kiwi()

        Assert.Equal("0A3F", window.Data1.Text)
        AssertFirstFrameDecoded()

        ' Each FrameStep click moves to the next line and decodes it; the battery word 1234 reads
        ' as 17.19.
        window.FrameStep.PerformClick()

        Assert.Equal("1234", window.Data1.Text)
        Assert.Equal("0001", window.Data2.Text)
        Assert.Equal("01", window.Data3.Text)
        Assert.Equal("2", window.Data4.Text)
        Assert.Equal("17.19", window.BatteryV.Text)

        ' The third click reaches the last line.
        window.FrameStep.PerformClick()

        Assert.Equal("0000", window.Data1.Text)
        Assert.Equal("00", window.Data3.Text)
        Assert.Equal("0", window.Data4.Text)
    End Sub

    <Fact>
    Public Sub PasteSplitsTheClipboardFrameAndDecodesIt()
        Clipboard.SetText("KIWI 0A3F 0C1E 3C 7")
        window.PasteToolStripMenuItem1.PerformClick()

        Assert.Equal("0C1E", window.Data2.Text)
        Assert.Equal("3C", window.Data3.Text)
        AssertFirstFrameDecoded()

        ' Text shorter than a frame fills the fields it reaches; the rest show "Error".
        window.Input.Text = ""
        ' Input was emptied just above, so this paste starts without the earlier frame's text.
        Clipboard.SetText("KIWI 1234")
        window.PasteToolStripMenuItem1.PerformClick()

        Assert.Equal("1234", window.Data1.Text)
        Assert.Equal("17.19", window.BatteryV.Text)
        Assert.Equal("Error", window.Mode.Text)
    End Sub

    <Fact>
    Public Sub SaveInputAddsTheFrameLineToTheSavedList()
        TypeFrame("0A3F", "0C1E", "3C", "7")
        ' Each SaveInput click appends the current fields as one KIWI line ending in CrLf.
        window.SaveInput.PerformClick()
        TypeFrame("1234", "0001", "01", "2")
        window.SaveInput.PerformClick()

        ' Save Input to File writes SaveIP.
        Assert.EndsWith("KIWI 0A3F 0C1E 3C 7" & vbCrLf & "KIWI 1234 0001 01 2" & vbCrLf, CWBeacon.SaveIP)
        ' SaveIP keeps lines from earlier tests, so only its end is fixed, but Input must show the
        ' whole list.
        Assert.Equal(CWBeacon.SaveIP, window.Input.Text)
    End Sub

    <Fact>
    Public Sub PrintDocumentPrintsTheResultsOnOnePage()
        TypeFrame("0A3F", "0C1E", "3C", "7")
        window.Decode()
        ' PreviewPrintController keeps the pages in memory instead of sending them to a printer,
        ' so the page count can be read back.
        Dim preview As New PreviewPrintController()
        window.PrintDocument1.PrintController = preview
        window.PrintDocument1.Print()

        Assert.Single(preview.GetPreviewPageInfo())
    End Sub

    <Fact>
    Public Sub ExitButtonAndMenuCloseTheWindow()
        ' Closing a shown modeless form disposes it, which IsDisposed confirms.
        window.Button2.PerformClick()
        Assert.True(window.IsDisposed)

        ' The first window is already disposed, so the menu item is tried on a second window.
        Dim other As New CWBeacon()
        other.Show()
        other.ExitToolStripMenuItem.PerformClick()
        Assert.True(other.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutBoxShowsTheAssemblysNameAndVersionAndClosesOnOK()
        Dim box As New AboutBox1()
        box.Show()
        ' The product label must equal the assembly's simple name, and the version label must
        ' carry the full version.
        Dim assembly As Reflection.AssemblyName = GetType(AboutBox1).Assembly.GetName()

        Assert.Equal(assembly.Name, box.LabelProductName.Text)
        Assert.Equal("Version " & assembly.Version.ToString(), box.LabelVersion.Text)
        box.OKButton.PerformClick()
        Assert.True(box.IsDisposed)
    End Sub

    <Fact>
    Public Sub HelpHandsTheShippedPageToTheOpener()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim record As String = Path.Combine(folder, "opened")
        Dim opener As String = Path.Combine(folder, "xdg-open")
        ' The script writes its first argument to the record file with no newline, so the later
        ' Equal compares exactly the name it was given.
        File.WriteAllText(opener, "#!/bin/sh" & vbLf & "printf '%s' ""$1"" > """ & record & """" & vbLf)
        Diagnostics.Process.Start("chmod", "+x " & opener).WaitForExit()
        Dim path0 As String = Environment.GetEnvironmentVariable("PATH")
        Dim directory0 As String = Directory.GetCurrentDirectory()
        Try
            ' Putting the folder first on PATH, with ":" as the separator, makes this script the
            ' xdg-open that is found.
            Environment.SetEnvironmentVariable("PATH", folder & ":" & path0)
            ' The help page ships in the base directory and is passed as a relative name, so the
            ' base directory must be the current directory.
            Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
            window.HelpToolStripMenuItem.PerformClick()
            ' The opener runs as another process, so the record is polled up to 50 times at 100 ms
            ' each, 5 s in all; if it never appears, ReadAllText fails the test.
            For wait As Integer = 1 To 50
                If File.Exists(record) Then Exit For
                Threading.Thread.Sleep(100)
            Next

            Dim page As String = File.ReadAllText(record)
            Assert.Equal("DravoTor-CW2.htm", page)
            ' The page must exist relative to the current directory and describe the KIWI frame
            ' layout.
            Assert.Contains("KIWI hhhh hhhh hh h", File.ReadAllText(page))
        Finally
            ' PATH and the current directory are restored and the temp folder is removed even when
            ' an assertion fails, since later tests run in the same process.
            Environment.SetEnvironmentVariable("PATH", path0)
            Directory.SetCurrentDirectory(directory0)
            Directory.Delete(folder, True)
        End Try
    End Sub

End Class
