' Forms share Mono's one X11 connection, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' These tests drive frmMain's controls on the test thread and check the sample label's font and
''' text, the tooltips, and closing.
''' </summary>
Public Class MainWindowTests

    ' Raises Click as a user's click does: a check box flips Checked before the handlers run.
    Private Shared Sub UserClick(box As CheckBox)
        ' Setting Checked directly would not raise Click, so handlers bound to Click would not
        ' run.
        GetType(CheckBox).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub StartShowsIconLogoInstalledFamiliesAndToolTips()
        Using form As New frmMain
            Assert.Equal(16, form.Icon.Width)
            Assert.Equal(New Size(500, 137), form.picLogo.Image.Size)
            ' The same font collection gives the expected names in its own order. The list must
            ' match them item for item, and NotEmpty stops the test passing on a machine with no
            ' fonts.
            Dim expected = New System.Drawing.Text.InstalledFontCollection().Families.Select(Function(f) f.Name)
            Assert.NotEmpty(expected)
            Assert.Equal(expected, form.lstFonts.Items.Cast(Of String)())
            Assert.Equal("Displays all of your installed fonts", form.tipInstalledFonts.GetToolTip(form.lstFonts))
            Assert.Equal("Displays sample text with correct font and style", form.tipSampleText.GetToolTip(form.lblSampleText))
            Assert.Equal("Check to display sample text in italic style", form.tipBold.GetToolTip(form.chkItalic))
            Assert.Equal("Fill in sample text to display", form.tipBold.GetToolTip(form.txtEnteredSampleText))
        End Using
    End Sub

    <Fact>
    Public Sub SelectingAFamilyPreviewsItAtTwentyPoints()
        Using form As New frmMain
            form.Show()
            ' The last family is chosen so the preview has to follow the selection, not the first
            ' item.
            form.lstFonts.SelectedIndex = form.lstFonts.Items.Count - 1
            Assert.Equal(CStr(form.lstFonts.Items(form.lstFonts.Items.Count - 1)), form.lblSampleText.Font.Name)
            Assert.Equal(20.0F, form.lblSampleText.Font.Size)
            Assert.Equal(FontStyle.Regular, form.lblSampleText.Font.Style)
        End Using
    End Sub

    <Fact>
    Public Sub ClickingStyleBoxesAppliesTheCheckedCombination()
        Using form As New frmMain
            form.Show()
            form.lstFonts.SelectedIndex = 0
            ' Clicks toggle state. Bold gives Bold, adding Underlined gives Bold or Underline (1
            ' or 4 = 5), and then clearing Bold and checking Italic gives Italic or Underline (2
            ' or 4 = 6).
            UserClick(form.chkBold)
            Assert.Equal(FontStyle.Bold, form.lblSampleText.Font.Style)
            UserClick(form.chkUnderlined)
            Assert.Equal(FontStyle.Bold Or FontStyle.Underline, form.lblSampleText.Font.Style)
            UserClick(form.chkBold)
            UserClick(form.chkItalic)
            Assert.Equal(FontStyle.Italic Or FontStyle.Underline, form.lblSampleText.Font.Style)
        End Using
    End Sub

    <Fact>
    Public Sub EveryCombinationOfStyleBoxesHasItsOwnBranch()
        Using form As New frmMain
            form.lstFonts.SelectedIndex = 0
            ' Bit 1 is bold, bit 2 is italic and bit 4 is underlined. For example, 5 is bold with
            ' underline, and 0 is regular.
            For combination = 0 To 7
                form.chkBold.Checked = (combination And 1) <> 0
                form.chkItalic.Checked = (combination And 2) <> 0
                form.chkUnderlined.Checked = (combination And 4) <> 0
                ' Checked is set directly, so the display method is called explicitly to apply all
                ' three boxes at once.
                form.DisplayTextCorrect()
                ' The expected style is built from the boxes independently, starting from Regular
                ' (0).
                Dim expected = FontStyle.Regular
                If form.chkBold.Checked Then expected = expected Or FontStyle.Bold
                If form.chkItalic.Checked Then expected = expected Or FontStyle.Italic
                If form.chkUnderlined.Checked Then expected = expected Or FontStyle.Underline
                Assert.Equal(expected, form.lblSampleText.Font.Style)
                Assert.Equal(20.0F, form.lblSampleText.Font.Size)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TypedTextReplacesTheSampleText()
        Using form As New frmMain
            form.txtEnteredSampleText.Text = "The quick brown fox"
            Assert.Equal("The quick brown fox", form.lblSampleText.Text)
            ' Empty text must clear the label, not leave the previous sample.
            form.txtEnteredSampleText.Text = ""
            Assert.Equal("", form.lblSampleText.Text)
        End Using
    End Sub

    <Fact>
    Public Sub FileExitClosesTheWindow()
        ' There is no Using block because Exit should dispose the form itself, which IsDisposed
        ' then confirms.
        Dim form As New frmMain
        form.Show()
        form.mnuExit.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
