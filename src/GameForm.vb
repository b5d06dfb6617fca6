''' <summary>
''' A two-player tic-tac-toe board on nine cells. Each click on a cell writes "O" or "X" into its
''' Tag, shows the matching image, and passes the turn. chkWin then reads the Tags to detect a
''' finished line. A win is shown in Label1, and that non-empty text blocks further moves until
''' Button1 clears it. Button2 swaps to Form1.
''' </summary>
Public Class GameForm
    Private Property Lamp As Point                      '宣告座標
    ''' <summary>
    ''' True places O next, False places X. It starts False, so X moves first.
    ''' </summary>
    Private OMovesNext As Boolean

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        ' Clears every Label, Label1 too; emptying Label1.Text is what unlocks the cells. OMovesNext
        ' is not reset.
        For Each Item In Me.Controls        '所有區域
            If TypeOf Item Is Label Then    '只控制Label
                Item.Text = ""      '清空
                Item.Tag = ""
                Item.Image = Nothing
            End If
        Next
    End Sub

    Private Sub Cell_Click(sender As Object, e As EventArgs) Handles Cell1.Click, Cell2.Click, Cell3.Click, Cell4.Click, Cell5.Click, Cell6.Click,
        Cell7.Click, Cell8.Click, Cell9.Click
        ' Moves are ignored after a win is announced and on cells whose Tag is already filled.
        If Label1.Text = "" Then
            If sender.Tag = "" Then
                If OMovesNext = True Then
                    sender.Tag = "O"
                    sender.Image = My.Resources._22
                Else
                    sender.Tag = "X"
                    sender.Image = My.Resources._33
                End If
                ' The turn flips only after a cell is actually filled, so clicking a taken cell
                ' never skips a turn.
                OMovesNext = Not OMovesNext

                ' A full board with no line leaves Label1 empty, so no draw is announced and play
                ' simply stops.
                If chkWin() <> "" Then
                    Label1.Text = chkWin() + " 贏了!"
                    Label1.Visible = True
                    Button1.Text = "重玩"
                End If
            End If
        End If
    End Sub
    Function chkWin() As String             '贏了
        ' Tags are joined as strings, e.g. "O"+"O"+"O" gives "OOO"; an empty Tag shortens the
        ' result so it can't match.
        If Cell1.Tag + Cell2.Tag + Cell3.Tag = "OOO" Then
            Return "海綿寶寶"
        ElseIf Cell4.Tag + Cell5.Tag + Cell6.Tag = "OOO" Then
            Return "海綿寶寶"
        ElseIf Cell7.Tag + Cell8.Tag + Cell9.Tag = "OOO" Then
            Return "海綿寶寶"
        ElseIf Cell1.Tag + Cell4.Tag + Cell7.Tag = "OOO" Then
            Return "海綿寶寶"
        ElseIf Cell2.Tag + Cell5.Tag + Cell8.Tag = "OOO" Then
            Return "海綿寶寶"
        ElseIf Cell3.Tag + Cell6.Tag + Cell9.Tag = "OOO" Then
            Return "海綿寶寶"
        ElseIf Cell1.Tag + Cell5.Tag + Cell9.Tag = "OOO" Then
            Return "海綿寶寶"
        ElseIf Cell3.Tag + Cell5.Tag + Cell7.Tag = "OOO" Then
            Return "海綿寶寶"

        ElseIf Cell1.Tag + Cell2.Tag + Cell3.Tag = "XXX" Then
            Return "派大星"
        ElseIf Cell4.Tag + Cell5.Tag + Cell6.Tag = "XXX" Then
            Return "派大星"
        ElseIf Cell7.Tag + Cell8.Tag + Cell9.Tag = "XXX" Then
            Return "派大星"
        ElseIf Cell1.Tag + Cell4.Tag + Cell7.Tag = "XXX" Then
            Return "派大星"
        ElseIf Cell2.Tag + Cell5.Tag + Cell8.Tag = "XXX" Then
            Return "派大星"
        ElseIf Cell3.Tag + Cell6.Tag + Cell9.Tag = "XXX" Then
            Return "派大星"
        ElseIf Cell1.Tag + Cell5.Tag + Cell9.Tag = "XXX" Then
            Return "派大星"
        ElseIf Cell3.Tag + Cell5.Tag + Cell7.Tag = "XXX" Then
            Return "派大星"
        End If
        ' The empty result is what Cell_Click reads as no winner yet.
        Return ""
    End Function

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form1.Show()
        ' The form is hidden, not closed, so the board state stays as it was.
        Me.Hide()
    End Sub
End Class
