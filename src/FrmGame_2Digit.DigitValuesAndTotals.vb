' Collects per-number quantities from the text boxes named Tb00 to Tb99 on this form. It turns
' them into a "NN-qty;" string, a JSON array for an API call, and a running total shown in
' LbTicket. It also mirrors each box into the 10x10 Prp_DigitMatrix and clears every input. When
' called for a purchase, GetDigitsAndValues also adds to the shared max_digits_draw counters and
' checks them against ModGlobal_2Digit.max_digits.
Imports Ralnotro.ModGlobal_2Digit
Imports System.Management
Imports Newtonsoft.Json.Linq

Partial Public Class FrmGame_2Digit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the total quantity written by CalTotalTickets; ClearDigitsValues empties it.
    ''' </summary>
    Friend WithEvents LbTicket As System.Windows.Forms.Label

    ''' <summary>
    ''' Scans boxes 00 to 99 in order and appends "NN-qty;" for each box whose Val is positive, with
    ''' qty multiplied by QtyMultiply. TotalQty and InputsFilled are added to, not reset, so callers
    ''' pass zero. Example: Tb07 "3" and Tb42 "5" with multiplier 2 give "07-6;42-10;", TotalQty
    ''' +16, InputsFilled +2.
    ''' </summary>
    Private Function GetDigitsAndValues(Optional ByRef TotalQty As Integer = 0, Optional ByVal QtyMultiply As Integer = 1, Optional ByRef InputsFilled As Integer = 0, Optional ByVal CalledFromBuy As Boolean = False) As String
        Dim DigitString As String = ""
        Dim ctrls() As Control
        For i As Integer = 0 To 99
            ctrls = Me.Controls.Find("Tb" & Format(i, "00"), False)
            If ctrls.Length > 0 Then
                With CType(ctrls(0), TextBox)
                    If Val(.Text) > 0 Then
                        DigitString &= Format(i, "00") & "-" & (Val(.Text) * QtyMultiply).ToString & ";"
                        TotalQty += Val(.Text) * QtyMultiply
                        InputsFilled += 1
                        ' The limit check uses the unmultiplied value. max_digits_draw(i) is
                        ' raised only after the check passes.
                        If CalledFromBuy Then
                            If max_digits_draw(i) + Val(.Text) > ModGlobal_2Digit.max_digits Then
                                ' Undoes the additions already made for boxes 0 to i-1, so a
                                ' rejected purchase leaves max_digits_draw as before. Box i was
                                ' never added. The ByRef counters keep what was accumulated up to
                                ' and including box i.
                                For j As Integer = 0 To i - 1
                                    Dim prev() As Control = Me.Controls.Find("Tb" & Format(j, "00"), False)
                                    If prev.Length > 0 AndAlso Val(CType(prev(0), TextBox).Text) > 0 Then
                                        max_digits_draw(j) -= Val(CType(prev(0), TextBox).Text)
                                    End If
                                Next j
                                ' Callers must tell this marker apart from a normal digit string.
                                Return "Max over"
                            End If
                            max_digits_draw(i) += Val(.Text)
                        End If
                    End If
                End With
            End If
        Next i
        Return DigitString
    End Function

    ''' <summary>
    ''' Builds a JSON array with one object per box whose Val is positive. The title is the box Tag
    ''' as two digits and the value is the raw text. Example: Tag 7 with text "3" gives
    ''' [{"title":"07","value":"3"}].
    ''' </summary>
    Private Function GetDigitsAndValuesForAPI() As String
        Dim DigitString As String = ""
        Dim ctrls() As Control
        Dim totalqty As Double = 0
        For i As Integer = 0 To 99
            ctrls = Me.Controls.Find("Tb" & Format(i, "00"), False)
            If ctrls.Length > 0 Then
                With CType(ctrls(0), TextBox)
                    If Val(.Text) > 0 Then
                        ' "#" stands in for the double quote while concatenating and is swapped
                        ' for real quotes on return. This means a "#" typed into a box also
                        ' becomes a quote.
                        DigitString &= "{" & "#" & "title" & "#" & ":" & "#" & CInt(.Tag).ToString("D2") & "#" & "," & "#" & "value" & "#" & ":" & "#" & .Text & "#" & "}" & ","
                    End If
                End With
            End If
        Next i
        ' Drops the trailing comma. With no filled boxes the result is an empty string, not "[]".
        If DigitString.Length > 0 Then
            Return "[" & DigitString.Remove(DigitString.Length - 1, 1).Replace("#", """") & "]"
        Else
            Return ""
        End If
    End Function
    ''' <summary>
    ''' Zeroes the matrix, then blanks the number boxes, the TbE0 to TbE9 and Tb0009 to Tb9099 group
    ''' boxes, and the total label.
    ''' </summary>
    Private Sub ClearDigitsValues()
        For i As Integer = 0 To 9
            For j As Integer = 0 To 9
                Prp_DigitMatrix(i, j) = 0
            Next j
        Next i
        Dim ctrls() As Control
        For i As Integer = 0 To 99
            ctrls = Me.Controls.Find("Tb" & Format(i, "00"), False)
            If ctrls.Length > 0 Then
                With CType(ctrls(0), TextBox)
                    .Text = ""
                End With
            End If
        Next i
        TbE0.Text = ""
        TbE1.Text = ""
        TbE2.Text = ""
        TbE3.Text = ""
        TbE4.Text = ""
        TbE5.Text = ""
        TbE6.Text = ""
        TbE7.Text = ""
        TbE8.Text = ""
        TbE9.Text = ""
        Tb0009.Text = ""
        Tb1019.Text = ""
        Tb2029.Text = ""
        Tb3039.Text = ""
        Tb4049.Text = ""
        Tb5059.Text = ""
        Tb6069.Text = ""
        Tb7079.Text = ""
        Tb8089.Text = ""
        Tb9099.Text = ""
        LbTicket.Text = ""
    End Sub
    ''' <summary>
    ''' Passes a multiplier of 1 and leaves CalledFromBuy False, so max_digits_draw is never touched
    ''' here.
    ''' </summary>
    Private Sub CalTotalTickets()
        Dim InputsFilled As Integer = 0
        Dim Qty As Integer = 0
        GetDigitsAndValues(Qty, 1, InputsFilled)
        LbTicket.Text = Qty.ToString
    End Sub
    ''' <summary>
    ''' Maps the box Tag 0 to 99 onto the matrix, with the tens digit as the row and the units digit
    ''' as the column, and stores Val of the text. Example: Tag 47 writes Prp_DigitMatrix(4, 7). The
    ''' comparisons on the Object Tag rely on late binding. A Tag outside 0 to 99 stores nothing.
    ''' </summary>
    Private Sub CalDigitValue(ByVal Tb As TextBox)
        Dim x As Object = Tb.Tag
        Dim valid As Boolean = (x >= 0) AndAlso (x <= 9)
        If valid Then
            Prp_DigitMatrix(0, CInt(Tb.Tag)) = Val(Tb.Text)
        Else
            valid = (x >= 10) AndAlso (x <= 19)
            If valid Then
                Prp_DigitMatrix(1, Tb.Tag - 10) = Val(Tb.Text)
            Else
                valid = (x >= 20) AndAlso (x <= 29)
                If valid Then
                    Prp_DigitMatrix(2, Tb.Tag - 20) = Val(Tb.Text)
                Else
                    valid = (x >= 30) AndAlso (x <= 39)
                    If valid Then
                        Prp_DigitMatrix(3, Tb.Tag - 30) = Val(Tb.Text)
                    Else
                        valid = (x >= 40) AndAlso (x <= 49)
                        If valid Then
                            Prp_DigitMatrix(4, Tb.Tag - 40) = Val(Tb.Text)
                        Else
                            valid = (x >= 50) AndAlso (x <= 59)
                            If valid Then
                                Prp_DigitMatrix(5, Tb.Tag - 50) = Val(Tb.Text)
                            Else
                                valid = (x >= 60) AndAlso (x <= 69)
                                If valid Then
                                    Prp_DigitMatrix(6, Tb.Tag - 60) = Val(Tb.Text)
                                Else
                                    valid = (x >= 70) AndAlso (x <= 79)
                                    If valid Then
                                        Prp_DigitMatrix(7, Tb.Tag - 70) = Val(Tb.Text)
                                    Else
                                        valid = (x >= 80) AndAlso (x <= 89)
                                        If valid Then
                                            Prp_DigitMatrix(8, Tb.Tag - 80) = Val(Tb.Text)
                                        Else
                                            valid = (x >= 90) AndAlso (x <= 99)
                                            If valid Then
                                                Prp_DigitMatrix(9, Tb.Tag - 90) = Val(Tb.Text)
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' Runs on every call, even when nothing was stored, so LbTicket stays in step with all
        ' boxes.
        CalTotalTickets()
    End Sub
End Class
