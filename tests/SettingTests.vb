''' <summary>
''' Checks the section-aware access to the settings file and the dialog that stores the Bible
''' folder. The INI tests write throwaway files through Ini and call INIAccess directly. The dialog
''' test drives the running program through Quiz, then checks the settings file and the path that
''' the Bible button opens.
''' </summary>
Public Class SettingTests

    Private Shared Function Ini(ByVal Text As String) As String
        Dim P As String = Path.GetTempFileName
        File.WriteAllText(P, Text)
        Return P
    End Function

    <Fact>
    Public Sub INIReadGivesTheKeyOfItsSection()
        ' The key also appears earlier under [Jine], so the read must be limited to the named
        ' section rather than take the first match in the file.
        Dim P = Ini("[Jine]" & vbLf & "BiblePath_=/jinde/" & vbLf & "[Bible_Path]" & vbLf & "Dalsi=1" & vbLf & "BiblePath_=/bible/" & vbLf)
        Assert.Equal("/bible/", INIAccess.INIRead(P, "Bible_Path", "BiblePath_"))
    End Sub

    <Fact>
    Public Sub INIReadGivesEmptyForMissingFileSectionOrKey()
        Dim P = Ini("[Bible_Path]" & vbLf & "Jiny=/bible/" & vbLf & "[Jine]" & vbLf & "BiblePath_=/jinde/" & vbLf)
        Assert.Equal("", INIAccess.INIRead(P & ".chybi", "Bible_Path", "BiblePath_"))
        Assert.Equal("", INIAccess.INIRead(P, "Chybi", "BiblePath_"))
        ' Here the key exists only under [Jine], so its value must not leak into [Bible_Path].
        Assert.Equal("", INIAccess.INIRead(P, "Bible_Path", "BiblePath_"))
    End Sub

    <Fact>
    Public Sub INIWriteAddsMissingSectionAndKeyAndKeepsTheRest()
        Dim P = Ini("[Jine]" & vbLf & "A=1" & vbLf)
        INIAccess.INIWrite(P, "Bible_Path", "BiblePath_", "/bible/")
        INIAccess.INIWrite(P, "Jine", "B", "2")
        ' The new key goes at the end of its own section, ahead of the new section that was
        ' appended at the end of the file.
        Assert.Equal({"[Jine]", "A=1", "B=2", "[Bible_Path]", "BiblePath_=/bible/"}, File.ReadAllLines(P))
    End Sub

    <Fact>
    Public Sub SettingDialogStoresTheBibleFolderForTheLinks()
        Quiz.Run(Sub()
                     Dim Main = Quiz.Choose("Kdo_to_byl.bq")
                     Dim Setting As frmSetting = Nothing
                     ' The first pass cancels the edit and the second confirms it.
                     For Each Button In {"btnCancel", "btnOK"}
                         Quiz.Act(Main, Sub() Main.CestyToolStripMenuItem.PerformClick())
                         Setting = Quiz.WaitFor(Of frmSetting)()
                         ' Seeing the original folder again on the second pass shows that Cancel
                         ' stored nothing.
                         Quiz.WaitUntil(Function() Quiz.Read(Setting, Function() Setting.tbBiblePath.Text) = "/usr/local/share/bible/", "the stored folder")
                         Quiz.Act(Setting, Sub()
                                               Setting.tbBiblePath.Text = "/srv/bible2/"
                                               CType(Setting.Controls(Button), Button).PerformClick()
                                           End Sub)
                         Quiz.WaitUntil(Function() Not Setting.Visible, "the dialog to close")
                     Next
                     Assert.Contains("BiblePath_=/srv/bible2/", File.ReadAllLines("WindowsApplication1.ini"))
                     Quiz.Act(Main, Sub() Main.tsbBible.PerformClick())
                     Assert.Equal({"/srv/bible2/index.htm"}, Quiz.Opened(1))
                 End Sub)
    End Sub
End Class
