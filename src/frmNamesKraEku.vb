''' <summary>
''' Dialog that sets its title, icon and white colours on load, closes with an OK or Cancel result,
''' and opens frmLiteratura or frmNamesEkuKra from its links.
''' </summary>
Public Class frmNamesKraEku

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmNamesKraEku_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = "Porovnání jmen"
        ' Takes the icon from the frmMainMDI default instance.
        Me.Icon = frmMainMDI.Icon
        Me.BackColor = Color.White
        ' Runs after the form turns white, so each rich text box takes white too.
        Me.rtbNadpis.BackColor = Me.BackColor
        Me.rtbNames.BackColor = Me.BackColor
        Me.rtbDesc.BackColor = Me.BackColor
    End Sub

    Private Sub llLiteratura_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llLiteratura.LinkClicked
        ' ShowDialog blocks until frmLiteratura closes.
        frmLiteratura.ShowDialog()
    End Sub

    Private Sub llswap_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llswap.LinkClicked
        ' Show is modeless, so this dialog stays open alongside frmNamesEkuKra.
        frmNamesEkuKra.Show()
    End Sub
End Class
