''' <summary>
''' Tests the about dialog and its contact link. The first test opens the dialog from the main
''' form's menu. A timer ticking inside the dialog's loop finds the dialog through
''' Application.OpenForms, clicks OK, and disposes the dialog if it is still visible on a later
''' tick. The second test clicks the link twice: first with a stubs folder at the front of PATH, so
''' the stub's log should receive the link data, then with the original PATH, where a timer counts
''' and closes the "Error" box. Both environment variables are restored in Finally.
''' </summary>
Public Class AboutBoxTests

    Private Const Address As String = "mailto:jordan.whitfield@mail.example"

    <Fact>
    Public Sub HelpAboutOpensTheDialogWithTheContactLinkAndOkClosesIt()
        Using form As New frmMain
            form.Show()
            Dim aboutBox As frmAbout = Nothing
            Dim okLeftItOpen = False
            Using closer As New Timer With {.Interval = 100}
                ' Runs inside the modal dialog's message loop: clicks OK as a user would, and
                ' closes the dialog itself a tick later if OK did not, so that the test ends.
                AddHandler closer.Tick, Sub()
                                            aboutBox = Application.OpenForms.OfType(Of frmAbout)().FirstOrDefault()
                                            If aboutBox Is Nothing OrElse Not aboutBox.Visible Then Return
                                            ' A Tag set on an earlier tick while the dialog is
                                            ' still visible means OK did not close it. The flag
                                            ' records that, the timer stops, and Dispose ends the
                                            ' dialog so the menu click can return.
                                            If aboutBox.Tag IsNot Nothing Then okLeftItOpen = True : closer.Stop() : aboutBox.Dispose() : Return
                                            aboutBox.Tag = "OK clicked"
                                            aboutBox.btnOk.PerformClick()
                                        End Sub
                closer.Start()
                ' The timer starts first because this click returns only once the dialog closes.
                form.mnuAbout.PerformClick()
            End Using
            ' The tick handler captured aboutBox, so it stays reachable here. Assert.Single fails
            ' on zero or several link regions.
            Dim link = Assert.Single(aboutBox.lnkContact.Links.Cast(Of LinkLabel.Link)())
            ' The link's Start and Length must cut exactly the contact name out of the label text.
            Assert.Equal("Jordan Whitfield", aboutBox.lnkContact.Text.Substring(link.Start, link.Length))
            Assert.Equal(Address, link.LinkData)
            Assert.False(okLeftItOpen)
        End Using
    End Sub

    <Fact>
    Public Sub ContactLinkStartsTheMailProgramOrShowsWhyItCannot()
        Dim log = IO.Path.GetTempFileName()
        Dim path = Environment.GetEnvironmentVariable("PATH")
        ' Four levels up from the build output folder, made absolute so PATH gets a full
        ' directory.
        Dim stubs = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs"))
        ' The started stub inherits this variable and writes what it was given to that file.
        Environment.SetEnvironmentVariable("MAILTO_STUB_LOG", log)
        Dim errorBoxes = 0
        Try
            Using aboutBox As New frmAbout, closer As New Timer With {.Interval = 100}
                ' Closes the error box that the link's catch shows, as a user's click on OK would.
                AddHandler closer.Tick, Sub()
                                            For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.Text = "Error").ToList()
                                                errorBoxes += 1
                                                box.Close()
                                            Next
                                        End Sub
                closer.Start()
                aboutBox.Show()
                ' OnLinkClicked is protected, so reflection calls it with the label's first link,
                ' raising LinkClicked as a mouse click would.
                Dim clickLink = Sub() GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(aboutBox.lnkContact, New Object() {New LinkLabelLinkClickedEventArgs(aboutBox.lnkContact.Links(0))})

                ' Prepending puts the stub ahead of any other mail handler on PATH.
                Environment.SetEnvironmentVariable("PATH", stubs & IO.Path.PathSeparator & path)
                clickLink()
                Assert.True(aboutBox.lnkContact.LinkVisited)
                Dim waited = Diagnostics.Stopwatch.StartNew()
                ' The stub is a separate process, so the log is polled every 50 ms for at most 10
                ' seconds.
                While IO.File.ReadAllText(log) = "" AndAlso waited.Elapsed.TotalSeconds < 10
                    Threading.Thread.Sleep(50)
                End While
                Assert.Equal(Address, IO.File.ReadAllText(log).Trim())
                Assert.Equal(0, errorBoxes)

                Environment.SetEnvironmentVariable("PATH", path)
                ' The stub can no longer be found, so the click fails. The box it raises is
                ' counted and closed by the timer while the click is still running, which is why
                ' the count can be asserted right after.
                clickLink()
                Assert.Equal(1, errorBoxes)
            End Using
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
            Environment.SetEnvironmentVariable("MAILTO_STUB_LOG", Nothing)
            IO.File.Delete(log)
        End Try
    End Sub
End Class
