<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOBibliDopis
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOBibliDopis))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.btnOK = New System.Windows.Forms.Button
        Me.img1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lbl7 = New System.Windows.Forms.Label
        Me.lbl8 = New System.Windows.Forms.Label
        Me.lbl9 = New System.Windows.Forms.Label
        Me.lbl10 = New System.Windows.Forms.Label
        Me.lbl11 = New System.Windows.Forms.Label
        Me.lbl12 = New System.Windows.Forms.Label
        Me.lbl13 = New System.Windows.Forms.Label
        Me.lbl14 = New System.Windows.Forms.Label
        Me.lbl15 = New System.Windows.Forms.Label
        Me.lbl17 = New System.Windows.Forms.Label
        Me.lbl18 = New System.Windows.Forms.Label
        Me.lbl19 = New System.Windows.Forms.Label
        Me.lbl20 = New System.Windows.Forms.Label
        Me.lbl21 = New System.Windows.Forms.Label
        Me.lbl16 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(-1, 265)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(469, 339)
        Me.WebBrowser1.TabIndex = 2
        '
        'btnOK
        '
        Me.btnOK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnOK.BackColor = System.Drawing.SystemColors.Control
        Me.btnOK.Location = New System.Drawing.Point(202, 629)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(67, 23)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'img1
        '
        Me.img1.ImageStream = CType(resources.GetObject("img1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.img1.TransparentColor = System.Drawing.Color.Transparent
        Me.img1.Images.SetKeyName(0, "Otevri1.PNG")
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(-1, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(469, 259)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'lbl7
        '
        Me.lbl7.AutoSize = True
        Me.lbl7.Location = New System.Drawing.Point(509, 689)
        Me.lbl7.Name = "lbl7"
        Me.lbl7.Size = New System.Drawing.Size(23, 13)
        Me.lbl7.TabIndex = 15
        Me.lbl7.Text = "lbl1"
        '
        'lbl8
        '
        Me.lbl8.AutoSize = True
        Me.lbl8.Location = New System.Drawing.Point(509, 676)
        Me.lbl8.Name = "lbl8"
        Me.lbl8.Size = New System.Drawing.Size(23, 13)
        Me.lbl8.TabIndex = 16
        Me.lbl8.Text = "lbl1"
        '
        'lbl9
        '
        Me.lbl9.AutoSize = True
        Me.lbl9.Location = New System.Drawing.Point(509, 702)
        Me.lbl9.Name = "lbl9"
        Me.lbl9.Size = New System.Drawing.Size(23, 13)
        Me.lbl9.TabIndex = 17
        Me.lbl9.Text = "lbl1"
        '
        'lbl10
        '
        Me.lbl10.AutoSize = True
        Me.lbl10.Location = New System.Drawing.Point(509, 715)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(23, 13)
        Me.lbl10.TabIndex = 18
        Me.lbl10.Text = "lbl1"
        '
        'lbl11
        '
        Me.lbl11.AutoSize = True
        Me.lbl11.Location = New System.Drawing.Point(509, 728)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(23, 13)
        Me.lbl11.TabIndex = 19
        Me.lbl11.Text = "lbl1"
        '
        'lbl12
        '
        Me.lbl12.AutoSize = True
        Me.lbl12.Location = New System.Drawing.Point(509, 741)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(23, 13)
        Me.lbl12.TabIndex = 20
        Me.lbl12.Text = "lbl1"
        '
        'lbl13
        '
        Me.lbl13.AutoSize = True
        Me.lbl13.Location = New System.Drawing.Point(509, 754)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.Size = New System.Drawing.Size(23, 13)
        Me.lbl13.TabIndex = 21
        Me.lbl13.Text = "lbl1"
        '
        'lbl14
        '
        Me.lbl14.AutoSize = True
        Me.lbl14.Location = New System.Drawing.Point(509, 767)
        Me.lbl14.Name = "lbl14"
        Me.lbl14.Size = New System.Drawing.Size(23, 13)
        Me.lbl14.TabIndex = 22
        Me.lbl14.Text = "lbl1"
        '
        'lbl15
        '
        Me.lbl15.AutoSize = True
        Me.lbl15.Location = New System.Drawing.Point(509, 780)
        Me.lbl15.Name = "lbl15"
        Me.lbl15.Size = New System.Drawing.Size(23, 13)
        Me.lbl15.TabIndex = 23
        Me.lbl15.Text = "lbl1"
        '
        'lbl17
        '
        Me.lbl17.AutoSize = True
        Me.lbl17.Location = New System.Drawing.Point(509, 808)
        Me.lbl17.Name = "lbl17"
        Me.lbl17.Size = New System.Drawing.Size(23, 13)
        Me.lbl17.TabIndex = 25
        Me.lbl17.Text = "lbl1"
        '
        'lbl18
        '
        Me.lbl18.AutoSize = True
        Me.lbl18.Location = New System.Drawing.Point(509, 821)
        Me.lbl18.Name = "lbl18"
        Me.lbl18.Size = New System.Drawing.Size(23, 13)
        Me.lbl18.TabIndex = 26
        Me.lbl18.Text = "lbl1"
        '
        'lbl19
        '
        Me.lbl19.AutoSize = True
        Me.lbl19.Location = New System.Drawing.Point(509, 834)
        Me.lbl19.Name = "lbl19"
        Me.lbl19.Size = New System.Drawing.Size(23, 13)
        Me.lbl19.TabIndex = 27
        Me.lbl19.Text = "lbl1"
        '
        'lbl20
        '
        Me.lbl20.AutoSize = True
        Me.lbl20.Location = New System.Drawing.Point(509, 847)
        Me.lbl20.Name = "lbl20"
        Me.lbl20.Size = New System.Drawing.Size(23, 13)
        Me.lbl20.TabIndex = 28
        Me.lbl20.Text = "lbl1"
        '
        'lbl21
        '
        Me.lbl21.AutoSize = True
        Me.lbl21.Location = New System.Drawing.Point(509, 874)
        Me.lbl21.Name = "lbl21"
        Me.lbl21.Size = New System.Drawing.Size(23, 13)
        Me.lbl21.TabIndex = 29
        Me.lbl21.Text = "lbl1"
        '
        'lbl16
        '
        Me.lbl16.AutoSize = True
        Me.lbl16.Location = New System.Drawing.Point(509, 793)
        Me.lbl16.Name = "lbl16"
        Me.lbl16.Size = New System.Drawing.Size(23, 13)
        Me.lbl16.TabIndex = 24
        Me.lbl16.Text = "lbl1"
        '
        'frmOBibliDopis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(471, 679)
        Me.Controls.Add(Me.lbl21)
        Me.Controls.Add(Me.lbl20)
        Me.Controls.Add(Me.lbl19)
        Me.Controls.Add(Me.lbl18)
        Me.Controls.Add(Me.lbl17)
        Me.Controls.Add(Me.lbl16)
        Me.Controls.Add(Me.lbl15)
        Me.Controls.Add(Me.lbl14)
        Me.Controls.Add(Me.lbl13)
        Me.Controls.Add(Me.lbl12)
        Me.Controls.Add(Me.lbl11)
        Me.Controls.Add(Me.lbl10)
        Me.Controls.Add(Me.lbl9)
        Me.Controls.Add(Me.lbl8)
        Me.Controls.Add(Me.lbl7)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.WebBrowser1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOBibliDopis"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmOBibli"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents img1 As System.Windows.Forms.ImageList
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents lbl10 As System.Windows.Forms.Label
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents lbl12 As System.Windows.Forms.Label
    Friend WithEvents lbl13 As System.Windows.Forms.Label
    Friend WithEvents lbl14 As System.Windows.Forms.Label
    Friend WithEvents lbl15 As System.Windows.Forms.Label
    Friend WithEvents lbl17 As System.Windows.Forms.Label
    Friend WithEvents lbl18 As System.Windows.Forms.Label
    Friend WithEvents lbl19 As System.Windows.Forms.Label
    Friend WithEvents lbl20 As System.Windows.Forms.Label
    Friend WithEvents lbl21 As System.Windows.Forms.Label
    Friend WithEvents lbl16 As System.Windows.Forms.Label
End Class
