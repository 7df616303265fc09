' Handles the keyboard, focus and click events of a betting form built around a 10 by 10 grid of
' entry boxes Tb00 to Tb99, ten row boxes Tb0009 to Tb9099, and two bands of ten column boxes,
' TbAllB and TbAllC. Arrow keys move focus by reading each box's Tag as its numeric index. At the
' grid edges, focus passes to the row and column boxes, and from there back into the grid. Typing
' in a row or column box hands the text to SetHorizontalValue or SetVerticalValue, or fills a
' whole grid row from Prp_DigitMatrix, and CalTotalTickets then recounts the totals. The buttons
' toggle the balance display, build the advance-draw list that sets Prp_AdvanceDraw, fill random
' cells, reprint or cancel receipts, and switch to the other game forms by hiding and disabling
' this one.
Imports System.Net.Sockets

#Const DEBUG = True
Partial Public Class FrmGame_Ralnotro
    Inherits System.Windows.Forms.Form

#Region "[1. Class level member variable]"
#End Region

#Region "[6. Text Box Events]"
#Region "a. Tb00-Tb99"
    ''' <summary>
    ''' Arrow-key navigation for the grid cells. Each cell's Tag must hold its index 0 to 99, with
    ''' tens as the row and units as the column, because every target name is computed from it. If
    ''' Controls.Find returns nothing, focus stays where it is, but the key is still swallowed.
    ''' </summary>
    Private Sub Tb_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Tb00.KeyDown, Tb01.KeyDown, Tb02.KeyDown, Tb03.KeyDown, Tb04.KeyDown, Tb05.KeyDown, Tb06.KeyDown, Tb07.KeyDown, Tb08.KeyDown, Tb09.KeyDown, Tb10.KeyDown, Tb11.KeyDown, Tb12.KeyDown, Tb13.KeyDown, Tb14.KeyDown, Tb15.KeyDown, Tb16.KeyDown, Tb17.KeyDown, Tb18.KeyDown, Tb19.KeyDown, Tb20.KeyDown, Tb21.KeyDown, Tb22.KeyDown, Tb23.KeyDown, Tb24.KeyDown, Tb25.KeyDown, Tb26.KeyDown, Tb27.KeyDown, Tb28.KeyDown, Tb29.KeyDown, Tb30.KeyDown, Tb31.KeyDown, Tb32.KeyDown, Tb33.KeyDown, Tb34.KeyDown, Tb35.KeyDown, Tb36.KeyDown, Tb37.KeyDown, Tb38.KeyDown, Tb39.KeyDown, Tb40.KeyDown, Tb41.KeyDown, Tb42.KeyDown, Tb43.KeyDown, Tb44.KeyDown, Tb45.KeyDown, Tb46.KeyDown, Tb47.KeyDown, Tb48.KeyDown, Tb49.KeyDown, Tb50.KeyDown, Tb51.KeyDown, Tb52.KeyDown, Tb53.KeyDown, Tb54.KeyDown, Tb55.KeyDown, Tb56.KeyDown, Tb57.KeyDown, Tb58.KeyDown, Tb59.KeyDown, Tb60.KeyDown, Tb61.KeyDown, Tb62.KeyDown, Tb63.KeyDown, Tb64.KeyDown, Tb65.KeyDown, Tb66.KeyDown, Tb67.KeyDown, Tb68.KeyDown, Tb69.KeyDown, Tb70.KeyDown, Tb71.KeyDown, Tb72.KeyDown, Tb73.KeyDown, Tb74.KeyDown, Tb75.KeyDown, Tb76.KeyDown, Tb77.KeyDown, Tb78.KeyDown, Tb79.KeyDown, Tb80.KeyDown, Tb81.KeyDown, Tb82.KeyDown, Tb83.KeyDown, Tb84.KeyDown, Tb85.KeyDown, Tb86.KeyDown, Tb87.KeyDown, Tb88.KeyDown, Tb89.KeyDown, Tb90.KeyDown, Tb91.KeyDown, Tb92.KeyDown, Tb93.KeyDown, Tb94.KeyDown, Tb95.KeyDown, Tb96.KeyDown, Tb97.KeyDown, Tb98.KeyDown, Tb99.KeyDown
        If e.KeyCode = Keys.Down Then
            Dim tb As TextBox = CType(sender, TextBox)
            ' The Tag is late-bound, so this adds 10 to it numerically. For example, Tag 23 gives
            ' 33, the cell directly below.
            Dim pos As Integer = CInt(tb.Tag + 10)
            Dim ctr() As Control
            ' Moving below the last row leaves the grid for the TbAllB box in the same column. For
            ' example, Tag 93 gives 103, which selects TbAllB3.
            If pos >= 100 Then
                ctr = Me.Controls.Find("TbAllB" + (CInt(tb.Tag) Mod 10).ToString, True)
            Else
                ' The "00" format keeps single-digit indices two characters wide, so 7 looks up
                ' Tb07 rather than Tb7.
                ctr = Me.Controls.Find("Tb" + Format(pos, "00"), True)
            End If
            If ctr IsNot Nothing Then
                If ctr.Length > 0 Then
                    Dim new_tb As TextBox = CType(ctr(0), TextBox)
                    new_tb.Select()
                    new_tb.SelectAll()
                    ' The highlight is painted here as well as by the target's Enter handler, so
                    ' the new cell shows blue as soon as it is selected.
                    new_tb.BackColor = Color.Blue
                    new_tb.ForeColor = Color.White
                End If
            End If
            ' Suppressing the key press stops the arrow key from also moving the caret inside the
            ' box that now has focus.
            e.SuppressKeyPress = True
        End If
        If e.KeyCode = Keys.Up Then
            Dim tb As TextBox = CType(sender, TextBox)
            ' Tag 4 gives -6 here, so the branch below sends focus to TbAllC4, the column box
            ' above the top row.
            Dim pos As Integer = CInt(tb.Tag - 10)
            Dim ctr() As Control
            If pos < 0 Then
                ctr = Me.Controls.Find("TbAllC" + (CInt(tb.Tag) Mod 10).ToString, True)
            Else
                ctr = Me.Controls.Find("Tb" + Format(pos, "00"), True)
            End If
            If ctr IsNot Nothing Then
                If ctr.Length > 0 Then
                    Dim new_tb As TextBox = CType(ctr(0), TextBox)
                    new_tb.Select()
                    new_tb.SelectAll()
                    new_tb.BackColor = Color.Blue
                    new_tb.ForeColor = Color.White
                End If
            End If
            e.SuppressKeyPress = True
        End If
        If e.KeyCode = Keys.Right Then
            Dim tb As TextBox = CType(sender, TextBox)
            Dim pos As Integer = CInt(tb.Tag)
            ' A Tag ending in 9 marks the last column. Right from there goes to the row box rather
            ' than wrapping straight to the next row.
            If tb.Tag = 9 OrElse tb.Tag = 19 OrElse tb.Tag = 29 OrElse
             tb.Tag = 39 OrElse tb.Tag = 49 OrElse tb.Tag = 59 OrElse
                           tb.Tag = 69 OrElse tb.Tag = 79 OrElse tb.Tag = 89 OrElse tb.Tag = 99 Then
                ' Integer division drops the column, giving the row's first index. For example,
                ' Tag 39 gives 30, and the lookup name becomes Tb3039.
                pos = CInt(tb.Tag \ 10) * 10
                Dim ctr() As Control = Me.Controls.Find("Tb" + Format(pos, "00") + Format(pos + 9, "00"), True)
                If ctr IsNot Nothing Then
                    If ctr.Length > 0 Then
                        Dim new_tb As TextBox = CType(ctr(0), TextBox)
                        new_tb.Select()
                        new_tb.SelectAll()
                        new_tb.BackColor = Color.Blue
                        new_tb.ForeColor = Color.White
                    End If
                End If
                e.SuppressKeyPress = True
            Else
                ' Every other column simply steps one cell to the right within the same row.
                pos = CInt(tb.Tag + 1)
                Dim ctr() As Control = Me.Controls.Find("Tb" + Format(pos, "00"), True)
                If ctr IsNot Nothing Then
                    If ctr.Length > 0 Then
                        Dim new_tb As TextBox = CType(ctr(0), TextBox)
                        new_tb.Select()
                        new_tb.SelectAll()
                        new_tb.BackColor = Color.Blue
                        new_tb.ForeColor = Color.White
                    End If
                End If
                e.SuppressKeyPress = True
            End If
        End If
        If e.KeyCode = Keys.Left Then
            Dim tb As TextBox = CType(sender, TextBox)
            ' A Tag ending in 0 marks the first column. Left from there also lands on the row box,
            ' so each row box sits between a row's last and first cells.
            If tb.Tag = 0 OrElse tb.Tag = 10 OrElse tb.Tag = 20 OrElse
                tb.Tag = 30 OrElse tb.Tag = 40 OrElse tb.Tag = 50 OrElse
                              tb.Tag = 60 OrElse tb.Tag = 70 OrElse tb.Tag = 80 OrElse tb.Tag = 90 Then
                ' For example, Tag 40 gives pos 40 and the name Tb4049. Tag 0 gives Tb0009.
                Dim pos As Integer = CInt(tb.Tag \ 10) * 10
                Dim ctr() As Control = Me.Controls.Find("Tb" + Format(pos, "00") + Format(pos + 9, "00"), True)
                If ctr IsNot Nothing Then
                    If ctr.Length > 0 Then
                        Dim new_tb As TextBox = CType(ctr(0), TextBox)
                        new_tb.Select()
                        new_tb.SelectAll()
                        new_tb.BackColor = Color.Blue
                        new_tb.ForeColor = Color.White
                    End If
                End If
                e.SuppressKeyPress = True
            Else
                ' This branch can only run for a column from 1 to 9, so pos never drops below the
                ' row's first index.
                Dim pos As Integer = CInt(tb.Tag - 1)
                Dim ctr() As Control = Me.Controls.Find("Tb" + Format(pos, "00"), True)
                If ctr IsNot Nothing Then
                    If ctr.Length > 0 Then
                        Dim new_tb As TextBox = CType(ctr(0), TextBox)
                        new_tb.Select()
                        new_tb.SelectAll()
                        new_tb.BackColor = Color.Blue
                        new_tb.ForeColor = Color.White
                    End If
                End If
                e.SuppressKeyPress = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Focus highlight for a grid cell. Selecting all the text means the next digit typed replaces
    ''' the old value instead of being appended to it.
    ''' </summary>
    Private Sub Tb00_99_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tb00.Enter, Tb01.Enter, Tb02.Enter, Tb03.Enter, Tb04.Enter, Tb05.Enter, Tb06.Enter, Tb07.Enter, Tb08.Enter, Tb09.Enter, Tb10.Enter, Tb11.Enter, Tb12.Enter, Tb13.Enter, Tb14.Enter, Tb15.Enter, Tb16.Enter, Tb17.Enter, Tb18.Enter, Tb19.Enter, Tb20.Enter, Tb21.Enter, Tb22.Enter, Tb23.Enter, Tb24.Enter, Tb25.Enter, Tb26.Enter, Tb27.Enter, Tb28.Enter, Tb29.Enter, Tb30.Enter, Tb31.Enter, Tb32.Enter, Tb33.Enter, Tb34.Enter, Tb35.Enter, Tb36.Enter, Tb37.Enter, Tb38.Enter, Tb39.Enter, Tb40.Enter, Tb41.Enter, Tb42.Enter, Tb43.Enter, Tb44.Enter, Tb45.Enter, Tb46.Enter, Tb47.Enter, Tb48.Enter, Tb49.Enter, Tb50.Enter, Tb51.Enter, Tb52.Enter, Tb53.Enter, Tb54.Enter, Tb55.Enter, Tb56.Enter, Tb57.Enter, Tb58.Enter, Tb59.Enter, Tb60.Enter, Tb61.Enter, Tb62.Enter, Tb63.Enter, Tb64.Enter, Tb65.Enter, Tb66.Enter, Tb67.Enter, Tb68.Enter, Tb69.Enter, Tb70.Enter, Tb71.Enter, Tb72.Enter, Tb73.Enter, Tb74.Enter, Tb75.Enter, Tb76.Enter, Tb77.Enter, Tb78.Enter, Tb79.Enter, Tb80.Enter, Tb81.Enter, Tb82.Enter, Tb83.Enter, Tb84.Enter, Tb85.Enter, Tb86.Enter, Tb87.Enter, Tb88.Enter, Tb89.Enter, Tb90.Enter, Tb91.Enter, Tb92.Enter, Tb93.Enter, Tb94.Enter, Tb95.Enter, Tb96.Enter, Tb97.Enter, Tb98.Enter, Tb99.Enter
        Dim tb As TextBox = CType(sender, TextBox)
        tb.BackColor = Color.Blue
        tb.ForeColor = Color.White
        tb.SelectAll()
    End Sub

    ''' <summary>
    ''' Restores a grid cell to its unfocused white look. Row and column boxes go back to LightGray
    ''' instead, which keeps the two kinds of box visually distinct.
    ''' </summary>
    Private Sub Tb00_99_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tb00.Leave, Tb01.Leave, Tb02.Leave, Tb03.Leave, Tb04.Leave, Tb05.Leave, Tb06.Leave, Tb07.Leave, Tb08.Leave, Tb09.Leave, Tb10.Leave, Tb11.Leave, Tb12.Leave, Tb13.Leave, Tb14.Leave, Tb15.Leave, Tb16.Leave, Tb17.Leave, Tb18.Leave, Tb19.Leave, Tb20.Leave, Tb21.Leave, Tb22.Leave, Tb23.Leave, Tb24.Leave, Tb25.Leave, Tb26.Leave, Tb27.Leave, Tb28.Leave, Tb29.Leave, Tb30.Leave, Tb31.Leave, Tb32.Leave, Tb33.Leave, Tb34.Leave, Tb35.Leave, Tb36.Leave, Tb37.Leave, Tb38.Leave, Tb39.Leave, Tb40.Leave, Tb41.Leave, Tb42.Leave, Tb43.Leave, Tb44.Leave, Tb45.Leave, Tb46.Leave, Tb47.Leave, Tb48.Leave, Tb49.Leave, Tb50.Leave, Tb51.Leave, Tb52.Leave, Tb53.Leave, Tb54.Leave, Tb55.Leave, Tb56.Leave, Tb57.Leave, Tb58.Leave, Tb59.Leave, Tb60.Leave, Tb61.Leave, Tb62.Leave, Tb63.Leave, Tb64.Leave, Tb65.Leave, Tb66.Leave, Tb67.Leave, Tb68.Leave, Tb69.Leave, Tb70.Leave, Tb71.Leave, Tb72.Leave, Tb73.Leave, Tb74.Leave, Tb75.Leave, Tb76.Leave, Tb77.Leave, Tb78.Leave, Tb79.Leave, Tb80.Leave, Tb81.Leave, Tb82.Leave, Tb83.Leave, Tb84.Leave, Tb85.Leave, Tb86.Leave, Tb87.Leave, Tb88.Leave, Tb89.Leave, Tb90.Leave, Tb91.Leave, Tb92.Leave, Tb93.Leave, Tb94.Leave, Tb95.Leave, Tb96.Leave, Tb97.Leave, Tb98.Leave, Tb99.Leave
        Dim tb As TextBox = CType(sender, TextBox)
        tb.BackColor = Color.White
        tb.ForeColor = SystemColors.WindowText
    End Sub
#End Region

#Region "b. Tb0009-Tb9099"
    ''' <summary>
    ''' Arrow-key navigation for the row boxes. Right and Left go to the first and last cells of the
    ''' box's own row. Up and Down step between row boxes, and Down also leaves the last row for the
    ''' TbAllB band.
    ''' </summary>
    Private Sub Tb0009_9099_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Tb0009.KeyDown, Tb1019.KeyDown, Tb2029.KeyDown, Tb3039.KeyDown, Tb4049.KeyDown, Tb5059.KeyDown, Tb6069.KeyDown, Tb7079.KeyDown, Tb8089.KeyDown, Tb9099.KeyDown
        Dim tb As TextBox = CType(sender, TextBox)
        ' Integer division of the Tag gives the row's first index. Every branch below derives its
        ' target from this value.
        Dim pos As Integer = CInt(tb.Tag \ 10) * 10
        ' Right enters the row at its first cell, which continues the loop that the grid's last
        ' column started.
        If e.KeyCode = Keys.Right Then
            Dim ctr() As Control = Me.Controls.Find("Tb" + Format(pos, "00"), True)
            If ctr IsNot Nothing Then
                If ctr.Length > 0 Then
                    Dim new_tb As TextBox = CType(ctr(0), TextBox)
                    new_tb.Select()
                    new_tb.SelectAll()
                    new_tb.BackColor = Color.Blue
                    new_tb.ForeColor = Color.White
                End If
            End If
            e.SuppressKeyPress = True
        End If
        If e.KeyCode = Keys.Left Then
            ' Left enters the row at its last cell. For example, pos 30 gives Tb39.
            Dim ctr() As Control = Me.Controls.Find("Tb" + Format(pos + 9, "00"), True)
            If ctr IsNot Nothing Then
                If ctr.Length > 0 Then
                    Dim new_tb As TextBox = CType(ctr(0), TextBox)
                    new_tb.Select()
                    new_tb.SelectAll()
                    new_tb.BackColor = Color.Blue
                    new_tb.ForeColor = Color.White
                End If
            End If
            e.SuppressKeyPress = True
        End If
        If e.KeyCode = Keys.Down Then
            ' The value steps to the next row's first index. If that reaches 100, the row box was
            ' on the last row.
            pos = pos + 10
            Dim ctr() As Control
            ' Below the last row box, the target is TbAllB chosen by the Tag's last digit, not by
            ' pos, so the Tag's units digit decides which column box receives focus.
            If pos >= 100 Then
                ctr = Me.Controls.Find("TbAllB" + (CInt(tb.Tag) Mod 10).ToString, True)
            Else
                ctr = Me.Controls.Find("Tb" + Format(pos, "00") + Format(pos + 9, "00"), True)
            End If
            If ctr IsNot Nothing Then
                If ctr.Length > 0 Then
                    Dim new_tb As TextBox = CType(ctr(0), TextBox)
                    new_tb.Select()
                    new_tb.SelectAll()
                    new_tb.BackColor = Color.Blue
                    new_tb.ForeColor = Color.White
                End If
            End If
            e.SuppressKeyPress = True
        End If
        If e.KeyCode = Keys.Up Then
            ' Up from the top row box wraps around to the bottom one. For example, pos 0 gives
            ' -10, which is replaced by 90, and the lookup becomes Tb9099.
            Dim val1 As Integer = pos - 10
            If val1 < 0 Then
                val1 = 90
            End If
            Dim ctr() As Control = Me.Controls.Find("Tb" + Format(val1, "00") + Format(val1 + 9, "00"), True)
            If ctr IsNot Nothing Then
                If ctr.Length > 0 Then
                    Dim new_tb As TextBox = CType(ctr(0), TextBox)
                    new_tb.Select()
                    new_tb.SelectAll()
                    new_tb.BackColor = Color.Blue
                    new_tb.ForeColor = Color.White
                End If
            End If
            e.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' Focus highlight for a row box, matching the one used for the grid cells.
    ''' </summary>
    Private Sub Tb0009_9099_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tb0009.Enter, Tb1019.Enter, Tb2029.Enter, Tb3039.Enter, Tb4049.Enter, Tb5059.Enter, Tb6069.Enter, Tb7079.Enter, Tb8089.Enter, Tb9099.Enter
        Dim tb As TextBox = CType(sender, TextBox)
        tb.BackColor = Color.Blue
        tb.ForeColor = Color.White
        tb.SelectAll()
    End Sub

    ''' <summary>
    ''' LightGray is the resting colour for row boxes, unlike the white used for grid cells.
    ''' </summary>
    Private Sub Tb0009_9099_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tb0009.Leave, Tb1019.Leave, Tb2029.Leave, Tb3039.Leave, Tb4049.Leave, Tb5059.Leave, Tb6069.Leave, Tb7079.Leave, Tb8089.Leave, Tb9099.Leave
        Dim tb As TextBox = CType(sender, TextBox)
        tb.BackColor = Color.LightGray
        tb.ForeColor = SystemColors.WindowText
    End Sub
