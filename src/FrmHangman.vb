''' <summary>
''' Runs a hangman game on a form. Loading the form starts the first round through btnNext_Click.
''' Each Next advances RoundCounter through Words and masks the current word with asterisks.
''' Clicking a letter button stores its caption in LetterGuessed, and Check either reveals every
''' position of that letter or adds a miss. The shared fields carry the round index, the chosen
''' letter and the miss count between these handlers. Each loop over grbLetters treats every child
''' control as a RadioButton.
''' </summary>
Public Class FrmHangman
    Dim Words() As String = {"house", "apartment", "whatever"}
    ''' <summary>
    ''' Starts at -1 so that the first btnNext_Click call, made from Load, moves it to index 0.
    ''' </summary>
    Dim RoundCounter As Integer = -1
    Dim LetterGuessed As String
    Dim BadLetterCounter As Integer = 0
    Dim ProgramPath As String

    Private Sub FrmHangman_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Dim RadioButtonCounter As Integer
        For RadioButtonCounter = 0 To grbLetters.Controls.Count - 1
            Dim radLetterButton As RadioButton
            radLetterButton = grbLetters.Controls.Item(RadioButtonCounter)
            radLetterButton.Checked = False
        Next
        ' Because LetterGuessed is cleared whenever the form is activated, the player must pick a
        ' letter again before Check will accept it.
        LetterGuessed = ""

    End Sub

    Private Sub FrmHangman_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ProgramPath = System.IO.Directory.GetCurrentDirectory() + "\"
        picHangman.Image = Image.FromFile("hangman0.gif")
        btnNext_Click(sender, e)
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        RoundCounter = RoundCounter + 1
        Dim RadioButtonCounter As Integer

        For RadioButtonCounter = 0 To grbLetters.Controls.Count - 1
            Dim radLetterButton As RadioButton
            radLetterButton = grbLetters.Controls.Item(RadioButtonCounter)
            radLetterButton.Checked = False
            radLetterButton.Enabled = True
        Next

        LetterGuessed = ""
        btnCheck.Enabled = True

        Try
            ' Replaces the stored word with a trimmed, upper-case copy, so IndexOf in
            ' btnCheck_Click finds a letter only if its button caption is also upper case.
            Words(RoundCounter) = Words(RoundCounter).Trim().ToUpper()

            lblDisplayWord.Text = ""
            Dim i As Integer
            For i = 1 To Words(RoundCounter).Length
                lblDisplayWord.Text = lblDisplayWord.Text + "*"
            Next
        Catch
            ' Reached when RoundCounter passes the last index of Words and indexing throws; this
            ' branch ends the game by disabling both buttons.
            MsgBox("Sorry but that was the last word in the game.")
            btnNext.Enabled = False
            btnCheck.Enabled = False
        End Try

    End Sub

    Private Sub btnCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        If LetterGuessed = "" Then
            MsgBox("Please select a letter.")
        Else
            Dim IndexOfGuess As Integer
            IndexOfGuess = Words(RoundCounter).IndexOf(LetterGuessed)
            If IndexOfGuess = -1 Then
                MsgBox("bad letter")
                BadLetterCounter = BadLetterCounter + 1
            Else
                ' Each pass replaces one asterisk and resumes the search after it. For example,
                ' "APARTMENT" with "A" reveals index 0, then index 2, and then IndexOf returns -1.
                Do While IndexOfGuess <> -1
                    lblDisplayWord.Text = lblDisplayWord.Text.Substring(0, IndexOfGuess) + LetterGuessed + lblDisplayWord.Text.Substring(IndexOfGuess + 1)
                    IndexOfGuess = Words(RoundCounter).IndexOf(LetterGuessed, IndexOfGuess + 1)
                Loop
            End If
            Dim RadioButtonCounter As Integer

            ' Disables the button whose caption matches the guess, so the same letter cannot be
            ' checked twice.
            For RadioButtonCounter = 0 To grbLetters.Controls.Count - 1
                Dim radLetterButton As RadioButton
                radLetterButton = grbLetters.Controls.Item(RadioButtonCounter)
                If radLetterButton.Text.Trim().ToUpper() = LetterGuessed.Trim().ToUpper() Then
                    radLetterButton.Enabled = False
                    radLetterButton.Checked = False
                End If
            Next
        End If

    End Sub

    Private Sub radLetter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radA.Click, radB.Click, radC.Click, radD.Click, radE.Click, radF.Click, radG.Click, radH.Click, radI.Click, radJ.Click, radK.Click, radL.Click, radM.Click, radN.Click, radO.Click, radP.Click, radQ.Click, radR.Click, radS.Click, radT.Click, radU.Click, radV.Click, radW.Click, radX.Click, radY.Click, radZ.Click
        ' The sender is accessed late-bound, and its caption becomes the guessed letter.
        LetterGuessed = sender.text
    End Sub


End Class
