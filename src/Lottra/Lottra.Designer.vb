Namespace Lottra
Partial Class Lottra
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Save4PrintingMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.FileMenuItemExit = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpBalloonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewChangeLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.UpdatesMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.RegMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutBoxMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.statusRegistration = New System.Windows.Forms.ToolStripStatusLabel
        Me.labelTitle = New System.Windows.Forms.Label
        Me.panelBallsWithLabels = New System.Windows.Forms.Panel
        Me.picboxBall1 = New System.Windows.Forms.PictureBox
        Me.textboxBall1 = New System.Windows.Forms.TextBox
        Me.labelRange1 = New System.Windows.Forms.Label
        Me.picboxBall2 = New System.Windows.Forms.PictureBox
        Me.textboxBall2 = New System.Windows.Forms.TextBox
        Me.labelRange2 = New System.Windows.Forms.Label
        Me.picboxBall3 = New System.Windows.Forms.PictureBox
        Me.textboxBall3 = New System.Windows.Forms.TextBox
        Me.labelRange3 = New System.Windows.Forms.Label
        Me.picboxBall4 = New System.Windows.Forms.PictureBox
        Me.textboxBall4 = New System.Windows.Forms.TextBox
        Me.labelRange4 = New System.Windows.Forms.Label
        Me.picboxBall5 = New System.Windows.Forms.PictureBox
        Me.textboxBall5 = New System.Windows.Forms.TextBox
        Me.labelRange5 = New System.Windows.Forms.Label
        Me.picboxBall6 = New System.Windows.Forms.PictureBox
        Me.textboxBall6 = New System.Windows.Forms.TextBox
        Me.labelRange6 = New System.Windows.Forms.Label
        Me.picboxBall7 = New System.Windows.Forms.PictureBox
        Me.textboxBall7 = New System.Windows.Forms.TextBox
        Me.labelRange7 = New System.Windows.Forms.Label
        Me.picboxBall8 = New System.Windows.Forms.PictureBox
        Me.textboxBall8 = New System.Windows.Forms.TextBox
        Me.labelRange8 = New System.Windows.Forms.Label
        Me.picboxBall9 = New System.Windows.Forms.PictureBox
        Me.textboxBall9 = New System.Windows.Forms.TextBox
        Me.labelRange9 = New System.Windows.Forms.Label
        Me.picboxBall10 = New System.Windows.Forms.PictureBox
        Me.textboxBall10 = New System.Windows.Forms.TextBox
        Me.labelRange10 = New System.Windows.Forms.Label
        Me.labelGame = New System.Windows.Forms.Label
        Me.listviewLotteryType = New System.Windows.Forms.ListView
        Me.ColumnHeader = New System.Windows.Forms.ColumnHeader
        Me.labelSimpleInstructions = New System.Windows.Forms.Label
        Me.labelMode = New System.Windows.Forms.Label
        Me.comboboxMode = New System.Windows.Forms.ComboBox
        Me.labelMonth = New System.Windows.Forms.Label
        Me.labelDay = New System.Windows.Forms.Label
        Me.labelBirthOrYear = New System.Windows.Forms.Label
        Me.labelInvisibleOrYear = New System.Windows.Forms.Label
        Me.comboboxMonth = New System.Windows.Forms.ComboBox
        Me.labelSlash1 = New System.Windows.Forms.Label
        Me.comboboxDay = New System.Windows.Forms.ComboBox
        Me.labelSlash2 = New System.Windows.Forms.Label
        Me.comboboxYear = New System.Windows.Forms.ComboBox
        Me.labelLuckyNum = New System.Windows.Forms.Label
        Me.textboxLuckyNum = New System.Windows.Forms.TextBox
        Me.buttonLottralogy = New System.Windows.Forms.Button
        Me.imagelistLottralogy = New System.Windows.Forms.ImageList(Me.components)
        Me.buttonCZodiac = New System.Windows.Forms.Button
        Me.imagelistCZodiac = New System.Windows.Forms.ImageList(Me.components)
        Me.checkboxSilentMode = New System.Windows.Forms.CheckBox
        Me.checkboxMultiplePicksPerDay = New System.Windows.Forms.CheckBox
        Me.buttonTest = New System.Windows.Forms.Button
        Me.textboxTest = New System.Windows.Forms.TextBox
        Me.textboxTest2 = New System.Windows.Forms.TextBox
        Me.buttonGenNums = New System.Windows.Forms.Button
        Me.buttonSave = New System.Windows.Forms.Button
        Me.imagelistLottra = New System.Windows.Forms.ImageList(Me.components)
        Me.groupPrint = New System.Windows.Forms.GroupBox
        Me.buttonPrint = New System.Windows.Forms.Button
        Me.checkboxPrintDates = New System.Windows.Forms.CheckBox
        Me.buttonExit = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.panelBallsWithLabels.SuspendLayout()
        CType(Me.picboxBall1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picboxBall2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picboxBall3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picboxBall4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picboxBall5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picboxBall6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picboxBall7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picboxBall8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picboxBall9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picboxBall10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupPrint.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(740, 24)
        Me.MenuStrip1.TabIndex = 0
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Save4PrintingMenuItem, Me.PrintMenuItem2, Me.ToolStripSeparator1, Me.FileMenuItemExit})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'Save4PrintingMenuItem
        '
        Me.Save4PrintingMenuItem.Enabled = False
        Me.Save4PrintingMenuItem.Name = "Save4PrintingMenuItem"
        Me.Save4PrintingMenuItem.Text = "&Save for Printing"
        '
        'PrintMenuItem2
        '
        Me.PrintMenuItem2.Enabled = False
        Me.PrintMenuItem2.Name = "PrintMenuItem2"
        Me.PrintMenuItem2.Text = "&Print"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'FileMenuItemExit
        '
        Me.FileMenuItemExit.Name = "FileMenuItemExit"
        Me.FileMenuItemExit.Text = "E&xit"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpBalloonToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'HelpBalloonToolStripMenuItem
        '
        Me.HelpBalloonToolStripMenuItem.Checked = True
        Me.HelpBalloonToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HelpBalloonToolStripMenuItem.Name = "HelpBalloonToolStripMenuItem"
        Me.HelpBalloonToolStripMenuItem.Text = "Help &Balloons"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpMenuItem1, Me.ViewChangeLogToolStripMenuItem, Me.ToolStripSeparator3, Me.UpdatesMenuItem, Me.ToolStripSeparator4, Me.RegMenuItem, Me.ToolStripSeparator5, Me.AboutBoxMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'HelpMenuItem1
        '
        Me.HelpMenuItem1.Name = "HelpMenuItem1"
        Me.HelpMenuItem1.Text = "&Help"
        '
        'ViewChangeLogToolStripMenuItem
        '
        Me.ViewChangeLogToolStripMenuItem.Name = "ViewChangeLogToolStripMenuItem"
        Me.ViewChangeLogToolStripMenuItem.Text = "View &Change Log"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'UpdatesMenuItem
        '
        Me.UpdatesMenuItem.Name = "UpdatesMenuItem"
        Me.UpdatesMenuItem.Text = "Check for &Updates"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'RegMenuItem
        '
        Me.RegMenuItem.Name = "RegMenuItem"
        Me.RegMenuItem.Text = "&Register Lottra"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'AboutBoxMenuItem
        '
        Me.AboutBoxMenuItem.Name = "AboutBoxMenuItem"
        Me.AboutBoxMenuItem.Text = "&About Lottra"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.statusRegistration})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 393)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(740, 22)
        Me.StatusStrip1.TabIndex = 30
        '
        'statusRegistration
        '
        Me.statusRegistration.Name = "statusRegistration"
        Me.statusRegistration.Size = New System.Drawing.Size(0, 17)
        '
        'labelTitle
        '
        Me.labelTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelTitle.ForeColor = System.Drawing.Color.LimeGreen
        Me.labelTitle.Location = New System.Drawing.Point(12, 28)
        Me.labelTitle.Name = "labelTitle"
        Me.labelTitle.Size = New System.Drawing.Size(716, 36)
        Me.labelTitle.TabIndex = 1
        Me.labelTitle.Text = "Lottra"
        Me.labelTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panelBallsWithLabels
        '
        Me.panelBallsWithLabels.Controls.Add(Me.picboxBall1)
        Me.panelBallsWithLabels.Controls.Add(Me.labelRange1)
        Me.panelBallsWithLabels.Controls.Add(Me.picboxBall2)
        Me.panelBallsWithLabels.Controls.Add(Me.labelRange2)
        Me.panelBallsWithLabels.Controls.Add(Me.picboxBall3)
        Me.panelBallsWithLabels.Controls.Add(Me.labelRange3)
        Me.panelBallsWithLabels.Controls.Add(Me.picboxBall4)
        Me.panelBallsWithLabels.Controls.Add(Me.labelRange4)
        Me.panelBallsWithLabels.Controls.Add(Me.picboxBall5)
        Me.panelBallsWithLabels.Controls.Add(Me.labelRange5)
        Me.panelBallsWithLabels.Controls.Add(Me.picboxBall6)
        Me.panelBallsWithLabels.Controls.Add(Me.labelRange6)
        Me.panelBallsWithLabels.Controls.Add(Me.picboxBall7)
        Me.panelBallsWithLabels.Controls.Add(Me.labelRange7)
        Me.panelBallsWithLabels.Controls.Add(Me.picboxBall8)
        Me.panelBallsWithLabels.Controls.Add(Me.labelRange8)
        Me.panelBallsWithLabels.Controls.Add(Me.picboxBall9)
        Me.panelBallsWithLabels.Controls.Add(Me.labelRange9)
        Me.panelBallsWithLabels.Controls.Add(Me.picboxBall10)
        Me.panelBallsWithLabels.Controls.Add(Me.labelRange10)
        Me.panelBallsWithLabels.Location = New System.Drawing.Point(12, 68)
        Me.panelBallsWithLabels.Name = "panelBallsWithLabels"
        Me.panelBallsWithLabels.Size = New System.Drawing.Size(720, 88)
        Me.panelBallsWithLabels.TabIndex = 2
        '
        'picboxBall1
        '
        Me.picboxBall1.BackColor = System.Drawing.Color.DimGray
        Me.picboxBall1.Controls.Add(Me.textboxBall1)
        Me.picboxBall1.Location = New System.Drawing.Point(4, 0)
        Me.picboxBall1.Name = "picboxBall1"
        Me.picboxBall1.Size = New System.Drawing.Size(64, 64)
        Me.picboxBall1.TabIndex = 0
        Me.picboxBall1.TabStop = False
        '
        'textboxBall1
        '
        Me.textboxBall1.BackColor = System.Drawing.Color.Black
        Me.textboxBall1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.textboxBall1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxBall1.ForeColor = System.Drawing.Color.LightGreen
        Me.textboxBall1.Location = New System.Drawing.Point(7, 18)
        Me.textboxBall1.Name = "textboxBall1"
        Me.textboxBall1.ReadOnly = True
        Me.textboxBall1.Size = New System.Drawing.Size(50, 28)
        Me.textboxBall1.TabIndex = 0
        Me.textboxBall1.TabStop = False
        Me.textboxBall1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labelRange1
        '
        Me.labelRange1.Location = New System.Drawing.Point(4, 66)
        Me.labelRange1.Name = "labelRange1"
        Me.labelRange1.Size = New System.Drawing.Size(64, 18)
        Me.labelRange1.TabIndex = 11
        Me.labelRange1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picboxBall2
        '
        Me.picboxBall2.BackColor = System.Drawing.Color.DimGray
        Me.picboxBall2.Controls.Add(Me.textboxBall2)
        Me.picboxBall2.Location = New System.Drawing.Point(76, 0)
        Me.picboxBall2.Name = "picboxBall2"
        Me.picboxBall2.Size = New System.Drawing.Size(64, 64)
        Me.picboxBall2.TabIndex = 1
        Me.picboxBall2.TabStop = False
        '
        'textboxBall2
        '
        Me.textboxBall2.BackColor = System.Drawing.Color.Black
        Me.textboxBall2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.textboxBall2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxBall2.ForeColor = System.Drawing.Color.LightGreen
        Me.textboxBall2.Location = New System.Drawing.Point(7, 18)
        Me.textboxBall2.Name = "textboxBall2"
        Me.textboxBall2.ReadOnly = True
        Me.textboxBall2.Size = New System.Drawing.Size(50, 28)
        Me.textboxBall2.TabIndex = 0
        Me.textboxBall2.TabStop = False
        Me.textboxBall2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labelRange2
        '
        Me.labelRange2.Location = New System.Drawing.Point(76, 66)
        Me.labelRange2.Name = "labelRange2"
        Me.labelRange2.Size = New System.Drawing.Size(64, 18)
        Me.labelRange2.TabIndex = 12
        Me.labelRange2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picboxBall3
        '
        Me.picboxBall3.BackColor = System.Drawing.Color.DimGray
        Me.picboxBall3.Controls.Add(Me.textboxBall3)
        Me.picboxBall3.Location = New System.Drawing.Point(148, 0)
        Me.picboxBall3.Name = "picboxBall3"
        Me.picboxBall3.Size = New System.Drawing.Size(64, 64)
        Me.picboxBall3.TabIndex = 2
        Me.picboxBall3.TabStop = False
        '
        'textboxBall3
        '
        Me.textboxBall3.BackColor = System.Drawing.Color.Black
        Me.textboxBall3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.textboxBall3.Font = New System.Drawing.Font("Microsoft Sans Serif", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxBall3.ForeColor = System.Drawing.Color.LightGreen
        Me.textboxBall3.Location = New System.Drawing.Point(7, 18)
        Me.textboxBall3.Name = "textboxBall3"
        Me.textboxBall3.ReadOnly = True
        Me.textboxBall3.Size = New System.Drawing.Size(50, 28)
        Me.textboxBall3.TabIndex = 0
        Me.textboxBall3.TabStop = False
        Me.textboxBall3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labelRange3
        '
        Me.labelRange3.Location = New System.Drawing.Point(148, 66)
        Me.labelRange3.Name = "labelRange3"
        Me.labelRange3.Size = New System.Drawing.Size(64, 18)
        Me.labelRange3.TabIndex = 13
        Me.labelRange3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picboxBall4
        '
        Me.picboxBall4.BackColor = System.Drawing.Color.DimGray
        Me.picboxBall4.Controls.Add(Me.textboxBall4)
        Me.picboxBall4.Location = New System.Drawing.Point(220, 0)
        Me.picboxBall4.Name = "picboxBall4"
        Me.picboxBall4.Size = New System.Drawing.Size(64, 64)
        Me.picboxBall4.TabIndex = 3
        Me.picboxBall4.TabStop = False
        '
        'textboxBall4
        '
        Me.textboxBall4.BackColor = System.Drawing.Color.Black
        Me.textboxBall4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.textboxBall4.Font = New System.Drawing.Font("Microsoft Sans Serif", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxBall4.ForeColor = System.Drawing.Color.LightGreen
        Me.textboxBall4.Location = New System.Drawing.Point(7, 18)
        Me.textboxBall4.Name = "textboxBall4"
        Me.textboxBall4.ReadOnly = True
        Me.textboxBall4.Size = New System.Drawing.Size(50, 28)
        Me.textboxBall4.TabIndex = 0
        Me.textboxBall4.TabStop = False
        Me.textboxBall4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labelRange4
        '
        Me.labelRange4.Location = New System.Drawing.Point(220, 66)
        Me.labelRange4.Name = "labelRange4"
        Me.labelRange4.Size = New System.Drawing.Size(64, 18)
        Me.labelRange4.TabIndex = 14
        Me.labelRange4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picboxBall5
        '
        Me.picboxBall5.BackColor = System.Drawing.Color.DimGray
        Me.picboxBall5.Controls.Add(Me.textboxBall5)
        Me.picboxBall5.Location = New System.Drawing.Point(292, 0)
        Me.picboxBall5.Name = "picboxBall5"
        Me.picboxBall5.Size = New System.Drawing.Size(64, 64)
        Me.picboxBall5.TabIndex = 4
        Me.picboxBall5.TabStop = False
        '
        'textboxBall5
        '
        Me.textboxBall5.BackColor = System.Drawing.Color.Black
        Me.textboxBall5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.textboxBall5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxBall5.ForeColor = System.Drawing.Color.LightGreen
        Me.textboxBall5.Location = New System.Drawing.Point(7, 18)
        Me.textboxBall5.Name = "textboxBall5"
        Me.textboxBall5.ReadOnly = True
        Me.textboxBall5.Size = New System.Drawing.Size(50, 28)
        Me.textboxBall5.TabIndex = 0
        Me.textboxBall5.TabStop = False
        Me.textboxBall5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labelRange5
        '
        Me.labelRange5.Location = New System.Drawing.Point(292, 66)
        Me.labelRange5.Name = "labelRange5"
        Me.labelRange5.Size = New System.Drawing.Size(64, 18)
        Me.labelRange5.TabIndex = 15
        Me.labelRange5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picboxBall6
        '
        Me.picboxBall6.BackColor = System.Drawing.Color.DimGray
        Me.picboxBall6.Controls.Add(Me.textboxBall6)
        Me.picboxBall6.Location = New System.Drawing.Point(364, 0)
        Me.picboxBall6.Name = "picboxBall6"
        Me.picboxBall6.Size = New System.Drawing.Size(64, 64)
        Me.picboxBall6.TabIndex = 5
        Me.picboxBall6.TabStop = False
        '
        'textboxBall6
        '
        Me.textboxBall6.BackColor = System.Drawing.Color.Black
        Me.textboxBall6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.textboxBall6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxBall6.ForeColor = System.Drawing.Color.LightGreen
        Me.textboxBall6.Location = New System.Drawing.Point(7, 18)
        Me.textboxBall6.Name = "textboxBall6"
        Me.textboxBall6.ReadOnly = True
        Me.textboxBall6.Size = New System.Drawing.Size(50, 28)
        Me.textboxBall6.TabIndex = 0
        Me.textboxBall6.TabStop = False
        Me.textboxBall6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labelRange6
        '
        Me.labelRange6.Location = New System.Drawing.Point(364, 66)
        Me.labelRange6.Name = "labelRange6"
        Me.labelRange6.Size = New System.Drawing.Size(64, 18)
        Me.labelRange6.TabIndex = 16
        Me.labelRange6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picboxBall7
        '
        Me.picboxBall7.BackColor = System.Drawing.Color.DimGray
        Me.picboxBall7.Controls.Add(Me.textboxBall7)
        Me.picboxBall7.Location = New System.Drawing.Point(436, 0)
        Me.picboxBall7.Name = "picboxBall7"
        Me.picboxBall7.Size = New System.Drawing.Size(64, 64)
        Me.picboxBall7.TabIndex = 6
        Me.picboxBall7.TabStop = False
        '
        'textboxBall7
        '
        Me.textboxBall7.BackColor = System.Drawing.Color.Black
        Me.textboxBall7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.textboxBall7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxBall7.ForeColor = System.Drawing.Color.LightGreen
        Me.textboxBall7.Location = New System.Drawing.Point(7, 18)
        Me.textboxBall7.Name = "textboxBall7"
        Me.textboxBall7.ReadOnly = True
        Me.textboxBall7.Size = New System.Drawing.Size(50, 28)
        Me.textboxBall7.TabIndex = 0
        Me.textboxBall7.TabStop = False
        Me.textboxBall7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labelRange7
        '
        Me.labelRange7.Location = New System.Drawing.Point(436, 66)
        Me.labelRange7.Name = "labelRange7"
        Me.labelRange7.Size = New System.Drawing.Size(64, 18)
        Me.labelRange7.TabIndex = 17
        Me.labelRange7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picboxBall8
        '
        Me.picboxBall8.BackColor = System.Drawing.Color.DimGray
        Me.picboxBall8.Controls.Add(Me.textboxBall8)
        Me.picboxBall8.Location = New System.Drawing.Point(508, 0)
        Me.picboxBall8.Name = "picboxBall8"
        Me.picboxBall8.Size = New System.Drawing.Size(64, 64)
        Me.picboxBall8.TabIndex = 7
        Me.picboxBall8.TabStop = False
        '
        'textboxBall8
        '
        Me.textboxBall8.BackColor = System.Drawing.Color.Black
        Me.textboxBall8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.textboxBall8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxBall8.ForeColor = System.Drawing.Color.LightGreen
        Me.textboxBall8.Location = New System.Drawing.Point(7, 18)
        Me.textboxBall8.Name = "textboxBall8"
        Me.textboxBall8.ReadOnly = True
        Me.textboxBall8.Size = New System.Drawing.Size(50, 28)
        Me.textboxBall8.TabIndex = 0
        Me.textboxBall8.TabStop = False
        Me.textboxBall8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labelRange8
        '
        Me.labelRange8.Location = New System.Drawing.Point(508, 66)
        Me.labelRange8.Name = "labelRange8"
        Me.labelRange8.Size = New System.Drawing.Size(64, 18)
        Me.labelRange8.TabIndex = 18
        Me.labelRange8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picboxBall9
        '
        Me.picboxBall9.BackColor = System.Drawing.Color.DimGray
        Me.picboxBall9.Controls.Add(Me.textboxBall9)
        Me.picboxBall9.Location = New System.Drawing.Point(580, 0)
        Me.picboxBall9.Name = "picboxBall9"
        Me.picboxBall9.Size = New System.Drawing.Size(64, 64)
        Me.picboxBall9.TabIndex = 8
        Me.picboxBall9.TabStop = False
        '
        'textboxBall9
        '
        Me.textboxBall9.BackColor = System.Drawing.Color.Black
        Me.textboxBall9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.textboxBall9.Font = New System.Drawing.Font("Microsoft Sans Serif", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxBall9.ForeColor = System.Drawing.Color.LightGreen
        Me.textboxBall9.Location = New System.Drawing.Point(7, 18)
        Me.textboxBall9.Name = "textboxBall9"
        Me.textboxBall9.ReadOnly = True
        Me.textboxBall9.Size = New System.Drawing.Size(50, 28)
        Me.textboxBall9.TabIndex = 0
        Me.textboxBall9.TabStop = False
        Me.textboxBall9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labelRange9
        '
        Me.labelRange9.Location = New System.Drawing.Point(580, 66)
        Me.labelRange9.Name = "labelRange9"
        Me.labelRange9.Size = New System.Drawing.Size(64, 18)
        Me.labelRange9.TabIndex = 19
        Me.labelRange9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picboxBall10
        '
        Me.picboxBall10.BackColor = System.Drawing.Color.DimGray
        Me.picboxBall10.Controls.Add(Me.textboxBall10)
        Me.picboxBall10.Location = New System.Drawing.Point(652, 0)
        Me.picboxBall10.Name = "picboxBall10"
        Me.picboxBall10.Size = New System.Drawing.Size(64, 64)
        Me.picboxBall10.TabIndex = 9
        Me.picboxBall10.TabStop = False
        '
        'textboxBall10
        '
        Me.textboxBall10.BackColor = System.Drawing.Color.Black
        Me.textboxBall10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.textboxBall10.Font = New System.Drawing.Font("Microsoft Sans Serif", 18!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxBall10.ForeColor = System.Drawing.Color.LightGreen
        Me.textboxBall10.Location = New System.Drawing.Point(7, 18)
        Me.textboxBall10.Name = "textboxBall10"
        Me.textboxBall10.ReadOnly = True
        Me.textboxBall10.Size = New System.Drawing.Size(50, 28)
        Me.textboxBall10.TabIndex = 0
        Me.textboxBall10.TabStop = False
        Me.textboxBall10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'labelRange10
        '
        Me.labelRange10.Location = New System.Drawing.Point(652, 66)
        Me.labelRange10.Name = "labelRange10"
        Me.labelRange10.Size = New System.Drawing.Size(64, 18)
        Me.labelRange10.TabIndex = 20
        Me.labelRange10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labelGame
        '
        Me.labelGame.Location = New System.Drawing.Point(12, 162)
        Me.labelGame.Name = "labelGame"
        Me.labelGame.Size = New System.Drawing.Size(260, 16)
        Me.labelGame.TabIndex = 3
        Me.labelGame.Text = "Lotteries:"
        '
        'listviewLotteryType
        '
        Me.listviewLotteryType.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader})
        Me.listviewLotteryType.FullRowSelect = True
        Me.listviewLotteryType.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.listviewLotteryType.HideSelection = False
        Me.listviewLotteryType.Location = New System.Drawing.Point(12, 180)
        Me.listviewLotteryType.MultiSelect = False
        Me.listviewLotteryType.Name = "listviewLotteryType"
        Me.listviewLotteryType.Size = New System.Drawing.Size(260, 200)
        Me.listviewLotteryType.TabIndex = 4
        Me.listviewLotteryType.UseCompatibleStateImageBehavior = False
        Me.listviewLotteryType.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader
        '
        Me.ColumnHeader.Text = "Lottery"
        Me.ColumnHeader.Width = 200
        '
        'labelSimpleInstructions
        '
        Me.labelSimpleInstructions.Location = New System.Drawing.Point(290, 162)
        Me.labelSimpleInstructions.Name = "labelSimpleInstructions"
        Me.labelSimpleInstructions.Size = New System.Drawing.Size(438, 16)
        Me.labelSimpleInstructions.TabIndex = 5
        Me.labelSimpleInstructions.Text = "Pick a lottery from the list, then a mode, then click Generate Numbers."
        Me.labelSimpleInstructions.ForeColor = System.Drawing.Color.Red
        '
        'labelMode
        '
        Me.labelMode.Location = New System.Drawing.Point(290, 180)
        Me.labelMode.Name = "labelMode"
        Me.labelMode.Size = New System.Drawing.Size(110, 16)
        Me.labelMode.TabIndex = 6
        Me.labelMode.Text = "Mode"
        '
        'comboboxMode
        '
        Me.comboboxMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboboxMode.FormattingEnabled = True
        Me.comboboxMode.Location = New System.Drawing.Point(290, 198)
        Me.comboboxMode.Name = "comboboxMode"
        Me.comboboxMode.Size = New System.Drawing.Size(110, 21)
        Me.comboboxMode.TabIndex = 7
        '
        'labelMonth
        '
        Me.labelMonth.Location = New System.Drawing.Point(290, 228)
        Me.labelMonth.Name = "labelMonth"
        Me.labelMonth.Size = New System.Drawing.Size(45, 16)
        Me.labelMonth.TabIndex = 8
        Me.labelMonth.Text = "Month"
        '
        'labelDay
        '
        Me.labelDay.Location = New System.Drawing.Point(345, 228)
        Me.labelDay.Name = "labelDay"
        Me.labelDay.Size = New System.Drawing.Size(45, 16)
        Me.labelDay.TabIndex = 9
        Me.labelDay.Text = "Day"
        '
        'labelBirthOrYear
        '
        Me.labelBirthOrYear.Location = New System.Drawing.Point(400, 228)
        Me.labelBirthOrYear.Name = "labelBirthOrYear"
        Me.labelBirthOrYear.Size = New System.Drawing.Size(32, 16)
        Me.labelBirthOrYear.TabIndex = 10
        Me.labelBirthOrYear.Text = "Year"
        '
        'labelInvisibleOrYear
        '
        Me.labelInvisibleOrYear.Location = New System.Drawing.Point(432, 228)
        Me.labelInvisibleOrYear.Name = "labelInvisibleOrYear"
        Me.labelInvisibleOrYear.Size = New System.Drawing.Size(32, 16)
        Me.labelInvisibleOrYear.TabIndex = 11
        Me.labelInvisibleOrYear.Text = "Year"
        Me.labelInvisibleOrYear.Visible = False
        '
        'comboboxMonth
        '
        Me.comboboxMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboboxMonth.FormattingEnabled = True
        Me.comboboxMonth.Location = New System.Drawing.Point(290, 244)
        Me.comboboxMonth.Name = "comboboxMonth"
        Me.comboboxMonth.Size = New System.Drawing.Size(45, 21)
        Me.comboboxMonth.TabIndex = 12
        '
        'labelSlash1
        '
        Me.labelSlash1.Location = New System.Drawing.Point(335, 247)
        Me.labelSlash1.Name = "labelSlash1"
        Me.labelSlash1.Size = New System.Drawing.Size(10, 16)
        Me.labelSlash1.TabIndex = 13
        Me.labelSlash1.Text = "/"
        '
        'comboboxDay
        '
        Me.comboboxDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboboxDay.FormattingEnabled = True
        Me.comboboxDay.Location = New System.Drawing.Point(345, 244)
        Me.comboboxDay.Name = "comboboxDay"
        Me.comboboxDay.Size = New System.Drawing.Size(45, 21)
        Me.comboboxDay.TabIndex = 14
        '
        'labelSlash2
        '
        Me.labelSlash2.Location = New System.Drawing.Point(390, 247)
        Me.labelSlash2.Name = "labelSlash2"
        Me.labelSlash2.Size = New System.Drawing.Size(10, 16)
        Me.labelSlash2.TabIndex = 15
        Me.labelSlash2.Text = "/"
        '
        'comboboxYear
        '
        Me.comboboxYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboboxYear.FormattingEnabled = True
        Me.comboboxYear.Location = New System.Drawing.Point(400, 244)
        Me.comboboxYear.Name = "comboboxYear"
        Me.comboboxYear.Size = New System.Drawing.Size(60, 21)
        Me.comboboxYear.TabIndex = 16
        '
        'labelLuckyNum
        '
        Me.labelLuckyNum.Location = New System.Drawing.Point(290, 228)
        Me.labelLuckyNum.Name = "labelLuckyNum"
        Me.labelLuckyNum.Size = New System.Drawing.Size(120, 16)
        Me.labelLuckyNum.TabIndex = 17
        Me.labelLuckyNum.Text = "Lucky number"
        Me.labelLuckyNum.Visible = False
        '
        'textboxLuckyNum
        '
        Me.textboxLuckyNum.Location = New System.Drawing.Point(290, 244)
        Me.textboxLuckyNum.Name = "textboxLuckyNum"
        Me.textboxLuckyNum.Size = New System.Drawing.Size(120, 20)
        Me.textboxLuckyNum.TabIndex = 18
        Me.textboxLuckyNum.MaxLength = 10
        Me.textboxLuckyNum.Visible = False
        '
        'buttonLottralogy
        '
        Me.buttonLottralogy.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.buttonLottralogy.ImageList = Me.imagelistLottralogy
        Me.buttonLottralogy.Location = New System.Drawing.Point(290, 224)
        Me.buttonLottralogy.Name = "buttonLottralogy"
        Me.buttonLottralogy.Size = New System.Drawing.Size(170, 64)
        Me.buttonLottralogy.TabIndex = 19
        Me.buttonLottralogy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.buttonLottralogy.UseVisualStyleBackColor = True
        Me.buttonLottralogy.Visible = False
        '
        'buttonCZodiac
        '
        Me.buttonCZodiac.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.buttonCZodiac.ImageList = Me.imagelistCZodiac
        Me.buttonCZodiac.Location = New System.Drawing.Point(290, 224)
        Me.buttonCZodiac.Name = "buttonCZodiac"
        Me.buttonCZodiac.Size = New System.Drawing.Size(105, 64)
        Me.buttonCZodiac.TabIndex = 20
        Me.buttonCZodiac.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.buttonCZodiac.UseVisualStyleBackColor = True
        Me.buttonCZodiac.Visible = False
        '
        'imagelistLottralogy
        '
        Me.imagelistLottralogy.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imagelistLottralogy.ImageSize = New System.Drawing.Size(32, 32)
        Me.imagelistLottralogy.Images.AddStrip(New System.Drawing.Bitmap(384, 32))
        Me.imagelistLottralogy.TransparentColor = System.Drawing.Color.Transparent
        '
        'imagelistCZodiac
        '
        Me.imagelistCZodiac.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imagelistCZodiac.ImageSize = New System.Drawing.Size(32, 32)
        Me.imagelistCZodiac.Images.AddStrip(New System.Drawing.Bitmap(384, 32))
        Me.imagelistCZodiac.TransparentColor = System.Drawing.Color.Transparent
        '
        'imagelistLottra
        '
        Me.imagelistLottra.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imagelistLottra.ImageSize = New System.Drawing.Size(32, 32)
        Me.imagelistLottra.Images.AddStrip(New System.Drawing.Bitmap(32, 32))
        Me.imagelistLottra.TransparentColor = System.Drawing.Color.Transparent
        '
        'checkboxSilentMode
        '
        Me.checkboxSilentMode.Location = New System.Drawing.Point(290, 300)
        Me.checkboxSilentMode.Name = "checkboxSilentMode"
        Me.checkboxSilentMode.Size = New System.Drawing.Size(180, 20)
        Me.checkboxSilentMode.TabIndex = 21
        Me.checkboxSilentMode.Text = "Silent mode"
        Me.checkboxSilentMode.UseVisualStyleBackColor = True
        '
        'checkboxMultiplePicksPerDay
        '
        Me.checkboxMultiplePicksPerDay.Location = New System.Drawing.Point(290, 322)
        Me.checkboxMultiplePicksPerDay.Name = "checkboxMultiplePicksPerDay"
        Me.checkboxMultiplePicksPerDay.Size = New System.Drawing.Size(180, 20)
        Me.checkboxMultiplePicksPerDay.TabIndex = 22
        Me.checkboxMultiplePicksPerDay.Text = "Multiple picks per day"
        Me.checkboxMultiplePicksPerDay.UseVisualStyleBackColor = True
        '
        'buttonTest
        '
        Me.buttonTest.Location = New System.Drawing.Point(290, 352)
        Me.buttonTest.Name = "buttonTest"
        Me.buttonTest.Size = New System.Drawing.Size(50, 22)
        Me.buttonTest.TabIndex = 23
        Me.buttonTest.Text = "Test"
        Me.buttonTest.UseVisualStyleBackColor = True
        '
        'textboxTest
        '
        Me.textboxTest.Location = New System.Drawing.Point(345, 353)
        Me.textboxTest.Name = "textboxTest"
        Me.textboxTest.Size = New System.Drawing.Size(30, 20)
        Me.textboxTest.TabIndex = 24
        '
        'textboxTest2
        '
        Me.textboxTest2.Location = New System.Drawing.Point(380, 353)
        Me.textboxTest2.Name = "textboxTest2"
        Me.textboxTest2.Size = New System.Drawing.Size(90, 20)
        Me.textboxTest2.TabIndex = 25
        '
        'buttonGenNums
        '
        Me.buttonGenNums.Location = New System.Drawing.Point(480, 180)
        Me.buttonGenNums.Name = "buttonGenNums"
        Me.buttonGenNums.Size = New System.Drawing.Size(248, 40)
        Me.buttonGenNums.TabIndex = 26
        Me.buttonGenNums.Text = "Generate Numbers"
        Me.buttonGenNums.Enabled = False
        Me.buttonGenNums.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonGenNums.UseVisualStyleBackColor = True
        '
        'buttonSave
        '
        Me.buttonSave.Location = New System.Drawing.Point(480, 228)
        Me.buttonSave.Name = "buttonSave"
        Me.buttonSave.Size = New System.Drawing.Size(248, 32)
        Me.buttonSave.TabIndex = 27
        Me.buttonSave.Text = "Save for Printing"
        Me.buttonSave.Enabled = False
        Me.buttonSave.ImageList = Me.imagelistLottra
        Me.buttonSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.buttonSave.UseVisualStyleBackColor = True
        '
        'groupPrint
        '
        Me.groupPrint.Controls.Add(Me.buttonPrint)
        Me.groupPrint.Controls.Add(Me.checkboxPrintDates)
        Me.groupPrint.Location = New System.Drawing.Point(480, 264)
        Me.groupPrint.Name = "groupPrint"
        Me.groupPrint.Size = New System.Drawing.Size(248, 74)
        Me.groupPrint.TabIndex = 28
        Me.groupPrint.TabStop = False
        Me.groupPrint.Text = "Print"
        '
        'buttonPrint
        '
        Me.buttonPrint.Location = New System.Drawing.Point(10, 18)
        Me.buttonPrint.Name = "buttonPrint"
        Me.buttonPrint.Size = New System.Drawing.Size(228, 28)
        Me.buttonPrint.TabIndex = 0
        Me.buttonPrint.Text = "Print"
        Me.buttonPrint.Enabled = False
        Me.buttonPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.buttonPrint.UseVisualStyleBackColor = True
        '
        'checkboxPrintDates
        '
        Me.checkboxPrintDates.Location = New System.Drawing.Point(10, 50)
        Me.checkboxPrintDates.Name = "checkboxPrintDates"
        Me.checkboxPrintDates.Size = New System.Drawing.Size(228, 20)
        Me.checkboxPrintDates.TabIndex = 1
        Me.checkboxPrintDates.Text = "Print dates and modes"
        Me.checkboxPrintDates.UseVisualStyleBackColor = True
        Me.checkboxPrintDates.Enabled = False
        '
        'buttonExit
        '
        Me.buttonExit.Location = New System.Drawing.Point(480, 346)
        Me.buttonExit.Name = "buttonExit"
        Me.buttonExit.Size = New System.Drawing.Size(248, 32)
        Me.buttonExit.TabIndex = 29
        Me.buttonExit.Text = "Exit"
        Me.buttonExit.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintDocument1
        '
        Me.PrintDocument1.DocumentName = "Lottra"
        '
        'Lottra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.ClientSize = New System.Drawing.Size(740, 415)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.buttonExit)
        Me.Controls.Add(Me.groupPrint)
        Me.Controls.Add(Me.buttonSave)
        Me.Controls.Add(Me.buttonGenNums)
        Me.Controls.Add(Me.textboxTest2)
        Me.Controls.Add(Me.textboxTest)
        Me.Controls.Add(Me.buttonTest)
        Me.Controls.Add(Me.checkboxMultiplePicksPerDay)
        Me.Controls.Add(Me.checkboxSilentMode)
        Me.Controls.Add(Me.buttonCZodiac)
        Me.Controls.Add(Me.buttonLottralogy)
        Me.Controls.Add(Me.textboxLuckyNum)
        Me.Controls.Add(Me.labelLuckyNum)
        Me.Controls.Add(Me.comboboxYear)
        Me.Controls.Add(Me.labelSlash2)
        Me.Controls.Add(Me.comboboxDay)
        Me.Controls.Add(Me.labelSlash1)
        Me.Controls.Add(Me.comboboxMonth)
        Me.Controls.Add(Me.labelInvisibleOrYear)
        Me.Controls.Add(Me.labelBirthOrYear)
        Me.Controls.Add(Me.labelDay)
        Me.Controls.Add(Me.labelMonth)
        Me.Controls.Add(Me.comboboxMode)
        Me.Controls.Add(Me.labelMode)
        Me.Controls.Add(Me.labelSimpleInstructions)
        Me.Controls.Add(Me.listviewLotteryType)
        Me.Controls.Add(Me.labelGame)
        Me.Controls.Add(Me.panelBallsWithLabels)
        Me.Controls.Add(Me.labelTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Lottra"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Lottra"
        Me.ToolTip1.SetToolTip(Me.listviewLotteryType, "Click a lottery to choose it.")
        Me.ToolTip1.SetToolTip(Me.comboboxMode, "Choose how the numbers are picked.")
        Me.ToolTip1.SetToolTip(Me.buttonGenNums, "Generate numbers for the chosen lottery.")
        Me.ToolTip1.SetToolTip(Me.buttonSave, "Save these numbers for printing.")
        Me.ToolTip1.SetToolTip(Me.buttonPrint, "Print the saved numbers.")
        Me.ToolTip1.SetToolTip(Me.checkboxPrintDates, "Print the date and mode of each saved line.")
        Me.ToolTip1.SetToolTip(Me.checkboxSilentMode, "Turn the ball sound off.")
        Me.ToolTip1.SetToolTip(Me.checkboxMultiplePicksPerDay, "Give different numbers each time, not one set a day.")
        Me.ToolTip1.SetToolTip(Me.buttonExit, "Exit Lottra.")
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.panelBallsWithLabels.ResumeLayout(False)
        CType(Me.picboxBall1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picboxBall2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picboxBall3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picboxBall4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picboxBall5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picboxBall6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picboxBall7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picboxBall8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picboxBall9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picboxBall10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupPrint.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents textboxBall2 As System.Windows.Forms.TextBox
    Friend WithEvents buttonExit As System.Windows.Forms.Button
    Friend WithEvents buttonGenNums As System.Windows.Forms.Button
    Friend WithEvents labelTitle As System.Windows.Forms.Label
    Friend WithEvents comboboxYear As System.Windows.Forms.ComboBox
    Friend WithEvents comboboxMonth As System.Windows.Forms.ComboBox
    Friend WithEvents comboboxDay As System.Windows.Forms.ComboBox
    Friend WithEvents labelBirthOrYear As System.Windows.Forms.Label
    Friend WithEvents labelMonth As System.Windows.Forms.Label
    Friend WithEvents labelDay As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents buttonSave As System.Windows.Forms.Button
    Friend WithEvents buttonPrint As System.Windows.Forms.Button
    Friend WithEvents checkboxPrintDates As System.Windows.Forms.CheckBox
    Friend WithEvents groupPrint As System.Windows.Forms.GroupBox
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutBoxMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents labelSimpleInstructions As System.Windows.Forms.Label
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Save4PrintingMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenuItemExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveForPrintingMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PageSetupMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPreviewMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents statusRegistration As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents RegMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents imagelistLottra As System.Windows.Forms.ImageList
    Friend WithEvents labelRange1 As System.Windows.Forms.Label
    Friend WithEvents labelRange2 As System.Windows.Forms.Label
    Friend WithEvents labelRange3 As System.Windows.Forms.Label
    Friend WithEvents labelRange4 As System.Windows.Forms.Label
    Friend WithEvents labelRange5 As System.Windows.Forms.Label
    Friend WithEvents labelRange6 As System.Windows.Forms.Label
    Friend WithEvents labelRange7 As System.Windows.Forms.Label
    Friend WithEvents labelRange8 As System.Windows.Forms.Label
    Friend WithEvents labelRange9 As System.Windows.Forms.Label
    Friend WithEvents labelRange10 As System.Windows.Forms.Label
    Friend WithEvents buttonTest As System.Windows.Forms.Button
    Friend WithEvents textboxTest As System.Windows.Forms.TextBox
    Friend WithEvents textboxTest2 As System.Windows.Forms.TextBox
    Friend WithEvents ColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents buttonLottralogy As System.Windows.Forms.Button
    Friend WithEvents labelSlash2 As System.Windows.Forms.Label
    Friend WithEvents imagelistLottralogy As System.Windows.Forms.ImageList
    Friend WithEvents labelSlash1 As System.Windows.Forms.Label
    Friend WithEvents comboboxMode As System.Windows.Forms.ComboBox
    Friend WithEvents labelMode As System.Windows.Forms.Label
    Friend WithEvents buttonCZodiac As System.Windows.Forms.Button
    Friend WithEvents imagelistCZodiac As System.Windows.Forms.ImageList
    Friend WithEvents textboxLuckyNum As System.Windows.Forms.TextBox
    Friend WithEvents labelLuckyNum As System.Windows.Forms.Label
    Friend WithEvents labelGame As System.Windows.Forms.Label
    Friend WithEvents checkboxSilentMode As System.Windows.Forms.CheckBox
    Friend WithEvents UpdatesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents checkboxMultiplePicksPerDay As System.Windows.Forms.CheckBox
    Friend WithEvents labelBallCover8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ViewChangeLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents listviewLotteryType As System.Windows.Forms.ListView
    Friend WithEvents HelpBalloonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents labelInvisibleOrYear As System.Windows.Forms.Label
    Friend WithEvents picboxBall1 As System.Windows.Forms.PictureBox
    Friend WithEvents textboxBall1 As System.Windows.Forms.TextBox
    Friend WithEvents picboxBall2 As System.Windows.Forms.PictureBox

End Class
End Namespace