#End Region

#Region "c. TbAllB0-TbAllB9"
    ''' <summary>
    ''' A change in any TbAllB box is passed on whole to SetVerticalValue, which receives the
    ''' changed box itself.
    ''' </summary>
    Private Sub TbAllB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbAllB0.TextChanged, TbAllB1.TextChanged, TbAllB2.TextChanged, TbAllB3.TextChanged, TbAllB4.TextChanged, TbAllB5.TextChanged, TbAllB6.TextChanged, TbAllB7.TextChanged, TbAllB8.TextChanged, TbAllB9.TextChanged
        SetVerticalValue(CType(sender, TextBox))
    End Sub
#End Region
#Region "d. Tb0009-Tb9099"
    ''' <summary>
    ''' A change in any row box is passed on to SetHorizontalValue, which receives the changed box.
    ''' </summary>
    Private Sub Tb0009_9099_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tb0009.TextChanged, Tb1019.TextChanged, Tb2029.TextChanged, Tb3039.TextChanged, Tb4049.TextChanged, Tb5059.TextChanged, Tb6069.TextChanged, Tb7079.TextChanged, Tb8089.TextChanged, Tb9099.TextChanged
        SetHorizontalValue(CType(sender, TextBox))
    End Sub
#End Region


#Region "e. TbAllC0-TbAllC9 [TextChanged - 10"
    ''' <summary>
    ''' Fills a full grid row from a TbAllC box. Each of the ten cells becomes the Prp_DigitMatrix
    ''' entry for that row and column plus the typed amount, and CalTotalTickets then recounts.
    ''' </summary>
    Private Sub TbAllC_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbAllC0.TextChanged, TbAllC1.TextChanged, TbAllC2.TextChanged, TbAllC3.TextChanged, TbAllC4.TextChanged, TbAllC5.TextChanged, TbAllC6.TextChanged, TbAllC7.TextChanged, TbAllC8.TextChanged, TbAllC9.TextChanged
        Dim tb As TextBox = CType(sender, TextBox)
        ' This handler reads the Tag as a row index, so TbAllC3 writes into Tb30 to Tb39. The
        ' navigation handlers read the same Tag as a column.
        Dim row As Integer = tb.Tag
        Dim pos As Integer = row * 10
        For i As Integer = 0 To 9
            Dim ctr() As Control = Me.Controls.Find("Tb" + Format(pos + i, "00"), True)
            If ctr IsNot Nothing Then
                If ctr.Length > 0 Then
                    Dim new_tb As TextBox = CType(ctr(0), TextBox)
                    ' Val returns 0 for empty or non-numeric text, so clearing the box resets the
                    ' row to the matrix values alone. For example, with a matrix entry of 5 and
                    ' the text "10", the cell receives 15.
                    new_tb.Text = (Prp_DigitMatrix(row, i) + Val(tb.Text)).ToString
                End If
            End If
        Next
        ' The recount runs once, after all ten cells have been written, rather than once for each
        ' cell.
        CalTotalTickets()
    End Sub
#End Region

#Region "f. TbAllB0-TbAllB9 / TbAllC0-TbAllC9 [Navigation]"
    ''' <summary>
    ''' Arrow-key navigation for the TbAllB band. Down goes to the TbAllC box in the same column, Up
    ''' goes back to the grid's bottom cell, and Left and Right wrap around within the band.
    ''' </summary>
    Private Sub TbAllB_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbAllB0.KeyDown, TbAllB1.KeyDown, TbAllB2.KeyDown, TbAllB3.KeyDown, TbAllB4.KeyDown, TbAllB5.KeyDown, TbAllB6.KeyDown, TbAllB7.KeyDown, TbAllB8.KeyDown, TbAllB9.KeyDown
        Dim tb As TextBox = CType(sender, TextBox)
        Dim col As Integer = CInt(tb.Tag)
        If e.KeyCode = Keys.Down Then
            Dim ctr() As Control = Me.Controls.Find("TbAllC" + col.ToString, True)
            If ctr IsNot Nothing Then
                If ctr.Length > 0 Then
                    Dim new_tb As TextBox = CType(ctr(0), TextBox)
                    new_tb.Select()
                    new_tb.SelectAll()
                    new_tb.BackColor = Color.Blue
                    new_tb.ForeColor = Color.White
                End If
            End If
            e.SuppressKeyPress = True
        End If
        If e.KeyCode = Keys.Up Then
            ' Up returns to the bottom grid row. For example, col 4 gives Tb94, which closes the
            ' vertical loop that started from Tb9x.
            Dim ctr() As Control = Me.Controls.Find("Tb" + Format(90 + col, "00"), True)
            If ctr IsNot Nothing Then
                If ctr.Length > 0 Then
                    Dim new_tb As TextBox = CType(ctr(0), TextBox)
                    new_tb.Select()
                    new_tb.SelectAll()
                    new_tb.BackColor = Color.Blue
                    new_tb.ForeColor = Color.White
                End If
            End If
            e.SuppressKeyPress = True
        End If
        If e.KeyCode = Keys.Right Then
            ' Right from column 9 wraps to column 0, and Left from column 0 wraps to column 9.
            ' Focus never leaves the band sideways.
            Dim nextCol As Integer = If(col < 9, col + 1, 0)
            Dim ctr() As Control = Me.Controls.Find("TbAllB" + nextCol.ToString, True)
            If ctr IsNot Nothing Then
                If ctr.Length > 0 Then
                    Dim new_tb As TextBox = CType(ctr(0), TextBox)
                    new_tb.Select()
                    new_tb.SelectAll()
                    new_tb.BackColor = Color.Blue
                    new_tb.ForeColor = Color.White
                End If
            End If
            e.SuppressKeyPress = True
        End If
        If e.KeyCode = Keys.Left Then
            Dim prevCol As Integer = If(col > 0, col - 1, 9)
            Dim ctr() As Control = Me.Controls.Find("TbAllB" + prevCol.ToString, True)
            If ctr IsNot Nothing Then
                If ctr.Length > 0 Then
                    Dim new_tb As TextBox = CType(ctr(0), TextBox)
                    new_tb.Select()
                    new_tb.SelectAll()
                    new_tb.BackColor = Color.Blue
                    new_tb.ForeColor = Color.White
                End If
            End If
            e.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' Focus highlight for a TbAllB box, with all its text selected so that typing replaces it.
    ''' </summary>
    Private Sub TbAllB_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbAllB0.Enter, TbAllB1.Enter, TbAllB2.Enter, TbAllB3.Enter, TbAllB4.Enter, TbAllB5.Enter, TbAllB6.Enter, TbAllB7.Enter, TbAllB8.Enter, TbAllB9.Enter
        Dim tb As TextBox = CType(sender, TextBox)
        tb.BackColor = Color.Blue
        tb.ForeColor = Color.White
        tb.SelectAll()
    End Sub

    ''' <summary>
    ''' TbAllB boxes rest in LightGray, as the row boxes do.
    ''' </summary>
    Private Sub TbAllB_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbAllB0.Leave, TbAllB1.Leave, TbAllB2.Leave, TbAllB3.Leave, TbAllB4.Leave, TbAllB5.Leave, TbAllB6.Leave, TbAllB7.Leave, TbAllB8.Leave, TbAllB9.Leave
        Dim tb As TextBox = CType(sender, TextBox)
        tb.BackColor = Color.LightGray
        tb.ForeColor = SystemColors.WindowText
    End Sub

    ''' <summary>
    ''' Arrow-key navigation for the TbAllC band. Down enters the top grid row, Up goes back to
    ''' TbAllB, and Left and Right wrap within the band. Together with the grid handlers, this makes
    ''' each column a closed vertical loop.
    ''' </summary>
    Private Sub TbAllC_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbAllC0.KeyDown, TbAllC1.KeyDown, TbAllC2.KeyDown, TbAllC3.KeyDown, TbAllC4.KeyDown, TbAllC5.KeyDown, TbAllC6.KeyDown, TbAllC7.KeyDown, TbAllC8.KeyDown, TbAllC9.KeyDown
        Dim tb As TextBox = CType(sender, TextBox)
        Dim col As Integer = CInt(tb.Tag)
        If e.KeyCode = Keys.Down Then
            ' The col value from 0 to 9 is already the top row's index, so TbAllC2 leads to Tb02.
            Dim ctr() As Control = Me.Controls.Find("Tb" + Format(col, "00"), True)
            If ctr IsNot Nothing Then
                If ctr.Length > 0 Then
                    Dim new_tb As TextBox = CType(ctr(0), TextBox)
                    new_tb.Select()
                    new_tb.SelectAll()
                    new_tb.BackColor = Color.Blue
                    new_tb.ForeColor = Color.White
                End If
            End If
            e.SuppressKeyPress = True
        End If
        If e.KeyCode = Keys.Up Then
            ' Up goes to the TbAllB box in the same column, the reverse of TbAllB's Down.
            Dim ctr() As Control = Me.Controls.Find("TbAllB" + col.ToString, True)
            If ctr IsNot Nothing Then
                If ctr.Length > 0 Then
                    Dim new_tb As TextBox = CType(ctr(0), TextBox)
                    new_tb.Select()
                    new_tb.SelectAll()
                    new_tb.BackColor = Color.Blue
                    new_tb.ForeColor = Color.White
                End If
            End If
            e.SuppressKeyPress = True
        End If
        If e.KeyCode = Keys.Right Then
            Dim nextCol As Integer = If(col < 9, col + 1, 0)
            Dim ctr() As Control = Me.Controls.Find("TbAllC" + nextCol.ToString, True)
            If ctr IsNot Nothing Then
                If ctr.Length > 0 Then
                    Dim new_tb As TextBox = CType(ctr(0), TextBox)
                    new_tb.Select()
                    new_tb.SelectAll()
                    new_tb.BackColor = Color.Blue
                    new_tb.ForeColor = Color.White
                End If
            End If
            e.SuppressKeyPress = True
        End If
        If e.KeyCode = Keys.Left Then
            Dim prevCol As Integer = If(col > 0, col - 1, 9)
            Dim ctr() As Control = Me.Controls.Find("TbAllC" + prevCol.ToString, True)
            If ctr IsNot Nothing Then
                If ctr.Length > 0 Then
                    Dim new_tb As TextBox = CType(ctr(0), TextBox)
                    new_tb.Select()
                    new_tb.SelectAll()
                    new_tb.BackColor = Color.Blue
                    new_tb.ForeColor = Color.White
                End If
            End If
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub TbAllC_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbAllC0.Enter, TbAllC1.Enter, TbAllC2.Enter, TbAllC3.Enter, TbAllC4.Enter, TbAllC5.Enter, TbAllC6.Enter, TbAllC7.Enter, TbAllC8.Enter, TbAllC9.Enter
        Dim tb As TextBox = CType(sender, TextBox)
        tb.BackColor = Color.Blue
        tb.ForeColor = Color.White
        tb.SelectAll()
    End Sub

    Private Sub TbAllC_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbAllC0.Leave, TbAllC1.Leave, TbAllC2.Leave, TbAllC3.Leave, TbAllC4.Leave, TbAllC5.Leave, TbAllC6.Leave, TbAllC7.Leave, TbAllC8.Leave, TbAllC9.Leave
        Dim tb As TextBox = CType(sender, TextBox)
        tb.BackColor = Color.LightGray
        tb.ForeColor = SystemColors.WindowText
    End Sub
