''' <summary>
''' Plays the sample question file to the end twice. Checks that each of the four questions comes
''' once with its text and that the counts and summaries follow, then that Yes restarts from the
''' picker and No closes the program.
''' </summary>
Public Class QuizTests

    ''' <summary>The sample's questions by id, as they were before EasyCrypt2 encoded them.</summary>
    Private Shared ReadOnly Sample As String() = {"",
        "Kdo byl prvním člověkem, kterého stvořil Bůh?",
        "Kdo postavil archu před potopou?",
        "Kdo přemohl obra Goliáše?",
        "Kdo byl vhozen do jámy lvové?"}
    ''' <summary>
    ''' Index of the right answer by question id, with 0 for a. Id 0 is unused.
    ''' </summary>
    Private Shared ReadOnly RightAnswer As Integer() = {0, 0, 1, 2, 0}

    ''' <summary>
    ''' Answers every question of the sample, all right but id 4, and returns the main form after
    ''' the two summaries, at "Chcete pokračovat?".
    ''' </summary>
    Private Shared Function PlaySample(ByVal Main As frmMainMDI) As frmMainMDI
        Dim Asked As New List(Of Integer)
        For Answered As Integer = 1 To 4
            Dim Id As Integer = CInt(Quiz.Read(Main, Function() Main.lblID.Text).Substring(3))
            Assert.DoesNotContain(Id, Asked)
            Asked.Add(Id)
            Assert.Equal(Sample(Id), Quiz.Read(Main, Function() Main.TextBox1.Text))
            ' Id 4 gets index 1, which is wrong, so the summary shows 3 right and 1 wrong.
            Dim Box As frmMyMsgBox = Quiz.Reply(Main, If(Id = 4, 1, RightAnswer(Id)))
            Quiz.Close(Box)
            Dim Celkem As String = "Celkem: " & Answered & " z 4"
            ' After the fourth answer the end message boxes come instead, so the status line is
            ' not awaited.
            If Answered < 4 Then Quiz.WaitUntil(Function() Quiz.Read(Main, Function() Main.ToolStripStatusLabel3.Text) = Celkem, Celkem)
        Next
        Assert.Equal("Gratuluji Vám, vše bylo zodpovězeno!", Quiz.Answer("OK"))
        Assert.Equal("Zodpovězeno dobře:   3" & vbCrLf & "Zodpovězeno špatně:  1" & vbCrLf & "Celkem zodpovězeno: 4", Quiz.Answer("OK"))
        Return Main
    End Function

    <Fact>
    Public Sub SampleIsPlayedToTheEndThenYesStartsAgainAndNoCloses()
        Quiz.Run(Sub()
                     Dim Main As frmMainMDI = PlaySample(Quiz.Choose("Kdo_to_byl.bq"))
                     Assert.Equal("Bible Quiz:  Kdo to byl?", Quiz.Read(Main, Function() Main.Text))
                     Assert.Equal("Chcete pokračovat?", Quiz.Answer("Yes"))
                     ' Yes brings the picker back. After choosing again, the same main form shows
                     ' zero right, so the counts were reset.
                     Quiz.Choose("Kdo_to_byl.bq")
                     Assert.Equal("Dobře: 0", Quiz.Read(Main, Function() Main.ToolStripStatusLabel1.Text))
                     PlaySample(Main)
                     Assert.Equal("Chcete pokračovat?", Quiz.Answer("No"))
                     Quiz.WaitUntil(Function() Main.IsDisposed, "the main window to close")
                 End Sub)
    End Sub
End Class
