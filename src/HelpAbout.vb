''' <summary>
''' An about dialog that, on load, positions itself over the main window and fills its labels with
''' the product name and assembly version, notes and a disclaimer. Clicking the back label closes
''' and disposes it, and the link label's text is handed to the shell to open.
''' </summary>
Public Class HelpAbout

    Private Sub DoExit()
        Close()
        Dispose()
    End Sub
    Private Sub lblEvntBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEvntBack.Click
        DoExit()
    End Sub

    Private Sub HelpAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Aligns the dialog's top-left corner with MainWin's, so MainWin must exist when this form
        ' loads.
        Left = MainWin.Left + 0
        Top = MainWin.Top + 0
        lblProdName.Text = Trim("RentaRen ") & Me.GetType().Assembly.GetName().Version.ToString()
        lblProdNote.Text = "Free events, alerts and calendar utility for" & vbCrLf & "Microsoft Windows Operating System." & vbCrLf & "Not to be sold."
        ' The doubled ampersand shows one literal & because a lone & in a label marks a mnemonic.
        lblProdWrtr.Text = "Designed && Developed by" & vbCrLf & "Sample Soft Works" & vbCrLf & "Sampletown"
        Dim nt As String = ""
        ' Each appended sentence ends with a space so the joined text stays separated.
        nt &= "Disclaimer: RentaRen is a free events, alerts and calendar utility and can be used by an individual, researcher and commercial user. It can be distributed for free with any software. In can not be sold as a component in itself. However, a commercial product can link it. "
        nt &= "The author or the organisation doesn’t take any responsibility for any kind of disaster happens to the computer. "
        nt &= "Any kind of enhancement requested or bug reported will be appreciated and will be considered for its new version and next releases. Any new utility concept suggested by users will also be taken into consideration. "
        lblNote.Text = nt
    End Sub

    Private Sub lnkProdLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkProdLink.LinkClicked
        ' Process.Start passes the label text to the shell's default handler, so a web address
        ' opens in the default browser.
        System.Diagnostics.Process.Start(lnkProdLink.Text)
    End Sub
End Class
