' Previews sample text in any font family installed on the system. The constructor loads the icon
' and logo embedded with this type, fills the font list from the installed families and assigns
' tool tips. Typing in the text box copies the text into the preview label. Selecting a font or
' clicking a style check box rebuilds the label's font at 20 points from the list's current text
' and the three check boxes.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Me.Icon = New System.Drawing.Icon(Me.GetType(), "font_previewer_16x16_256.ico")
        Me.CreateNewBitmap()
        ' This runs after InitializeComponent because it adds items to lstFonts, which must
        ' already exist.
        Me.DisplayInstalledFonts()
        Me.AssignToolTips()
    End Sub

    Dim bmp As Bitmap
    ''' <summary>
    ''' The installed families are read once when the form is built, and the list is filled only
    ''' from the constructor, so it does not change while the form is open.
    ''' </summary>
    Dim FontFamilies As New System.Drawing.Text.InstalledFontCollection

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    Private Sub txtEnteredSampleText_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEnteredSampleText.TextChanged
        ' Only the text is copied, so the font set by DisplayTextCorrect stays in place.
        Me.lblSampleText.Text = txtEnteredSampleText.Text
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Dim frmAboutBox As New frmAbout
        frmAboutBox.ShowDialog()
    End Sub

    Sub CreateNewBitmap()
        bmp = New Bitmap(Me.GetType(), "font_previewer_logo.bmp")
        Me.picLogo.Image = bmp
    End Sub

    Sub DisplayInstalledFonts()
        Dim fontFamily As System.Drawing.FontFamily
        For Each fontFamily In FontFamilies.Families
            Me.lstFonts.Items.Add(fontFamily.Name)
        Next
    End Sub

    ''' <summary>
    ''' The seven checked combinations are tested from all three boxes down to single boxes, with
    ''' Regular as the fallback. For example, Bold and Underlined checked with Italic clear fails
    ''' the first two tests and matches the third, giving Bold Or Underline.
    ''' </summary>
    Sub DisplayTextCorrect()
        Try
            If chkBold.Checked And chkItalic.Checked And chkUnderlined.Checked Then
                lblSampleText.Font = New Font(lstFonts.Text, 20, FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline)
            ElseIf chkBold.Checked And chkItalic.Checked Then
                lblSampleText.Font = New Font(lstFonts.Text, 20, FontStyle.Bold Or FontStyle.Italic)
            ElseIf chkBold.Checked And chkUnderlined.Checked Then
                lblSampleText.Font = New Font(lstFonts.Text, 20, FontStyle.Bold Or FontStyle.Underline)
            ElseIf chkItalic.Checked And chkUnderlined.Checked Then
                lblSampleText.Font = New Font(lstFonts.Text, 20, FontStyle.Italic Or FontStyle.Underline)
            ElseIf chkBold.Checked Then
                lblSampleText.Font = New Font(lstFonts.Text, 20, FontStyle.Bold)
            ElseIf chkItalic.Checked Then
                lblSampleText.Font = New Font(lstFonts.Text, 20, FontStyle.Italic)
            ElseIf chkUnderlined.Checked Then
                lblSampleText.Font = New Font(lstFonts.Text, 20, FontStyle.Underline)
            Else
                lblSampleText.Font = New Font(lstFonts.Text, 20)
            End If
        Catch
            ' If building the font throws, for example because a family lacks the requested style,
            ' the error is shown and the label keeps its previous font.
            MessageBox.Show(Err.Description, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub lstFonts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstFonts.SelectedIndexChanged
        ' Each change rebuilds the whole style from all three boxes rather than toggling one flag.
        DisplayTextCorrect()
    End Sub

    Private Sub chkBold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBold.Click
        DisplayTextCorrect()
    End Sub

    Private Sub chkItalic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkItalic.Click
        DisplayTextCorrect()
    End Sub

    Private Sub chkUnderlined_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUnderlined.Click
        DisplayTextCorrect()
    End Sub

    Sub AssignToolTips()
        tipInstalledFonts.SetToolTip(Me.lstFonts, "Displays all of your installed fonts")
        tipSampleText.SetToolTip(Me.lblSampleText, "Displays sample text with correct font and style")
        tipBold.SetToolTip(Me.chkBold, "Check to display sample text in bold style")
        tipBold.SetToolTip(Me.chkItalic, "Check to display sample text in italic style")
        tipBold.SetToolTip(Me.chkUnderlined, "Check to display sample text in underlined style")
        tipBold.SetToolTip(Me.txtEnteredSampleText, "Fill in sample text to display")
    End Sub
End Class
