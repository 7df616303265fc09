' Changes the primary display's width and height through two user32 calls and can put the earlier
' mode back. IsDisplayModeSupported walks the driver's mode list by index to check a size.
' SetResolution saves the current mode in the shared _oldDevmode, changes only width and height on
' a copy, and reports failures in a message box. RestoreDisplaySettings replays whatever
' _oldDevmode holds, so it has to follow a SetResolution call. Because the field is Shared, the
' saved mode is the last one recorded by any instance.
Imports System.Runtime.InteropServices

Namespace JACKPOT
Class ResolutionChanger
    #Region "API calls"
    <DllImport("user32.dll")> _
    Private Shared Function EnumDisplaySettings(ByVal deviceName As String, ByVal modeNum As Integer, ByRef devMode As Devmode) As Boolean
    End Function

    <DllImport("user32.dll")> _
    Private Shared Function ChangeDisplaySettings(ByRef devMode As Devmode, ByVal flags As Integer) As Integer
    End Function
    #End Region

    Private Const EnumCurrentSettings As Integer = -1
    Private Const DispChangeSuccessful As Integer = 0
    Private Const DispChangeBadmode As Integer = -2
    Private Const DispChangeRestart As Integer = 1
    Private Shared _oldDevmode As Devmode

    ''' <summary>
    ''' Returns True on the first mode with the same width and height, whatever its colour depth or
    ''' refresh rate, and supportedModes then holds only the sizes seen before it. Only back-to-back
    ''' repeats are dropped: modes 800x600, 800x600, 1024x768, 800x600 give "800x600, 1024x768,
    ''' 800x600".
    ''' </summary>
    Public Function IsDisplayModeSupported(ByVal width As Integer, ByVal height As Integer, ByRef supportedModes As String) As Boolean
        Dim vDevmode As New Devmode()
        ' The API reads dmSize to tell which structure layout it was given, so it is set before
        ' any call.
        vDevmode.dmSize = CShort(Marshal.SizeOf(vDevmode))
        Dim i As Integer = 0

        supportedModes = String.Empty
        Dim lastBest As String = String.Empty

        While EnumDisplaySettings(Nothing, i, vDevmode)
            If vDevmode.dmPelsWidth = width AndAlso vDevmode.dmPelsHeight = height Then
                Return True
            End If
            ' Otherwise build a string of the possible resolutions.
            Dim thisBest = String.Format("{0}x{1}", vDevmode.dmPelsWidth, vDevmode.dmPelsHeight)
            If thisBest <> lastBest Then
                If String.IsNullOrEmpty(supportedModes) Then
                    supportedModes = thisBest
                Else
                    supportedModes += String.Format(", {0}", thisBest)
                End If
                lastBest = thisBest
            End If
            i += 1
        End While
        Return False
    End Function

    Public Function SetResolution(ByVal width As Integer, ByVal height As Integer) As Boolean
        ' Get the current display settings (e.g. 1024x768x32bits@75hz).
        _oldDevmode = New Devmode()
        _oldDevmode.dmSize = CShort(Marshal.SizeOf(_oldDevmode))
        ' -1 asks for the mode now in use; the return value is not checked.
        EnumDisplaySettings(Nothing, EnumCurrentSettings, _oldDevmode)

        ' A copy of the current mode: the saved one stays as it is for RestoreDisplaySettings.
        Dim newDevmode As Devmode = _oldDevmode

        ' Change the resolution and get the result.
        newDevmode.dmPelsWidth = CUInt(width)
        newDevmode.dmPelsHeight = CUInt(height)
        Dim result As Integer = ChangeDisplaySettings(newDevmode, DispChangeRestart)

        ' Process the result.
        Select Case result
            Case DispChangeBadmode
                MessageBox.Show("Mode not supported.")
                Return False
            Case DispChangeSuccessful
                Return True
            Case DispChangeRestart
                MessageBox.Show("Restart required.")
                Return False
            Case Else
                MessageBox.Show(String.Format("Failed, error code = {0}", result))
                Return False
        End Select
    End Function

    Public Sub RestoreDisplaySettings()
        ' The result of the call is ignored, so a failed restore goes unreported.
        ChangeDisplaySettings(_oldDevmode, DispChangeRestart)
    End Sub
End Class
End Namespace
