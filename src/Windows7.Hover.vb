' Handles the form's link clicks, its layout on load, its cleanup on close and hover tracking over
' a set of picture and file-type controls. Each link handler passes a fixed URL to Shell, and if
' Shell throws, it passes the same URL to Process.Start. On load the form shows one of two panel
' sets, chosen by whether the OS name contains "7", then sets the navigation fonts. Hover tracking
' uses only Timer1: every MouseEnter handler here turns it on and stores the control in its Tag,
' and every MouseLeave handler turns it off. Closing the form deletes the .reg files in
' tempFolder.
Partial Public Class Windows7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shell treats its argument as a command line to run. When Shell throws, the catch hands the
    ''' same URL to Process.Start, which opens it through the system's handler for the address. Keep
    ''' both strings identical so that either path opens the same page.
    ''' </summary>
    Private Sub UltimateWindowsTweaker_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles UltimateWindowsTweaker.LinkClicked
        Try
            ' AppWinStyle.MinimizedFocus affects only a process that Shell starts. The
            ' Process.Start fallback passes no window style, so the page opens however its handler
            ' chooses.
            Shell("http://www.publisher.example/ultimate-windows-tweaker-v2-a-tweak-ui-for-windows-7-vista", AppWinStyle.MinimizedFocus)
        Catch ex As Exception
            System.Diagnostics.Process.Start("http://www.publisher.example/ultimate-windows-tweaker-v2-a-tweak-ui-for-windows-7-vista")
        End Try
    End Sub

    ''' <summary>
    ''' This uses the same Shell-then-Process.Start fallback as the other link handlers. Only the
    ''' target URL differs, and both calls must use the same one.
    ''' </summary>
    Private Sub beinpc_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles beinpc.LinkClicked
        Try
            Shell("http://developer.example/", AppWinStyle.MinimizedFocus)
        Catch ex As Exception
            System.Diagnostics.Process.Start("http://developer.example/")
        End Try
    End Sub

    ''' <summary>
    ''' This opens the same site root as LinkLabel19 and LinkLabel47, so a change to that address
    ''' has to be made in all three handlers.
    ''' </summary>
    Private Sub ietips_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ietips.LinkClicked
        Try
            Shell("http://www.publisher.example/", AppWinStyle.MinimizedFocus)
        Catch ex As Exception
            System.Diagnostics.Process.Start("http://www.publisher.example/")
        End Try
    End Sub

    ''' <summary>
    ''' This method has no Handles clause, so a click on LinkLabel19 reaches it only if the method
    ''' is attached with AddHandler. Otherwise it behaves like the ietips and LinkLabel47 handlers.
    ''' </summary>
    Private Sub LinkLabel19_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Try
            Shell("http://www.publisher.example/", AppWinStyle.MinimizedFocus)
        Catch ex As Exception
            System.Diagnostics.Process.Start("http://www.publisher.example/")
        End Try
    End Sub

    ''' <summary>
    ''' This opens the same site root as ietips, with the same fallback to Process.Start when Shell
    ''' throws.
    ''' </summary>
    Private Sub LinkLabel47_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel47.LinkClicked
        Try
            Shell("http://www.publisher.example/", AppWinStyle.MinimizedFocus)
        Catch ex As Exception
            System.Diagnostics.Process.Start("http://www.publisher.example/")
        End Try
    End Sub

    ''' <summary>
    ''' Removes the registry files left in tempFolder after the form has closed. Any exception is
    ''' caught, such as a missing folder or a file that can't be deleted, and only its message is
    ''' shown. Because of this, a close never fails on cleanup.
    ''' </summary>
    Private Sub Windows7_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' The fixes are written to the temp folder. GetFiles without a SearchOption looks only
            ' in that folder, not in subfolders. With a three-letter extension in the pattern, .NET
            ' also matches longer extensions that begin with it, such as ".regx".
            Dim regs() As String = System.IO.Directory.GetFiles(tempFolder, "*.reg")
            ' Files are deleted in the order GetFiles returns them. If one Delete throws, the loop
            ' stops there, and the remaining files stay on disk. An empty array skips the loop and
            ' shows nothing.
            For Each reg As String In regs
                System.IO.File.Delete(reg)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Picks which navigation panels to show from the OS name, puts the welcome panel on top, then
    ''' sets fonts so that only the Welcome entry is bold.
    ''' </summary>
    Private Sub Windows7_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' InStr returns the 1-based position of "7", or 0 if it is missing, and VB converts that
        ' to Boolean, so any nonzero position counts as True. For "Windows 7 Ultimate", InStr
        ' returns 9, and the Windows 7 branch runs. A "7" anywhere in the name also matches, for
        ' example in an edition or build string.
        If InStr(My.Computer.Info.OSFullName, "7") Then
            ' In the Windows 7 branch, Panel3, Panel4 and both Vista controls are hidden, so only
            ' the Windows 7 set stays visible.
            Panel3.Hide()
            Panel4.Hide()
            Vistap1.Hide()
            Vistap2.Hide()
        Else
            ' Any name without a "7" reaches this branch, which hides Panel1, Panel2 and both
            ' Windows 7 controls, leaving the Vista set visible.
            Panel1.Hide()
            Panel2.Hide()
            Windows7p1.Hide()
            Windows7p2.Hide()
        End If
        ' BringToFront moves welcomepanel to the top of the z-order, so it covers other panels
        ' that share its area whichever branch ran above.
        welcomepanel.BringToFront()
        ' The Font(Font, FontStyle) constructor keeps the existing family and size and replaces
        ' only the style. Setting Regular here clears any bold set in the designer.
        Vistap1.Font = New System.Drawing.Font(Vistap1.Font, System.Drawing.FontStyle.Regular)
        Vistap2.Font = New System.Drawing.Font(Vistap2.Font, System.Drawing.FontStyle.Regular)
        Windows7p1.Font = New System.Drawing.Font(Windows7p1.Font, System.Drawing.FontStyle.Regular)
        Windows7p2.Font = New System.Drawing.Font(Windows7p2.Font, System.Drawing.FontStyle.Regular)
        ' About is reset to Regular like the four OS-specific controls, whether or not they are
        ' visible.
        About.Font = New System.Drawing.Font(About.Font, System.Drawing.FontStyle.Regular)
        ' Welcome alone is made Bold, which matches welcomepanel being the panel brought to the
        ' front above.
        Welcome.Font = New System.Drawing.Font(Welcome.Font, System.Drawing.FontStyle.Bold)
    End Sub

    ''' <summary>
    ''' Every MouseLeave handler only disables Timer1. Tag is not cleared, so it keeps pointing at
    ''' the last control entered until another MouseEnter replaces it.
    ''' </summary>
    Private Sub PictureBox28_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox28.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub PictureBox4_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub PictureBox21_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox21.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub PictureBox20_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox20.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub PictureBox24_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox24.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub PictureBox19_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox19.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub PictureBox18_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox18.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub PictureBox17_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox17.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub PictureBox16_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox16.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub PictureBox25_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox25.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub PictureBox12_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox12.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub PictureBox9_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox9.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub PictureBox11_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox11.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub PictureBox10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox10.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' The file-type controls follow the same rule as the picture boxes: leaving any of them stops
    ''' Timer1, whichever control set Tag.
    ''' </summary>
    Private Sub vjpeg_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vjpeg.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vjs_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vjs.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vlnk_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vlnk.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vmp3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vmp3.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vmpeg_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vmpeg.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vmsc_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vmsc.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vreg_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vreg.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vxml_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vxml.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vtif_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vtif.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vtxt_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vtxt.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vvbs_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vvbs.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vwma_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vwma.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vwmv_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vwmv.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vvxml_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vvxml.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vzip_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vzip.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vavi_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vavi.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vbmp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vbmp.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vvbmp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vvbmp.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vcom_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vcom.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vdir_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vdir.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vdri_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vdri.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vexe_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vexe.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vfol_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vfol.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vgif_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vgif.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vico_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vico.MouseLeave
        Timer1.Enabled = False
    End Sub

    Private Sub vinf_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vinf.MouseLeave
        Timer1.Enabled = False
    End Sub

    ''' <summary>
    ''' Every MouseEnter handler enables Timer1 and stores the sender in Timer1.Tag, so Tag always
    ''' names the control entered most recently. If Timer1 is already enabled, setting Enabled to
    ''' True again does not change its state.
    ''' </summary>
    Private Sub PictureBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub PictureBox2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub PictureBox3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub PictureBox4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub PictureBox8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub PictureBox9_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox9.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub PictureBox10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox10.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub PictureBox11_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox11.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub PictureBox12_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox12.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    ''' <summary>
    ''' PictureBox28 pairs with its MouseLeave handler above. Each control with a MouseEnter handler
    ''' here also has a MouseLeave handler, which keeps the timer from running after the pointer
    ''' leaves.
    ''' </summary>
    Private Sub PictureBox28_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox28.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub PictureBox25_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox25.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub PictureBox24_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox24.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub PictureBox21_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox21.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub PictureBox20_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox20.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub PictureBox19_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox19.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub PictureBox18_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox18.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub PictureBox16_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox16.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub PictureBox17_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox17.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    ''' <summary>
    ''' The file-type controls repeat the picture-box pattern. Sender is stored as Object, so the
    ''' same Tag slot holds whichever control type raised the event.
    ''' </summary>
    Private Sub vavi_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vavi.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vbmp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vbmp.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vvbmp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vvbmp.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vcom_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vcom.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vdir_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vdir.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vdri_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vdri.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vexe_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vexe.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vfol_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vfol.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vgif_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vgif.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vico_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vico.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vinf_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vinf.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    ''' <summary>
    ''' Moving straight from one tracked control to another raises MouseLeave on the first, which
    ''' disables Timer1, and then MouseEnter on the second, which enables it again with the new Tag.
    ''' </summary>
    Private Sub vjpeg_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vjpeg.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vjs_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vjs.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vlnk_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vlnk.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vmp3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vmp3.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vmsc_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vmsc.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vreg_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vreg.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vxml_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vxml.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vtif_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vtif.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vvbs_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vvbs.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vwma_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vwma.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vwmv_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vwmv.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vvxml_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vvxml.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vzip_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vzip.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vmpeg_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vmpeg.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    Private Sub vtxt_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vtxt.MouseEnter
        Timer1.Enabled = True
        Timer1.Tag = sender
    End Sub

    ''' <summary>
    ''' This opens a forum page through the same Shell-then-Process.Start fallback. Both calls must
    ''' use the same long URL.
    ''' </summary>
    Private Sub LinkLabel49_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel49.LinkClicked
        Try
            Shell("http://forum.publisher.example/downloads-windows/30267-feedback-fix-file-associations-windows-7-vista-file-association-fixer.html", AppWinStyle.MinimizedFocus)
        Catch ex As Exception
            System.Diagnostics.Process.Start("http://forum.publisher.example/downloads-windows/30267-feedback-fix-file-associations-windows-7-vista-file-association-fixer.html")
        End Try
    End Sub

    ''' <summary>
    ''' This opens the blog address with the same fallback. If Process.Start also throws, nothing
    ''' catches the exception in this handler.
    ''' </summary>
    Private Sub LinkLabel31_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel31.LinkClicked
        Try
            Shell("http://www.helpsite.example/blog/", AppWinStyle.MinimizedFocus)
        Catch ex As Exception
            System.Diagnostics.Process.Start("http://www.helpsite.example/blog/")
        End Try
    End Sub

End Class
