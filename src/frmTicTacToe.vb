' A Windows Forms tic-tac-toe game for two people, or for one person against the computer playing
' "Y". Each square click goes through DoClick, which writes the letter shown in lblTurn, flips the
' turn and calls CheckForWinnerOrTie to scan the eight lines in objAllSet. In computer mode,
' DoComputerMove picks a square and calls DoClick again, so each computer move runs one nested
' DoClick. nGameStatus gates play: clicks are placed only while Starting or InMiddle, until
' StartGame resets it. SetupList fills the button lists and wires the click handlers, so no square
' responds before it runs.
Option Explicit On

Public Class frmTicTacToe
    ''' <summary>
    ''' Read only in StartGame, so changing optPlayAgainstComputer mid-game takes effect only at the
    ''' next start.
    ''' </summary>
    Private bPlayaginstComputer As Boolean = False
    ''' <summary>
    ''' Compared case-insensitively with lblTurn.Text to decide whether the computer moves next.
    ''' </summary>
    Private sComputerLetter As String = "Y"
    Private objAllBtn As New List(Of Button)
    ''' <summary>
    ''' Eight three-square lines: three rows, three columns and two diagonals. They hold the same
    ''' Button objects as objAllBtn, so text and colour changes show in both lists.
    ''' </summary>
    Private objAllSet As New List(Of List(Of Button))
    Private nGameStatus As GameStatusEnum = GameStatusEnum.Starting

    Private Sub frmTicTacToe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' StartGame runs before SetupList, so on load objAllBtn is still empty and ClearButton
        ' does nothing.
        StartGame()
        SetupList()
    End Sub

    Private Sub StartGame()

        ' Confirmation is asked only after a move has been made; from Starting or Over the board
        ' resets at once.
        If nGameStatus = GameStatusEnum.InMiddle Then
            Dim dlgRet As DialogResult = MessageBox.Show("Are you Sure you want to start over?",
                                                         "Tic Tac Toe - Start Over",
                                                         MessageBoxButtons.YesNo)
            If dlgRet = vbNo Then
                Exit Sub
            End If
        End If

        ClearButton()

        'Start a new Game
        nGameStatus = GameStatusEnum.Starting
        ' The mode is captured here, and X always opens the game.
        bPlayaginstComputer = optPlayAgainstComputer.Checked
        lblTurn.Text = "X"

        ShowMsg(MessageTypeEnum.Starting, "")

    End Sub

    Private Sub ShowMsg(MessageTypeValue As MessageTypeEnum, TextValue As String)
        With lblMsg
            Select Case MessageTypeValue
                Case MessageTypeEnum.Starting
                    .Text = ""
                    .BackColor = Color.White
                    .ForeColor = Color.Black
                Case MessageTypeEnum.Tie
                    .BackColor = Color.Black
                    .ForeColor = Color.White
                    .Text = "TIE"
                Case MessageTypeEnum.Win
                    .BackColor = Color.Green
                    .ForeColor = Color.White
                    .Text = TextValue
            End Select
        End With

    End Sub

    Private Sub ClearButton()
        For Each ButtonObj As Button In objAllBtn
            With ButtonObj
                .Text = ""
                .BackColor = SystemColors.ButtonFace
                .UseVisualStyleBackColor = True
            End With
        Next

    End Sub

    Private Sub DoClick(ButtonObj As Button)
        ' An occupied square or a finished game places nothing, but the winner check and computer
        ' move below still run.
        If ButtonObj.Text = "" And (nGameStatus = GameStatusEnum.InMiddle Or nGameStatus = GameStatusEnum.Starting) Then
            If nGameStatus = GameStatusEnum.Starting Then
                nGameStatus = GameStatusEnum.InMiddle
            End If

            ButtonObj.Text = lblTurn.Text

            If lblTurn.Text.ToLower = "x" Then
                lblTurn.Text = "Y"
            Else
                lblTurn.Text = "X"
            End If
        End If

        ' A win or full board sets nGameStatus to Over, which stops the computer move below.
        CheckForWinnerOrTie()
        ' After the computer's nested DoClick the turn is back on X, so isComputerTurn is False
        ' and the nesting stops at one level.
        If nGameStatus = GameStatusEnum.InMiddle And bPlayaginstComputer And isComputerTurn() Then
            DoComputerMove()
        End If


    End Sub

    Private Sub DoComputerMove()
        'Try to win first, then see if we need to block
        For Each sLetter As String In {"y", "x"}
            For Each tempList As List(Of Button) In objAllSet
                ' Once a square is played the turn is X, so every remaining line is skipped.
                If Not isComputerTurn() Then Exit For
                Dim nCountTotalSingleSet As Integer = tempList.Count
                Dim nCountForLetter As Integer = GetcountForLetter(tempList, sLetter)
                ' Two of this line's three squares hold the letter. If the third square is taken,
                ' PickAvailableButton finds no free square and the loop moves on.
                If nCountTotalSingleSet - nCountForLetter = 1 Then
                    PickAvailableButton(tempList)
                End If
            Next
        Next

        ' With nothing to win or block, the computer takes the first empty square in order btn1 to
        ' btn9.
        If isComputerTurn() Then
            PickAvailableButton(objAllBtn)
        End If
    End Sub

    Private Function isComputerTurn() As Boolean
        Dim bRetValue As Boolean = False

        If lblTurn.Text.ToLower = sComputerLetter.ToLower Then
            bRetValue = True
        End If

        Return bRetValue
    End Function

    Private Sub PickAvailableButton(ListObj As List(Of Button))
        For Each button1 As Button In ListObj
            If button1.Text = "" Then
                ' Exit For limits this to one square, since DoClick has already flipped the turn.
                DoClick(button1)
                Exit For
            End If
        Next
    End Sub

    Private Function GetcountForLetter(ByVal ListObj As List(Of Button), Letter As String) As Integer
        Dim nCount As Integer = 0
        For Each button1 As Button In ListObj
            If button1.Text.ToLower = Letter.ToLower Then
                nCount += 1
            End If
        Next

        Return nCount
    End Function

    Private Sub CheckForWinnerOrTie()
        Dim bReturnValue As Boolean = False

        'Check if there is a Winner
        For Each tempList As List(Of Button) In objAllSet
            ' DoCheckWinner itself colours the line and ends the game; the scan stops at the first
            ' winning line, so only that one is highlighted.
            bReturnValue = DoCheckWinner(tempList)
            If bReturnValue = True Then
                Exit Sub
            End If
        Next

        'No Winner see for a tie
        If DoCheckText() Then
            ShowMsg(MessageTypeEnum.Tie, "")
            nGameStatus = GameStatusEnum.Over
        End If
    End Sub

    Private Function DoCheckText() As Boolean
        Dim bReturnvalue As Boolean = True


        ' Any single empty square makes the result False.
        For Each button1 As Button In objAllBtn
            If button1.Text = "" Then
                bReturnvalue = False
            End If
        Next

        Return bReturnvalue
    End Function

    Private Function DoCheckWinner(ListofButtons As List(Of Button)) As Boolean
        ' Starts True and is cleared by an empty square or a letter differing from the previous
        ' one. Example: X, X, Y fails at the third square, where "X" differs from "Y".
        Dim bReturnvalue As Boolean = True
        Dim strFirst As String = ""

        ' Without this, an empty list would pass the loop and count as a win.
        If ListofButtons.Count = 0 Then bReturnvalue = False

        For Each button1 As Button In ListofButtons
            If button1.Text = "" Then
                bReturnvalue = False
                Exit For
            Else
                If strFirst = "" Then
                Else
                    If strFirst.ToLower = button1.Text.ToLower Then
                    Else
                        bReturnvalue = False
                        Exit For
                    End If
                End If
                strFirst = button1.Text
            End If
        Next

        If bReturnvalue Then
            For Each button1 As Button In ListofButtons
                button1.BackColor = Color.Blue
            Next
            ' All squares matched, so strFirst holds the winning letter.
            ShowMsg(MessageTypeEnum.Win, strFirst + " You Won!")
            nGameStatus = GameStatusEnum.Over
        End If

        Return bReturnvalue
    End Function

    ''' <summary>
    ''' Attached to all nine squares by AddHandler in SetupList instead of a Handles clause.
    ''' </summary>
    Private Sub btn_Click(sender As Button, e As EventArgs)
        DoClick(sender)
    End Sub

    Private Sub btnStart_Click(sender As Object, e As EventArgs) Handles btnStart.Click
        StartGame()
    End Sub

    Private Sub SetupList()
        With objAllBtn
            .Add(btn1)
            .Add(btn2)
            .Add(btn3)
            .Add(btn4)
            .Add(btn5)
            .Add(btn6)
            .Add(btn7)
            .Add(btn8)
            .Add(btn9)
        End With

        With objAllSet
            'Accross
            .Add(New List(Of Button) From {
            btn1, btn2, btn3
            })

            .Add(New List(Of Button) From {
            btn4, btn5, btn6
            })

            .Add(New List(Of Button) From {
            btn7, btn8, btn9
            })
            'Down
            .Add(New List(Of Button) From {
            btn1, btn4, btn7
            })

            .Add(New List(Of Button) From {
            btn2, btn5, btn8
            })

            .Add(New List(Of Button) From {
            btn3, btn6, btn9
            })

            'Diagonal
            .Add(New List(Of Button) From {
            btn1, btn5, btn9
            })

            .Add(New List(Of Button) From {
            btn3, btn5, btn7
            })
        End With

        ' SetupList is called only from Load, so each square gets exactly one Click handler.
        For Each button1 As Button In objAllBtn
            AddHandler button1.Click, AddressOf btn_Click

        Next
    End Sub

    Private Enum GameStatusEnum
        Starting
        InMiddle
        Over
    End Enum

    Private Enum MessageTypeEnum
        Tie
        Win
        Starting
    End Enum


End Class
