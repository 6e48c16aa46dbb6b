<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMainMDI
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainMDI))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.OBibliToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmBible = New System.Windows.Forms.ToolStripMenuItem
        Me.KnihyBibleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.KdyžToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.JmenaBibleEkumenickaKralickaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.JmenaBibleKralickaEkumenickaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NastaveníToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CestyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.Description = New System.Windows.Forms.ToolStripMenuItem
        Me.OProgramuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.LiteraturaToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip = New System.Windows.Forms.ToolStrip
        Me.tsbOpen = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbBible = New System.Windows.Forms.ToolStripButton
        Me.tsbKnihy = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbEkuKra = New System.Windows.Forms.ToolStripButton
        Me.tsbKraEku = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbHelp = New System.Windows.Forms.ToolStripButton
        Me.tsbInfo = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Lbl2 = New System.Windows.Forms.Label
        Me.Lbl5 = New System.Windows.Forms.Label
        Me.Lbl3 = New System.Windows.Forms.Label
        Me.Lbl4 = New System.Windows.Forms.Label
        Me.RBtn1 = New System.Windows.Forms.RadioButton
        Me.RBtn2 = New System.Windows.Forms.RadioButton
        Me.RBtn3 = New System.Windows.Forms.RadioButton
        Me.RBtn4 = New System.Windows.Forms.RadioButton
        Me.Rbtn5 = New System.Windows.Forms.RadioButton
        Me.Lbl6 = New System.Windows.Forms.Label
        Me.Timer0 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog
        Me.lblID = New System.Windows.Forms.Label
        Me.btnEnd = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem9, Me.OBibliToolStripMenuItem, Me.ToolStripMenuItem4, Me.NastaveníToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(421, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem10, Me.ToolStripSeparator10, Me.ToolStripMenuItem11})
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(53, 20)
        Me.ToolStripMenuItem9.Text = "&Soubor"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(119, 22)
        Me.ToolStripMenuItem10.Text = "&Otázky"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(116, 6)
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(119, 22)
        Me.ToolStripMenuItem11.Text = "&Konec"
        '
        'OBibliToolStripMenuItem
        '
        Me.OBibliToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmBible, Me.KnihyBibleToolStripMenuItem, Me.ToolStripSeparator3, Me.KdyžToolStripMenuItem})
        Me.OBibliToolStripMenuItem.Name = "OBibliToolStripMenuItem"
        Me.OBibliToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.OBibliToolStripMenuItem.Text = "O &Bibli"
        '
        'tsmBible
        '
        Me.tsmBible.Name = "tsmBible"
        Me.tsmBible.Size = New System.Drawing.Size(169, 22)
        Me.tsmBible.Text = "Bible"
        '
        'KnihyBibleToolStripMenuItem
        '
        Me.KnihyBibleToolStripMenuItem.Name = "KnihyBibleToolStripMenuItem"
        Me.KnihyBibleToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.KnihyBibleToolStripMenuItem.Text = "Knihy Bible"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(166, 6)
        '
        'KdyžToolStripMenuItem
        '
        Me.KdyžToolStripMenuItem.Name = "KdyžToolStripMenuItem"
        Me.KdyžToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.KdyžToolStripMenuItem.Text = "Otevři Bibli když.."
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JmenaBibleEkumenickaKralickaToolStripMenuItem, Me.JmenaBibleKralickaEkumenickaToolStripMenuItem})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(50, 20)
        Me.ToolStripMenuItem4.Text = "J&ména"
        '
        'JmenaBibleEkumenickaKralickaToolStripMenuItem
        '
        Me.JmenaBibleEkumenickaKralickaToolStripMenuItem.Name = "JmenaBibleEkumenickaKralickaToolStripMenuItem"
        Me.JmenaBibleEkumenickaKralickaToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.JmenaBibleEkumenickaKralickaToolStripMenuItem.Text = "Jména Bible ekumenická => kralická"
        '
        'JmenaBibleKralickaEkumenickaToolStripMenuItem
        '
        Me.JmenaBibleKralickaEkumenickaToolStripMenuItem.Name = "JmenaBibleKralickaEkumenickaToolStripMenuItem"
        Me.JmenaBibleKralickaEkumenickaToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
        Me.JmenaBibleKralickaEkumenickaToolStripMenuItem.Text = "Jména Bible kralická  => ekumenická"
        '
        'NastaveníToolStripMenuItem
        '
        Me.NastaveníToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CestyToolStripMenuItem})
        Me.NastaveníToolStripMenuItem.Name = "NastaveníToolStripMenuItem"
        Me.NastaveníToolStripMenuItem.Size = New System.Drawing.Size(67, 20)
        Me.NastaveníToolStripMenuItem.Text = "Na&stavení"
        '
        'CestyToolStripMenuItem
        '
        Me.CestyToolStripMenuItem.Name = "CestyToolStripMenuItem"
        Me.CestyToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.CestyToolStripMenuItem.Text = "Cesty"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Description, Me.OProgramuToolStripMenuItem, Me.ToolStripSeparator4, Me.LiteraturaToolStripMenuItem1})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(68, 20)
        Me.ToolStripMenuItem1.Text = "&Nápověda"
        '
        'Description
        '
        Me.Description.Name = "Description"
        Me.Description.Size = New System.Drawing.Size(142, 22)
        Me.Description.Text = "Popis"
        '
        'OProgramuToolStripMenuItem
        '
        Me.OProgramuToolStripMenuItem.Name = "OProgramuToolStripMenuItem"
        Me.OProgramuToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.OProgramuToolStripMenuItem.Text = "O programu"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(139, 6)
        '
        'LiteraturaToolStripMenuItem1
        '
        Me.LiteraturaToolStripMenuItem1.Name = "LiteraturaToolStripMenuItem1"
        Me.LiteraturaToolStripMenuItem1.Size = New System.Drawing.Size(142, 22)
        Me.LiteraturaToolStripMenuItem1.Text = "Literatura"
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbOpen, Me.ToolStripSeparator1, Me.tsbBible, Me.tsbKnihy, Me.ToolStripSeparator6, Me.tsbEkuKra, Me.tsbKraEku, Me.ToolStripSeparator2, Me.tsbHelp, Me.tsbInfo})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(421, 25)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'tsbOpen
        '
        Me.tsbOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbOpen.Image = CType(resources.GetObject("tsbOpen.Image"), System.Drawing.Image)
        Me.tsbOpen.ImageTransparentColor = System.Drawing.Color.Black
        Me.tsbOpen.Name = "tsbOpen"
        Me.tsbOpen.Size = New System.Drawing.Size(23, 22)
        Me.tsbOpen.Text = "Otázky"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsbBible
        '
        Me.tsbBible.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbBible.Image = CType(resources.GetObject("tsbBible.Image"), System.Drawing.Image)
        Me.tsbBible.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.tsbBible.Name = "tsbBible"
        Me.tsbBible.Size = New System.Drawing.Size(23, 22)
        Me.tsbBible.Text = "Bible"
        '
        'tsbKnihy
        '
        Me.tsbKnihy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbKnihy.Image = CType(resources.GetObject("tsbKnihy.Image"), System.Drawing.Image)
        Me.tsbKnihy.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.tsbKnihy.Name = "tsbKnihy"
        Me.tsbKnihy.Size = New System.Drawing.Size(23, 22)
        Me.tsbKnihy.Text = "Knihy Bible"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'tsbEkuKra
        '
        Me.tsbEkuKra.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbEkuKra.Image = CType(resources.GetObject("tsbEkuKra.Image"), System.Drawing.Image)
        Me.tsbEkuKra.ImageTransparentColor = System.Drawing.Color.Black
        Me.tsbEkuKra.Name = "tsbEkuKra"
        Me.tsbEkuKra.Size = New System.Drawing.Size(23, 22)
        Me.tsbEkuKra.Text = "Jména Bible ekumenická => kralická"
        '
        'tsbKraEku
        '
        Me.tsbKraEku.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbKraEku.Image = CType(resources.GetObject("tsbKraEku.Image"), System.Drawing.Image)
        Me.tsbKraEku.ImageTransparentColor = System.Drawing.Color.Black
        Me.tsbKraEku.Name = "tsbKraEku"
        Me.tsbKraEku.Size = New System.Drawing.Size(23, 22)
        Me.tsbKraEku.Text = "Jména Bible kralická => ekumenická"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsbHelp
        '
        Me.tsbHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbHelp.Image = CType(resources.GetObject("tsbHelp.Image"), System.Drawing.Image)
        Me.tsbHelp.ImageTransparentColor = System.Drawing.Color.Black
        Me.tsbHelp.Name = "tsbHelp"
        Me.tsbHelp.Size = New System.Drawing.Size(23, 22)
        Me.tsbHelp.Text = "Nápověda"
        '
        'tsbInfo
        '
        Me.tsbInfo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbInfo.Image = CType(resources.GetObject("tsbInfo.Image"), System.Drawing.Image)
        Me.tsbInfo.ImageTransparentColor = System.Drawing.Color.Black
        Me.tsbInfo.Name = "tsbInfo"
        Me.tsbInfo.Size = New System.Drawing.Size(23, 22)
        Me.tsbInfo.Text = "Informace o otázkách"
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 341)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(421, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel2.Text = "ToolStripStatusLabel2"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(111, 17)
        Me.ToolStripStatusLabel3.Text = "ToolStripStatusLabel3"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(13, 75)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(399, 68)
        Me.TextBox1.TabIndex = 15
        Me.TextBox1.Text = "aaa" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "aaaaaa" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "aaaaaa" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "aaaaaa" & _
            "a" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "aaaaa55"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "01.png")
        Me.ImageList1.Images.SetKeyName(1, "02.png")
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 340.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Lbl2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Lbl5, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Lbl3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Lbl4, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RBtn1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RBtn2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RBtn3, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RBtn4, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Rbtn5, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Lbl6, 0, 4)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(7, 159)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(367, 180)
        Me.TableLayoutPanel1.TabIndex = 12
        '
        'Lbl2
        '
        Me.Lbl2.AutoSize = True
        Me.Lbl2.Location = New System.Drawing.Point(3, 0)
        Me.Lbl2.Name = "Lbl2"
        Me.Lbl2.Size = New System.Drawing.Size(39, 13)
        Me.Lbl2.TabIndex = 1
        Me.Lbl2.Text = "Label2"
        '
        'Lbl5
        '
        Me.Lbl5.AutoSize = True
        Me.Lbl5.Location = New System.Drawing.Point(3, 108)
        Me.Lbl5.Name = "Lbl5"
        Me.Lbl5.Size = New System.Drawing.Size(39, 13)
        Me.Lbl5.TabIndex = 4
        Me.Lbl5.Text = "Label5"
        '
        'Lbl3
        '
        Me.Lbl3.AutoSize = True
        Me.Lbl3.Location = New System.Drawing.Point(3, 36)
        Me.Lbl3.Name = "Lbl3"
        Me.Lbl3.Size = New System.Drawing.Size(39, 13)
        Me.Lbl3.TabIndex = 2
        Me.Lbl3.Text = "Label3"
        '
        'Lbl4
        '
        Me.Lbl4.AutoSize = True
        Me.Lbl4.Location = New System.Drawing.Point(3, 72)
        Me.Lbl4.Name = "Lbl4"
        Me.Lbl4.Size = New System.Drawing.Size(39, 13)
        Me.Lbl4.TabIndex = 3
        Me.Lbl4.Text = "Label4"
        '
        'RBtn1
        '
        Me.RBtn1.AutoSize = True
        Me.RBtn1.Location = New System.Drawing.Point(343, 3)
        Me.RBtn1.Name = "RBtn1"
        Me.RBtn1.Size = New System.Drawing.Size(21, 17)
        Me.RBtn1.TabIndex = 5
        Me.RBtn1.TabStop = True
        Me.RBtn1.Text = "RadioButton1"
        Me.RBtn1.UseVisualStyleBackColor = True
        '
        'RBtn2
        '
        Me.RBtn2.AutoSize = True
        Me.RBtn2.Location = New System.Drawing.Point(343, 39)
        Me.RBtn2.Name = "RBtn2"
        Me.RBtn2.Size = New System.Drawing.Size(21, 17)
        Me.RBtn2.TabIndex = 6
        Me.RBtn2.TabStop = True
        Me.RBtn2.Text = "RadioButton2"
        Me.RBtn2.UseVisualStyleBackColor = True
        '
        'RBtn3
        '
        Me.RBtn3.AutoSize = True
        Me.RBtn3.Location = New System.Drawing.Point(343, 75)
        Me.RBtn3.Name = "RBtn3"
        Me.RBtn3.Size = New System.Drawing.Size(21, 17)
        Me.RBtn3.TabIndex = 7
        Me.RBtn3.TabStop = True
        Me.RBtn3.Text = "RadioButton3"
        Me.RBtn3.UseVisualStyleBackColor = True
        '
        'RBtn4
        '
        Me.RBtn4.AutoSize = True
        Me.RBtn4.Location = New System.Drawing.Point(343, 111)
        Me.RBtn4.Name = "RBtn4"
        Me.RBtn4.Size = New System.Drawing.Size(21, 17)
        Me.RBtn4.TabIndex = 8
        Me.RBtn4.TabStop = True
        Me.RBtn4.Text = "RadioButton4"
        Me.RBtn4.UseVisualStyleBackColor = True
        '
        'Rbtn5
        '
        Me.Rbtn5.AutoSize = True
        Me.Rbtn5.Location = New System.Drawing.Point(343, 147)
        Me.Rbtn5.Name = "Rbtn5"
        Me.Rbtn5.Size = New System.Drawing.Size(21, 17)
        Me.Rbtn5.TabIndex = 10
        Me.Rbtn5.TabStop = True
        Me.Rbtn5.Text = "Rbtn5"
        Me.Rbtn5.UseVisualStyleBackColor = True
        '
        'Lbl6
        '
        Me.Lbl6.AutoSize = True
        Me.Lbl6.Location = New System.Drawing.Point(3, 144)
        Me.Lbl6.Name = "Lbl6"
        Me.Lbl6.Size = New System.Drawing.Size(39, 13)
        Me.Lbl6.TabIndex = 9
        Me.Lbl6.Text = "Label6"
        '
        'Timer0
        '
        Me.Timer0.Interval = 5000
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "*.bq"
        Me.OpenFileDialog1.Title = "Vyber soubor s otázkami"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "*.bq"
        Me.OpenFileDialog2.Title = "Vyber soubor s otázkami"
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.Location = New System.Drawing.Point(383, 346)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(15, 13)
        Me.lblID.TabIndex = 17
        Me.lblID.Text = "id"
        '
        'btnEnd
        '
        Me.btnEnd.BackColor = System.Drawing.SystemColors.Control
        Me.btnEnd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnEnd.Image = CType(resources.GetObject("btnEnd.Image"), System.Drawing.Image)
        Me.btnEnd.Location = New System.Drawing.Point(350, 341)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(27, 22)
        Me.btnEnd.TabIndex = 14
        Me.btnEnd.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.Control
        Me.btnOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnOK.ImageKey = "02.png"
        Me.btnOK.ImageList = Me.ImageList1
        Me.btnOK.Location = New System.Drawing.Point(380, 160)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(32, 163)
        Me.btnOK.TabIndex = 13
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'frmMainMDI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(421, 363)
        Me.Controls.Add(Me.lblID)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btnEnd)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.MaximizeBox = False
        Me.Name = "frmMainMDI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MDIParent1"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tsbInfo As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents tsbKnihy As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnEnd As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Lbl2 As System.Windows.Forms.Label
    Friend WithEvents Lbl5 As System.Windows.Forms.Label
    Friend WithEvents Lbl3 As System.Windows.Forms.Label
    Friend WithEvents Lbl4 As System.Windows.Forms.Label
    Friend WithEvents RBtn1 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn2 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn3 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn4 As System.Windows.Forms.RadioButton
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Description As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents Timer0 As System.Windows.Forms.Timer
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents OProgramuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OBibliToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KnihyBibleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NastaveníToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LiteraturaToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CestyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KdyžToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Lbl6 As System.Windows.Forms.Label
    Friend WithEvents Rbtn5 As System.Windows.Forms.RadioButton
    Friend WithEvents tsbOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JmenaBibleEkumenickaKralickaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JmenaBibleKralickaEkumenickaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbBible As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbEkuKra As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbKraEku As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsmBible As System.Windows.Forms.ToolStripMenuItem

End Class
