''' <summary>
''' Drives the real game form. Every MsgBox it opens is closed by a timer, as a player would press OK.
''' </summary>
Public Class FrmHangmanTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts from a freshly loaded form
    ''' on its first word.
    ''' </summary>
    Private ReadOnly Game As New FrmHangman
    ''' <summary>
    ''' Ticks every 50 ms so that any open message box gets closed and the test can carry on.
    ''' </summary>
    Private WithEvents MessageCloser As New Timer With {.Interval = 50}
    ''' <summary>
    ''' Tests read this to prove that no message box appeared.
    ''' </summary>
    Private MessagesClosed As Integer = 0

    Public Sub New()
        ' The timer is started before Show, so a message raised during Load is also closed.
        MessageCloser.Start()
        ' Load shows the first word as asterisks.
        Game.Show()
    End Sub

    Private Sub MessageCloser_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles MessageCloser.Tick
        ' The open forms are copied with ToList first, because closing a form removes it from
        ' OpenForms while the loop runs.
        For Each OpenForm As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If OpenForm IsNot Game Then
                OpenForm.Close()
                MessagesClosed = MessagesClosed + 1
            End If
        Next
    End Sub

    Private Function Find(ByVal Name As String) As Control
        ' Searches child controls at every depth; if no control has the name, indexing with (0)
        ' throws.
        Return Game.Controls.Find(Name, True)(0)
    End Function

    Private Sub Choose(ByVal Letter As String)
        ' Letter buttons are named "rad" plus the letter, so "A" finds radA.
        DirectCast(Find("rad" & Letter), RadioButton).PerformClick()
    End Sub

    Private Sub Click(ByVal ButtonName As String)
        DirectCast(Find(ButtonName), Button).PerformClick()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        MessageCloser.Dispose()
        Game.Dispose()
    End Sub

    <Fact>
    Public Sub Load_ShowsOneAsteriskALetterOfTheFirstWord()
        Assert.Equal("*****", Find("lblDisplayWord").Text)
        ' No message gives the word away before the guessing starts.
        Assert.Equal(0, MessagesClosed)
    End Sub

    <Fact>
    Public Sub GuessLetter_ShowsEachPlaceOfTheLetterAndDisablesIt()
        ' The second word has nine letters, with A in places one and three.
        Click("btnNext")
        Choose("A")
        Click("btnCheck")
        Assert.Equal("A*A******", Find("lblDisplayWord").Text)
        Assert.False(Find("radA").Enabled)
    End Sub

    <Fact>
    Public Sub GuessLetter_TakesTheLettersIToZ()
        Choose("O")
        Click("btnCheck")
        Assert.Equal("*O***", Find("lblDisplayWord").Text)
    End Sub

    <Fact>
    Public Sub GuessLetter_LeavesTheWordWithNoLetterChosenOrOneNotInIt()
        ' Check with no letter chosen must leave every asterisk in place.
        Click("btnCheck")
        Assert.Equal("*****", Find("lblDisplayWord").Text)
        Choose("B")
        Click("btnCheck")
        Assert.Equal("*****", Find("lblDisplayWord").Text)
    End Sub

    <Fact>
    Public Sub NextWord_ShowsTheNextWordWithEveryLetterFreeAgain()
        Choose("E")
        Click("btnCheck")
        Choose("A")
        ' A is chosen but not checked, so the test also shows that Next clears a pending choice.
        Click("btnNext")
        Assert.Equal("*********", Find("lblDisplayWord").Text)
        ' Each child of grbLetters is cast to RadioButton; the button's Text labels any failed
        ' assert.
        For Each Letter As RadioButton In Find("grbLetters").Controls
            Assert.True(Letter.Enabled, Letter.Text)
            Assert.False(Letter.Checked, Letter.Text)
        Next
    End Sub

    <Fact>
    Public Sub NextWord_PastTheLastWordDisablesNextWordAndGuessLetter()
        ' Three clicks from the first word go past the last word.
        Click("btnNext")
        Click("btnNext")
        Click("btnNext")
        Assert.False(Find("btnNext").Enabled)
        Assert.False(Find("btnCheck").Enabled)
    End Sub
End Class
