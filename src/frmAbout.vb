Partial Public Class frmAbout
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must stay here, since the Load handler adds to lnkContact.Links.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ' Close the form if the user clicks "OK"
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub

    ' When the form loads...
    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Add link to e-mail
        lnkContact.Links.Add(13, 16, "mailto:jordan.whitfield@mail.example")
    End Sub

    ' Open the e-mail program with the e-mail, if the user clicks on the link label
    Private Sub lnkContact_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkContact.LinkClicked
        ' Make the link color change to the "Visited link" color
        lnkContact.LinkVisited = True

        ' Start the e-mail program with the contact address
        Try
            ' The shell opens the default mail program for this address and throws if none is
            ' registered. The address repeats the one added to the link in Load, so change both
            ' together.
            System.Diagnostics.Process.Start("mailto:jordan.whitfield@mail.example")
        Catch
            ' If something goes wrong, show a messagebox, with the error description
            MessageBox.Show(Err.Description, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
