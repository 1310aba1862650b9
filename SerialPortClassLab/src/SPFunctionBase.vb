' Drives a two-wire bus by setting a data line and a clock line through SPControl, to write two
' limit values to up to eight addressed devices and to read temperatures from them. It also runs a
' second command-and-poll exchange that returns temperature and humidity. Every transfer is built
' from a start pattern (Start_IIC or TransStart), bits clocked by HiLowSCLK, and Stop_IIC. SDout
' sets the level before each clock pulse, and SDin returns two values sampled in parallel, so each
' read gives two results side by side. OpenSP must run first: it opens the port and then writes
' 120 to both limits of addresses 1 to 8. Received bits are collected as strings of "0"/"1"
' characters and converted by Bin2Dec; values to send are formatted by Dec2Bin.
Imports System

Public Class SPFunctionBase

    ''' <summary>
    ''' Returns whatever SPControl.OpenCOMport returns, and runs InitOS afterwards whatever that
    ''' string is, so limit writes are attempted even when opening did not succeed.
    ''' </summary>
    Public Shared Function OpenSP() As String
        Dim strReturn As String

        strReturn = SPControl.OpenCOMport()

        ' The shared method needs an instance to reach InitOS; the methods it calls keep no state
        ' of their own, and the line levels are driven through SPControl.
        Dim clsSPFB As New SPFunctionBase

        clsSPFB.InitOS()

        Return strReturn

    End Function
    ''' <summary>
    ''' Writes 120 as both the upper and the lower limit for addresses 1 to 8 in turn, one SettingOS
    ''' call each, so it costs eight full write pairs plus eight 10 ms pauses.
    ''' </summary>
    Public Sub InitOS()
        Dim intI As Integer
        intI = 1
        For intI = 1 To 8
            SettingOS(120, 120, intI)

        Next intI
    End Sub

    ''' <summary>
    ''' Writes -40 to both limits of device add, waits one second, and reads the four-value
    ''' temperature/humidity array. It then restores 120 and waits another second, so one call takes
    ''' at least two seconds. A value of add outside 1 to 8 falls back to address bits 111 in
    ''' SettingOS.
    ''' </summary>
    Public Shared Function readTEMPAndHUM(ByVal add As Byte) As Double()
        ' The four-element array created here is replaced by the array that
        ' ReadTempreatureAndHumidity returns.
        Dim reVal(3) As Double

        Dim clsSPFB As New SPFunctionBase

        clsSPFB.LightAddress(add)
        System.Threading.Thread.Sleep(1000)
        reVal = clsSPFB.ReadTempreatureAndHumidity
        clsSPFB.OffLightAddress(add)
        System.Threading.Thread.Sleep(1000)
        Return reVal
    End Function
    ''' <summary>
    ''' Passes on SPControl.COMError unchanged; nothing in this class sets or clears it.
    ''' </summary>
    Public Shared Function getCOMerror() As Boolean
        getCOMerror = SPControl.COMError
    End Function

    ''' <summary>
    ''' Writes -40 as both the upper and the lower limit of the given device through SettingOS.
    ''' </summary>
    Private Sub LightAddress(ByVal addr As Integer)
        SettingOS(-40, -40, addr)
    End Sub
    ''' <summary>
    ''' Puts back the 120/120 limits that InitOS wrote, undoing LightAddress.
    ''' </summary>
    Private Sub OffLightAddress(ByVal addr As Integer)
        SettingOS(120, 120, addr)
    End Sub
    ''' <summary>
    ''' Sends one write frame: the fixed header 1001, three address bits, a write bit, a pointer
    ''' byte of six zeros plus two bits from P0123, and then eight data bits taken from dataS as
    ''' characters. After each byte the acknowledge is sampled, but only a high first line on the
    ''' first two acknowledges produces a console message, and the transfer always runs on to
    ''' Stop_IIC.
    ''' </summary>
    Public Sub WriteP1P0(ByVal address As Integer, ByVal P0123 As Byte, ByVal dataS As String)

        Dim tmpChar As String
        Dim myN As Integer
        Dim IICdata As String
        IICdata = ""
        Dim byteData(1) As Byte
        tmpChar = "0"
        ' The four header bits 1,0,0,1 follow the start condition, most significant first.
        Start_IIC()
        SPControl.SDout(True)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(True)
        HiLowSCLK()
        ' This address mapping runs opposite to SettingOS and readTempreature: 1 sends 111 and 8
        ' sends 000. Any other value sends no address bits at all, which leaves the frame three
        ' bits short.
        Select Case address
            Case 1
                SPControl.SDout(True)
                HiLowSCLK()
                SPControl.SDout(True)
                HiLowSCLK()
                SPControl.SDout(True)
                HiLowSCLK()
            Case 2
                SPControl.SDout(True)
                HiLowSCLK()
                SPControl.SDout(True)
                HiLowSCLK()
                SPControl.SDout(False)
                HiLowSCLK()
            Case 3
                SPControl.SDout(True)
                HiLowSCLK()
                SPControl.SDout(False)
                HiLowSCLK()
                SPControl.SDout(True)
                HiLowSCLK()
            Case 4
                SPControl.SDout(True)
                HiLowSCLK()
                SPControl.SDout(False)
                HiLowSCLK()
                SPControl.SDout(False)
                HiLowSCLK()
            Case 5
                SPControl.SDout(False)
                HiLowSCLK()
                SPControl.SDout(True)
                HiLowSCLK()
                SPControl.SDout(True)
                HiLowSCLK()
            Case 6
                SPControl.SDout(False)
                HiLowSCLK()
                SPControl.SDout(True)
                HiLowSCLK()
                SPControl.SDout(False)
                HiLowSCLK()
            Case 7
                SPControl.SDout(False)
                HiLowSCLK()
                SPControl.SDout(False)
                HiLowSCLK()
                SPControl.SDout(True)
                HiLowSCLK()
            Case 8
                SPControl.SDout(False)
                HiLowSCLK()
                SPControl.SDout(False)
                HiLowSCLK()
                SPControl.SDout(False)
                HiLowSCLK()

        End Select
        ' A low bit here marks a write. After the delay, element 0 of SDin is the acknowledge,
        ' where 1 means no acknowledge; element 1 is ignored.
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.Delay(200)
        byteData = SPControl.SDin()
        HiLowSCLK()
        If byteData(0) = 1 Then
            Console.Write("error read")
        End If

        ' Six zero bits open the pointer byte; its last two bits come from P0123 below.
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        '2 bit unused


        '2 bit P0P1 data
        If P0123 = 0 Then
            ' P0123 values 0 to 3 go out as two bits, most significant first; for example, 2 sends
            ' 1 then 0. A value above 3 matches none of these blocks, so only six bits of the byte
            ' are sent.
            SPControl.SDout(False)
            HiLowSCLK()
            SPControl.SDout(False)
            HiLowSCLK()
        End If
        If P0123 = 1 Then
            SPControl.SDout(False)
            HiLowSCLK()
            SPControl.SDout(True)
            HiLowSCLK()
        End If
        If P0123 = 2 Then
            SPControl.SDout(True)
            HiLowSCLK()
            SPControl.SDout(False)
            HiLowSCLK()
        End If
        If P0123 = 3 Then
            SPControl.SDout(True)
            HiLowSCLK()
            SPControl.SDout(True)
            HiLowSCLK()
        End If


        ' The clock is raised before sampling, so the acknowledge is read while the clock is high;
        ' HiLowSCLK then finishes the ninth pulse.
        SPControl.Sclk(True)
        SPControl.Delay(200)
        byteData = SPControl.SDin()
        HiLowSCLK()
        If byteData(0) = 1 Then
            Console.Write("error read")
        End If

        '8 bit IIC data
        myN = Len(IICdata)
        ' Characters 1 to 8 of dataS are sent in order: "1" drives the line high and any other
        ' character drives it low. Mid returns an empty string past the end, so "101" goes out as
        ' 10100000.
        Dim iCounter As Byte
        For iCounter = 1 To 8
            tmpChar = Mid(dataS, iCounter, 1)
            If tmpChar = "1" Then
                SPControl.SDout(True)
            Else
                SPControl.SDout(False)
            End If
            SPControl.Delay(10)
            HiLowSCLK()
        Next iCounter

        ' The acknowledge for the data byte is sampled but not checked.
        SPControl.Sclk(True)
        SPControl.Delay(100)
        SPControl.Delay(100)
        byteData = SPControl.SDin()
        HiLowSCLK()

        ' One more low bit is clocked, and then the stop condition ends the frame.
        SPControl.SDout(False)
        HiLowSCLK()
        Stop_IIC()
    End Sub
    ''' <summary>
    ''' Data falls while the clock is high, which forms the start condition. The clock is left low
    ''' so the next SDout change happens while the clock is low.
    ''' </summary>
    Public Sub Start_IIC()
        SPControl.SDout(True)

        SPControl.Delay(4)
        SPControl.Sclk(True)
        SPControl.Delay(40)
        SPControl.SDout(False)
        SPControl.Delay(30)
        SPControl.Sclk(False)
    End Sub
    ''' <summary>
    ''' Data rises while the clock is high, which forms the stop condition; both lines are left
    ''' high.
    ''' </summary>
    Public Sub Stop_IIC()
        SPControl.SDout(False)
        SPControl.Delay(50)
        SPControl.Sclk(True)
        SPControl.Delay(50)
        SPControl.SDout(True)
        SPControl.Delay(50)

    End Sub
    ''' <summary>
    ''' One clock pulse that ends low: the level set by SDout before the call is the one present on
    ''' the rising edge. A caller that samples with SDin right after Sclk(True) reads while the
    ''' clock is high.
    ''' </summary>
    Public Sub HiLowSCLK()
        SPControl.Delay(10)
        SPControl.Sclk(True)
        SPControl.Delay(20)
        SPControl.Sclk(False)
        SPControl.Delay(20)
    End Sub
    ''' <summary>
    ''' Reads two bytes from the device at turnNO on both input lines at once and returns two
    ''' temperatures in degrees. Index 0 comes from the first line and index 1 from the second. An
    ''' entry is 999 when that line gave no acknowledge to the address byte.
    ''' </summary>
    Public Function readTempreature(ByVal turnNO As Integer) As Double()
        Dim P0 As Byte
        Dim P1 As Byte
        Dim P2 As Byte
        P0 = 1
        P1 = 1
        P2 = 1
        ' turnNO 1 to 8 maps to address bits 000 to 111; any other value keeps the defaults 111,
        ' the same as 8.
        Select Case turnNO
            Case 1
                P0 = 0
                P1 = 0
                P2 = 0
            Case 2
                P0 = 0
                P1 = 0
                P2 = 1
            Case 3
                P0 = 0
                P1 = 1
                P2 = 0
            Case 4
                P0 = 0
                P1 = 1
                P2 = 1
            Case 5
                P0 = 1
                P1 = 0
                P2 = 0
            Case 6
                P0 = 1
                P1 = 0
                P2 = 1
            Case 7
                P0 = 1
                P1 = 1
                P2 = 0
            Case 8
                P0 = 1
                P1 = 1
                P2 = 1
        End Select

        Dim ReadPvalue(1) As Byte

        Dim state1 As Boolean
        Dim state2 As Boolean

        Start_IIC()

        ' The fixed header 1001 opens the address byte, as in the write methods.
        SPControl.SDout(True)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(True)
        HiLowSCLK()

        ' The three address bits follow, most significant first (turnNO 6 sends 1,0,1), and then a
        ' high bit that requests a read.
        SPControl.SDout(P0)
        HiLowSCLK()
        SPControl.SDout(P1)
        HiLowSCLK()
        SPControl.SDout(P2)
        HiLowSCLK()
        SPControl.SDout(True)
        HiLowSCLK()
        SPControl.Sclk(True)

        ' Each element is the acknowledge of one line. A 1 means no acknowledge and sets that
        ' line's state to False, which later forces 999.
        ReadPvalue = SPControl.SDin()
        HiLowSCLK()
        If ReadPvalue(0) = 1 Then
            state1 = False
        Else

            state1 = True
        End If
        If ReadPvalue(1) = 1 Then
            state2 = False
        Else

            state2 = True
        End If


        If ReadPvalue(0) = 1 Then
            Console.Write("er")

        End If
        Dim byteData() As Byte
        Dim Data As String
        Dim Data2 As String
        Dim ret() As Double

        ReDim byteData(1)
        ReDim ret(1)

        ' Eight bits of the first byte are appended as characters, most significant first; each
        ' Byte 0 or 1 becomes the text "0" or "1" by implicit conversion.
        byteData = SPControl.SDin()
        HiLowSCLK()
        Data = byteData(0)
        Data2 = byteData(1)

        byteData = SPControl.SDin()
        HiLowSCLK()
        Data &= byteData(0)
        Data2 &= byteData(1)
        byteData = SPControl.SDin()
        HiLowSCLK()
        Data &= byteData(0)
        Data2 &= byteData(1)
        byteData = SPControl.SDin()
        HiLowSCLK()
        Data &= byteData(0)
        Data2 &= byteData(1)
        byteData = SPControl.SDin()
        HiLowSCLK()
        Data &= byteData(0)
        Data2 &= byteData(1)
        byteData = SPControl.SDin()
        HiLowSCLK()
        Data &= byteData(0)
        Data2 &= byteData(1)
        byteData = SPControl.SDin()
        HiLowSCLK()
        Data &= byteData(0)
        Data2 &= byteData(1)
        byteData = SPControl.SDin()
        HiLowSCLK()
        Data &= byteData(0)
        Data2 &= byteData(1)

        ' This sample falls in the acknowledge slot between the two bytes. It goes into ReadPvalue
        ' after state1 and state2 are already set, so it does not change them.
        ReadPvalue = SPControl.SDin()

        HiLowSCLK()

        ' In the second byte each bit is sampled before its clock pulse, not after it. Data and
        ' Data2 end up 16 characters long.
        byteData = SPControl.SDin()
        Data &= byteData(0)
        Data2 &= byteData(1)

        HiLowSCLK()

        byteData = SPControl.SDin()
        Data &= byteData(0)
        Data2 &= byteData(1)

        HiLowSCLK()

        byteData = SPControl.SDin()
        Data &= byteData(0)
        Data2 &= byteData(1)

        HiLowSCLK()

        byteData = SPControl.SDin()
        Data &= byteData(0)
        Data2 &= byteData(1)

        HiLowSCLK()

        byteData = SPControl.SDin()
        Data &= byteData(0)
        Data2 &= byteData(1)

        HiLowSCLK()

        byteData = SPControl.SDin()
        Data &= byteData(0)
        Data2 &= byteData(1)

        HiLowSCLK()

        byteData = SPControl.SDin()
        Data &= byteData(0)
        Data2 &= byteData(1)

        HiLowSCLK()

        byteData = SPControl.SDin()
        Data &= byteData(0)
        Data2 &= byteData(1)

        ' The clock is brought low, one low bit is clocked after the second byte, and the stop
        ' condition ends the read.
        SPControl.Sclk(False)
        SPControl.Delay(1)
        SPControl.SDout(False)
        HiLowSCLK()

        Stop_IIC()


        ' Both strings go through the same conversion; the 999 overrides then replace any value
        ' from a line that did not acknowledge.
        ret(0) = getResualtTemp(Data)
        ret(1) = getResualtTemp(Data2)
        If state1 = False Then
            ret(0) = 999
        End If
        If state2 = False Then
            ret(1) = 999
        End If
        Return ret


    End Function
    ''' <summary>
    ''' Uses the first 12 of the bit characters as a two's-complement count in steps of 0.0625, with
    ''' the sign taken from the first character. For example, "000110010000…" gives 1*256+144 = 400,
    ''' and 400*0.0625 = 25.0. "111111111000…" gives 15*256+248 = 4088, and -(4096-4088)*0.0625 =
    ''' -0.5.
    ''' </summary>
    Private Function getResualtTemp(ByVal strData As String) As Double
        Dim strInt As String
        Dim tmpDigit1 As String
        Dim tmpDigit2 As String
        Dim Resualt As Double
        Dim digit1 As Double
        Dim digit2 As Double
        strInt = Left(strData, 1)
        tmpDigit1 = Left(strData, 12)
        tmpDigit2 = Left(tmpDigit1, 4)
        tmpDigit1 = Right(tmpDigit1, 8)
        digit1 = Bin2Dec(tmpDigit2)
        digit2 = Bin2Dec(tmpDigit1)
        Dim digit12 As Double
        digit12 = digit1 * 256 + digit2
        ' If the first character is neither "0" nor "1", for example on an empty string, Resualt
        ' keeps its default of 0.
        If strInt = "0" Then
            Resualt = digit12 * 0.0625
        End If

        If strInt = "1" Then

            Resualt = -((4096 - digit12) * 0.0625)

        End If
        Return Resualt
    End Function
    ''' <summary>
    ''' Sums each leading digit times 2 raised to the number of digits after it, removing one
    ''' character per pass; "1010" gives 8+0+2+0 = 10. An empty string counts as "0" and returns 0.
    ''' Any conversion error returns -1.
    ''' </summary>
    Private Function Bin2Dec(ByVal strBin As String) As Double
        On Error GoTo hadError
        Dim i As Double
        Dim dec As Double, P As Double
        dec = 0
        If strBin = "" Then
            strBin = "0"
        End If

        P = Len(strBin)
        For i = 1 To P
            ' Left yields a one-character string that is converted to a number for the
            ' multiplication; a non-numeric character raises an error that jumps to hadError.
            dec = dec + (Left(strBin, 1) * (2 ^ (Len(strBin) - 1)))


            strBin = Right(strBin, Len(strBin) - 1)


        Next i

        Bin2Dec = dec
        Exit Function
hadError:
        Bin2Dec = -1

    End Function
    ''' <summary>
    ''' Builds the binary digits from the least significant end, then left-pads them to eight
    ''' characters; 120 gives "1111000", padded to "01111000". Zero skips the loop and returns
    ''' "00000000". Values above 255 return "-1", and errors return "0".
    ''' </summary>
    Private Function Dec2Bin(ByVal bDec As Double) As String
        On Error GoTo hadError
        If bDec > 255 Then
            Dec2Bin = "-1"
            Exit Function
        End If

        Dim bin As String, i As Integer

        bin = ""


        Do Until bDec <= 0

            bin = (bDec Mod 2) & bin
            bDec = Fix(bDec / 2)
        Loop


        ' After the earlier range check, an integer input has at most eight digits, so this
        ' padding runs for every such value.
        If Len(bin) < 9 Then
            Do Until Len(bin) = 8

                bin = "0" & bin
            Loop
        End If

        Dec2Bin = bin
        Exit Function
