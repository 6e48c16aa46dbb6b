''' <summary>
''' Shows a dialog listing the books of the Bible in two embedded browser panes, one for each
''' Testament, where each row pairs a Czech book title with a link to that book's first-chapter
''' page. The Load handler builds both pages as HTML strings from the AOT and ANT abbreviation
''' arrays. It turns each abbreviation into a file-name stem with Pila and prefixes
''' frmMainMDI.BiblePath. When each page finishes loading, its DocumentCompleted handler hooks every
''' link's click to a handler that reads the clicked anchor's href and starts an iexplore process
''' with it. The anchors ask for a new window, and the shared NewWindow handler cancels it, so the
''' panes keep showing the list.
''' </summary>
Public Class frmOBiblihtml
    ''' <summary>
    ''' Old Testament abbreviations in the order the rows appear on the first page. Index 0 holds an
    ''' empty string so that index n is the nth row; the 39 books sit at indexes 1 to 39, and the
    ''' Load handler reads only those indexes, each exactly once. Each entry serves two purposes: as
    ''' written it is the visible link text, and after Pila it is the stem of the page's file name.
    ''' Codes with diacritics, such as "Ž", "Př" and "Pís", therefore show accented text but link to
    ''' plain-letter files.
    ''' </summary>
    Public AOT() As String = {"", "Gn", "Ex", "Lv", "Nu", "Dt", "Joz", "Sd", "Rt", "1S", "2S", "1Kr", "2Kr", "1Pa", "2Pa", _
                    "Ezd", "Neh", "Est", "Jb", "Ž", "Př", "Kaz", "Pís", "Iz", "Jr", "Pl", "Ez", "Da", "Oz", "Jl", "Am", "Abd", "Jon", "Mi", "Na", "Abk", "Sf", "Ag", "Za", "Mal"}
    ''' <summary>
    ''' New Testament abbreviations, laid out the same way as AOT. Index 0 is an empty placeholder
    ''' and the 27 books sit at indexes 1 to 27, each read once by the Load handler for the second
    ''' page. "Ř" and "Žd" are the entries here that Pila changes; the rest are passed to the file
    ''' name unchanged. Because the array is read only while Load builds the HTML, changing an entry
    ''' after the form has loaded does not change the links already on screen.
    ''' </summary>
    Public ANT() As String = {"", "Mt", "Mk", "L", "J", "Sk", "Ř", "1K", "2K", "Ga", "Ef", "F", "Ko", "1Te", "2Te", "1Tm", "2Tm", "Tt", "Fm", "Žd", "Jk", "1Pt", "2Pt", "1J", "2J", "3J", "Ju", "Zj"}
    ''' <summary>
    ''' Closes the dialog with an OK result. This is the only way the shown code ends the dialog;
    ''' the link clicks never close it.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' The DialogResult set here is the value a caller of ShowDialog receives, so a caller can
        ' tell this exit apart from closing the window by other means.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        ' Close follows the result assignment so the OK value is already in place when the form
        ' closes.
        Me.Close()
    End Sub
    ''' <summary>
    ''' Runs once before the form is first shown and builds everything the dialog displays: the
    ''' title, the icon, the colours and the full HTML of both panes. The link targets are fixed at
    ''' this moment from the current value of frmMainMDI.BiblePath and the two arrays. Setting
    ''' DocumentText only starts loading, and the links get their click handlers later, in the
    ''' DocumentCompleted handlers. That is why no link handling is attached here.
    ''' </summary>
    Private Sub frmOBibli_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title is the Czech caption for the dialog; the page headings come from the HTML
        ' below.
        Me.Text = "Knihy Bible"
        ' Reuses frmMainMDI's icon so this dialog shows the same icon in its title bar.
        Me.Icon = frmMainMDI.Icon
        ' The form is white, and the BackColor assignments to both browsers and the bgcolor
        ' attribute in each page's body use the same white, so the panes and the form share one
        ' background.
        Me.BackColor = Color.White
        ' Gives the first pane the same background as the form, which was set to white on the line
        ' above.
        Me.WebBrowser1.BackColor = Me.BackColor
        ' Does the same for the second pane, so both panes match the form.
        Me.WebBrowser2.BackColor = Me.BackColor
        ' Builds the Old Testament page as one string. A heading row in red comes first, then one
        ' two-cell row per book: the Czech title as text and an anchor whose href is BiblePath,
        ' then Pila of the abbreviation, then "1.htm". For example, Genesis gives BiblePath &
        ' "Gn1.htm" with link text "Gn". Psalms, stored as "Ž", gives BiblePath & "Z1.htm" while
        ' the text still reads "Ž". BiblePath is joined with no separator, so it must already end
        ' with one for the file name to land inside that folder. Every anchor carries
        ' target='_blank', which is what triggers the NewWindow handler when clicked.
        Me.WebBrowser1.DocumentText = "<body bgcolor=white>" & _
                                        "<html><font face=tahoma >" & _
                                        "<small>" & _
                                        "<small>" & _
                                        "<small>" & _
                                        "<table>" & _
                                            "<tr>" & _
                                                "<td>" & _
                                                    "<b>" & _
                                                        "<h3>" & _
                                                            "<font color=red>" & _
                                                                "Starý zákon" & _
                                                            "</font>" & _
                                                        "</h3>" & _
                                                    "</b>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                            "<tr>" & _
                                                "<td>" & _
                                                    "1. Mojžíšova (Genesis)" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(1)) & "1.htm'>" & AOT(1) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "2. Mojžíšova (Exodus)" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(2)) & "1.htm'>" & AOT(2) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "3. Mojžíšova (Leviticus)" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(3)) & "1.htm'>" & AOT(3) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "4. Mojžíšova (Numeri)" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(4)) & "1.htm'>" & AOT(4) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "5. Mojžíšova (Deuteronomium)" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(5)) & "1.htm'>" & AOT(5) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Jozue" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(6)) & "1.htm'>" & AOT(6) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Soudců" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(7)) & "1.htm'>" & AOT(7) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Rút" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(8)) & "1.htm'>" & AOT(8) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "1. Samuelova" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(9)) & "1.htm'>" & AOT(9) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "2. Samuelova" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(10)) & "1.htm'>" & AOT(10) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "1. Královská" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(11)) & "1.htm'>" & AOT(11) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "2. Královská" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(12)) & "1.htm'>" & AOT(12) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "1. Paralipomenon" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(13)) & "1.htm'>" & AOT(13) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "2. Paralipomenon" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(14)) & "1.htm'>" & AOT(14) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Ezdráš" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(15)) & "1.htm'>" & AOT(15) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Nehemiáš" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(16)) & "1.htm'>" & AOT(16) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Ester" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(17)) & "1.htm'>" & AOT(17) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Job" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(18)) & "1.htm'>" & AOT(18) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Žalmy" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(19)) & "1.htm'>" & AOT(19) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Přísloví" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(20)) & "1.htm'>" & AOT(20) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Kazatel" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(21)) & "1.htm'>" & AOT(21) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Píseň písní" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(22)) & "1.htm'>" & AOT(22) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Izaiáš" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(23)) & "1.htm'>" & AOT(23) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Jeremiáš" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(24)) & "1.htm'>" & AOT(24) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Pláč" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(25)) & "1.htm'>" & AOT(25) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Ezechiel" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(26)) & "1.htm'>" & AOT(26) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Daniel" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(27)) & "1.htm'>" & AOT(27) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Ozeáš" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(28)) & "1.htm'>" & AOT(28) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Joel" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(29)) & "1.htm'>" & AOT(29) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Ámos" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(30)) & "1.htm'>" & AOT(30) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Abdiáš" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(31)) & "1.htm'>" & AOT(31) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Jonáš" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(32)) & "1.htm'>" & AOT(32) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Micheáš" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(33)) & "1.htm'>" & AOT(33) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Nahum" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(34)) & "1.htm'>" & AOT(34) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Abakuk" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(35)) & "1.htm'>" & AOT(35) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Sofoniáš" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(36)) & "1.htm'>" & AOT(36) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Ageus" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(37)) & "1.htm'>" & AOT(37) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Zachariáš" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(38)) & "1.htm'>" & AOT(38) & "</a>" & _
                                                "</td>" & _
                                            "</tr>" & _
                                             "<tr>" & _
                                                "<td>" & _
                                                    "Malachiáš" & _
                                                "</td>" & _
                                                 "<td>" & _
                                                    "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(AOT(39)) & "1.htm'>" & AOT(39) & "</a>" & _
                                                "</td>" & _
                                            "</tr>"

        ' Builds the New Testament page in the same shape as the first: a red heading row, then 27
        ' rows, each with the Czech title and an anchor to BiblePath & Pila(ANT(n)) & "1.htm". For
        ' example, Romans, stored as "Ř", links to BiblePath & "R1.htm" with text "Ř", and
        ' Hebrews, stored as "Žd", links to BiblePath & "Zd1.htm". Matthew, "Mt", needs no change
        ' and links to BiblePath & "Mt1.htm". As with the first pane, assigning DocumentText only
        ' starts the load, and the pane's DocumentCompleted handler attaches the click handling
        ' once it finishes.
        Me.WebBrowser2.DocumentText = "<body bgcolor=white>" & _
                                      "<html><font face=tahoma >" & _
                                      "<small>" & _
                                        "<small>" & _
                                            "<small>" & _
                                                "<table>" & _
                                                    "<tr>" & _
                                                        "<td>" & _
                                                            "<b>" & _
                                                                "<h3>" & _
                                                                    "<font color=red>" & _
                                                                        "Nový zákon" & _
                                                                    "</font>" & _
                                                                "</h3>" & _
                                                            "</b>" & _
                                                        "</td>" & _
                                                    "</tr>" & _
                                                    "<tr>" & _
                                                        "<td>" & _
                                                            "Matoušovo evangelium" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(1)) & "1.htm'>" & ANT(1) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "Markovo evangelium" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(2)) & "1.htm'>" & ANT(2) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "Lukášovo evangelium" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(3)) & "1.htm'>" & ANT(3) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "Janovo evangelium" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(4)) & "1.htm'>" & ANT(4) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "Skutky apoštolské" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(5)) & "1.htm'>" & ANT(5) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "List Římanům" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(6)) & "1.htm'>" & ANT(6) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "1. list Korintským" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(7)) & "1.htm'>" & ANT(7) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "2. list Korintským" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(8)) & "1.htm'>" & ANT(8) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "List Galatským" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(9)) & "1.htm'>" & ANT(9) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "List Efezským" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(10)) & "1.htm'>" & ANT(10) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "List Filipským" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(11)) & "1.htm'>" & ANT(11) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "List Koloským" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(12)) & "1.htm'>" & ANT(12) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "1. list Tesalonickým" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(13)) & "1.htm'>" & ANT(13) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "2. list Tesalonickým" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(14)) & "1.htm'>" & ANT(14) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "1. list Timoteovi" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(15)) & "1.htm'>" & ANT(15) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "2. list Timoteovi" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(16)) & "1.htm'>" & ANT(16) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "List Titovi" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(17)) & "1.htm'>" & ANT(17) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "List Filemonovi" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(18)) & "1.htm'>" & ANT(18) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "List Židům" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(19)) & "1.htm'>" & ANT(19) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "List Jakubův" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(20)) & "1.htm'>" & ANT(20) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "1. list Petrův" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(21)) & "1.htm'>" & ANT(21) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "2. list Petrův" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(22)) & "1.htm'>" & ANT(22) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "1. list Janův" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(23)) & "1.htm'>" & ANT(23) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "2. list Janův" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(24)) & "1.htm'>" & ANT(24) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "3. list Janův" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(25)) & "1.htm'>" & ANT(25) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "List Judův" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(26)) & "1.htm'>" & ANT(26) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>" & _
                                                     "<tr>" & _
                                                        "<td>" & _
                                                            "Zjevení Janovo" & _
                                                        "</td>" & _
                                                        "<td>" & _
                                                            "<a target='_blank' href ='" & frmMainMDI.BiblePath & Pila(ANT(27)) & "1.htm'>" & ANT(27) & "</a>" & _
                                                        "</td>" & _
                                                     "</tr>"
    End Sub

    ''' <summary>
    ''' Runs after the first pane finishes loading the HTML set in Load. Only now does
    ''' Document.Links hold the anchors, which is why the handlers are attached here rather than in
    ''' Load. The shown code sets this pane's DocumentText once, so each anchor gets one handler. A
    ''' further load of the pane would run this again over that new document's links.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Document.Links yields the anchor elements of the loaded page, which here are the 39 book
        ' links of the first pane.
        For Each link As HtmlElement In WebBrowser1.Document.Links
            ' Attaches LinkClicked1, not LinkClicked2, because that handler reads the active
            ' element from WebBrowser1's document. Attaching the other one would read the wrong
            ' pane and find no clicked anchor there.
            link.AttachEventHandler("onclick", AddressOf LinkClicked1)
        Next
    End Sub
    ''' <summary>
    ''' Mirror of the first pane's handler for the New Testament pane. It runs after the HTML from
    ''' Load has loaded, so its 27 anchors are present in Document.Links.
    ''' </summary>
    Private Sub WebBrowser2_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser2.DocumentCompleted
        ' Walks the anchors of the second pane's document only, leaving the first pane's links
        ' with their own handler.
        For Each link As HtmlElement In WebBrowser2.Document.Links
            ' Pairs the second pane's links with LinkClicked2, which reads the focused element
            ' from WebBrowser2's document, the pane the click came from.
            link.AttachEventHandler("onclick", AddressOf LinkClicked2)
        Next
    End Sub
    ''' <summary>
    ''' Opens the Old Testament link the user clicked. It takes the anchor from the document's
    ''' focused element rather than from its arguments, since the click has just given that anchor
    ''' the focus. The anchor's href, built in Load from BiblePath, Pila and "1.htm", is handed to a
    ''' new iexplore process. The pane's own attempt to follow the target='_blank' link is cancelled
    ''' in the NewWindow handler, so the page opens only in the started process.
    ''' </summary>
    Private Sub LinkClicked1(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Reads the active element of WebBrowser1's document specifically. This is why this
        ' handler is attached only to that pane's links.
        Dim link As HtmlElement = WebBrowser1.Document.ActiveElement
        ' The href attribute holds the target written into the anchor in Load. For the Genesis row
        ' that is BiblePath followed by "Gn1.htm".
        Dim LinkTarget As String = link.GetAttribute("href")
        ' Starts a separate iexplore process with the href as its command-line argument. The
        ' dialog does not wait for that process and keeps running, so the user can open several
        ' books one after another.
        System.Diagnostics.Process.Start("iexplore", LinkTarget)
    End Sub
    ''' <summary>
    ''' Same steps as LinkClicked1 for the New Testament pane: read the focused anchor, take its
    ''' href and start iexplore with it. Only the document it reads differs.
    ''' </summary>
    Private Sub LinkClicked2(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Must read WebBrowser2's document because this handler is attached only to the second
        ' pane's links in its DocumentCompleted handler.
        Dim link As HtmlElement = WebBrowser2.Document.ActiveElement
        ' For the Romans row this is BiblePath followed by "R1.htm", since Pila turned "Ř" into
        ' "R" when the page was built.
        Dim LinkTarget As String = link.GetAttribute("href")
        ' Opens the target in a new iexplore process, just as the first pane's handler does. The
        ' dialog stays open with its list unchanged.
        System.Diagnostics.Process.Start("iexplore", LinkTarget)
    End Sub
    ''' <summary>
    ''' The started process opens the link, so the new window that the anchors' target asks for
    ''' is cancelled in both panes.
    ''' </summary>
    Private Sub WebBrowser_NewWindow(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles WebBrowser1.NewWindow, WebBrowser2.NewWindow
        ' One handler covers both panes through its Handles clause. Every anchor built in Load
        ' carries target='_blank', so every link click reaches this line after the click handler
        ' has already started iexplore.
        e.Cancel = True
    End Sub

    ''' <summary>
    ''' Turns a book abbreviation into the stem of its page's file name by replacing the accented
    ''' letters these codes contain with plain ones. String.Replace is ordinal and case-sensitive
    ''' and replaces every occurrence, so only the exact sequences listed match. Codes without them
    ''' come back unchanged; for example, "Gn" gives "Gn" and "1Kr" gives "1Kr". Among the entries
    ''' of AOT and ANT, the accented ones are "Ž", "Př", "Pís", "Ř" and "Žd", and each has a step
    ''' below that changes it. An empty string comes back empty. A Nothing argument would fail at
    ''' the first Replace, but the Load handler passes only array entries from index 1 upward.
    ''' </summary>
    Function Pila(ByVal Book As String) As String
        ' Replaces every capital Ž with Z. For example, Psalms, "Ž", becomes "Z", so its page is
        ' "Z1.htm".
        Book = Book.Replace("Ž", "Z")
        Book = Book.Replace("Žd", "Zd")
        ' Replaces capital Ř with R. Romans, "Ř", becomes "R". Because Replace is case-sensitive,
        ' this step leaves the small ř in "Př" alone, so the next step still finds its match.
        Book = Book.Replace("Ř", "R")
        ' Proverbs, "Př", becomes "Pr", giving "Pr1.htm". No code contains both Ž and Př, so the
        ' order of this step relative to the Ž step does not change any result.
        Book = Book.Replace("Př", "Pr")
        ' Song of Songs, "Pís", becomes "Pis", giving "Pis1.htm". The earlier "Př" step cannot
        ' touch it, since the letter after P differs.
        Book = Book.Replace("Pís", "Pis")
        ' Returns a new string. Book is passed ByVal and Replace creates new strings rather than
        ' editing the array entry, so AOT and ANT keep their accented codes for the link text
        ' shown beside each file name.
        Return Book
    End Function
End Class
