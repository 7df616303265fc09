' Keeps the form's digit matrix in step with its textboxes: each box's Tag picks a cell, the box's
' text is parsed into that cell, and the ticket total is then recomputed.
Imports System.Management
Imports System.Drawing.Printing
Imports System.ComponentModel
Imports Newtonsoft.Json
Imports ThoughtWorks.QRCode.Codec
Imports System.IO.Ports
Imports System.Drawing

Partial Public Class FrmGame_Ralnotro
    Inherits Form

#Region "SupportFunction"

    Private Sub CalDigitValue(Tb As TextBox)
        ' The Tag's tens digit picks the row and its units digit the column, so Tag 47 writes
        ' Prp_DigitMatrix(4, 7); Val stores 0 for empty or non-numeric text.
        Select Case Tb.Tag
            Case 0 To 9
                Prp_DigitMatrix(0, Tb.Tag) = Val(Tb.Text)
            Case 10 To 19
                Prp_DigitMatrix(1, Tb.Tag - 10) = Val(Tb.Text)
            Case 20 To 29
                Prp_DigitMatrix(2, Tb.Tag - 20) = Val(Tb.Text)
            Case 30 To 39
                Prp_DigitMatrix(3, Tb.Tag - 30) = Val(Tb.Text)
            Case 40 To 49
                Prp_DigitMatrix(4, Tb.Tag - 40) = Val(Tb.Text)
            Case 50 To 59
                Prp_DigitMatrix(5, Tb.Tag - 50) = Val(Tb.Text)
            Case 60 To 69
                Prp_DigitMatrix(6, Tb.Tag - 60) = Val(Tb.Text)
            Case 70 To 79
                Prp_DigitMatrix(7, Tb.Tag - 70) = Val(Tb.Text)
            Case 80 To 89
                Prp_DigitMatrix(8, Tb.Tag - 80) = Val(Tb.Text)
            Case 90 To 99
                Prp_DigitMatrix(9, Tb.Tag - 90) = Val(Tb.Text)
        End Select

        ' This runs even when the Tag falls outside 0 to 99 and no cell was written.
        CalTotalTickets()
    End Sub

#End Region

End Class
