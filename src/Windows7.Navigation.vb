' Switches pages and applies registry fixes. When one of six link labels is clicked, its panel is
' brought to the front of the z-order so it covers the others. The clicked label is then set bold
' and the other five are set regular, so one link at a time looks selected. Each button in the
' Vista region writes an embedded .reg resource into tempFolder and has RegEdit import it
' silently, then tells the user. The handlers share only tempFolder, the z-order of the panels and
' the fonts of the six labels, so tempFolder must hold a writable folder path before any Vista
' button is pressed.
Partial Class Windows7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All six link handlers set every label's font, not just the old and new one, so no record of
    ''' the previous page is needed. A new link must be added to every handler, or it keeps whatever
    ''' style it last had.
    ''' </summary>
    Private Sub Windows7p1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Windows7p1.LinkClicked
        Panel2.BringToFront()
        ' Font objects cannot be changed in place, so each style change builds a new Font from the
        ' current one, keeping its family and size.
        Vistap1.Font = New Font(Vistap1.Font, FontStyle.Regular)

        Vistap2.Font = New Font(Vistap2.Font, FontStyle.Regular)

        Windows7p1.Font = New Font(Windows7p1.Font, FontStyle.Bold)

        Windows7p2.Font = New Font(Windows7p2.Font, FontStyle.Regular)

        About.Font = New Font(About.Font, FontStyle.Regular)

        Welcome.Font = New Font(Welcome.Font, FontStyle.Regular)
    End Sub

    Private Sub Windows7p2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Windows7p2.LinkClicked
        ' This link brings Panel1 forward, while Windows7p1 brings Panel2, so link and panel
        ' numbers do not match one to one.
        Panel1.BringToFront()

        Vistap1.Font = New Font(Vistap1.Font, FontStyle.Regular)

        Vistap2.Font = New Font(Vistap2.Font, FontStyle.Regular)

        Windows7p1.Font = New Font(Windows7p1.Font, FontStyle.Regular)

        Windows7p2.Font = New Font(Windows7p2.Font, FontStyle.Bold)

        About.Font = New Font(About.Font, FontStyle.Regular)

        Welcome.Font = New Font(Welcome.Font, FontStyle.Regular)
    End Sub

    Private Sub Welcome_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Welcome.LinkClicked
        welcomepanel.BringToFront()
        Vistap1.Font = New Font(Vistap1.Font, FontStyle.Regular)

        Vistap2.Font = New Font(Vistap2.Font, FontStyle.Regular)

        Windows7p1.Font = New Font(Windows7p1.Font, FontStyle.Regular)

        Windows7p2.Font = New Font(Windows7p2.Font, FontStyle.Regular)

        About.Font = New Font(About.Font, FontStyle.Regular)

        Welcome.Font = New Font(Welcome.Font, FontStyle.Bold)
    End Sub

    Private Sub About_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles About.LinkClicked
        Aboutpanel.BringToFront()
        Vistap1.Font = New Font(Vistap1.Font, FontStyle.Regular)

        Vistap2.Font = New Font(Vistap2.Font, FontStyle.Regular)

        Windows7p1.Font = New Font(Windows7p1.Font, FontStyle.Regular)

        Windows7p2.Font = New Font(Windows7p2.Font, FontStyle.Regular)

        About.Font = New Font(About.Font, FontStyle.Bold)

        Welcome.Font = New Font(Welcome.Font, FontStyle.Regular)
    End Sub

    Private Sub Vistap1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Vistap1.LinkClicked
        ' The order of the font assignments differs from the other handlers but does not matter,
        ' since each assignment stands alone and the clicked label is still the only bold one.
        Panel3.BringToFront()
        Windows7p1.Font = New Font(Windows7p1.Font, FontStyle.Regular)

        Windows7p2.Font = New Font(Windows7p2.Font, FontStyle.Regular)

        Vistap1.Font = New Font(Vistap1.Font, FontStyle.Bold)

        Vistap2.Font = New Font(Vistap2.Font, FontStyle.Regular)

        About.Font = New Font(About.Font, FontStyle.Regular)

        Welcome.Font = New Font(Welcome.Font, FontStyle.Regular)
    End Sub

    Private Sub Vistap2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Vistap2.LinkClicked
        Panel4.BringToFront()
        Windows7p1.Font = New Font(Windows7p1.Font, FontStyle.Regular)

        Windows7p2.Font = New Font(Windows7p2.Font, FontStyle.Regular)

        Vistap1.Font = New Font(Vistap1.Font, FontStyle.Regular)

        Vistap2.Font = New Font(Vistap2.Font, FontStyle.Bold)

        About.Font = New Font(About.Font, FontStyle.Regular)

        Welcome.Font = New Font(Welcome.Font, FontStyle.Regular)
    End Sub

#Region "Vista"


    ''' <summary>
    ''' Passing False to WriteAllBytes overwrites any earlier copy of the file, so repeated clicks
    ''' reuse one file name instead of failing or appending.
    ''' </summary>
    Private Sub vavi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vavi.Click
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixAVI.reg", My.Resources.avifix_vista, False)
        ' The doubled quotes wrap the file path so a tempFolder containing spaces reaches RegEdit
        ' as a single argument. The /s switch skips RegEdit's confirmation prompt. Process.Start
        ' does not wait for RegEdit to exit.
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder & "\vFixAVI.reg""")
        ' The message appears as soon as RegEdit is launched, without checking whether the import
        ' finished or succeeded.
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub vbmp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vbmp.Click
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixBAT.reg", My.Resources.batfix_vista, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder & "\vFixBAT.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub vvbmp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvbmp.Click
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixBMP.reg", My.Resources.bmpfix_vista, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder & "\vFixBMP.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub vcom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vcom.Click
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixCOM.reg", My.Resources.comfix_vista, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder & "\vFixCOM.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub vdir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vdir.Click
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixDIR.reg", My.Resources.dirfix_vista, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder & "\vFixDIR.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    ''' <summary>
    ''' Each handler uses its own file name, so quick clicks on different buttons do not overwrite a
    ''' file before the RegEdit started for it has read it. Only the file name and the resource
    ''' change from one handler to the next.
    ''' </summary>
    Private Sub vdri_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vdri.Click
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixDRI.reg", My.Resources.drivefix_vista, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder & "\vFixDRI.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

#End Region

End Class
