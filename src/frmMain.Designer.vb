Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents lstFonts As System.Windows.Forms.ListBox
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents lblFonts As System.Windows.Forms.Label
    Friend WithEvents lblSampleText As System.Windows.Forms.Label
    Friend WithEvents lblSampleTextHead As System.Windows.Forms.Label
    Friend WithEvents lblFontStyle As System.Windows.Forms.Label
    Friend WithEvents txtEnteredSampleText As System.Windows.Forms.TextBox
    Friend WithEvents lblEnterSampleText As System.Windows.Forms.Label
    Friend WithEvents chkBold As System.Windows.Forms.CheckBox
    Friend WithEvents chkItalic As System.Windows.Forms.CheckBox
    Friend WithEvents pnlStyles As System.Windows.Forms.Panel
    Friend WithEvents chkUnderlined As System.Windows.Forms.CheckBox
    Friend WithEvents tipInstalledFonts As System.Windows.Forms.ToolTip
    Friend WithEvents tipSampleText As System.Windows.Forms.ToolTip
    Friend WithEvents tipBold As System.Windows.Forms.ToolTip
    Friend WithEvents tipItalic As System.Windows.Forms.ToolTip
    Friend WithEvents tipUnderlined As System.Windows.Forms.ToolTip
    Friend WithEvents tipEnterSampleText As System.Windows.Forms.ToolTip
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.mnuAbout = New System.Windows.Forms.MenuItem
        Me.lstFonts = New System.Windows.Forms.ListBox
        Me.picLogo = New System.Windows.Forms.PictureBox
        Me.lblFonts = New System.Windows.Forms.Label
        Me.lblSampleText = New System.Windows.Forms.Label
        Me.lblSampleTextHead = New System.Windows.Forms.Label
        Me.lblFontStyle = New System.Windows.Forms.Label
        Me.lblEnterSampleText = New System.Windows.Forms.Label
        Me.txtEnteredSampleText = New System.Windows.Forms.TextBox
        Me.chkBold = New System.Windows.Forms.CheckBox
        Me.chkItalic = New System.Windows.Forms.CheckBox
        Me.chkUnderlined = New System.Windows.Forms.CheckBox
        Me.pnlStyles = New System.Windows.Forms.Panel
        Me.tipInstalledFonts = New System.Windows.Forms.ToolTip(Me.components)
        Me.tipSampleText = New System.Windows.Forms.ToolTip(Me.components)
        Me.tipBold = New System.Windows.Forms.ToolTip(Me.components)
        Me.tipItalic = New System.Windows.Forms.ToolTip(Me.components)
        Me.tipUnderlined = New System.Windows.Forms.ToolTip(Me.components)
        Me.tipEnterSampleText = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlStyles.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuHelp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExit})
        Me.mnuFile.Text = "&File"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 0
        Me.mnuExit.Text = "E&xit"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 1
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAbout})
        Me.mnuHelp.Text = "&Help"
        '
        'mnuAbout
        '
        Me.mnuAbout.Index = 0
        Me.mnuAbout.Text = "&About..."
        '
        'lstFonts
        '
        Me.lstFonts.BackColor = System.Drawing.Color.FromArgb(CType(244, Byte), CType(244, Byte), CType(244, Byte))
        Me.lstFonts.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstFonts.ItemHeight = 16
        Me.lstFonts.Location = New System.Drawing.Point(16, 168)
        Me.lstFonts.Name = "lstFonts"
        Me.lstFonts.Size = New System.Drawing.Size(216, 212)
        Me.lstFonts.TabIndex = 1
        '
        'picLogo
        '
        Me.picLogo.Location = New System.Drawing.Point(0, 0)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(500, 137)
        Me.picLogo.TabIndex = 2
        Me.picLogo.TabStop = False
        '
        'lblFonts
        '
        Me.lblFonts.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFonts.ForeColor = System.Drawing.Color.Blue
        Me.lblFonts.Location = New System.Drawing.Point(8, 144)
        Me.lblFonts.Name = "lblFonts"
        Me.lblFonts.Size = New System.Drawing.Size(128, 24)
        Me.lblFonts.TabIndex = 3
        Me.lblFonts.Text = "Installed fonts:"
        Me.lblFonts.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblSampleText
        '
        Me.lblSampleText.BackColor = System.Drawing.Color.FromArgb(CType(244, Byte), CType(244, Byte), CType(244, Byte))
        Me.lblSampleText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSampleText.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSampleText.Location = New System.Drawing.Point(256, 168)
        Me.lblSampleText.Name = "lblSampleText"
        Me.lblSampleText.Size = New System.Drawing.Size(232, 104)
        Me.lblSampleText.TabIndex = 4
        Me.lblSampleText.Text = "Once upon a time..."
        '
        'lblSampleTextHead
        '
        Me.lblSampleTextHead.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSampleTextHead.ForeColor = System.Drawing.Color.Blue
        Me.lblSampleTextHead.Location = New System.Drawing.Point(248, 144)
        Me.lblSampleTextHead.Name = "lblSampleTextHead"
        Me.lblSampleTextHead.Size = New System.Drawing.Size(104, 24)
        Me.lblSampleTextHead.TabIndex = 5
        Me.lblSampleTextHead.Text = "Sample text:"
        Me.lblSampleTextHead.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblFontStyle
        '
        Me.lblFontStyle.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFontStyle.ForeColor = System.Drawing.Color.Blue
        Me.lblFontStyle.Location = New System.Drawing.Point(248, 280)
        Me.lblFontStyle.Name = "lblFontStyle"
        Me.lblFontStyle.Size = New System.Drawing.Size(96, 24)
        Me.lblFontStyle.TabIndex = 6
        Me.lblFontStyle.Text = "Font style:"
        Me.lblFontStyle.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'lblEnterSampleText
        '
        Me.lblEnterSampleText.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterSampleText.ForeColor = System.Drawing.Color.Blue
        Me.lblEnterSampleText.Location = New System.Drawing.Point(8, 392)
        Me.lblEnterSampleText.Name = "lblEnterSampleText"
        Me.lblEnterSampleText.Size = New System.Drawing.Size(152, 24)
        Me.lblEnterSampleText.TabIndex = 10
        Me.lblEnterSampleText.Text = "Enter sample text:"
        Me.lblEnterSampleText.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'txtEnteredSampleText
        '
        Me.txtEnteredSampleText.BackColor = System.Drawing.Color.FromArgb(CType(244, Byte), CType(244, Byte), CType(244, Byte))
        Me.txtEnteredSampleText.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEnteredSampleText.Location = New System.Drawing.Point(16, 416)
        Me.txtEnteredSampleText.MaxLength = 50
        Me.txtEnteredSampleText.Name = "txtEnteredSampleText"
        Me.txtEnteredSampleText.Size = New System.Drawing.Size(472, 22)
        Me.txtEnteredSampleText.TabIndex = 11
        Me.txtEnteredSampleText.Text = ""
        '
        'chkBold
        '
        Me.chkBold.BackColor = System.Drawing.Color.FromArgb(CType(244, Byte), CType(244, Byte), CType(244, Byte))
        Me.chkBold.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBold.Location = New System.Drawing.Point(8, 0)
        Me.chkBold.Name = "chkBold"
        Me.chkBold.Size = New System.Drawing.Size(208, 24)
        Me.chkBold.TabIndex = 12
        Me.chkBold.Text = "Bold"
        '
        'chkItalic
        '
        Me.chkItalic.BackColor = System.Drawing.Color.FromArgb(CType(244, Byte), CType(244, Byte), CType(244, Byte))
        Me.chkItalic.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkItalic.Location = New System.Drawing.Point(8, 24)
        Me.chkItalic.Name = "chkItalic"
        Me.chkItalic.Size = New System.Drawing.Size(208, 24)
        Me.chkItalic.TabIndex = 13
        Me.chkItalic.Text = "Italic"
        '
        'chkUnderlined
        '
        Me.chkUnderlined.BackColor = System.Drawing.Color.FromArgb(CType(244, Byte), CType(244, Byte), CType(244, Byte))
        Me.chkUnderlined.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUnderlined.Location = New System.Drawing.Point(8, 48)
        Me.chkUnderlined.Name = "chkUnderlined"
        Me.chkUnderlined.Size = New System.Drawing.Size(208, 24)
        Me.chkUnderlined.TabIndex = 14
        Me.chkUnderlined.Text = "Underlined"
        '
        'pnlStyles
        '
        Me.pnlStyles.BackColor = System.Drawing.Color.FromArgb(CType(244, Byte), CType(244, Byte), CType(244, Byte))
        Me.pnlStyles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlStyles.Controls.Add(Me.chkUnderlined)
        Me.pnlStyles.Controls.Add(Me.chkBold)
        Me.pnlStyles.Controls.Add(Me.chkItalic)
        Me.pnlStyles.Location = New System.Drawing.Point(256, 304)
        Me.pnlStyles.Name = "pnlStyles"
        Me.pnlStyles.Size = New System.Drawing.Size(232, 80)
        Me.pnlStyles.TabIndex = 15
        '
        'tipInstalledFonts
        '
        Me.tipInstalledFonts.AutoPopDelay = 5000
        Me.tipInstalledFonts.InitialDelay = 500
        Me.tipInstalledFonts.ReshowDelay = 100
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(200, Byte), CType(220, Byte), CType(240, Byte))
        Me.ClientSize = New System.Drawing.Size(498, 459)
        Me.Controls.Add(Me.pnlStyles)
        Me.Controls.Add(Me.txtEnteredSampleText)
        Me.Controls.Add(Me.lblEnterSampleText)
        Me.Controls.Add(Me.lblFontStyle)
        Me.Controls.Add(Me.lblSampleTextHead)
        Me.Controls.Add(Me.lblSampleText)
        Me.Controls.Add(Me.lblFonts)
        Me.Controls.Add(Me.picLogo)
        Me.Controls.Add(Me.lstFonts)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Font Previewer"
        Me.pnlStyles.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
