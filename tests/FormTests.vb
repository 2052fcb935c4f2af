' Each test shows the real form, so that its own Load joins the board, and plays it as a user does.
Public Class FormTests
    Implements IDisposable

    Private ReadOnly frm As New frmTicTacToe
    ''' <summary>
    ''' A Forms timer ticks only while a message loop runs, so during a blocking ShowDialog the
    ''' dialog's own loop raises Tick and lets the test answer it.
    ''' </summary>
    Private WithEvents tmr As New Timer With {.Interval = 200}
    Private nAnswer As DialogResult
    Private sDialogSeen As String = ""

    Public Sub New()
        frm.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        tmr.Dispose()
        frm.Dispose()
    End Sub

    Private Function Ctl(sName As String) As Control
        ' Searches nested containers too and takes the first match; a missing name throws instead
        ' of returning Nothing.
        Return frm.Controls.Find(sName, True)(0)
    End Function

    Private Sub Play(ParamArray nSquares() As Integer)
        For Each n As Integer In nSquares
            ' Clicks go in the given order, so in a two-player game the numbers alternate between
            ' X and Y, starting with X.
            CType(Ctl("btn" & n), Button).PerformClick()
        Next
    End Sub

    Private Sub StartAgainstComputer()
        CType(Ctl("optPlayAgainstComputer"), RadioButton).Checked = True
        CType(Ctl("btnStart"), Button).PerformClick()
    End Sub

    ' The squares btn1 to btn9 as one string, "." for a free one.
    Private Function Board() As String
        Dim sBoard As String = ""
        For n As Integer = 1 To 9
            sBoard &= If(Ctl("btn" & n).Text = "", ".", Ctl("btn" & n).Text)
        Next
        Return sBoard
    End Function

    ' Answers the next modal dialog, whose title is kept in sDialogSeen.
    Private Sub AnswerDialog(Answer As DialogResult)
        ' Must be called before the click that opens the dialog, since that click blocks until the
        ' dialog is closed.
        nAnswer = Answer
        tmr.Start()
    End Sub

    Private Sub tmr_Tick(sender As Object, e As EventArgs) Handles tmr.Tick
        ' The first open form other than the game form is taken to be the dialog.
        For Each dlg As Form In Application.OpenForms
            If dlg IsNot frm Then
                ' Stopping first means one call answers only one dialog.
                tmr.Stop()
                sDialogSeen = dlg.Text
                ' Setting DialogResult closes a modal form and makes ShowDialog return that value.
                dlg.DialogResult = nAnswer
                Exit For
            End If
        Next
    End Sub

    <Fact>
    Public Sub TwoPlayersTakeTurns()
        Play(5)
        Assert.Equal("....X....", Board())
        Assert.Equal("Y", Ctl("lblTurn").Text)
        Play(1)
        Assert.Equal("Y...X....", Board())
        Assert.Equal("X", Ctl("lblTurn").Text)
    End Sub

    <Fact>
    Public Sub ClickOnTakenSquarePlacesNothingAndKeepsTurn()
        Play(5, 5)
        Assert.Equal("....X....", Board())
        Assert.Equal("Y", Ctl("lblTurn").Text)
    End Sub

    <Fact>
    Public Sub FullLineWinsAndEndsGame()
        ' X takes the top row 1, 2 and 3 while Y holds 4 and 5.
        Play(1, 4, 2, 5, 3)
        Assert.Equal("X You Won!", Ctl("lblMsg").Text)
        ' After the win, this click must leave the board unchanged.
        Play(6)
        Assert.Equal("XXXYY....", Board())
    End Sub

    <Fact>
    Public Sub FullBoardWithNoLineIsTie()
        ' X ends with 1, 3, 4, 8 and 9 and Y with 2, 5, 6 and 7, so neither has a line.
        Play(1, 2, 3, 5, 4, 6, 8, 7, 9)
        Assert.Equal("TIE", Ctl("lblMsg").Text)
    End Sub

    <Fact>
    Public Sub ComputerAnswersWithFirstFreeSquare()
        StartAgainstComputer()
        Play(5)
        Assert.Equal("Y...X....", Board())
        Assert.Equal("X", Ctl("lblTurn").Text)
    End Sub

    <Fact>
    Public Sub ComputerBlocksAndWinsBeforeBlocking()
        StartAgainstComputer()
        ' The computer answers X1 with btn2, the first free square, then answers X9 with btn5,
        ' which blocks the 1-5-9 diagonal.
        Play(1, 9)
        Assert.Equal("XY..Y...X", Board())
        ' X now threatens btn7, while Y wins at btn8.
        Play(4)
        Assert.Equal("XY.XY..YX", Board())
        Assert.Equal("Y You Won!", Ctl("lblMsg").Text)
    End Sub

    <Fact>
    Public Sub StartOnFinishedGameClearsWithoutAsking()
        Play(1, 4, 2, 5, 3)
        ' The timer is armed, but no dialog should appear, so sDialogSeen stays empty.
        AnswerDialog(DialogResult.No)
        CType(Ctl("btnStart"), Button).PerformClick()
        Assert.Equal(".........", Board())
        Assert.Equal("", Ctl("lblMsg").Text)
        Assert.Equal("X", Ctl("lblTurn").Text)
        Assert.Equal("", sDialogSeen)
    End Sub

    <Fact>
    Public Sub StartInMiddleOfGameAsksAndNoKeepsBoard()
        Play(5)
        AnswerDialog(DialogResult.No)
        CType(Ctl("btnStart"), Button).PerformClick()
        Assert.Equal("Tic Tac Toe - Start Over", sDialogSeen)
        Assert.Equal("....X....", Board())
    End Sub
End Class
