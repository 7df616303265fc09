' Shows the draw results of one of five games (2Digit, 120Cards, 120Digit, Pick3, Dice) for a
' chosen date, each in its own grid. On load it selects the combo item and grid that match
' whichever game form is visible. Clicking Go runs ResultDetail, which branches on the combo index
' to the matching API class, fetches results for the picker's date and fills that game's grid.
' Each successful fetch or load match leaves exactly one of the five grids visible.
#Region " Imports "

Imports Ralnotro.ClsAPI

#End Region

Public Class FrmResult

#Region " Declarations "

    Private Response(0) As StructGameList

#End Region

#Region " Subs "

    ''' <summary>
    ''' The checks run in a fixed order, so if several game forms are visible the last match (Dice)
    ''' sets the combo and grid. Every game except 2Digit is checked only when its loaded flag is
    ''' set, so those forms are read only after that game has been loaded.
    ''' </summary>
    Private Sub FrmResult_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.Text = ModGlobal_120Cards.Title_120Cards

        ' The window is kept on top only when DEBUG_MODE is 0.
        If (ModGlobal.DEBUG_MODE = 0) Then
            Me.TopMost = True
        End If

        If (FrmGame_2Digit.Visible = True) Then
            ' The combo item order must match the SelectedIndex branches in ResultDetail (0 to 4).
            CbGame.Text = CbGame.Items(0)

            DgvResult_2Digit.Visible = True
            DgvResult_120Cards.Visible = False
            DgvResult_120Digits.Visible = False
            DgvResult_Pick3.Visible = False
            DgvResult_Dice.Visible = False
        End If

        If (ModGlobal.GAME_120_CARDS_LOADED = True) Then
            If (FrmGame_120Cards.Visible = True) Then
                CbGame.Text = CbGame.Items(1)

                DgvResult_2Digit.Visible = False
                DgvResult_120Digits.Visible = False
                DgvResult_Pick3.Visible = False
                DgvResult_Dice.Visible = False
                DgvResult_120Cards.Visible = True
            End If
        End If

        If (ModGlobal.GAME_120_DIGITS_LOADED = True) Then
            If (FrmGame_120Digits.Visible = True) Then
                CbGame.Text = CbGame.Items(2)

                DgvResult_2Digit.Visible = False
                DgvResult_120Cards.Visible = False
                DgvResult_Pick3.Visible = False
                DgvResult_Dice.Visible = False
                DgvResult_120Digits.Visible = True
            End If
        End If

        If (ModGlobal.GAME_PICK3_LOADED = True) Then
            If (FrmGame_Pick3.Visible = True) Then
                CbGame.Text = CbGame.Items(3)

                DgvResult_2Digit.Visible = False
                DgvResult_120Cards.Visible = False
                DgvResult_120Digits.Visible = False
                DgvResult_Dice.Visible = False
                DgvResult_Pick3.Visible = True
            End If
        End If

        If (ModGlobal.GAME_DICE_LOADED = True) Then
            If (FrmGame_Dice.Visible = True) Then
                CbGame.Text = CbGame.Items(4)

                DgvResult_2Digit.Visible = False
                DgvResult_120Cards.Visible = False
                DgvResult_120Digits.Visible = False
                DgvResult_Pick3.Visible = False
                DgvResult_Dice.Visible = True
            End If
        End If
    End Sub

    Private Sub BtnClose_Click(sender As System.Object, e As System.EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each branch follows the same steps: it clears the status label and grid, fetches results
    ''' into resp, and then shows and fills its grid. On a failed fetch, the error from GetLastError
    ''' goes to both a message box and LbGoResponse, and the grid stays empty. A SelectedIndex
    ''' outside 0 to 4, including -1, matches no branch, so nothing happens.
    ''' </summary>
    Private Sub ResultDetail()
        If (CbGame.SelectedIndex = 0) Then  '2Digit
            Dim CApi As New ClsAPI_2Digit

            Dim resp(0) As ClsAPI.StructResult

            LbGoResponse.Text = ""
            DgvResult_2Digit.Rows.Clear()

            If Not IsDate(DtpDate.Value) Then
                MsgBox("Invalid Date!", MsgBoxStyle.Exclamation, Nothing)
            Else
                ' The date is passed as the picker's display text, so its format follows the
                ' picker's Format setting. The loops below walk whatever bounds resp has once this
                ' call returns.
                If Not CApi.Result(DtpDate.Text, resp) Then
                    MsgBox("Result Response Failed! " & CApi.GetLastError, MsgBoxStyle.Exclamation, Nothing)
                    LbGoResponse.Text = CApi.GetLastError
                    Exit Sub
                End If

                DgvResult_2Digit.Visible = True
                DgvResult_Pick3.Visible = False
                DgvResult_120Cards.Visible = False
                DgvResult_120Digits.Visible = False
                DgvResult_Dice.Visible = False

                ' This inserts UBound+1 rows starting at index LBound, which is 0. For resp bounds
                ' 0 to 9 it adds 10 rows, so row i lines up with resp(i) because the grid was just
                ' cleared.
                DgvResult_2Digit.Rows.Insert(LBound(resp), UBound(resp) + 1)

                For i As Integer = LBound(resp) To UBound(resp)
                    DgvResult_2Digit.Item(0, i).Value = resp(i).TimeStamp
                    ' ResultVal passes through text and CInt before being padded to two digits, so
                    ' 7 shows as "07". A value that is not numeric makes CInt throw.
                    DgvResult_2Digit.Item(1, i).Value = CInt(resp(i).ResultVal.ToString()).ToString("D2")
                    DgvResult_2Digit.Item(2, i).Value = resp(i).Bonus.ToString()
                    DgvResult_2Digit.Item(3, i).Value = resp(i).double_result
                Next
            End If
        ElseIf (CbGame.SelectedIndex = 1) Then  '120Cards
            Dim CApi As New ClsAPI_120Cards
            Dim imgCell As New DataGridViewImageCell

            Dim resp(0) As ClsAPI_120Cards.StructResult

            LbGoResponse.Text = ""
            DgvResult_120Cards.Rows.Clear()

            If Not IsDate(DtpDate.Value) Then
                MsgBox("Invalid Date!", MsgBoxStyle.Exclamation, Nothing)
            Else
                If Not CApi.Result(DtpDate.Text, resp) Then
                    MsgBox("Result Response Failed! " & CApi.GetLastError, MsgBoxStyle.Exclamation, Nothing)
                    LbGoResponse.Text = CApi.GetLastError
                    Exit Sub
                End If

                DgvResult_2Digit.Visible = False
                DgvResult_120Digits.Visible = False
                DgvResult_Pick3.Visible = False
                DgvResult_Dice.Visible = False
                DgvResult_120Cards.Visible = True

                DgvResult_120Cards.Rows.Insert(LBound(resp), UBound(resp) + 1)

                For i As Integer = LBound(resp) To UBound(resp)
                    DgvResult_120Cards.Item(0, i).Value = resp(i).TimeStamp
                    ' The image is looked up in ImgLst1 by the proper-cased card name plus ".png".
                    ' The ImageList string indexer returns Nothing for a missing key, which leaves
                    ' the cell without an image.
                    DgvResult_120Cards.Item(1, i).Value = ImgLst1.Images(StrConv(resp(i).ResultCard, VbStrConv.ProperCase) & ".png")
                    DgvResult_120Cards.Item(2, i).Value = CInt(resp(i).ResultVal.ToString()).ToString("D2")
                    DgvResult_120Cards.Item(3, i).Value = resp(i).Bonus.ToString()
                Next
            End If
        ElseIf (CbGame.SelectedIndex = 2) Then  '120Digit
            Dim CApi As New ClsAPI_120Digit
            Dim imgCell As New DataGridViewImageCell

            Dim resp(0) As ClsAPI_120Digit.StructResult

            LbGoResponse.Text = ""
            DgvResult_120Digits.Rows.Clear()

            If Not IsDate(DtpDate.Value) Then
                MsgBox("Invalid Date!", MsgBoxStyle.Exclamation, Nothing)
            Else
                If Not CApi.Result(DtpDate.Text, resp) Then
                    MsgBox("Result Response Failed! " & CApi.GetLastError, MsgBoxStyle.Exclamation, Nothing)
                    LbGoResponse.Text = CApi.GetLastError
                    Exit Sub
                End If

                DgvResult_2Digit.Visible = False
                DgvResult_120Cards.Visible = False
                DgvResult_Pick3.Visible = False
                DgvResult_Dice.Visible = False
                DgvResult_120Digits.Visible = True

                DgvResult_120Digits.Rows.Insert(LBound(resp), UBound(resp) + 1)

                For i As Integer = LBound(resp) To UBound(resp)
                    DgvResult_120Digits.Item(0, i).Value = resp(i).TimeStamp
                    ' The name is shown proper-cased, for example "RED" becomes "Red", in white
                    ' text on a background of that color.
                    DgvResult_120Digits.Item(1, i).Value = StrConv(resp(i).ResultColor, VbStrConv.ProperCase)
                    DgvResult_120Digits.Item(1, i).Style.ForeColor = Color.White
                    ' Color.FromName resolves the raw name to a known color. A name it does not
                    ' recognize yields a color whose ARGB value is zero.
                    DgvResult_120Digits.Item(1, i).Style.BackColor = Color.FromName(resp(i).ResultColor)
                    DgvResult_120Digits.Item(2, i).Value = CInt(resp(i).ResultVal.ToString()).ToString("D2")
                    DgvResult_120Digits.Item(3, i).Value = resp(i).Bonus.ToString()
                Next
            End If
        ElseIf (CbGame.SelectedIndex = 3) Then  'Pick3
            Dim CApi As New ClsAPI_Pick3
            Dim imgCell As New DataGridViewImageCell

            Dim resp(0) As ClsAPI_Pick3.StructResult

            LbGoResponse.Text = ""
            DgvResult_Pick3.Rows.Clear()

            If Not IsDate(DtpDate.Value) Then
                MsgBox("Invalid Date!", MsgBoxStyle.Exclamation, Nothing)
            Else
                If Not CApi.Result(DtpDate.Text, resp) Then
                    MsgBox("Result Response Failed! " & CApi.GetLastError, MsgBoxStyle.Exclamation, Nothing)
                    LbGoResponse.Text = CApi.GetLastError
                    Exit Sub
                End If

                DgvResult_2Digit.Visible = False
                DgvResult_120Cards.Visible = False
                DgvResult_120Digits.Visible = False
                DgvResult_Dice.Visible = False
                DgvResult_Pick3.Visible = True

                DgvResult_Pick3.Rows.Insert(LBound(resp), UBound(resp) + 1)

                For i As Integer = LBound(resp) To UBound(resp)
                    DgvResult_Pick3.Item(0, i).Value = resp(i).TimeStamp
                    ' Pick3 results are padded to three digits, so 5 shows as "005".
                    DgvResult_Pick3.Item(1, i).Value = CInt(resp(i).ResultVal.ToString()).ToString("D3")
                    DgvResult_Pick3.Item(2, i).Value = resp(i).Bonus.ToString()
                Next
            End If
        ElseIf (CbGame.SelectedIndex = 4) Then  'Dice
            Dim CApi As New ClsAPI_Dice
            Dim imgCell As New DataGridViewImageCell

            ' Dice uses the same ClsAPI.StructResult type as 2Digit, not a Dice-specific
            ' structure.
            Dim resp(0) As ClsAPI.StructResult

            LbGoResponse.Text = ""
            DgvResult_Dice.Rows.Clear()

            If Not IsDate(DtpDate.Value) Then
                MsgBox("Invalid Date!", MsgBoxStyle.Exclamation, Nothing)
            Else
                If Not CApi.Result(DtpDate.Text, resp) Then
                    MsgBox("Result Response Failed! " & CApi.GetLastError, MsgBoxStyle.Exclamation, Nothing)
                    LbGoResponse.Text = CApi.GetLastError
                    Exit Sub
                End If

                DgvResult_2Digit.Visible = False
                DgvResult_120Cards.Visible = False
                DgvResult_120Digits.Visible = False
                DgvResult_Pick3.Visible = False
                DgvResult_Dice.Visible = True

                DgvResult_Dice.Rows.Insert(LBound(resp), UBound(resp) + 1)

                Dim count As Integer
                ' There are six slots (indices 0 to 5), one per possible die value in a row. The
                ' ReDim on each row resets every slot to Nothing, so a row with fewer values
                ' leaves its trailing slots empty.
                Dim arr_image(5) As Image
                Dim arr_string() As String = {"C", "M", "V", "E", "J", "P"}
                ' Die value n maps to arr_img(n - 1), so 1 is CHIRI and 6 is PANNA. For example,
                ' ResultVal "2,5,1" fills slots 0 to 2 with the MUKUT, JHANDI and CHIRI images.
                Dim arr_img() As Image = {My.Resources.CHIRI_min_16x16, My.Resources.MUKUT_min_16x16, My.Resources.VOTAY_min_16x16, My.Resources.ETTA_min_16x16, My.Resources.JHANDI_min_16x16, My.Resources.PANNA_min_16x16}
                For i As Integer = LBound(resp) To UBound(resp)
                    count = 0
                    ReDim arr_image(5)
                    DgvResult_Dice.Item(0, i).Value = resp(i).TimeStamp
                    Dim arr_ResultVal() As String = resp(i).ResultVal.ToString().Split(","c)
                    ' count tracks the next free slot in arr_image. More than six values, or a
                    ' value outside 1 to 6, raises an index-out-of-range error, and a value that
                    ' is not numeric makes CInt throw.
                    For ii As Integer = 0 To arr_ResultVal.Length - 1
                        Dim valImageIndex As Integer = CInt(arr_ResultVal(ii))
                        arr_image(count) = arr_img(valImageIndex - 1)
                        count += 1
                    Next

                    ' The row's slot array is combined by ModHelpers.MergeImages, and the single
                    ' image it returns becomes the cell value.
                    DgvResult_Dice.Item(1, i).Value = ModHelpers.MergeImages(arr_image, 16, Color.FromArgb(255, 192, 255, 255), 0, False)
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' The button is disabled while ResultDetail runs and re-enabled afterwards, including after
    ''' its early Exit Sub returns. An exception thrown out of ResultDetail skips the re-enable,
    ''' because there is no Try/Finally.
    ''' </summary>
    Private Sub BtnGo_Click(sender As System.Object, e As System.EventArgs) Handles BtnGo.Click
        BtnGo.Enabled = False

        ResultDetail()

        BtnGo.Enabled = True
    End Sub

#End Region

End Class
