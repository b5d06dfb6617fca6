Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms
Imports AppMy = WindowsApplication1.My
Imports Xunit

''' <summary>
''' Drives the screens through their own buttons and cells, as a person clicking them would.
''' </summary>
Public Class FormTests

    ' A Label has no PerformClick, so raise its Click event the way a mouse click does.
    Private Shared Sub Click(ParamArray cells As Label())
        ' OnClick is protected, so it is looked up on Control with NonPublic and invoked on each
        ' cell in argument order, which makes the argument order the order of moves.
        Dim onClick = GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic)
        For Each cell In cells
            onClick.Invoke(cell, {EventArgs.Empty})
        Next
    End Sub

    <Fact>
    Public Sub MainScreenButtonsOpenTheirScreens()
        ' These are the shared default instances that Form1's handlers show, so state on them
        ' carries between tests that use them.
        Dim forms = AppMy.MyProject.Forms
        forms.Form1.Show()
        forms.Form1.Button2.PerformClick()
        forms.Form1.Button3.PerformClick()
        forms.Form1.Button4.PerformClick()
        ' Buttons 2 to 4 open their screens without hiding the main screen.
        Assert.True(forms.CloseButtonForm.Visible)
        Assert.True(forms.Form2.Visible)
        Assert.True(forms.Form3.Visible)
        Assert.True(forms.Form1.Visible)

        forms.Form1.Button1.PerformClick()
        Assert.True(forms.GameForm.Visible)
        Assert.False(forms.Form1.Visible)
    End Sub

    <Fact>
    Public Sub XWinsAndClicksBeforeStartOnATakenCellOrAfterAWinChangeNothing()
        ' A separate instance keeps this board apart from the default GameForm.
        Using game As New GameForm()
            game.Show()
            Click(game.Cell1)
            ' Before the start button, a click leaves Tag as Nothing rather than "".
            Assert.True(game.Cell1.Tag Is Nothing AndAlso game.Cell1.Image Is Nothing)

            game.Button1.PerformClick()
            ' The second Cell1 click hits a taken cell and is skipped, so X takes 1, 2, 3 and O
            ' takes 4, 5, completing the top row for X.
            Click(game.Cell1, game.Cell1, game.Cell4, game.Cell2, game.Cell5, game.Cell3)
            Assert.Equal("X", game.Cell1.Tag)
            Assert.Equal("O", game.Cell4.Tag)
            ' X shows resource _33 and O shows _22, compared by their top-left pixel.
            Assert.Equal(AppMy.Resources._33.GetPixel(0, 0), CType(game.Cell1.Image, Bitmap).GetPixel(0, 0))
            Assert.Equal(AppMy.Resources._22.GetPixel(0, 0), CType(game.Cell4.Image, Bitmap).GetPixel(0, 0))
            Assert.Equal("派大星 贏了!", game.Label1.Text)
            Assert.Equal("重玩", game.Button1.Text)

            Click(game.Cell6)
            ' Once started, empty cells hold "" and stay empty after a win.
            Assert.Equal("", game.Cell6.Tag)
        End Using
    End Sub

    <Fact>
    Public Sub OWinsThenReplayClearsTheBoard()
        Using game As New GameForm()
            game.Show()
            game.Button1.PerformClick()
            ' X takes 1, 2, 4; O takes 3, 5, 7, completing the 3-5-7 diagonal.
            Click(game.Cell1, game.Cell3, game.Cell2, game.Cell5, game.Cell4, game.Cell7)
            Assert.Equal("海綿寶寶 贏了!", game.Label1.Text)

            ' In its 重玩 role the button empties all nine cells and the label, and X moves first
            ' again.
            game.Button1.PerformClick()
            For Each cell In {game.Cell1, game.Cell2, game.Cell3, game.Cell4, game.Cell5, game.Cell6, game.Cell7, game.Cell8, game.Cell9}
                Assert.True(cell.Tag = "" AndAlso cell.Image Is Nothing)
            Next
            Assert.Equal("", game.Label1.Text)
            Click(game.Cell9)
            Assert.Equal("X", game.Cell9.Tag)
        End Using
    End Sub

    <Fact>
    Public Sub BackToMainScreenKeepsTheBoard()
        Dim forms = AppMy.MyProject.Forms
        forms.Form1.Show()
        forms.Form1.Button1.PerformClick()
        forms.GameForm.Button1.PerformClick()
        Click(forms.GameForm.Cell5)
        Dim mark = forms.GameForm.Cell5.Tag

        ' 回主畫面 hides the game instead of closing it, so reopening shows the same board.
        forms.GameForm.Button2.PerformClick()
        Assert.True(forms.Form1.Visible)
        Assert.False(forms.GameForm.Visible)

        forms.Form1.Button1.PerformClick()
        Assert.True(forms.GameForm.Visible)
        Assert.NotEqual("", mark)
        Assert.Equal(mark, forms.GameForm.Cell5.Tag)
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheInstructions()
        Dim instructions As New CloseButtonForm()
        instructions.Show()
        instructions.Button1.PerformClick()
        ' Closing a form opened with Show disposes it.
        Assert.True(instructions.IsDisposed)
    End Sub
End Class
