''' <summary>
''' A form that compares names, with a white background and links to a literature dialog and to a
''' companion form. Load paints the form and its three rich text boxes white so the text blends in,
''' and takes its icon from frmMainMDI.
''' </summary>
Public Class frmNamesEkuKra

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmNamesEkuKRA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = Drawing.Color.White
        Me.Text = "Porovnání jmen"
        Me.Icon = frmMainMDI.Icon
        Me.BackColor = Drawing.Color.White
        ' This copies the form's colour, so the boxes must be set after the form's BackColor.
        Me.rtbNadpis.BackColor = Me.BackColor
        Me.rtbNames.BackColor = Me.BackColor
        Me.rtbDesc.BackColor = Me.BackColor
    End Sub

    Private Sub llLiteratura_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llLiteratura.LinkClicked
        ' Opens modally, so this form waits until the literature dialog is closed.
        frmLiteratura.ShowDialog()
    End Sub

    Private Sub llswap_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llswap.LinkClicked
        ' Shows the companion form modelessly, so both forms stay open.
        frmNamesKraEku.Show()
    End Sub
End Class
