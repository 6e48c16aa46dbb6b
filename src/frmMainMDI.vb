' Runs a multiple-choice quiz in an MDI main window. OpenDialog validates a chosen question file,
' decrypting .bq lines with EasyCrypt2, and loads its lines into lineArray. Dalsi then draws a
' random remaining line and fills the question, up to five answer labels and their radio buttons,
' and btnOK_Click grades the checked button against the stored answer letter through Dobre or
' Spatne. The shared fields vybrano, Lines, Good and Bad tie these steps together: vybrano decides
' when a round is over, and the status bar and closing summaries read Good and Bad. The other
' handlers open helper dialogs or start a browser at the configured Bible path.
Imports System.IO

Public Class frmMainMDI 
    '--------------------------------------------------------------------------------------------------------------------------------------------------
    '--- P U B L I C   V A R I A B L E S
    '--------------------------------------------------------------------------------------------------------------------------------------------------
    Public vybrano
    ''' <summary>
    ''' Raw file lines as returned by ReadAllLines; for .bq files they stay encrypted here and are
    ''' decrypted only when Dalsi draws one.
    ''' </summary>
    Public allLines As String()
    ''' <summary>
    ''' Pool of questions not yet asked in this round; Dalsi removes each line it shows, so Count
    ''' shrinks by one per question and no line is drawn twice.
    ''' </summary>
    Public lineArray As New ArrayList
    ''' <summary>
    ''' Set only after every line has passed the 20-field check; Dalsi and btnOK_Click compare
    ''' vybrano against it to detect the end of a round.
    ''' </summary>
    Public Lines As Integer             'promenna udava pocet vsech radku v souboru - pocet otazek
    Public Aktlines As Integer          'polozky jako je pocet celkem, pocet dobre, ktery radek prave ctu atd.
    Public S As Integer                 'pozice, kde se nachazi spravna odpoved
    Public Last As Integer              'prvni odpoved nebyla zaskrtnuta - spatna, 0 a pak 1
    Public Bad As Integer               'pocet spatnych odpovedi
    Public Good As Integer              'pocet dobrych odpovedi
    Public Pocetotazek As Integer       'pocet vsech otazek
    Public Ukazatel As Integer          'ukazatel na skupinu otazek 
    Public MyRNDValue As Integer        'generator nahodnych cisel
    Public Spravnaodpoved As String     'text spravne odpovedi
    Public Doplnek As String            'text doplneni odpovedi v pripade spravne j. nebo vysvetleni v pripade nespravne
    Public File As String               'jmeno aktualniho souboru s otazkami
    Public Odkaz As String              'odkaz na radek v bibli
    Public Cesta As String
    Public StartDir As String           'aktualni adresar
    '--nove promenne pro upravu s vice soubory:
    Public GoodAnsw(1000) As Short      ' temporary good answer matrix
    Public nahoda(1000) As Short        ' pomocna matice nahodnych odkazu
    Public radekcrypt
    Public MyPos As Short               ' minulá pozice buttonu
    Public helpdir As String = "D:\vb\BibleQuiz2\BibleQuiz2\"
    '----------------------------------------------------------------------------------------------------------------------------------------------------
    'P R O G R A M   I N F O R M A T I O N
    '-----------------------------------------------------------------------------------------------------------------------------------------------------
    '---------- Constants/Variables
    Public MyApplicationTitle As String = "Bible Quiz"
    ''' <summary>
    ''' Assembly name without extension, also used as the ini file name in IniPath.
    ''' </summary>
    Public ApplicationName = _
        Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
    Public MyVersion As String = "Verze 2.0 Beta"
    Public MyURL As String = "http://www.quizsite.example"
    Public MyMail As String = "mailto:author@mail.example?subject=Bible Quiz - připomínky"
    ''' <summary>
    ''' Depends on the working directory at the moment the form is created, not on where the
    ''' executable lies.
    ''' </summary>
    Public IniPath As String = My.Computer.FileSystem.CurrentDirectory & "\" & _
        ApplicationName & ".ini"
    ''' <summary>
    ''' Read from the ini file when the form is constructed; NastavINI later turns a drive-letter
    ''' path into a file URL.
    ''' </summary>
    Public BiblePath As String = INIAccess.INIRead(IniPath, "Bible_Path", "BiblePath_")
    ''' <summary>
    ''' Running count used only to number the titles of child windows made by ShowNewForm.
    ''' </summary>
    Private m_ChildFormNumber As Integer = 0

    Private Sub NastavINI()
        If InStr(1, BiblePath, ":\", CompareMethod.Text) Then BiblePath = "file:///" + BiblePath
    End Sub    

    Private Sub OpenDialog()
        Dim Mych As String                      ' pomocna retezcova promenna pro cteni souboru
        Dim Lenght                              ' pomocna promena pro funkci Lenght
        Dim filenum                             ' pomocna promena pro funkci FreeFile
        Dim ZnakuVPoli                          ' oddelovace |

        ' Remembered as the folder the file dialog opens in.
        StartDir = CurDir()
        ' Button texts are cleared before the dialog, so nothing from a previous file remains if
        ' loading stops early.
        RBtn1.Text = ""
        RBtn2.Text = ""
        RBtn3.Text = ""
        RBtn4.Text = ""
        Rbtn5.Text = ""
        ' Set properties for reading file

        frmMyOpenFileDialog.StartDir = StartDir
        ' Matches .bq files as well as other extensions starting with b; only .bq lines are
        ' decrypted below.
        frmMyOpenFileDialog.Filter = "*.b*"

        If frmMyOpenFileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' Exactly one selected entry is required; OK without a selection ends the application.
            If frmMyOpenFileDialog.lvDirFiles.SelectedItems.Count = 1 Then
                File = frmMyOpenFileDialog.lvDirFiles.SelectedItems(0).Text
            Else
                MsgBox(" Nebyl vybrán žádný soubor s otázkami, končím.", MsgBoxStyle.Critical)
                Me.Close()
                Application.Exit()
                Exit Sub
            End If

            ' Reset so a new file starts a fresh round; vybrano = 1 lets the first Dalsi call pass
            ' its vybrano <= Lines test.
            Aktlines = 0 : Bad = 0 : Good = 0 : Pocetotazek = 0 : Ukazatel = 0 : Lines = 0
            vybrano = 1
            Array.Clear(GoodAnsw, 0, GoodAnsw.Length)                                          ' nutno vyklidit pro dalsi otazky

            filenum = FreeFile()                                                               ' soubor otevren na dalsi volne pocitadlo 1 - 511 druhy parametr

            FileOpen(filenum, File, OpenMode.Input)                                            ' informace o otevreném souboru prikazy : InputBox, LineInput, Dir

            ' First pass only validates: every line must split into exactly 20 pipe-separated
            ' fields, and Lines counts the lines that passed.
            Do Until EOF(filenum)
                Mych = LineInput(filenum)
                If Path.GetExtension(File) = ".bq" Then
                    Mych = EasyCrypt2(Mych, "decrypt")
                End If
                ZnakuVPoli = 0
                Lenght = 1
                ' Each pass drops the text up to the next pipe; the pass where InStr finds none
                ' returns 0 and ends the loop, so a line with n pipes counts as n+1 fields.
                ' Example: "1|Q|a" has 2 pipes and gives 3, so a valid line needs 19 pipes.
                Do Until Lenght = 0
                    Lenght = InStr(Mych, "|")
                    ZnakuVPoli = ZnakuVPoli + 1
                    Mych = Mid(Mych, Lenght + 1, Len(Mych))

                Loop
                ' The first bad line closes the form and stops loading; Lines then holds that
                ' line's 0-based index, so Lines + 1 is its 1-based number in the message.
                If ZnakuVPoli <> 20 Then
                    MsgBox("Chyba v datech, nespravny pocet polozek v souboru: " & vbCrLf & File & vbCrLf & _
                           "na radku: " & Lines + 1, MsgBoxStyle.Critical)
                    Me.Close()
                    FileClose(filenum)
                    Exit Sub
                End If
                Lines = Lines + 1
            Loop
            FileClose(filenum)                                                 ' zavreni vsech otevrenych souboru
            ' Fully qualified because the field File hides System.IO.File here. This second pass
            ' reads the file again in the system default encoding.
            allLines = System.IO.File.ReadAllLines(File, System.Text.Encoding.Default)

            lineArray.Clear()

            ' lineArray gets its own list of the lines, so Dalsi can remove entries while allLines
            ' keeps the full set.
            For i As Integer = 0 To allLines.Length - 1
                lineArray.Add(allLines(i))
            Next

            ' Total shown by the status bar as the "z" figure.
            Pocetotazek = Lines

            ' The title shows the file name without path or extension, with underscores turned
            ' into spaces.
            Me.Text = "Bible Quiz:  " & Path.GetFileNameWithoutExtension(File.Replace("_", " ")) & "?"
            ' Shows the first question at once.
            Dalsi()

        Else
            ' Cancelling the dialog exits the application, including on the first call from Load.
            MsgBox("Nebyl vybrán žádný soubor s otázkami, končím.", MsgBoxStyle.Critical)
            Application.Exit()
        End If
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    'D A L S I
    '-----------------------------------------------------------------------------------------------------------------------------------------------------   
    Private Sub Dalsi()
        ' Mych holds one line's fields at indexes 1 to 20, leaving index 0 unused, hence 22 slots.
        ' Layout read below: 1 id, 2 question, 3 to 7 answers a to e, 8 correct letter, 9 Bible
        ' reference, 10 extra text.
        Dim Mych() As String
        Mych = New String(21) {}

        Dim J
        Dim Z
        Dim Mych1 As String
        Dim Lenght


        ' obarvovaci mazaci 

        Lbl2.BackColor = System.Drawing.Color.White
        Lbl3.BackColor = System.Drawing.Color.White
        Lbl4.BackColor = System.Drawing.Color.White
        Lbl5.BackColor = System.Drawing.Color.White
        Lbl6.BackColor = System.Drawing.Color.White

        ' Runs only while fewer than Lines questions have been shown; a call with vybrano past
        ' Lines leaves the previous question on screen.
        If vybrano <= Lines Then
            ' Randomize reseeds from the timer, then Int(Count * Rnd()) gives an index from 0 to
            ' Count - 1 because Rnd stays below 1. With 4 lines left and Rnd = 0.6 the index is
            ' Int(2.4) = 2.
            Randomize()                             'spusteni generatoru nahodnych cisel
            'Nacti radek
            Ukazatel = Int(lineArray.Count * Rnd()) + 0
            ' nahodny vyber otazky
            vybrano = vybrano + 1
            ' nejprve skryju vsechny radiobuttons
            RBtn1.Visible = False
            ' All five buttons and labels are hidden and cleared, so a question with fewer answers
            ' shows only the ones it fills.
            RBtn2.Visible = False
            RBtn3.Visible = False
            RBtn4.Visible = False
            Rbtn5.Visible = False
            Lbl2.Text = ""
            Lbl3.Text = ""
            Lbl4.Text = ""
            Lbl5.Text = ""
            Lbl6.Text = ""

            ' Ukazatel indexes the shrinking lineArray, so the same number picks different lines
            ' on different calls.
            Mych1 = lineArray.Item(Ukazatel)
            If Path.GetExtension(File) = ".bq" Then
                Mych1 = EasyCrypt2(Mych1, "decrypt")
            End If

            Lenght = 1
            Z = 1
            ' Same pipe scan as in OpenDialog, but each field is stored: the text before the pipe
            ' goes to Mych(Z), and once no pipe is left the remaining text becomes the last field.
            Do Until Lenght = 0
                Lenght = InStr(Mych1, "|")
                If Lenght > 0 Then Mych(Z) = Mid(Mych1, 1, Lenght - 1) Else Mych(Z) = Mych1
                Mych1 = Mid(Mych1, Lenght + 1, Len(Mych1))
                Z = Z + 1
            Loop

            J = 2    ' ukazatel na pole Mych s nastavenim na otazku
            TextBox1.Text = Mych(J)

            '--- A N S W E R   a
            J = J + 1
            ' An empty answer field leaves its label and button hidden; answer a, when present,
            ' starts checked.
            If Len(Mych(J)) >= 1 Then
                Lbl2.Text = "a)  " & Mych(J)
                RBtn1.Visible = True
                RBtn1.Checked = True
            End If

            '--- A N S W E R   b
            J = J + 1
            If Len(Mych(J)) >= 1 Then
                Lbl3.Text = "b)  " & Mych(J)
                RBtn2.Visible = True
            End If

            '--- A N S W E R   c
            J = J + 1
            If Len(Mych(J)) >= 1 Then
                Lbl4.Text = "c)  " & Mych(J)
                RBtn3.Visible = True
            End If

            '--- A N S W E R   d
            J = J + 1
            If Len(Mych(J)) >= 1 Then
                Lbl5.Text = "d)  " & Mych(J)
                RBtn4.Visible = True
            End If

            '--- A N S W E R   e
            J = J + 1
            If Len(Mych(J)) >= 1 Then
                Lbl6.Text = "e)  " & Mych(J)
                Rbtn5.Visible = True
            End If

            '--- T R U E   A N S W E R
            J = J + 1
            ' An empty letter field keeps Spravnaodpoved from the previous question; btnOK_Click
            ' and ObarviLabel read this letter.
            If Len(Mych(J)) > 0 Then Spravnaodpoved = Mych(J)

            '--- B I B L E  L I N E
            Odkaz = ""
            J = J + 1
            ' Needs at least two characters, so a one-character field gives no reference.
            If Len(Mych(J)) > 1 Then Odkaz = Mych(J)


            ' --- P O M O C N A   P O L O Z K A
            Doplnek = ""
            J = J + 1
            If Len(Mych(J)) >= 1 Then Doplnek = Mych(J)

            showStatusBar()
            lblID.BackColor = ToolStripStatusLabel1.BackColor
            ' The first field is shown as the question id.
            lblID.Text = "Id:" + Mych(1)
            ' Removing the shown line keeps it from being drawn again this round; Ukazatel keeps
            ' its value, and Dobre and Spatne use its parity.
            lineArray.RemoveAt(Ukazatel)

        End If

    End Sub

    ''' <summary>
    ''' Arithmetic + binds tighter than &amp;, so Good + Bad is added before joining. Example: 3
    ''' good and 1 bad out of 10 shows "Celkem: 4 z 10".
    ''' </summary>
    Public Sub showStatusBar()
        ToolStripStatusLabel1.Text = "Dobře: "
        ToolStripStatusLabel1.Text = ToolStripStatusLabel1.Text & Good
        ToolStripStatusLabel2.Text = "Špatně: "
        ToolStripStatusLabel2.Text = ToolStripStatusLabel2.Text & Bad
        ToolStripStatusLabel3.Text = "Celkem: " & Good + Bad & " z " & Pocetotazek
    End Sub

    ''' <summary>
    ''' Highlights the correct label, picks one of two praise texts by whether Ukazatel is odd, and
    ''' shows frmMyMsgBox modally. Good rises only after that dialog closes, and btnOK_Click
    ''' refreshes the status bar afterwards.
    ''' </summary>
    Public Sub Dobre()       'dobra odpoved, napis textu
        Dim Odpoved As String

        ObarviLabel()
        If Ukazatel Mod 2 = 1 Then
            Odpoved = "Správně!"
        Else
            Odpoved = "Výborně!"
        End If

        ' OK = 1 marks a correct answer for the message form, which also receives the current
        ' question's extra text and Bible reference.
        frmMyMsgBox.OK = 1
        frmMyMsgBox.Spravne = Odpoved
        frmMyMsgBox.Doplnek = Doplnek
        frmMyMsgBox.Odkaz = Odkaz
        frmMyMsgBox.ShowDialog()

        Good = Good + 1
    End Sub

    ''' <summary>
    ''' Mirrors Dobre for a wrong answer: the correct label is still highlighted so the player sees
    ''' it, OK is 0, and Bad is counted after the dialog closes.
    ''' </summary>
    Public Sub Spatne()
        Dim Odpoved As String

        ObarviLabel()
        If Ukazatel Mod 2 = 1 Then
            Odpoved = "Špatně!"
        Else
            Odpoved = "Lituji, není tomu tak!"
        End If
        frmMyMsgBox.OK = 0
        frmMyMsgBox.Spatne = Odpoved
        frmMyMsgBox.Doplnek = Doplnek
        frmMyMsgBox.Odkaz = Odkaz
        frmMyMsgBox.ShowDialog()
        Bad = Bad + 1                                     'pricteni chybne odpovedi
    End Sub

    ''' <summary>
    ''' Maps the answer letter, in either case, to its label (a to Lbl2 through e to Lbl6) and
    ''' paints it light green; any other value highlights nothing. Dalsi resets all five to white.
    ''' </summary>
    Public Sub ObarviLabel()
        Dim pom As String                              'pomocna promenna

        pom = Spravnaodpoved

        Select Case pom
            Case "a", "A"
                Lbl2.BackColor = System.Drawing.Color.LightGreen
            Case "b", "B"
                Lbl3.BackColor = System.Drawing.Color.LightGreen
            Case "c", "C"
                Lbl4.BackColor = System.Drawing.Color.LightGreen
            Case "d", "D"
                Lbl5.BackColor = System.Drawing.Color.LightGreen
            Case "e", "E"
                Lbl6.BackColor = System.Drawing.Color.LightGreen
            Case Else
        End Select
    End Sub
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    'K O N E C
    '-----------------------------------------------------------------------------------------------------------------------------------------------------   
    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        Konec()
    End Sub

    ''' <summary>
    ''' Asks with No as the default button, so pressing Enter keeps the quiz running; Yes shows the
    ''' totals and closes the main form.
    ''' </summary>
    Public Sub Konec()
        Dim Odpoved
        Odpoved = MsgBox("Opravdu chcete skončit?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)
        If Odpoved = MsgBoxResult.No Then
            Exit Sub
        Else
            MsgBox("Gratuluji!" & vbCrLf & vbCrLf & "Zodpovězeno dobře:   " & Good & vbCrLf & _
                   "Zodpovězeno špatně:  " & Bad & vbCrLf & _
                   "Zodpovězeno celkem: " & Bad + Good, MsgBoxStyle.Information)
            Me.Close()
            Exit Sub
        End If

    End Sub
    '-----------------------------------------------------------------------------------------------------------------------------------------------------
    '  L I T E R A T U R A
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmLiteratura.ShowDialog()
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------------------------------------
    '  J M E N A   B I B L E
    '------------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The other names form is closed before this one is shown modally.
        frmNamesKraEku.Close()
        frmNamesEkuKra.ShowDialog()
    End Sub
    '-----------------------------------------------------------------------------------------------------------------------------------------------------
    ' vytvoření nového okna s jiným podkladem
    '-----------------------------------------------------------------------------------------------------------------------------------------------------
    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As EventArgs)
        'Create a New instance of the form.
        Dim FrmChild As New Form
        ' Make it a child of this Mdi form before showing it.
        FrmChild.MdiParent = Me

        ' Each new child gets the next number in its title, starting at "Window 1".
        m_ChildFormNumber += 1
        FrmChild.Text = "Window " & m_ChildFormNumber
        FrmChild.Show()
    End Sub

    Private Sub OpenFile(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles tsbOpen.Click
        OpenDialog()
    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs)

        Application.Exit()
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object,
        ByVal e As System.EventArgs)
        ' Close all child forms of the parent.
        Dim ChildForm As Form
        ' Closes each current MDI child; the parent stays open.
        For Each ChildForm In Me.MdiChildren
            ChildForm.Close()
        Next ChildForm
    End Sub

    Private Sub BtnEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnd.Click
        Konec()
    End Sub

    
    Private Sub btnOK_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles btnOK.Click
        Dim Odpoved

        ' S starts at 10, outside 0 to 4, and is set to the zero-based position of the correct
        ' answer once the letter is recognised.
        S = 10                                      ' vypnuti nastavene spravne odpovedi radiobuttonu
        ' kontrola rady 3, ta je totiz vlasntnost definovane spravne odpovedi
        ' ...tak si precteme, co je 3. rada...
        Select Case Spravnaodpoved
            Case "a", "A"                           ' pokud je spravna odpoved radiobutton 1...
                S = 0
                If RBtn1.Checked = True Then        ' a je zaskrtnut, pak gratulace, jinak...
                    Dobre()
                Else                                ' ..je spatne
                    Spatne()
                End If
            Case "b", "B"
                S = 1
                If RBtn2.Checked = True Then        ' a je zaskrtnut, pak gratulace, jinak...
                    Dobre()
                Else                                ' ..je spatne
                    Spatne()
                End If
            Case "c", "C"
                S = 2
                If RBtn3.Checked = True Then        ' a je zaskrtnut, pak gratulace, jinak...
                    Dobre()
                Else                                ' ..je spatne
                    Spatne()
                End If
            Case "d", "D"
                S = 3
                If RBtn4.Checked = True Then        ' a je zaskrtnut, pak gratulace, jinak...
                    Dobre()
                Else                                ' ..je spatne
                    Spatne()
                End If
            Case "e", "E"
                S = 4
                If Rbtn5.Checked = True Then        ' a je zaskrtnut, pak gratulace, jinak...
                    Dobre()
                Else                                ' ..je spatne
                    Spatne()
                End If
            ' An unrecognised letter closes the form with no scoring, counting or advancing.
            Case Else
                MsgBox("Chyba v datech. Je zadana jina odpoved nez a, b, c, d, e. Končím...", MsgBoxStyle.Critical)
                Me.Close()
                Exit Sub
        End Select
        showStatusBar()

        ' vybrano stays one ahead of the questions shown, so it passes Lines right after the last
        ' one is graded. With 3 lines, Dalsi leaves vybrano at 2, 3 and 4, and only after the
        ' third answer is 4 > 3 true.
        If vybrano > Lines Then                             ' je poslední
            MsgBox("Gratuluji Vám, vše bylo zodpovězeno!", MsgBoxStyle.Information)

            ' kolik zodpovezeno, vypis
            MsgBox("Zodpovězeno dobře:   " & Good & vbCrLf & _
                   "Zodpovězeno špatně:  " & Bad & vbCrLf & _
                   "Celkem zodpovězeno: " & Bad + Good, MsgBoxStyle.Information)

            Odpoved = MsgBox("Chcete pokračovat?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)
            If Odpoved = MsgBoxResult.No Then
                Me.Close()
            Else
                ' Continuing loads a new file through OpenDialog, which resets all counters.
                OpenDialog()
            End If
        Else
            Dalsi()
        End If
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object,
        ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        OpenDialog()
    End Sub
    '--------------------------------------------------
    ' Funkce na sifrovaní/desifrovaní souboru
    '--------------------------------------------------
    Private Function EasyCrypt2(ByVal Retezec As String, ByVal Smer As String)
        Dim J As Integer, I As Integer
        Dim Key As String
        Const Mez As Integer = 50
        Dim R As Object
        Key = "3124321423124321423214232144123214123214123214123214"
        J = 0

        ' J walks the key in step with the characters and restarts at the first digit after Mez
        ' characters, so only the first 50 key positions are read.
        For I = 1 To Len(Retezec)
            J = J + 1

            If Smer = "crypt" Then
                R = Asc(Mid(Retezec, I, 1)) - Mid(Key, J, 1)
            Else
                R = Asc(Mid(Retezec, I, 1)) + Mid(Key, J, 1)
            End If

            ' The Mid statement replaces the character in place; Retezec is ByVal, so the caller's
            ' string is unchanged and the result comes back through Return.
            Mid(Retezec, I, 1) = Chr(R)
            If J = Mez Then J = 0
        Next I

        Return (Retezec)

    End Function

    ''' <summary>
    ''' Order matters: the splash blocks until the timer closes it, then the file dialog runs and
    ''' shows the first question. Only after that are the MDI background painted and BiblePath
    ''' converted for browser use.
    ''' </summary>
    Private Sub frmMainMDI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnEnd.Visible = False

        Splash()
        OpenDialog()

        Me.BackColor = Color.White
        PrebarviMDI()

        NastavINI()

    End Sub

    Private Sub Splash()

        ' ShowDialog blocks here; the timer started just before closes the splash from its Tick
        ' handler after 2.5 seconds, which lets ShowDialog return.
        Timer0.Interval = 2500
        Timer0.Enabled = True
        frmSplashScreen.ShowDialog()

    End Sub

    Private Sub Timer0_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer0.Tick
        frmSplashScreen.Close()
    End Sub

    ''' <summary>
    ''' The MDI area is a separate MdiClient control, so setting Me.BackColor alone does not recolor
    ''' it; the first MdiClient found takes the form's color and the search stops.
    ''' </summary>
    Public Sub PrebarviMDI()   ' prebarveni pozadi MDIparantu a vsech MDI childu na libovolnou barvu.
        For Each C As Control In Me.Controls
            If TypeOf C Is MdiClient Then
                C.BackColor = Me.BackColor
                Exit Sub
            End If
        Next

    End Sub

    Private Sub JménaBibleKralickáEkumenickáToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmNamesEkuKra.Close()
        frmNamesKraEku.ShowDialog()

    End Sub

    Private Sub LiteraturaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmLiteratura.ShowDialog()

    End Sub

    Private Sub OProgramuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OProgramuToolStripMenuItem.Click
        frmAbout.ShowDialog()
    End Sub

    Private Sub Description_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Description.Click
        frmPopis.ShowDialog()

    End Sub

    Private Sub KnihyBibleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KnihyBibleToolStripMenuItem.Click
        frmOBiblihtml.ShowDialog()
    End Sub

    Private Sub LiteraturaToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LiteraturaToolStripMenuItem1.Click
        frmLiteratura.ShowDialog()

    End Sub

    Private Sub CestyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CestyToolStripMenuItem.Click
        frmSetting.ShowDialog()

    End Sub

    Private Sub KdyžToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KdyžToolStripMenuItem.Click
        frmOBibliDopis.ShowDialog()
    End Sub

    Private Sub tsbKnihy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbKnihy.Click
        frmOBiblihtml.ShowDialog()
    End Sub

    Private Sub tsbInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbInfo.Click
        Dim DescFile As String = ""
        Try
            ' Only the file name is kept, so the description file is looked up in the current
            ' directory; any exception, a missing file included, leads to the warning message.
            DescFile = Path.GetFileNameWithoutExtension(File) & ".txt"
            Dim reader As TextReader = New StreamReader(DescFile, System.Text.Encoding.Default)
            MsgBox(reader.ReadToEnd, MsgBoxStyle.Information, Me.Text)
            reader.Close()
        Catch
            MsgBox("Soubor s detailním popisem otázek" & DescFile & " nebyl nalezen.", MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub

    Private Sub tsbHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbHelp.Click
        frmPopis.ShowDialog()

    End Sub

    Private Sub JmenaBibleKralickaEkumenickaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JmenaBibleKralickaEkumenickaToolStripMenuItem.Click
        frmNamesEkuKra.Close()
        frmNamesKraEku.ShowDialog()

    End Sub

    Private Sub JmenaBibleEkumenickaKralickaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JmenaBibleEkumenickaKralickaToolStripMenuItem.Click
        frmNamesKraEku.Close()
        frmNamesEkuKra.ShowDialog()

    End Sub

    Private Sub tsbKraEku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbKraEku.Click
        frmNamesEkuKra.Close()
        frmNamesKraEku.ShowDialog()

    End Sub

    Private Sub tsbEkuKra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEkuKra.Click
        frmNamesKraEku.Close()
        frmNamesEkuKra.ShowDialog()

    End Sub

    Private Sub tsbBible_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbBible.Click
        System.Diagnostics.Process.Start("iexplore", BiblePath + "index.htm")

    End Sub

    Private Sub tsmBible_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmBible.Click
        System.Diagnostics.Process.Start("iexplore", BiblePath + "index.htm")

    End Sub

End Class
