''' <summary>
''' Shows a dialog that lists life situations, each followed by links to local Bible chapter pages
''' under frmMainMDI.BiblePath. On load the form writes its HTML into the embedded browser. Once
''' that document has loaded, each link gets an onclick handler that passes its href to a separate
''' Internet Explorer process, and the browser's own new-window request is cancelled. The OK button
''' closes the form with an OK result. Two public arrays hold book abbreviations indexed from one.
''' </summary>
Public Class frmOBibliDopis
    ''' <summary>
    ''' Index 0 is an empty placeholder, so book number n reads AOT(n) directly. New String(39)
    ''' gives indices 0 to 39: the placeholder plus 39 abbreviations.
    ''' </summary>
    Public AOT As String() = New String(39) {"", "Gn", "Ex", "Lv", "Nu", "Dt", "Joz", "Sd", "Rt", "1S", "2S", "1Kr", "2Kr", "1Pa", "2Pa", "Ezd", "Neh", "Est", "Jb", "Ž", "Př", "Kaz", "Pís", "Iz", "Jr", "Pl", "Ez", "Da", "Oz", "Jl", "Am", "Abd", "Jon", "Mi", "Na", "Abk", "Sf", "Ag", "Za", "Mal"}
    ''' <summary>
    ''' Same layout as AOT: New String(27) gives the empty index 0 plus 27 abbreviations at indices
    ''' 1 to 27.
    ''' </summary>
    Public ANT As String() = New String(27) {"", "Mt", "Mk", "L", "J", "Sk", "Ř", "1K", "2K", "Ga", "Ef", "Fp", "Ko", "1Te", "2Te", "1Tm", "2Tm", "Tt", "Fm", "Žd", "Jk", "1Pt", "2Pt", "1J", "2J", "3J", "Ju", "Zj"}

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Setting DialogResult before closing lets a caller that used ShowDialog read OK as the
        ' result.
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub frmOBibli_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Knihy Bible"
        ' The icon is taken from the main form so the dialog matches it.
        Me.Icon = frmMainMDI.Icon
        Me.BackColor = Color.White

        ' Each href is BiblePath joined directly to a file name such as "Z23.htm", with no
        ' separator added. BiblePath must therefore already end with a path separator; for
        ' example, "C:\Bible\" yields "C:\Bible\Z23.htm". Assigning DocumentText loads the page
        ' asynchronously, so the links do not exist yet at this point. Handlers are attached in
        ' DocumentCompleted instead.
        WebBrowser1.DocumentText = "<body bgcolor=white><html><font face=tahoma ><small>Hledáš-li pokoj: <a target='_blank' href ='" & frmMainMDI.BiblePath & "R5.htm'>ep.Římanům 5,1-2</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "J14.htm'>ev Jana 14</a><br>Jestliže se Ti všechno daří podle Tvých přání: <a target='_blank' href ='" & frmMainMDI.BiblePath & "Z33.htm'>Žalm 33</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "1Tm6.htm'>1. ep.Timoteovi 6</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Jk2.htm'>ep. Jakuba 2,1-17</a><br>Začínáš-li nějaký nový úkol: <a target='_blank' href ='" & frmMainMDI.BiblePath & "Z1.htm'>Žalm 1</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Pr16.htm'>Přísloví 16</a><br>Chceš-li správně jednat s lidmi: <a target='_blank' href ='" & frmMainMDI.BiblePath & "R12.htm'>ep.Římanům 12</a><br>Máš-li starost o členy své rodiny: <a target='_blank' href ='" & frmMainMDI.BiblePath & "Z121.htm'>Žalm 121</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Iz40.htm'>Izaiáš 40</a><br>Jsi-li sklíčený: <a target='_blank' href ='" & frmMainMDI.BiblePath & "Z23.htm'>Žalm 23</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Z42.htm'>Žalm 42</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Z43.htm'>Žalm 43</a><br>Vzrůstají-li těžkosti: <a target='_blank' href ='" & frmMainMDI.BiblePath & "2Tm3.htm'>2.ep.Timoteovi 3</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Zd13.htm'>ep. Židům 13</a><br>Když se přátelé od Tebe odvracejí: <a target='_blank' href ='" & frmMainMDI.BiblePath & "Mt5.htm'>ev. Matouše 5</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "1K13.htm'>1.ep. Korintským 13</a><br>Když se blíží pokušení: <a target='_blank' href ='" & frmMainMDI.BiblePath & "Z15.htm'>Žalm 15</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Z19.htm'>Žalm 19</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Z139.htm'>Žalm 139</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Mt4.htm'>ev. Matouše 4</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Jk1.htm'>ep. Jakuba 1</a><br>Když se Ti zdá, že je všeho už přespříliš: <a target='_blank' href ='" & frmMainMDI.BiblePath & "Z34.htm'>Žalm 34</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Z71.htm'>Žalm 71</a><br>Nemůžeš-li usnout: <a target='_blank' href ='" & frmMainMDI.BiblePath & "Z4.htm'>Žalm 4</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Z56.htm'>Žalm 56</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Z130.htm'>Žalm 130</a><br>Když jsi měl nějaký spor:  <a target='_blank' href ='" & frmMainMDI.BiblePath & "Mt18.htm'>ev. Matouše 18</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Ef4.htm'>ep.Efezským 4</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Jk4.htm'>ep.Jakuba 4</a><br>Jestliže ses unavil: <a target='_blank' href ='" & frmMainMDI.BiblePath & "Z75.htm'>Žalm 75,1-8</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Mt11.htm'>ev. Matouše 11,28-30</a><br>Když si přeješ odpuštění: <a target='_blank' href ='" & frmMainMDI.BiblePath & "L15.htm'>ev. Lukáše 15.</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Fm1.htm'>ep Filemonovi</a><br>Jsi-li nemocen anebo v bolestech: <a target='_blank' href ='" & frmMainMDI.BiblePath & "Z6.htm'>Žalm 6</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Z39.htm'>Žalm 39</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Z41.htm'>Žalm 41</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Z67.htm'>Žalm 67</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Iz26.htm'>Izaiáš 26</a><br>Je-li Tvá víra slabá: <a target='_blank' href ='" & frmMainMDI.BiblePath & "Z126.htm'>Žalm 126</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Z146.htm'>Žalm 146</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Zd11.htm'>ep.Židům 11</a><br>Když s Ti zdá, že je Bůh velice daleko:  <a target='_blank' href ='" & frmMainMDI.BiblePath & "Z25.htm'>Žalm 25</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Z125.htm'>Žalm 125</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Z130.htm'>Žalm 130</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "L10.htm'>ev. Lukáše 10</a><br>Jsi-li sám a cítíš se nejistý: <a target='_blank' href ='" & frmMainMDI.BiblePath & "Z27.htm'>Žalm 27</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Z91.htm'>Žalm 91</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "L8.htm'>ev. Lukáše 8</a><br>Bojíš-li se smrti:  <a target='_blank' href ='" & frmMainMDI.BiblePath & "J11.htm'>ev. Jana 11</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "J17.htm'>ev. Jana 17</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "J20.htm'>ev. Jana 20</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "2K5.htm'>2.ep. Korintským 5</a><br>Jestliže jsi zhřešil:  <a target='_blank' href ='" & frmMainMDI.BiblePath & "Z51.htm'>Žalm 51</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "Iz53.htm'>Izaiáš 53</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "J3.htm'>ev. Jana 3</a>&nbsp;<a target='_blank' href ='" & frmMainMDI.BiblePath & "1J1.htm'>1. ep. Jana 1.</a><br><br><i>Z sešítku o Bibli 'Dopis tobě'</i></body></html>"


    End Sub

    Private Sub WebBrowser1_DocumentCompleted( _
ByVal sender As Object, _
ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) _
Handles WebBrowser1.DocumentCompleted

        ' This runs only after the page written in Load has finished loading, so Document.Links
        ' now holds every anchor in that HTML.
        For Each link As HtmlElement In WebBrowser1.Document.Links
            link.AttachEventHandler("onclick", AddressOf LinkClicked1)
        Next
    End Sub

    Private Sub LinkClicked1(ByVal sender As Object, ByVal e As EventArgs)
        ' The clicked anchor is found through ActiveElement rather than sender. This relies on the
        ' anchor having focus at the moment its onclick fires.
        Dim link As HtmlElement = WebBrowser1.Document.ActiveElement
        Dim l As String = link.GetAttribute("href")
        ' The href value is passed as the command-line argument to iexplore, which opens the
        ' chapter page in its own window.
        Process.Start("iexplore", l)
    End Sub

    ''' <summary>
    ''' Every anchor carries target='_blank', so a click raises this event in addition to the
    ''' onclick handler attached above.
    ''' </summary>
    Private Sub WebBrowser1_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowser1.NewWindow
        ' The started process opens the link, so the control's own new window is cancelled.
        e.Cancel = True
    End Sub
End Class
