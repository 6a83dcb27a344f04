' Decodes telemetry frames of the form "KIWI hhhh hhhh hh h" into form fields: a battery voltage
' from the first hex field, on/off indicators from the bits of the second, and decimal numbers
' from the two-digit and one-digit fields. Text arrives by typing, pasting or opening a file. Kiwi
' finds a "KIWI" head, cuts the fields at fixed offsets into the shared HexInput strings, and
' Decode turns them into display. Decode hands digits to Convert or BinConvert through the shared
' H1–H4 strings and reads back D, bin and the DataError/DataBin flags, clearing each flag after
' its check. Each decoded frame adds a line to a results log that can be saved or printed.
Option Explicit On

Public Class CWBeacon

    ''' <summary>
    ''' Shared, so one copy lives for the whole process and outlasts closing and reopening the form.
    ''' H1 to H4 carry one hex digit each into Convert and BinConvert, H1 the lowest and H4 the
    ''' highest; HexInput1 to HexInput4 hold the four frame fields; bin1 to bin4 are the 4-bit
    ''' pieces joined into bin; SaveIP gathers the frame lines added by SaveInput.
    ''' </summary>
    Public Shared H4, H3, H2, H1, TLMInput, TLM0Input, HexInput1, HexInput2, HexInput3, HexInput4, bin, bin1, bin2, bin3, bin4, SaveIP As String
    ''' <summary>
    ''' DataError and DataBin are the failure flags of Convert and BinConvert; they are set to
    ''' "Error" there and cleared only by Decode after it reads them.
    ''' </summary>
    Public Shared Results, NewResults, AllResults, DataError, DataBin As String
    ''' <summary>
    ''' Value of Convert's last successful call; a failed call leaves the previous value in place.
    ''' </summary>
    Public Shared D As Integer

    ''' <summary>
    ''' Each Data box feeds its HexInput field, so hand edits are what the Decode button reads;
    ''' Kiwi's and the paste handler's writes to the boxes also pass through here.
    ''' </summary>
    Private Sub Data1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Data1.TextChanged
        HexInput1 = Data1.Text

    End Sub
    ''' <summary>
    ''' Reads H4 H3 H2 H1 as one hex number, most significant first, into D. Each digit matches 0–15
    ''' in either letter case and is scaled by its place (1, 16, 256, 4096): H4="1", H3="A", H2="2",
    ''' H1="F" gives 4096 + 2560 + 32 + 15 = 6703. A digit that is empty, longer than one character
    ''' or not hex jumps to ErrorHandler, which sets DataError and leaves D unchanged. Callers
    ''' needing fewer digits set the high ones to "0".
    ''' </summary>
    Public Sub Convert()

        Dim num1 As Integer
        Select Case H1
            Case Is = "0"
                num1 = 0
            Case Is = "1"
                num1 = 1
            Case Is = "2"
                num1 = 2
            Case Is = "3"
                num1 = 3
            Case Is = "4"
                num1 = 4
            Case Is = "5"
                num1 = 5
            Case Is = "6"
                num1 = 6
            Case Is = "7"
                num1 = 7
            Case Is = "8"
                num1 = 8
            Case Is = "9"
                num1 = 9
            Case Is = "A"
                num1 = 10
            Case Is = "a"
                num1 = 10
            Case Is = "B"
                num1 = 11
            Case Is = "b"
                num1 = 11
            Case Is = "C"
                num1 = 12
            Case Is = "c"
                num1 = 12
            Case Is = "D"
                num1 = 13
            Case Is = "d"
                num1 = 13
            Case Is = "E"
                num1 = 14
            Case Is = "e"
                num1 = 14
            Case Is = "F"
                num1 = 15
            Case Is = "f"
                num1 = 15
            Case Else
                GoTo ErrorHandler
        End Select

        Dim num2 As Integer
        Select Case H2
            Case Is = "0"
                num2 = 0
            Case Is = "1"
                num2 = 1
            Case Is = "2"
                num2 = 2
            Case Is = "3"
                num2 = 3
            Case Is = "4"
                num2 = 4
            Case Is = "5"
                num2 = 5
            Case Is = "6"
                num2 = 6
            Case Is = "7"
                num2 = 7
            Case Is = "8"
                num2 = 8
            Case Is = "9"
                num2 = 9
            Case Is = "A"
                num2 = 10
            Case Is = "a"
                num2 = 10
            Case Is = "B"
                num2 = 11
            Case Is = "b"
                num2 = 11
            Case Is = "C"
                num2 = 12
            Case Is = "c"
                num2 = 12
            Case Is = "D"
                num2 = 13
            Case Is = "d"
                num2 = 13
            Case Is = "E"
                num2 = 14
            Case Is = "e"
                num2 = 14
            Case Is = "F"
                num2 = 15
            Case Is = "f"
                num2 = 15
            Case Else
                GoTo ErrorHandler
        End Select

        ' Weights are applied after each match, so the largest result is FFFF = 65535.
        num2 = num2 * 16
        Dim num3 As Integer
        Select Case H3
            Case Is = "0"
                num3 = 0
            Case Is = "1"
                num3 = 1
            Case Is = "2"
                num3 = 2
            Case Is = "3"
                num3 = 3
            Case Is = "4"
                num3 = 4
            Case Is = "5"
                num3 = 5
            Case Is = "6"
                num3 = 6
            Case Is = "7"
                num3 = 7
            Case Is = "8"
                num3 = 8
            Case Is = "9"
                num3 = 9
            Case Is = "A"
                num3 = 10
            Case Is = "a"
                num3 = 10
            Case Is = "B"
                num3 = 11
            Case Is = "b"
                num3 = 11
            Case Is = "C"
                num3 = 12
            Case Is = "c"
                num3 = 12
            Case Is = "D"
                num3 = 13
            Case Is = "d"
                num3 = 13
            Case Is = "E"
                num3 = 14
            Case Is = "e"
                num3 = 14
            Case Is = "F"
                num3 = 15
            Case Is = "f"
                num3 = 15
            Case Else
                GoTo ErrorHandler
        End Select

        num3 = num3 * 256
        Dim num4 As Integer
        Select Case H4
            Case Is = "0"
                num4 = 0
            Case Is = "1"
                num4 = 1
            Case Is = "2"
                num4 = 2
            Case Is = "3"
                num4 = 3
            Case Is = "4"
                num4 = 4
            Case Is = "5"
                num4 = 5
            Case Is = "6"
                num4 = 6
            Case Is = "7"
                num4 = 7
            Case Is = "8"
                num4 = 8
            Case Is = "9"
                num4 = 9
            Case Is = "A"
                num4 = 10
            Case Is = "a"
                num4 = 10
            Case Is = "B"
                num4 = 11
            Case Is = "b"
                num4 = 11
            Case Is = "C"
                num4 = 12
            Case Is = "c"
                num4 = 12
            Case Is = "D"
                num4 = 13
            Case Is = "d"
                num4 = 13
            Case Is = "E"
                num4 = 14
            Case Is = "e"
                num4 = 14
            Case Is = "F"
                num4 = 15
            Case Is = "f"
                num4 = 15
            Case Else
                GoTo ErrorHandler
        End Select

        num4 = num4 * 4096
        D = num1 + num2 + num3 + num4
        GoTo ConvertTT
