''' <summary>
''' Works the main window's info button, its end command, and its about and description dialogs.
''' Checks the message texts, the sums shown on ending, and the lines that the link clicks leave in
''' the iexplore log.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub InfoButtonShowsTheDescriptionOrItsAbsence()
        Quiz.Run(Sub()
                     Dim Main = Quiz.Choose("Kdo_to_byl.bq")
                     Quiz.Act(Main, Sub() Main.tsbInfo.PerformClick())
                     ' The first press shows the .txt beside the question file. After it is
                     ' deleted, the second press reports it missing, with no space before the
                     ' name.
                     Assert.Equal(File.ReadAllText("Kdo_to_byl.txt"), Quiz.Answer("OK"))
                     File.Delete("Kdo_to_byl.txt")
                     Quiz.Act(Main, Sub() Main.tsbInfo.PerformClick())
                     Assert.Equal("Soubor s detailním popisem otázekKdo_to_byl.txt nebyl nalezen.", Quiz.Answer("OK"))
                 End Sub)
    End Sub

    <Fact>
    Public Sub KonecAsksThenSumsUpAndCloses()
        Quiz.Run(Sub()
                     Dim Main = Quiz.Choose("Kdo_to_byl.bq")
                     ' The table gives the right answer's index by question id, so whichever
                     ' question comes first is answered right, as the summary's 1 and 0 need.
                     Dim Right = {0, 0, 1, 2, 0}(CInt(Quiz.Read(Main, Function() Main.lblID.Text).Substring(3)))
                     Quiz.Close(Quiz.Reply(Main, Right))
                     Quiz.Act(Main, Sub() Main.ToolStripMenuItem11.PerformClick())
                     ' No keeps the program running, which the still visible main window shows.
                     Assert.Equal("Opravdu chcete skončit?", Quiz.Answer("No"))
                     Assert.True(Quiz.Read(Main, Function() Main.Visible))
                     Quiz.Act(Main, Sub() Main.ToolStripMenuItem11.PerformClick())
                     Quiz.Answer("Yes")
                     ' This summary on ending starts with 'Gratuluji!' and words its total
                     ' differently from the one after the last question.
                     Assert.Equal("Gratuluji!" & vbCrLf & vbCrLf & "Zodpovězeno dobře:   1" & vbCrLf & "Zodpovězeno špatně:  0" & vbCrLf & "Zodpovězeno celkem: 1", Quiz.Answer("OK"))
                     Quiz.WaitUntil(Function() Main.IsDisposed, "the main window to close")
                 End Sub)
    End Sub

    <Fact>
    Public Sub AboutAndPopisOpenAndAboutLinksReachTheBrowser()
        Quiz.Run(Sub()
                     Dim Main = Quiz.Choose("Kdo_to_byl.bq")
                     Quiz.Act(Main, Sub() Main.OProgramuToolStripMenuItem.PerformClick())
                     Dim About = Quiz.WaitFor(Of frmAbout)()
                     Quiz.WaitUntil(Function() Quiz.Read(About, Function() About.lblTitle.Text = "Bible Quiz" AndAlso About.lblVersion.Text = "Verze 2.0 Beta"), "the title")
                     For Each Link In {About.llURL, About.llMail}
                         Quiz.Raise(Link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Link.Links(0)))
                     Next
                     ' Sorting the log lines by length matches the expected order of MyURL then
                     ' MyMail, whichever click logged first.
                     Assert.Equal({Main.MyURL, Main.MyMail}, Quiz.Opened(2).OrderBy(Function(S) S.Length))
                     Quiz.Close(About)
                     For Each Item As ToolStripItem In {Main.Description, Main.tsbHelp}
                         Quiz.Act(Main, Sub() Item.PerformClick())
                         Dim Popis = Quiz.WaitFor(Of frmPopis)()
                         Assert.Contains("Konec", Quiz.Read(Popis, Function() Popis.rtbPopis.Text))
                         Quiz.Close(Popis)
                     Next
                 End Sub)
    End Sub
End Class
