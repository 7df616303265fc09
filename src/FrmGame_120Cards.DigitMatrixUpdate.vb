' Stores the number typed into a text box in one of four suit matrices, then calls
' CalTotalTickets. The box's own Tag picks the cell and its parent's Tag picks the suit matrix.
Partial Public Class FrmGame_120Cards
    Inherits Form

    ''' <summary>
    ''' The Tag range 0 to 29 maps onto a 5×6 grid, where the row is Tag \ 6 and the column is Tag
    ''' mod 6. For example, Tag 14 falls in Case 12 To 17, which gives row 2 and column 14 - 12 = 2.
    ''' </summary>
    Private Sub CalDigitValue(ByVal Tb As TextBox)
        Select Case Tb.Tag
            Case 0 To 5
                ' Val reads only leading numeric text, so "7x" stores 7, and empty or non-numeric
                ' text stores 0.
                If Tb.Parent.Tag = "Spades" Then Prp_Spades_DigitMatrix(0, Tb.Tag) = Val(Tb.Text)
                If Tb.Parent.Tag = "Diamonds" Then Prp_Diamonds_DigitMatrix(0, Tb.Tag) = Val(Tb.Text)
                If Tb.Parent.Tag = "Hearts" Then Prp_Hearts_DigitMatrix(0, Tb.Tag) = Val(Tb.Text)
                If Tb.Parent.Tag = "Clubs" Then Prp_Clubs_DigitMatrix(0, Tb.Tag) = Val(Tb.Text)

            Case 6 To 11
                If Tb.Parent.Tag = "Spades" Then Prp_Spades_DigitMatrix(1, Tb.Tag - 6) = Val(Tb.Text)
                If Tb.Parent.Tag = "Diamonds" Then Prp_Diamonds_DigitMatrix(1, Tb.Tag - 6) = Val(Tb.Text)
                If Tb.Parent.Tag = "Hearts" Then Prp_Hearts_DigitMatrix(1, Tb.Tag - 6) = Val(Tb.Text)
                If Tb.Parent.Tag = "Clubs" Then Prp_Clubs_DigitMatrix(1, Tb.Tag - 6) = Val(Tb.Text)

            Case 12 To 17
                If Tb.Parent.Tag = "Spades" Then Prp_Spades_DigitMatrix(2, Tb.Tag - 12) = Val(Tb.Text)
                If Tb.Parent.Tag = "Diamonds" Then Prp_Diamonds_DigitMatrix(2, Tb.Tag - 12) = Val(Tb.Text)
                If Tb.Parent.Tag = "Hearts" Then Prp_Hearts_DigitMatrix(2, Tb.Tag - 12) = Val(Tb.Text)
                If Tb.Parent.Tag = "Clubs" Then Prp_Clubs_DigitMatrix(2, Tb.Tag - 12) = Val(Tb.Text)

            Case 18 To 23
                If Tb.Parent.Tag = "Spades" Then Prp_Spades_DigitMatrix(3, Tb.Tag - 18) = Val(Tb.Text)
                If Tb.Parent.Tag = "Diamonds" Then Prp_Diamonds_DigitMatrix(3, Tb.Tag - 18) = Val(Tb.Text)
                If Tb.Parent.Tag = "Hearts" Then Prp_Hearts_DigitMatrix(3, Tb.Tag - 18) = Val(Tb.Text)
                If Tb.Parent.Tag = "Clubs" Then Prp_Clubs_DigitMatrix(3, Tb.Tag - 18) = Val(Tb.Text)

            Case 24 To 29
                If Tb.Parent.Tag = "Spades" Then Prp_Spades_DigitMatrix(4, Tb.Tag - 24) = Val(Tb.Text)
                If Tb.Parent.Tag = "Diamonds" Then Prp_Diamonds_DigitMatrix(4, Tb.Tag - 24) = Val(Tb.Text)
                If Tb.Parent.Tag = "Hearts" Then Prp_Hearts_DigitMatrix(4, Tb.Tag - 24) = Val(Tb.Text)
                If Tb.Parent.Tag = "Clubs" Then Prp_Clubs_DigitMatrix(4, Tb.Tag - 24) = Val(Tb.Text)
        End Select
        ' Runs on every call, even when the Tag is outside 0 to 29 or the parent's Tag names no
        ' suit and so no cell changed.
        CalTotalTickets()
    End Sub

    Private Sub SetVerticalValue(ByVal Tb As TextBox)
        ' The text box argument is ignored; only the recount runs.
        CalTotalTickets()
    End Sub

End Class
