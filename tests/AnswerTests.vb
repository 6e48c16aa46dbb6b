''' <summary>
''' Answers questions from a three-line plain question file and checks the verdict and Doplněk text
''' in the answer dialog, the status bar's right and wrong counts, and the Bible references that
''' become links. Prepare writes the file, and Id reads the shown question's number from lblID. Each
''' test works the program through Quiz.
''' </summary>
Public Class AnswerTests

    Private Shared Sub Prepare(ByVal Folder As String)
        ' Each line has 20 fields split by '|'. Fields 3 to 7 hold answers a to e, field 8 holds
        ' the right letter 'a', field 9 holds references, and field 10 holds the Doplněk. Question
        ' 3 has no references.
        Quiz.Questions(Folder, "Odkazy.bx",
                       "1|Otázka?|Ano|Ne||||a|Gn 3,15; Ž 23|Doplněk 1||||||||||",
                       "2|Otázka?|Ano|Ne||||a|Gn 3,15; Ž 23|Doplněk 2||||||||||",
                       "3|Otázka?|Ano|Ne||||a||Doplněk 3||||||||||")
    End Sub

    Private Shared Function Id(ByVal Main As frmMainMDI) As String
        ' lblID's text has a three-character prefix before the number, which Substring(3) drops.
        Return Quiz.Read(Main, Function() Main.lblID.Text).Substring(3)
    End Function

    <Fact>
    Public Sub RightAndWrongAnswersAreShownAndCounted()
        Quiz.Run(Sub()
                     Dim Main = Quiz.Choose("Odkazy.bx")
                     ' Index 0 checks the first answer, which every line marks right.
                     Dim Box = Quiz.Reply(Main, 0)
                     Assert.Contains(Quiz.Read(Box, Function() Box.lblSpravne.Text), {"Správně!", "Výborně!"})
                     Assert.Equal("Doplněk " & Id(Main), Quiz.Read(Box, Function() Box.tbAnswer.Text))
                     Quiz.Close(Box)
                     ' The counts are read only after the dialog has closed.
                     Assert.Equal({"Dobře: 1", "Špatně: 0"}, Quiz.Read(Main, Function() {Main.ToolStripStatusLabel1.Text, Main.ToolStripStatusLabel2.Text}))

                     Box = Quiz.Reply(Main, 1)
                     ' Index 1 checks 'Ne', which is wrong, and Lbl2 is expected to be light green
                     ' while this dialog is still open.
                     Assert.Contains(Quiz.Read(Box, Function() Box.lblSpravne.Text), {"Špatně!", "Lituji, není tomu tak!"})
                     Assert.Equal(Color.LightGreen, Quiz.Read(Main, Function() Main.Lbl2.BackColor))
                     Quiz.Close(Box)
                     Assert.Equal({"Dobře: 1", "Špatně: 1"}, Quiz.Read(Main, Function() {Main.ToolStripStatusLabel1.Text, Main.ToolStripStatusLabel2.Text}))
                 End Sub, AddressOf Prepare)
    End Sub

    ''' <summary>
    ''' Every order of the three questions shows a dialog after one with links, so links that
    ''' stayed from an earlier answer would be seen.
    ''' </summary>
    <Fact>
    Public Sub ReferencesBecomeLinksThatOpenTheBiblePage()
        Quiz.Run(Sub()
                     Dim Main = Quiz.Choose("Odkazy.bx")
                     Dim Clicked As Boolean = False
                     For Question As Integer = 1 To 3
                         ' The id is read before Reply, while its question is still shown. 'Ž 23'
                         ' is expected back as 'Z 23'.
                         Dim Expected As String() = If(Id(Main) = "3", {}, {"Gn 3,15", "Z 23"})
                         Dim Box = Quiz.Reply(Main, 0)
                         ' Only link labels whose names start with 'b' are taken, and they are
                         ' sorted by name so the order is fixed.
                         Dim Links = Quiz.Read(Box, Function() Box.Controls.OfType(Of LinkLabel).Where(Function(L) L.Name.StartsWith("b")).OrderBy(Function(L) L.Name).ToArray)
                         Assert.Equal(Expected, Links.Select(Function(L) L.Text))
                         ' Links are clicked for the first question that has them and no other.
                         ' Opened(2) waits for both log lines, which are sorted because the two
                         ' clicks may log in either order.
                         If Links.Length > 0 AndAlso Not Clicked Then
                             For Each Link In Links
                                 Quiz.Raise(Link, "OnClick", EventArgs.Empty)
                             Next
                             Assert.Equal({"/usr/local/share/bible/Gn3.htm#15", "/usr/local/share/bible/Z23.htm#1"}, Quiz.Opened(2).OrderBy(Function(S) S))
                             Clicked = True
                         End If
                         Quiz.Close(Box)
                     Next
                     ' Once all three questions are answered, two summaries are acknowledged and
                     ' No declines going on, so the program ends and Run can return.
                     Quiz.Answer("OK")
                     Quiz.Answer("OK")
                     Quiz.Answer("No")
                 End Sub, AddressOf Prepare)
    End Sub
End Class
