' Declares the state of a designer-generated partial Windows Forms class that works with F65xx
' device objects from an external library. It holds status message texts, Windows Forms timers,
' data bindings, string-keyed dictionaries of control names, cached reflection Type values,
' lookup-table objects with their default file names, and the designer controls for a fast beam
' steering readback panel. Only declarations appear here, so every field starts as Nothing until
' something assigns it. The WithEvents fields let Handles clauses attach to their events.
Option Explicit On
Option Strict On
Imports F65xxB_DLL
Imports System.Threading
Imports System.ComponentModel
Imports System.Reflection

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' Constant variables for messages
    Private Const PRODUCT_NAME As String = "SATCOM Transmit"
    Private Const COMPANY_URL As String = "http://www.elmerex.com"
    Private Const COMPANY_NAME As String = "Elmerex Electronics America, Inc."
    ''' <summary>
    ''' Four status texts, one per case: search in progress, board connected, no board found, and
    ''' driver not found.
    ''' </summary>
    Private Const MESSAGE_SEARCHING_USB_BOARDS As String = "Searching for connected USB interface boards.  Please wait..."
    Private Const MESSAGE_CONNECTED_USB_BOARDS As String = "USB interface board connected."
    Private Const MESSAGE_NO_USB_BOARDS_DETECTED As String = "Please connect USB interface board."
    Private Const MESSAGE_NO_USB_DRIVER_DETECTED As String = "FTDI Drivers not found.  Please click the Help menu then select Install Drivers."

    ''' <summary>
    ''' Reflection lookups with this combination match instance members of any visibility. Shared
    ''' members are not matched, because BindingFlags.Static is absent.
    ''' </summary>
    Private Const bindingFlag As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
    ''' <summary>
    ''' The value is in milliseconds, so 2500 is 2.5 seconds. It is an Integer, the type that
    ''' Windows.Forms.Timer.Interval accepts.
    ''' </summary>
    Private Const USB_HARDWARE_SCAN_INTERVAL_MS As Integer = 2500

    ''' <summary>
    ''' Because this field is WithEvents, assigning a new F65xx instance detaches the Handles-bound
    ''' handlers from the old object and attaches them to the new one.
    ''' </summary>
    Private WithEvents dut As F65xxB_DLL.F65xx

    ''' <summary>
    ''' Windows.Forms.Timer raises Tick on the UI thread, so Tick handlers can touch controls
    ''' without Invoke.
    ''' </summary>
    Private WithEvents tmrDetectNotification As Windows.Forms.Timer
    Private WithEvents tmrDutConnection As Windows.Forms.Timer
    Private WithEvents tmrAutoClose As Windows.Forms.Timer
    Private WithEvents tmrProgressBarClear As Windows.Forms.Timer
    Private WithEvents tmrSliderDelaySend As Windows.Forms.Timer
    ''' <summary>
    ''' These are typed as Object and System.EventArgs, which matches the standard handler
    ''' signature, so any handler's sender and base event arguments fit here.
    ''' </summary>
    Private SliderDelaySender As Object
    Private sliderDelayEvent As System.EventArgs

    ''' <summary>
    ''' Declaring Binding fields WithEvents lets Handles clauses subscribe to Binding events such as
    ''' Format and Parse.
    ''' </summary>
    Private WithEvents binding_ch_pwd_1 As Binding
    Private WithEvents binding_vga_set_1 As Binding
    Private WithEvents binding_ps_set_1 As Binding

    ''' <summary>
    ''' Each key maps to a list of names, so one key can stand for several entries. Reading an
    ''' absent key through the indexer throws KeyNotFoundException, while TryGetValue returns False
    ''' instead.
    ''' </summary>
    Private controlDictionaryToField As Dictionary(Of String, List(Of String))
    Private controlDictionaryDuplicates As Dictionary(Of String, List(Of String))
    Private controlDictionarySyncs As Dictionary(Of String, controlSync)
    Private controlDictionaryAllOnOffButtons As Dictionary(Of String, List(Of String))
    Private controlDictionarySyncBasicGain As Dictionary(Of String, List(Of String))
    Private controlDictionarySyncBasicPhase As Dictionary(Of String, List(Of String))

    ''' <summary>
    ''' These Type fields are unassigned here, so any reflection call that uses them needs them set
    ''' first.
    ''' </summary>
    Private ME_TYPE As Type
    Private TRACKBAR_TYPE As Type
    Private CHECKBOX_TYPE As Type
    Private NUMERIC_UPDOWN_TYPE As Type
    Private INVERTED_CHECKBOX_TYPE As Type
    Private MENUITEM_TYPE As Type

    Private DUT_TYPE As Type
    Private dutList As List(Of F65xxB_DLL.F65xx)

    Private logBitFieldObj As LogWindow
    Private logRegisterObj As LogWindow
    Private logDegugRegisterObj As LogWindow

    Private gainLut As f65xx_b_gainLut

    ''' <summary>
    ''' These are bare file names with no directory part, so .NET file APIs given them unchanged
    ''' resolve them against the process's current directory.
    ''' </summary>
    Private Const defaultF6521LutName As String = "F6521_Default_Gain_Mapping.csv"
    Private Const defaultF6522LutName As String = "F6522_Default_Gain_Mapping.csv"
    Private Const defaultF6513LutName As String = "F6513_Default_Gain_Mapping.csv"
    Private Const defaultF6521R2LutName As String = "F6521R2_Default_Gain_Mapping.csv"
    Private Const defaultF6522R2LutName As String = "F6522R2_Default_Gain_Mapping.csv"
    Private Const defaultF6513R2LutName As String = "F6513R2_Default_Gain_Mapping.csv"

    ''' <summary>
    ''' Six default table names follow, one for each of the same six part names used by the gain
    ''' mapping files.
    ''' </summary>
    Private fbsLut As f65xx_b_FastBeamSteeringLut

    Private Const defaultF6521FbsLutName As String = "F6521_Default_Fast_Beam_Steering_Lookup_Table.csv"
    Private Const defaultF6522FbsLutName As String = "F6522_Default_Fast_Beam_Steering_Lookup_Table.csv"
    Private Const defaultF6513FbsLutName As String = "F6513_Default_Fast_Beam_Steering_Lookup_Table.csv"
    Private Const defaultF6521R2FbsLutName As String = "F6521R2_Default_Fast_Beam_Steering_Lookup_Table.csv"
    Private Const defaultF6522R2FbsLutName As String = "F6522R2_Default_Fast_Beam_Steering_Lookup_Table.csv"
    Private Const defaultF6513R2FbsLutName As String = "F6513R2_Default_Fast_Beam_Steering_Lookup_Table.csv"

    ''' <summary>
    ''' Only one default settings name is declared, unlike the six per-part names for each lookup
    ''' table.
    ''' </summary>
    Private Const defaultSettingsFileName As String = "F6521_Default_Settings.xml"

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label153 As Label
    Friend WithEvents Label154 As Label
    Friend WithEvents TableLayoutPanel16 As TableLayoutPanel
    Friend WithEvents chkBasicFastBeamAuto As CheckBox
    Friend WithEvents btnBasicFastBeamUpdateNow As Button
    ''' <summary>
    ''' idtGTRackBar is a custom control type, not the standard TrackBar.
    ''' </summary>
    Friend WithEvents trkBasicFastBeamIndex As idtGTRackBar
    Friend WithEvents TableLayoutPanel19 As TableLayoutPanel
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label57 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label60 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents Label99 As Label
    ''' <summary>
    ''' Four groups of eight text boxes, PhSet, DrSetMsb, VgaSet and ChPwd, each indexed 1 to 8. The
    ''' declaration order does not follow the index order, for example txtFBSReadVgaSet6 comes last
    ''' in its group.
    ''' </summary>
    Friend WithEvents txtFBSReadPhSet1 As TextBox
    Friend WithEvents txtFBSReadPhSet2 As TextBox
    Friend WithEvents txtFBSReadPhSet3 As TextBox
    Friend WithEvents txtFBSReadPhSet4 As TextBox
    Friend WithEvents txtFBSReadPhSet5 As TextBox
    Friend WithEvents txtFBSReadPhSet6 As TextBox
    Friend WithEvents txtFBSReadPhSet7 As TextBox
    Friend WithEvents txtFBSReadPhSet8 As TextBox
    Friend WithEvents txtFBSReadDrSetMsb1 As TextBox
    Friend WithEvents txtFBSReadDrSetMsb2 As TextBox
    Friend WithEvents txtFBSReadDrSetMsb3 As TextBox
    Friend WithEvents txtFBSReadDrSetMsb4 As TextBox
    Friend WithEvents txtFBSReadDrSetMsb5 As TextBox
    Friend WithEvents txtFBSReadDrSetMsb6 As TextBox
    Friend WithEvents txtFBSReadDrSetMsb7 As TextBox
    Friend WithEvents txtFBSReadVgaSet2 As TextBox
    Friend WithEvents txtFBSReadDrSetMsb8 As TextBox
    Friend WithEvents txtFBSReadVgaSet1 As TextBox
    Friend WithEvents txtFBSReadVgaSet3 As TextBox
    Friend WithEvents txtFBSReadVgaSet4 As TextBox
    Friend WithEvents txtFBSReadVgaSet5 As TextBox
    Friend WithEvents txtFBSReadVgaSet7 As TextBox
    Friend WithEvents txtFBSReadVgaSet8 As TextBox
    Friend WithEvents txtFBSReadChPwd8 As TextBox
    Friend WithEvents txtFBSReadChPwd7 As TextBox
    Friend WithEvents txtFBSReadChPwd6 As TextBox
    Friend WithEvents txtFBSReadChPwd5 As TextBox
    Friend WithEvents txtFBSReadChPwd4 As TextBox
    Friend WithEvents txtFBSReadChPwd3 As TextBox
    Friend WithEvents txtFBSReadChPwd2 As TextBox
    Friend WithEvents txtFBSReadChPwd1 As TextBox
    Friend WithEvents txtFBSReadVgaSet6 As TextBox
    Friend WithEvents Label100 As Label
    Friend WithEvents chkFbsReadSRAM As CheckBox
    Friend WithEvents Label101 As Label

End Class
