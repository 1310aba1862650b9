Imports SerialPortClassLab

Public Class SensorHubTests

    <Fact>
    Public Sub ReadsBothLinesOfAPositionAndCodesAnAbsentOne()
        WriteHub("COM7", "A2 6500 1000 0x1900", "B2 5000 2000 0x1000")
        SPFunctionBase.OpenSP()
        ' The four values are the line A temperature, the line B temperature, then the line A and
        ' line B humidity.
        Dim values As Double() = SPFunctionBase.readTEMPAndHUM(2)
        Assert.Equal(25.0, values(0), 6)
        Assert.Equal(10.0, values(1), 6)
        Assert.Equal(33.7, values(2), 6)
        Assert.Equal(63.25, values(3), 6)
        ' Position 3 has no line in the file, so both temperatures read 999 and both humidities
        ' 200.
        Assert.Equal({999.0, 999.0, 200.0, 200.0}, SPFunctionBase.readTEMPAndHUM(3))
    End Sub

    <Fact>
    Public Sub OpenSPGivesThePortNameOrEmptyWithoutAHub()
        WriteHub("COM7")
        Assert.Equal("COM7", SPFunctionBase.OpenSP())
        Assert.True(CBool(SPControl.getSPstatu()))
        Assert.False(SPFunctionBase.getCOMerror())
        ' With SENSOR_HUB_FILE cleared no hub is found, and OpenSP answers with an empty name.
        Environment.SetEnvironmentVariable("SENSOR_HUB_FILE", Nothing)
        Assert.Equal("", SPFunctionBase.OpenSP())
    End Sub

    <Fact>
    Public Sub WrittenRegisterAndTemperatureRegisterReadBackOnBothLines()
        WriteHub("COM7", "A8 6500 1000 0x1900", "B8 6500 1000 0x1400")
        Dim bus As New SPFunctionBase
        ' WriteP1P0 numbers its addresses the other way round: its address 1 is position 8.
        bus.WriteP1P0(1, 2, "00011110")
        ' Binary 00011110 is 30, and both lines of position 8 read it back.
        Assert.Equal({30.0, 30.0}, bus.readTempreature(8))
        bus.WriteP1P0(1, 0, "00000000")
        ' Once the register is written as zeros, the readings return to the file's values, 25 and
        ' 20.
        Assert.Equal({25.0, 20.0}, bus.readTempreature(8))
        Assert.Equal({999.0, 999.0}, bus.readTempreature(3))
    End Sub

End Class
