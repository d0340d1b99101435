Imports Microsoft.Win32

''' <summary>Feeds the device stand-ins and opens devices on the Detailed Test tab.</summary>
Friend Module OposUi
    ''' <summary>
    ''' Each call adds the label and a line feed to the profile's .scan file. Calls made before the
    ''' device reads therefore leave several labels in order; ScannerEventRules writes 111 and 222
    ''' back to back and sees a count of 2.
    ''' </summary>
    Public Sub Scan(ByVal profile As String, ByVal label As String)
        IO.File.AppendAllText(DeviceFile(profile & ".scan"), label & vbLf)
    End Sub

    ''' <summary>
    ''' Writes the whole file, so only the latest weight is kept. Weights are in thousandths: 1250
    ''' shows as "1.25 lb" with weight unit 0 and as "1.250 kg" with weight unit 1 in the tests
    ''' below.
    ''' </summary>
    Public Sub Weigh(ByVal profile As String, ByVal weight As String)
        IO.File.WriteAllText(DeviceFile(profile & ".weight"), weight)
    End Sub

    ''' <summary>Selects the profile in the Detailed Test lists and opens, claims and enables it.</summary>
    Public Sub DetailedStart(ByVal f As OposAdmin.MainForm, ByVal type As Integer, ByVal name As String)
        ' The type index, 0 for scanners and 1 for scales, picks both the entry in the type list
        ' and the element of the lstDetailedDeviceName array that gets the name.
        f.lstDetailedDeviceType.SelectedIndex = type
        f.lstDetailedDeviceName(type).SelectedItem = name
        ' Open, Claim and Enable must run in this order: Enable on an unclaimed device reports Not
        ' Claimed (103), as ScannerAndScaleShowResultsStatesDataAndWeight checks.
        Click(f.btnDetailedOpen)
        Click(f.btnDetailedClaim)
        Click(f.btnDetailedEnable)
    End Sub
End Module

