''' <summary>
''' Plays the game through Form1 as the program shows it. One class, so the forms never run in parallel.
''' </summary>
Public Class Form1Tests
    ''' <summary>The designer numbers the squares row by row from the poison: Button1 is (0, 0), Button5 (0, 1).</summary>
    Private Shared Function Square(form As Form, column As Integer, row As Integer) As Button
        ' The index counts four squares per row, so (2, 3) gives 3 * 4 + 2 + 1 = 15, which is
        ' Button15.
        Return CType(form.Controls("Button" & (row * 4 + column + 1)), Button)
    End Function

    Private Shared Sub AssertEaten(form As Form, eaten As Func(Of Integer, Integer, Boolean))
        ' Checks all 28 squares (4 columns by 7 rows): a square counts as eaten exactly when it is
        ' hidden, and a failure names its coordinates.
        For column As Integer = 0 To 3
            For row As Integer = 0 To 6
                Assert.True(Square(form, column, row).Visible = Not eaten(column, row), "(" & column & ", " & row & ")")
            Next
        Next
    End Sub

    ''' <summary>Clicks the poison square and answers the modal "Game over" box by clicking its button.</summary>
    Private Shared Sub EatPoisonAndAnswer(form As Form, answer As String)
        Dim answered As Boolean = False
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                ' The poison click blocks while the modal box is open, so these 100 ms ticks run
                ' inside the box's message loop and find it by its caption.
                Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = "Game over")
                If box Is Nothing Then Return
                ' The timer stops before the click, so a later tick cannot answer a second time.
                timer.Stop()
                answered = True
                CType(box.Controls.Cast(Of Control)().First(Function(c) c.Text = answer), Button).PerformClick()
            End Sub
        timer.Start()
        Square(form, 0, 0).PerformClick()
        timer.Dispose()
        ' This stays False if the click returned without showing the box.
        Assert.True(answered, "no Game over box")
    End Sub

    <Fact>
    Public Sub StartLaysTheBarWithThePoisonMarked()
        Using form As New ChocolateRR.Form1()
            form.Show()
            AssertEaten(form, Function(c, r) False)
            Assert.Equal("X", Square(form, 0, 0).Text)
            Assert.Equal("(2, 3)", form.Controls("Button15").Text)
        End Using
    End Sub

    <Fact>
    Public Sub BiteHidesEverySquareUpAndRightOfIt()
        Using form As New ChocolateRR.Form1()
            form.Show()
            Square(form, 2, 3).PerformClick()
            ' A bite at (2, 3) hides columns 2 and 3 of rows 3 to 6.
            AssertEaten(form, Function(c, r) c >= 2 And r >= 3)
            Square(form, 1, 5).PerformClick()
            ' The second bite adds its own rectangle, and the first one stays hidden.
            AssertEaten(form, Function(c, r) (c >= 2 And r >= 3) Or (c >= 1 And r >= 5))
        End Using
    End Sub

    <Fact>
    Public Sub PoisonThenYesLaysAFreshBar()
        Using form As New ChocolateRR.Form1()
            form.Show()
            ' A bite comes first so that the check below proves the hidden squares come back.
            Square(form, 1, 1).PerformClick()
            EatPoisonAndAnswer(form, "Yes")
            Assert.False(form.IsDisposed)
            AssertEaten(form, Function(c, r) False)
        End Using
    End Sub

    <Fact>
    Public Sub PoisonThenNoClosesTheGame()
        Using form As New ChocolateRR.Form1()
            form.Show()
            EatPoisonAndAnswer(form, "No")
            ' The "No" answer disposes the form before Using ends.
            Assert.True(form.IsDisposed)
        End Using
    End Sub
End Class
