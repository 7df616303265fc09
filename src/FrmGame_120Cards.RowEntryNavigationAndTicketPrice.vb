' Moves keyboard focus between twenty range boxes with the arrow keys, and recomputes a result
' whenever the ticket label changes. Each range box has a Tag of the form "suit,low,high", and its
' name repeats those values. The KeyUp handler builds the destination control's name from the Tag
' and the source name, and looks it up with Controls.Find across nested containers. It then
' selects the found box's text and paints the box orange. Spades and hearts form one side-by-side
' pair per row and diamonds and clubs another, rows step by six from 00-05 to 24-29, and up and
' down wrap between the spades/hearts block and the diamonds/clubs block.
Partial Public Class FrmGame_120Cards
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on key release for every range box; SetHorizontalValue is called for every key before
    ''' any arrow test, so non-arrow keys also reach it.
    ''' </summary>
    Private Sub Gold_Boxes_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbSpades0005.KeyUp, _
                                                                                                               TbHearts0005.KeyUp, _
                                                                                                               TbHearts0611.KeyUp, _
                                                                                                               TbSpades0611.KeyUp, _
                                                                                                               TbHearts1217.KeyUp, _
                                                                                                               TbSpades1217.KeyUp, _
                                                                                                               TbHearts2429.KeyUp, _
                                                                                                               TbSpades2429.KeyUp, _
                                                                                                               TbHearts1823.KeyUp, _
                                                                                                               TbSpades1823.KeyUp, _
                                                                                                               TbClubs2429.KeyUp, _
                                                                                                               TbDiamonds2429.KeyUp, _
                                                                                                               TbClubs1823.KeyUp, _
                                                                                                               TbDiamonds1823.KeyUp, _
                                                                                                               TbClubs1217.KeyUp, _
                                                                                                               TbDiamonds1217.KeyUp, _
                                                                                                               TbClubs0611.KeyUp, _
                                                                                                               TbDiamonds0611.KeyUp, _
                                                                                                               TbClubs0005.KeyUp, _
                                                                                                               TbDiamonds0005.KeyUp


        'nav left
        SetHorizontalValue(sender)


        If e.KeyCode = Keys.Left Then
            Dim Conts() As Control
            Dim arrTxt As String() = sender.tag.split(",")
            ' Hearts and clubs sit to the right of spades and diamonds on the same row, so left
            ' swaps the suit in the control name and keeps the range digits, e.g. TbHearts0611
            ' goes to TbSpades0611.
            If arrTxt(0) = "hearts" Or arrTxt(0) = "clubs" Then
                Dim groupNotation As String = Nothing
                If arrTxt(0) = "hearts" Then groupNotation = sender.name.replace("Hearts", "Spades")
                If arrTxt(0) = "clubs" Then groupNotation = sender.name.replace("Clubs", "Diamonds")
                Conts = Me.Controls.Find(groupNotation, True)
                ' The found box is selected with all its text, recoloured orange and focused; each
                ' branch below repeats these four steps.
                Dim cont As TextBox = CType(Conts(0), TextBox)
                cont.Select()
                cont.SelectAll()
                cont.BackColor = Color.Orange
                cont.Focus()
            End If

            ' From the left column, left goes to a box named by suit plus the high bound only,
            ' e.g. Tag "spades,0,5" gives TbSpades05; ProperCase turns "spades" into "Spades" to
            ' match the control name.
            If arrTxt(0) = "spades" Or arrTxt(0) = "diamonds" Then

                Dim groupNotation As String = "Tb" + StrConv(arrTxt(0), VbStrConv.ProperCase) + CInt(arrTxt(2).ToString()).ToString("D2")
                Conts = Me.Controls.Find(groupNotation, True)
                Dim cont As TextBox = CType(Conts(0), TextBox)
                cont.Select()
                cont.SelectAll()
                cont.BackColor = Color.Orange
                cont.Focus()

            End If
        End If


        If e.KeyCode = Keys.Right Then
            Dim Conts() As Control
            Dim arrTxt As String() = sender.tag.split(",")
            ' Mirror of the left case: spades goes to hearts and diamonds goes to clubs, keeping
            ' the same range digits.
            If arrTxt(0) = "spades" Or arrTxt(0) = "diamonds" Then
                Dim groupNotation As String = Nothing
                If arrTxt(0) = "spades" Then groupNotation = sender.name.replace("Spades", "Hearts")
                If arrTxt(0) = "diamonds" Then groupNotation = sender.name.replace("Diamonds", "Clubs")
                Conts = Me.Controls.Find(groupNotation, True)
                Dim cont As TextBox = CType(Conts(0), TextBox)
                cont.Select()
                cont.SelectAll()
                cont.BackColor = Color.Orange
                cont.Focus()
            End If

            ' From the right column, right goes to a box named by suit plus the low bound, e.g.
            ' Tag "hearts,6,11" gives TbHearts06.
            If arrTxt(0) = "hearts" Or arrTxt(0) = "clubs" Then

                Dim groupNotation As String = "Tb" + StrConv(arrTxt(0), VbStrConv.ProperCase) + CInt(arrTxt(1).ToString()).ToString("D2")
                Conts = Me.Controls.Find(groupNotation, True)
                Dim cont As TextBox = CType(Conts(0), TextBox)
                cont.Select()
                cont.SelectAll()
                cont.BackColor = Color.Orange
                cont.Focus()

            End If
        End If
        'nav down
        If e.KeyCode = Keys.Down Then

            Dim groupNotation As String = Nothing


            Dim arrTxt As String() = sender.tag.split(",")
            Dim SelectedArrTxt As Integer() = {24, 25, 26, 27, 28, 29}

            ' A high bound of 29 marks the last row of a block, where spades and hearts wrap to
            ' the top diamonds or clubs row by subtracting 24 from both bounds, e.g. 24,29 becomes
            ' 0005. Diamonds and clubs on that row match neither test, so the name stays unset and
            ' the handler stops below. Other rows add 6 to each bound, e.g. 0611 becomes 1217.
            If Val(arrTxt(2)) = 29 Then
                If arrTxt(0) = "spades" Then groupNotation = "TbDiamonds" + Format(Val(arrTxt(1)) - 24, "00") + Format(Val(arrTxt(2)) - 24, "00")
                If arrTxt(0) = "hearts" Then groupNotation = "TbClubs" + Format(Val(arrTxt(1)) - 24, "00") + Format(Val(arrTxt(2)) - 24, "00")
            Else : groupNotation = "Tb" + StrConv(arrTxt(0), VbStrConv.ProperCase) + CInt((CDbl(arrTxt(1)) + 6).ToString()).ToString("D2") + CInt((CDbl(arrTxt(2)) + 6).ToString()).ToString("D2")
            End If


            ' Comparing a string to Nothing is also true for an empty string, so an unset name
            ' ends the handler without a lookup.
            If groupNotation = Nothing Then Exit Sub

            Dim Conts() As Control = Me.Controls.Find(groupNotation, True)
            ' Stops when the built name matches no control, so the cast below is reached only when
            ' the lookup found something.
            If Conts.Length = 0 Then Exit Sub

            Dim cont As TextBox = CType(Conts(0), TextBox)
            cont.Select()
            cont.SelectAll()
            cont.BackColor = Color.Orange
            cont.Focus()


        End If

        If e.KeyCode = Keys.Up Then


            Dim arrTxt As String() = sender.tag.split(",")
            Dim groupNotation As String = Nothing

            ' Reverse of the down case: a high bound of 5 marks the top row, where diamonds and
            ' clubs wrap to the bottom spades or hearts row by adding 24, e.g. 0005 becomes 2429,
            ' while spades and hearts stop. Other rows subtract 6 from each bound.
            If Val(arrTxt(2)) = 5 Then
                If arrTxt(0) = "diamonds" Then groupNotation = "TbSpades" + Format(Val(arrTxt(1)) + 24, "00") + Format(Val(arrTxt(2)) + 24, "00")
                If arrTxt(0) = "clubs" Then groupNotation = "TbHearts" + Format(Val(arrTxt(1)) + 24, "00") + Format(Val(arrTxt(2)) + 24, "00")
            Else : groupNotation = "Tb" + StrConv(arrTxt(0), VbStrConv.ProperCase) + CInt((CDbl(arrTxt(1)) - 6).ToString()).ToString("D2") + CInt((CDbl(arrTxt(2)) - 6).ToString()).ToString("D2")
            End If

            If groupNotation = Nothing Then Exit Sub


            Dim Conts() As Control = Me.Controls.Find(groupNotation, True)
            If Conts.Length = 0 Then Exit Sub

            Dim cont As TextBox = CType(Conts(0), TextBox)
            cont.Select()
            cont.SelectAll()
            cont.BackColor = Color.Orange
            cont.Focus()


        End If

    End Sub


    ''' <summary>
    ''' Keeps the result box equal to the Lb200 value times the ticket value times Prp_AdvanceDraw,
    ''' e.g. 20, 2 and 3 give 120; Val reads leading digits and returns 0 for text without them,
    ''' which makes the result 0.
    ''' </summary>
    Private Sub LbTicket_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LbTicket.TextChanged
        TbTsnResult.Text = (Val(Lb200.Text) * Val(LbTicket.Text) * Prp_AdvanceDraw).ToString
    End Sub


End Class
