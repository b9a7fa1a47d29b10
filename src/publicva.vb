' Holds program-wide state shared by the forms: serial settings, the flags and mode strings that
' gate the tuning handlers, the shared send and receive buffers, and lookup tables for channel
' frequencies, alert times and CTCSS tones.
Imports System.IO.Ports
Module publicva
    Public Language As String = "en"
    Public RSR232Time As Integer
    Public Time_Count As Integer

    Public Type As String = "LS-V91"
    Public Const C_CHAddress As Integer = 16
    Public Const C_CHSaveTabAddress As Integer = &H4000
    Public F_COM_TrueOrFlase As Boolean = False

    Public F_RSR232_End As Boolean = False
    Public F_None As Boolean = False
    Public Channel_Tabl As String = "Channel_Data"
    Public RSR232_BYTE As Byte = 8
    Public RSR232_DELAY As Integer = 200
    ''' <summary>
    ''' Only the value 4 lets the power-tuning handlers in Form1 send frames.
    ''' </summary>
    Public RSR232Stact As Integer = 0
    Public Rsr232Received_JS As Integer = 1
    ''' <summary>
    ''' VB array bounds are inclusive, so both buffers hold 101 bytes. The tuning frame uses indices
    ''' 0 to 13, with byte 3 as its length field.
    ''' </summary>
    Public Rsr232ReceivedBuffe(100) As Byte
    Public Rsr232SendBuffe(100) As Byte
    Public RSR232Com As Byte
    Public RSR232Page As Byte = 0
    Public RSR232Add As Byte = 0
    ''' <summary>
    ''' Copied once from RSR232_BYTE, so it starts at 8; later changes to either one do not affect
    ''' the other.
    ''' </summary>
    Public RSR232ByteJS As Byte = RSR232_BYTE
    Public ChannelNo As Integer = 0
    Public JianDouValue As Integer = 0
    Public Channel_Data_Byte(20480) As Byte

    Public SerialNumber As String
    Public UARTParrword As String
    Public UARTNewParrword As String
    Public UARTCom As Byte
    Public UARTComString As String

    Public TX_Alert_Time() As Byte = {3, 5, 10, 20, 30, 60, 120, 240, &HFF}
    Public ChannelFreqTbl() As Double = {446.00625, 446.01875, 446.03125, 446.04375, 446.05625, 446.06875, 446.08125, 446.09375, 463.9750, 464.1250, 464.1750, 464.3250, 464.3750}
    Public RX_Alert_Time() As Byte = {&H0, &H3, &H5, &HA, &H14, &H1E, &H3C, &H78, &HF0, &HFF}


    ''' <summary>
    ''' 38 tone values, from 67.0 to 250.3.
    ''' </summary>
    Public CTCSSTBL() As Double = {67.0, 71.9, 74.4, 77.0, 79.7, 82.5, 85.4, 88.5, 91.5, 94.8, 97.4, 100.0, 103.5, 107.2, 110.9, 114.8, 118.8, 123.0, 127.3, 131.8, 136.5, 141.3, 146.2, 151.4, 156.7, 162.2, 167.9, 173.8, 179.9, 186.2, 192.8, 203.5, 210.7, 218.1, 225.7, 233.6, 241.8, 250.3}
    Public COM_Count As UInteger = 0
    Public COM_SelectIndex As UInteger = 0

    Public F_Debugging As Boolean = False
    Public F_DebuggingType As Boolean = False
    Public UART_RX_Index As Integer = 0
    Public F_UART_RX_Stact0 As Boolean = False
    Public F_UARTExit As Boolean = False


    Public F_FreqRangChangMsg As Boolean = False
    ''' <summary>
    ''' Set True to stop the tuning NumericUpDown handlers from sending when their values change.
    ''' </summary>
    Public F_PowMsg As Boolean = False
    Public F_AllWriet As Boolean = False
End Module
