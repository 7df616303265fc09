' Recomputes one column of a ten-by-ten grid of cell text boxes after a column entry box changes,
' then refreshes the ticket total. The entry box's Tag selects the column. Each cell in that
' column is rebuilt as three parts added together: its base value from Prp_DigitMatrix at the same
' row and column, the column entry, and the entry in that row's own box (Tb0009 for row 0 through
' Tb9099 for row 9). Prp_DigitMatrix and the row entry boxes are only read here, so they must hold
' current values before the call. CalTotalTickets runs last so it sees the rewritten cells.
Imports System.Data.SqlClient
Partial Public Class FrmGame_2Digit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cell boxes are named Tb followed by the row digit and then the column digit, so Tb00 to Tb08
    ''' are row 0, columns 0 to 8. The same two digits index Prp_DigitMatrix(row, column) in
    ''' SetVerticalValue. WithEvents lets Handles clauses in this class bind to their events.
    ''' </summary>
    Friend WithEvents Tb00 As System.Windows.Forms.TextBox
    Friend WithEvents Tb01 As System.Windows.Forms.TextBox
    Friend WithEvents Tb02 As System.Windows.Forms.TextBox
    Friend WithEvents Tb03 As System.Windows.Forms.TextBox
    Friend WithEvents Tb04 As System.Windows.Forms.TextBox
    Friend WithEvents Tb05 As System.Windows.Forms.TextBox
    Friend WithEvents Tb06 As System.Windows.Forms.TextBox
    Friend WithEvents Tb07 As System.Windows.Forms.TextBox
    Friend WithEvents Tb08 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Tb is the column entry box whose Tag and Text drive the update. Val turns each entry's text
    ''' into a Double by reading its leading number, and gives 0 for empty text. A blank entry
    ''' therefore adds nothing rather than failing. Only the ten cells of the chosen column are
    ''' rewritten; every other column keeps what it last showed.
    ''' </summary>
    Private Sub SetVerticalValue(ByVal Tb As TextBox)
        ' The Tag must equal a column number from 0 to 9. Any other Tag matches no case, so no
        ' cell changes, but the ticket total is still recalculated below.
        Select Case Tb.Tag
            ' Example for column 0: if Prp_DigitMatrix(0, 0) is 5, the column entry reads "4" and
            ' Tb0009 reads "1", then Tb00 becomes 5 + 4 + 1 = 10 and shows "10".
            Case 0
                Tb00.Text = (Prp_DigitMatrix(0, 0) + Val(Tb.Text) + Val(Tb0009.Text)).ToString
                Tb10.Text = (Prp_DigitMatrix(1, 0) + Val(Tb.Text) + Val(Tb1019.Text)).ToString
                Tb20.Text = (Prp_DigitMatrix(2, 0) + Val(Tb.Text) + Val(Tb2029.Text)).ToString
                Tb30.Text = (Prp_DigitMatrix(3, 0) + Val(Tb.Text) + Val(Tb3039.Text)).ToString
                Tb40.Text = (Prp_DigitMatrix(4, 0) + Val(Tb.Text) + Val(Tb4049.Text)).ToString
                Tb50.Text = (Prp_DigitMatrix(5, 0) + Val(Tb.Text) + Val(Tb5059.Text)).ToString
                Tb60.Text = (Prp_DigitMatrix(6, 0) + Val(Tb.Text) + Val(Tb6069.Text)).ToString
                Tb70.Text = (Prp_DigitMatrix(7, 0) + Val(Tb.Text) + Val(Tb7079.Text)).ToString
                Tb80.Text = (Prp_DigitMatrix(8, 0) + Val(Tb.Text) + Val(Tb8089.Text)).ToString
                ' Row 9 pairs with Tb9099 and closes the column. This method reads a row entry box
                ' but never writes it, so a cell reflects a row entry only as it stood at the last
                ' call for that cell's column.
                Tb90.Text = (Prp_DigitMatrix(9, 0) + Val(Tb.Text) + Val(Tb9099.Text)).ToString
            ' Column 1 follows the same pattern with the second matrix index fixed at 1. Each case
            ' changes only that index and the column digit of the target box names; the rows and
            ' the row entry boxes stay the same.
            Case 1
                Tb01.Text = (Prp_DigitMatrix(0, 1) + Val(Tb.Text) + Val(Tb0009.Text)).ToString
                Tb11.Text = (Prp_DigitMatrix(1, 1) + Val(Tb.Text) + Val(Tb1019.Text)).ToString
                Tb21.Text = (Prp_DigitMatrix(2, 1) + Val(Tb.Text) + Val(Tb2029.Text)).ToString
                Tb31.Text = (Prp_DigitMatrix(3, 1) + Val(Tb.Text) + Val(Tb3039.Text)).ToString
                Tb41.Text = (Prp_DigitMatrix(4, 1) + Val(Tb.Text) + Val(Tb4049.Text)).ToString
                Tb51.Text = (Prp_DigitMatrix(5, 1) + Val(Tb.Text) + Val(Tb5059.Text)).ToString
                Tb61.Text = (Prp_DigitMatrix(6, 1) + Val(Tb.Text) + Val(Tb6069.Text)).ToString
                Tb71.Text = (Prp_DigitMatrix(7, 1) + Val(Tb.Text) + Val(Tb7079.Text)).ToString
                Tb81.Text = (Prp_DigitMatrix(8, 1) + Val(Tb.Text) + Val(Tb8089.Text)).ToString
                Tb91.Text = (Prp_DigitMatrix(9, 1) + Val(Tb.Text) + Val(Tb9099.Text)).ToString
            ' Setting a cell's Text can raise TextChanged on that box. Any handler attached to it
            ' runs before the next row of this column is computed.
            Case 2
                Tb02.Text = (Prp_DigitMatrix(0, 2) + Val(Tb.Text) + Val(Tb0009.Text)).ToString
                Tb12.Text = (Prp_DigitMatrix(1, 2) + Val(Tb.Text) + Val(Tb1019.Text)).ToString
                Tb22.Text = (Prp_DigitMatrix(2, 2) + Val(Tb.Text) + Val(Tb2029.Text)).ToString
                Tb32.Text = (Prp_DigitMatrix(3, 2) + Val(Tb.Text) + Val(Tb3039.Text)).ToString
                Tb42.Text = (Prp_DigitMatrix(4, 2) + Val(Tb.Text) + Val(Tb4049.Text)).ToString
                Tb52.Text = (Prp_DigitMatrix(5, 2) + Val(Tb.Text) + Val(Tb5059.Text)).ToString
                Tb62.Text = (Prp_DigitMatrix(6, 2) + Val(Tb.Text) + Val(Tb6069.Text)).ToString
                Tb72.Text = (Prp_DigitMatrix(7, 2) + Val(Tb.Text) + Val(Tb7079.Text)).ToString
                Tb82.Text = (Prp_DigitMatrix(8, 2) + Val(Tb.Text) + Val(Tb8089.Text)).ToString
                Tb92.Text = (Prp_DigitMatrix(9, 2) + Val(Tb.Text) + Val(Tb9099.Text)).ToString
            Case 3
                Tb03.Text = (Prp_DigitMatrix(0, 3) + Val(Tb.Text) + Val(Tb0009.Text)).ToString
                Tb13.Text = (Prp_DigitMatrix(1, 3) + Val(Tb.Text) + Val(Tb1019.Text)).ToString
                Tb23.Text = (Prp_DigitMatrix(2, 3) + Val(Tb.Text) + Val(Tb2029.Text)).ToString
                Tb33.Text = (Prp_DigitMatrix(3, 3) + Val(Tb.Text) + Val(Tb3039.Text)).ToString
                Tb43.Text = (Prp_DigitMatrix(4, 3) + Val(Tb.Text) + Val(Tb4049.Text)).ToString
                Tb53.Text = (Prp_DigitMatrix(5, 3) + Val(Tb.Text) + Val(Tb5059.Text)).ToString
                Tb63.Text = (Prp_DigitMatrix(6, 3) + Val(Tb.Text) + Val(Tb6069.Text)).ToString
                Tb73.Text = (Prp_DigitMatrix(7, 3) + Val(Tb.Text) + Val(Tb7079.Text)).ToString
                Tb83.Text = (Prp_DigitMatrix(8, 3) + Val(Tb.Text) + Val(Tb8089.Text)).ToString
                Tb93.Text = (Prp_DigitMatrix(9, 3) + Val(Tb.Text) + Val(Tb9099.Text)).ToString
            ' The same column entry value is added to all ten cells of column 4. A fractional
            ' entry such as "2.5" yields cells with a decimal part.
            Case 4
                Tb04.Text = (Prp_DigitMatrix(0, 4) + Val(Tb.Text) + Val(Tb0009.Text)).ToString
                Tb14.Text = (Prp_DigitMatrix(1, 4) + Val(Tb.Text) + Val(Tb1019.Text)).ToString
                Tb24.Text = (Prp_DigitMatrix(2, 4) + Val(Tb.Text) + Val(Tb2029.Text)).ToString
                Tb34.Text = (Prp_DigitMatrix(3, 4) + Val(Tb.Text) + Val(Tb3039.Text)).ToString
                Tb44.Text = (Prp_DigitMatrix(4, 4) + Val(Tb.Text) + Val(Tb4049.Text)).ToString
                Tb54.Text = (Prp_DigitMatrix(5, 4) + Val(Tb.Text) + Val(Tb5059.Text)).ToString
                Tb64.Text = (Prp_DigitMatrix(6, 4) + Val(Tb.Text) + Val(Tb6069.Text)).ToString
                Tb74.Text = (Prp_DigitMatrix(7, 4) + Val(Tb.Text) + Val(Tb7079.Text)).ToString
                Tb84.Text = (Prp_DigitMatrix(8, 4) + Val(Tb.Text) + Val(Tb8089.Text)).ToString
                Tb94.Text = (Prp_DigitMatrix(9, 4) + Val(Tb.Text) + Val(Tb9099.Text)).ToString
            Case 5
                Tb05.Text = (Prp_DigitMatrix(0, 5) + Val(Tb.Text) + Val(Tb0009.Text)).ToString
                Tb15.Text = (Prp_DigitMatrix(1, 5) + Val(Tb.Text) + Val(Tb1019.Text)).ToString
                Tb25.Text = (Prp_DigitMatrix(2, 5) + Val(Tb.Text) + Val(Tb2029.Text)).ToString
                Tb35.Text = (Prp_DigitMatrix(3, 5) + Val(Tb.Text) + Val(Tb3039.Text)).ToString
                Tb45.Text = (Prp_DigitMatrix(4, 5) + Val(Tb.Text) + Val(Tb4049.Text)).ToString
                Tb55.Text = (Prp_DigitMatrix(5, 5) + Val(Tb.Text) + Val(Tb5059.Text)).ToString
                Tb65.Text = (Prp_DigitMatrix(6, 5) + Val(Tb.Text) + Val(Tb6069.Text)).ToString
                Tb75.Text = (Prp_DigitMatrix(7, 5) + Val(Tb.Text) + Val(Tb7079.Text)).ToString
                Tb85.Text = (Prp_DigitMatrix(8, 5) + Val(Tb.Text) + Val(Tb8089.Text)).ToString
                Tb95.Text = (Prp_DigitMatrix(9, 5) + Val(Tb.Text) + Val(Tb9099.Text)).ToString
            Case 6
                Tb06.Text = (Prp_DigitMatrix(0, 6) + Val(Tb.Text) + Val(Tb0009.Text)).ToString
                Tb16.Text = (Prp_DigitMatrix(1, 6) + Val(Tb.Text) + Val(Tb1019.Text)).ToString
                Tb26.Text = (Prp_DigitMatrix(2, 6) + Val(Tb.Text) + Val(Tb2029.Text)).ToString
                Tb36.Text = (Prp_DigitMatrix(3, 6) + Val(Tb.Text) + Val(Tb3039.Text)).ToString
                Tb46.Text = (Prp_DigitMatrix(4, 6) + Val(Tb.Text) + Val(Tb4049.Text)).ToString
                Tb56.Text = (Prp_DigitMatrix(5, 6) + Val(Tb.Text) + Val(Tb5059.Text)).ToString
                Tb66.Text = (Prp_DigitMatrix(6, 6) + Val(Tb.Text) + Val(Tb6069.Text)).ToString
                Tb76.Text = (Prp_DigitMatrix(7, 6) + Val(Tb.Text) + Val(Tb7079.Text)).ToString
                Tb86.Text = (Prp_DigitMatrix(8, 6) + Val(Tb.Text) + Val(Tb8089.Text)).ToString
                Tb96.Text = (Prp_DigitMatrix(9, 6) + Val(Tb.Text) + Val(Tb9099.Text)).ToString
            Case 7
                Tb07.Text = (Prp_DigitMatrix(0, 7) + Val(Tb.Text) + Val(Tb0009.Text)).ToString
                Tb17.Text = (Prp_DigitMatrix(1, 7) + Val(Tb.Text) + Val(Tb1019.Text)).ToString
                Tb27.Text = (Prp_DigitMatrix(2, 7) + Val(Tb.Text) + Val(Tb2029.Text)).ToString
                Tb37.Text = (Prp_DigitMatrix(3, 7) + Val(Tb.Text) + Val(Tb3039.Text)).ToString
                Tb47.Text = (Prp_DigitMatrix(4, 7) + Val(Tb.Text) + Val(Tb4049.Text)).ToString
                Tb57.Text = (Prp_DigitMatrix(5, 7) + Val(Tb.Text) + Val(Tb5059.Text)).ToString
                Tb67.Text = (Prp_DigitMatrix(6, 7) + Val(Tb.Text) + Val(Tb6069.Text)).ToString
                Tb77.Text = (Prp_DigitMatrix(7, 7) + Val(Tb.Text) + Val(Tb7079.Text)).ToString
                Tb87.Text = (Prp_DigitMatrix(8, 7) + Val(Tb.Text) + Val(Tb8089.Text)).ToString
                Tb97.Text = (Prp_DigitMatrix(9, 7) + Val(Tb.Text) + Val(Tb9099.Text)).ToString
            Case 8
                Tb08.Text = (Prp_DigitMatrix(0, 8) + Val(Tb.Text) + Val(Tb0009.Text)).ToString
                Tb18.Text = (Prp_DigitMatrix(1, 8) + Val(Tb.Text) + Val(Tb1019.Text)).ToString
                Tb28.Text = (Prp_DigitMatrix(2, 8) + Val(Tb.Text) + Val(Tb2029.Text)).ToString
                Tb38.Text = (Prp_DigitMatrix(3, 8) + Val(Tb.Text) + Val(Tb3039.Text)).ToString
                Tb48.Text = (Prp_DigitMatrix(4, 8) + Val(Tb.Text) + Val(Tb4049.Text)).ToString
                Tb58.Text = (Prp_DigitMatrix(5, 8) + Val(Tb.Text) + Val(Tb5059.Text)).ToString
                Tb68.Text = (Prp_DigitMatrix(6, 8) + Val(Tb.Text) + Val(Tb6069.Text)).ToString
                Tb78.Text = (Prp_DigitMatrix(7, 8) + Val(Tb.Text) + Val(Tb7079.Text)).ToString
                Tb88.Text = (Prp_DigitMatrix(8, 8) + Val(Tb.Text) + Val(Tb8089.Text)).ToString
                Tb98.Text = (Prp_DigitMatrix(9, 8) + Val(Tb.Text) + Val(Tb9099.Text)).ToString
            ' Val stops at the first character it cannot read, so an entry of "3x" adds 3 and an
            ' entry of "x3" adds 0.
            Case 9
                Tb09.Text = (Prp_DigitMatrix(0, 9) + Val(Tb.Text) + Val(Tb0009.Text)).ToString
                Tb19.Text = (Prp_DigitMatrix(1, 9) + Val(Tb.Text) + Val(Tb1019.Text)).ToString
                Tb29.Text = (Prp_DigitMatrix(2, 9) + Val(Tb.Text) + Val(Tb2029.Text)).ToString
                Tb39.Text = (Prp_DigitMatrix(3, 9) + Val(Tb.Text) + Val(Tb3039.Text)).ToString
                Tb49.Text = (Prp_DigitMatrix(4, 9) + Val(Tb.Text) + Val(Tb4049.Text)).ToString
                Tb59.Text = (Prp_DigitMatrix(5, 9) + Val(Tb.Text) + Val(Tb5059.Text)).ToString
                Tb69.Text = (Prp_DigitMatrix(6, 9) + Val(Tb.Text) + Val(Tb6069.Text)).ToString
                Tb79.Text = (Prp_DigitMatrix(7, 9) + Val(Tb.Text) + Val(Tb7079.Text)).ToString
                Tb89.Text = (Prp_DigitMatrix(8, 9) + Val(Tb.Text) + Val(Tb8089.Text)).ToString
                Tb99.Text = (Prp_DigitMatrix(9, 9) + Val(Tb.Text) + Val(Tb9099.Text)).ToString
        End Select
        ' Runs after every call, including when the Tag matched no column, so the ticket total
        ' reflects the grid's current text once this method returns.
        CalTotalTickets()
    End Sub
End Class
