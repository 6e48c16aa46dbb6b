<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The assembly attribute above makes these tests run one at a time.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsSplashThenPickerThenQuestion()
        Quiz.Run(Sub()
                     Dim Splash = Quiz.WaitFor(Of frmSplashScreen)()
                     Quiz.WaitUntil(Function() Quiz.Read(Splash, Function() Splash.lblTitle.Text = "Bible Quiz" AndAlso Splash.lblVersion.Text = "Verze 2.0 Beta"), "the title")
                     Dim Picker = Quiz.WaitFor(Of frmMyOpenFileDialog)()
                     ' The splash must already be hidden once the file picker appears.
                     Assert.False(Splash.Visible)
                     Quiz.WaitUntil(Function() Quiz.Read(Picker, Function() Picker.lvDirFiles.Items.Count) > 0, "the list")
                     ' The picker lists exactly one quiz file.
                     Assert.Equal({"Kdo_to_byl.bq"}, Quiz.Read(Picker, Function() Picker.lvDirFiles.Items.Cast(Of ListViewItem).Select(Function(I) I.Text).ToArray))
                     Dim Main = Quiz.Choose("Kdo_to_byl.bq")
                     ' After that file is chosen, the status bar shows 0 out of 4, and the first
                     ' answer label and the question text are filled.
                     Assert.Equal("Celkem: 0 z 4", Quiz.Read(Main, Function() Main.ToolStripStatusLabel3.Text))
                     Assert.StartsWith("a)  ", Quiz.Read(Main, Function() Main.Lbl2.Text))
                     Assert.StartsWith("Kdo ", Quiz.Read(Main, Function() Main.TextBox1.Text))
                 End Sub)
    End Sub
End Class
