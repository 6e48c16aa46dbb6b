''' <summary>
''' Checks the question picker: it lists eleven question files, gives each a topic icon by its name,
''' and shows the matching .txt description or a note that it is missing.
''' </summary>
Public Class PickerTests

    <Fact>
    Public Sub FilesGetTopicIconsAndDescriptions()
        Quiz.Run(Sub()
                     Dim Picker = Quiz.WaitFor(Of frmMyOpenFileDialog)()
                     Quiz.WaitUntil(Function() Quiz.Read(Picker, Function() Picker.lvDirFiles.Items.Count) = 11, "the list")
                     ' Ordinal ordering puts capitals before 'kdo_Kralove.bx', which fixes the
                     ' expected order.
                     Dim Icons = Quiz.Read(Picker, Function() Picker.lvDirFiles.Items.Cast(Of ListViewItem).Select(Function(I) I.Text & " " & I.ImageIndex).OrderBy(Function(S) S, StringComparer.Ordinal).ToArray)
                     ' Every added file is empty, so the icon index comes from the name alone.
                     ' kdo_Kralove gets 1, while Kralove gets 3.
                     Assert.Equal({"Co_znamena.bx 7", "Jine.bx 0", "Kdo_to_byl.bq 1", "Knihy_Bible.bx 8", "Kolik.bx 6", "Kralove.bx 3",
                                   "O_kom.bx 1", "Rostliny.bx 5", "Zeny.bx 2", "Zvirata.bx 4", "kdo_Kralove.bx 1"}, Icons)

                     Quiz.Act(Picker, Sub() Picker.lvDirFiles.FindItemWithText("Kdo_to_byl.bq").Selected = True)
                     Quiz.WaitUntil(Function() Quiz.Read(Picker, Function() Picker.tbDesc.Text) = File.ReadAllText("Kdo_to_byl.txt"), "the description")
                     Quiz.Act(Picker, Sub() Picker.lvDirFiles.FindItemWithText("Zeny.bx").Selected = True)
                     ' This note has a space before the file name, unlike the message from the
                     ' main window's info button.
                     Quiz.WaitUntil(Function() Quiz.Read(Picker, Function() Picker.tbDesc.Text) = "Soubor s detailním popisem otázek Zeny.txt nebyl nalezen.", "the missing description")
                 End Sub,
                 Sub(Folder)
                     For Each Name In {"Co_znamena", "Jine", "Knihy_Bible", "Kolik", "Kralove", "kdo_Kralove", "O_kom", "Rostliny", "Zeny", "Zvirata"}
                         File.WriteAllText(Path.Combine(Folder, Name & ".bx"), "")
                     Next
                 End Sub)
    End Sub
End Class
