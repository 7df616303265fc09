''' <summary>
''' One installed printer as FrmPrint lists it: its name, port and driver.
''' </summary>
Public Structure STRUC_PRINTER_LISTS
    Dim Name As String
    Dim Port As String
    Dim Driver As String
End Structure