#End Region

#End Region

#Region "[8. Button Events]"
    ''' <summary>
    ''' Each click flips the label between the contact phone number and the current balance. The
    ''' flag decides whether UpdateBalanceInformation may overwrite the label later.
    ''' </summary>
    Private Sub LbPhone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LbPhone.Click
        Dim lb As Label = CType(sender, Label)
        ' Any text other than the phone number counts as showing the balance, so the first click
        ' shows the balance whenever the label starts out holding the phone number.
        If lb.Text = ContactPhone_Ralnotro Then
            ' The "0.00" format always shows two decimals. For example, 1234.5 is shown as
            ' 1234.50.
            lb.Text = Format(Balance, "0.00")
            Prp_UpdateBalanceInfo = True
        Else
            lb.Text = ContactPhone_Ralnotro
            Prp_UpdateBalanceInfo = False
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the balance label only while it is in balance mode. This way, an update arriving
    ''' while the phone number is shown does not replace it.
    ''' </summary>
    Public Sub UpdateBalanceInformation()
        If Prp_UpdateBalanceInfo Then
            LbPhone.Text = Format(Balance, "0.00")
        End If
    End Sub

    ''' <summary>
    ''' Copies the game message and the win amount into the result labels, with "RS. " placed in
    ''' front of the amount.
    ''' </summary>
    Private Sub GetWinAmount()
        Lbresulttm.Text = GameMessage
        LbWinRs.Text = "RS. " + WinAmount_Ralnotro.ToString
    End Sub

    ''' <summary>
    ''' Builds the list of choices for advance draws. It has five fixed entries and then either
    ''' every draw slot left today or only the next draw. On success it sets a flag so that
    ''' BtnUpcoming builds the list only once.
    ''' </summary>
    Private Sub CollectAdvanceDrawTime()
        ' If the next draw time has already passed, the method returns before the flag is set, so
        ' the next Upcoming click tries again.
        If Prp_NextDrawTime < Now Then
            Return
        End If
        CbDrawTime.Items.Clear()
        CbDrawTime.Items.Add("NEXT 5")
        CbDrawTime.Items.Add("NEXT 10")
        CbDrawTime.Items.Add("NEXT 20")
        CbDrawTime.Items.Add("NEXT 30")
        CbDrawTime.Items.Add("ALL Draw")
        ' A value of 0 lists every remaining 5-minute slot. Any other value lists only the next
        ' draw.
        If NO_ADVANCE_INDIVIDUAL_TIME_Ralnotro = 0 Then
            Dim tm As Date = Prp_NextDrawTime
            ' The end is 11:59 PM today, built by converting text to a Date. For example, a next
            ' draw at 11:45 PM yields 11:45, 11:50 and 11:55 PM, and the loop stops at 12:00 AM.
            Dim endtm As Date = Format(Now, "dd-MMM-yy") + " 11:59:00 PM"
            Do While tm <= endtm
                CbDrawTime.Items.Add(Format(tm, "hh:mm tt"))
                tm = tm.AddMinutes(5.0)
            Loop
        Else
            CbDrawTime.Items.Add(Format(Prp_NextDrawTime, "hh:mm tt"))
        End If
        ' Index 0 is "NEXT 5", so a freshly built list starts on that choice.
        CbDrawTime.SelectedIndex = 0
        CbDrawTime.Enabled = True
        Prp_CollectedAdvanceDrawTime = True
    End Sub

    ''' <summary>
    ''' Turns the combo text into the advance-draw count. NEXT n sets n, "ALL Draw" sets -1, and any
    ''' specific time or other text sets 1, meaning a single draw. It runs on both typed and
    ''' committed changes.
    ''' </summary>
    Private Sub CbDrawTime_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbDrawTime.TextChanged, CbDrawTime.SelectionChangeCommitted
        Dim x As String = CbDrawTime.Text
        Select Case x
            Case "NEXT 5"
                Prp_AdvanceDraw = 5
            Case "NEXT 10"
                Prp_AdvanceDraw = 10
            Case "NEXT 20"
                Prp_AdvanceDraw = 20
            Case "NEXT 30"
                Prp_AdvanceDraw = 30
            Case "ALL Draw"
                Prp_AdvanceDraw = -1
            Case Else
                ' A specific time taken from the list falls through to this case as well.
                Prp_AdvanceDraw = 1
        End Select
    End Sub

    ''' <summary>
    ''' The combo hides itself after a change only while its list is closed. Scrolling through the
    ''' open list with the keyboard therefore does not make it vanish mid-choice.
    ''' </summary>
    Private Sub CbDrawTime_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbDrawTime.SelectedIndexChanged
        If CbDrawTime.DroppedDown = False Then
            CbDrawTime.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Closing the list hides the combo, whether or not a choice was made.
    ''' </summary>
    Private Sub CbDrawTime_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbDrawTime.DropDownClosed
        CbDrawTime.Visible = False
    End Sub

    ''' <summary>
    ''' Leaving the combo also hides it, so it only shows while Upcoming has it open.
    ''' </summary>
    Private Sub CbDrawTime_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbDrawTime.Leave
        CbDrawTime.Visible = False
    End Sub

    ''' <summary>
    ''' F5 also reaches this handler through PerformClick in the form's KeyDown.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearDigitsValues()
    End Sub

    ''' <summary>
    ''' Random pick. TbLP gives how many distinct numbers to fill, and each picked cell gets
    ''' MRP_Ralnotro.
    ''' </summary>
    Private Sub BtnLP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLP.Click
        ' Ten spare slots remain unused when the limit of 99 is applied, but the cap matters for
        ' the retry loop below, as explained there.
        Dim rd As New Random()
        ' Val turns empty text into 0. Such a count passes the check below, so the grid is cleared
        ' and no cells are filled.
        Dim no As Integer = CInt(Val(TbLP.Text))
        Dim LpVal As Integer
        Dim nolist As New List(Of Integer)
        ' The first index is drawn before validation. If the count is rejected, it is simply
        ' discarded.
        LpVal = rd.Next(0, 100)

        ' Counts above 99 are refused. With 100 or more, the last iteration would need yet another
        ' unused index out of 100, and the Do While loop below could never end.
        If no > 99 Then
            MsgBox("Please enter number between 1 to 99", MsgBoxStyle.Exclamation)
            Return
        End If

        ' The grid is cleared first so that only the newly picked cells carry MRP_Ralnotro.
        ClearDigitsValues()

        ' Every drawn index is recorded in nolist, so no cell is picked twice.
        nolist.Add(LpVal)

        Dim ctr() As Control
        Dim tb As TextBox

        ' Each pass fills the current index and then draws a fresh one not yet in nolist. The
        ' final draw of the last pass is recorded but never filled.
        For i As Integer = 0 To no - 1
            ctr = Me.Controls.Find("Tb" + Format(LpVal, "00"), True)
            If ctr.Length > 0 Then
                tb = CType(ctr(0), TextBox)
                tb.Text = CStr(MRP_Ralnotro)
            End If
            LpVal = rd.Next(0, 100)
            ' The loop keeps redrawing while the candidate is already in use. It always ends
            ' because at most 99 of the 100 indices are taken when a draw happens.
            Do While nolist.IndexOf(LpVal) <> -1
                LpVal = rd.Next(0, 100)
            Loop
            nolist.Add(LpVal)
        Next

        ' CalTotalTickets runs once, after all the picked cells are set.
        CalTotalTickets()
    End Sub
