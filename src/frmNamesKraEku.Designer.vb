<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNamesKraEku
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNamesKraEku))
        Me.btnOK = New System.Windows.Forms.Button
        Me.rtbNames = New System.Windows.Forms.RichTextBox
        Me.rtbNadpis = New System.Windows.Forms.RichTextBox
        Me.rtbDesc = New System.Windows.Forms.RichTextBox
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.llLiteratura = New System.Windows.Forms.LinkLabel
        Me.llswap = New System.Windows.Forms.LinkLabel
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnOK.BackColor = System.Drawing.SystemColors.Control
        Me.btnOK.Location = New System.Drawing.Point(136, 526)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(67, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'rtbNames
        '
        Me.rtbNames.AutoWordSelection = True
        Me.rtbNames.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbNames.Location = New System.Drawing.Point(68, 87)
        Me.rtbNames.Name = "rtbNames"
        Me.rtbNames.ReadOnly = True
        Me.rtbNames.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Vertical
        Me.rtbNames.Size = New System.Drawing.Size(214, 414)
        Me.rtbNames.TabIndex = 2
        Me.rtbNames.Text = resources.GetString("rtbNames.Text")
        Me.rtbNames.WordWrap = False
        '
        'rtbNadpis
        '
        Me.rtbNadpis.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbNadpis.Location = New System.Drawing.Point(47, 30)
        Me.rtbNadpis.Name = "rtbNadpis"
        Me.rtbNadpis.ReadOnly = True
        Me.rtbNadpis.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbNadpis.Size = New System.Drawing.Size(230, 26)
        Me.rtbNadpis.TabIndex = 5
        Me.rtbNadpis.Text = "Porovnání jmen Bible kralická => ekumenická"
        '
        'rtbDesc
        '
        Me.rtbDesc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rtbDesc.Location = New System.Drawing.Point(12, 44)
        Me.rtbDesc.Name = "rtbDesc"
        Me.rtbDesc.ReadOnly = True
        Me.rtbDesc.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.rtbDesc.Size = New System.Drawing.Size(316, 26)
        Me.rtbDesc.TabIndex = 6
        Me.rtbDesc.Text = "(Uvedena jsou pouze ta jména, která se v jednotlivých verzích liší)"
        '
        'llLiteratura
        '
        Me.llLiteratura.AutoSize = True
        Me.llLiteratura.Location = New System.Drawing.Point(216, 531)
        Me.llLiteratura.Name = "llLiteratura"
        Me.llLiteratura.Size = New System.Drawing.Size(85, 13)
        Me.llLiteratura.TabIndex = 7
        Me.llLiteratura.TabStop = True
        Me.llLiteratura.Text = "Použitá literatura"
        '
        'llswap
        '
        Me.llswap.AutoSize = True
        Me.llswap.Location = New System.Drawing.Point(133, 59)
        Me.llswap.Name = "llswap"
        Me.llswap.Size = New System.Drawing.Size(43, 13)
        Me.llswap.TabIndex = 8
        Me.llswap.TabStop = True
        Me.llswap.Text = "opačně"
        '
        'frmNamesKraEku
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(337, 570)
        Me.Controls.Add(Me.llswap)
        Me.Controls.Add(Me.llLiteratura)
        Me.Controls.Add(Me.rtbDesc)
        Me.Controls.Add(Me.rtbNadpis)
        Me.Controls.Add(Me.rtbNames)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNamesKraEku"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmNamesKraEku"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents rtbNames As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbNadpis As System.Windows.Forms.RichTextBox
    Friend WithEvents rtbDesc As System.Windows.Forms.RichTextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents llLiteratura As System.Windows.Forms.LinkLabel
    Friend WithEvents llswap As System.Windows.Forms.LinkLabel
End Class
