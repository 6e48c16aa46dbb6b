''' <summary>
''' Feeds a malformed question file, or no file at all, and checks the exact Czech message and that
''' the program ends.
''' </summary>
Public Class DataErrorTests

    <Fact>
    Public Sub LineWithoutTwentyFieldsIsReported()
        Quiz.Run(Sub()
                     Quiz.Pick("Chybna.bx")
                     Assert.Equal("Chyba v datech, nespravny pocet polozek v souboru: " & vbCrLf & "Chybna.bx" & vbCrLf & "na radku: 2", Quiz.Answer("OK"))
                     Quiz.WaitUntil(Function() Application.OpenForms.Count = 0, "the program to end")
                 End Sub,
                 Sub(Folder) Quiz.Questions(Folder, "Chybna.bx", "1|Otázka?|Ano|Ne||||a||||||||||||", "2|Otázka?|Ano|Ne||||a|||||||||||", "3|Otázka?|Ano|Ne||||a|||||||||||||"))
    End Sub

    <Fact>
    Public Sub RightAnswerOtherThanAToEIsReported()
        Quiz.Run(Sub()
                     ' The file loads and its question is shown. The letter 'F' is reported only
                     ' once an answer is submitted with btnOK.
                     Dim Main = Quiz.Choose("Pismeno.bx")
                     Quiz.Act(Main, Sub() Main.btnOK.PerformClick())
                     Assert.Equal("Chyba v datech. Je zadana jina odpoved nez a, b, c, d, e. Končím...", Quiz.Answer("OK"))
                     Quiz.WaitUntil(Function() Application.OpenForms.Count = 0, "the program to end")
                 End Sub,
                 Sub(Folder) Quiz.Questions(Folder, "Pismeno.bx", "1|Otázka?|Ano|Ne||||F||||||||||||"))
    End Sub

    <Fact>
    Public Sub LeavingThePickerWithoutAFileEndsTheProgram()
        Quiz.Run(Sub()
                     ' Pick(Nothing) presses OK with nothing selected, and that message starts
                     ' with a space. The Cancel path below gives the same text without one.
                     Quiz.Pick(Nothing)
                     Assert.Equal(" Nebyl vybrán žádný soubor s otázkami, končím.", Quiz.Answer("OK"))
                 End Sub)
        Quiz.Run(Sub()
                     Dim Picker = Quiz.WaitFor(Of frmMyOpenFileDialog)()
                     Quiz.Act(Picker, Sub() Picker.btnCancel.PerformClick())
                     Assert.Equal("Nebyl vybrán žádný soubor s otázkami, končím.", Quiz.Answer("OK"))
                 End Sub)
    End Sub
End Class
