' Keeps a 10-by-10 grid of text boxes, named by row digit then column digit, equal to a base value
' from Prp_DigitMatrix plus a per-row offset and a per-column offset typed into other text boxes.
' SetVerticalValue receives the text box holding one column's offset, picks the column from its
' Tag, and rewrites that column's ten cells. For each cell it adds the base value, the column
' offset and the offset of that cell's row. Here the row offset boxes and Prp_DigitMatrix are only
' read, and the grid cells are only written. CalTotalTickets is called once the column has been
' rewritten.
Partial Public Class FrmGame_Ralnotro
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tb is the column offset box: its Tag selects the column and its Text is added to every cell
    ''' of that column. Only the chosen column is rewritten. Cells in the other nine columns keep
    ''' their current text, even though each of them also depends on the row offset boxes read here.
    ''' </summary>
    Private Sub SetVerticalValue(ByVal Tb As TextBox)
        ' Tag is an Object, so the match against these integer cases is late-bound. A Tag equal to
        ' none of 0 through 9 skips every branch and leaves the grid untouched, but execution
        ' still reaches CalTotalTickets.
        Select Case Tb.Tag
            ' Column 0. The row offset box for row r is named Tb followed by r, 0, r, 9, so row 3
            ' always uses Tb3039 whichever column is being rebuilt.
            Case 0
                ' Val reads the leading number of a text and returns 0 for blank or non-numeric
                ' text, so an empty offset box adds nothing and "2x" counts as 2. Example: with
                ' Prp_DigitMatrix(0, 0) = 4, Tb.Text = "2" and Tb0009.Text = "5", the sum 11 is
                ' converted implicitly and Tb00 shows "11".
                Tb00.Text = Prp_DigitMatrix(0, 0) + Val(Tb.Text) + Val(Tb0009.Text)
                Tb10.Text = Prp_DigitMatrix(1, 0) + Val(Tb.Text) + Val(Tb1019.Text)
                Tb20.Text = Prp_DigitMatrix(2, 0) + Val(Tb.Text) + Val(Tb2029.Text)
                Tb30.Text = Prp_DigitMatrix(3, 0) + Val(Tb.Text) + Val(Tb3039.Text)
                Tb40.Text = Prp_DigitMatrix(4, 0) + Val(Tb.Text) + Val(Tb4049.Text)
                Tb50.Text = Prp_DigitMatrix(5, 0) + Val(Tb.Text) + Val(Tb5059.Text)
                Tb60.Text = Prp_DigitMatrix(6, 0) + Val(Tb.Text) + Val(Tb6069.Text)
                Tb70.Text = Prp_DigitMatrix(7, 0) + Val(Tb.Text) + Val(Tb7079.Text)
                Tb80.Text = Prp_DigitMatrix(8, 0) + Val(Tb.Text) + Val(Tb8089.Text)
                Tb90.Text = Prp_DigitMatrix(9, 0) + Val(Tb.Text) + Val(Tb9099.Text)
            ' Column 1 uses the same formula with the matrix's second index fixed at 1. It reads
            ' the same ten row offset boxes as column 0, because each row offset applies across
            ' its whole row.
            Case 1
                Tb01.Text = Prp_DigitMatrix(0, 1) + Val(Tb.Text) + Val(Tb0009.Text)
                Tb11.Text = Prp_DigitMatrix(1, 1) + Val(Tb.Text) + Val(Tb1019.Text)
                Tb21.Text = Prp_DigitMatrix(2, 1) + Val(Tb.Text) + Val(Tb2029.Text)
                Tb31.Text = Prp_DigitMatrix(3, 1) + Val(Tb.Text) + Val(Tb3039.Text)
                Tb41.Text = Prp_DigitMatrix(4, 1) + Val(Tb.Text) + Val(Tb4049.Text)
                Tb51.Text = Prp_DigitMatrix(5, 1) + Val(Tb.Text) + Val(Tb5059.Text)
                Tb61.Text = Prp_DigitMatrix(6, 1) + Val(Tb.Text) + Val(Tb6069.Text)
                Tb71.Text = Prp_DigitMatrix(7, 1) + Val(Tb.Text) + Val(Tb7079.Text)
                Tb81.Text = Prp_DigitMatrix(8, 1) + Val(Tb.Text) + Val(Tb8089.Text)
                Tb91.Text = Prp_DigitMatrix(9, 1) + Val(Tb.Text) + Val(Tb9099.Text)
            ' Column 2: row r reads Prp_DigitMatrix(r, 2) and writes the box whose name ends in r
            ' then 2.
            Case 2
                Tb02.Text = Prp_DigitMatrix(0, 2) + Val(Tb.Text) + Val(Tb0009.Text)
                Tb12.Text = Prp_DigitMatrix(1, 2) + Val(Tb.Text) + Val(Tb1019.Text)
                Tb22.Text = Prp_DigitMatrix(2, 2) + Val(Tb.Text) + Val(Tb2029.Text)
                Tb32.Text = Prp_DigitMatrix(3, 2) + Val(Tb.Text) + Val(Tb3039.Text)
                Tb42.Text = Prp_DigitMatrix(4, 2) + Val(Tb.Text) + Val(Tb4049.Text)
                Tb52.Text = Prp_DigitMatrix(5, 2) + Val(Tb.Text) + Val(Tb5059.Text)
                Tb62.Text = Prp_DigitMatrix(6, 2) + Val(Tb.Text) + Val(Tb6069.Text)
                Tb72.Text = Prp_DigitMatrix(7, 2) + Val(Tb.Text) + Val(Tb7079.Text)
                Tb82.Text = Prp_DigitMatrix(8, 2) + Val(Tb.Text) + Val(Tb8089.Text)
                Tb92.Text = Prp_DigitMatrix(9, 2) + Val(Tb.Text) + Val(Tb9099.Text)
            Case 3
                Tb03.Text = Prp_DigitMatrix(0, 3) + Val(Tb.Text) + Val(Tb0009.Text)
                Tb13.Text = Prp_DigitMatrix(1, 3) + Val(Tb.Text) + Val(Tb1019.Text)
                Tb23.Text = Prp_DigitMatrix(2, 3) + Val(Tb.Text) + Val(Tb2029.Text)
                Tb33.Text = Prp_DigitMatrix(3, 3) + Val(Tb.Text) + Val(Tb3039.Text)
                Tb43.Text = Prp_DigitMatrix(4, 3) + Val(Tb.Text) + Val(Tb4049.Text)
                Tb53.Text = Prp_DigitMatrix(5, 3) + Val(Tb.Text) + Val(Tb5059.Text)
                Tb63.Text = Prp_DigitMatrix(6, 3) + Val(Tb.Text) + Val(Tb6069.Text)
                Tb73.Text = Prp_DigitMatrix(7, 3) + Val(Tb.Text) + Val(Tb7079.Text)
                Tb83.Text = Prp_DigitMatrix(8, 3) + Val(Tb.Text) + Val(Tb8089.Text)
                Tb93.Text = Prp_DigitMatrix(9, 3) + Val(Tb.Text) + Val(Tb9099.Text)
            Case 4
                Tb04.Text = Prp_DigitMatrix(0, 4) + Val(Tb.Text) + Val(Tb0009.Text)
                Tb14.Text = Prp_DigitMatrix(1, 4) + Val(Tb.Text) + Val(Tb1019.Text)
                Tb24.Text = Prp_DigitMatrix(2, 4) + Val(Tb.Text) + Val(Tb2029.Text)
                Tb34.Text = Prp_DigitMatrix(3, 4) + Val(Tb.Text) + Val(Tb3039.Text)
                Tb44.Text = Prp_DigitMatrix(4, 4) + Val(Tb.Text) + Val(Tb4049.Text)
                Tb54.Text = Prp_DigitMatrix(5, 4) + Val(Tb.Text) + Val(Tb5059.Text)
                Tb64.Text = Prp_DigitMatrix(6, 4) + Val(Tb.Text) + Val(Tb6069.Text)
                Tb74.Text = Prp_DigitMatrix(7, 4) + Val(Tb.Text) + Val(Tb7079.Text)
                Tb84.Text = Prp_DigitMatrix(8, 4) + Val(Tb.Text) + Val(Tb8089.Text)
                Tb94.Text = Prp_DigitMatrix(9, 4) + Val(Tb.Text) + Val(Tb9099.Text)
            ' Column 5. In every branch the matrix's second index and the last digit of each
            ' target box name must agree. If they differ, one column's sums land in another
            ' column's boxes without any error.
            Case 5
                Tb05.Text = Prp_DigitMatrix(0, 5) + Val(Tb.Text) + Val(Tb0009.Text)
                Tb15.Text = Prp_DigitMatrix(1, 5) + Val(Tb.Text) + Val(Tb1019.Text)
                Tb25.Text = Prp_DigitMatrix(2, 5) + Val(Tb.Text) + Val(Tb2029.Text)
                Tb35.Text = Prp_DigitMatrix(3, 5) + Val(Tb.Text) + Val(Tb3039.Text)
                Tb45.Text = Prp_DigitMatrix(4, 5) + Val(Tb.Text) + Val(Tb4049.Text)
                Tb55.Text = Prp_DigitMatrix(5, 5) + Val(Tb.Text) + Val(Tb5059.Text)
                Tb65.Text = Prp_DigitMatrix(6, 5) + Val(Tb.Text) + Val(Tb6069.Text)
                Tb75.Text = Prp_DigitMatrix(7, 5) + Val(Tb.Text) + Val(Tb7079.Text)
                Tb85.Text = Prp_DigitMatrix(8, 5) + Val(Tb.Text) + Val(Tb8089.Text)
                Tb95.Text = Prp_DigitMatrix(9, 5) + Val(Tb.Text) + Val(Tb9099.Text)
            Case 6
                Tb06.Text = Prp_DigitMatrix(0, 6) + Val(Tb.Text) + Val(Tb0009.Text)
                Tb16.Text = Prp_DigitMatrix(1, 6) + Val(Tb.Text) + Val(Tb1019.Text)
                Tb26.Text = Prp_DigitMatrix(2, 6) + Val(Tb.Text) + Val(Tb2029.Text)
                Tb36.Text = Prp_DigitMatrix(3, 6) + Val(Tb.Text) + Val(Tb3039.Text)
                Tb46.Text = Prp_DigitMatrix(4, 6) + Val(Tb.Text) + Val(Tb4049.Text)
                Tb56.Text = Prp_DigitMatrix(5, 6) + Val(Tb.Text) + Val(Tb5059.Text)
                Tb66.Text = Prp_DigitMatrix(6, 6) + Val(Tb.Text) + Val(Tb6069.Text)
                Tb76.Text = Prp_DigitMatrix(7, 6) + Val(Tb.Text) + Val(Tb7079.Text)
                Tb86.Text = Prp_DigitMatrix(8, 6) + Val(Tb.Text) + Val(Tb8089.Text)
                Tb96.Text = Prp_DigitMatrix(9, 6) + Val(Tb.Text) + Val(Tb9099.Text)
            Case 7
                Tb07.Text = Prp_DigitMatrix(0, 7) + Val(Tb.Text) + Val(Tb0009.Text)
                Tb17.Text = Prp_DigitMatrix(1, 7) + Val(Tb.Text) + Val(Tb1019.Text)
                Tb27.Text = Prp_DigitMatrix(2, 7) + Val(Tb.Text) + Val(Tb2029.Text)
                Tb37.Text = Prp_DigitMatrix(3, 7) + Val(Tb.Text) + Val(Tb3039.Text)
                Tb47.Text = Prp_DigitMatrix(4, 7) + Val(Tb.Text) + Val(Tb4049.Text)
                Tb57.Text = Prp_DigitMatrix(5, 7) + Val(Tb.Text) + Val(Tb5059.Text)
                Tb67.Text = Prp_DigitMatrix(6, 7) + Val(Tb.Text) + Val(Tb6069.Text)
                Tb77.Text = Prp_DigitMatrix(7, 7) + Val(Tb.Text) + Val(Tb7079.Text)
                Tb87.Text = Prp_DigitMatrix(8, 7) + Val(Tb.Text) + Val(Tb8089.Text)
                Tb97.Text = Prp_DigitMatrix(9, 7) + Val(Tb.Text) + Val(Tb9099.Text)
            Case 8
                Tb08.Text = Prp_DigitMatrix(0, 8) + Val(Tb.Text) + Val(Tb0009.Text)
                Tb18.Text = Prp_DigitMatrix(1, 8) + Val(Tb.Text) + Val(Tb1019.Text)
                Tb28.Text = Prp_DigitMatrix(2, 8) + Val(Tb.Text) + Val(Tb2029.Text)
                Tb38.Text = Prp_DigitMatrix(3, 8) + Val(Tb.Text) + Val(Tb3039.Text)
                Tb48.Text = Prp_DigitMatrix(4, 8) + Val(Tb.Text) + Val(Tb4049.Text)
                Tb58.Text = Prp_DigitMatrix(5, 8) + Val(Tb.Text) + Val(Tb5059.Text)
                Tb68.Text = Prp_DigitMatrix(6, 8) + Val(Tb.Text) + Val(Tb6069.Text)
                Tb78.Text = Prp_DigitMatrix(7, 8) + Val(Tb.Text) + Val(Tb7079.Text)
                Tb88.Text = Prp_DigitMatrix(8, 8) + Val(Tb.Text) + Val(Tb8089.Text)
                Tb98.Text = Prp_DigitMatrix(9, 8) + Val(Tb.Text) + Val(Tb9099.Text)
            ' Column 9 is the last case, so as far as this method is concerned the grid has
            ' exactly ten columns, indexed 0 through 9.
            Case 9
                Tb09.Text = Prp_DigitMatrix(0, 9) + Val(Tb.Text) + Val(Tb0009.Text)
                Tb19.Text = Prp_DigitMatrix(1, 9) + Val(Tb.Text) + Val(Tb1019.Text)
                Tb29.Text = Prp_DigitMatrix(2, 9) + Val(Tb.Text) + Val(Tb2029.Text)
                Tb39.Text = Prp_DigitMatrix(3, 9) + Val(Tb.Text) + Val(Tb3039.Text)
                Tb49.Text = Prp_DigitMatrix(4, 9) + Val(Tb.Text) + Val(Tb4049.Text)
                Tb59.Text = Prp_DigitMatrix(5, 9) + Val(Tb.Text) + Val(Tb5059.Text)
                Tb69.Text = Prp_DigitMatrix(6, 9) + Val(Tb.Text) + Val(Tb6069.Text)
                Tb79.Text = Prp_DigitMatrix(7, 9) + Val(Tb.Text) + Val(Tb7079.Text)
                Tb89.Text = Prp_DigitMatrix(8, 9) + Val(Tb.Text) + Val(Tb8089.Text)
                Tb99.Text = Prp_DigitMatrix(9, 9) + Val(Tb.Text) + Val(Tb9099.Text)
        End Select
        ' Runs after whichever branch executed, and also when none matched. If it reads the grid,
        ' it therefore sees the column just written rather than the previous values.
        CalTotalTickets()
    End Sub

End Class
