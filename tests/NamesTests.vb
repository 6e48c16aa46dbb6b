''' <summary>
''' Works the two name-list dialogs through their menu items, toolbar buttons and swap links. One
''' dialog lists pairs as 'Izajáš =&gt; Izaiáš' and the other lists them reversed. Also checks that
''' the literature list shows its titles in italics.
''' </summary>
Public Class NamesTests

    Private Shared Sub Swap(ByVal Link As LinkLabel)
        ' OnLinkClicked is protected, so Raise invokes it with the label's first link, as a click
        ' would.
        Quiz.Raise(Link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Link.Links(0)))
    End Sub

    <Fact>
    Public Sub NamesDialogsCloseTheOtherDirectionAndOpenTheReverseAndSources()
        Quiz.Run(Sub()
                     Dim Main = Quiz.Choose("Kdo_to_byl.bq")
                     Quiz.Act(Main, Sub() Main.JmenaBibleEkumenickaKralickaToolStripMenuItem.PerformClick())
                     Dim EkuKra = Quiz.WaitFor(Of frmNamesEkuKra)()
                     Assert.Contains("Izajáš => Izaiáš", Quiz.Read(EkuKra, Function() EkuKra.rtbNames.Text))
                     ' The swap leaves EkuKra open, so its literature link can still be used.
                     ' KraEku stays open for the toolbar check further down.
                     Swap(EkuKra.llswap)
                     Dim KraEku = Quiz.WaitFor(Of frmNamesKraEku)()
                     Assert.Contains("Izaiáš => Izajáš", Quiz.Read(KraEku, Function() KraEku.rtbNames.Text))

                     Swap(EkuKra.llLiteratura)
                     Dim Literatura = Quiz.WaitFor(Of frmLiteratura)()
                     Dim Titles = {"Bible kralická", "Bible ekumenická", "Kdo je kdo v Bibli.", "Biblický slovník.",
                                   "O Novém zákoně.", "Starý zákon mluví.", "Biblické otázky.", "Biblické hádanky."}
                     Dim Rtb = Literatura.rtbLiter
                     ' Rtb.Find selects each title, so SelectionFont then reports that title's
                     ' font. The wait allows for text that is still being formatted.
                     Quiz.WaitUntil(Function() Titles.All(Function(T) Quiz.Read(Rtb, Function() Rtb.Find(T) >= 0 AndAlso Rtb.SelectionFont.Italic)), "the titles in italics")
                     Quiz.Close(Literatura)
                     Quiz.Close(EkuKra)

                     ' The toolbar's button closes the open reverse dialog before it shows its own.
                     Assert.True(KraEku.Visible)
                     Quiz.Act(Main, Sub() Main.tsbEkuKra.PerformClick())
                     EkuKra = Quiz.WaitFor(Of frmNamesEkuKra)()
                     Assert.False(KraEku.Visible)
                     Quiz.Close(EkuKra)

                     ' The same is checked the other way: KraEku's swap opens EkuKra, and
                     ' tsbKraEku then hides it.
                     Quiz.Act(Main, Sub() Main.JmenaBibleKralickaEkumenickaToolStripMenuItem.PerformClick())
                     KraEku = Quiz.WaitFor(Of frmNamesKraEku)()
                     Swap(KraEku.llswap)
                     EkuKra = Quiz.WaitFor(Of frmNamesEkuKra)()
                     Quiz.Close(KraEku)
                     Quiz.Act(Main, Sub() Main.tsbKraEku.PerformClick())
                     KraEku = Quiz.WaitFor(Of frmNamesKraEku)()
                     Assert.False(EkuKra.Visible)
                     Quiz.Close(KraEku)
                 End Sub)
    End Sub
End Class
