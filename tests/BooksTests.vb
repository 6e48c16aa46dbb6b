''' <summary>
''' Checks that the three book items each open one of two book dialogs and leave only the main
''' window shown. Also checks that Pila maps every book abbreviation to a distinct page stem of
''' letters and digits.
''' </summary>
Public Class BooksTests

    <Fact>
    Public Sub BookDialogsOpenFromMenuAndToolbar()
        Quiz.Run(Sub()
                     Dim Main = Quiz.Choose("Kdo_to_byl.bq")
                     For Each Item As ToolStripItem In {Main.KnihyBibleToolStripMenuItem, Main.tsbKnihy, Main.KdyžToolStripMenuItem}
                         Quiz.Act(Main, Sub() Item.PerformClick())
                         Dim Dialog = Quiz.WaitFor(Of Form)(Function(F) TypeOf F Is frmOBiblihtml OrElse TypeOf F Is frmOBibliDopis)
                         Quiz.Close(Dialog)
                     Next
                     Assert.Equal({"frmMainMDI"}, Quiz.Read(Main, Function() Application.OpenForms.Cast(Of Form).Where(Function(F) F.Visible).Select(Function(F) F.Name).ToArray))
                 End Sub)
    End Sub

    <Fact>
    Public Sub PilaGivesAsciiPageStemsForEveryAbbreviation()
        Using Knihy As New frmOBiblihtml
            ' AOT and ANT are joined with the first entry of each skipped, so uniqueness is
            ' checked across both lists together.
            Dim Books = Knihy.AOT.Skip(1).Concat(Knihy.ANT.Skip(1)).ToArray
            Dim Stems = Books.Select(Function(B) Knihy.Pila(B)).ToArray
            Assert.All(Stems, Sub(S) Assert.Matches("^[0-9A-Za-z]+$", S))
            Assert.Equal(Stems.Length, Stems.Distinct.Count)
            ' Stems lose their diacritics: Ž gives Z, Ř gives R, and Pís gives Pis.
            Assert.Equal({"Z", "Zd", "R", "Pr", "Pis", "Gn"}, {"Ž", "Žd", "Ř", "Př", "Pís", "Gn"}.Select(Function(B) Knihy.Pila(B)))
        End Using
    End Sub
End Class
