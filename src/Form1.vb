''' <summary>
''' Runs a biting game on a 4-column by 7-row grid of buttons that stand for chocolate squares, with
''' the square at column 0, row 0 as the poison. The load handler copies the designer's buttons into
''' a (column, row) array and then calls newGame to reset the board. Each button's click handler
''' passes its fixed coordinates to biteSquare, which hides that square and every square at or
''' beyond it in both column and row. Biting the poison square ends the game and either closes the
''' form or starts a new game. The array is the only shared state, and newGame must not run until
''' every slot has been filled, because it reads each entry.
''' </summary>
Public Class Form1
    Private Const numColumns As Integer = 4
    Private Const numRows As Integer = 7
    ''' <summary>
    ''' The upper bounds are numColumns - 1 and numRows - 1, which gives 28 slots indexed (column,
    ''' row). The slots hold Nothing until Form1_Load assigns them.
    ''' </summary>
    Private squareBoxes(,) As Button = New Button(numColumns - 1, numRows - 1) {}
    ''' <summary>
    ''' All 28 assignments must finish before newGame runs, because newGame and biteSquare index
    ''' every slot.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Build a matrix of chocolate squares
        squareBoxes(0, 0) = Button1
        ' Buttons are numbered row by row, so ButtonN sits at column (N - 1) Mod 4 and row (N - 1)
        ' \ 4. For example, Button14 maps to column 1, row 3. The click handlers below rely on
        ' this same mapping.
        squareBoxes(0, 1) = Button5
        squareBoxes(0, 2) = Button9
        squareBoxes(0, 3) = Button13
        squareBoxes(0, 4) = Button17
        squareBoxes(0, 5) = Button21
        squareBoxes(0, 6) = Button25
        squareBoxes(1, 0) = Button2
        squareBoxes(1, 1) = Button6
        squareBoxes(1, 2) = Button10
        squareBoxes(1, 3) = Button14
        squareBoxes(1, 4) = Button18
        squareBoxes(1, 5) = Button22
        squareBoxes(1, 6) = Button26
        squareBoxes(2, 0) = Button3
        squareBoxes(2, 1) = Button7
        squareBoxes(2, 2) = Button11
        squareBoxes(2, 3) = Button15
        squareBoxes(2, 4) = Button19
        squareBoxes(2, 5) = Button23
        squareBoxes(2, 6) = Button27
        squareBoxes(3, 0) = Button4
        squareBoxes(3, 1) = Button8
        squareBoxes(3, 2) = Button12
        squareBoxes(3, 3) = Button16
        squareBoxes(3, 4) = Button20
        squareBoxes(3, 5) = Button24
        squareBoxes(3, 6) = Button28
        ' Clear the board to restart game
        newGame()
    End Sub

    ''' <summary>
    ''' Restores every square, including any hidden by earlier bites, and labels each one with its
    ''' coordinates. For example, column 2, row 5 reads "(2, 5)".
    ''' </summary>
    Private Sub newGame()
        For column As Integer = 0 To numColumns - 1
            For row As Integer = 0 To numRows - 1
                squareBoxes(column, row).Enabled = True
                squareBoxes(column, row).Visible = True
                squareBoxes(column, row).Text = "(" + column.ToString() + ", " + row.ToString() + ")"
            Next row
        Next column
        ' Replaces the coordinate label that the loop gave the corner square, so the poison square
        ' is marked.
        squareBoxes(0, 0).Text = "X"
        ' Puts the initial focus on the corner farthest from the poison square.
        Me.ActiveControl = squareBoxes(3, 6)
        squareBoxes(3, 6).Focus()
    End Sub

    ''' <summary>
    ''' Hides the rectangle from (biteColumn, biteRow) to (3, 6). For example, biteSquare(2, 4)
    ''' covers columns 2 to 3 and rows 4 to 6, which hides 6 squares. Squares that are already
    ''' hidden are simply set invisible again. A hidden button cannot be clicked, so new bites only
    ''' start from squares that are still showing.
    ''' </summary>
    Private Sub biteSquare(ByVal biteColumn As Integer, ByVal biteRow As Integer)
        ' Make invisible all squares at or beyond the bitten column and row.  That's
        ' what a bite does to a chocolate bar
        For column As Integer = biteColumn To numColumns - 1
            For row As Integer = biteRow To numRows - 1
                squareBoxes(column, row).Visible = False
            Next row
        Next column
        ' Only a bite at (0, 0) ends the game. That bite has already hidden the whole board,
        ' because its rectangle covers every column and row.
        If biteColumn = 0 And biteRow = 0 Then
            ' Answering No closes the form. Any other answer calls newGame, which makes the board
            ' visible again.
            If MessageBox.Show("The poison square has been eaten.  Play again?", "Game over", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.No Then
                Me.Close()
            Else
                newGame()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each handler hard-codes the coordinates that Form1_Load assigned to its button. If the grid
    ''' mapping changes, these calls must change with it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        biteSquare(0, 0)
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        biteSquare(1, 0)
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        biteSquare(2, 0)
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        biteSquare(3, 0)
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        biteSquare(0, 1)
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        biteSquare(1, 1)
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        biteSquare(2, 1)
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        biteSquare(3, 1)
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        biteSquare(0, 2)
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        biteSquare(1, 2)
    End Sub
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        biteSquare(2, 2)
    End Sub
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        biteSquare(3, 2)
    End Sub
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        biteSquare(0, 3)
    End Sub
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        biteSquare(1, 3)
    End Sub
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        biteSquare(2, 3)
    End Sub
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        biteSquare(3, 3)
    End Sub
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        biteSquare(0, 4)
    End Sub
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        biteSquare(1, 4)
    End Sub
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        biteSquare(2, 4)
    End Sub
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        biteSquare(3, 4)
    End Sub
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        biteSquare(0, 5)
    End Sub
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        biteSquare(1, 5)
    End Sub
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        biteSquare(2, 5)
    End Sub
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        biteSquare(3, 5)
    End Sub
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        biteSquare(0, 6)
    End Sub
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        biteSquare(1, 6)
    End Sub
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        biteSquare(2, 6)
    End Sub
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        ' Button28 is the square that newGame focuses. Biting it removes only that single corner
        ' square.
        biteSquare(3, 6)
    End Sub
End Class