ErrorHandler:
        DataError = "Error"
ConvertTT:
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Data2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Data2.TextChanged
        HexInput2 = Data2.Text

    End Sub

    Private Sub Data3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Data3.TextChanged
        HexInput3 = Data3.Text

    End Sub

    Private Sub Data4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Data4.TextChanged
        HexInput4 = Data4.Text

    End Sub

    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        AboutBox1.ShowDialog()

    End Sub
    ''' <summary>
    ''' Turns the same four digits into a 16-character bit string, bin4 &amp; bin3 &amp; bin2 &amp;
    ''' bin1, so the digit in H4 gives characters 0–3 and H1 characters 12–15; "0C35" gives
    ''' "0000110000110101". A bad digit sets DataBin and still falls through to build bin from the
    ''' pieces at hand, some from an earlier call; Decode checks DataBin before reading bin.
    ''' </summary>
    Public Sub BinConvert()

        Select Case H1
            Case Is = "0"
                bin1 = "0000"
            Case Is = "1"
                bin1 = "0001"
            Case Is = "2"
                bin1 = "0010"
            Case Is = "3"
                bin1 = "0011"
            Case Is = "4"
                bin1 = "0100"
            Case Is = "5"
                bin1 = "0101"
            Case Is = "6"
                bin1 = "0110"
            Case Is = "7"
                bin1 = "0111"
            Case Is = "8"
                bin1 = "1000"
            Case Is = "9"
                bin1 = "1001"
            Case Is = "A"
                bin1 = "1010"
            Case Is = "a"
                bin1 = "1010"
            Case Is = "B"
                bin1 = "1011"
            Case Is = "b"
                bin1 = "1011"
            Case Is = "C"
                bin1 = "1100"
            Case Is = "c"
                bin1 = "1100"
            Case Is = "D"
                bin1 = "1101"
            Case Is = "d"
                bin1 = "1101"
            Case Is = "E"
                bin1 = "1110"
            Case Is = "e"
                bin1 = "1110"
            Case Is = "F"
                bin1 = "1111"
            Case Is = "f"
                bin1 = "1111"
            Case Else
                GoTo ErrorHandler
        End Select


        Select Case H2
            Case Is = "0"
                bin2 = "0000"
            Case Is = "1"
                bin2 = "0001"
            Case Is = "2"
                bin2 = "0010"
            Case Is = "3"
                bin2 = "0011"
            Case Is = "4"
                bin2 = "0100"
            Case Is = "5"
                bin2 = "0101"
            Case Is = "6"
                bin2 = "0110"
            Case Is = "7"
                bin2 = "0111"
            Case Is = "8"
                bin2 = "1000"
            Case Is = "9"
                bin2 = "1001"
            Case Is = "A"
                bin2 = "1010"
            Case Is = "a"
                bin2 = "1010"
            Case Is = "B"
                bin2 = "1011"
            Case Is = "b"
                bin2 = "1011"
            Case Is = "C"
                bin2 = "1100"
            Case Is = "c"
                bin2 = "1100"
            Case Is = "D"
                bin2 = "1101"
            Case Is = "d"
                bin2 = "1101"
            Case Is = "E"
                bin2 = "1110"
            Case Is = "e"
                bin2 = "1110"
            Case Is = "F"
                bin2 = "1111"
            Case Is = "f"
                bin2 = "1111"
            Case Else
                GoTo ErrorHandler
        End Select
        Select Case H3
            Case Is = "0"
                bin3 = "0000"
            Case Is = "1"
                bin3 = "0001"
            Case Is = "2"
                bin3 = "0010"
            Case Is = "3"
                bin3 = "0011"
            Case Is = "4"
                bin3 = "0100"
            Case Is = "5"
                bin3 = "0101"
            Case Is = "6"
                bin3 = "0110"
            Case Is = "7"
                bin3 = "0111"
            Case Is = "8"
                bin3 = "1000"
            Case Is = "9"
                bin3 = "1001"
            Case Is = "A"
                bin3 = "1010"
            Case Is = "a"
                bin3 = "1010"
            Case Is = "B"
                bin3 = "1011"
            Case Is = "b"
                bin3 = "1011"
            Case Is = "C"
                bin3 = "1100"
            Case Is = "c"
                bin3 = "1100"
            Case Is = "D"
                bin3 = "1101"
            Case Is = "d"
                bin3 = "1101"
            Case Is = "E"
                bin3 = "1110"
            Case Is = "e"
                bin3 = "1110"
            Case Is = "F"
                bin3 = "1111"
            Case Is = "f"
                bin3 = "1111"
            Case Else
                GoTo ErrorHandler
        End Select

        Select Case H4
            Case Is = "0"
                bin4 = "0000"
            Case Is = "1"
                bin4 = "0001"
            Case Is = "2"
                bin4 = "0010"
            Case Is = "3"
                bin4 = "0011"
            Case Is = "4"
                bin4 = "0100"
            Case Is = "5"
                bin4 = "0101"
            Case Is = "6"
                bin4 = "0110"
            Case Is = "7"
                bin4 = "0111"
            Case Is = "8"
                bin4 = "1000"
            Case Is = "9"
                bin4 = "1001"
            Case Is = "A"
                bin4 = "1010"
            Case Is = "a"
                bin4 = "1010"
            Case Is = "B"
                bin4 = "1011"
            Case Is = "b"
                bin4 = "1011"
            Case Is = "C"
                bin4 = "1100"
            Case Is = "c"
                bin4 = "1100"
            Case Is = "D"
                bin4 = "1101"
            Case Is = "d"
                bin4 = "1101"
            Case Is = "E"
                bin4 = "1110"
            Case Is = "e"
                bin4 = "1110"
            Case Is = "F"
                bin4 = "1111"
            Case Is = "f"
                bin4 = "1111"
            Case Else
                GoTo ErrorHandler
        End Select
        GoTo BinConvertTT