Public Class SimpleTestTests
    <Fact>
    Public Sub ScannerShowsEachLabelWithItsTypeUntilEnd()
        FreshRegistry()
        WriteProfile(ScannerKey & "front", "", "Nordaria.Opos.Scanner", "Model", "Focus/1690")
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            f.lstSimpleDeviceName(0).SelectedItem = "front"
            ' The start runs inside Answering so that any message box is recorded; the empty
            ' Answered list then shows that a valid profile starts without one.
            Answering(DialogResult.OK, Sub() Click(f.btnStartSimpleScanner))
            Assert.Empty(Answered)
            Scan("front", "012345678905")
            ' The type label joins the symbology name and its number: the 12-digit 012345678905
            ' gives "UPC-A (101)" and ABC-123 gives "Code 128 (110)".
            Assert.True(Pump(2000, Function() f.lblSimpleDataType.Text = "UPC-A (101)"))
            Assert.Equal("012345678905", f.lblSimpleScanData.Text)
            Scan("front", "ABC-123")
            Assert.True(Pump(2000, Function() f.lblSimpleScanData.Text = "ABC-123"))
            Assert.Equal("Code 128 (110)", f.lblSimpleDataType.Text)
            ' Stop clears the data label, and a label scanned afterwards must not appear within
            ' 500 ms, so Pump returning False is the pass here.
            Click(f.btnStopSimpleScanner)
            Assert.Equal("", f.lblSimpleScanData.Text)
            Scan("front", "4006381333931")
            Assert.False(Pump(500, Function() f.lblSimpleScanData.Text <> ""))
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Public Sub ScaleFollowsTheWeightUntilEndAndAveryIsRefused()
        FreshRegistry()
        WriteProfile(ScaleKey & "deli", "", "Nordaria.Opos.Scale", "WeightUnit", "0")
        WriteProfile(ScaleKey & "avery", "", "OPOS.A702.SCALE.SO")
        Weigh("deli", "1250")
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            f.lstSimpleDeviceName(1).SelectedItem = "deli"
            Answering(DialogResult.OK, Sub() Click(f.btnStartSimpleScale))
            Assert.Empty(Answered)
            ' 1250 thousandths with weight unit 0 shows as 1.25 lb with two decimals, and 2500
            ' gives 2.50 lb, so the label follows each new weight while the test runs.
            Assert.True(Pump(2000, Function() f.lblSimpleScaleWeight.Text = "1.25 lb"))
            Weigh("deli", "2500")
            Assert.True(Pump(2000, Function() f.lblSimpleScaleWeight.Text = "2.50 lb"))
            Click(f.btnStopSimpleScale)
            Assert.Equal("", f.lblSimpleScaleWeight.Text)
            Weigh("deli", "3000")
            Assert.False(Pump(500, Function() f.lblSimpleScaleWeight.Text <> ""))

            ' This profile's program ID differs from the working scale's; starting it raises
            ' exactly one notification and leaves the weight label empty.
            f.lstSimpleDeviceName(1).SelectedItem = "avery"
            Answering(DialogResult.OK, Sub() Click(f.btnStartSimpleScale))
            Assert.Contains("OPOS Notification: The Avery Scale Driver", Answered.Single())
            Assert.Equal("", f.lblSimpleScaleWeight.Text)
        Finally
            CloseMain(f)
        End Try
    End Sub

    ''' <summary>Closing the window ends running tests (simple and detailed), so the devices are free for the next run.</summary>
    <Fact>
    Public Sub ClosingEndsRunningTests()
        FreshRegistry()
        WriteProfile(ScannerKey & "till", "", "Nordaria.Opos.Scanner", "Model", "Focus/1690")
        WriteProfile(ScaleKey & "tillscale", "", "Nordaria.Opos.Scale")
        Dim f As OposAdmin.MainForm = OpenMain()
        ' The first window leaves a simple scanner test running and a scale opened and claimed on
        ' the Detailed Test tab, then closes without stopping either.
        f.lstSimpleDeviceName(0).SelectedItem = "till"
        Answering(DialogResult.OK, Sub() Click(f.btnStartSimpleScanner))
        f.lstDetailedDeviceType.SelectedIndex = 1
        Click(f.btnDetailedOpen)
        Click(f.btnDetailedClaim)
        CloseMain(f)
        ' In a new window both types must claim with Success (0); a claim still held by the closed
        ' window would make this fail.
        f = OpenMain()
        Try
            For Each type As Integer In {0, 1}
                f.lstDetailedDeviceType.SelectedIndex = type
                Click(f.btnDetailedOpen)
                Click(f.btnDetailedClaim)
                Assert.Equal("Success (0)", f.lblDetailedResultCode.Text)
                Click(f.btnDetailedClose)
            Next
        Finally
            CloseMain(f)
        End Try
    End Sub
End Class

Public Class DetailedTestTests
    <Fact>
    Public Sub ScannerAndScaleShowResultsStatesDataAndWeight()
        FreshRegistry()
        WriteProfile(ScannerKey & "front", "", "Nordaria.Opos.Scanner", "Model", "Focus/1690")
        WriteProfile(ScaleKey & "back", "", "Nordaria.Opos.Scale", "WeightUnit", "1")
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            f.lstDetailedDeviceName(0).SelectedItem = "front"
            Click(f.btnDetailedOpen)
            Assert.Equal("Success (0)", f.lblDetailedResultCode.Text)
            Assert.Equal("Idle (2)", f.lblDetailedState.Text)
            ' Enable before Claim reports Not Claimed (103), so Claim is done before enabling
            ' again.
            Click(f.btnDetailedEnable)
            Assert.Equal("Not Claimed (103)", f.lblDetailedResultCode.Text)
            Click(f.btnDetailedClaim)
            Click(f.btnDetailedEnable)
            Assert.Equal("Success (0)", f.lblDetailedResultCode.Text)
            Click(f.chkDetailedDecodeData)
            Scan("front", "012345678905")
            Scan("front", "12345670")
            ' Data events are still off, so both labels wait in the queue and the count reaches 2.
            Assert.True(Pump(2000, Function() f.lblDetailedScanDataCount.Text = "2"))
            ' Ticking the data event box delivers one label, the first one scanned. The box then
            ' clears itself and the count drops to 1.
            Click(f.chkDetailedDataEvent)
            Assert.True(Pump(1000, Function() f.lblDetailedScanDataLabel.Text = "012345678905"))
            Assert.Equal("UPC-A (101)", f.lblDetailedScanDataType.Text)
            ' The ASCII label lists each character's decimal code, separated by spaces: '0' is 48
            ' through '9' at 57, so 012345678905 ends in 48 53.
            Assert.Equal("48 49 50 51 52 53 54 55 56 57 48 53", f.lblDetailedScanDataASCII.Text)
            Assert.False(f.chkDetailedDataEvent.Checked)
            Assert.True(Pump(1000, Function() f.lblDetailedScanDataCount.Text = "1"))
            Click(f.btnDetailedClearInput)
            Assert.True(Pump(1000, Function() f.lblDetailedScanDataCount.Text = "0"))
            Click(f.btnDetailedDisable)
            Click(f.btnDetailedRelease)
            Assert.Equal("Success (0)", f.lblDetailedResultCode.Text)
            Click(f.btnDetailedClose)
            Assert.Equal("Closed (1)", f.lblDetailedState.Text)

            Weigh("back", "1250")
            DetailedStart(f, 1, "back")
            ' Weight unit 1 shows kilograms with three decimals, so the maximum weight reads
            ' 15.000 and a weight of 1250 reads 1.250 kg.
            Assert.Equal("15.000", f.lblDetailedMaxWeight.Text)
            Click(f.btnDetailedScaleWeight)
            Assert.Equal("1.250 kg", f.lblDetailedWeightData.Text)
            ' Zero Scale taken at 1250 makes later weights relative: 1500 then reads 1500 − 1250 =
            ' 250 thousandths, which is 0.250 kg.
            Click(f.btnDetailedZeroScale)
            Assert.Equal("Success (0)", f.lblDetailedResultCode.Text)
            Weigh("back", "1500")
            Click(f.btnDetailedScaleWeight)
            Assert.Equal("0.250 kg", f.lblDetailedWeightData.Text)
            Click(f.btnDetailedClose)
            Assert.Equal("Closed (1)", f.lblDetailedState.Text)
        Finally
            CloseMain(f)
        End Try
    End Sub

    ''' <summary>Frozen events wait until thawed; Always re-arms data events; Auto Disable stops reading after a label.</summary>
    <Fact>
    Public Sub ScannerEventRules()
        FreshRegistry()
        WriteProfile(ScannerKey & "front", "", "Nordaria.Opos.Scanner", "Model", "Focus/1690")
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            DetailedStart(f, 0, "front")
            ' Freeze is set first, then Always; ticking Always also ticks the data event box, as
            ' the next assert checks.
            Click(f.chkDetailedFreezeEvents)
            Click(f.chkDetailedDataEventAlways)
            Assert.True(f.chkDetailedDataEvent.Checked)
            Scan("front", "111")
            Scan("front", "222")
            ' While events are frozen, both labels queue (count 2) and the data label stays empty.
            Assert.True(Pump(2000, Function() f.lblDetailedScanDataCount.Text = "2"))
            Assert.Equal("", f.lblDetailedScanData.Text)
            ' Thawing delivers the held events in order, and Always re-arms the data event after
            ' each one. The last label, 222, therefore shows and the count falls to 0.
            Click(f.chkDetailedFreezeEvents)
            Assert.True(Pump(1000, Function() f.lblDetailedScanData.Text = "222"))
            Assert.True(Pump(1000, Function() f.lblDetailedScanDataCount.Text = "0"))

            ' With Auto Disable the device disables itself after delivering 333, so 444 must not
            ' show within 500 ms; Enable is clicked again before 555 can be read.
            Click(f.chkDetailedAutoDisable)
            Scan("front", "333")
            Assert.True(Pump(2000, Function() f.lblDetailedScanData.Text = "333"))
            Scan("front", "444")
            Assert.False(Pump(500, Function() f.lblDetailedScanData.Text = "444"))
            Click(f.btnDetailedEnable)
            Scan("front", "555")
            Assert.True(Pump(2000, Function() f.lblDetailedScanData.Text = "555"))
            Click(f.btnDetailedClose)
        Finally
            CloseMain(f)
        End Try
    End Sub

    ''' <summary>An async read answers at once; its weight comes as a DataEvent, a timeout as an ErrorEvent.</summary>
    <Fact>
    Public Sub ScaleAsyncReadAndStatusNotify()
        FreshRegistry()
        WriteProfile(ScaleKey & "back", "", "Nordaria.Opos.Scale", "WeightUnit", "0")
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            DetailedStart(f, 1, "back")
            ' In async mode the read answers Success (0) at once. With no weight written, a
            ' Timeout (112) result arrives later and the weight label names the 1000 ms timeout.
            Click(f.chkDetailedAsyncScale)
            Click(f.btnDetailedScaleWeight)
            Assert.Equal("Success (0)", f.lblDetailedResultCode.Text)
            Assert.True(Pump(3000, Function() f.lblDetailedResultCode.Text = "Timeout (112)"))
            Assert.Equal("Timed Out (1000 milliseconds)", f.lblDetailedWeightData.Text)
            ' The second async read is started before the weight is written, and 750 then arrives
            ' as 0.75 lb.
            Click(f.btnDetailedScaleWeight)
            Weigh("back", "750")
            Assert.True(Pump(2000, Function() f.lblDetailedWeightData.Text = "0.75 lb"))

            ' Status Notify is set while the device is disabled and succeeds; once enabled, a new
            ' weight of 4000 shows as 4.00 lb without any read being clicked.
            Click(f.btnDetailedDisable)
            Click(f.chkDetailedStatusNotify)
            Assert.Equal("Success (0)", f.lblDetailedResultCode.Text)
            Click(f.btnDetailedEnable)
            Weigh("back", "4000")
            Assert.True(Pump(2000, Function() f.lblDetailedWeightData.Text = "4.00 lb"))
            Click(f.chkDetailedStatusNotify)
            Assert.Equal("Illegal (106)", f.lblDetailedResultCode.Text)
            Assert.True(f.chkDetailedStatusNotify.Checked)
            Click(f.btnDetailedClose)
        Finally
            CloseMain(f)
        End Try
    End Sub

    <Fact>
    Public Sub StatisticsAndDirectIODialogs()
        FreshRegistry()
        WriteProfile(ScannerKey & "stats", "", "Nordaria.Opos.Scanner", "Model", "Focus/1690")
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            DetailedStart(f, 0, "stats")
            Click(f.chkDetailedDataEvent)
            Scan("stats", "012345678905")
            Assert.True(Pump(2000, Function() f.lblDetailedScanData.Text <> ""))
            Dim stats As String = Nothing, code As String = Nothing
            OnDialog(Of OposAdmin.RetrieveStatisticsForm)(Sub(d)
                                                              Click(d.btnRetrieveStatistics)
                                                              stats = d.txtStats.Text
                                                              code = d.lblRetrieveStatsResultCode.Text
                                                          End Sub, Sub() Click(f.btnDetailedRetrieveStatistics))
            ' The statistics text is indented three spaces per level with CR LF line ends, and
            ' ModelName joins the model and the profile name in parentheses.
            Assert.Contains(vbCrLf & "   <Equipment>", stats)
            Assert.Contains(vbCrLf & "      <ModelName>Focus/1690 (stats)</ModelName>", stats)
            Assert.Contains("<Name>GoodScanCount</Name>" & vbCrLf & "   <Value>1</Value>", stats)
            Assert.Equal("Success (0)", code)

            f.lblDetailedResultCode.Text = ""
            OnDialog(Of OposAdmin.DirectIOForm)(Sub(d)
                                                    ' A number past the Integer range is reported and not sent.
                                                    d.txtEventNumber.Text = "99999999999"
                                                    ' Integer tops out at 2,147,483,647, and the eleven
                                                    ' nines exceed it, so the send stops at a message
                                                    ' box.
                                                    Answering(DialogResult.OK, Sub() Click(d.btnSend))
                                                    Assert.Contains(Answered, Function(a) a.StartsWith("Direct IO: Event Number and pData must be whole numbers"))
                                                    Assert.Equal("", f.lblDetailedResultCode.Text)
                                                    d.txtEventNumber.Text = "5"
                                                    d.txtData.Text = "7"
                                                    d.txtString.Text = "abc"
                                                    Click(d.btnSend)
                                                End Sub, Sub() Click(f.btnDetailedDirectIO))
            Assert.Equal("Success (0)", f.lblDetailedResultCode.Text)
            Click(f.btnDetailedClose)
        Finally
            CloseMain(f)
        End Try
    End Sub
End Class

Public Class DeviceInformationTests
    <Fact>
    Public Sub UpdateInfoShowsVersionsOrWhyNot()
        FreshRegistry()
        ' The stored Version 1.12.3 is shown as 1.012.003, with each part after the first padded
        ' to three digits.
        WriteProfile(ScannerKey & "front", "", "Nordaria.Opos.Scanner", "Model", "Focus/1690", "Description", "Front lane", "Version", "1.12.3")
        WriteProfile(ScaleKey & "gone", "", "Nordaria.Opos.Scale")
        Dim f As OposAdmin.MainForm = OpenMain()
        Try
            f.lstInfoDeviceType.SelectedIndex = 0
            ' Deleting or adding a scale profile moves the hidden scale list; the shown scanner is still read.
            f.lstInfoDeviceName(1).SelectedIndex = 0
            Click(f.btnUpdateInfo)
            Assert.Equal("Focus/1690 (front)", f.lblInfoDeviceName.Text)
            Assert.Equal("Front lane", f.lblInfoDeviceDescription.Text)
            Assert.Equal("1.012.003", f.lblInfoSOVersion.Text)
            Assert.Equal("Nordaria.Opos.Scanner stand-in reading front.scan", f.lblInfoSODescription.Text)
            Assert.Equal("1.009.000", f.lblInfoCOVersion.Text)
            Assert.Equal("OPOS Scanner Control Object stand-in", f.lblInfoCODescription.Text)

            ' The scale key is deleted while its name is still listed, so Update Info cannot open
            ' it and reports Unable to open device (109) in the name label.
            Registry.LocalMachine.DeleteSubKeyTree(ScaleKey & "gone")
            f.lstInfoDeviceType.SelectedIndex = 1
            Click(f.btnUpdateInfo)
            Assert.Equal("Unable to open device (109)", f.lblInfoDeviceName.Text)

            f.lstSimpleDeviceName(0).SelectedItem = "front"
            ' While the simple test holds the scanner, Update Info shows one notification instead
            ' and leaves the name label empty; the test is then stopped.
            Answering(DialogResult.OK, Sub() Click(f.btnStartSimpleScanner))
            f.lstInfoDeviceType.SelectedIndex = 0
            Answering(DialogResult.OK, Sub() Click(f.btnUpdateInfo))
            Assert.StartsWith("OPOS Notification: In order to update information about device", Answered.Single())
            Assert.Equal("", f.lblInfoDeviceName.Text)
            Click(f.btnStopSimpleScanner)
        Finally
            CloseMain(f)
        End Try
    End Sub
End Class
