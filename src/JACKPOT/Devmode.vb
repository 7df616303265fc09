Imports System.Runtime.InteropServices

Namespace JACKPOT
''' <summary>
''' Win32 DEVMODE (display fields), as user32's EnumDisplaySettings and ChangeDisplaySettings take it.
''' </summary>
<StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Ansi)> _
Public Structure Devmode
    ''' <summary>
    ''' With CharSet Ansi, ByValTStr marshals this inline as a fixed 32-byte character array, so
    ''' every later field's offset depends on SizeConst staying 32.
    ''' </summary>
    <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=32)> Public dmDeviceName As String
    Public dmSpecVersion As Short
    Public dmDriverVersion As Short
    ''' <summary>
    ''' Win32 reads dmSize as the structure's length, so set it to Marshal.SizeOf of this structure
    ''' before calling EnumDisplaySettings or ChangeDisplaySettings.
    ''' </summary>
    Public dmSize As Short
    Public dmDriverExtra As Short
    ''' <summary>
    ''' Bit mask telling ChangeDisplaySettings which later fields, such as width, height or
    ''' frequency, hold values to apply.
    ''' </summary>
    Public dmFields As Integer
    Public dmPositionX As Integer
    Public dmPositionY As Integer
    Public dmDisplayOrientation As Integer
    Public dmDisplayFixedOutput As Integer
    Public dmColor As Short
    Public dmDuplex As Short
    Public dmYResolution As Short
    Public dmTTOption As Short
    Public dmCollate As Short
    <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=32)> Public dmFormName As String
    Public dmLogPixels As Short
    Public dmBitsPerPel As Integer
    Public dmPelsWidth As UInteger
    Public dmPelsHeight As UInteger
    Public dmDisplayFlags As Integer
    Public dmDisplayFrequency As Integer
    Public dmICMMethod As Integer
    Public dmICMIntent As Integer
    Public dmMediaType As Integer
    Public dmDitherType As Integer
    Public dmReserved1 As Integer
    Public dmReserved2 As Integer
    Public dmPanningWidth As Integer
    Public dmPanningHeight As Integer
End Structure
End Namespace
