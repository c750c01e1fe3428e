' Sets up the main form and connects it to the device object. The constructor sets start flags and
' default file folders before InitializeComponent builds the designer controls. Form1_Load then
' loads the fast beam steering lookup table and exits if it fails. It goes on to build the loggers
' and cache Type objects for exact type checks, fill the combo boxes, and create the device
' through CreateDutClass. It also sizes the gain sliders, creates the timers, and arranges the tab
' pages before clearing GUI_STARTING_UP. AttachEventsToDutClass and RemoveEventsFromDutClass
' mirror each other, so a device object should be detached before another one replaces it.
Option Explicit On
Imports System.ComponentModel
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Xml.Serialization
Imports F5xx8_DLL

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form1_Load reads dut's properties right after calling CreateDutClass, so that call must
    ''' leave dut set. Its events are wired by AddHandler and reflection in AttachEventsToDutClass.
    ''' </summary>
    Private WithEvents dut As F5xx8_DLL.F5xx8
    ''' <summary>
    ''' Created disabled in Form1_Load with the USB_HARDWARE_SCAN_INTERVAL_MS interval. Load also
    ''' calls its tick handler once directly at the end.
    ''' </summary>
    Private WithEvents tmrDutConnection As Timer
    ''' <summary>
    ''' A 400 ms timer created in Form1_Load. SliderDelaySender and sliderDelayEvent are cleared
    ''' there before it exists.
    ''' </summary>
    Private WithEvents tmrSliderDelaySend As Timer

    ''' <summary>
    ''' The flags are set before InitializeComponent. Any handler raised while the designer code
    ''' builds controls therefore already sees GUI_STARTING_UP True and the others False.
    ''' </summary>
    Public Sub New()
        VALID_ADAPTER_CONNECTED = False
        SETTING_DEFAULT_VALUES = False
        CONTROL_CHANGED_VALUE = False
        GUI_DISPLAYED = False
        GUI_STARTING_UP = True
        FBS_COMMAND_EXECUTED = False
        RUNNING_MACRO = False
        needsSpiConfiguration = True
        SEND_SLIDER_DATA = False
        ' -1 can never be a real interface count, so it differs from whatever count is first
        ' found.
        _connectedInterfaceCount = -1
        ' The lookup table and settings folders all start as the executable's folder. The default
        ' fast beam steering table is expected to sit beside the executable.
        defaultLutPath = Path.GetDirectoryName(Application.ExecutablePath)
        defaultFbsLutPath = Path.Combine(defaultLutPath, defaultF5268FbsLutName)
        fbsLutOpenPath = defaultLutPath
        txGainLutOpenPath = defaultLutPath
        rxGainLutOpenPath = defaultLutPath
        defaultSettingsPath = Path.GetDirectoryName(Application.ExecutablePath)
        defaultSettingsFileNamePath = Path.Combine(defaultSettingsPath, defaultSettingsFileName)
        deviceSettingOpenPath = defaultSettingsPath
        TOGGLE_MODE_ACTIVE = True
        FORM_EMPTY_HANDLE = New IntPtr(0)
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' massive form load method.
    '''    1) load files
    '''    2) create controls, internal data structures
    '''    3) modify controls internally based on features
    '''    4) modify controls internally based on user settings
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' form handle for passing this form as an owner on messageboxes after showdialog
        FORM_HANDLE = Me.Handle
        ' KeyPreview lets the form see key events before the focused control does.
        DoubleBufferControls(Me)
        Me.KeyPreview = True
        Try
            ' The table loader receives the form itself. Any exception it throws leads to the
            ' centered message box and the exit below.
            fbsLut = New f5xx8_FastBeamSteeringLut(defaultFbsLutPath, Me)
        Catch ex As Exception
            Using New CenteredMessageBox(Me)
                MessageBox.Show("Unable to load the required default fast beam steering lookup table file." & vbCrLf &
                                defaultFbsLutPath & vbCrLf &
                                "Please make sure the file is present.  Please restore the file or reinstall the software." & vbCrLf &
                                "The application will now exit.")
            End Using
            ' Application.Exit returns to its caller, so the rest of Form1_Load still runs before
            ' the form closes.
            Application.Exit()
        End Try

        ' create logger
        logBitFieldObj = New logWindow(Me, txtBitFieldLog, chkEnableBitFieldLog)
        ' Each logWindow pairs an output text box with the checkbox that enables it.
        logRegisterObj = New logWindow(Me, txtRegisterLog, chkEnableRegLog)

        ' dummy test checkbox for register read/write log
        Dim dummyCheck As New CheckBox()
        ' This checkbox is never added to the form, so no user can uncheck it and the register
        ' read/write log stays enabled.
        dummyCheck.Checked = True
        logDebugRegisterObj = New logWindow(Me, txtRegisterRdWrLog, dummyCheck)

        SliderDelaySender = Nothing
        sliderDelayEvent = Nothing

        ' create Type storage for pseudo-Type-switch
        ME_TYPE = Me.GetType
        ' Each control is created only to read its runtime Type. Later code tests obj.GetType() =
        ' X, which is an exact match, so a subclass of ComboBox would not equal COMBOBOX_TYPE.
        TRACKBAR_TYPE = (New gTrackBar).GetType
        ZALNORIA_TRACKBAR_TYPE = (New calneTia).GetType
        COMBOBOX_TYPE = (New ComboBox).GetType
        CHECKBOX_TYPE = (New CheckBox).GetType
        CHECKBOX_LABEL_TYPE = (New checkBoxWithLabel).GetType
        INVERTED_CHECKBOX_TYPE = (New InvertedCheckbox).GetType
        NUMERIC_UPDOWN_TYPE = (New NumericUpDown).GetType
        ' The "TEST" name is irrelevant; only the Type of the event args is kept.
        PROPERTY_CHANGED_EVENT_TYPE = (New PropertyChangedEventArgs("TEST")).GetType()

        ' create register property data type storage for pseudo-Type-switch
        BOOLEAN_TYPE = False.GetType
        BYTE_TYPE = CByte(0).GetType
        USHORT_TYPE = CUShort(0).GetType
        SHORT_TYPE = CShort(0).GetType

        ' create register property array object Type storage for pseudo-Type-array matching
        UINT16_TYPE = New UInt16().GetType
        INT16_TYPE = New Int16().GetType
        UINT32_TYPE = New UInt32().GetType
        INT32_TYPE = New Int32().GetType
        UINT64_TYPE = New UInt64().GetType
        INT64_TYPE = New Int64().GetType

        ' create register property array data type storage for pseudo-Type-switch
        INTEGER_TYPE = CInt(0).GetType
        DOUBLE_TYPE = CDbl(0).GetType
        SINGLE_TYPE = CSng(0).GetType
        DECIMAL_TYPE = CDec(0).GetType

        ' create MenuItem type storage for pseudo-Type-switch
        MENUITEM_TYPE = VerifyEveryWriteToolStripMenuItem.GetType()

        ' create storage for dynamically attached control event handlers
        controlDictionaryToField = New Dictionary(Of String, List(Of String))()
        controlDictionaryReadOnlyFields = New Dictionary(Of String, List(Of String))()
        controlDictionaryDuplicates = New Dictionary(Of String, List(Of String))()
        controlDictionarySyncControls = New Dictionary(Of String, List(Of String))()
        controlDictionarySyncPairs = New Dictionary(Of String, ControlNameSyncList)()

        Me.DoubleBuffered = True

        ' initial controls and add values
        Dim i As Integer

        ' List index equals chip address, so index 5 holds "5".
        For i = 0 To 15
            cbChipAddress.Items.Add(i.ToString)
        Next

        ' Write clock choices in MHz. Index 3, "1.0", is selected further down once all lists are
        ' filled.
        cbChipWriteMHz.Items.Add("0.001")
        cbChipWriteMHz.Items.Add("0.01")
        cbChipWriteMHz.Items.Add("0.1")
        cbChipWriteMHz.Items.Add("1.0")
        cbChipWriteMHz.Items.Add("2.0")
        cbChipWriteMHz.Items.Add("5.0")
        cbChipWriteMHz.Items.Add("10.0")
        cbChipWriteMHz.Items.Add("15.0")
        cbChipWriteMHz.Items.Add("20.0")
        cbChipWriteMHz.Items.Add("25.0")
        cbChipWriteMHz.Items.Add("30.0")

        ' The read clock list stops at 10.0 MHz, so the same index 3 again means "1.0".
        cbChipReadMHz.Items.Add("0.001")
        cbChipReadMHz.Items.Add("0.01")
        cbChipReadMHz.Items.Add("0.1")
        cbChipReadMHz.Items.Add("1.0")
        cbChipReadMHz.Items.Add("2.0")
        cbChipReadMHz.Items.Add("5.0")
        cbChipReadMHz.Items.Add("10.0")

        cbChipAddress.SelectedIndex = 0
        ' The device object is created here, before any line below reads dut.
        Call CreateDutClass("F5268_2P5")
        ' The lookup table enables come from the checkboxes' designer state, so that state decides
        ' the slider ranges below.
        dut.TX_VGA_LUT_ENABLED = chkTxGainTableEnable.Checked
        dut.RX_VGA_LUT_ENABLED = chkRxGainTableEnable.Checked
        ' With the TX table on, each slider steps through table indices 0 to TX_VGA_LUT_SIZE - 1
        ' one at a time; a size of 64 gives a maximum of 63. Each correction spinner is then
        ' disabled and set to 0.
        If (dut.TX_VGA_LUT_ENABLED) Then
            Dim zalnoriaTrkTxSetMaxVal As Integer = dut.TX_VGA_LUT_SIZE - 1
            zalnoriaTrkTxGainSetH1.maxValue = zalnoriaTrkTxSetMaxVal
            zalnoriaTrkTxGainSetH2.maxValue = zalnoriaTrkTxSetMaxVal
            zalnoriaTrkTxGainSetH3.maxValue = zalnoriaTrkTxSetMaxVal
            zalnoriaTrkTxGainSetH4.maxValue = zalnoriaTrkTxSetMaxVal
            zalnoriaTrkTxGainSetV1.maxValue = zalnoriaTrkTxSetMaxVal
            zalnoriaTrkTxGainSetV2.maxValue = zalnoriaTrkTxSetMaxVal
            zalnoriaTrkTxGainSetV3.maxValue = zalnoriaTrkTxSetMaxVal
            zalnoriaTrkTxGainSetV4.maxValue = zalnoriaTrkTxSetMaxVal
            zalnoriaTrkTxGainSetH1.ChangeSmall = 1
            zalnoriaTrkTxGainSetH2.ChangeSmall = 1
            zalnoriaTrkTxGainSetH3.ChangeSmall = 1
            zalnoriaTrkTxGainSetH4.ChangeSmall = 1
            zalnoriaTrkTxGainSetV1.ChangeSmall = 1
            zalnoriaTrkTxGainSetV2.ChangeSmall = 1
            zalnoriaTrkTxGainSetV3.ChangeSmall = 1
            zalnoriaTrkTxGainSetV4.ChangeSmall = 1
            zalnoriaTrkTxGainSetH1.ChangeIncrement = 1
            zalnoriaTrkTxGainSetH2.ChangeIncrement = 1
            zalnoriaTrkTxGainSetH3.ChangeIncrement = 1
            zalnoriaTrkTxGainSetH4.ChangeIncrement = 1
            zalnoriaTrkTxGainSetV1.ChangeIncrement = 1
            zalnoriaTrkTxGainSetV2.ChangeIncrement = 1
            zalnoriaTrkTxGainSetV3.ChangeIncrement = 1
            zalnoriaTrkTxGainSetV4.ChangeIncrement = 1
            nudTxGainCorrH.Enabled = False
            nudTxGainCorrH.Value = 0
            nudTxGainCorrV.Enabled = False
            nudTxGainCorrV.Value = 0
        Else
            ' Without the table, the sliders move in steps of 4 up to 252, which gives 64
            ' positions (0, 4, ..., 252). The correction spinners are enabled with a value of 3.
            Dim zalnoriaTrkTxSetMaxVal As Integer = 252
            zalnoriaTrkTxGainSetH1.maxValue = zalnoriaTrkTxSetMaxVal
            zalnoriaTrkTxGainSetH2.maxValue = zalnoriaTrkTxSetMaxVal
            zalnoriaTrkTxGainSetH3.maxValue = zalnoriaTrkTxSetMaxVal
            zalnoriaTrkTxGainSetH4.maxValue = zalnoriaTrkTxSetMaxVal
            zalnoriaTrkTxGainSetV1.maxValue = zalnoriaTrkTxSetMaxVal
            zalnoriaTrkTxGainSetV2.maxValue = zalnoriaTrkTxSetMaxVal
            zalnoriaTrkTxGainSetV3.maxValue = zalnoriaTrkTxSetMaxVal
            zalnoriaTrkTxGainSetV4.maxValue = zalnoriaTrkTxSetMaxVal
            zalnoriaTrkTxGainSetH1.ChangeSmall = 4
            zalnoriaTrkTxGainSetH2.ChangeSmall = 4
            zalnoriaTrkTxGainSetH3.ChangeSmall = 4
            zalnoriaTrkTxGainSetH4.ChangeSmall = 4
            zalnoriaTrkTxGainSetV1.ChangeSmall = 4
            zalnoriaTrkTxGainSetV2.ChangeSmall = 4
            zalnoriaTrkTxGainSetV3.ChangeSmall = 4
            zalnoriaTrkTxGainSetV4.ChangeSmall = 4
            zalnoriaTrkTxGainSetH1.ChangeIncrement = 4
            zalnoriaTrkTxGainSetH2.ChangeIncrement = 4
            zalnoriaTrkTxGainSetH3.ChangeIncrement = 4
            zalnoriaTrkTxGainSetH4.ChangeIncrement = 4
            zalnoriaTrkTxGainSetV1.ChangeIncrement = 4
            zalnoriaTrkTxGainSetV2.ChangeIncrement = 4
            zalnoriaTrkTxGainSetV3.ChangeIncrement = 4
            zalnoriaTrkTxGainSetV4.ChangeIncrement = 4
            nudTxGainCorrH.Enabled = True
            nudTxGainCorrH.Value = 3
            nudTxGainCorrV.Enabled = True
            nudTxGainCorrV.Value = 3
        End If

        ' The RX sliders follow the same rule, using RX_VGA_LUT_SIZE and the RX correction
        ' spinners.
        If (dut.RX_VGA_LUT_ENABLED) Then
            Dim zalnoriaTrkRxSetMaxVal As Integer = dut.RX_VGA_LUT_SIZE - 1
            zalnoriaTrkRxGainSetH1.maxValue = zalnoriaTrkRxSetMaxVal
            zalnoriaTrkRxGainSetH2.maxValue = zalnoriaTrkRxSetMaxVal
            zalnoriaTrkRxGainSetH3.maxValue = zalnoriaTrkRxSetMaxVal
            zalnoriaTrkRxGainSetH4.maxValue = zalnoriaTrkRxSetMaxVal
            zalnoriaTrkRxGainSetV1.maxValue = zalnoriaTrkRxSetMaxVal
            zalnoriaTrkRxGainSetV2.maxValue = zalnoriaTrkRxSetMaxVal
            zalnoriaTrkRxGainSetV3.maxValue = zalnoriaTrkRxSetMaxVal
            zalnoriaTrkRxGainSetV4.maxValue = zalnoriaTrkRxSetMaxVal
            zalnoriaTrkRxGainSetH1.ChangeIncrement = 1
            zalnoriaTrkRxGainSetH2.ChangeIncrement = 1
            zalnoriaTrkRxGainSetH3.ChangeIncrement = 1
            zalnoriaTrkRxGainSetH4.ChangeIncrement = 1
            zalnoriaTrkRxGainSetV1.ChangeIncrement = 1
            zalnoriaTrkRxGainSetV2.ChangeIncrement = 1
            zalnoriaTrkRxGainSetV3.ChangeIncrement = 1
            zalnoriaTrkRxGainSetV4.ChangeIncrement = 1
            zalnoriaTrkRxGainSetH1.ChangeSmall = 1
            zalnoriaTrkRxGainSetH2.ChangeSmall = 1
            zalnoriaTrkRxGainSetH3.ChangeSmall = 1
            zalnoriaTrkRxGainSetH4.ChangeSmall = 1
            zalnoriaTrkRxGainSetV1.ChangeSmall = 1
            zalnoriaTrkRxGainSetV2.ChangeSmall = 1
            zalnoriaTrkRxGainSetV3.ChangeSmall = 1
            zalnoriaTrkRxGainSetV4.ChangeSmall = 1
            nudRxGainCorrH.Enabled = False
            nudRxGainCorrH.Value = 0
            nudRxGainCorrV.Enabled = False
            nudRxGainCorrV.Value = 0
        Else
            Dim zalnoriaTrkRxSetMaxVal As Integer = 252
            zalnoriaTrkRxGainSetH1.maxValue = zalnoriaTrkRxSetMaxVal
            zalnoriaTrkRxGainSetH2.maxValue = zalnoriaTrkRxSetMaxVal
            zalnoriaTrkRxGainSetH3.maxValue = zalnoriaTrkRxSetMaxVal
            zalnoriaTrkRxGainSetH4.maxValue = zalnoriaTrkRxSetMaxVal
            zalnoriaTrkRxGainSetV1.maxValue = zalnoriaTrkRxSetMaxVal
            zalnoriaTrkRxGainSetV2.maxValue = zalnoriaTrkRxSetMaxVal
            zalnoriaTrkRxGainSetV3.maxValue = zalnoriaTrkRxSetMaxVal
            zalnoriaTrkRxGainSetV4.maxValue = zalnoriaTrkRxSetMaxVal
            zalnoriaTrkRxGainSetH1.ChangeSmall = 4
            zalnoriaTrkRxGainSetH2.ChangeSmall = 4
            zalnoriaTrkRxGainSetH3.ChangeSmall = 4
            zalnoriaTrkRxGainSetH4.ChangeSmall = 4
            zalnoriaTrkRxGainSetV1.ChangeSmall = 4
            zalnoriaTrkRxGainSetV2.ChangeSmall = 4
            zalnoriaTrkRxGainSetV3.ChangeSmall = 4
            zalnoriaTrkRxGainSetV4.ChangeSmall = 4
            zalnoriaTrkRxGainSetH1.ChangeIncrement = 4
            zalnoriaTrkRxGainSetH2.ChangeIncrement = 4
            zalnoriaTrkRxGainSetH3.ChangeIncrement = 4
            zalnoriaTrkRxGainSetH4.ChangeIncrement = 4
            zalnoriaTrkRxGainSetV1.ChangeIncrement = 4
            zalnoriaTrkRxGainSetV2.ChangeIncrement = 4
            zalnoriaTrkRxGainSetV3.ChangeIncrement = 4
            zalnoriaTrkRxGainSetV4.ChangeIncrement = 4
            nudRxGainCorrH.Enabled = True
            nudRxGainCorrH.Value = 3
            nudRxGainCorrV.Enabled = True
            nudRxGainCorrV.Value = 3
        End If

        Dim nameLst As List(Of String) = dut.RegPropertyNames
        For Each prop As String In nameLst
            ' Replace removes every occurrence, not just a prefix or suffix. "REG_TX_GAIN_ADDR"
            ' becomes "TX_GAIN", and a name with "REG_" inside it would lose that part too.
            prop = prop.Replace("REG_", "")
            prop = prop.Replace("_ADDR", "")
            cbRegisterNames.Items.Add(prop)
        Next

        cbChipDeviceType.Items.Clear()
        ' A separate generic device object reports through the same write and read handlers. It
        ' only supplies the device list here. Names containing "UNKNOWN" or "3P3" are left out,
        ' and Or evaluates both tests.
        dut_generic = New F5xx8_DLL.F5xxx_Generic()
        AddHandler dut_generic.RegisterWritten, AddressOf Me.dutClass_registerWritten
        AddHandler dut_generic.RegisterRead, AddressOf Me.dutClass_registerRead
        For Each suppDevice As String In dut_generic.SUPPORTED_DEVICES
            If suppDevice.Contains("UNKNOWN") Or suppDevice.Contains("3P3") Then
                ' do nothing
            Else
                cbChipDeviceType.Items.Add(suppDevice)
            End If
        Next

        ' The selections are made only after the lists are filled. Index 0 of the device list
        ' needs at least one entry to have passed the filter, otherwise setting SelectedIndex
        ' throws. GUI_STARTING_UP is still True while these changes raise events.
        cbChipWriteMHz.SelectedIndex = 3
        cbChipReadMHz.SelectedIndex = 3
        cbChipDeviceType.SelectedIndex = 0

        ' Every timer starts disabled, with its tick handler attached through AddHandler.
        tmrDutConnection = New Timer()
        tmrDutConnection.Interval = USB_HARDWARE_SCAN_INTERVAL_MS
        tmrDutConnection.Enabled = False
        AddHandler tmrDutConnection.Tick, AddressOf Me.tmrDutConnection_Tick

        tmrAutoClose = New Timer()
        ' The auto-close timer waits 10 s and the progress bar clear timer waits 1 s.
        tmrAutoClose.Interval = 10000
        tmrAutoClose.Enabled = False
        AddHandler tmrAutoClose.Tick, AddressOf Me.tmrAutoClose_Tick

        tmrProgressBarClear = New Timer()
        tmrProgressBarClear.Interval = 1000
        tmrProgressBarClear.Enabled = False
        AddHandler tmrProgressBarClear.Tick, AddressOf Me.tmrProgressBarClear_Tick

        tmrSliderDelaySend = New Timer()
        tmrSliderDelaySend.Interval = 400
        tmrSliderDelaySend.Enabled = False
        AddHandler tmrSliderDelaySend.Tick, AddressOf Me.tmrSliderDelaySend_Tick

        ' Runs after the device object, the lists and the timers all exist.
        setControlsWithClassValues()

        ' Each tab control gets the same two passes. Every page is first made visible once;
        ' TabPages.Item(name) returns the same page the loop holds.
        For Each tabpg As TabPage In tabMainForm.TabPages
            tabMainForm.TabPages.Item(tabpg.Name).Show()
        Next
        For Each tabpg As TabPage In tabControlChipControls.TabPages
            tabControlChipControls.TabPages.Item(tabpg.Name).Show()
        Next
        For Each tabpg As TabPage In TabControlADC.TabPages
            TabControlADC.TabPages.Item(tabpg.Name).Show()
        Next
        For Each tabpg As TabPage In TabControlTransmit.TabPages
            TabControlTransmit.TabPages.Item(tabpg.Name).Show()
        Next
        For Each tabpg As TabPage In TabControlReceive.TabPages
            TabControlReceive.TabPages.Item(tabpg.Name).Show()
        Next
        For Each tabpg As TabPage In TabControlFastBeamSteering.TabPages
            TabControlFastBeamSteering.TabPages.Item(tabpg.Name).Show()
        Next
        For Each tabpg As TabPage In TabControlSensors.TabPages
            TabControlSensors.TabPages.Item(tabpg.Name).Show()
        Next
        ' Only the selected page of each stays shown: Mono hides just the page left behind when
        ' another tab is selected, so a page shown above would cover the one chosen.
        For Each tabCtrl As TabControl In {tabMainForm, tabControlChipControls, TabControlADC, TabControlTransmit, TabControlReceive, TabControlFastBeamSteering, TabControlSensors}
            ' IsNot compares references, so only the page object that is actually selected stays
            ' visible.
            For Each tabpg As TabPage In tabCtrl.TabPages
                If tabpg IsNot tabCtrl.SelectedTab Then tabpg.Hide()
            Next
        Next
        ' These two pages leave their visible tab strips but are kept as objects inside
        ' hiddenTabControl, not discarded.
        tabMainForm.TabPages.Remove(tabAdvRegRw)
        hiddenTabControl.TabPages.Add(tabAdvRegRw)
        TabControlSensorMacros.TabPages.Remove(tabPageSensorVdd)
        hiddenTabControl.TabPages.Add(tabPageSensorVdd)

        ' The startup flag is cleared first, so the direct calls below run as ordinary handlers
        ' and apply each sync checkbox's current state.
        GUI_STARTING_UP = False
        SyncCheckbox_CheckedChanged(cbSyncTxHGain, New EventArgs)
        SyncCheckbox_CheckedChanged(cbSyncTxVGain, New EventArgs)
        SyncCheckbox_CheckedChanged(cbSyncRxHGain, New EventArgs)
        SyncCheckbox_CheckedChanged(cbSyncRxVGain, New EventArgs)
        ' Runs the first hardware scan now instead of waiting an interval. tmrDutConnection is
        ' still disabled at this point.
        tmrDutConnection_Tick(sender, e)
    End Sub

    ''' <summary>
    ''' Binds dut's four register events directly, and PropertyChanged and PropertyRead through
    ''' reflection. If a handler method is missing or its signature does not fit the event's
    ''' delegate type, CreateDelegate throws. The form controls are wired last, so
    ''' controlDictionaryToField must already be filled.
    ''' </summary>
    Private Sub AttachEventsToDutClass()
        DUT_TYPE = dut.GetType()
        AddHandler dut.RegisterWritten, AddressOf Me.dutClass_registerWritten
        AddHandler dut.RegisterRead, AddressOf Me.dutClass_registerRead
        AddHandler dut.RegisterWriteError, AddressOf Me.dutClass_registerWriteError
        AddHandler dut.RegisterReadError, AddressOf Me.dutClass_registerReadError
        ' BindingFlags include NonPublic so that private handler methods on the form are found.
        Dim TargetInfo As System.Reflection.MethodInfo = ME_TYPE.GetMethod("dutClass_ValueChanged", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)
        Dim MyEventInfo As System.Reflection.EventInfo = dut.GetType().GetEvent("PropertyChanged")
        Dim MyDelegate As [Delegate] = [Delegate].CreateDelegate(MyEventInfo.EventHandlerType, Me, TargetInfo)
        MyEventInfo.AddEventHandler(dut, MyDelegate)

        TargetInfo = ME_TYPE.GetMethod("dutClass_PropertyRead", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)
        MyEventInfo = dut.GetType().GetEvent("PropertyRead")
        MyDelegate = [Delegate].CreateDelegate(MyEventInfo.EventHandlerType, Me, TargetInfo)
        MyEventInfo.AddEventHandler(dut, MyDelegate)

        TargetInfo = ME_TYPE.GetMethod("control_ValueChanged", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)
        ' Controls.Find searches every nested container. Only the first match is used, and a name
        ' with no match is skipped without error.
        For Each ctr As String In controlDictionaryToField.Keys
            Dim controlObj As Control() = Me.Controls.Find(ctr, True)

            Dim eventName As String = Nothing
            If Not (controlObj.Length = 0) Then
                Dim stype As Type = controlObj(0).GetType()

                ' Type checks are exact. The first two types report through ValueChanged, the
                ' checkbox types through CheckedChanged, and ComboBox through
                ' SelectedIndexChanged.
                If (stype = TRACKBAR_TYPE) Then
                    eventName = "ValueChanged"
                ElseIf (stype = ZALNORIA_TRACKBAR_TYPE) Then
                    eventName = "ValueChanged"
                ElseIf (stype = CHECKBOX_TYPE) Then
                    eventName = "CheckedChanged"
                ElseIf (stype = CHECKBOX_LABEL_TYPE) Then
                    eventName = "CheckedChanged"
                ElseIf (stype = INVERTED_CHECKBOX_TYPE) Then
                    eventName = "CheckedChanged"
                ElseIf (stype = COMBOBOX_TYPE) Then
                    eventName = "SelectedIndexChanged"
                ElseIf (stype = NUMERIC_UPDOWN_TYPE) Then
                    eventName = "ValueChanged"
                Else
                    ' Any control type not listed stops the whole wiring loop with an exception,
                    ' leaving earlier controls already wired.
                    Throw New Exception("I don't know what I am doing")
                End If

                Dim sliderValueEvent As System.Reflection.EventInfo = controlObj(0).GetType().GetEvent(eventName)
                ' One delegate per control routes the chosen event to control_ValueChanged with
                ' the form as its target.
                Dim sliderValueDelegate As [Delegate] = [Delegate].CreateDelegate(sliderValueEvent.EventHandlerType, Me, TargetInfo)
                sliderValueEvent.AddEventHandler(controlObj(0), sliderValueDelegate)
            End If
        Next

    End Sub


    ''' <summary>
    ''' The delegates made here are new objects. Delegate equality compares target and method, so
    ''' removing them removes the handlers that AttachEventsToDutClass added. If nothing was
    ''' attached, the removals do nothing.
    ''' </summary>
    Private Sub RemoveEventsFromDutClass()

        ' detach dut class events
        Dim TargetInfo As System.Reflection.MethodInfo = ME_TYPE.GetMethod("dutClass_ValueChanged", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)
        Dim MyEventInfo As System.Reflection.EventInfo = dut.GetType().GetEvent("PropertyChanged")
        Dim MyDelegate As [Delegate] = [Delegate].CreateDelegate(MyEventInfo.EventHandlerType, Me, TargetInfo)
        MyEventInfo.RemoveEventHandler(dut, MyDelegate)

        TargetInfo = ME_TYPE.GetMethod("dutClass_PropertyRead", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)
        MyEventInfo = dut.GetType().GetEvent("PropertyRead")
        MyDelegate = [Delegate].CreateDelegate(MyEventInfo.EventHandlerType, Me, TargetInfo)
        MyEventInfo.RemoveEventHandler(dut, MyDelegate)

        ' detach gui dynamic events
        TargetInfo = ME_TYPE.GetMethod("control_ValueChanged", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic)
        ' Only controls named in controlDictionaryToField now are detached. A name removed from
        ' the dictionary after attaching keeps its handler.
        For Each ctr As String In controlDictionaryToField.Keys
            Dim controlObj As Control() = Me.Controls.Find(ctr, True)

            Dim eventName As String = Nothing

            If Not (controlObj.Length = 0) Then
                Dim stype As Type = controlObj(0).GetType()

                'stype is a gTrackbar
                If (stype = TRACKBAR_TYPE) Then
                    eventName = "ValueChanged"
                ElseIf (stype = ZALNORIA_TRACKBAR_TYPE) Then
                    eventName = "ValueChanged"
                    'stype is a CheckBox
                ElseIf (stype = CHECKBOX_TYPE) Then
                    eventName = "CheckedChanged"
                ElseIf (stype = CHECKBOX_LABEL_TYPE) Then
                    eventName = "CheckedChanged"
                ElseIf (stype = INVERTED_CHECKBOX_TYPE) Then
                    eventName = "CheckedChanged"
                    'stype is a ComboBox
                ElseIf (stype = COMBOBOX_TYPE) Then
                    eventName = "SelectedIndexChanged"
                    'stype is a NumericUpDown
                ElseIf (stype = NUMERIC_UPDOWN_TYPE) Then
                    eventName = "ValueChanged"
                Else : Throw New Exception("I don't know what I am doing")
                End If

                Dim sliderValueEvent As System.Reflection.EventInfo = controlObj(0).GetType().GetEvent(eventName)
                Dim sliderValueDelegate As [Delegate] = [Delegate].CreateDelegate(sliderValueEvent.EventHandlerType, Me, TargetInfo)
                ' Removes one instance of the matching handler from the control's event.
                sliderValueEvent.RemoveEventHandler(controlObj(0), sliderValueDelegate)
            End If
        Next
    End Sub


End Class
