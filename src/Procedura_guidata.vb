Imports Controlli
Imports System.IO.Ports
Imports System.ComponentModel
Imports System.Threading
Imports Microsoft.Win32


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dim at class level declares a Private field, so these are reachable only inside the form. A
    ''' String field starts as Nothing, not as an empty string.
    ''' </summary>
    Dim cult As String
    ''' <summary>
    ''' Public, unlike the fields around it, so code holding the form can read or replace it. It
    ''' stays Nothing until something assigns it.
    ''' </summary>
    Public inifile As String
    ''' <summary>
    ''' Both objects are Nothing until something creates and assigns them. Any call through either
    ''' one before that throws NullReferenceException.
    ''' </summary>
    Dim mCom As New clsSeriale
    Dim mRtu As New clsModbus
    ''' <summary>
    ''' An array declared without bounds is Nothing, not empty. Reading Length or indexing it before
    ''' it is assigned or ReDim'd throws NullReferenceException.
    ''' </summary>
    Dim tabs() As TabPage
    ''' <summary>
    ''' An Integer field starts at 0 when the form is created, so 0 is what it reads before any code
    ''' assigns it.
    ''' </summary>
    Dim stato As Integer
    ''' <summary>
    ''' Like tabs, this array is Nothing until assigned, so code must not index it before then.
    ''' </summary>
    Dim ricautComs() As String
    ''' <summary>
    ''' These Integers all start at 0, so a read before assignment gives 0, not an error.
    ''' </summary>
    Dim ricautIndCom As Integer
    Dim ricautBaud As Integer
    Dim ricautParity As Integer
    Dim ricautAddr As Integer
    'definizioni generiche
    Dim sezMain As String = "MAIN"
    Dim keyCounter As String = "COUNTER"

    Dim KeyTrackBarNrCampioni As String = "FILTER SAMPLES"

    ''' <summary>
    ''' There are eight preset keys, matching the eight Preset controls and the eight TextBoxCount
    ''' boxes declared below.
    ''' </summary>
    Dim KeyPresetCount1 As String = "PRESET1"
    Dim KeyPresetCount2 As String = "PRESET2"
    Dim KeyPresetCount3 As String = "PRESET3"
    Dim KeyPresetCount4 As String = "PRESET4"
    Dim KeyPresetCount5 As String = "PRESET5"
    Dim KeyPresetCount6 As String = "PRESET6"
    Dim KeyPresetCount7 As String = "PRESET7"
    Dim KeyPresetCount8 As String = "PRESET8"
    Dim keyNewMBaddr As String = "MODBUS ADDRESS"
    Dim keyNewMBbaud As String = "MODBUS BAUD"
    Dim keyNewMBparity As String = "MODBUS PARITY"
    Dim keyNewMBdelay As String = "MODBUS DELAY"

    Dim KeyProtType As String = "PROTOCOL"
    Dim KeyProtParFrom As String = "PARAMETERS FROM"

    Dim keyCANAddr As String = "CAN ADDRESS"
    Dim keyCANBaud As String = "CAN BAUD"

    Dim keyModbusOutFailMode As String = "MODBUS FAIL MODE"
    Dim keyModbusOutFailTimeout As String = "MODBUS FAIL TIMEOUT"

    Dim keyErrorModeOut As String = "ERROR MODE"

    ''' <summary>
    ''' There are eight safe-value keys, matching the eight ComboBoxError boxes and the eight
    ''' ButtonOut buttons declared below.
    ''' </summary>
    Dim keySafeValue1Out As String = "SAFE VALUE OUT1"
    Dim keySafeValue2Out As String = "SAFE VALUE OUT2"
    Dim keySafeValue3Out As String = "SAFE VALUE OUT3"
    Dim keySafeValue4Out As String = "SAFE VALUE OUT4"
    Dim keySafeValue5Out As String = "SAFE VALUE OUT5"
    Dim keySafeValue6Out As String = "SAFE VALUE OUT6"
    Dim keySafeValue7Out As String = "SAFE VALUE OUT7"
    Dim keySafeValue8Out As String = "SAFE VALUE OUT8"

    ''' <summary>
    ''' This array is Nothing until assigned. The Integer on the next line is a separate value, and
    ''' nothing in the language keeps it equal to this array's length.
    ''' </summary>
    Dim VALIs() As Integer
    Dim dimVALIS As Integer
    ''' <summary>
    ''' A Byte holds eight bits, values 0 to 255. With integer checks on, Byte arithmetic that
    ''' passes 255 throws OverflowException, and so does CByte on an Integer such as 256.
    ''' </summary>
    Dim FiltMask18 As Byte

    Dim wkdir As String
    ''' <summary>
    ''' Also Nothing until assigned, so index and count checks must not read it first.
    ''' </summary>
    Dim ra_values() As String   'valori letti nella modalità ricerca automatica dispositivi
    Dim ra_index As Integer
    Dim ra_addr As Integer
    Dim ra_addr_max As Integer
    Dim ra_total As Integer
    Dim ra_tent As Integer
    ''' <summary>
    ''' A Boolean field starts as False, so this one and offline read False until code sets them.
    ''' </summary>
    Dim ra_newAddr As Boolean
    Dim offline As Boolean
    ''' <summary>
    ''' Starts at 0 until assigned.
    ''' </summary>
    Dim fw As Integer

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As DratefenTabPage
    Friend WithEvents TabPage5 As DratefenTabPage
    Friend WithEvents DratefenGroupBoxTimeout As DratefenGroupBox
    Friend WithEvents Label157 As System.Windows.Forms.Label
End Class
