' Handles keystrokes and text changes for a ten-by-ten grid of cell boxes (Tb00 to Tb99), ten
' column entry boxes (TbE0 to TbE9) and ten row entry boxes (Tb0009 to Tb9099). Typing in a row
' entry box rewrites that row's cells and then calls CalTotalTickets. Typing in a column entry box
' hands the box to SetVerticalValue. Arrow keys build a control name from the sender's Tag and
' look it up with Controls.Find, so every box's Tag must hold the number its handler expects. A
' shared TextChanged handler blanks any watched box whose value is below 1.
Imports System.Data.OleDb

Partial Public Class FrmGame_2Digit
    Inherits Form

    ''' <summary>
    ''' Rebuilds one row of cells from the row entry box passed in. Each cell becomes
    ''' Prp_DigitMatrix(row, column) plus the column's TbE value plus this box's value. For example,
    ''' with Prp_DigitMatrix(2,3) = 5, TbE3 = "4" and Tb2029 = "10", Tb23 becomes "19".
    ''' </summary>
    Private Sub SetHorizontalValue(Tb As TextBox)
        ' Tag is an Object, and it is compared numerically against the row codes. Tb0009 carries
        ' 9, and the other rows carry the four-digit number in their name. A Tag matching no case
        ' changes no cell.
        Select Case Tb.Tag
            Case 9
                ' Val reads the leading number of the text and gives 0 for empty or non-numeric
                ' text, so a blank entry box adds nothing. Writing each cell raises that cell's
                ' TextChanged, which blanks any sum below 1.
                Tb00.Text = (Prp_DigitMatrix(0, 0) + Val(TbE0.Text) + Val(Tb.Text)).ToString
                Tb01.Text = (Prp_DigitMatrix(0, 1) + Val(TbE1.Text) + Val(Tb.Text)).ToString
                Tb02.Text = (Prp_DigitMatrix(0, 2) + Val(TbE2.Text) + Val(Tb.Text)).ToString
                Tb03.Text = (Prp_DigitMatrix(0, 3) + Val(TbE3.Text) + Val(Tb.Text)).ToString
                Tb04.Text = (Prp_DigitMatrix(0, 4) + Val(TbE4.Text) + Val(Tb.Text)).ToString
                Tb05.Text = (Prp_DigitMatrix(0, 5) + Val(TbE5.Text) + Val(Tb.Text)).ToString
                Tb06.Text = (Prp_DigitMatrix(0, 6) + Val(TbE6.Text) + Val(Tb.Text)).ToString
                Tb07.Text = (Prp_DigitMatrix(0, 7) + Val(TbE7.Text) + Val(Tb.Text)).ToString
                Tb08.Text = (Prp_DigitMatrix(0, 8) + Val(TbE8.Text) + Val(Tb.Text)).ToString
                Tb09.Text = (Prp_DigitMatrix(0, 9) + Val(TbE9.Text) + Val(Tb.Text)).ToString

            ' Every row case repeats the same formula: the first matrix index and the cell name's
            ' first digit are the row, and the column index picks TbE0 to TbE9.
            Case 1019
                Tb10.Text = (Prp_DigitMatrix(1, 0) + Val(TbE0.Text) + Val(Tb.Text)).ToString
                Tb11.Text = (Prp_DigitMatrix(1, 1) + Val(TbE1.Text) + Val(Tb.Text)).ToString
                Tb12.Text = (Prp_DigitMatrix(1, 2) + Val(TbE2.Text) + Val(Tb.Text)).ToString
                Tb13.Text = (Prp_DigitMatrix(1, 3) + Val(TbE3.Text) + Val(Tb.Text)).ToString
                Tb14.Text = (Prp_DigitMatrix(1, 4) + Val(TbE4.Text) + Val(Tb.Text)).ToString
                Tb15.Text = (Prp_DigitMatrix(1, 5) + Val(TbE5.Text) + Val(Tb.Text)).ToString
                Tb16.Text = (Prp_DigitMatrix(1, 6) + Val(TbE6.Text) + Val(Tb.Text)).ToString
                Tb17.Text = (Prp_DigitMatrix(1, 7) + Val(TbE7.Text) + Val(Tb.Text)).ToString
                Tb18.Text = (Prp_DigitMatrix(1, 8) + Val(TbE8.Text) + Val(Tb.Text)).ToString
                Tb19.Text = (Prp_DigitMatrix(1, 9) + Val(TbE9.Text) + Val(Tb.Text)).ToString

            Case 2029
                Tb20.Text = (Prp_DigitMatrix(2, 0) + Val(TbE0.Text) + Val(Tb.Text)).ToString
                Tb21.Text = (Prp_DigitMatrix(2, 1) + Val(TbE1.Text) + Val(Tb.Text)).ToString
                Tb22.Text = (Prp_DigitMatrix(2, 2) + Val(TbE2.Text) + Val(Tb.Text)).ToString
                Tb23.Text = (Prp_DigitMatrix(2, 3) + Val(TbE3.Text) + Val(Tb.Text)).ToString
                Tb24.Text = (Prp_DigitMatrix(2, 4) + Val(TbE4.Text) + Val(Tb.Text)).ToString
                Tb25.Text = (Prp_DigitMatrix(2, 5) + Val(TbE5.Text) + Val(Tb.Text)).ToString
                Tb26.Text = (Prp_DigitMatrix(2, 6) + Val(TbE6.Text) + Val(Tb.Text)).ToString
                Tb27.Text = (Prp_DigitMatrix(2, 7) + Val(TbE7.Text) + Val(Tb.Text)).ToString
                Tb28.Text = (Prp_DigitMatrix(2, 8) + Val(TbE8.Text) + Val(Tb.Text)).ToString
                Tb29.Text = (Prp_DigitMatrix(2, 9) + Val(TbE9.Text) + Val(Tb.Text)).ToString

            Case 3039
                Tb30.Text = (Prp_DigitMatrix(3, 0) + Val(TbE0.Text) + Val(Tb.Text)).ToString
                Tb31.Text = (Prp_DigitMatrix(3, 1) + Val(TbE1.Text) + Val(Tb.Text)).ToString
                Tb32.Text = (Prp_DigitMatrix(3, 2) + Val(TbE2.Text) + Val(Tb.Text)).ToString
                Tb33.Text = (Prp_DigitMatrix(3, 3) + Val(TbE3.Text) + Val(Tb.Text)).ToString
                Tb34.Text = (Prp_DigitMatrix(3, 4) + Val(TbE4.Text) + Val(Tb.Text)).ToString
                Tb35.Text = (Prp_DigitMatrix(3, 5) + Val(TbE5.Text) + Val(Tb.Text)).ToString
                Tb36.Text = (Prp_DigitMatrix(3, 6) + Val(TbE6.Text) + Val(Tb.Text)).ToString
                Tb37.Text = (Prp_DigitMatrix(3, 7) + Val(TbE7.Text) + Val(Tb.Text)).ToString
                Tb38.Text = (Prp_DigitMatrix(3, 8) + Val(TbE8.Text) + Val(Tb.Text)).ToString
                Tb39.Text = (Prp_DigitMatrix(3, 9) + Val(TbE9.Text) + Val(Tb.Text)).ToString

            Case 4049
                Tb40.Text = (Prp_DigitMatrix(4, 0) + Val(TbE0.Text) + Val(Tb.Text)).ToString
                Tb41.Text = (Prp_DigitMatrix(4, 1) + Val(TbE1.Text) + Val(Tb.Text)).ToString
                Tb42.Text = (Prp_DigitMatrix(4, 2) + Val(TbE2.Text) + Val(Tb.Text)).ToString
                Tb43.Text = (Prp_DigitMatrix(4, 3) + Val(TbE3.Text) + Val(Tb.Text)).ToString
                Tb44.Text = (Prp_DigitMatrix(4, 4) + Val(TbE4.Text) + Val(Tb.Text)).ToString
                Tb45.Text = (Prp_DigitMatrix(4, 5) + Val(TbE5.Text) + Val(Tb.Text)).ToString
                Tb46.Text = (Prp_DigitMatrix(4, 6) + Val(TbE6.Text) + Val(Tb.Text)).ToString
                Tb47.Text = (Prp_DigitMatrix(4, 7) + Val(TbE7.Text) + Val(Tb.Text)).ToString
                Tb48.Text = (Prp_DigitMatrix(4, 8) + Val(TbE8.Text) + Val(Tb.Text)).ToString
                Tb49.Text = (Prp_DigitMatrix(4, 9) + Val(TbE9.Text) + Val(Tb.Text)).ToString

            Case 5059
                Tb50.Text = (Prp_DigitMatrix(5, 0) + Val(TbE0.Text) + Val(Tb.Text)).ToString
                Tb51.Text = (Prp_DigitMatrix(5, 1) + Val(TbE1.Text) + Val(Tb.Text)).ToString
                Tb52.Text = (Prp_DigitMatrix(5, 2) + Val(TbE2.Text) + Val(Tb.Text)).ToString
                Tb53.Text = (Prp_DigitMatrix(5, 3) + Val(TbE3.Text) + Val(Tb.Text)).ToString
                Tb54.Text = (Prp_DigitMatrix(5, 4) + Val(TbE4.Text) + Val(Tb.Text)).ToString
                Tb55.Text = (Prp_DigitMatrix(5, 5) + Val(TbE5.Text) + Val(Tb.Text)).ToString
                Tb56.Text = (Prp_DigitMatrix(5, 6) + Val(TbE6.Text) + Val(Tb.Text)).ToString
                Tb57.Text = (Prp_DigitMatrix(5, 7) + Val(TbE7.Text) + Val(Tb.Text)).ToString
                Tb58.Text = (Prp_DigitMatrix(5, 8) + Val(TbE8.Text) + Val(Tb.Text)).ToString
                Tb59.Text = (Prp_DigitMatrix(5, 9) + Val(TbE9.Text) + Val(Tb.Text)).ToString

            Case 6069
                Tb60.Text = (Prp_DigitMatrix(6, 0) + Val(TbE0.Text) + Val(Tb.Text)).ToString
                Tb61.Text = (Prp_DigitMatrix(6, 1) + Val(TbE1.Text) + Val(Tb.Text)).ToString
                Tb62.Text = (Prp_DigitMatrix(6, 2) + Val(TbE2.Text) + Val(Tb.Text)).ToString
                Tb63.Text = (Prp_DigitMatrix(6, 3) + Val(TbE3.Text) + Val(Tb.Text)).ToString
                Tb64.Text = (Prp_DigitMatrix(6, 4) + Val(TbE4.Text) + Val(Tb.Text)).ToString
                Tb65.Text = (Prp_DigitMatrix(6, 5) + Val(TbE5.Text) + Val(Tb.Text)).ToString
                Tb66.Text = (Prp_DigitMatrix(6, 6) + Val(TbE6.Text) + Val(Tb.Text)).ToString
                Tb67.Text = (Prp_DigitMatrix(6, 7) + Val(TbE7.Text) + Val(Tb.Text)).ToString
                Tb68.Text = (Prp_DigitMatrix(6, 8) + Val(TbE8.Text) + Val(Tb.Text)).ToString
                Tb69.Text = (Prp_DigitMatrix(6, 9) + Val(TbE9.Text) + Val(Tb.Text)).ToString

            Case 7079
                Tb70.Text = (Prp_DigitMatrix(7, 0) + Val(TbE0.Text) + Val(Tb.Text)).ToString
                Tb71.Text = (Prp_DigitMatrix(7, 1) + Val(TbE1.Text) + Val(Tb.Text)).ToString
                Tb72.Text = (Prp_DigitMatrix(7, 2) + Val(TbE2.Text) + Val(Tb.Text)).ToString
                Tb73.Text = (Prp_DigitMatrix(7, 3) + Val(TbE3.Text) + Val(Tb.Text)).ToString
                Tb74.Text = (Prp_DigitMatrix(7, 4) + Val(TbE4.Text) + Val(Tb.Text)).ToString
                Tb75.Text = (Prp_DigitMatrix(7, 5) + Val(TbE5.Text) + Val(Tb.Text)).ToString
                Tb76.Text = (Prp_DigitMatrix(7, 6) + Val(TbE6.Text) + Val(Tb.Text)).ToString
                Tb77.Text = (Prp_DigitMatrix(7, 7) + Val(TbE7.Text) + Val(Tb.Text)).ToString
                Tb78.Text = (Prp_DigitMatrix(7, 8) + Val(TbE8.Text) + Val(Tb.Text)).ToString
                Tb79.Text = (Prp_DigitMatrix(7, 9) + Val(TbE9.Text) + Val(Tb.Text)).ToString

            Case 8089
                Tb80.Text = (Prp_DigitMatrix(8, 0) + Val(TbE0.Text) + Val(Tb.Text)).ToString
                Tb81.Text = (Prp_DigitMatrix(8, 1) + Val(TbE1.Text) + Val(Tb.Text)).ToString
                Tb82.Text = (Prp_DigitMatrix(8, 2) + Val(TbE2.Text) + Val(Tb.Text)).ToString
                Tb83.Text = (Prp_DigitMatrix(8, 3) + Val(TbE3.Text) + Val(Tb.Text)).ToString
                Tb84.Text = (Prp_DigitMatrix(8, 4) + Val(TbE4.Text) + Val(Tb.Text)).ToString
                Tb85.Text = (Prp_DigitMatrix(8, 5) + Val(TbE5.Text) + Val(Tb.Text)).ToString
                Tb86.Text = (Prp_DigitMatrix(8, 6) + Val(TbE6.Text) + Val(Tb.Text)).ToString
                Tb87.Text = (Prp_DigitMatrix(8, 7) + Val(TbE7.Text) + Val(Tb.Text)).ToString
                Tb88.Text = (Prp_DigitMatrix(8, 8) + Val(TbE8.Text) + Val(Tb.Text)).ToString
                Tb89.Text = (Prp_DigitMatrix(8, 9) + Val(TbE9.Text) + Val(Tb.Text)).ToString

            Case 9099
                Tb90.Text = (Prp_DigitMatrix(9, 0) + Val(TbE0.Text) + Val(Tb.Text)).ToString
                Tb91.Text = (Prp_DigitMatrix(9, 1) + Val(TbE1.Text) + Val(Tb.Text)).ToString
                Tb92.Text = (Prp_DigitMatrix(9, 2) + Val(TbE2.Text) + Val(Tb.Text)).ToString
                Tb93.Text = (Prp_DigitMatrix(9, 3) + Val(TbE3.Text) + Val(Tb.Text)).ToString
                Tb94.Text = (Prp_DigitMatrix(9, 4) + Val(TbE4.Text) + Val(Tb.Text)).ToString
                Tb95.Text = (Prp_DigitMatrix(9, 5) + Val(TbE5.Text) + Val(Tb.Text)).ToString
                Tb96.Text = (Prp_DigitMatrix(9, 6) + Val(TbE6.Text) + Val(Tb.Text)).ToString
                Tb97.Text = (Prp_DigitMatrix(9, 7) + Val(TbE7.Text) + Val(Tb.Text)).ToString
                Tb98.Text = (Prp_DigitMatrix(9, 8) + Val(TbE8.Text) + Val(Tb.Text)).ToString
                Tb99.Text = (Prp_DigitMatrix(9, 9) + Val(TbE9.Text) + Val(Tb.Text)).ToString

        End Select
        ' Runs after the Select whether or not a case matched, so the total is refreshed even when
        ' no cell changed.
        CalTotalTickets()
    End Sub

    ''' <summary>
    ''' Runs on key release, so the box's Text already includes the new keystroke. Arrow keys also
    ''' reach here, and the recalculation happens for whichever box holds focus when the key comes
    ''' up.
    ''' </summary>
    Private Sub TbE_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TbE0.KeyUp, TbE1.KeyUp, TbE2.KeyUp, TbE3.KeyUp, TbE4.KeyUp, TbE5.KeyUp, TbE6.KeyUp, TbE7.KeyUp, TbE8.KeyUp, TbE9.KeyUp
        SetVerticalValue(CType(sender, TextBox))
    End Sub

    ''' <summary>
    ''' Moves focus away from a column entry box. Up and Down step between TbE boxes, Left jumps to
    ''' the last cell of the grid row that shares the box's index, and Right jumps to that row's
    ''' entry box. The Tag must be an integer from 0 to 9, or the Left and Right array lookups
    ''' throw.
    ''' </summary>
    Private Sub TbE_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles TbE0.KeyDown, TbE1.KeyDown, TbE2.KeyDown, TbE3.KeyDown, TbE4.KeyDown, TbE5.KeyDown, TbE6.KeyDown, TbE7.KeyDown, TbE8.KeyDown, TbE9.KeyDown
        ' --  Arrow Keys
        If e.KeyCode = Keys.Down Then
            Dim Tb As TextBox = CType(sender, TextBox)
            ' Stepping down from TbE9 gives "TbE10", which does not exist. Find then returns an
            ' empty array, and focus stays put.
            Dim x As Integer = Tb.Tag + 1
            ' The second argument False searches only the form's direct children, so a box placed
            ' inside a panel or group box is never found.
            Dim ct() = Me.Controls.Find("TbE" & x.ToString, False)
            If ct IsNot Nothing Then
                If ct.Length > 0 Then
                    Dim tb1 As TextBox = DirectCast(ct(0), TextBox)
                    tb1.Select()
                End If
            End If

        End If
        If e.KeyCode = Keys.Up Then
            Dim Tb As TextBox = CType(sender, TextBox)
            ' Stepping up from TbE0 gives "TbE-1", which matches no control, so nothing moves.
            Dim x As Integer = Tb.Tag - 1
            Dim ct() = Me.Controls.Find("TbE" & x.ToString, False)
            If ct IsNot Nothing Then
                If ct.Length > 0 Then
                    Dim tb1 As TextBox = DirectCast(ct(0), TextBox)
                    tb1.Select()
                End If
            End If
        End If

        ' Maps the column index to the last cell of the matching row. For example, TbE3 gives 39,
        ' which is formatted as "Tb39". Index 0 gives 9, which becomes "Tb09" through the "00"
        ' format.
        Dim a As Integer() = {9, 19, 29, 39, 49, 59, 69, 79, 89, 99}
        If e.KeyCode = Keys.Left Then
            Dim Tb As TextBox = CType(sender, TextBox)
            Dim x As Integer = a(Tb.Tag)
            Dim ct() = Me.Controls.Find("Tb" & Format(x, "00"), False)
            If ct IsNot Nothing Then
                If ct.Length > 0 Then
                    Dim tb1 As TextBox = DirectCast(ct(0), TextBox)
                    ' Marks the landing cell orange before selecting it; nothing here resets the
                    ' colour.
                    tb1.BackColor = Color.Orange
                    tb1.Select()
                End If
            End If
        End If

        ' Maps the index to the row entry box's tag, which the "0000" format turns into a name.
        ' For example, 0 becomes "Tb0009" and 3 becomes "Tb3039".
        Dim b As Integer() = {9, 1019, 2029, 3039, 4049, 5059, 6069, 7079, 8089, 9099}
        If e.KeyCode = Keys.Right Then
            Dim Tb As TextBox = CType(sender, TextBox)
            Dim x As Integer = b(Tb.Tag)
            Dim ct() = Me.Controls.Find("Tb" & Format(x, "0000"), False)
            If ct IsNot Nothing Then
                If ct.Length > 0 Then
                    Dim tb1 As TextBox = DirectCast(ct(0), TextBox)
                    tb1.Select()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Delegates entirely to ClearDigitsValues.
    ''' </summary>
    Private Sub BtnClear_Click(sender As Object, e As EventArgs) Handles BtnClear.Click
        ClearDigitsValues()
    End Sub

    ''' <summary>
    ''' Recomputes the row on every key release in a row entry box, so the row follows the text as
    ''' it is typed.
    ''' </summary>
    Private Sub Tb0009_9099_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Tb0009.KeyUp, Tb1019.KeyUp, Tb2029.KeyUp, Tb3039.KeyUp, Tb4049.KeyUp, Tb5059.KeyUp, Tb6069.KeyUp, Tb7079.KeyUp, Tb8089.KeyUp, Tb9099.KeyUp
        SetHorizontalValue(CType(sender, TextBox))
    End Sub

    ''' <summary>
    ''' Moves focus away from a row entry box. Up and Down step by 1010 between row entry boxes,
    ''' Left goes to a TbE box and Right goes to the first cell of the same row. All four directions
    ''' rely on the Tag following the 9, 1019, ..., 9099 pattern.
    ''' </summary>
    Private Sub Tb0009_9099_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Tb0009.KeyDown, Tb1019.KeyDown, Tb2029.KeyDown, Tb3039.KeyDown, Tb4049.KeyDown, Tb5059.KeyDown, Tb6069.KeyDown, Tb7079.KeyDown, Tb8089.KeyDown, Tb9099.KeyDown
        ' -- Arrow Keys
        If e.KeyCode = Keys.Down Then
            Dim Tb As TextBox = CType(sender, TextBox)
            ' Example: 1019 + 1010 = 2029 gives "Tb2029". From 9099, the result 10109 formats as
            ' "Tb10109", which is not found, so the last row does not wrap.
            Dim x As Integer = Tb.Tag + 1010
            Dim ct() = Me.Controls.Find("Tb" & Format(x, "0000"), False)
            If ct IsNot Nothing Then
                If ct.Length > 0 Then
                    Dim tb1 As TextBox = DirectCast(ct(0), TextBox)
                    tb1.Select()
                End If
            End If
        End If
        If e.KeyCode = Keys.Up Then
            Dim Tb As TextBox = CType(sender, TextBox)
            ' From Tb0009, 9 − 1010 = −1001 formats as "Tb-1001", which matches nothing, so the
            ' first row does not move up.
            Dim x As Integer = Tb.Tag - 1010
            Dim ct() = Me.Controls.Find("Tb" & Format(x, "0000"), False)
            If ct IsNot Nothing Then
                If ct.Length > 0 Then
                    Dim tb1 As TextBox = DirectCast(ct(0), TextBox)
                    tb1.Select()
                End If
            End If
        End If

        ' Maps the row digit to a TbE index; the values equal their positions.
        Dim a As Integer() = {00, 01, 02, 03, 04, 05, 06, 07, 08, 09}
        If e.KeyCode = Keys.Left Then
            Dim Tb As TextBox = CType(sender, TextBox)
            ' The tag is padded to four digits and its first character is taken as the row. For
            ' example, 9 becomes "0009", which gives row 0 and TbE0, and 3039 gives row 3 and
            ' TbE3. The one-character string is converted to an integer index implicitly.
            Dim x As Integer = a(Mid(Format(Val(Tb.Tag), "0000"), 1, 1))
            Dim ct() = Me.Controls.Find("TbE" & x.ToString, False)
            If ct IsNot Nothing Then
                If ct.Length > 0 Then
                    Dim tb1 As TextBox = DirectCast(ct(0), TextBox)
                    tb1.Select()
                End If
            End If
        End If

        ' Maps the row digit to the first cell of that row. For example, row 3 gives 30, which
        ' becomes "Tb30", and row 0 gives 0, which becomes "Tb00" through the "00" format.
        Dim b As Integer() = {00, 10, 20, 30, 40, 50, 60, 70, 80, 90}
        If e.KeyCode = Keys.Right Then
            Dim Tb As TextBox = CType(sender, TextBox)
            Dim x As Integer = b(Mid(Format(Val(Tb.Tag), "0000"), 1, 1))
            Dim ct() = Me.Controls.Find("Tb" & Format(x, "00"), False)
            If ct IsNot Nothing Then
                If ct.Length > 0 Then
                    Dim tb1 As TextBox = DirectCast(ct(0), TextBox)
                    tb1.BackColor = Color.Orange
                    tb1.Select()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared by every grid cell, every row and column entry box, and TbLP. It keeps only values of
    ''' 1 or more visible, so zero, negative and fractional-below-one values show as blank.
    ''' </summary>
    Private Sub Tb00_99_TextChanged(sender As System.Object, e As System.EventArgs) Handles Tb00.TextChanged, Tb01.TextChanged, Tb02.TextChanged, Tb03.TextChanged, Tb04.TextChanged, Tb05.TextChanged, Tb06.TextChanged, Tb07.TextChanged, Tb08.TextChanged, Tb09.TextChanged, TbE0.TextChanged, Tb0009.TextChanged, Tb1019.TextChanged, TbE1.TextChanged, Tb19.TextChanged, Tb18.TextChanged, Tb17.TextChanged, Tb16.TextChanged, Tb15.TextChanged, Tb14.TextChanged, Tb13.TextChanged, Tb12.TextChanged, Tb11.TextChanged, Tb10.TextChanged, Tb2029.TextChanged, TbE2.TextChanged, Tb29.TextChanged, Tb28.TextChanged, Tb27.TextChanged, Tb26.TextChanged, Tb25.TextChanged, Tb24.TextChanged, Tb23.TextChanged, Tb22.TextChanged, Tb21.TextChanged, Tb20.TextChanged, Tb3039.TextChanged, TbE3.TextChanged, Tb39.TextChanged, Tb38.TextChanged, Tb37.TextChanged, Tb36.TextChanged, Tb35.TextChanged, Tb34.TextChanged, Tb33.TextChanged, Tb32.TextChanged, Tb31.TextChanged, Tb30.TextChanged, Tb4049.TextChanged, TbE4.TextChanged, Tb49.TextChanged, Tb48.TextChanged, Tb47.TextChanged, Tb46.TextChanged, Tb45.TextChanged, Tb44.TextChanged, Tb43.TextChanged, Tb42.TextChanged, Tb41.TextChanged, Tb40.TextChanged, Tb5059.TextChanged, TbE5.TextChanged, Tb59.TextChanged, Tb58.TextChanged, Tb57.TextChanged, Tb56.TextChanged, Tb55.TextChanged, Tb54.TextChanged, Tb53.TextChanged, Tb52.TextChanged, Tb51.TextChanged, Tb50.TextChanged, Tb6069.TextChanged, TbE6.TextChanged, Tb69.TextChanged, Tb68.TextChanged, Tb67.TextChanged, Tb66.TextChanged, Tb65.TextChanged, Tb64.TextChanged, Tb63.TextChanged, Tb62.TextChanged, Tb61.TextChanged, Tb60.TextChanged, Tb7079.TextChanged, TbE7.TextChanged, Tb79.TextChanged, Tb78.TextChanged, Tb77.TextChanged, Tb76.TextChanged, Tb75.TextChanged, Tb74.TextChanged, Tb73.TextChanged, Tb72.TextChanged, Tb71.TextChanged, Tb70.TextChanged, Tb8089.TextChanged, TbE8.TextChanged, Tb89.TextChanged, Tb88.TextChanged, Tb87.TextChanged, Tb86.TextChanged, Tb85.TextChanged, Tb84.TextChanged, Tb83.TextChanged, Tb82.TextChanged, Tb81.TextChanged, Tb80.TextChanged, Tb9099.TextChanged, TbE9.TextChanged, Tb99.TextChanged, Tb98.TextChanged, Tb97.TextChanged, Tb96.TextChanged, Tb95.TextChanged, Tb94.TextChanged, Tb93.TextChanged, Tb92.TextChanged, Tb91.TextChanged, Tb90.TextChanged, TbLP.TextChanged
        Dim Tb As TextBox = CType(sender, TextBox)
        ' Val reads only the leading number, so "0", "-", "." and text starting with a letter are
        ' all cleared, while "12abc" counts as 12 and is kept as typed. Clearing the box sets an
        ' empty string, which Val reads as 0.
        If Val(Tb.Text) < 1 Then
            Tb.Text = ""
        End If
    End Sub

End Class
