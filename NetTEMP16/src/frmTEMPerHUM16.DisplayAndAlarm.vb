' Refreshes the form after each sensor read and raises alarms for the polled probe. GUIControl
' takes the four values in Gloab_readTempAndHUMInfo for the probe numbered turnNO (1 to 8) on
' channels A and B. It writes them into the lvwA and lvwB rows, updates each row's running max,
' min and average, and colours the hottest and coldest rows. It then passes the offset-corrected
' temperature to AlarmA or AlarmB, adds points to the two charts, and clears threadFlag as the
' last step. AlarmA and AlarmB hand off to PlaySound and executeFile, and both of those do nothing
' when the configured file is absent.
Imports System.IO
Imports System.IO.Ports
Imports System.Xml.XPath
Imports System.Xml.Serialization
Partial Public Class frmTEMPerHUM16
    Inherits System.Windows.Forms.Form

#Region "多线程GUI控制"

    ''' <summary>
    ''' Handles one probe per call, chosen by turnNO. Index 0 of Gloab_readTempAndHUMInfo is the A
    ''' temperature, 1 the B temperature, 2 the A humidity and 3 the B humidity. Row turnNO-1 of
    ''' each list view is updated, and chart series turnNO-1 (temperature) or turnNO+7 (humidity)
    ''' gets the point. Per-row statistics exist only as the "0.00" text in the list view cells, and
    ''' are read back with Val on the next call.
    ''' </summary>
    Sub GUIControl()

        ' These flags record whether each channel's read succeeded. They are taken before the
        ' offsets are added, so that a corrected value cannot hide the 999 marker.
        Dim AreadTemperatureHumidityOK As Boolean = True
        Dim BreadTemperatureHumidityOK As Boolean = True

        ' A temperature of exactly 999, as read before any offset, marks a failed read. The row then
        ' shows "--" instead of figures, and its alarm and chart point are skipped.
        If Gloab_readTempAndHUMInfo(0) = 999 Then
            AreadTemperatureHumidityOK = False
        End If
        If Gloab_readTempAndHUMInfo(1) = 999 Then
            BreadTemperatureHumidityOK = False
        End If

        'NetTEMP A 通道处理
        Gloab_readTempAndHUMInfo(0) = Gloab_readTempAndHUMInfo(0) + AError(turnNO - 1)
        ' Only the two temperatures get the per-probe calibration offset; humidity is used as
        ' read. For example, a raw 24.30 with AError(2) = -0.5 and turnNO = 3 becomes 23.80. That
        ' corrected figure is what the list, the alarm and the chart all receive.
        Gloab_readTempAndHUMInfo(1) = Gloab_readTempAndHUMInfo(1) + BError(turnNO - 1)

        If AreadTemperatureHumidityOK Then
            ' On the first good read for this row, max, min and average all start at the current
            ' value. After that, max and min only widen. The average is not a true mean but halves
            ' toward each new value: an average of 20.00 and a new reading of 22.00 give 21.00,
            ' and a further 20.00 gives 20.50. Each step uses the two-decimal text already in the
            ' cell.
            If AFirstData(turnNO - 1) = False Then
                AFirstData(turnNO - 1) = True
                ' The trailing column labels are counted from 1, so SubItems(2) is labelled "3".
                lvwA.Items(turnNO - 1).SubItems(2).Text = Format(Gloab_readTempAndHUMInfo(0), "0.00")                       '3 AMAX Temp
                lvwA.Items(turnNO - 1).SubItems(3).Text = Format(Gloab_readTempAndHUMInfo(0), "0.00")                       '4 AMIN Temp 
                lvwA.Items(turnNO - 1).SubItems(4).Text = Format(Gloab_readTempAndHUMInfo(0), "0.00")                       '5 AAVG Temp 
                lvwA.Items(turnNO - 1).SubItems(6).Text = Format(Gloab_readTempAndHUMInfo(2), "0.00")                       '7 AMAX Humidity
                lvwA.Items(turnNO - 1).SubItems(7).Text = Format(Gloab_readTempAndHUMInfo(2), "0.00")                       '8 AMIN Humidity
                lvwA.Items(turnNO - 1).SubItems(8).Text = Format(Gloab_readTempAndHUMInfo(2), "0.00")                       '9 AAVG Humidity

            Else

                '3 AMAX Temp
                If Gloab_readTempAndHUMInfo(0) > Val(lvwA.Items(turnNO - 1).SubItems(2).Text) Then
                    ' The comparison is strict, so a reading equal to the stored maximum leaves
                    ' the cell text unchanged.
                    lvwA.Items(turnNO - 1).SubItems(2).Text = Format(Gloab_readTempAndHUMInfo(0), "0.00")
                End If

                '7 AMAX Humidity
                If Gloab_readTempAndHUMInfo(2) > Val(lvwA.Items(turnNO - 1).SubItems(6).Text) Then
                    lvwA.Items(turnNO - 1).SubItems(6).Text = Format(Gloab_readTempAndHUMInfo(2), "0.00")
                End If

                '4 AMIN Temp
                If Gloab_readTempAndHUMInfo(0) < Val(lvwA.Items(turnNO - 1).SubItems(3).Text) Then
                    lvwA.Items(turnNO - 1).SubItems(3).Text = Format(Gloab_readTempAndHUMInfo(0), "0.00")
                End If

                '8 AMIN Humidity
                If Gloab_readTempAndHUMInfo(2) < Val(lvwA.Items(turnNO - 1).SubItems(7).Text) Then
                    lvwA.Items(turnNO - 1).SubItems(7).Text = Format(Gloab_readTempAndHUMInfo(2), "0.00")
                End If

                '5 AAVG Temp
                lvwA.Items(turnNO - 1).SubItems(4).Text = Format((Gloab_readTempAndHUMInfo(0) + Val(lvwA.Items(turnNO - 1).SubItems(4).Text)) / 2, "0.00")

                '9 AAVG Humidity
                lvwA.Items(turnNO - 1).SubItems(8).Text = Format((Gloab_readTempAndHUMInfo(2) + Val(lvwA.Items(turnNO - 1).SubItems(8).Text)) / 2, "0.00")

            End If

            '2 ANew Temp
            lvwA.Items(turnNO - 1).SubItems(1).Text = Format(Gloab_readTempAndHUMInfo(0), "0.00")

            '6 ANew Humidity
            lvwA.Items(turnNO - 1).SubItems(5).Text = Format(Gloab_readTempAndHUMInfo(2), "0.00")


            'parity on temperature colum 2
            ARealTemp(0) = lvwA.Items(0).SubItems(1).Text '1 eth Temp
            ' Takes the current-temperature text of all eight rows, not only the row just read.
            ' Rows polled earlier keep their last shown value, and a row whose last read failed
            ' holds "--", which the ranking below skips.
            ARealTemp(1) = lvwA.Items(1).SubItems(1).Text '2 eth Temp
            ARealTemp(2) = lvwA.Items(2).SubItems(1).Text '3 eth Temp
            ARealTemp(3) = lvwA.Items(3).SubItems(1).Text '4 eth Temp
            ARealTemp(4) = lvwA.Items(4).SubItems(1).Text '5 eth Temp
            ARealTemp(5) = lvwA.Items(5).SubItems(1).Text '6 eth Temp
            ARealTemp(6) = lvwA.Items(6).SubItems(1).Text '7 eth Temp
            ARealTemp(7) = lvwA.Items(7).SubItems(1).Text '8 eth Temp


            'parity on humidity colum 6
            ARealHUM(0) = lvwA.Items(0).SubItems(5).Text '1 eth Humidity
            ARealHUM(1) = lvwA.Items(1).SubItems(5).Text '2 eth Humidity
            ARealHUM(2) = lvwA.Items(2).SubItems(5).Text '3 eth Humidity
            ARealHUM(3) = lvwA.Items(3).SubItems(5).Text '4 eth Humidity
            ARealHUM(4) = lvwA.Items(4).SubItems(5).Text '5 eth Humidity
            ARealHUM(5) = lvwA.Items(5).SubItems(5).Text '6 eth Humidity
            ARealHUM(6) = lvwA.Items(6).SubItems(5).Text '7 eth Humidity
            ARealHUM(7) = lvwA.Items(7).SubItems(5).Text '8 eth Humidity

            '-----------------rank on Temp---------------------- colum 2
            Dim AmaxA As Double = -500
            ' The start bounds of -500 and 500 let the first usable row win both tests. AnoA
            ' defaults to 0, but this branch only runs when the current row read well, so at least
            ' one row always passes the "--" filter.
            Dim AminA As Double = 500
            Dim AnoA(1) As Byte
            For i As Integer = 0 To 7
                lvwA.Items(i).ForeColor = Color.Black
                If ARealTemp(i) <> "--" Then
                    ' The test is strict, so on a tie the lowest row index wins. If rows 2 and 5
                    ' both show 25.00, AnoA(0) stays 1.
                    If Val(ARealTemp(i)) > AmaxA Then
                        AmaxA = Val(ARealTemp(i))
                        AnoA(0) = i
                    End If
                    If Val(ARealTemp(i)) < AminA Then
                        AminA = Val(ARealTemp(i))
                        AnoA(1) = i
                    End If
                End If
            Next i

            ' Blue is set before red. When only one row has data, max and min share an index and
            ' that cell ends up red.
            lvwA.Items(AnoA(1)).SubItems(2).ForeColor = Color.Blue
            lvwA.Items(AnoA(0)).SubItems(2).ForeColor = Color.Red

            '-----------------rank on Humidity ---------------------- colum 6
            Dim AmaxAHUM As Double = -10
            ' Humidity uses its own start bounds, -10 and 200. The rows are still filtered on
            ' ARealTemp, because a failed read writes "--" to both the temperature and the
            ' humidity columns together.
            Dim AminAHUM As Double = 200
            Dim AnoAHUM(1) As Byte
            For i As Integer = 0 To 7
                lvwA.Items(i).ForeColor = Color.Black
                If ARealTemp(i) <> "--" Then
                    If Val(ARealHUM(i)) > AmaxAHUM Then
                        AmaxAHUM = Val(ARealHUM(i))
                        AnoAHUM(0) = i
                    End If
                    If Val(ARealHUM(i)) < AminAHUM Then
                        AminAHUM = Val(ARealHUM(i))
                        AnoAHUM(1) = i
                    End If
                End If
            Next i

            ' The same index rules apply here: the first row wins a tie, and red overrides blue
            ' when max and min fall on the same row.
            lvwA.Items(AnoAHUM(1)).SubItems(5).ForeColor = Color.Blue
            lvwA.Items(AnoAHUM(0)).SubItems(5).ForeColor = Color.Red

            '-----------------Alarm-----------------------
            AlarmA(turnNO, Gloab_readTempAndHUMInfo(0))
        Else
            '2 ANew Temp
            lvwA.Items(turnNO - 1).SubItems(1).Text = "--"

            '6 ANew Humidity
            lvwA.Items(turnNO - 1).SubItems(5).Text = "--"
        End If

        ' Highlights the row just polled and returns the previous row to white. For turnNO = 1,
        ' turnNO-2 is -1, so row 7 is cleared, which wraps the highlight around the eight rows.
        ' The empty Catch discards any exception from this colouring, such as an index outside the
        ' list.
        Try
            lvwA.Items(turnNO - 1).BackColor = Color.LightBlue
            If turnNO - 2 >= 0 Then
                lvwA.Items(turnNO - 2).BackColor = Color.White
            Else
                lvwA.Items(7).BackColor = Color.White
            End If
        Catch
        End Try
        'NetTEMP B 通道处理
        If BreadTemperatureHumidityOK Then
            ' Channel B repeats the channel A logic. It takes its temperature from index 1 and its
            ' humidity from index 3, and uses BFirstData, BRealTemp and BRealHUM for its state.
            If Not BFirstData(turnNO - 1) Then
                BFirstData(turnNO - 1) = True
                lvwB.Items(turnNO - 1).SubItems(2).Text = Format(Gloab_readTempAndHUMInfo(1), "0.00")                       '3 AMAX Temp
                lvwB.Items(turnNO - 1).SubItems(3).Text = Format(Gloab_readTempAndHUMInfo(1), "0.00")                       '4 AMIN Temp 
                lvwB.Items(turnNO - 1).SubItems(4).Text = Format(Gloab_readTempAndHUMInfo(1), "0.00")                       '5 AAVG Temp 
                lvwB.Items(turnNO - 1).SubItems(6).Text = Format(Gloab_readTempAndHUMInfo(3), "0.00")                       '7 AMAX Humidity
                lvwB.Items(turnNO - 1).SubItems(7).Text = Format(Gloab_readTempAndHUMInfo(3), "0.00")                       '8 AMIN Humidity
                lvwB.Items(turnNO - 1).SubItems(8).Text = Format(Gloab_readTempAndHUMInfo(3), "0.00")                       '9 AAVG Humidity

            Else

                '3 AMAX Temp
                If Gloab_readTempAndHUMInfo(1) > Val(lvwB.Items(turnNO - 1).SubItems(2).Text) Then
                    lvwB.Items(turnNO - 1).SubItems(2).Text = Format(Gloab_readTempAndHUMInfo(1), "0.00")
                End If

                '7 AMAX Humidity
                If Gloab_readTempAndHUMInfo(3) > Val(lvwB.Items(turnNO - 1).SubItems(6).Text) Then
                    lvwB.Items(turnNO - 1).SubItems(6).Text = Format(Gloab_readTempAndHUMInfo(3), "0.00")
                End If

                '4 AMIN Temp
                If Gloab_readTempAndHUMInfo(1) < Val(lvwB.Items(turnNO - 1).SubItems(3).Text) Then
                    lvwB.Items(turnNO - 1).SubItems(3).Text = Format(Gloab_readTempAndHUMInfo(1), "0.00")
                End If

                '8 AMIN Humidity
                If Gloab_readTempAndHUMInfo(3) < Val(lvwB.Items(turnNO - 1).SubItems(7).Text) Then
                    lvwB.Items(turnNO - 1).SubItems(7).Text = Format(Gloab_readTempAndHUMInfo(3), "0.00")
                End If

                '5 AAVG Temp
                lvwB.Items(turnNO - 1).SubItems(4).Text = Format((Gloab_readTempAndHUMInfo(1) + Val(lvwB.Items(turnNO - 1).SubItems(4).Text)) / 2, "0.00")

                '9 AAVG Humidity
                lvwB.Items(turnNO - 1).SubItems(8).Text = Format((Gloab_readTempAndHUMInfo(3) + Val(lvwB.Items(turnNO - 1).SubItems(8).Text)) / 2, "0.00")
            End If

            '2 ANew Temp
            lvwB.Items(turnNO - 1).SubItems(1).Text = Format(Gloab_readTempAndHUMInfo(1), "0.00")

            '6 ANew Humidity
            lvwB.Items(turnNO - 1).SubItems(5).Text = Format(Gloab_readTempAndHUMInfo(3), "0.00")
            'parity on temperature colum 2
            BRealTemp(0) = lvwB.Items(0).SubItems(1).Text '1 eth Temp
            BRealTemp(1) = lvwB.Items(1).SubItems(1).Text '2 eth Temp
            BRealTemp(2) = lvwB.Items(2).SubItems(1).Text '3 eth Temp
            BRealTemp(3) = lvwB.Items(3).SubItems(1).Text '4 eth Temp
            BRealTemp(4) = lvwB.Items(4).SubItems(1).Text '5 eth Temp
            BRealTemp(5) = lvwB.Items(5).SubItems(1).Text '6 eth Temp
            BRealTemp(6) = lvwB.Items(6).SubItems(1).Text '7 eth Temp
            BRealTemp(7) = lvwB.Items(7).SubItems(1).Text '8 eth Temp

            'parity on humidity colum 6
            BRealHUM(0) = lvwB.Items(0).SubItems(5).Text '1 eth Humidity
            BRealHUM(1) = lvwB.Items(1).SubItems(5).Text '2 eth Humidity
            BRealHUM(2) = lvwB.Items(2).SubItems(5).Text '3 eth Humidity
            BRealHUM(3) = lvwB.Items(3).SubItems(5).Text '4 eth Humidity
            BRealHUM(4) = lvwB.Items(4).SubItems(5).Text '5 eth Humidity
            BRealHUM(5) = lvwB.Items(5).SubItems(5).Text '6 eth Humidity
            BRealHUM(6) = lvwB.Items(6).SubItems(5).Text '7 eth Humidity
            BRealHUM(7) = lvwB.Items(7).SubItems(5).Text '8 eth Humidity
            '-----------------rank on----------------------
            Dim AmaxB As Double = -500
            ' The ranking works as for channel A: bounds of -500 and 500, "--" rows skipped, and
            ' the first row kept on a tie.
            Dim AminB As Double = 500
            Dim AnoB(1) As Byte
            For i As Integer = 0 To 7
                lvwB.Items(i).ForeColor = Color.Black
                If BRealTemp(i) <> "--" Then
                    If Val(BRealTemp(i)) > AmaxB Then
                        AmaxB = Val(BRealTemp(i))
                        AnoB(0) = i
                    End If
                    If Val(BRealTemp(i)) < AminB Then
                        AminB = Val(BRealTemp(i))
                        AnoB(1) = i
                    End If
                End If
            Next i

            ' As for channel A, the min cell is painted first, so a shared index ends red.
            lvwB.Items(AnoB(1)).SubItems(2).ForeColor = Color.Blue
            lvwB.Items(AnoB(0)).SubItems(2).ForeColor = Color.Red

            '-----------------rank on Humidity ---------------------- colum 6
            Dim AmaxBHUM As Double = -10
            Dim AminBHUM As Double = 200
            Dim AnoBHUM(1) As Byte
            For i As Integer = 0 To 7
                lvwB.Items(i).ForeColor = Color.Black
                ' Rows are filtered on the temperature text, as for channel A, since both columns
                ' become "--" together.
                If BRealTemp(i) <> "--" Then
                    If Val(BRealHUM(i)) > AmaxBHUM Then
                        AmaxBHUM = Val(BRealHUM(i))
                        AnoBHUM(0) = i
                    End If
                    If Val(BRealHUM(i)) < AminBHUM Then
                        AminBHUM = Val(BRealHUM(i))
                        AnoBHUM(1) = i
                    End If
                End If
            Next i

            lvwB.Items(AnoBHUM(1)).SubItems(5).ForeColor = Color.Blue
            lvwB.Items(AnoBHUM(0)).SubItems(5).ForeColor = Color.Red

            '-----------------Alarm-----------------------
            AlarmB(turnNO, Gloab_readTempAndHUMInfo(1))

        Else
            '2 ANew Temp
            lvwB.Items(turnNO - 1).SubItems(1).Text = "--"

            '6 ANew Humidity
            lvwB.Items(turnNO - 1).SubItems(5).Text = "--"
        End If


        ' This is the same wrap-around highlight as for lvwA, again with any exception discarded.
        Try
            lvwB.Items(turnNO - 1).BackColor = Color.LightBlue
            If turnNO - 2 >= 0 Then
                lvwB.Items(turnNO - 2).BackColor = Color.White
            Else
                lvwB.Items(7).BackColor = Color.White
            End If
        Catch

        End Try

        ' For probe n, temperature goes to series n-1 and humidity to series n+7 of each chart. A
        ' point is added only when its checkbox is ticked. The x value is ChartxA and the point
        ' label is the current long time.
        Select Case turnNO
            Case 1
                If AreadTemperatureHumidityOK Then
                    If chbA01.Checked Then AxTChartA.Series(0).AddXY(ChartxA, Gloab_readTempAndHUMInfo(0), FormatDateTime(Now, DateFormat.LongTime), 5)
                    If chbA01Hum.Checked Then AxTChartA.Series(8).AddXY(ChartxA, Gloab_readTempAndHUMInfo(2), FormatDateTime(Now, DateFormat.LongTime), 5)
                Else
                    ' After a failed read the probe's chart checkboxes are unticked, so later good
                    ' reads add no points until the user ticks them again.
                    chbA01.Checked = False
                    chbA01Hum.Checked = False
                End If

                If BreadTemperatureHumidityOK Then
                    If chbB01.Checked Then AxTChartB.Series(0).AddXY(ChartxA, Gloab_readTempAndHUMInfo(1), FormatDateTime(Now, DateFormat.LongTime), 5)
                    If chbB01Hum.Checked Then AxTChartB.Series(8).AddXY(ChartxA, Gloab_readTempAndHUMInfo(3), FormatDateTime(Now, DateFormat.LongTime), 5)
                Else
                    chbB01.Checked = False
                    chbB01Hum.Checked = False
                End If
            Case 2
                If AreadTemperatureHumidityOK Then
                    If chbA02.Checked Then AxTChartA.Series(1).AddXY(ChartxA, Gloab_readTempAndHUMInfo(0), FormatDateTime(Now, DateFormat.LongTime), 5)
                    If chbA02Hum.Checked Then AxTChartA.Series(9).AddXY(ChartxA, Gloab_readTempAndHUMInfo(2), FormatDateTime(Now, DateFormat.LongTime), 5)
                Else
                    chbA02.Checked = False
                    chbA02Hum.Checked = False
                End If

                If BreadTemperatureHumidityOK Then
                    If chbB02.Checked Then AxTChartB.Series(1).AddXY(ChartxA, Gloab_readTempAndHUMInfo(1), FormatDateTime(Now, DateFormat.LongTime), 5)
                    If chbB02Hum.Checked Then AxTChartB.Series(9).AddXY(ChartxA, Gloab_readTempAndHUMInfo(3), FormatDateTime(Now, DateFormat.LongTime), 5)
                Else
                    chbB02.Checked = False
                    chbB02Hum.Checked = False
                End If
            Case 3
                If AreadTemperatureHumidityOK Then
                    If chbA03.Checked Then AxTChartA.Series(2).AddXY(ChartxA, Gloab_readTempAndHUMInfo(0), FormatDateTime(Now, DateFormat.LongTime), 5)
                    If chbA03Hum.Checked Then AxTChartA.Series(10).AddXY(ChartxA, Gloab_readTempAndHUMInfo(2), FormatDateTime(Now, DateFormat.LongTime), 5)
                Else
                    chbA03.Checked = False
                    chbA03Hum.Checked = False
                End If

                If BreadTemperatureHumidityOK Then
                    If chbB03.Checked Then AxTChartB.Series(2).AddXY(ChartxA, Gloab_readTempAndHUMInfo(1), FormatDateTime(Now, DateFormat.LongTime), 5)
                    If chbB03Hum.Checked Then AxTChartB.Series(10).AddXY(ChartxA, Gloab_readTempAndHUMInfo(3), FormatDateTime(Now, DateFormat.LongTime), 5)
                Else
                    chbB03.Checked = False
                    chbB03Hum.Checked = False
                End If
            Case 4
                If AreadTemperatureHumidityOK Then
                    If chbA04.Checked Then AxTChartA.Series(3).AddXY(ChartxA, Gloab_readTempAndHUMInfo(0), FormatDateTime(Now, DateFormat.LongTime), 5)
                    If chbA04Hum.Checked Then AxTChartA.Series(11).AddXY(ChartxA, Gloab_readTempAndHUMInfo(2), FormatDateTime(Now, DateFormat.LongTime), 5)
                Else
                    chbA04.Checked = False
                    chbA04Hum.Checked = False
                End If

                If BreadTemperatureHumidityOK Then
                    If chbB04.Checked Then AxTChartB.Series(3).AddXY(ChartxA, Gloab_readTempAndHUMInfo(1), FormatDateTime(Now, DateFormat.LongTime), 5)
                    If chbB04Hum.Checked Then AxTChartB.Series(11).AddXY(ChartxA, Gloab_readTempAndHUMInfo(3), FormatDateTime(Now, DateFormat.LongTime), 5)
                Else
                    chbB04.Checked = False
                    chbB04Hum.Checked = False
                End If
            Case 5
                If AreadTemperatureHumidityOK Then
                    If chbA05.Checked Then AxTChartA.Series(4).AddXY(ChartxA, Gloab_readTempAndHUMInfo(0), FormatDateTime(Now, DateFormat.LongTime), 5)
                    If chbA05Hum.Checked Then AxTChartA.Series(12).AddXY(ChartxA, Gloab_readTempAndHUMInfo(2), FormatDateTime(Now, DateFormat.LongTime), 5)
                Else
                    chbA05.Checked = False
                    chbA05Hum.Checked = False
                End If

                If BreadTemperatureHumidityOK Then
                    If chbB05.Checked Then AxTChartB.Series(4).AddXY(ChartxA, Gloab_readTempAndHUMInfo(1), FormatDateTime(Now, DateFormat.LongTime), 5)
                    If chbB05Hum.Checked Then AxTChartB.Series(12).AddXY(ChartxA, Gloab_readTempAndHUMInfo(3), FormatDateTime(Now, DateFormat.LongTime), 5)
                Else
                    chbB05.Checked = False
                    chbB05Hum.Checked = False
                End If
            Case 6
                If AreadTemperatureHumidityOK Then
                    If chbA06.Checked Then AxTChartA.Series(5).AddXY(ChartxA, Gloab_readTempAndHUMInfo(0), FormatDateTime(Now, DateFormat.LongTime), 5)
                    If chbA06Hum.Checked Then AxTChartA.Series(13).AddXY(ChartxA, Gloab_readTempAndHUMInfo(2), FormatDateTime(Now, DateFormat.LongTime), 5)
                Else
                    chbA06.Checked = False
                    chbA06Hum.Checked = False
                End If

                If BreadTemperatureHumidityOK Then
                    If chbB06.Checked Then AxTChartB.Series(5).AddXY(ChartxA, Gloab_readTempAndHUMInfo(1), FormatDateTime(Now, DateFormat.LongTime), 5)
                    If chbB06Hum.Checked Then AxTChartB.Series(13).AddXY(ChartxA, Gloab_readTempAndHUMInfo(3), FormatDateTime(Now, DateFormat.LongTime), 5)
                Else
                    chbB06.Checked = False
                    chbB06Hum.Checked = False
                End If
            Case 7
                If AreadTemperatureHumidityOK Then
                    If chbA07.Checked Then AxTChartA.Series(6).AddXY(ChartxA, Gloab_readTempAndHUMInfo(0), FormatDateTime(Now, DateFormat.LongTime), 5)
                    If chbA07Hum.Checked Then AxTChartA.Series(14).AddXY(ChartxA, Gloab_readTempAndHUMInfo(2), FormatDateTime(Now, DateFormat.LongTime), 5)
                Else
                    chbA07.Checked = False
                    chbA07Hum.Checked = False
                End If

                If BreadTemperatureHumidityOK Then
                    If chbB07.Checked Then AxTChartB.Series(6).AddXY(ChartxA, Gloab_readTempAndHUMInfo(1), FormatDateTime(Now, DateFormat.LongTime), 5)
                    If chbB07Hum.Checked Then AxTChartB.Series(14).AddXY(ChartxA, Gloab_readTempAndHUMInfo(3), FormatDateTime(Now, DateFormat.LongTime), 5)
                Else
                    chbB07.Checked = False
                    chbB07Hum.Checked = False
                End If
            ' ChartxA is increased only after probe 8. All eight probes from one sweep therefore
            ' share one x value, and both charts use it: with ChartxA = 10, probes 1 to 8 plot at
            ' 10, and the next sweep plots at 11.
            Case 8
                If AreadTemperatureHumidityOK Then
                    If chbA08.Checked Then AxTChartA.Series(7).AddXY(ChartxA, Gloab_readTempAndHUMInfo(0), FormatDateTime(Now, DateFormat.LongTime), 5)
                    If chbA08Hum.Checked Then AxTChartA.Series(15).AddXY(ChartxA, Gloab_readTempAndHUMInfo(2), FormatDateTime(Now, DateFormat.LongTime), 5)
                Else
                    chbA08.Checked = False
                    chbA08Hum.Checked = False
                End If

                If BreadTemperatureHumidityOK Then
                    If chbB08.Checked Then AxTChartB.Series(7).AddXY(ChartxA, Gloab_readTempAndHUMInfo(1), FormatDateTime(Now, DateFormat.LongTime), 5)
                    If chbB08Hum.Checked Then AxTChartB.Series(15).AddXY(ChartxA, Gloab_readTempAndHUMInfo(3), FormatDateTime(Now, DateFormat.LongTime), 5)
                Else
                    chbB08.Checked = False
                    chbB08Hum.Checked = False
                End If
                'Add 1 to the XpontA for the trend
                ChartxA = ChartxA + 1
        End Select

        ' This is cleared only after every list, alarm and chart update for the probe has
        ' finished.
        threadFlag = False '手动改变线程已经停止

    End Sub

    ''' <summary>
    ''' Checks one channel A temperature against the limits for probe NO, held at index NO-1. The
    ''' check runs again on every call, so an out-of-range probe repeats the sound or program on
    ''' each read until it is back in range.
    ''' </summary>
    Sub AlarmA(ByVal NO As Integer, ByVal temp As Double)

        ' Both bounds are exclusive. With an upper limit of 30, a reading of 30.00 raises nothing,
        ' while 30.01 does.
        If (temp > AUperLimit(NO - 1) Or temp < ALowerLimit(NO - 1)) Then

            If chbAlarmSound.Checked Then

                ' The wave file name is joined to the application's startup folder, so
                ' txtAWaveFile holds a path relative to that folder.
                PlaySound(Application.StartupPath & "\" & txtAWaveFile.Text)

            End If

            If chbAlarmExecuteApp.Checked Then

                ' The program path is passed exactly as typed, with no base folder added.
                executeFile(txtAExeFile.Text)

            End If

        End If

    End Sub


    ''' <summary>
    ''' This mirrors AlarmA using the B limits and the B file boxes. The two alarm checkboxes are
    ''' shared with channel A.
    ''' </summary>
    Sub AlarmB(ByVal NO As Integer, ByVal temp As Double)

        ' The limits are exclusive, as for channel A: a value equal to a limit does not alarm.
        If (temp > BUperLimit(NO - 1) Or temp < BLowerLimit(NO - 1)) Then
            If chbAlarmSound.Checked Then

                PlaySound(Application.StartupPath & "\" & txtBWaveFile.Text)

            End If

            If chbAlarmExecuteApp.Checked Then

                executeFile(txtBExeFile.Text)

            End If
        End If

    End Sub


    ''' <summary>
    ''' Plays a wave file through a separate PlaySound class that has the same name as this method.
    ''' </summary>
    Public Sub PlaySound(ByVal soundFile As String)

        ' A missing file is ignored, so a bad path gives a silent alarm rather than an error.
        If (File.Exists(soundFile)) Then

            ' A new player instance is created on each call, and nothing else holds a reference to
            ' it.
            Dim sound As PlaySound = New PlaySound()
            sound.playWave(soundFile)

        End If

    End Sub

    ''' <summary>
    ''' Starts an external program when an alarm fires, but only if the file exists.
    ''' </summary>
    Public Sub executeFile(ByVal filePath As String)

        If (File.Exists(filePath)) Then

            ' Shell is called with wait set to False, so it returns at once and the update loop
            ' does not block on the program. The window opens minimized and takes focus.
            Shell(filePath, AppWinStyle.MinimizedFocus, False, -1)

        End If

    End Sub


#End Region

End Class