hadError:

        Dec2Bin = "0"
    End Function
    ''' <summary>
    ''' Turns OSaddress into three address bits, with 1 to 8 giving 000 to 111 and anything else
    ''' 111. It then writes topTemp through SetTop and lowerTemp through SetLower, in that order,
    ''' and pauses 10 ms. Only the first three of ZZ's four elements are used.
    ''' </summary>
    Private Sub SettingOS(ByVal topTemp As Double, ByVal lowerTemp As Double, ByVal OSaddress As Integer)
        Dim ZZ(3) As Byte

        ZZ(0) = 1
        ZZ(1) = 1
        ZZ(2) = 1
        Select Case OSaddress
            Case 1
                ZZ(0) = 0
                ZZ(1) = 0
                ZZ(2) = 0
            Case 2
                ZZ(0) = 0
                ZZ(1) = 0
                ZZ(2) = 1
            Case 3
                ZZ(0) = 0
                ZZ(1) = 1
                ZZ(2) = 0
            Case 4
                ZZ(0) = 0
                ZZ(1) = 1
                ZZ(2) = 1
            Case 5
                ZZ(0) = 1
                ZZ(1) = 0
                ZZ(2) = 0
            Case 6
                ZZ(0) = 1
                ZZ(1) = 0
                ZZ(2) = 1
            Case 7
                ZZ(0) = 1
                ZZ(1) = 1
                ZZ(2) = 0
            Case 8
                ZZ(0) = 1
                ZZ(1) = 1
                ZZ(2) = 1
        End Select
        SetTop(topTemp, ZZ)
        SetLower(lowerTemp, ZZ)
        System.Threading.Thread.Sleep(10)
    End Sub
    ''' <summary>
    ''' Writes one 8-bit value to the register selected by pointer byte 00000010. It first forces a
    ''' stop so that any unfinished frame is closed, then sends the header 1001, the three address
    ''' bits from Taddress and a write bit. The acknowledges after each byte are sampled but never
    ''' checked.
    ''' </summary>
    Private Sub SetTop(ByVal tempX As Decimal, ByVal Taddress() As Byte)
        Dim tmpChar As String
        Dim myN As Integer
        Dim IICdata As String
        IICdata = ""
        Dim byteData(1) As Byte
        tmpChar = "0"
        Stop_IIC()

        SPControl.Delay(100)
        Start_IIC()

        SPControl.SDout(True)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(True)
        HiLowSCLK()

        SPControl.SDout(Taddress(0))
        HiLowSCLK()
        SPControl.SDout(Taddress(1))
        HiLowSCLK()
        SPControl.SDout(Taddress(2))
        HiLowSCLK()

        SPControl.SDout(False)


        HiLowSCLK()


        SPControl.Delay(100)

        SPControl.Sclk(True)
        SPControl.Delay(100)

        byteData = SPControl.SDin()
        HiLowSCLK()

        ' Pointer byte 00000010, which is the register this method writes.
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(True)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()

        SPControl.Delay(100)

        SPControl.Sclk(True)
        SPControl.Delay(100)

        byteData = SPControl.SDin()

        HiLowSCLK()

        ' A positive value is sent as its 8-bit pattern. A negative value gets a leading "1" in
        ' front of the 8-bit magnitude, which makes nine characters, and the loop sends only the
        ' first eight. For example, -40 gives "100101000", and 10010100 is sent. Zero leaves
        ' IICdata empty, so 00000000 is sent.
        If tempX > 0 Then
            IICdata = Dec2Bin(CType(tempX, Double))
        End If
        If tempX < 0 Then
            IICdata = "1" & Dec2Bin(Math.Abs(CType(tempX, Double)))

        End If

        myN = Len(IICdata)
        Dim iCounter As Byte
        For iCounter = 1 To 8
            tmpChar = Mid(IICdata, iCounter, 1)
            If tmpChar = "1" Then
                SPControl.SDout(True)
            Else
                SPControl.SDout(False)
            End If
            HiLowSCLK()
            SPControl.Delay(100)

        Next iCounter

        ' The acknowledge of the value byte is read but not used before the closing bit and stop.
        SPControl.Sclk(True)
        SPControl.Delay(100)
        SPControl.Delay(100)
        byteData = SPControl.SDin()
        HiLowSCLK()

        SPControl.SDout(False)
        HiLowSCLK()


        Stop_IIC()


    End Sub
    ''' <summary>
    ''' Same frame as SetTop, except that the pointer byte is 00000011, so the value lands in the
    ''' other limit register.
    ''' </summary>
    Private Sub SetLower(ByVal tempX As Decimal, ByVal Laddress() As Byte)
        Dim tmpChar As String
        Dim myN As Integer
        Dim IICdata As String
        IICdata = ""
        Dim byteData(1) As Byte
        tmpChar = "0"
        Stop_IIC()

        SPControl.Delay(100)
        Start_IIC()

        SPControl.SDout(True)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(True)
        HiLowSCLK()

        SPControl.SDout(Laddress(0))
        HiLowSCLK()
        SPControl.SDout(Laddress(1))
        HiLowSCLK()
        SPControl.SDout(Laddress(2))
        HiLowSCLK()

        SPControl.SDout(False)
        HiLowSCLK()

        SPControl.Delay(100)

        SPControl.Sclk(True)
        SPControl.Delay(100)

        byteData = SPControl.SDin()
        HiLowSCLK()

        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        ' Pointer byte 00000011; its last bit is the only difference from SetTop's frame.
        SPControl.SDout(True)
        HiLowSCLK()
        SPControl.SDout(True)
        HiLowSCLK()

        SPControl.Delay(100)

        SPControl.Sclk(True)
        SPControl.Delay(100)

        byteData = SPControl.SDin()
        HiLowSCLK()

        ' Same formatting as in SetTop: an 8-bit positive value, or "1" plus the magnitude cut to
        ' eight characters for a negative one.
        If tempX > 0 Then
            IICdata = Dec2Bin(CType(tempX, Double))
        End If
        If tempX < 0 Then
            IICdata = "1" & Dec2Bin(Math.Abs(CType(tempX, Double)))

        End If

        myN = Len(IICdata)
        Dim iCounter As Byte
        For iCounter = 1 To 8
            tmpChar = Mid(IICdata, iCounter, 1)
            If tmpChar = "1" Then
                SPControl.SDout(True)
            Else
                SPControl.SDout(False)
            End If
            HiLowSCLK()
            SPControl.Delay(100)

        Next iCounter

        SPControl.Sclk(True)
        SPControl.Delay(100)
        SPControl.Delay(100)
        byteData = SPControl.SDin()
        HiLowSCLK()

        SPControl.SDout(False)
        HiLowSCLK()
        Stop_IIC()


    End Sub
    ''' <summary>
    ''' A start pattern different from Start_IIC. Data falls while the clock is high, the clock
    ''' pulses low, and data rises again while the clock is high; the clock is left low.
    ''' </summary>
    Private Sub TransStart()
        SPControl.SDout(True)
        SPControl.Sclk(False)
        SPControl.Sclk(True)
        SPControl.SDout(False)
        SPControl.Sclk(False)
        SPControl.Sclk(True)
        SPControl.SDout(True)
        SPControl.Sclk(False)
    End Sub
    ''' <summary>
    ''' Runs two command/wait/read exchanges on both lines at once. The first returns a 14-bit
    ''' temperature reading and the second a 12-bit humidity reading. The result holds temperatures
    ''' at 0 and 1 and humidities at 2 and 3 for the first and second lines. A line that never
    ''' signalled ready during the first wait gets 999 for its temperature and 200 for its humidity.
    ''' </summary>
    Public Function ReadTempreatureAndHumidity() As Double()

        Dim humDoubleData As Double()
        Dim humString As String()

        Dim tempString As String()
        Dim A1 As String
        Dim A2 As String

        Dim linearC3 As Double

        Dim C2 As String()
        Dim B1 As Double()

        Dim ResultHex As Byte()
        Dim readPdata As Byte()

        Dim linearC1 As Decimal
        Dim linearC2 As Decimal
        Dim compensationT1 As Decimal
        Dim compensationT2 As Decimal
        Dim resualt_TempHumid1 As Double()

        Dim lineTemp As Double()
        Dim linearHum As Double()

        Dim chkP0 As Boolean
        Dim chkP1 As Boolean

        chkP0 = False
        chkP1 = False


        ReDim resualt_TempHumid1(3)
        ReDim tempString(1)
        ReDim humString(1)
        ReDim humDoubleData(1)
        ReDim B1(1)
        A1 = String.Empty
        A2 = String.Empty
        ReDim C2(1)

        '=========== p0 setting start =================
        ' p0 : start
        TransStart()
        ' The start pattern is sent twice before the first command; the second command below sends
        ' it only once.
        TransStart()
        ' Command bits 00000011, most significant first, ask for the temperature measurement.
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(True)
        HiLowSCLK()
        SPControl.SDout(True)
        HiLowSCLK()
        System.Threading.Thread.Sleep(1)
        ' p0 = 1 > wait read data
        SPControl.SDout(True)
        ' One extra clock with data held high follows the command byte, before the code waits for
        ' the device.
        SPControl.Sclk(True)
        SPControl.Sclk(False)
        System.Threading.Thread.Sleep(1)

        ' p0 read ready
        Dim zz As Integer
        zz = 0

        ReDim readPdata(1)
        System.Threading.Thread.Sleep(1)
        ' The loop polls until either line reads 0 or zz reaches 100, sleeping 1 ms between polls.
        ' A line that is still 1 when the loop ends is treated as not responding.
        readPdata = SPControl.SDin()
        ' readPdata(0) = p0, readPdata(1) = p1
        While readPdata(0) = 1 And readPdata(1) = 1 And zz < 100
            readPdata = SPControl.SDin()
            System.Threading.Thread.Sleep(1)
            zz += 1
        End While

        ' Only this first wait sets chkP0 and chkP1, and they decide the humidity and temperature
        ' fallbacks for both measurements.
        If readPdata(0) = 0 Then
            chkP0 = True
        End If
        If readPdata(1) = 0 Then
            chkP1 = True
        End If

        ' read 2byte data
        '========================================
        SPControl.SDout(True)
        ' The clock is raised before the first sample, so the first data bit is read while the
        ' clock is high.
        SPControl.Sclk(True)

        ResultHex = SPControl.SDin()
        HiLowSCLK()
        A1 = ResultHex(0)
        A2 = ResultHex(1)

        ResultHex = SPControl.SDin()
        HiLowSCLK()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        ResultHex = SPControl.SDin()
        HiLowSCLK()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        ResultHex = SPControl.SDin()
        HiLowSCLK()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        ResultHex = SPControl.SDin()
        HiLowSCLK()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        ResultHex = SPControl.SDin()
        HiLowSCLK()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        ResultHex = SPControl.SDin()
        HiLowSCLK()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        ResultHex = SPControl.SDin()
        HiLowSCLK()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        ' The master acknowledges the first byte by clocking data low once, and then releases data
        ' high for the second byte.
        SPControl.SDout(False)
        SPControl.Sclk(True)
        System.Threading.Thread.Sleep(1)
        SPControl.Sclk(False)
        SPControl.SDout(True)

        SPControl.Sclk(True)
        HiLowSCLK()
        ResultHex = SPControl.SDin()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        HiLowSCLK()
        ResultHex = SPControl.SDin()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        HiLowSCLK()
        ResultHex = SPControl.SDin()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        HiLowSCLK()
        ResultHex = SPControl.SDin()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        HiLowSCLK()
        ResultHex = SPControl.SDin()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        HiLowSCLK()
        ResultHex = SPControl.SDin()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        HiLowSCLK()
        ResultHex = SPControl.SDin()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        HiLowSCLK()
        ResultHex = SPControl.SDin()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        ' crc data 
        SPControl.SDout(True)
        ' Data is held high through the next clock, which declines the checksum byte, so it is
        ' never read.
        SPControl.Sclk(True)
        System.Threading.Thread.Sleep(1)
        SPControl.Sclk(False)
        SPControl.SDout(True)
        System.Threading.Thread.Sleep(1)
        ' stop p0 read
        Stop_IIC()
        '=================================
        tempString(0) = Microsoft.VisualBasic.Right(A1, 14)
        ' The last 14 of the 16 bits are the reading: 6 high bits and 8 low bits. hf =
        ' high*256+low and T = hf*0.01-40. For example, high 011001 (25) and low 01100100 (100)
        ' give 6500, which is 25.0 degrees.
        tempString(1) = Microsoft.VisualBasic.Right(A2, 14)
        humString(0) = Microsoft.VisualBasic.Left(tempString(0), 6)
        humString(1) = Microsoft.VisualBasic.Left(tempString(1), 6)
        C2(0) = Microsoft.VisualBasic.Right(tempString(0), 8)
        C2(1) = Microsoft.VisualBasic.Right(tempString(1), 8)
        B1(0) = Bin2Dec(humString(0))
        B1(1) = Bin2Dec(humString(1))
        humDoubleData(0) = Bin2Dec(C2(0))
        humDoubleData(1) = Bin2Dec(C2(1))
        Dim hf(1) As Double
        hf(0) = B1(0) * 256 + humDoubleData(0)
        hf(1) = B1(1) * 256 + humDoubleData(1)
        resualt_TempHumid1(0) = hf(0) * 0.01 - 40
        resualt_TempHumid1(1) = hf(1) * 0.01 - 40
        System.Threading.Thread.Sleep(1)

        ' Humidity is computed as linearC1 + linearC2*SO + linearC3*SO², corrected by
        ' (T-25)*(0.01+0.00008*SO), where SO is the 12-bit reading.
        linearC1 = -4
        linearC2 = 0.0405D
        linearC3 = -0.0000028
        '' linear sensitiveity 12 bit
        compensationT1 = 1 / (10 ^ 2)
        '' Linear sensitiveity 8 bit
        compensationT2 = 8 / (10 ^ 5)
        ReDim lineTemp(1)
        ReDim linearHum(1)
        ' B1 is cleared so the humidity decode starts from fresh entries.
        ReDim B1(1)
        '' set p0 p1 read temp and humidity
        ' p0 : start
        TransStart()

        ' Command bits 00000101 ask for the humidity measurement.
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(True)
        HiLowSCLK()
        SPControl.SDout(False)
        HiLowSCLK()
        SPControl.SDout(True)
        HiLowSCLK()

        System.Threading.Thread.Sleep(1)
        ' p0 = 1 > wait read data
        SPControl.SDout(True)
        SPControl.Sclk(True)
        SPControl.Sclk(False)
        ReDim readPdata(1)
        System.Threading.Thread.Sleep(1)
        ' zz is not reset after the first wait. This loop therefore stops at 200 counted from
        ' wherever the first loop ended, and it does not update chkP0 or chkP1.
        readPdata = SPControl.SDin()
        ' readPdata(0) = p0, readPdata(1) = p1
        While readPdata(0) = 1 And readPdata(1) = 1 And zz < 200
            readPdata = SPControl.SDin()
            System.Threading.Thread.Sleep(1)
            zz += 1
        End While

        '========================================
        SPControl.SDout(True)
        SPControl.Sclk(True)

        ResultHex = SPControl.SDin()
        HiLowSCLK()
        A1 = ResultHex(0)
        A2 = ResultHex(1)
        ResultHex = SPControl.SDin()
        HiLowSCLK()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        ResultHex = SPControl.SDin()
        HiLowSCLK()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        ResultHex = SPControl.SDin()
        HiLowSCLK()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        ResultHex = SPControl.SDin()
        HiLowSCLK()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        ResultHex = SPControl.SDin()
        HiLowSCLK()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        ResultHex = SPControl.SDin()
        HiLowSCLK()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        ResultHex = SPControl.SDin()
        HiLowSCLK()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        ' Same acknowledge of the first byte as in the temperature read.
        SPControl.SDout(False)
        SPControl.Sclk(True)
        System.Threading.Thread.Sleep(1)
        SPControl.Sclk(False)
        SPControl.SDout(True)
        SPControl.Sclk(True)
        HiLowSCLK()
        ResultHex = SPControl.SDin()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        HiLowSCLK()
        ResultHex = SPControl.SDin()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        HiLowSCLK()
        ResultHex = SPControl.SDin()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        HiLowSCLK()
        ResultHex = SPControl.SDin()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        HiLowSCLK()
        ResultHex = SPControl.SDin()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        HiLowSCLK()
        ResultHex = SPControl.SDin()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        HiLowSCLK()
        ResultHex = SPControl.SDin()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        HiLowSCLK()
        ResultHex = SPControl.SDin()
        A1 &= ResultHex(0)
        A2 &= ResultHex(1)

        ' crc data 
        SPControl.SDout(True)
        SPControl.Sclk(True)
        System.Threading.Thread.Sleep(1)
        SPControl.Sclk(False)
        SPControl.SDout(True)
        System.Threading.Thread.Sleep(1)
        ' stop p0 read
        Stop_IIC()
        '=================================

        tempString(0) = Microsoft.VisualBasic.Right(A1, 12)
        ' Humidity uses the last 12 of the 16 bits: 4 high bits and 8 low bits, so hf =
        ' high*256+low.
        humString(0) = Microsoft.VisualBasic.Left(tempString(0), 4)
        C2(0) = Microsoft.VisualBasic.Right(tempString(0), 8)

        tempString(1) = Microsoft.VisualBasic.Right(A2, 12)
        humString(1) = Microsoft.VisualBasic.Left(tempString(1), 4)
        C2(1) = Microsoft.VisualBasic.Right(tempString(1), 8)
        B1(0) = Bin2Dec(humString(0))
        humDoubleData(0) = Bin2Dec(C2(0))

        B1(1) = Bin2Dec(humString(1))
        humDoubleData(1) = Bin2Dec(C2(1))

        hf(0) = B1(0) * 256 + humDoubleData(0)


        hf(1) = B1(1) * 256 + humDoubleData(1)

        ' With SO = 1000 the linear value is -2.8+40.5-4 = 33.7. At 25 degrees the correction is
        ' 0; at 35 degrees it adds 10*(0.01+0.08) = 0.9, giving 34.6. The result is then clamped
        ' to the range 0.1 to 100.
        If chkP0 = True Then
            lineTemp(0) = resualt_TempHumid1(0)
            linearHum(0) = linearC3 * hf(0) * hf(0) + linearC2 * hf(0) + linearC1
            resualt_TempHumid1(2) = (lineTemp(0) - 25) * _
            (compensationT1 + compensationT2 * hf(0)) + linearHum(0)
            If resualt_TempHumid1(2) > 100 Then
                resualt_TempHumid1(2) = 100

            End If
            If resualt_TempHumid1(2) < 0.1 Then
                resualt_TempHumid1(2) = 0.1
            End If
        Else

            ' 200 lies outside the clamped range and marks a line that never signalled ready.
            resualt_TempHumid1(2) = 200
        End If

        ' The second line's humidity uses the same formula and clamping, with its own temperature
        ' from index 1.
        If chkP1 = True Then
            lineTemp(1) = resualt_TempHumid1(1)
            linearHum(1) = linearC3 * hf(1) * hf(1) + linearC2 * hf(1) + linearC1
            resualt_TempHumid1(3) = (lineTemp(1) - 25) * _
            (compensationT1 + compensationT2 * hf(1)) + linearHum(1)
            If resualt_TempHumid1(3) > 100 Then
                resualt_TempHumid1(3) = 100

            End If
            If resualt_TempHumid1(3) < 0.1 Then
                resualt_TempHumid1(3) = 0.1
            End If
        Else

            resualt_TempHumid1(3) = 200
        End If
        ' The temperatures are replaced by 999 only after the humidity step has read them, so the
        ' compensation above uses the decoded values.
        If chkP0 = False Then
            resualt_TempHumid1(0) = 999
        End If

        If chkP1 = False Then
            resualt_TempHumid1(1) = 999
        End If


        Return resualt_TempHumid1
    End Function


End Class