#End Region

#Region "[9. Form Events]"
    ''' <summary>
    ''' Keyboard shortcuts that route to button clicks or focus changes. With focus in a child
    ''' control, WinForms raises this form-level event only when KeyPreview is enabled.
    ''' </summary>
    Private Sub FrmGame_Ralnotro_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F6
                BtnPrint.PerformClick()
            Case Keys.F5
                BtnClear.PerformClick()
            Case Keys.F9
                BtnCancelReceipt.PerformClick()
            Case Keys.F8
                TbBarcode.Focus()
                TbBarcode.SelectAll()
            ' The L key triggers a random pick with the current count in TbLP.
            Case Keys.L
                BtnLP.PerformClick()
            Case Keys.F7
        End Select
    End Sub
#End Region

#Region "[Accept only numbers in digits textboxes]"
    ''' <summary>
    ''' Lets only digits and control characters such as Backspace through to the row boxes. Every
    ''' other typed character is marked handled and dropped.
    ''' </summary>
    Private Sub Tb0009_9099_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Tb0009.KeyPress, Tb1019.KeyPress, Tb2029.KeyPress, Tb3039.KeyPress, Tb4049.KeyPress, Tb5059.KeyPress, Tb6069.KeyPress, Tb7079.KeyPress, Tb8089.KeyPress, Tb9099.KeyPress
        If Not (Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' The same digit-only filter keeps TbLP numeric, so Val in BtnLP_Click reads a whole count
    ''' from it.
    ''' </summary>
    Private Sub TbLP_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbLP.KeyPress
        If Not (Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub
#End Region

#Region "Receipt Buttons [Last Receipt, Cancel Receipt]"

    ''' <summary>
    ''' Reprints the barcode of the most recent sale as a single bold line sent to FrmPrint.
    ''' </summary>
    Private Sub BtnLastReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLastReceipt.Click
        ' Or evaluates both operands, but neither one throws when SaleBarcode is Nothing.
        If (SaleBarcode = "") Or (SaleBarcode Is Nothing) Then
            MsgBox("No recent receipt found.", MsgBoxStyle.Exclamation)
        Else
            Dim arr(0) As String
            arr(0) = "Barcode : " + SaleBarcode
            ' The receipt is set up on FrmPrint first, and then its print handler is called
            ' directly with no sender or arguments. The order matters, because printing uses what
            ' Intializaton set.
            FrmPrint.Intializaton(arr, 8, FontStyle.Bold)
            FrmPrint.BtnPrint_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Cancels a sold receipt identified by the barcode typed into TbBarcode. F9 also reaches this
    ''' handler.
    ''' </summary>
    Private Sub BtnCancelReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelReceipt.Click
        ' Trimming means a barcode made only of spaces counts as empty and is rejected.
        Dim BarCode As String = TbBarcode.Text.Trim
        If BarCode = "" Then
            MsgBox("Please enter barcode", MsgBoxStyle.Exclamation)
        Else
            ' The game name is passed along with the barcode to PrintCancelReceipt.
            PrintCancelReceipt(BarCode, "Ralnotro")
        End If
    End Sub
#End Region

#Region "Buttons History, Change Password, Current and Upcoming Draw"
    ''' <summary>
    ''' Switches back to the current draw only. It resets the advance count to 1 and hides and
    ''' disables the draw-time combo.
    ''' </summary>
    Private Sub BtnCurrent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCurrent.Click
        Prp_AdvanceDraw = 1
        CbDrawTime.Visible = False
        CbDrawTime.Enabled = False
    End Sub

    ''' <summary>
    ''' Opens the advance-draw list, building it on first use only. The flag set by
    ''' CollectAdvanceDrawTime prevents the list being rebuilt on later clicks.
    ''' </summary>
    Private Sub BtnUpcoming_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpcoming.Click
        If Prp_CollectedAdvanceDrawTime = False Then
            CollectAdvanceDrawTime()
        End If
        ' The combo is made visible before it is dropped down, so the list appears under it at
        ' once. Its DropDownClosed and Leave handlers hide it again.
        CbDrawTime.Visible = True
        CbDrawTime.DroppedDown = True
    End Sub

    Private Sub BtnChangePassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnChangePassword.Click
    End Sub
    ''' <summary>
    ''' Shows the purchase details modally, so this form waits until that dialog closes.
    ''' </summary>
    Private Sub BtnPurchaseDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPurchaseDetails.Click
        FrmBetDetail.ShowDialog()
    End Sub

    ''' <summary>
    ''' Both stone buttons only display an information message.
    ''' </summary>
    Private Sub BtnStone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStone.Click
        MsgBox("MINOR Stones Product Codes", MsgBoxStyle.Information)
    End Sub

    Private Sub BtnHeeraStones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHeeraStones.Click
        MsgBox("MINOR Stones Product codes", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' Game switches: this form is disabled and hidden while the chosen game is in front.
    ''' </summary>
    Private Sub BtnStart_Ralnotro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnStart_Ralnotro.Click
        ' Re-shows and re-enables this form when its own game button is pressed.
        Me.Enabled = True
        Me.Show()
        Me.Focus()
    End Sub

    ''' <summary>
    ''' Each game switch uses the same order: disable this form, show and focus the target form's
    ''' default instance, enable it, and then hide this form. This form stays loaded, ready for
    ''' BtnStart_Ralnotro to bring it back.
    ''' </summary>
    Private Sub BtnStart_2Digit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnStart_2Digit.Click
        Me.Enabled = False
        FrmGame_2Digit.Show()
        FrmGame_2Digit.Focus()
        FrmGame_2Digit.Enabled = True
        Me.Hide()
    End Sub

    Private Sub BtnStart_120Cards_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnStart_120Cards.Click
        Me.Enabled = False
        FrmGame_120Cards.Show()
        FrmGame_120Cards.Focus()
        FrmGame_120Cards.Enabled = True
        Me.Hide()
    End Sub

    Private Sub BtnStart_120Digit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnStart_120Digits.Click
        Me.Enabled = False
        FrmGame_120Digits.Show()
        FrmGame_120Digits.Focus()
        FrmGame_120Digits.Enabled = True
        Me.Hide()
    End Sub

    Private Sub BtnStart_Pick3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnStart_Pick3.Click
        Me.Enabled = False
        FrmGame_Pick3.Show()
        FrmGame_Pick3.Focus()
        FrmGame_Pick3.Enabled = True
        Me.Hide()
    End Sub

    Private Sub BtnStart_Dice_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnStart_Dice.Click
        Me.Enabled = False
        FrmGame_Dice.Show()
        FrmGame_Dice.Focus()
        FrmGame_Dice.Enabled = True
        Me.Hide()
    End Sub

    Private Sub BtnStart_DJL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnStart_DJL.Click
        Me.Enabled = False
        FrmGame_DJL.Show()
        FrmGame_DJL.Focus()
        FrmGame_DJL.Enabled = True
        Me.Hide()
    End Sub

    ''' <summary>
    ''' With DEBUG defined at the top of the file, this Debug.Print call is compiled in and writes
    ''' to the debug output.
    ''' </summary>
    Private Sub BtnDebug_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDebug.Click
        Debug.Print("Debug clicked")
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub

#End Region

#Region "[Accept only numbers in all-row and all-column textboxes]"
    ''' <summary>
    ''' The same digit-only filter as the row boxes, applied to the TbAllB and TbAllC bands whose
    ''' text feeds SetVerticalValue and the row fill.
    ''' </summary>
    Private Sub TbAllB_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbAllB0.KeyPress, TbAllB1.KeyPress, TbAllB2.KeyPress, TbAllB3.KeyPress, TbAllB4.KeyPress, TbAllB5.KeyPress, TbAllB6.KeyPress, TbAllB7.KeyPress, TbAllB8.KeyPress, TbAllB9.KeyPress
        If Not (Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TbAllC_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TbAllC0.KeyPress, TbAllC1.KeyPress, TbAllC2.KeyPress, TbAllC3.KeyPress, TbAllC4.KeyPress, TbAllC5.KeyPress, TbAllC6.KeyPress, TbAllC7.KeyPress, TbAllC8.KeyPress, TbAllC9.KeyPress
        If Not (Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub
#End Region

End Class
