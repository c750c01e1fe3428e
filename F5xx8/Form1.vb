Imports System.Reflection
Imports System.Xml
Imports F5xx8_DLL.DeviceReg
Imports F5xx8_DLL.F5xxx_Generic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Const PRODUCT_NAME As String = "Tx/Rx Beamforming Evaluation Software"
    Private Const COMPANY_URL As String = "http://www.elmerex.example"
    Private Const COMPANY_NAME As String = "Elmerex Devices Co."
    Private Const MESSAGE_SEARCHING_USB_BOARDS As String = "Searching for connected USB interface boards.  Please wait..."
    Private Const MESSAGE_CONNECTED_USB_BOARDS As String = "USB interface board connected."
    Private Const MESSAGE_NO_USB_BOARDS_DETECTED As String = "Please connect USB interface board."
    ''' <summary>
    ''' This text sends the user to an entry in the Help menu, so it has to stay in step with the
    ''' caption of InstallIODriversToolStripMenuItem.
    ''' </summary>
    Private Const MESSAGE_NO_USB_DRIVER_DETECTED As String = "FTDI Drivers not found.  Please click the Help menu then select Install Drivers."
    ''' <summary>
    ''' Without BindingFlags.Static, Shared members are not found by name. Private members declared
    ''' in base classes such as Form are not returned either. A failed GetField or GetProperty
    ''' lookup returns Nothing rather than throwing.
    ''' </summary>
    Private Const bindingFlag As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic 'Reflection item to allow access to private and public items in a class

    ''' <summary>
    ''' Zero-based: CHAN1_LUT is 0 and CHAN4_LUT is 3, so the largest valid index is NUM_CHANNELS -
    ''' 1 = 3.
    ''' </summary>
    Private Const CHAN1_LUT As Byte = 0 'index for chanLutUpdate() function
    Private Const CHAN2_LUT As Byte = 1 'index for chanLutUpdate() function
    Private Const CHAN3_LUT As Byte = 2 'index for chanLutUpdate() function
    Private Const CHAN4_LUT As Byte = 3 'index for chanLutUpdate() function

    'Timer Constants (used with logic for tmrSliderDelaySend_Tick)
    Private Const USB_HARDWARE_SCAN_INTERVAL_MS As Integer = 2500 '2.5 seconds (system timer wait in ms)


    Private VALID_ADAPTER_CONNECTED As Boolean 'Set to TRUE when we connected to a valid adapter; FALSE otherwise

    ''' <summary>
    ''' Setting Checked, Value or SelectedIndex from code raises the same changed events as a user
    ''' action. Handlers cannot tell the two apart from the event alone and must check flags such as
    ''' this one.
    ''' </summary>
    Private SETTING_DEFAULT_VALUES As Boolean 'Set to true when resetting values with the "defaults" button
    ''' <summary>
    ''' This flag has meaning only while SETTING_DEFAULT_VALUES is True. It starts False, so it must
    ''' be cleared before each reset to avoid carrying a result over from the previous one.
    ''' </summary>
    Private CONTROL_CHANGED_VALUE As Boolean 'Set to true when SETTING_DEFAULT_VALUES is true and the control's value changed  

    ''' <summary>
    ''' Not WithEvents, so events raised by this object reach no Handles clause. Listening to it
    ''' would need AddHandler, and RemoveHandler before the object is replaced.
    ''' </summary>
    Private dut_generic As F5xx8_DLL.F5xxx_Generic
    ''' <summary>
    ''' Starts False, like every Boolean field here. Code that waits on it keeps waiting until the
    ''' register values have actually been copied into the controls.
    ''' </summary>
    Private GUI_DISPLAYED As Boolean 'Used on startup to indicate that the GUI values have been updated with ICregister values
    ''' <summary>
    ''' Boolean fields start False. This flag therefore suppresses nothing until something sets it
    ''' True, and anything that runs before then talks to the device.
    ''' </summary>
    Private GUI_STARTING_UP As Boolean 'Used on startup prevents excessive device communication

    Private FBS_COMMAND_EXECUTED As Boolean 'used with F5268_FbsStrbPinEnable() function

    Private RUNNING_MACRO As Boolean 'when true, indicates that a macro is running.  This is to prevent reading from the DUT during this time 
    Private needsSpiConfiguration As Boolean 'indicates when the toolbox has been connected and USB adapter has been detected

    ''' <summary>
    ''' Starts False, so slider moves write nothing to the device until it is set True.
    ''' </summary>
    Private SEND_SLIDER_DATA As Boolean 'True if slider data should be written to device, False otherwise
    ''' <summary>
    ''' A single field, not a queue. A move of the same slider overwrites it; a move of another
    ''' slider sends the stored one first.
    ''' </summary>
    Private SliderDelaySender As Object 'tracks the control type such as gTrackBar
    ''' <summary>
    ''' Paired with SliderDelaySender: both must be set together before the delay timer fires, or
    ''' the replayed handler gets a sender and arguments from different moves.
    ''' </summary>
    Private sliderDelayEvent As EventArgs 'tracks the event that is handled when moving a slider
    Private _connectedInterfaceCount As Integer 'Used for storing number of Interface cards seen


    'declare dictionaries to store control / field relationships
    Private controlDictionaryToField As Dictionary(Of String, List(Of String)) 'store the relationship between checkboxes & fields.  Used to auto-update controls upon a value change
    ''' <summary>
    ''' Keys are control or field names compared with the default comparer, which is case-sensitive.
    ''' A renamed designer control or a changed letter case makes the lookup miss rather than fail
    ''' loudly. Adding an existing key with Add throws ArgumentException.
    ''' </summary>
    Private controlDictionaryReadOnlyFields As Dictionary(Of String, List(Of String)) 'store the relationship between the read only fields & calc fields 
    ''' <summary>
    ''' Each list holds names, not control references. The controls are found again by name, so
    ''' every name listed here must exist as a field on this form.
    ''' </summary>
    Private controlDictionaryDuplicates As Dictionary(Of String, List(Of String)) 'store relationship between duplicate controls (used for auto updating duplciate controls)
    Private controlDictionarySyncControls As Dictionary(Of String, List(Of String)) 'store relationship between sync checkboxes & controls (used for auto updating duplciate controls)
    ''' <summary>
    ''' Unlike the dictionaries above, this maps each name to a single ControlNameSyncList rather
    ''' than a list of names. A second entry for the same sync checkbox therefore has to replace the
    ''' first, not add to it.
    ''' </summary>
    Private controlDictionarySyncPairs As Dictionary(Of String, ControlNameSyncList) 'stores relatinoship between
    'sync checkbox & controls to be sync'ed (used for auto updating duplciate controls)

    Private ME_TYPE As Type 'used to prevent multiple calls to GetType()
    ''' <summary>
    ''' Type objects are unique per type, so an equality test against these cached values matches
    ''' the exact type only. A control class derived from one of them will not match unless it is
    ''' tested separately. Each field is Nothing until assigned, and any test made before that never
    ''' matches.
    ''' </summary>
    Private TRACKBAR_TYPE As Type 'used to prevent multiple calls to GetType()
    Private ZALNORIA_TRACKBAR_TYPE As Type 'used to prevent multiple calls to GetType()
    Private CHECKBOX_TYPE As Type 'used to prevent multiple calls to GetType()
    Private NUMERIC_UPDOWN_TYPE As Type 'used to prevent multiple calls to GetType()
    Private COMBOBOX_TYPE As Type 'used to prevent multiple calls to GetType()
    Private INVERTED_CHECKBOX_TYPE As Type 'used to prevent multiple calls to GetType()
    Private CHECKBOX_LABEL_TYPE As Type 'used to prevent multiple calls to GetType()
    Private MENUITEM_TYPE As Type 'used to prevent multiple calls to GetType()
    Private DUT_TYPE As Type 'used to prevent multiple calls to GetType()
    Private PROPERTY_CHANGED_EVENT_TYPE As Type 'used to prevent multiple calls to GetType()
    Private BOOLEAN_TYPE As Type 'used to prevent multiple calls to GetType()
    Private BYTE_TYPE As Type 'used to prevent multiple calls to GetType()
    Private USHORT_TYPE As Type 'used to prevent multiple calls to GetType()
    Private SHORT_TYPE As Type 'used to prevent multiple calls to GetType()
    ''' <summary>
    ''' UInt16 and UShort are the same type in Visual Basic. If each holds its namesake, this
    ''' compares equal to USHORT_TYPE, so only the first test of the two can match.
    ''' </summary>
    Private UINT16_TYPE As Type 'used to prevent multiple calls to GetType()
    ''' <summary>
    ''' Int16 and Short are the same type in Visual Basic, so this and SHORT_TYPE compare equal when
    ''' each holds its namesake.
    ''' </summary>
    Private INT16_TYPE As Type 'used to prevent multiple calls to GetType()
    Private UINT32_TYPE As Type 'used to prevent multiple calls to GetType()
    Private INT32_TYPE As Type 'used to prevent multiple calls to GetType()
    Private UINT64_TYPE As Type 'used to prevent multiple calls to GetType()
    Private INT64_TYPE As Type 'used to prevent multiple calls to GetType()
    ''' <summary>
    ''' In Visual Basic, Integer and Int32 name the same type. If each field holds its namesake,
    ''' this equals INT32_TYPE, and a chain of type tests only ever reaches the first of the two.
    ''' </summary>
    Private INTEGER_TYPE As Type 'used to prevent multiple calls to GetType()
    Private DOUBLE_TYPE As Type 'used to prevent multiple calls to GetType()
    Private SINGLE_TYPE As Type 'used to prevent multiple calls to GetType()
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal. Values going to or coming from those controls need an
    ''' explicit conversion to the integer types above.
    ''' </summary>
    Private DECIMAL_TYPE As Type 'used to prevent multiple calls to GetType()

    Private logBitFieldObj As logWindow 'class that handles the bit field log window
    Private logRegisterObj As logWindow 'class that handles the register and bit field log window
    Private logDebugRegisterObj As logWindow


    'FBS LUT specific fields 
    Private Const NUM_CHANNELS As Integer = 4 'number of RF channels
    ''' <summary>
    ''' The H and V controls below come in fours per polarity (H1 to H4, V1 to V4). That is
    ''' NUM_POLARITES × NUM_CHANNELS = 2 × 4 = 8 per-channel settings.
    ''' </summary>
    Private Const NUM_POLARITES As Integer = 2 'number of polaties (Vertical or horizontal)
    ''' <summary>
    ''' A zero-based index into 1024 entries runs from 0 to 1023, which needs 10 bits. A Byte tops
    ''' out at 255, so an entry index needs at least a Short or Integer.
    ''' </summary>
    Private Const LUT_ENTRIES As Integer = 1024 'number of entries in LUT


    Private fbsLut As f5xx8_FastBeamSteeringLut 'class the handles the FBS LUT Content

    'file names of default LUT and Settigs
    Private Const defaultF5268FbsLutName As String = "F5268_Default_Fast_Beam_Steering_Lookup_Table.csv"
    ''' <summary>
    ''' These are bare file names. Unless joined to a folder such as defaultLutPath, they resolve
    ''' against the process's current directory, which can move when a file dialog changes it.
    ''' </summary>
    Private Const defaultF5288FbsLutName As String = "F5288_Default_Fast_Beam_Steering_Lookup_Table.csv"
    Private Const defaultF6506FbsLutName As String = "F6506_Default_Fast_Beam_Steering_Lookup_Table.csv"

    Private defaultLutPath As String

    Private defaultFbsLutPath As String

    ''' <summary>
    ''' String fields start as Nothing, not an empty string, so code reading a path before the first
    ''' open has to handle Nothing. String.IsNullOrEmpty covers both cases.
    ''' </summary>
    Private fbsLutOpenPath As String

    Private txGainLutOpenPath As String

    Private rxGainLutOpenPath As String

    ''' <summary>
    ''' Also a bare file name, resolved the same way as the LUT names unless it is joined to
    ''' defaultSettingsPath or a similar folder.
    ''' </summary>
    Private Const defaultSettingsFileName As String = "F5268_Default_Settings.xml"

    Private defaultSettingsPath As String
    Private defaultSettingsFileNamePath As String

    Private deviceSettingOpenPath As String

    Private TOGGLE_MODE_ACTIVE As Boolean

    ''' <summary>
    ''' Reading Form.Handle creates the window if it does not exist yet. WinForms can also recreate
    ''' the window, which gives it a new handle, so a handle cached here is only valid for the
    ''' window that existed when it was read.
    ''' </summary>
    Private FORM_HANDLE As IntPtr
    ''' <summary>
    ''' Unless assigned, this holds IntPtr.Zero, which is the value LockWindowUpdate takes to
    ''' release a lock.
    ''' </summary>
    Private FORM_EMPTY_HANDLE As IntPtr

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label152 As Label
    Friend WithEvents Label250 As Label
    Friend WithEvents Label251 As Label
    Friend WithEvents Label252 As Label
    Friend WithEvents Label253 As Label
    Friend WithEvents Label254 As Label
    Friend WithEvents Label255 As Label
    Friend WithEvents chkLblRxLinModeExtPinEnV As checkBoxWithLabel
    Friend WithEvents Label256 As Label
    Friend WithEvents Label257 As Label
    Friend WithEvents Label258 As Label
    Friend WithEvents Label259 As Label
    Friend WithEvents Label260 As Label
    Friend WithEvents Label261 As Label
    Friend WithEvents Label262 As Label
    ''' <summary>
    ''' Also a checkBoxWithLabel, although it lacks the "Lbl" that most of its kind carry. A lookup
    ''' built from the "chkLbl" prefix will not find it, and the same holds for
    ''' chkRxLna2PtatSelectH.
    ''' </summary>
    Friend WithEvents chkRxLna2PtatSelectV As checkBoxWithLabel
    Friend WithEvents nudRxLna2BiasV As NumericUpDown
    Friend WithEvents chkLblRxLna1PtatSelectV As checkBoxWithLabel
    Friend WithEvents nudRxLna1BiasV As NumericUpDown
    Friend WithEvents cmbRxLinModeV As ComboBox
    Friend WithEvents TabPage14 As TabPage
    Friend WithEvents Label266 As Label
    Friend WithEvents Label267 As Label
    Friend WithEvents Label273 As Label
    Friend WithEvents Label286 As Label
    Friend WithEvents Label288 As Label
    Friend WithEvents Label289 As Label
    Friend WithEvents Label290 As Label
    Friend WithEvents Label291 As Label
    Friend WithEvents nudTxPaBiasV As NumericUpDown
    Friend WithEvents nudTxPaBiasH As NumericUpDown
    Friend WithEvents nudTxPaCascadeBiasV As NumericUpDown
    Friend WithEvents nudTxPaCascadeBiasH As NumericUpDown
    Friend WithEvents nudTxPaCascadeCapV As NumericUpDown
    Friend WithEvents nudTxPaCascadeCapH As NumericUpDown
    Friend WithEvents nudTxPaBiasResV As NumericUpDown
    Friend WithEvents nudTxPaBiasResH As NumericUpDown
    Friend WithEvents chkLblTxPaBandgapSelectV As checkBoxWithLabel
    Friend WithEvents chkLblTxPaBandgapSelectH As checkBoxWithLabel
    ''' <summary>
    ''' The declared type is checkBoxWithLabel, not NumericUpDown, so it exposes no Value, Minimum
    ''' or Maximum. The H counterpart below has the same type.
    ''' </summary>
    Friend WithEvents nudTxPaRcFeedbackEnV As checkBoxWithLabel
    Friend WithEvents nudTxPaRcFeedbackEnH As checkBoxWithLabel
    Friend WithEvents TableLayoutPanel13 As TableLayoutPanel
    Friend WithEvents Label103 As Label
    Friend WithEvents Label104 As Label
    Friend WithEvents Label173 As Label
    Friend WithEvents Label271 As Label
    Friend WithEvents Label272 As Label
    Friend WithEvents Label285 As Label
    Friend WithEvents Label292 As Label
    Friend WithEvents Label293 As Label
    Friend WithEvents Label294 As Label
    Friend WithEvents Label295 As Label
    Friend WithEvents Label296 As Label
    Friend WithEvents Label297 As Label
    Friend WithEvents Label298 As Label
    Friend WithEvents Label299 As Label
    Friend WithEvents Label300 As Label
    Friend WithEvents Label301 As Label
    Friend WithEvents nudTxDaBiasV As NumericUpDown
    Friend WithEvents nudTxDaBiasH As NumericUpDown
    Friend WithEvents nudTxDaCascadeBiasV As NumericUpDown
    Friend WithEvents nudTxDaCascadeBiasH As NumericUpDown
    Friend WithEvents nudTxDaInputCapTuneV As NumericUpDown
    Friend WithEvents nudTxDaInputCapTuneH As NumericUpDown
    Friend WithEvents nudTxDaInterCapTuneV As NumericUpDown
    Friend WithEvents nudTxDaInterCapTuneH As NumericUpDown
    Friend WithEvents chkLblTxDaBandgapSelV As checkBoxWithLabel
    Friend WithEvents chkLblTxDaBandgapSelH As checkBoxWithLabel
    Friend WithEvents chkLblTxDaInputResEnV As checkBoxWithLabel
    Friend WithEvents chkLblTxDaInputResEnH As checkBoxWithLabel
    Friend WithEvents TableLayoutPanel6 As TableLayoutPanel
    Friend WithEvents Label10 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents chkLblRxVgaEnH As checkBoxWithLabel
    Friend WithEvents lblRxLna2Enable As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents lblRxLna1Enable As Label
    Friend WithEvents Label63 As Label
    Friend WithEvents chkLblRxPsEnH As checkBoxWithLabel
    Friend WithEvents chkLblRxLna2EnH As checkBoxWithLabel
    Friend WithEvents chkLblRxLna1EnH As checkBoxWithLabel
    Friend WithEvents Label86 As Label
    Friend WithEvents chkLblRxVgaEnV As checkBoxWithLabel
    Friend WithEvents chkLblRxPsEnV As checkBoxWithLabel
    Friend WithEvents chkLblRxLna2EnV As checkBoxWithLabel
    Friend WithEvents chkLblRxLna1EnV As checkBoxWithLabel
    Friend WithEvents SaveRegistersMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As ToolStripSeparator
    Friend WithEvents ReadModifyWriteMenuItem As ToolStripMenuItem
    Friend WithEvents nudTxVgaPsCorrH As NumericUpDown
    Friend WithEvents nudRxVgaPsCorrH As NumericUpDown
    Friend WithEvents TableLayoutPanel21 As TableLayoutPanel
    Friend WithEvents nudRxVgaPsCorrV As NumericUpDown
    Friend WithEvents Label80 As Label
    Friend WithEvents TableLayoutPanel27 As TableLayoutPanel
    Friend WithEvents nudTxVgaPsCorrV As NumericUpDown
    Friend WithEvents Label52 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents UpdateControlsFromDeviceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SyncDutOnSpiAddrChangeMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As ToolStripSeparator
    ''' <summary>
    ''' SelectedIndex is -1 when nothing is selected. Setting it to any value of Items.Count or more
    ''' throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents cbChipAddress As ComboBox
    Friend WithEvents chkLblOscEn2 As checkBoxWithLabel
    Friend WithEvents Label83 As Label
    Friend WithEvents Label82 As Label
    ''' <summary>
    ''' The separate chkLblMasterBiasEn also exists. Name-based lookups must use the exact name to
    ''' reach the intended control.
    ''' </summary>
    Friend WithEvents chkMasterBiasEn As checkBoxWithLabel

    ''' <summary>
    ''' Win32 LockWindowUpdate stops the given window from repainting until it is called again with
    ''' a zero handle. Only one window in the system can be locked at a time, so a second lock fails
    ''' and returns False while another is held. Every lock must be paired with an unlock, including
    ''' on exception paths, or the form stays unpainted. Where user32.dll or its entry point is
    ''' missing (Mono), nothing is locked and False is returned.
    ''' </summary>
    Public Shared Function LockWindowUpdate(ByVal hWndLock As IntPtr) As Boolean
        Try
            Return LockWindowUpdateUser32(hWndLock)
        Catch ex As TypeLoadException
            Return False
        End Try
    End Function

    <System.Runtime.InteropServices.DllImport("user32.dll", EntryPoint:="LockWindowUpdate")>
    Private Shared Function LockWindowUpdateUser32(ByVal hWndLock As IntPtr) As Boolean
    End Function

End Class
