Imports Controlli
Imports System.IO.Ports
Imports System.ComponentModel
Imports System.Threading
Imports Microsoft.Win32


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    Dim cult As String
    Public inifile As String
    ''' <summary>
    ''' Created by its field initializer when the form is constructed, so each form instance owns
    ''' its own serial object and it is never Nothing.
    ''' </summary>
    Dim mCom As New clsSeriale
    ''' <summary>
    ''' Also created at construction, giving each form its own Modbus object alongside the serial
    ''' one.
    ''' </summary>
    Dim mRtu As New clsModbus
    ''' <summary>
    ''' Declared without a size, so the array is Nothing until code assigns it.
    ''' </summary>
    Dim tabs() As TabPage
    Dim stato As Integer
    Dim ricautComs() As String
    Dim ricautIndCom As Integer
    Dim ricautBaud As Integer
    Dim ricautParity As Integer
    Dim ricautAddr As Integer
    'definizioni generiche
    Dim sezMain As String = "MAIN"
    ''' <summary>
    ''' These key names are instance fields, not constants, so each form holds its own copy and code
    ''' in the class could reassign them.
    ''' </summary>
    Dim keyCounter As String = "COUNTER"

    Dim KeyTrackBarNrCampioni As String = "FILTER SAMPLES"

    ''' <summary>
    ''' Eight preset keys follow, PRESET1 to PRESET8, differing only in the trailing digit.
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
    ''' Eight safe-value keys follow, SAFE VALUE OUT1 to SAFE VALUE OUT8, one per numbered output.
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
    ''' The array starts as Nothing, and its count is kept separately in dimVALIS.
    ''' </summary>
    Dim VALIs() As Integer
    Dim dimVALIS As Integer
    ''' <summary>
    ''' As a Byte it holds 0 to 255, and converting a larger value into it raises an
    ''' OverflowException.
    ''' </summary>
    Dim FiltMask18 As Byte

    Dim wkdir As String
    Dim ra_values() As String   'valori letti nella modalità ricerca automatica dispositivi
    ''' <summary>
    ''' These counters start at 0 and the flags below start at False until code sets them.
    ''' </summary>
    Dim ra_index As Integer
    Dim ra_addr As Integer
    Dim ra_addr_max As Integer
    Dim ra_total As Integer
    Dim ra_tent As Integer
    Dim ra_newAddr As Boolean
    Dim offline As Boolean
    Dim fw As Integer

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control moves any Handles-bound
    ''' handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As DratefenTabPage
    Friend WithEvents TabPage5 As DratefenTabPage
    Friend WithEvents DratefenGroupBoxTimeout As DratefenGroupBox
    Friend WithEvents Label157 As System.Windows.Forms.Label
End Class
