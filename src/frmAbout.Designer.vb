Partial Public Class frmAbout
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents pnlAbout As System.Windows.Forms.Panel
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblInformation As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents lnkContact As System.Windows.Forms.LinkLabel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.pnlAbout = New System.Windows.Forms.Panel
        Me.lblInformation = New System.Windows.Forms.Label
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lblName = New System.Windows.Forms.Label
        Me.btnOk = New System.Windows.Forms.Button
        Me.lnkContact = New System.Windows.Forms.LinkLabel
        Me.pnlAbout.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlAbout
        '
        Me.pnlAbout.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlAbout.Controls.Add(Me.lblInformation)
        Me.pnlAbout.Controls.Add(Me.lblVersion)
        Me.pnlAbout.Controls.Add(Me.lblName)
        Me.pnlAbout.Location = New System.Drawing.Point(16, 16)
        Me.pnlAbout.Name = "pnlAbout"
        Me.pnlAbout.Size = New System.Drawing.Size(336, 152)
        Me.pnlAbout.TabIndex = 0
        '
        'lblInformation
        '
        Me.lblInformation.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblInformation.Location = New System.Drawing.Point(8, 80)
        Me.lblInformation.Name = "lblInformation"
        Me.lblInformation.Size = New System.Drawing.Size(328, 64)
        Me.lblInformation.TabIndex = 2
        Me.lblInformation.Text = "A program that lets you preview all of your installed fonts, so that you can deci" & _
        "de which one will suit you best"
        Me.lblInformation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVersion
        '
        Me.lblVersion.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblVersion.Location = New System.Drawing.Point(0, 40)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(336, 40)
        Me.lblVersion.TabIndex = 1
        Me.lblVersion.Text = "Version 1.0"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblName
        '
        Me.lblName.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(0, 8)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(336, 32)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Font Previewer"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnOk
        '
        Me.btnOk.BackColor = System.Drawing.SystemColors.Control
        Me.btnOk.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.btnOk.Location = New System.Drawing.Point(272, 176)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(80, 32)
        Me.btnOk.TabIndex = 1
        Me.btnOk.Text = "OK"
        '
        'lnkContact
        '
        Me.lnkContact.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.lnkContact.ForeColor = System.Drawing.Color.Black
        Me.lnkContact.Location = New System.Drawing.Point(8, 176)
        Me.lnkContact.Name = "lnkContact"
        Me.lnkContact.Size = New System.Drawing.Size(248, 32)
        Me.lnkContact.TabIndex = 2
        Me.lnkContact.TabStop = True
        Me.lnkContact.Text = "Contact me - Jordan Whitfield"
        Me.lnkContact.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmAbout
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(370, 215)
        Me.Controls.Add(Me.lnkContact)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.pnlAbout)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAbout"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About..."
        Me.pnlAbout.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
