''' <summary>
''' Shows an OK-only about dialog filled from the main form's icon, title, version, web and mail
''' texts; clicking either link passes that label's text to iexplore.
''' </summary>
Public Class frmAbout

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "O programu"
        Me.Icon = frmMainMDI.Icon
        Me.BackColor = Color.White
        Me.lblTitle.Text = frmMainMDI.MyApplicationTitle
        Me.lblVersion.Text = frmMainMDI.MyVersion
        Me.llURL.Text = frmMainMDI.MyURL
        Me.llMail.Text = frmMainMDI.MyMail
    End Sub

    ''' <summary>
    ''' Both links open with iexplore, as every other link of the program does.
    ''' </summary>
    Private Sub ll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llURL.LinkClicked, llMail.LinkClicked
        ' sender is typed Object, so Text is bound late, and the label's whole text is passed
        ' rather than the clicked link's data.
        Process.Start("iexplore", sender.Text)
    End Sub
End Class
