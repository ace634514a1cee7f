''' <summary>
''' Turns a window of link labels and two buttons into a launcher. Each wired control's click
''' handler passes one fixed web address to Process.Start, which opens it outside the program.
''' Handles clauses bind the methods to their controls, so the order of methods in the class has no
''' effect. No state is shared between handlers and no call order is required, so each click stands
''' alone.
''' </summary>
Public Class Form1
    Private Sub Label1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Each LinkClicked handler ignores the sender and the event arguments, including which link
    ''' area was clicked, so the whole label opens one address. No error handling surrounds
    ''' Process.Start, so a launch failure surfaces as an exception from this event.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("https://files.example/open?id=file01")
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' LinkLabel4 comes before LinkLabel2 and LinkLabel3. The Handles clause, not the position in
    ''' the class, connects each method to its label, so reordering these methods changes nothing.
    ''' </summary>
    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Process.Start("https://files.example/open?id=file04")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Process.Start("https://files.example/open?id=file02")
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Process.Start("https://files.example/open?id=file03")
    End Sub

    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Process.Start("https://files.example/open?id=file05")
    End Sub

    Private Sub LinkLabel6_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Process.Start("https://files.example/open?id=file06")
    End Sub

    ''' <summary>
    ''' LinkLabel8 precedes LinkLabel7 here. Each label's address still ends in the identifier
    ''' matching its own number, for example file08 for LinkLabel8.
    ''' </summary>
    Private Sub LinkLabel8_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        Process.Start("https://files.example/open?id=file08")
    End Sub

    Private Sub LinkLabel7_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        Process.Start("https://files.example/open?id=file07")
    End Sub

    Private Sub LinkLabel9_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        Process.Start("https://files.example/open?id=file09")
    End Sub

    Private Sub LinkLabel10_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        Process.Start("https://files.example/open?id=file10")
    End Sub

    Private Sub LinkLabel11_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel11.LinkClicked
        Process.Start("https://files.example/open?id=file11")
    End Sub

    Private Sub LinkLabel12_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel12.LinkClicked
        Process.Start("https://files.example/open?id=file12")
    End Sub

    Private Sub LinkLabel13_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel13.LinkClicked
        Process.Start("https://files.example/open?id=file13")
    End Sub

    Private Sub LinkLabel14_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        Process.Start("https://files.example/open?id=file14")
    End Sub

    Private Sub LinkLabel15_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        Process.Start("https://files.example/open?id=file15")
    End Sub

    Private Sub LinkLabel16_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        Process.Start("https://files.example/open?id=file16")
    End Sub

    Private Sub LinkLabel17_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        Process.Start("https://files.example/open?id=file17")
    End Sub

    Private Sub LinkLabel18_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel18.LinkClicked
        Process.Start("https://files.example/open?id=file18")
    End Sub

    Private Sub LinkLabel19_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel19.LinkClicked
        Process.Start("https://files.example/open?id=file19")
    End Sub

    ''' <summary>
    ''' From LinkLabel20 onward the file addresses use a path form, with the identifier in the path
    ''' rather than the query string. A change to the host's address scheme would need edits in both
    ''' groups.
    ''' </summary>
    Private Sub LinkLabel20_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel20.LinkClicked
        Process.Start("https://files.example/file/d/file20/")
    End Sub

    ''' <summary>
    ''' LinkLabel21 differs from its neighbours because it opens a channel page on a video site
    ''' rather than a file entry.
    ''' </summary>
    Private Sub LinkLabel21_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        Process.Start("https://videos.example/c/samplechannel")
    End Sub

    Private Sub LinkLabel22_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel22.LinkClicked
        Process.Start("https://files.example/file/d/file22/view?usp=sharing")
    End Sub

    Private Sub LinkLabel23_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        Process.Start("https://files.example/file/d/file23/view?usp=sharing")
    End Sub

    ''' <summary>
    ''' LinkLabel26 sits before LinkLabel24 and LinkLabel25. To change an address, find the method
    ''' named for the label rather than counting positions.
    ''' </summary>
    Private Sub LinkLabel26_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel26.LinkClicked
        Process.Start("https://files.example/file/d/file26/view?usp=sharing")
    End Sub

    Private Sub TextBox1_TextChanged_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub LinkLabel24_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel24.LinkClicked
        Process.Start("https://files.example/file/d/file24/view?usp=sharing")
    End Sub

    Private Sub LinkLabel25_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel25.LinkClicked
        Process.Start("https://files.example/file/d/file25/view?usp=sharing")
    End Sub

    Private Sub LinkLabel27_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel27.LinkClicked
        Process.Start("https://files.example/file/d/file27/view?usp=sharing")
    End Sub

    Private Sub LinkLabel28_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel28.LinkClicked
        Process.Start("https://files.example/file/d/file28/view?usp=sharing")
    End Sub

    Private Sub GroupBox4_Enter(sender As Object, e As EventArgs) Handles GroupBox4.Enter
    End Sub

    ''' <summary>
    ''' Button1 and Button2 handle Click rather than LinkClicked, but they follow the same
    ''' one-fixed-address pattern. Button1 opens a donation page.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Process.Start("https://donate.example/samplecreator")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Button2 opens a single video page on the same video site as LinkLabel21.
        Process.Start("https://videos.example/watch?v=usbdriverguide")
    End Sub

    Private Sub LinkLabel29_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel29.LinkClicked
        Process.Start("https://files.example/file/d/file29/view?usp=sharing")
    End Sub

    ''' <summary>
    ''' No shared table maps labels to addresses. Adding a label therefore means adding a method
    ''' with its own Handles clause, as this last handler does.
    ''' </summary>
    Private Sub LinkLabel30_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel30.LinkClicked
        Process.Start("https://files.example/file/d/file30/view?usp=sharing")
    End Sub
End Class
