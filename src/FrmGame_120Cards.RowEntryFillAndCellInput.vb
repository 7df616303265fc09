' Handles keyboard entry for a grid of four suits (spades, diamonds, hearts, clubs). Each suit has
' 30 numbered cell text boxes arranged as five rows of six. A row-entry box whose Tag names a suit
' and a cell range adds its number to that suit's digit matrix row and writes the sums into the
' six cells, then calls CalTotalTickets. Cell boxes accept only digits and control keys. Both
' cells and row-entry boxes blank themselves when their value drops below 1. A separate handler
' moves focus between numbered boxes with the arrow keys after calling SetVerticalValue.
Imports Newtonsoft.Json
Imports System.Security.Cryptography


Partial Public Class FrmGame_120Cards
    Inherits Form

#Region "Functions"

    ''' <summary>
    ''' Adds the number in Tb to one row of a suit's digit matrix and shows the six results in that
    ''' row's cells. The Tag string picks the row: "suit,first,last" covers cells first..last, and
    ''' matrix row r maps to cells 6r to 6r+5. Val reads the leading number of the text, so an empty
    ''' box adds 0 and "12a" adds 12. Each write raises the target cell's TextChanged, so a sum
    ''' below 1 comes back as a blank cell.
    ''' </summary>
    Private Sub SetHorizontalValue(Tb As TextBox)

        ' Tag is compared as a whole string, so the suit must be lowercase and the range must be
        ' written exactly as below. A Tag with no matching case, including Nothing, changes no
        ' cell, but the totals are still recalculated after the Select.
        Select Case Tb.Tag
            ' Row 0 of spades goes to cells 00 to 05. For example, with Prp_Spades_DigitMatrix(0,
            ' 2) = 4 and Tb.Text = "3", TbSpades02 shows "7".
            Case "spades,0,5"
                TbSpades00.Text = (Prp_Spades_DigitMatrix(0, 0) + Val(Tb.Text)).ToString
                TbSpades01.Text = (Prp_Spades_DigitMatrix(0, 1) + Val(Tb.Text)).ToString
                TbSpades02.Text = (Prp_Spades_DigitMatrix(0, 2) + Val(Tb.Text)).ToString
                TbSpades03.Text = (Prp_Spades_DigitMatrix(0, 3) + Val(Tb.Text)).ToString
                TbSpades04.Text = (Prp_Spades_DigitMatrix(0, 4) + Val(Tb.Text)).ToString
                TbSpades05.Text = (Prp_Spades_DigitMatrix(0, 5) + Val(Tb.Text)).ToString
            ' Second row (matrix row 1) feeds cells 06 to 11, so matrix column c lands in cell 6 +
            ' c. For example, column 4 lands in TbSpades10.
            Case "spades,6,11"
                TbSpades06.Text = (Prp_Spades_DigitMatrix(1, 0) + Val(Tb.Text)).ToString
                TbSpades07.Text = (Prp_Spades_DigitMatrix(1, 1) + Val(Tb.Text)).ToString
                TbSpades08.Text = (Prp_Spades_DigitMatrix(1, 2) + Val(Tb.Text)).ToString
                TbSpades09.Text = (Prp_Spades_DigitMatrix(1, 3) + Val(Tb.Text)).ToString
                TbSpades10.Text = (Prp_Spades_DigitMatrix(1, 4) + Val(Tb.Text)).ToString
                TbSpades11.Text = (Prp_Spades_DigitMatrix(1, 5) + Val(Tb.Text)).ToString
            Case "spades,12,17"
                TbSpades12.Text = (Prp_Spades_DigitMatrix(2, 0) + Val(Tb.Text)).ToString
                TbSpades13.Text = (Prp_Spades_DigitMatrix(2, 1) + Val(Tb.Text)).ToString
                TbSpades14.Text = (Prp_Spades_DigitMatrix(2, 2) + Val(Tb.Text)).ToString
                TbSpades15.Text = (Prp_Spades_DigitMatrix(2, 3) + Val(Tb.Text)).ToString
                TbSpades16.Text = (Prp_Spades_DigitMatrix(2, 4) + Val(Tb.Text)).ToString
                TbSpades17.Text = (Prp_Spades_DigitMatrix(2, 5) + Val(Tb.Text)).ToString
            Case "spades,18,23"
                TbSpades18.Text = (Prp_Spades_DigitMatrix(3, 0) + Val(Tb.Text)).ToString
                TbSpades19.Text = (Prp_Spades_DigitMatrix(3, 1) + Val(Tb.Text)).ToString
                TbSpades20.Text = (Prp_Spades_DigitMatrix(3, 2) + Val(Tb.Text)).ToString
                TbSpades21.Text = (Prp_Spades_DigitMatrix(3, 3) + Val(Tb.Text)).ToString
                TbSpades22.Text = (Prp_Spades_DigitMatrix(3, 4) + Val(Tb.Text)).ToString
                TbSpades23.Text = (Prp_Spades_DigitMatrix(3, 5) + Val(Tb.Text)).ToString
            Case "spades,24,29"
                TbSpades24.Text = (Prp_Spades_DigitMatrix(4, 0) + Val(Tb.Text)).ToString
                TbSpades25.Text = (Prp_Spades_DigitMatrix(4, 1) + Val(Tb.Text)).ToString
                TbSpades26.Text = (Prp_Spades_DigitMatrix(4, 2) + Val(Tb.Text)).ToString
                TbSpades27.Text = (Prp_Spades_DigitMatrix(4, 3) + Val(Tb.Text)).ToString
                TbSpades28.Text = (Prp_Spades_DigitMatrix(4, 4) + Val(Tb.Text)).ToString
                TbSpades29.Text = (Prp_Spades_DigitMatrix(4, 5) + Val(Tb.Text)).ToString
            ' Diamonds, hearts and clubs follow the same row-to-cell layout, each reading its own
            ' suit's matrix.
            Case "diamonds,0,5"
                TbDiamonds00.Text = (Prp_Diamonds_DigitMatrix(0, 0) + Val(Tb.Text)).ToString
                TbDiamonds01.Text = (Prp_Diamonds_DigitMatrix(0, 1) + Val(Tb.Text)).ToString
                TbDiamonds02.Text = (Prp_Diamonds_DigitMatrix(0, 2) + Val(Tb.Text)).ToString
                TbDiamonds03.Text = (Prp_Diamonds_DigitMatrix(0, 3) + Val(Tb.Text)).ToString
                TbDiamonds04.Text = (Prp_Diamonds_DigitMatrix(0, 4) + Val(Tb.Text)).ToString
                TbDiamonds05.Text = (Prp_Diamonds_DigitMatrix(0, 5) + Val(Tb.Text)).ToString
            Case "diamonds,6,11"
                TbDiamonds06.Text = (Prp_Diamonds_DigitMatrix(1, 0) + Val(Tb.Text)).ToString
                TbDiamonds07.Text = (Prp_Diamonds_DigitMatrix(1, 1) + Val(Tb.Text)).ToString
                TbDiamonds08.Text = (Prp_Diamonds_DigitMatrix(1, 2) + Val(Tb.Text)).ToString
                TbDiamonds09.Text = (Prp_Diamonds_DigitMatrix(1, 3) + Val(Tb.Text)).ToString
                TbDiamonds10.Text = (Prp_Diamonds_DigitMatrix(1, 4) + Val(Tb.Text)).ToString
                TbDiamonds11.Text = (Prp_Diamonds_DigitMatrix(1, 5) + Val(Tb.Text)).ToString
            Case "diamonds,12,17"
                TbDiamonds12.Text = (Prp_Diamonds_DigitMatrix(2, 0) + Val(Tb.Text)).ToString
                TbDiamonds13.Text = (Prp_Diamonds_DigitMatrix(2, 1) + Val(Tb.Text)).ToString
                TbDiamonds14.Text = (Prp_Diamonds_DigitMatrix(2, 2) + Val(Tb.Text)).ToString
                TbDiamonds15.Text = (Prp_Diamonds_DigitMatrix(2, 3) + Val(Tb.Text)).ToString
                TbDiamonds16.Text = (Prp_Diamonds_DigitMatrix(2, 4) + Val(Tb.Text)).ToString
                TbDiamonds17.Text = (Prp_Diamonds_DigitMatrix(2, 5) + Val(Tb.Text)).ToString
            Case "diamonds,18,23"
                TbDiamonds18.Text = (Prp_Diamonds_DigitMatrix(3, 0) + Val(Tb.Text)).ToString
                TbDiamonds19.Text = (Prp_Diamonds_DigitMatrix(3, 1) + Val(Tb.Text)).ToString
                TbDiamonds20.Text = (Prp_Diamonds_DigitMatrix(3, 2) + Val(Tb.Text)).ToString
                TbDiamonds21.Text = (Prp_Diamonds_DigitMatrix(3, 3) + Val(Tb.Text)).ToString
                TbDiamonds22.Text = (Prp_Diamonds_DigitMatrix(3, 4) + Val(Tb.Text)).ToString
                TbDiamonds23.Text = (Prp_Diamonds_DigitMatrix(3, 5) + Val(Tb.Text)).ToString
            Case "diamonds,24,29"
                TbDiamonds24.Text = (Prp_Diamonds_DigitMatrix(4, 0) + Val(Tb.Text)).ToString
                TbDiamonds25.Text = (Prp_Diamonds_DigitMatrix(4, 1) + Val(Tb.Text)).ToString
                TbDiamonds26.Text = (Prp_Diamonds_DigitMatrix(4, 2) + Val(Tb.Text)).ToString
                TbDiamonds27.Text = (Prp_Diamonds_DigitMatrix(4, 3) + Val(Tb.Text)).ToString
                TbDiamonds28.Text = (Prp_Diamonds_DigitMatrix(4, 4) + Val(Tb.Text)).ToString
                TbDiamonds29.Text = (Prp_Diamonds_DigitMatrix(4, 5) + Val(Tb.Text)).ToString
            ' Hearts rows use Prp_Hearts_DigitMatrix with the same five ranges 0-5, 6-11, 12-17,
            ' 18-23 and 24-29.
            Case "hearts,0,5"
                TbHearts00.Text = (Prp_Hearts_DigitMatrix(0, 0) + Val(Tb.Text)).ToString
                TbHearts01.Text = (Prp_Hearts_DigitMatrix(0, 1) + Val(Tb.Text)).ToString
                TbHearts02.Text = (Prp_Hearts_DigitMatrix(0, 2) + Val(Tb.Text)).ToString
                TbHearts03.Text = (Prp_Hearts_DigitMatrix(0, 3) + Val(Tb.Text)).ToString
                TbHearts04.Text = (Prp_Hearts_DigitMatrix(0, 4) + Val(Tb.Text)).ToString
                TbHearts05.Text = (Prp_Hearts_DigitMatrix(0, 5) + Val(Tb.Text)).ToString
            Case "hearts,6,11"
                TbHearts06.Text = (Prp_Hearts_DigitMatrix(1, 0) + Val(Tb.Text)).ToString
                TbHearts07.Text = (Prp_Hearts_DigitMatrix(1, 1) + Val(Tb.Text)).ToString
                TbHearts08.Text = (Prp_Hearts_DigitMatrix(1, 2) + Val(Tb.Text)).ToString
                TbHearts09.Text = (Prp_Hearts_DigitMatrix(1, 3) + Val(Tb.Text)).ToString
                TbHearts10.Text = (Prp_Hearts_DigitMatrix(1, 4) + Val(Tb.Text)).ToString
                TbHearts11.Text = (Prp_Hearts_DigitMatrix(1, 5) + Val(Tb.Text)).ToString
            Case "hearts,12,17"
                TbHearts12.Text = (Prp_Hearts_DigitMatrix(2, 0) + Val(Tb.Text)).ToString
                TbHearts13.Text = (Prp_Hearts_DigitMatrix(2, 1) + Val(Tb.Text)).ToString
                TbHearts14.Text = (Prp_Hearts_DigitMatrix(2, 2) + Val(Tb.Text)).ToString
                TbHearts15.Text = (Prp_Hearts_DigitMatrix(2, 3) + Val(Tb.Text)).ToString
                TbHearts16.Text = (Prp_Hearts_DigitMatrix(2, 4) + Val(Tb.Text)).ToString
                TbHearts17.Text = (Prp_Hearts_DigitMatrix(2, 5) + Val(Tb.Text)).ToString
            Case "hearts,18,23"
                TbHearts18.Text = (Prp_Hearts_DigitMatrix(3, 0) + Val(Tb.Text)).ToString
                TbHearts19.Text = (Prp_Hearts_DigitMatrix(3, 1) + Val(Tb.Text)).ToString
                TbHearts20.Text = (Prp_Hearts_DigitMatrix(3, 2) + Val(Tb.Text)).ToString
                TbHearts21.Text = (Prp_Hearts_DigitMatrix(3, 3) + Val(Tb.Text)).ToString
                TbHearts22.Text = (Prp_Hearts_DigitMatrix(3, 4) + Val(Tb.Text)).ToString
                TbHearts23.Text = (Prp_Hearts_DigitMatrix(3, 5) + Val(Tb.Text)).ToString
            Case "hearts,24,29"
                TbHearts24.Text = (Prp_Hearts_DigitMatrix(4, 0) + Val(Tb.Text)).ToString
                TbHearts25.Text = (Prp_Hearts_DigitMatrix(4, 1) + Val(Tb.Text)).ToString
                TbHearts26.Text = (Prp_Hearts_DigitMatrix(4, 2) + Val(Tb.Text)).ToString
                TbHearts27.Text = (Prp_Hearts_DigitMatrix(4, 3) + Val(Tb.Text)).ToString
                TbHearts28.Text = (Prp_Hearts_DigitMatrix(4, 4) + Val(Tb.Text)).ToString
                TbHearts29.Text = (Prp_Hearts_DigitMatrix(4, 5) + Val(Tb.Text)).ToString
            ' Clubs rows use Prp_Clubs_DigitMatrix. The last case covers matrix row 4, which maps
            ' to cells 24 to 29.
            Case "clubs,0,5"
                TbClubs00.Text = (Prp_Clubs_DigitMatrix(0, 0) + Val(Tb.Text)).ToString
                TbClubs01.Text = (Prp_Clubs_DigitMatrix(0, 1) + Val(Tb.Text)).ToString
                TbClubs02.Text = (Prp_Clubs_DigitMatrix(0, 2) + Val(Tb.Text)).ToString
                TbClubs03.Text = (Prp_Clubs_DigitMatrix(0, 3) + Val(Tb.Text)).ToString
                TbClubs04.Text = (Prp_Clubs_DigitMatrix(0, 4) + Val(Tb.Text)).ToString
                TbClubs05.Text = (Prp_Clubs_DigitMatrix(0, 5) + Val(Tb.Text)).ToString
            Case "clubs,6,11"
                TbClubs06.Text = (Prp_Clubs_DigitMatrix(1, 0) + Val(Tb.Text)).ToString
                TbClubs07.Text = (Prp_Clubs_DigitMatrix(1, 1) + Val(Tb.Text)).ToString
                TbClubs08.Text = (Prp_Clubs_DigitMatrix(1, 2) + Val(Tb.Text)).ToString
                TbClubs09.Text = (Prp_Clubs_DigitMatrix(1, 3) + Val(Tb.Text)).ToString
                TbClubs10.Text = (Prp_Clubs_DigitMatrix(1, 4) + Val(Tb.Text)).ToString
                TbClubs11.Text = (Prp_Clubs_DigitMatrix(1, 5) + Val(Tb.Text)).ToString
            Case "clubs,12,17"
                TbClubs12.Text = (Prp_Clubs_DigitMatrix(2, 0) + Val(Tb.Text)).ToString
                TbClubs13.Text = (Prp_Clubs_DigitMatrix(2, 1) + Val(Tb.Text)).ToString
                TbClubs14.Text = (Prp_Clubs_DigitMatrix(2, 2) + Val(Tb.Text)).ToString
                TbClubs15.Text = (Prp_Clubs_DigitMatrix(2, 3) + Val(Tb.Text)).ToString
                TbClubs16.Text = (Prp_Clubs_DigitMatrix(2, 4) + Val(Tb.Text)).ToString
                TbClubs17.Text = (Prp_Clubs_DigitMatrix(2, 5) + Val(Tb.Text)).ToString
            Case "clubs,18,23"
                TbClubs18.Text = (Prp_Clubs_DigitMatrix(3, 0) + Val(Tb.Text)).ToString
                TbClubs19.Text = (Prp_Clubs_DigitMatrix(3, 1) + Val(Tb.Text)).ToString
                TbClubs20.Text = (Prp_Clubs_DigitMatrix(3, 2) + Val(Tb.Text)).ToString
                TbClubs21.Text = (Prp_Clubs_DigitMatrix(3, 3) + Val(Tb.Text)).ToString
                TbClubs22.Text = (Prp_Clubs_DigitMatrix(3, 4) + Val(Tb.Text)).ToString
                TbClubs23.Text = (Prp_Clubs_DigitMatrix(3, 5) + Val(Tb.Text)).ToString
            Case "clubs,24,29"
                TbClubs24.Text = (Prp_Clubs_DigitMatrix(4, 0) + Val(Tb.Text)).ToString
                TbClubs25.Text = (Prp_Clubs_DigitMatrix(4, 1) + Val(Tb.Text)).ToString
                TbClubs26.Text = (Prp_Clubs_DigitMatrix(4, 2) + Val(Tb.Text)).ToString
                TbClubs27.Text = (Prp_Clubs_DigitMatrix(4, 3) + Val(Tb.Text)).ToString
                TbClubs28.Text = (Prp_Clubs_DigitMatrix(4, 4) + Val(Tb.Text)).ToString
                TbClubs29.Text = (Prp_Clubs_DigitMatrix(4, 5) + Val(Tb.Text)).ToString
        End Select
        ' Runs after the cells are written, so the total is computed from the new cell text. These
        ' programmatic writes do not pass through Tb_KeyPress, so Prp_CalDigitValue is not set by
        ' this method.
        CalTotalTickets()
    End Sub

    ''' <summary>
    ''' Each key release first runs SetVerticalValue for the sending box, before any arrow key moves
    ''' the focus. Up and Down step between the "TbE" boxes by adding or subtracting 1 from the
    ''' sender's Tag. Left and Right jump to a box chosen from the two lookup tables below, using
    ''' the Tag as the table index.
    ''' </summary>
    Private Sub TbE_KeyUp(sender As Object, e As KeyEventArgs)
        ' Runs for every key, including arrow keys, so the vertical value is refreshed even when
        ' the key only navigates.
        SetVerticalValue(sender)

        If e.KeyCode = Keys.Down Then
            Dim Tb As TextBox
            Tb = sender
            ' Tag is used as an integer here. For example, Tag 3 targets "TbE4".
            Dim No As Integer = Tb.Tag + 1
            ' Searches only the form's direct children, so a "TbE" box placed inside a panel or
            ' group box would not be found.
            Dim Con As Control() = Me.Controls.Find("TbE" + No.ToString, False)
            ' When the next box does not exist, for example past the last row, the array is empty
            ' and focus stays where it is.
            If Con IsNot Nothing Then
                If Con.Length > 0 Then
                    Dim Tb2 As TextBox
                    Tb2 = Con(0)
                    Tb2.Select()
                End If
            End If
        End If

        If e.KeyCode = Keys.Up Then
            Dim Tb As TextBox
            Tb = sender
            ' Tag 3 targets "TbE2". From Tag 0 the name becomes "TbE-1", which matches nothing, so
            ' focus stays put.
            Dim No As Integer = Tb.Tag - 1
            Dim Con As Control() = Me.Controls.Find("TbE" + No.ToString, False)
            If Con IsNot Nothing Then
                If Con.Length > 0 Then
                    Dim Tb2 As TextBox
                    Tb2 = Con(0)
                    Tb2.Select()
                End If
            End If
        End If

        ' Lookup for Left, indexed by the sender's Tag: entry n is 10n + 9. These arrays are
        ' rebuilt on every key release, whatever key was pressed.
        Dim Index(9) As Integer
        Index(0) = 9
        Index(1) = 19
        Index(2) = 29
        Index(3) = 39
        Index(4) = 49
        Index(5) = 59
        Index(6) = 69
        Index(7) = 79
        Index(8) = 89
        Index(9) = 99
        ' For Left and Right the Tag must be 0 to 9, because it indexes these ten-element tables
        ' directly.
        If e.KeyCode = Keys.Left Then
            Dim Tb As TextBox
            Tb = sender
            ' For example, Tag 3 reads 39.
            Dim No As Integer = Index(Tb.Tag)
            ' Two-digit formatting gives names such as "Tb39". Tag 0 reads 9 and gives "Tb09".
            Dim Con As Control() = Me.Controls.Find("Tb" + Format(No, "00"), False)
            If Con IsNot Nothing Then
                If Con.Length > 0 Then
                    Dim Tb2 As TextBox
                    Tb2 = Con(0)
                    Tb2.Select()
                End If
            End If
        End If

        ' Lookup for Right: entry n concatenates 10n and 10n + 9 as four digits, so Tag 2 gives
        ' 2029. Entry 0 is 9, which is formatted below as "0009".
        Dim Index2(9) As Integer
        Index2(0) = 9
        Index2(1) = 1019
        Index2(2) = 2029
        Index2(3) = 3039
        Index2(4) = 4049
        Index2(5) = 5059
        Index2(6) = 6069
        Index2(7) = 7079
        Index2(8) = 8089
        Index2(9) = 9099
        If e.KeyCode = Keys.Right Then
            Dim Tb As TextBox
            Tb = sender
            ' For example, Tag 5 reads 5059.
            Dim No As Integer = Index2(Tb.Tag)
            ' Four-digit formatting gives names such as "Tb5059" or, for Tag 0, "Tb0009". A name
            ' with no matching control leaves the focus unchanged.
            Dim Con As Control() = Me.Controls.Find("Tb" + Format(No, "0000"), False)
            If Con IsNot Nothing Then
                If Con.Length > 0 Then
                    Dim Tb2 As TextBox
                    Tb2 = Con(0)
                    Tb2.Select()
                End If
            End If
        End If
    End Sub

#End Region

#Region "Buttons"

    ''' <summary>
    ''' The clearing work, and which boxes and matrices it resets, lives entirely in
    ''' ClearDigitsValues.
    ''' </summary>
    Private Sub BtnClear_Click(sender As Object, e As EventArgs) Handles BtnClear.Click
        ClearDigitsValues()
    End Sub

#End Region

#Region "Textboxes"
    ''' <summary>
    ''' Shared by all 120 suit cells and the 20 row-entry boxes. Any text whose leading number is
    ''' below 1 is replaced by a blank. Because Tb_KeyPress accepts only digits, typing "0" first
    ''' blanks the box at once, while "05" stays since Val reads 5. Sums written by
    ''' SetHorizontalValue pass through here too.
    ''' </summary>
    Private Sub Tb_TextChanged(sender As Object, e As EventArgs) Handles TbSpades04.TextChanged, TbSpades03.TextChanged, TbSpades02.TextChanged, TbSpades05.TextChanged, TbSpades00.TextChanged, TbSpades01.TextChanged, TbSpades25.TextChanged, TbSpades24.TextChanged, TbSpades29.TextChanged, TbSpades26.TextChanged, TbSpades27.TextChanged, TbSpades28.TextChanged, TbSpades19.TextChanged, TbSpades18.TextChanged, TbSpades23.TextChanged, TbSpades20.TextChanged, TbSpades21.TextChanged, TbSpades22.TextChanged, TbSpades13.TextChanged, TbSpades12.TextChanged, TbSpades17.TextChanged, TbSpades14.TextChanged, TbSpades15.TextChanged, TbSpades16.TextChanged, TbSpades07.TextChanged, TbSpades06.TextChanged, TbSpades11.TextChanged, TbSpades08.TextChanged, TbSpades09.TextChanged, TbSpades10.TextChanged, TbDiamonds25.TextChanged, TbDiamonds24.TextChanged, TbDiamonds29.TextChanged, TbDiamonds26.TextChanged, TbDiamonds27.TextChanged, TbDiamonds28.TextChanged, TbDiamonds19.TextChanged, TbDiamonds18.TextChanged, TbDiamonds23.TextChanged, TbDiamonds20.TextChanged, TbDiamonds21.TextChanged, TbDiamonds22.TextChanged, TbDiamonds13.TextChanged, TbDiamonds12.TextChanged, TbDiamonds17.TextChanged, TbDiamonds14.TextChanged, TbDiamonds15.TextChanged, TbDiamonds16.TextChanged, TbDiamonds07.TextChanged, TbDiamonds06.TextChanged, TbDiamonds11.TextChanged, TbDiamonds08.TextChanged, TbDiamonds09.TextChanged, TbDiamonds10.TextChanged, TbDiamonds01.TextChanged, TbDiamonds00.TextChanged, TbDiamonds05.TextChanged, TbDiamonds02.TextChanged, TbDiamonds03.TextChanged, TbDiamonds04.TextChanged, TbHearts25.TextChanged, TbHearts24.TextChanged, TbHearts29.TextChanged, TbHearts26.TextChanged, TbHearts27.TextChanged, TbHearts28.TextChanged, TbHearts19.TextChanged, TbHearts18.TextChanged, TbHearts23.TextChanged, TbHearts20.TextChanged, TbHearts21.TextChanged, TbHearts22.TextChanged, TbHearts13.TextChanged, TbHearts12.TextChanged, TbHearts17.TextChanged, TbHearts14.TextChanged, TbHearts15.TextChanged, TbHearts16.TextChanged, TbHearts07.TextChanged, TbHearts06.TextChanged, TbHearts11.TextChanged, TbHearts08.TextChanged, TbHearts09.TextChanged, TbHearts10.TextChanged, TbHearts01.TextChanged, TbHearts00.TextChanged, TbHearts05.TextChanged, TbHearts02.TextChanged, TbHearts03.TextChanged, TbHearts04.TextChanged, TbClubs25.TextChanged, TbClubs24.TextChanged, TbClubs29.TextChanged, TbClubs26.TextChanged, TbClubs27.TextChanged, TbClubs28.TextChanged, TbClubs19.TextChanged, TbClubs18.TextChanged, TbClubs23.TextChanged, TbClubs20.TextChanged, TbClubs21.TextChanged, TbClubs22.TextChanged, TbClubs13.TextChanged, TbClubs12.TextChanged, TbClubs17.TextChanged, TbClubs14.TextChanged, TbClubs15.TextChanged, TbClubs16.TextChanged, TbClubs07.TextChanged, TbClubs06.TextChanged, TbClubs11.TextChanged, TbClubs08.TextChanged, TbClubs09.TextChanged, TbClubs10.TextChanged, TbClubs01.TextChanged, TbClubs00.TextChanged, TbClubs05.TextChanged, TbClubs02.TextChanged, TbClubs03.TextChanged, TbClubs04.TextChanged, TbSpades0005.TextChanged, TbHearts0005.TextChanged, TbHearts0611.TextChanged, TbSpades0611.TextChanged, TbHearts1217.TextChanged, TbSpades1217.TextChanged, TbHearts2429.TextChanged, TbSpades2429.TextChanged, TbHearts1823.TextChanged, TbSpades1823.TextChanged, TbClubs2429.TextChanged, TbDiamonds2429.TextChanged, TbClubs1823.TextChanged, TbDiamonds1823.TextChanged, TbClubs1217.TextChanged, TbDiamonds1217.TextChanged, TbClubs0611.TextChanged, TbDiamonds0611.TextChanged, TbClubs0005.TextChanged, TbDiamonds0005.TextChanged
        Dim Tb As TextBox = sender
        ' Val returns 0 for empty or non-numeric text, so those also fall into this branch.
        If Val(Tb.Text) < 1 Then
            ' Clearing the text raises TextChanged again. Val("") is 0, so the box simply stays
            ' blank.
            Tb.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Filters typing in the 120 suit cells only. The row-entry boxes are not in this handler list,
    ''' so their input is limited only by Tb_TextChanged.
    ''' </summary>
    Private Sub Tb_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TbSpades04.KeyPress, TbSpades03.KeyPress, TbSpades02.KeyPress, TbSpades05.KeyPress, TbSpades00.KeyPress, TbSpades01.KeyPress, TbSpades25.KeyPress, TbSpades24.KeyPress, TbSpades29.KeyPress, TbSpades26.KeyPress, TbSpades27.KeyPress, TbSpades28.KeyPress, TbSpades19.KeyPress, TbSpades18.KeyPress, TbSpades23.KeyPress, TbSpades20.KeyPress, TbSpades21.KeyPress, TbSpades22.KeyPress, TbSpades13.KeyPress, TbSpades12.KeyPress, TbSpades17.KeyPress, TbSpades14.KeyPress, TbSpades15.KeyPress, TbSpades16.KeyPress, TbSpades07.KeyPress, TbSpades06.KeyPress, TbSpades11.KeyPress, TbSpades08.KeyPress, TbSpades09.KeyPress, TbSpades10.KeyPress, TbDiamonds25.KeyPress, TbDiamonds24.KeyPress, TbDiamonds29.KeyPress, TbDiamonds26.KeyPress, TbDiamonds27.KeyPress, TbDiamonds28.KeyPress, TbDiamonds19.KeyPress, TbDiamonds18.KeyPress, TbDiamonds23.KeyPress, TbDiamonds20.KeyPress, TbDiamonds21.KeyPress, TbDiamonds22.KeyPress, TbDiamonds13.KeyPress, TbDiamonds12.KeyPress, TbDiamonds17.KeyPress, TbDiamonds14.KeyPress, TbDiamonds15.KeyPress, TbDiamonds16.KeyPress, TbDiamonds07.KeyPress, TbDiamonds06.KeyPress, TbDiamonds11.KeyPress, TbDiamonds08.KeyPress, TbDiamonds09.KeyPress, TbDiamonds10.KeyPress, TbDiamonds01.KeyPress, TbDiamonds00.KeyPress, TbDiamonds05.KeyPress, TbDiamonds02.KeyPress, TbDiamonds03.KeyPress, TbDiamonds04.KeyPress, TbHearts25.KeyPress, TbHearts24.KeyPress, TbHearts29.KeyPress, TbHearts26.KeyPress, TbHearts27.KeyPress, TbHearts28.KeyPress, TbHearts19.KeyPress, TbHearts18.KeyPress, TbHearts23.KeyPress, TbHearts20.KeyPress, TbHearts21.KeyPress, TbHearts22.KeyPress, TbHearts13.KeyPress, TbHearts12.KeyPress, TbHearts17.KeyPress, TbHearts14.KeyPress, TbHearts15.KeyPress, TbHearts16.KeyPress, TbHearts07.KeyPress, TbHearts06.KeyPress, TbHearts11.KeyPress, TbHearts08.KeyPress, TbHearts09.KeyPress, TbHearts10.KeyPress, TbHearts01.KeyPress, TbHearts00.KeyPress, TbHearts05.KeyPress, TbHearts02.KeyPress, TbHearts03.KeyPress, TbHearts04.KeyPress, TbClubs25.KeyPress, TbClubs24.KeyPress, TbClubs29.KeyPress, TbClubs26.KeyPress, TbClubs27.KeyPress, TbClubs28.KeyPress, TbClubs19.KeyPress, TbClubs18.KeyPress, TbClubs23.KeyPress, TbClubs20.KeyPress, TbClubs21.KeyPress, TbClubs22.KeyPress, TbClubs13.KeyPress, TbClubs12.KeyPress, TbClubs17.KeyPress, TbClubs14.KeyPress, TbClubs15.KeyPress, TbClubs16.KeyPress, TbClubs07.KeyPress, TbClubs06.KeyPress, TbClubs11.KeyPress, TbClubs08.KeyPress, TbClubs09.KeyPress, TbClubs10.KeyPress, TbClubs01.KeyPress, TbClubs00.KeyPress, TbClubs05.KeyPress, TbClubs02.KeyPress, TbClubs03.KeyPress, TbClubs04.KeyPress
        ' The flag is set on every key press in a cell before filtering, so even a rejected key
        ' sets it. Code elsewhere reads it.
        Prp_CalDigitValue = True
        Dim Tb As TextBox = sender
        ' Backspace first selects the whole text. The Backspace itself is then processed normally,
        ' because control characters are not blocked below, so it deletes the entire value instead
        ' of one character.
        If e.KeyChar = Convert.ToChar(Keys.Back) Then
            Tb.SelectAll()
        End If
        ' Control characters such as Backspace and clipboard shortcuts pass through. Letters,
        ' punctuation and spaces are blocked.
        If Char.IsControl(e.KeyChar) = False AndAlso Char.IsDigit(e.KeyChar) = False Then
            ' Marking the event handled stops the character from reaching the box, so the text and
            ' TextChanged are untouched.
            e.Handled = True
        End If
    End Sub
#End Region

End Class
