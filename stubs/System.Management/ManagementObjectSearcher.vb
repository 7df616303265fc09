' Stand-in for System.Management (WMI), which Mono does not implement: its
' ManagementObjectSearcher.Get throws NotImplementedException. Only what FrmPrint.PrinterCollection
' calls is here: the query "Select * from Win32_Printer" lists the installed printers
' (System.Drawing.Printing.PrinterSettings.InstalledPrinters, which Mono reads from CUPS) with
' their "Name", "PortName" (the CUPS device URI from `lpstat -v`) and "DriverName" (the
' *NickName of the printer's PPD in /etc/cups/ppd).
Imports System.Drawing.Printing
Imports System.IO

Namespace Global.System.Management

    Public Class ManagementObjectSearcher

        Private ReadOnly Query As String

        Public Sub New(queryString As String)
            Query = queryString
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim Result As New ManagementObjectCollection
            ' Only whether the query mentions Win32_Printer is checked here, and any other query
            ' gives an empty collection, unlike WMI, which runs the whole WQL statement.
            If Not Query.ToLower.Contains("win32_printer") Then Return Result
            Dim Ports As New Dictionary(Of String, String)
            Try
                ' Lines read "device for NAME: URI".
                Dim Lpstat As Process = Process.Start(New ProcessStartInfo("lpstat", "-v") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
                For Each Line In Lpstat.StandardOutput.ReadToEnd.Split(ControlChars.Lf)
                    If Line.StartsWith("device for ") AndAlso Line.Contains(": ") Then
                        Dim Cut = Line.IndexOf(": ")
                        Ports(Line.Substring(11, Cut - 11)) = Line.Substring(Cut + 2).Trim
                    End If
                Next
                Lpstat.WaitForExit()
            Catch ex As Exception
            End Try
            For Each Name As String In PrinterSettings.InstalledPrinters
                Dim Printer As New ManagementObject
                Printer.Values("Name") = Name
                Printer.Values("PortName") = If(Ports.ContainsKey(Name), Ports(Name), "")
                Printer.Values("DriverName") = ""
                Dim Ppd = "/etc/cups/ppd/" & Name & ".ppd"
                If File.Exists(Ppd) Then
                    For Each Line In File.ReadLines(Ppd)
                        If Line.StartsWith("*NickName:") Then
                            Printer.Values("DriverName") = Line.Substring(10).Trim.Trim(""""c)
                            Exit For
                        End If
                    Next
                End If
                Result.Items.Add(Printer)
            Next
            Return Result
        End Function

    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable

        Friend ReadOnly Items As New List(Of ManagementObject)

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Items.GetEnumerator
        End Function

    End Class

    Public Class ManagementObject

        Friend ReadOnly Values As New Dictionary(Of String, Object)

        Public ReadOnly Property Item(propertyName As String) As Object
            Get
                ' An unknown property name gives Nothing here, unlike WMI, which throws a
                ' ManagementException.
                Return If(Values.ContainsKey(propertyName), Values(propertyName), Nothing)
            End Get
        End Property

    End Class

End Namespace
