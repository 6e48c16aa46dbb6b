''' <summary>
''' Displays the bibliography dialog: on load it applies a white background, title and the main
''' form's icon, then italicises each listed book title inside the rich text box; OK closes it with
''' an OK result.
''' </summary>
Public Class frmLiteratura


    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmLiteratura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = Color.White
        Me.Text = " Použitá literatura"
        Me.Icon = frmMainMDI.Icon

        Me.BackColor = Color.White
        Me.rtbLiter.BackColor = Me.BackColor

        ' Each title is looked up separately, and only its first occurrence in the text gets
        ' italicised.
        rtbItalic(Me.rtbLiter, "Bible kralická")
        rtbItalic(Me.rtbLiter, "Bible ekumenická")
        rtbItalic(Me.rtbLiter, "Kdo je kdo v Bibli.")
        rtbItalic(Me.rtbLiter, "Biblický slovník.")
        rtbItalic(Me.rtbLiter, "O Novém zákoně.")
        rtbItalic(Me.rtbLiter, "Starý zákon mluví.")
        rtbItalic(Me.rtbLiter, "Biblické otázky.")
        rtbItalic(Me.rtbLiter, "Biblické hádanky.")

    End Sub

    Private Sub rtbItalic(ByVal rtb As RichTextBox, ByVal findText As String)
        ' Find selects the match so SelectionFont applies to it; a missing title returns -1, which
        ' SelectionStart rejects with an exception.
        rtb.SelectionStart = rtb.Find(findText)
        Dim italicFont As Font = New Font(rtb.Font, FontStyle.Italic)
        rtb.SelectionFont = italicFont
        italicFont.Dispose()
    End Sub

 
End Class
