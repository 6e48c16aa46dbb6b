<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMyOpenFileDialog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMyOpenFileDialog))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lvDirFiles = New System.Windows.Forms.ListView
        Me.imgList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.tbDesc = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnOK, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCancel, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(67, 284)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'btnOK
        '
        Me.btnOK.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnOK.Location = New System.Drawing.Point(3, 3)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(67, 23)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(76, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(67, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "Cancel"
        '
        'lvDirFiles
        '
        Me.lvDirFiles.Location = New System.Drawing.Point(3, 61)
        Me.lvDirFiles.Name = "lvDirFiles"
        Me.lvDirFiles.Size = New System.Drawing.Size(274, 204)
        Me.lvDirFiles.TabIndex = 2
        Me.lvDirFiles.UseCompatibleStateImageBehavior = False
        '
        'imgList1
        '
        Me.imgList1.ImageStream = CType(resources.GetObject("imgList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList1.TransparentColor = System.Drawing.Color.Transparent
        Me.imgList1.Images.SetKeyName(0, "bible.jpg")
        Me.imgList1.Images.SetKeyName(1, "user_male.gif")
        Me.imgList1.Images.SetKeyName(2, "user_female.gif")
        Me.imgList1.Images.SetKeyName(3, "crown2.jpg")
        Me.imgList1.Images.SetKeyName(4, "bird.jpg")
        Me.imgList1.Images.SetKeyName(5, "leaf.jpg")
        Me.imgList1.Images.SetKeyName(6, "number.jpg")
        Me.imgList1.Images.SetKeyName(7, "questionmark.jpg")
        Me.imgList1.Images.SetKeyName(8, "book_red.jpg")
        Me.imgList1.Images.SetKeyName(9, "cross.jpg")
        Me.imgList1.Images.SetKeyName(10, "tlapka.jpg")
        Me.imgList1.Images.SetKeyName(11, "compat.bmp")
        Me.imgList1.Images.SetKeyName(12, "book_open.gif")
        Me.imgList1.Images.SetKeyName(13, "support.bmp")
        Me.imgList1.Images.SetKeyName(14, "book_hardcvr.bmp")
        Me.imgList1.Images.SetKeyName(15, "book_blue.jpg")
        Me.imgList1.Images.SetKeyName(16, "book_open.bmp")
        Me.imgList1.Images.SetKeyName(17, "warning.gif")
        Me.imgList1.Images.SetKeyName(18, "user.ico")
        Me.imgList1.Images.SetKeyName(19, "book_pen.jpg")
        '
        'tbDesc
        '
        Me.tbDesc.BackColor = System.Drawing.SystemColors.Control
        Me.tbDesc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbDesc.Location = New System.Drawing.Point(12, 12)
        Me.tbDesc.Multiline = True
        Me.tbDesc.Name = "tbDesc"
        Me.tbDesc.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbDesc.Size = New System.Drawing.Size(265, 43)
        Me.tbDesc.TabIndex = 4
        '
        'frmMyOpenFileDialog
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(280, 325)
        Me.Controls.Add(Me.tbDesc)
        Me.Controls.Add(Me.lvDirFiles)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMyOpenFileDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmMyOpenFileDialog"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lvDirFiles As System.Windows.Forms.ListView
    Friend WithEvents imgList1 As System.Windows.Forms.ImageList
    Friend WithEvents tbDesc As System.Windows.Forms.TextBox

End Class
