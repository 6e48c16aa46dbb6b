''' <summary>
''' Shows an OK-only description dialog with the main form's icon and paints its rich text box the
''' form's white.
''' </summary>
Public Class frmPopis

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub frmPopis_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Popis"
        Me.Icon = frmMainMDI.Icon
        Me.BackColor = Color.White
        Me.rtbPopis.BackColor = Me.BackColor
    End Sub
End Class
