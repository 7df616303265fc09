' Keeps a ten-by-ten grid of numeric cell text boxes in step with the stored digit matrix and with
' a box that applies to a whole row, and limits what can be typed into the cells.
' SetHorizontalValue rebuilds one row from the matrix, the passed box and each column's TbAllB
' box, then has the ticket total recomputed. The keystroke handlers work as a pair through the
' shared Prp_CalDigitValue flag: KeyPress marks that a character arrived and filters it, and
' KeyUp, which runs after the text is updated, calls CalDigitValue once for that cell and clears
' the flag. A shared TextChanged handler blanks any value below one, so zero results show as empty
' boxes.
Imports Newtonsoft.Json

Partial Public Class FrmGame_Ralnotro
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes every cell of one grid row. The row is chosen by Tb.Tag, and Tb.Text is added to
    ''' all ten cells of that row. Each cell becomes matrix value plus row amount plus the amount in
    ''' the column's TbAllB box.
    ''' </summary>
    Private Sub SetHorizontalValue(ByVal Tb As System.Windows.Forms.TextBox)

        ' Tag holds an Object, so this compares it loosely against the numbers 9, 19 … 99. A tag
        ' that matches none of them changes no cell, but CalTotalTickets below still runs.
        Select Case Tb.Tag
            ' Tag 9 selects row 0 (Tb00–Tb09); each later case moves down one row, up to tag 99
            ' for row 9 (Tb90–Tb99).
            Case 9
                ' Val reads the leading numeric part of the text and gives 0 for empty or
                ' non-numeric text, so a blank row or column box adds nothing. Example:
                ' Prp_DigitMatrix(0, 0) = 5, Tb.Text = "10" and TbAllB0.Text = "4" give Tb00.Text
                ' = "19".
                Tb00.Text = (Prp_DigitMatrix(0, 0) + Val(Tb.Text) + Val(TbAllB0.Text)).ToString()
                Tb01.Text = (Prp_DigitMatrix(0, 1) + Val(Tb.Text) + Val(TbAllB1.Text)).ToString()
                Tb02.Text = (Prp_DigitMatrix(0, 2) + Val(Tb.Text) + Val(TbAllB2.Text)).ToString()
                Tb03.Text = (Prp_DigitMatrix(0, 3) + Val(Tb.Text) + Val(TbAllB3.Text)).ToString()
                Tb04.Text = (Prp_DigitMatrix(0, 4) + Val(Tb.Text) + Val(TbAllB4.Text)).ToString()
                Tb05.Text = (Prp_DigitMatrix(0, 5) + Val(Tb.Text) + Val(TbAllB5.Text)).ToString()
                Tb06.Text = (Prp_DigitMatrix(0, 6) + Val(Tb.Text) + Val(TbAllB6.Text)).ToString()
                Tb07.Text = (Prp_DigitMatrix(0, 7) + Val(Tb.Text) + Val(TbAllB7.Text)).ToString()
                Tb08.Text = (Prp_DigitMatrix(0, 8) + Val(Tb.Text) + Val(TbAllB8.Text)).ToString()
                Tb09.Text = (Prp_DigitMatrix(0, 9) + Val(Tb.Text) + Val(TbAllB9.Text)).ToString()
            ' The same column order holds in every row: column c takes Prp_DigitMatrix(row, c) and
            ' TbAllBc. Changing the formula means editing all hundred lines alike.
            Case 19
                Tb10.Text = (Prp_DigitMatrix(1, 0) + Val(Tb.Text) + Val(TbAllB0.Text)).ToString()
                Tb11.Text = (Prp_DigitMatrix(1, 1) + Val(Tb.Text) + Val(TbAllB1.Text)).ToString()
                Tb12.Text = (Prp_DigitMatrix(1, 2) + Val(Tb.Text) + Val(TbAllB2.Text)).ToString()
                Tb13.Text = (Prp_DigitMatrix(1, 3) + Val(Tb.Text) + Val(TbAllB3.Text)).ToString()
                Tb14.Text = (Prp_DigitMatrix(1, 4) + Val(Tb.Text) + Val(TbAllB4.Text)).ToString()
                Tb15.Text = (Prp_DigitMatrix(1, 5) + Val(Tb.Text) + Val(TbAllB5.Text)).ToString()
                Tb16.Text = (Prp_DigitMatrix(1, 6) + Val(Tb.Text) + Val(TbAllB6.Text)).ToString()
                Tb17.Text = (Prp_DigitMatrix(1, 7) + Val(Tb.Text) + Val(TbAllB7.Text)).ToString()
                Tb18.Text = (Prp_DigitMatrix(1, 8) + Val(Tb.Text) + Val(TbAllB8.Text)).ToString()
                Tb19.Text = (Prp_DigitMatrix(1, 9) + Val(Tb.Text) + Val(TbAllB9.Text)).ToString()
            Case 29
                Tb20.Text = (Prp_DigitMatrix(2, 0) + Val(Tb.Text) + Val(TbAllB0.Text)).ToString()
                Tb21.Text = (Prp_DigitMatrix(2, 1) + Val(Tb.Text) + Val(TbAllB1.Text)).ToString()
                Tb22.Text = (Prp_DigitMatrix(2, 2) + Val(Tb.Text) + Val(TbAllB2.Text)).ToString()
                Tb23.Text = (Prp_DigitMatrix(2, 3) + Val(Tb.Text) + Val(TbAllB3.Text)).ToString()
                Tb24.Text = (Prp_DigitMatrix(2, 4) + Val(Tb.Text) + Val(TbAllB4.Text)).ToString()
                Tb25.Text = (Prp_DigitMatrix(2, 5) + Val(Tb.Text) + Val(TbAllB5.Text)).ToString()
                Tb26.Text = (Prp_DigitMatrix(2, 6) + Val(Tb.Text) + Val(TbAllB6.Text)).ToString()
                Tb27.Text = (Prp_DigitMatrix(2, 7) + Val(Tb.Text) + Val(TbAllB7.Text)).ToString()
                Tb28.Text = (Prp_DigitMatrix(2, 8) + Val(Tb.Text) + Val(TbAllB8.Text)).ToString()
                Tb29.Text = (Prp_DigitMatrix(2, 9) + Val(Tb.Text) + Val(TbAllB9.Text)).ToString()
            Case 39
                Tb30.Text = (Prp_DigitMatrix(3, 0) + Val(Tb.Text) + Val(TbAllB0.Text)).ToString()
                Tb31.Text = (Prp_DigitMatrix(3, 1) + Val(Tb.Text) + Val(TbAllB1.Text)).ToString()
                Tb32.Text = (Prp_DigitMatrix(3, 2) + Val(Tb.Text) + Val(TbAllB2.Text)).ToString()
                Tb33.Text = (Prp_DigitMatrix(3, 3) + Val(Tb.Text) + Val(TbAllB3.Text)).ToString()
                Tb34.Text = (Prp_DigitMatrix(3, 4) + Val(Tb.Text) + Val(TbAllB4.Text)).ToString()
                Tb35.Text = (Prp_DigitMatrix(3, 5) + Val(Tb.Text) + Val(TbAllB5.Text)).ToString()
                Tb36.Text = (Prp_DigitMatrix(3, 6) + Val(Tb.Text) + Val(TbAllB6.Text)).ToString()
                Tb37.Text = (Prp_DigitMatrix(3, 7) + Val(Tb.Text) + Val(TbAllB7.Text)).ToString()
                Tb38.Text = (Prp_DigitMatrix(3, 8) + Val(Tb.Text) + Val(TbAllB8.Text)).ToString()
                Tb39.Text = (Prp_DigitMatrix(3, 9) + Val(Tb.Text) + Val(TbAllB9.Text)).ToString()
            Case 49
                Tb40.Text = (Prp_DigitMatrix(4, 0) + Val(Tb.Text) + Val(TbAllB0.Text)).ToString()
                Tb41.Text = (Prp_DigitMatrix(4, 1) + Val(Tb.Text) + Val(TbAllB1.Text)).ToString()
                Tb42.Text = (Prp_DigitMatrix(4, 2) + Val(Tb.Text) + Val(TbAllB2.Text)).ToString()
                Tb43.Text = (Prp_DigitMatrix(4, 3) + Val(Tb.Text) + Val(TbAllB3.Text)).ToString()
                Tb44.Text = (Prp_DigitMatrix(4, 4) + Val(Tb.Text) + Val(TbAllB4.Text)).ToString()
                Tb45.Text = (Prp_DigitMatrix(4, 5) + Val(Tb.Text) + Val(TbAllB5.Text)).ToString()
                Tb46.Text = (Prp_DigitMatrix(4, 6) + Val(Tb.Text) + Val(TbAllB6.Text)).ToString()
                Tb47.Text = (Prp_DigitMatrix(4, 7) + Val(Tb.Text) + Val(TbAllB7.Text)).ToString()
                Tb48.Text = (Prp_DigitMatrix(4, 8) + Val(Tb.Text) + Val(TbAllB8.Text)).ToString()
                Tb49.Text = (Prp_DigitMatrix(4, 9) + Val(Tb.Text) + Val(TbAllB9.Text)).ToString()
            Case 59
                Tb50.Text = (Prp_DigitMatrix(5, 0) + Val(Tb.Text) + Val(TbAllB0.Text)).ToString()
                Tb51.Text = (Prp_DigitMatrix(5, 1) + Val(Tb.Text) + Val(TbAllB1.Text)).ToString()
                Tb52.Text = (Prp_DigitMatrix(5, 2) + Val(Tb.Text) + Val(TbAllB2.Text)).ToString()
                Tb53.Text = (Prp_DigitMatrix(5, 3) + Val(Tb.Text) + Val(TbAllB3.Text)).ToString()
                Tb54.Text = (Prp_DigitMatrix(5, 4) + Val(Tb.Text) + Val(TbAllB4.Text)).ToString()
                Tb55.Text = (Prp_DigitMatrix(5, 5) + Val(Tb.Text) + Val(TbAllB5.Text)).ToString()
                Tb56.Text = (Prp_DigitMatrix(5, 6) + Val(Tb.Text) + Val(TbAllB6.Text)).ToString()
                Tb57.Text = (Prp_DigitMatrix(5, 7) + Val(Tb.Text) + Val(TbAllB7.Text)).ToString()
                Tb58.Text = (Prp_DigitMatrix(5, 8) + Val(Tb.Text) + Val(TbAllB8.Text)).ToString()
                Tb59.Text = (Prp_DigitMatrix(5, 9) + Val(Tb.Text) + Val(TbAllB9.Text)).ToString()
            Case 69
                Tb60.Text = (Prp_DigitMatrix(6, 0) + Val(Tb.Text) + Val(TbAllB0.Text)).ToString()
                Tb61.Text = (Prp_DigitMatrix(6, 1) + Val(Tb.Text) + Val(TbAllB1.Text)).ToString()
                Tb62.Text = (Prp_DigitMatrix(6, 2) + Val(Tb.Text) + Val(TbAllB2.Text)).ToString()
                Tb63.Text = (Prp_DigitMatrix(6, 3) + Val(Tb.Text) + Val(TbAllB3.Text)).ToString()
                Tb64.Text = (Prp_DigitMatrix(6, 4) + Val(Tb.Text) + Val(TbAllB4.Text)).ToString()
                Tb65.Text = (Prp_DigitMatrix(6, 5) + Val(Tb.Text) + Val(TbAllB5.Text)).ToString()
                Tb66.Text = (Prp_DigitMatrix(6, 6) + Val(Tb.Text) + Val(TbAllB6.Text)).ToString()
                Tb67.Text = (Prp_DigitMatrix(6, 7) + Val(Tb.Text) + Val(TbAllB7.Text)).ToString()
                Tb68.Text = (Prp_DigitMatrix(6, 8) + Val(Tb.Text) + Val(TbAllB8.Text)).ToString()
                Tb69.Text = (Prp_DigitMatrix(6, 9) + Val(Tb.Text) + Val(TbAllB9.Text)).ToString()
            Case 79
                Tb70.Text = (Prp_DigitMatrix(7, 0) + Val(Tb.Text) + Val(TbAllB0.Text)).ToString()
                Tb71.Text = (Prp_DigitMatrix(7, 1) + Val(Tb.Text) + Val(TbAllB1.Text)).ToString()
                Tb72.Text = (Prp_DigitMatrix(7, 2) + Val(Tb.Text) + Val(TbAllB2.Text)).ToString()
                Tb73.Text = (Prp_DigitMatrix(7, 3) + Val(Tb.Text) + Val(TbAllB3.Text)).ToString()
                Tb74.Text = (Prp_DigitMatrix(7, 4) + Val(Tb.Text) + Val(TbAllB4.Text)).ToString()
                Tb75.Text = (Prp_DigitMatrix(7, 5) + Val(Tb.Text) + Val(TbAllB5.Text)).ToString()
                Tb76.Text = (Prp_DigitMatrix(7, 6) + Val(Tb.Text) + Val(TbAllB6.Text)).ToString()
                Tb77.Text = (Prp_DigitMatrix(7, 7) + Val(Tb.Text) + Val(TbAllB7.Text)).ToString()
                Tb78.Text = (Prp_DigitMatrix(7, 8) + Val(Tb.Text) + Val(TbAllB8.Text)).ToString()
                Tb79.Text = (Prp_DigitMatrix(7, 9) + Val(Tb.Text) + Val(TbAllB9.Text)).ToString()
            Case 89
                Tb80.Text = (Prp_DigitMatrix(8, 0) + Val(Tb.Text) + Val(TbAllB0.Text)).ToString()
                Tb81.Text = (Prp_DigitMatrix(8, 1) + Val(Tb.Text) + Val(TbAllB1.Text)).ToString()
                Tb82.Text = (Prp_DigitMatrix(8, 2) + Val(Tb.Text) + Val(TbAllB2.Text)).ToString()
                Tb83.Text = (Prp_DigitMatrix(8, 3) + Val(Tb.Text) + Val(TbAllB3.Text)).ToString()
                Tb84.Text = (Prp_DigitMatrix(8, 4) + Val(Tb.Text) + Val(TbAllB4.Text)).ToString()
                Tb85.Text = (Prp_DigitMatrix(8, 5) + Val(Tb.Text) + Val(TbAllB5.Text)).ToString()
                Tb86.Text = (Prp_DigitMatrix(8, 6) + Val(Tb.Text) + Val(TbAllB6.Text)).ToString()
                Tb87.Text = (Prp_DigitMatrix(8, 7) + Val(Tb.Text) + Val(TbAllB7.Text)).ToString()
                Tb88.Text = (Prp_DigitMatrix(8, 8) + Val(Tb.Text) + Val(TbAllB8.Text)).ToString()
                Tb89.Text = (Prp_DigitMatrix(8, 9) + Val(Tb.Text) + Val(TbAllB9.Text)).ToString()
            ' The last row reuses the same ten column boxes, so one TbAllB value affects that
            ' column in all ten rows.
            Case 99
                Tb90.Text = (Prp_DigitMatrix(9, 0) + Val(Tb.Text) + Val(TbAllB0.Text)).ToString()
                Tb91.Text = (Prp_DigitMatrix(9, 1) + Val(Tb.Text) + Val(TbAllB1.Text)).ToString()
                Tb92.Text = (Prp_DigitMatrix(9, 2) + Val(Tb.Text) + Val(TbAllB2.Text)).ToString()
                Tb93.Text = (Prp_DigitMatrix(9, 3) + Val(Tb.Text) + Val(TbAllB3.Text)).ToString()
                Tb94.Text = (Prp_DigitMatrix(9, 4) + Val(Tb.Text) + Val(TbAllB4.Text)).ToString()
                Tb95.Text = (Prp_DigitMatrix(9, 5) + Val(Tb.Text) + Val(TbAllB5.Text)).ToString()
                Tb96.Text = (Prp_DigitMatrix(9, 6) + Val(Tb.Text) + Val(TbAllB6.Text)).ToString()
                Tb97.Text = (Prp_DigitMatrix(9, 7) + Val(Tb.Text) + Val(TbAllB7.Text)).ToString()
                Tb98.Text = (Prp_DigitMatrix(9, 8) + Val(Tb.Text) + Val(TbAllB8.Text)).ToString()
                Tb99.Text = (Prp_DigitMatrix(9, 9) + Val(Tb.Text) + Val(TbAllB9.Text)).ToString()
        End Select
        ' Runs after the row's cells are rewritten, so the total reflects the new values. Each
        ' assignment above has already gone through the TextChanged handler, which may have
        ' blanked it.
        CalTotalTickets()
    End Sub
    ''' <summary>
    ''' Shared by all hundred cells, the ten Tb0009–Tb9099 boxes, TbLP and TbTsnResult. It runs on
    ''' typed input and also on each value SetHorizontalValue writes.
    ''' </summary>
    Private Sub Tb00_99_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tb00.TextChanged, Tb01.TextChanged, Tb02.TextChanged, Tb03.TextChanged, Tb04.TextChanged, Tb05.TextChanged, Tb06.TextChanged, Tb07.TextChanged, Tb08.TextChanged, Tb09.TextChanged, Tb10.TextChanged, Tb11.TextChanged, Tb12.TextChanged, Tb13.TextChanged, Tb14.TextChanged, Tb15.TextChanged, Tb16.TextChanged, Tb17.TextChanged, Tb18.TextChanged, Tb19.TextChanged, Tb20.TextChanged, Tb21.TextChanged, Tb22.TextChanged, Tb23.TextChanged, Tb24.TextChanged, Tb25.TextChanged, Tb26.TextChanged, Tb27.TextChanged, Tb28.TextChanged, Tb29.TextChanged, Tb30.TextChanged, Tb31.TextChanged, Tb32.TextChanged, Tb33.TextChanged, Tb34.TextChanged, Tb35.TextChanged, Tb36.TextChanged, Tb37.TextChanged, Tb38.TextChanged, Tb39.TextChanged, Tb40.TextChanged, Tb41.TextChanged, Tb42.TextChanged, Tb43.TextChanged, Tb44.TextChanged, Tb45.TextChanged, Tb46.TextChanged, Tb47.TextChanged, Tb48.TextChanged, Tb49.TextChanged, Tb50.TextChanged, Tb51.TextChanged, Tb52.TextChanged, Tb53.TextChanged, Tb54.TextChanged, Tb55.TextChanged, Tb56.TextChanged, Tb57.TextChanged, Tb58.TextChanged, Tb59.TextChanged, Tb60.TextChanged, Tb61.TextChanged, Tb62.TextChanged, Tb63.TextChanged, Tb64.TextChanged, Tb65.TextChanged, Tb66.TextChanged, Tb67.TextChanged, Tb68.TextChanged, Tb69.TextChanged, Tb70.TextChanged, Tb71.TextChanged, Tb72.TextChanged, Tb73.TextChanged, Tb74.TextChanged, Tb75.TextChanged, Tb76.TextChanged, Tb77.TextChanged, Tb78.TextChanged, Tb79.TextChanged, Tb80.TextChanged, Tb81.TextChanged, Tb82.TextChanged, Tb83.TextChanged, Tb84.TextChanged, Tb85.TextChanged, Tb86.TextChanged, Tb87.TextChanged, Tb88.TextChanged, Tb89.TextChanged, Tb90.TextChanged, Tb91.TextChanged, Tb92.TextChanged, Tb93.TextChanged, Tb94.TextChanged, Tb95.TextChanged, Tb96.TextChanged, Tb97.TextChanged, Tb98.TextChanged, Tb99.TextChanged, Tb0009.TextChanged, Tb1019.TextChanged, Tb2029.TextChanged, Tb3039.TextChanged, Tb4049.TextChanged, Tb5059.TextChanged, Tb6069.TextChanged, Tb7079.TextChanged, Tb8089.TextChanged, Tb9099.TextChanged, TbLP.TextChanged, TbTsnResult.TextChanged
        ' DirectCast relies on every wired control being a TextBox; any other sender type would
        ' throw here.
        Dim TB As TextBox = DirectCast(sender, TextBox)
        ' Empty text, "0", a negative result or a fraction such as "0.5" all read as below 1
        ' through Val. Only values of one or more stay visible.
        If Val(TB.Text) < 1 Then
            ' A computed 0 from SetHorizontalValue ends up as an empty box rather than "0". Code
            ' that reads the cells must therefore treat empty as zero, as Val does.
            TB.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Runs before the character reaches the text. It records that a key was typed and rejects
    ''' printable characters that are not digits. Only the hundred grid cells are wired here, not
    ''' the row boxes or TbLP.
    ''' </summary>
    Private Sub Tb00_99_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tb00.KeyPress, Tb01.KeyPress, Tb02.KeyPress, Tb03.KeyPress, Tb04.KeyPress, Tb05.KeyPress, Tb06.KeyPress, Tb07.KeyPress, Tb08.KeyPress, Tb09.KeyPress, Tb10.KeyPress, Tb11.KeyPress, Tb12.KeyPress, Tb13.KeyPress, Tb14.KeyPress, Tb15.KeyPress, Tb16.KeyPress, Tb17.KeyPress, Tb18.KeyPress, Tb19.KeyPress, Tb20.KeyPress, Tb21.KeyPress, Tb22.KeyPress, Tb23.KeyPress, Tb24.KeyPress, Tb25.KeyPress, Tb26.KeyPress, Tb27.KeyPress, Tb28.KeyPress, Tb29.KeyPress, Tb30.KeyPress, Tb31.KeyPress, Tb32.KeyPress, Tb33.KeyPress, Tb34.KeyPress, Tb35.KeyPress, Tb36.KeyPress, Tb37.KeyPress, Tb38.KeyPress, Tb39.KeyPress, Tb40.KeyPress, Tb41.KeyPress, Tb42.KeyPress, Tb43.KeyPress, Tb44.KeyPress, Tb45.KeyPress, Tb46.KeyPress, Tb47.KeyPress, Tb48.KeyPress, Tb49.KeyPress, Tb50.KeyPress, Tb51.KeyPress, Tb52.KeyPress, Tb53.KeyPress, Tb54.KeyPress, Tb55.KeyPress, Tb56.KeyPress, Tb57.KeyPress, Tb58.KeyPress, Tb59.KeyPress, Tb60.KeyPress, Tb61.KeyPress, Tb62.KeyPress, Tb63.KeyPress, Tb64.KeyPress, Tb65.KeyPress, Tb66.KeyPress, Tb67.KeyPress, Tb68.KeyPress, Tb69.KeyPress, Tb70.KeyPress, Tb71.KeyPress, Tb72.KeyPress, Tb73.KeyPress, Tb74.KeyPress, Tb75.KeyPress, Tb76.KeyPress, Tb77.KeyPress, Tb78.KeyPress, Tb79.KeyPress, Tb80.KeyPress, Tb81.KeyPress, Tb82.KeyPress, Tb83.KeyPress, Tb84.KeyPress, Tb85.KeyPress, Tb86.KeyPress, Tb87.KeyPress, Tb88.KeyPress, Tb89.KeyPress, Tb90.KeyPress, Tb91.KeyPress, Tb92.KeyPress, Tb93.KeyPress, Tb94.KeyPress, Tb95.KeyPress, Tb96.KeyPress, Tb97.KeyPress, Tb98.KeyPress, Tb99.KeyPress
        ' Set on every KeyPress, including one whose character is rejected below. The following
        ' KeyUp therefore still recalculates even when the text did not change.
        Prp_CalDigitValue = True
        Dim TB As TextBox = DirectCast(sender, TextBox)
        ' Character 8 is backspace. Selecting all first makes the normal backspace handling delete
        ' the whole contents instead of one digit, so backspace clears the cell.
        If e.KeyChar = Convert.ToChar(8) Then
            TB.SelectAll()
        End If
        ' Control characters pass through, which keeps backspace and clipboard shortcuts working.
        ' Text pasted that way is not filtered here. Letters, spaces, signs and decimal points are
        ' dropped by marking the event handled.
        If Not Char.IsControl(e.KeyChar) AndAlso Not Char.IsDigit(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub LbTicket_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LbTicket.TextChanged

    End Sub

    ''' <summary>
    ''' KeyUp arrives after the keystroke has changed the text, so CalDigitValue sees the cell's new
    ''' contents. Keys that raise no KeyPress, such as arrows or Shift, leave the flag false and
    ''' cause no recalculation.
    ''' </summary>
    Private Sub Tb_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Tb00.KeyUp, Tb01.KeyUp, Tb02.KeyUp, Tb03.KeyUp, Tb04.KeyUp, Tb05.KeyUp, Tb06.KeyUp, Tb07.KeyUp, Tb08.KeyUp, Tb09.KeyUp, Tb10.KeyUp, Tb11.KeyUp, Tb12.KeyUp, Tb13.KeyUp, Tb14.KeyUp, Tb15.KeyUp, Tb16.KeyUp, Tb17.KeyUp, Tb18.KeyUp, Tb19.KeyUp, Tb20.KeyUp, Tb21.KeyUp, Tb22.KeyUp, Tb23.KeyUp, Tb24.KeyUp, Tb25.KeyUp, Tb26.KeyUp, Tb27.KeyUp, Tb28.KeyUp, Tb29.KeyUp, Tb30.KeyUp, Tb31.KeyUp, Tb32.KeyUp, Tb33.KeyUp, Tb34.KeyUp, Tb35.KeyUp, Tb36.KeyUp, Tb37.KeyUp, Tb38.KeyUp, Tb39.KeyUp, Tb40.KeyUp, Tb41.KeyUp, Tb42.KeyUp, Tb43.KeyUp, Tb44.KeyUp, Tb45.KeyUp, Tb46.KeyUp, Tb47.KeyUp, Tb48.KeyUp, Tb49.KeyUp, Tb50.KeyUp, Tb51.KeyUp, Tb52.KeyUp, Tb53.KeyUp, Tb54.KeyUp, Tb55.KeyUp, Tb56.KeyUp, Tb57.KeyUp, Tb58.KeyUp, Tb59.KeyUp, Tb60.KeyUp, Tb61.KeyUp, Tb62.KeyUp, Tb63.KeyUp, Tb64.KeyUp, Tb65.KeyUp, Tb66.KeyUp, Tb67.KeyUp, Tb68.KeyUp, Tb69.KeyUp, Tb70.KeyUp, Tb71.KeyUp, Tb72.KeyUp, Tb73.KeyUp, Tb74.KeyUp, Tb75.KeyUp, Tb76.KeyUp, Tb77.KeyUp, Tb78.KeyUp, Tb79.KeyUp, Tb80.KeyUp, Tb81.KeyUp, Tb82.KeyUp, Tb83.KeyUp, Tb84.KeyUp, Tb85.KeyUp, Tb86.KeyUp, Tb87.KeyUp, Tb88.KeyUp, Tb89.KeyUp, Tb90.KeyUp, Tb91.KeyUp, Tb92.KeyUp, Tb93.KeyUp, Tb94.KeyUp, Tb95.KeyUp, Tb96.KeyUp, Tb97.KeyUp, Tb98.KeyUp, Tb99.KeyUp
        ' The flag links this handler to the KeyPress above. Programmatic changes to a cell never
        ' set it, so writes from SetHorizontalValue do not call CalDigitValue through this path.
        If Prp_CalDigitValue Then
            ' Receives the cell that was just typed into, after any below-one value has already
            ' been blanked by the TextChanged handler.
            CalDigitValue(DirectCast(sender, TextBox))
            ' Cleared after the call, so a keystroke causes at most one recalculation. If
            ' CalDigitValue throws, the flag stays set and the next KeyUp on any cell calls it
            ' again.
            Prp_CalDigitValue = False
        End If
    End Sub

End Class