ErrorHandler:
        DataBin = "Error"
BinConvertTT:
        bin = bin4 & bin3 & bin2 & bin1

    End Sub

    Private Sub Decode1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Decode1.Click
        Decode()
    End Sub

    ''' <summary>
    ''' Once the text has the 19 characters of one frame, the fields are cut from offsets 5, 10, 15
    ''' and 18, where "KIWI hhhh hhhh hh h" puts them; the head is not checked for the marker. Code
    ''' that sets Input.Text, such as Kiwi and SaveInput, runs this too, and it always reads from
    ''' the start of the text.
    ''' </summary>
    Private Sub Input_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Input.TextChanged
        TLMInput = Input.Text
        TLM0Input = Input.Text
        ' Below 19 characters Substring(18, 1) would throw, so the fields keep their old values.
        If Len(TLMInput) < 19 Then Exit Sub
        HexInput1 = TLMInput.Substring(5, 4)
        HexInput2 = TLMInput.Substring(10, 4)
        HexInput3 = TLMInput.Substring(15, 2)
        HexInput4 = TLMInput.Substring(18, 1)

    End Sub

    ''' <summary>
    ''' Wired to PasteToolStripMenuItem. Reads the chosen file whole, shows it in Input, then lets
    ''' Kiwi skip to the first "KIWI" and decode that frame; a cancelled dialog changes nothing.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click

        If OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Dim filestream As New System.IO.FileStream(OpenFileDialog1.FileName, IO.FileMode.Open, IO.FileAccess.Read)
            Dim StreamReader As New System.IO.StreamReader(filestream)
            TLMInput = StreamReader.ReadToEnd
            StreamReader.Dispose()
            filestream.Dispose()
            Input.Text = TLMInput
            TLM0Input = TLMInput
            Kiwi()
        End If

    End Sub

    ''' <summary>
    ''' Dropping the first character breaks the "KIWI" at the head, so Kiwi then drops characters up
    ''' to the following marker. For "KIWI 0C35 1A2F 7F 3", a line break and a second frame, the 'K'
    ''' goes here and the rest of the first line goes in Kiwi. With no later marker, Kiwi drops text
    ''' until fewer than 19 characters remain and reports the end.
    ''' </summary>
    Private Sub FrameStep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FrameStep.Click
        ' Below 21 characters the end is reported here and TLMInput is left as it is.
        If Len(TLMInput) < 21 Then
            MessageBox.Show("End Of TLM File Reached", "Load Result")
            Exit Sub
        Else : TLMInput = TLMInput.Remove(0, 1)
            Kiwi()

        End If

    End Sub

    ''' <summary>
    ''' The voltage, indicator and two number fields are decoded in turn, then one result line is
    ''' appended. Each flag is cleared right after its check so the next field starts clean.
    ''' </summary>
    Public Sub Decode()

        ' Mid gives an empty digit where Data #1 - #3 are empty or short. Convert and BinConvert
        ' check each digit, so such a field shows "Error" like one that is not hex.
        H4 = Mid(HexInput1, 1, 1)
        H3 = Mid(HexInput1, 2, 1)
        H2 = Mid(HexInput1, 3, 1)
        H1 = Mid(HexInput1, 4, 1)
        Convert()
        Dim SBE1, BE1, BO1, F As String
        Dim BVdec As Single
        Dim BVs As String
        If DataError = "Error" Then
            BatteryV.Text = "Error"
            BatteryV.BackColor = Color.Red
            DataError = ""

        Else
            ' D × 3.69 / 1000, cut, not rounded, to five characters: D = 6703 gives 24.73407,
            ' shown as "24.73"; D = 65535 gives 241.82415, shown as "241.8".
            BVdec = D * 3.69 / 1000
            BVs = BVdec
            If Len(BVs) > 5 Then
                BVs = BVs.Substring(0, 5)
            End If
            BatteryV.Text = BVs
            BatteryV.BackColor = Color.White
        End If

        H4 = Mid(HexInput2, 1, 1)
        H3 = Mid(HexInput2, 2, 1)
        H2 = Mid(HexInput2, 3, 1)
        H1 = Mid(HexInput2, 4, 1)
        BinConvert()
        Dim T1, T2, T3, T4, PKT1200, TelMode, SW1, SW2 As String

        If DataBin = "Error" Then
            Mode.Text = "Error"
            Mode.BackColor = Color.Red
            DataBin = ""
        Else
            Mode.Text = bin
            Mode.BackColor = Color.White
            ' Bits are read by position, index 0 being the top bit of the field's first digit. For
            ' bin "0000110000110101": indices 14–15 give "01", so only Rx0Audio is On; 13 is "1"
            ' (LinearTx on), 12 is "0" (FMTx off), 11 and 10 are "1" (Beacon, SHFRx on), 7 and 6
            ' are "0" (Morse, packetGen off), and 4–5 give "11", selecting Fast.
            SW1 = bin.Substring(14, 2)
            ' Two bits pick one of four outputs: that box shows On in green and the other three
            ' are blanked in red.
            If SW1 = "00" Then
                modem1.Text = "On"
                modem1.BackColor = Color.Green
                Rx0Audio.Text = ""
                Rx0Audio.BackColor = Color.Red
                modem2.Text = ""
                modem2.BackColor = Color.Red
                Rx1Audio.Text = ""
                Rx1Audio.BackColor = Color.Red
            End If
            If SW1 = "01" Then
                Rx0Audio.Text = "On"
                Rx0Audio.BackColor = Color.Green
                modem1.Text = ""
                modem1.BackColor = Color.Red
                modem2.Text = ""
                modem2.BackColor = Color.Red
                Rx1Audio.Text = ""
                Rx1Audio.BackColor = Color.Red
            End If
            If SW1 = "10" Then
                modem2.Text = "On"
                modem2.BackColor = Color.Green
                Rx0Audio.Text = ""
                Rx0Audio.BackColor = Color.Red
                modem1.Text = ""
                modem1.BackColor = Color.Red
                Rx1Audio.Text = ""
                Rx1Audio.BackColor = Color.Red
            End If
            If SW1 = "11" Then
                Rx1Audio.Text = "On"
                Rx1Audio.BackColor = Color.Green
                Rx0Audio.Text = ""
                Rx0Audio.BackColor = Color.Red
                modem1.Text = ""
                modem1.BackColor = Color.Red
                modem2.Text = ""
                modem2.BackColor = Color.Red
            End If
            SW2 = bin.Substring(13, 1)
            ' Each single bit has its own box: "1" shows On in green, "0" blanks it in red.
            If SW2 = "1" Then
                LinearTx.Text = "On"
                LinearTx.BackColor = Color.Green
            End If
            If SW2 = "0" Then
                LinearTx.Text = ""
                LinearTx.BackColor = Color.Red
            End If
            T4 = bin.Substring(12, 1)
            If T4 = "1" Then
                FMTx.Text = "On"
                FMTx.BackColor = Color.Green
            End If
            If T4 = "0" Then
                FMTx.Text = ""
                FMTx.BackColor = Color.Red
            End If
            T3 = bin.Substring(11, 1)
            If T3 = "1" Then
                Beacon.Text = "On"
                Beacon.BackColor = Color.Green
            End If
            If T3 = "0" Then
                Beacon.Text = ""
                Beacon.BackColor = Color.Red
            End If
            T2 = bin.Substring(10, 1)
            If T2 = "1" Then
                SHFRx.Text = "On"
                SHFRx.BackColor = Color.Green
            End If
            If T2 = "0" Then
                SHFRx.Text = ""
                SHFRx.BackColor = Color.Red
            End If
            T1 = bin.Substring(7, 1)
            If T1 = "1" Then
                Morse.Text = "On"
                Morse.BackColor = Color.Green
            End If
            If T1 = "0" Then
                Morse.Text = ""
                Morse.BackColor = Color.Red
            End If
            PKT1200 = bin.Substring(6, 1)
            If PKT1200 = "1" Then
                packetGen.Text = "On"
                packetGen.BackColor = Color.Green
            End If
            If PKT1200 = "0" Then
                packetGen.Text = ""
                packetGen.BackColor = Color.Red
            End If
            ' Of the four modes, "00" is the only one whose green box reads "Off".
            TelMode = bin.Substring(4, 2)
            If TelMode = "00" Then
                TLMOff.Text = "Off"
                TLMOff.BackColor = Color.Green
                VSLow.Text = ""
                VSLow.BackColor = Color.Red
                SlowT.Text = ""
                SlowT.BackColor = Color.Red
                Fast.Text = ""
                Fast.BackColor = Color.Red
            End If
            If TelMode = "01" Then
                TLMOff.Text = ""
                TLMOff.BackColor = Color.Red
                VSLow.Text = "On"
                VSLow.BackColor = Color.Green
                SlowT.Text = ""
                SlowT.BackColor = Color.Red
                Fast.Text = ""
                Fast.BackColor = Color.Red
            End If
            If TelMode = "10" Then
                TLMOff.Text = ""
                TLMOff.BackColor = Color.Red
                VSLow.Text = ""
                VSLow.BackColor = Color.Red
                SlowT.Text = "On"
                SlowT.BackColor = Color.Green
                Fast.Text = ""
                Fast.BackColor = Color.Red
            End If
            If TelMode = "11" Then
                TLMOff.Text = ""
                TLMOff.BackColor = Color.Red
                VSLow.Text = ""
                VSLow.BackColor = Color.Red
                SlowT.Text = ""
                SlowT.BackColor = Color.Red
                Fast.Text = "On"
                Fast.BackColor = Color.Green
            End If

        End If

        ' Only two digits are used, so the upper two are forced to zero, the Integer 0 being
        ' stored as the string "0". Field "7F" gives 7 × 16 + 15 = 127.
        H4 = 0
        H3 = 0
        H2 = Mid(HexInput3, 1, 1)
        H1 = Mid(HexInput3, 2, 1)
        Convert()
        If DataError = "Error" Then
            Message.Text = "Error"
            DataError = ""

        Else
            Message.Text = D
        End If

        H4 = 0
        H3 = 0
        H2 = 0
        ' The whole fourth field is taken as the lowest digit, so an empty field or one longer
        ' than one character fails the match and shows "Error".
        H1 = HexInput4
        Convert()
        If DataError = "Error" Then
            ROMID.Text = "Error"
            DataError = ""

        Else
            ROMID.Text = D
        End If
        ' The line is built from the boxes' text, so a failed field appears as "Error". The
        ' example frame gives "Battery Voltage = 24.73 Mode = 0000110000110101 Last Message Number
        ' = 127 ROMID = 3".
        BE1 = BatteryV.Text
        BO1 = Mode.Text
        SBE1 = Message.Text
        F = ROMID.Text
        NewResults = "Battery Voltage = " & BE1 & " " & "Mode = " & BO1 & " " & "Last Message Number = " & SBE1 & " " & "ROMID = " & F
        ' Results only grows, each line led by a line break; AllResults is rebuilt whole after
        ' each decode.
        Results = Results & vbCrLf & NewResults
        AllResults = "DravoTor CW Telemetry Results:" & Results
    End Sub


    ''' <summary>
    ''' After pasting at the caret, the frame at the start of the box is cut and decoded. Mid's
    ''' 1-based offsets 6, 11, 16 and 19 match the 0-based Substring offsets used elsewhere.
    ''' </summary>
    Private Sub PasteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem1.Click
        Input.Paste()
        TLMInput = Input.Text
        ' The box should now start with a full frame; where it is shorter than 19 characters, Mid
        ' leaves the missing fields short and Decode shows them as "Error". Paste replaces only
        ' the current selection, so text around the caret stays.
        HexInput1 = Mid(TLMInput, 6, 4)
        Data1.Text = HexInput1
        HexInput2 = Mid(TLMInput, 11, 4)
        Data2.Text = HexInput2
        HexInput3 = Mid(TLMInput, 16, 2)
        Data3.Text = HexInput3
        HexInput4 = Mid(TLMInput, 19, 1)
        Data4.Text = HexInput4
        Decode()

    End Sub

    ''' <summary>
    ''' Rebuilds a frame line from the Data boxes in the layout Kiwi reads: boxes 0C35, 1A2F, 7F and
    ''' 3 give "KIWI 0C35 1A2F 7F 3" and a line break. The layout holds only when the boxes hold 4,
    ''' 4, 2 and 1 characters.
    ''' </summary>
    Private Sub SaveInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveInput.Click
        Dim SaveData As String
        SaveData = "KIWI" & " " & Data1.Text & " " & Data2.Text & " " & Data3.Text & " " & Data4.Text & vbCrLf
        SaveIP = SaveIP & SaveData
        ' Setting Input runs Input_TextChanged, which reloads the HexInput fields from the first
        ' saved line once it is complete.
        Input.Text = SaveIP

    End Sub

    ''' <summary>
    ''' Writes the gathered SaveIP lines, not the Input box text, to the chosen file; a StreamWriter
    ''' opened on a path replaces any file there. The file can be read back through the open
    ''' handler.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        If SaveFD1.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        SaveFD1.OverwritePrompt = True
        Dim FName1 As String
        FName1 = SaveFD1.FileName
        Dim FWriter1 As System.IO.StreamWriter
        FWriter1 = New System.IO.StreamWriter(FName1)
        FWriter1.Write(SaveIP)
        FWriter1.Close()
        MsgBox("Text written to file")

    End Sub


    ''' <summary>
    ''' Writes the titled results log, replacing any file there; before any decode the log holds
    ''' nothing.
    ''' </summary>
    Private Sub SaveResultstofileToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        If SaveFD2.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        SaveFD2.OverwritePrompt = True
        Dim FName2 As String
        FName2 = SaveFD2.FileName
        Dim FWriter2 As System.IO.StreamWriter
        FWriter2 = New System.IO.StreamWriter(FName2)
        FWriter2.Write(AllResults)
        FWriter2.Close()
        MsgBox("Text written to file")
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' The file name has no folder, so it is resolved against the process's current directory.
    ''' </summary>
    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        Dim helpfile As String
        helpfile = "DravoTor-CW2.htm"
        Process.Start(helpfile)
    End Sub

    ''' <summary>
    ''' Each pass either finds "KIWI" at index 0 and reads the fields into the HexInput strings and
    ''' Data boxes, or drops one character and tries again. The loop ends at a frame or at the end
    ''' of the text, leaving TLMInput cut down to what remains. Each drop is written to Input, so
    ''' the box shows the remaining text.
    ''' </summary>
    Public Sub Kiwi()
TOP0:
        ' The frame read at TOP1 needs 19 characters.
        If Len(TLMInput) < 19 Then
            MessageBox.Show("End Of TLM File Reached", "Load Result")
            GoTo KIWITT
        End If
        If TLMInput.Substring(0, 4) = "KIWI" Then GoTo TOP1
        ' No frame at the head: a character is dropped and the head is tested again.
        TLMInput = TLMInput.Remove(0, 1)
        Input.Text = TLMInput
        GoTo TOP0

TOP1:

        HexInput1 = TLMInput.Substring(5, 4)
        Data1.Text = HexInput1
        HexInput2 = TLMInput.Substring(10, 4)
        Data2.Text = HexInput2
        HexInput3 = TLMInput.Substring(15, 2)
        Data3.Text = HexInput3
        HexInput4 = TLMInput.Substring(18, 1)
        Data4.Text = HexInput4
        Decode()
KIWITT:
    End Sub

    ''' <summary>
    ''' Printing needs an accepted dialog and a non-empty log; a log never set also counts as empty
    ''' in VB string comparison.
    ''' </summary>
    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        PrintDialog1.AllowSomePages = True
        PrintDialog1.ShowHelp = True

        If (PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then

            If (AllResults <> "") Then
                PrintDocument1.Print()
            End If
        End If

    End Sub

    ''' <summary>
    ''' For a 5000-character log of which 3000 fit the first page, PrintFrom becomes 3000 and
    ''' another page is asked for; if the last 2000 fit, PrintFrom reaches 5000, printing stops, and
    ''' it goes back to 0 so the next job starts at the top.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        ' The results are drawn inside the margin box, the whole lines that fit on each page, and
        ' PrintFrom keeps where the next page starts.
        Static PrintFrom As Integer
        Dim Fitted, Lines As Integer
        Dim Rest As String = AllResults.Substring(PrintFrom)
        e.Graphics.MeasureString(Rest, Me.Font, e.MarginBounds.Size, StringFormat.GenericTypographic, Fitted, Lines)
        e.Graphics.DrawString(Rest, Me.Font, Brushes.Black, e.MarginBounds, StringFormat.GenericTypographic)
        PrintFrom = PrintFrom + Fitted
        e.HasMorePages = PrintFrom < Len(AllResults)
        If Not e.HasMorePages Then PrintFrom = 0

    End Sub


End Class
