''' <summary>
''' Nastavení > Cesty: the Bible folder kept under [Bible_Path] BiblePath_ in the INI file.
''' </summary>
Public Class frmSetting

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        INIAccess.INIWrite(frmMainMDI.IniPath, "Bible_Path", "BiblePath_", Me.tbBiblePath.Text)
        ' The links read BiblePath, so the new folder is used at once.
        frmMainMDI.BiblePath = Me.tbBiblePath.Text
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Nastavení cest"
        Me.Icon = frmMainMDI.Icon
        Me.BackColor = Color.White
        Me.tbBiblePath.Text = INIAccess.INIRead(frmMainMDI.IniPath, "Bible_Path", "BiblePath_")
    End Sub
End Class
