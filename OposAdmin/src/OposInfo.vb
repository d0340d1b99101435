''' <summary>
''' Holds the help text shown for each control on the profile, test and detailed-operation screens,
''' one public String field per control, grouped by tab under heading comments. A Module's members
''' are shared and reachable by bare name from code in the same namespace, so any form can read a
''' field without qualifying it. Each value is built once, when the module's fields are initialized,
''' by joining literals with &amp;. vbCrLf splits a long explanation into separate display lines so
''' the text stays narrow. The fields are variables rather than constants, so code may assign a new
''' value at run time, and every later reader sees that value.
''' </summary>
Module OposInfo
    'Text used for tooltips
    '-------------------------------New Profile Tab-----------------------------------------

    Public DeviceType As String = "Selects the class of OPOS device to use."
    ''' <summary>
    ''' Carries the same wording as NewModelNumber, but as one unbroken literal with no vbCrLf, so
    ''' it displays as a single line.
    ''' </summary>
    Public ModelNumber As String = "This setting should match the model number of your scanner."
    ''' <summary>
    ''' The trailing " _" only continues the expression onto the next source line and adds no
    ''' characters; the one line break in the resulting text comes from vbCrLf, giving two display
    ''' lines.
    ''' </summary>
    Public ScaleDisplay As String = "If your scale is configured to use a display, " & vbCrLf & _
                                        "select Yes.  Otherwise, select No."
    Public DeviceName As String = "Select the name of the device " & vbCrLf & _
                                        "you wish to test."
    ''' <summary>
    ''' Describes a reconfiguration that may not succeed ("will attempt"), so the wording stays
    ''' accurate whether or not the operation completes.
    ''' </summary>
    Public DeviceProgram As String = "Clicking this button will attempt to reconfigure " & vbCrLf & _
                                        "the selected device to work with the Honeywell OPOS driver."
    Public ScaleWeightUnit As String = "Select the measure of weight " & vbCrLf & _
                                        "the scale will report."
    ''' <summary>
    ''' Covers only the log-level selector itself; LogLevelInfo, under its own heading at the end of
    ''' the module, is the separate field for per-level detail.
    ''' </summary>
    Public LogLevel As String = "This option controls the amount of information " & vbCrLf & _
                                        "logged within the Service Object."
    Public NewInterface As String = "Select the interface used to connect" & vbCrLf & _
                                        " the scanner and/or scale to the PC."
    Public NewComPort As String = "Select the serial port the device will be connected to."
    ''' <summary>
    ''' Three literals joined by two vbCrLf give three display lines. The text tells the user that
    ''' the profile name typed here is the value later passed to the OPOS Open method, so the saved
    ''' name and the name an application opens must match exactly.
    ''' </summary>
    Public NewDeviceName As String = "Enter the name of the profile to create. " & vbCrLf & _
                                        "To use this device profile, you will use this " & vbCrLf & _
                                        "value in the Open method."
    ''' <summary>
    ''' Promises a reset of every field on the new-profile tab to its default, so a field added to
    ''' that tab should be covered by the reset for this text to stay true.
    ''' </summary>
    Public NewClear As String = "Clicking this button will reset all of " & vbCrLf & _
                                        "the fields to their default values."
    Public NewScale As String = "If your scanner supports a scale, and you wish to " & vbCrLf & _
                                        "use the scale with OPOS please select Yes."
    Public NewModelNumber As String = "This setting should match the model " & vbCrLf & _
                                        "number of your scanner."
    ''' <summary>
    ''' One literal with no vbCrLf, so it shows as a single long line unless the displaying control
    ''' wraps it. ExistingScaleType carries the same words split across two lines.
    ''' </summary>
    Public NewScaleType As String = "If the scanner supports a scale, select whether it uses one or two cables to connect to the PC."
    ''' <summary>
    ''' The value ends with vbCrLf. Two line breaks in total, "...all of" / "...new profile." /
    ''' empty, so the text finishes with a blank trailing line.
    ''' </summary>
    Public NewSave As String = "Clicking this button will save all of " & vbCrLf & _
                                        "the fields as new profile." & vbCrLf
    '---------------------------------Existing Profile Tab-----------------------------------

    Public ExistingDelete As String = "Clicking this button will remove the selected " & vbCrLf & _
                                        "OPOS profile from the computer."
    ''' <summary>
    ''' Tells the user that nothing reaches the registry until this button is pressed, so a change
    ''' that saves existing-profile edits at any other moment would make this text untrue.
    ''' </summary>
    Public ExistingSave As String = "This button will attempt to save the settings to the registry.  " & vbCrLf & _
                                        "No changes will be stored until you click this button."
    Public ExistingComPort As String = "Select the serial port the device " & vbCrLf & _
                                        "will be connected to."
    Public ExistingInterface As String = "Select the interface used to connect the " & vbCrLf & _
                                        "scanner and/or scale to the PC."
    Public ExistingDeviceName As String = "This will allow you to select the available " & vbCrLf & _
                                        "OPOS profiles that can be modified."
    ''' <summary>
    ''' Same wording as NewScale, kept on one line here instead of being split with vbCrLf.
    ''' </summary>
    Public ExistingScale As String = "If your scanner supports a scale, and you wish to use the scale with OPOS please select Yes."
    Public ExistingScaleType As String = "If the scanner supports a scale, select whether it " & vbCrLf & _
                                        "uses one or two cables to connect to the PC."
    '-----------------------------------------------Simple Test Tab-------------------------

    Public SimpleScannerEnd As String = "This button will end the simple test for a device.  " & vbCrLf & _
                                        "When this button is pressed, the device will be " & vbCrLf & _
                                        "disabled and no more data will be received from the device."
    ''' <summary>
    ''' The Begin and End texts for the scanner and the scale are word-for-word alike, but each
    ''' lives in its own field so either control's wording can change without touching the other.
    ''' </summary>
    Public SimpleScaleBegin As String = "This button will begin a simple test of the selected device." & vbCrLf & _
                                        "A simple test will enable a device and allow it to display " & vbCrLf & _
                                        "data as it is received by the service object."
    Public SimpleScaleEnd As String = "This button will end the simple test for a device.  " & vbCrLf & _
                                        "When this button is pressed, the device will be " & vbCrLf & _
                                        "disabled and no more data will be received from the device."
    Public SimpleScannerBegin As String = "This button will begin a simple test of the selected device. " & vbCrLf & _
                                        "A simple test will enable a device and allow it to display " & vbCrLf & _
                                        "data as it is received by the service object."
    Public SimpleDataType As String = "This shows the type of last scan " & vbCrLf & _
                                        "barcode decoded by used device"
    Public SimpleScanData As String = "This shows the last scan barcode " & vbCrLf & _
                                        "decoded by used device"
    Public SimpleScaleWeight As String = "This shows the latest weight read " & vbCrLf & _
                                        "from scale device"
    ''' <summary>
    ''' Joined with &amp; but with no vbCrLf, so the two source lines render as one line. The text
    ''' names the global Zero Weight Suppression setting, so it explains a missing zero reading on a
    ''' single-cable scale rather than describing a button.
    ''' </summary>
    Public ZeroWeightNotice As String = "Note, Zero (0) Weight responses are currently prohibited for Single-Cable Scale " & _
                                        "by the value of Global Configuration setting Zero Weight Suppression (Single-Cable Scale)."
    
    '----------------------------------------------- Detailed Tab-------------------------
    Public DetailedRetrieveStatistics As String = "This button will invoke the OPOS Retrive Statistics method.  " & vbCrLf & _
                                        "This method allows an application to retrive statistics from a Service Object."
    ''' <summary>
    ''' Under OPOS, while FreezeEvents is true the control holds events back and delivers them after
    ''' it returns to false. The text describes that hold, tied to the checkbox state.
    ''' </summary>
    Public DetailedFreezeEvents As String = "When this option is checked, the FreezeEvents property is true.  " & vbCrLf & _
                                        "This will prevent all OPOS events from firing until this option is unchecked."
    ''' <summary>
    ''' With AutoDisable true, OPOS sets DeviceEnabled to false once a data event is queued, so each
    ''' further read needs the device enabled again.
    ''' </summary>
    Public DetailedAutoDisable As String = "This box will allow you to set the value of the Autodisable property. " & vbCrLf & _
                                        " When this box is checked, the device will automatically be disabled " & vbCrLf & _
                                        "when a new data event is enqueued."
    Public DetailedClearInput As String = "This button will invoke the OPOS ClearInput method.  " & vbCrLf & _
                                        "This method will delete any enqueued input."
    Public DetailedDirectIO As String = "This button will invoke the OPOS DirectIO method.  " & vbCrLf & _
                                        "This method allows an application to communicated directly with a Service Object."
    Public DetailedDisable As String = "This button will set the OPOS DeviceEnabled property to false.  " & vbCrLf & _
                                        "This will disable the device and stop acquiring data from the device."
    Public DetailedClose As String = "This button will invoke the OPOS Close method.  This method remove " & vbCrLf & _
                                        "the connection between the Control Object and the Service Object."
    Public DetailedRelease As String = "This button will invoke the OPOS Release method.  " & vbCrLf & _
                                        "This method will allow other applications to Claim the device."
    Public DetailedEnable As String = "This button will set the DeviceEnabled property to true.  " & vbCrLf & _
                                        "This will enable the device and allow the service to acquire data from the device."
    Public DetailedClaim As String = "This button will invoke the OPOS Claim method.  " & vbCrLf & _
                                        "This method will aquire the device for exclusive use."
    Public DetailedOpen As String = "This button will invoke the OPOS Open method.  " & vbCrLf & _
                                        "This method will establish a link between the Control Object and the Service Object."
    'Parameters
    Public DetailedResultCode As String = "This is the return code sent back by" & vbCrLf & _
                                        " last call of OPOS method"
    ''' <summary>
    ''' Describes the control's State property, the current state of the OPOS control, shown beside
    ''' the result code of the last call.
    ''' </summary>
    Public DetailedState As String = "This is the current state " & vbCrLf & _
                                        "of the OPOS control"
    Public DetailedDecodeData As String = "This box controls the DecodeData property.  " & vbCrLf & _
                                        "When this box is checked, the symbology of " & vbCrLf & _
                                        "the bar code will be returned on a data event."
    ''' <summary>
    ''' OPOS clears DataEventEnabled each time a data event is delivered. This option turns it back
    ''' on after every event so data keeps arriving without the user re-checking DetailedDataEvent.
    ''' </summary>
    Public DetailedDataEventAlways As String = "When this box is checked, the DataEventEnabled " & vbCrLf & _
                                        "property will be set to true when a data event is received."
    ''' <summary>
    ''' Without DataEventEnabled, scan data stays queued rather than being delivered, which is why
    ''' the text says no data events fire until the box is checked.
    ''' </summary>
    Public DetailedDataEvent As String = "This box will control the firing of a data event.  " & vbCrLf & _
                                        "No data events from a scanner will be fired " & vbCrLf & _
                                        "unless this box is checked."
    Public DetailedScanDataASCII As String = "This shows the last scan barcode " & vbCrLf & _
                                        "decoded by used device and converted"
    Public DetailedScanData As String = "This shows the last scan barcode " & vbCrLf & _
                                        "decoded by used device"
    Public DetailedScanDataType As String = "This shows the type of last scan " & vbCrLf & _
                                        "barcode decoded by used device"
    Public DetailedScanDataCount As String = "This shows the number of " & vbCrLf & _
                                        "scans enqueued so far"
    ''' <summary>
    ''' In asynchronous mode ReadWeight returns at once and the weight arrives later through a data
    ''' event. In synchronous mode the call waits and returns the weight directly.
    ''' </summary>
    Public DetailedAsyncScale As String = "This box will control the value of the asynchronous mode for a scale.  " & vbCrLf & _
                                        "When this box is checked, a call to the ReadWeight method will " & vbCrLf & _
                                        "return immediately and when weight data is available, a Data Event will be fired."
    ''' <summary>
    ''' The two limits describe one weight: 0.6 lb × 0.4536 kg/lb ≈ 0.272 kg, shown rounded to 0.27
    ''' kg.
    ''' </summary>
    Public DetailedZeroScale As String = "This button will invoke the OPOS ZeroScale method.  " & vbCrLf & _
                                        "This method will zero a scale. Note that zero scale will " & vbCrLf & _
                                        "work if only for weight less than 0.6 lb (0.27 kg)"
    ''' <summary>
    ''' Pairs with DetailedAsyncScale. Whether this button's ReadWeight call returns the weight
    ''' directly or through a later data event depends on that checkbox.
    ''' </summary>
    Public DetailedScaleWeight As String = "This button will invoke the OPOS ReadWeight method.  " & vbCrLf & _
                                        "This method will attempt to retrieve a weight from a scale."
    ''' <summary>
    ''' Describes the scale's maximum readable weight, a device value shown read-only next to the
    ''' latest reading described by DetailedWeightData.
    ''' </summary>
    Public DetailedMaxWeight As String = "This is the maximum weight that scale device can read"
    Public DetailedWeightData As String = "This shows the latest weight read from scale device."


    '------------------------------------ Common Buttons-------------------------------------------------
    Public TabControlButtons As String = "These buttons allow you to perform different operations " & vbCrLf & _
                                        "within the MetrOPOS Administrator."


    '------------------------------------ Log Level information for tooltip-------------------------------------------------
    Public LogLevelInfo As String = ""

End Module
