''' <summary>
''' Shown modally by frmMainMDI.Splash at start. It has no timer of its own: frmMainMDI's Timer0
''' closes it.
''' </summary>
Public Class frmSplashScreen

    Private Sub frmSplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = Color.White
        Me.lblTitle.Text = frmMainMDI.MyApplicationTitle
        Me.lblVersion.Text = frmMainMDI.MyVersion
    End Sub
End Class
