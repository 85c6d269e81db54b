Partial Public Class Windows7
    Inherits System.Windows.Forms.Form


#Region "Vista Fixes"


    ''' <summary>
    ''' Each fix handler here and below keeps the same order: write the bundled .reg bytes to disk,
    ''' start RegEdit on that file, then show the message. The file must be written before RegEdit
    ''' starts, because RegEdit reads the fix from the path, not from memory.
    ''' </summary>
    Private Sub vexe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vexe.Click
        ' False means overwrite, so clicking the same button twice leaves a single copy of the fix
        ' rather than one file holding the keys twice.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixEXE.reg", My.Resources.exefix_vista, False)
        ' The /s switch makes RegEdit import the file without its confirmation prompt.
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\vFixEXE.reg""")
        ' Process.Start returns as soon as RegEdit is launched, so this message appears without
        ' waiting for the import and without knowing whether it succeeded.
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    ''' <summary>
    ''' The folder handler writes vFixFOL.reg and the Windows 7 folder handler below writes
    ''' FixFOL.reg, so both files can sit in the temp folder at once. They stay there until the form
    ''' closes and deletes every .reg file in that folder.
    ''' </summary>
    Private Sub vfol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vfol.Click
        ' WriteAllBytes creates the file when it is absent and replaces its contents when it
        ' exists. If tempFolder does not exist or cannot be written, the call throws here, so
        ' RegEdit is never started and no message is shown.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixFOL.reg", My.Resources.folderfix_vista, False)
        ' Because + binds tighter than &, the path is joined first and the quoted result is then
        ' appended to the switch. With tempFolder C:\Temp the argument becomes /s
        ' "C:\Temp\vFixFOL.reg", and the quotes keep a path containing spaces as one argument.
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\vFixFOL.reg""")
        ' MsgBox is modal, so the form takes no other clicks until the user dismisses it.
        ' Meanwhile the RegEdit import runs on in its own process.
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    ''' <summary>
    ''' Only the file name vFixGIF.reg and the resource giffix_vista differ from the handler above;
    ''' the write, import and message steps are unchanged.
    ''' </summary>
    Private Sub vgif_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vgif.Click
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixGIF.reg", My.Resources.giffix_vista, False)
        ' The name passed to RegEdit must match the name just written; otherwise RegEdit reads a
        ' different file from the one written. Case does not matter, since Windows file names are
        ' case-insensitive.
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\vFixGIF.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    ''' <summary>
    ''' Each Vista handler in this region pairs one resource with one file name, and no two of them
    ''' write the same name, so Vista fixes never overwrite one another.
    ''' </summary>
    Private Sub vico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vico.Click
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixICO.reg", My.Resources.icofix_vista, False)
        ' If Process.Start throws, the exception leaves the handler unhandled and the message
        ' below is skipped. The .reg file is already on disk by then and stays there until the
        ' form closes.
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\vFixICO.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub vinf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vinf.Click
        ' This Vista fix writes FixINF.reg, the same file name the Windows 7 INF fix uses, so each
        ' click overwrites whichever of the two was written last.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\FixINF.reg", My.Resources.inffix_vista, False)
        ' RegEdit reads FixINF.reg as it stands right after the write above, so this click imports
        ' the Vista INF bytes.
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\FixINF.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub vjpeg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vjpeg.Click
        ' The JPEG fix goes to vFixJPEG.reg; the Windows 7 JPEG handler writes FixJPEG.reg, so
        ' neither overwrites the other.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixJPEG.reg", My.Resources.jpegfix_vista, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\vFixJPEG.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub vjs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vjs.Click
        ' The JS fix is written and imported like the rest. Its resource name, jsfix_vista, is the
        ' only part that ties this button to its registry content.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixJS.reg", My.Resources.jsfix_vista, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\vFixJS.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub vlnk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vlnk.Click
        ' The LNK fix follows the same order. Writing before starting RegEdit matters here as
        ' everywhere, because RegEdit opens the file by path.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixLNK.reg", My.Resources.lnkfix_vista, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\vFixLNK.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub vmp3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vmp3.Click
        ' The MP3 fix writes mp3fix_vista to vFixMP3.reg.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixMP3.reg", My.Resources.mp3fix_vista, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\vFixMP3.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub vmpeg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vmpeg.Click
        ' The MPEG fix writes mpegfix_vista to vFixMPEG.reg, a name distinct from every other
        ' Vista fix file.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixMPEG.reg", My.Resources.mpegfix_vista, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\vFixMPEG.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub vmsc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vmsc.Click
        ' The MSC fix writes mscfix_vista to vFixMSC.reg; the Windows 7 MSC fix uses FixMSC.reg.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixMSC.reg", My.Resources.mscfix_vista, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\vFixMSC.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub vreg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vreg.Click
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixREG.reg", My.Resources.regfix_vista, False)
        ' RegEdit.exe is started by name and handed the file, so the import does not depend on how
        ' .reg files are associated at the time. This handler can therefore apply its REG fix even
        ' while that association is broken.
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\vFixREG.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    ''' <summary>
    ''' vxml writes the SCR resource scrfix_vista to vFixSCR.reg; the XML resource is wired to vvxml
    ''' further down.
    ''' </summary>
    Private Sub vxml_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vxml.Click
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixSCR.reg", My.Resources.scrfix_vista, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\vFixSCR.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub vtif_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vtif.Click
        ' The name vFixtif.reg is in lower case. Windows file names ignore case, and the cleanup
        ' pattern on close matches it the same way.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixtif.reg", My.Resources.tifffix_vista, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\vFixtif.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub vtxt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vtxt.Click
        ' The TXT fix writes txtfix_vista to vFixTXT.reg.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixTXT.reg", My.Resources.txtfix_vista, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\vFixTXT.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub vvbs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvbs.Click
        ' The VBS fix writes vbsfix_vista to vFixVBS.reg.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixVBS.reg", My.Resources.vbsfix_vista, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\vFixVBS.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub vwma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vwma.Click
        ' The WMA fix writes wmafix_vista to vFixWMA.reg.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixWMA.reg", My.Resources.wmafix_vista, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\vFixWMA.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub vwmv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vwmv.Click
        ' The WMV fix writes wmvfix_vista to vFixWMV.reg.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixWMV.reg", My.Resources.wmvfix_vista, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\vFixWMV.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    ''' <summary>
    ''' vvxml carries the XML fix, writing xmlfix_vista to vFixXML.reg; the similarly named vxml
    ''' above handles SCR.
    ''' </summary>
    Private Sub vvxml_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vvxml.Click
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixXML.reg", My.Resources.xmlfix_vista, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\vFixXML.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub vzip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles vzip.Click
        ' Like vFixtif.reg, vFixzip.reg is in lower case, which makes no difference to where it
        ' lands or how it is cleaned up.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\vFixzip.reg", My.Resources.zipfix_vista, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\vFixzip.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub


#End Region


    'Fix File Association from Windows7 Fixes page
#Region "Windows 7 Fixes"

    ''' <summary>
    ''' Windows 7 fixes follow the same write, import and notify order as the Vista ones, but their
    ''' file names lack the v prefix, so the two systems' fixes for a type write separate files, INF
    ''' being the one shared name.
    ''' </summary>
    Private Sub PictureBox28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox28.Click
        ' PictureBox28 applies the BMP fix. The PictureBox numbers do not follow the file types,
        ' so the resource and file names are the only guide to which icon applies which fix; the
        ' lower-case f in fixBMP.reg is likewise immaterial.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\fixBMP.reg", My.Resources.bmp_fix_w7, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\fixBMP.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        ' PictureBox4 applies the COM fix from com_fix_w7.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\FixCOM.reg", My.Resources.com_fix_w7, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\FixCOM.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' PictureBox1 applies the directory fix, directory_fix_w7, written to FixDIR.reg.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\FixDIR.reg", My.Resources.directory_fix_w7, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\FixDIR.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub PictureBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.Click
        ' PictureBox21 applies the drive fix, drive_fix_w7, written to FixDRI.reg.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\FixDRI.reg", My.Resources.drive_fix_w7, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\FixDRI.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub PictureBox24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox24.Click
        ' PictureBox24 applies the GIF fix; its file FixGIF.reg is separate from the Vista
        ' vFixGIF.reg.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\FixGIF.reg", My.Resources.gif_fix_w7, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\FixGIF.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.Click
        ' PictureBox20 applies the folder fix, folder_fix_w7.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\FixFOL.reg", My.Resources.folder_fix_w7, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\FixFOL.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click
        ' PictureBox19 applies the ICO fix, ico_fix_w7.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\FixICO.reg", My.Resources.ico_fix_w7, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\FixICO.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub PictureBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox18.Click
        ' PictureBox18 applies the IMG fix, img_fix_w7, to FixIMG.reg.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\FixIMG.reg", My.Resources.img_fix_w7, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\FixIMG.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.Click
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\FixINF.reg", My.Resources.inf_fix_w7, False)
        ' RegEdit imports FixINF.reg as just rewritten, so this click applies the Windows 7 INF
        ' bytes even if the Vista INF handler wrote that file earlier.
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\FixINF.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.Click
        ' PictureBox16 applies the JPEG fix, jpeg_fix_w7.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\FixJPEG.reg", My.Resources.jpeg_fix_w7, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\FixJPEG.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub PictureBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox25.Click
        ' PictureBox25 applies the JS fix, js_fix_w7.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\FixJS.reg", My.Resources.js_fix_w7, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\FixJS.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        ' PictureBox9 applies the REG fix. As with the Vista one, RegEdit is named directly, so
        ' the import works even while the .reg association is broken.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\FixREG.reg", My.Resources.reg_fix_w7, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\FixREG.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' PictureBox2 applies the SCR fix, scr_fix_w7.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\FixSCR.reg", My.Resources.scr_fix_w7, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\FixSCR.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click
        ' PictureBox8 applies the TIFF fix from tiff_fix_w7 and writes it to the lower-case
        ' Fixtif.reg.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\Fixtif.reg", My.Resources.tiff_fix_w7, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\Fixtif.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        ' PictureBox10 applies the VBS fix, vbs_fix_w7.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\FixVBS.reg", My.Resources.vbs_fix_w7, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\FixVBS.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' PictureBox3 writes the resource named Zip rather than one ending in _fix_w7, so a search
        ' by the _fix_w7 suffix would miss this handler.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\Fixzip.reg", My.Resources.Zip, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\Fixzip.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        ' PictureBox11 applies the TXT fix, txt_fix_w7.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\FixTXT.reg", My.Resources.txt_fix_w7, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\FixTXT.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        ' PictureBox12 applies the MSC fix, msc_fix_w7.
        My.Computer.FileSystem.WriteAllBytes(tempFolder + "\FixMSC.reg", My.Resources.msc_fix_w7, False)
        System.Diagnostics.Process.Start("RegEdit.exe", "/s """ & tempFolder + "\FixMSC.reg""")
        MsgBox("File Fixed. You may restart your system, for changes to take effect.", MsgBoxStyle.Information, "Fix File Association")
    End Sub

    ''' <summary>
    ''' Moves the PictureBox held in Timer1.Tag 2 pixels down on one tick and 2 pixels up on the
    ''' next, so every pair of ticks returns it to where it began; for example Top 100 becomes 102,
    ''' then 100 again.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Static keeps the direction between ticks, and it is one value for the whole form, not
        ' one per picture box. If the timer stops after an odd number of ticks, the box stays 2
        ' pixels low, and the next box animated starts by moving up.
        Static sDirection As String = "down"
        'move button
        Dim objPicBox As PictureBox = Timer1.Tag ' Get the control

        ' If Tag was Nothing, objPicBox is Nothing and reading Top throws here; a Tag holding
        ' anything other than a PictureBox fails on the assignment above.
        If sDirection = "down" Then
            ' Top grows downward in form coordinates, so adding 2 moves the box down and the
            ' matching branch below moves it back up.
            objPicBox.Top = objPicBox.Top + 2
            ' Storing "up" makes the next tick take the Else branch, which reverses the move just
            ' made.
            sDirection = "up"
        Else
            ' Subtracting the same 2 that the down branch added cancels the pair, so a box that
            ' moved from Top 100 to 102 returns to 100.
            objPicBox.Top = objPicBox.Top - 2
            ' Only "down" and "up" are ever stored, so the Else branch stands for "up", and
            ' resetting to "down" here restarts the cycle.
            sDirection = "down"
        End If
    End Sub

#End Region


    ' Open the website from links on the page
    Private Sub PictureBox35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox35.Click
        ' Shell only starts programs; given a URL it throws, and the catch then opens the page
        ' with Process.Start, which on .NET Framework goes through the shell and so reaches the
        ' default browser. Every link handler below relies on this same fallback.
        Try
            ' vbMinimizedFocus only matters if Shell succeeds; the fallback in the catch passes no
            ' window style.
            Shell("http://www.toolsite.example/", vbMinimizedFocus)
        Catch ex As Exception
            ' A failure of Process.Start is not caught, because it runs inside the Catch block. If
            ' this call also throws, the exception leaves the click handler.
            System.Diagnostics.Process.Start("http://www.toolsite.example/")
        End Try
    End Sub
    ''' <summary>
    ''' Each link handler opens one article page, and its URL is written twice, once for Shell and
    ''' once for the fallback, so a changed address has to be changed in both places.
    ''' </summary>
    Private Sub FixWin_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles FixWin.LinkClicked
        ' Catch ex As Exception takes every exception type from Shell, so any Shell failure, not
        ' only the not-a-program case, leads to the browser fallback.
        Try
            ' Shell returns the new process ID when it succeeds; the value is discarded here, and
            ' with a URL the call throws before returning.
            Shell("http://www.toolsite.example/repair-fix-windows-7-vista-problems-with-fixwin-utility", vbMinimizedFocus)
        Catch ex As Exception
            ' As in the logo handler, a failure in this fallback is uncaught and leaves the
            ' LinkClicked handler.
            System.Diagnostics.Process.Start("http://www.toolsite.example/repair-fix-windows-7-vista-problems-with-fixwin-utility")
        End Try
    End Sub
    ''' <summary>
    ''' These handlers read neither sender nor e, so every link area of the label opens the same
    ''' address.
    ''' </summary>
    Private Sub FixIE_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles FixIE.LinkClicked
        Try
            Shell("http://www.toolsite.example/repair-internet-explorer-with-fix-ie-utility", vbMinimizedFocus)
        Catch ex As Exception
            System.Diagnostics.Process.Start("http://www.toolsite.example/repair-internet-explorer-with-fix-ie-utility")
        End Try
    End Sub

    ''' <summary>
    ''' Only the address distinguishes this handler from its neighbours; the try, fallback and
    ''' uncaught-failure behaviour is identical.
    ''' </summary>
    Private Sub FixMSE_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles FixMSE.LinkClicked
        Try
            Shell("http://www.toolsite.example/repair-microsoft-security-essentials-with-fix-mse-utility", vbMinimizedFocus)
        Catch ex As Exception
            System.Diagnostics.Process.Start("http://www.toolsite.example/repair-microsoft-security-essentials-with-fix-mse-utility")
        End Try
    End Sub

    ''' <summary>
    ''' LinkVisited is never set in these handlers, so a link keeps its unvisited colour after it
    ''' has been opened.
    ''' </summary>
    Private Sub FixWU_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles FixWU.LinkClicked
        Try
            Shell("http://www.toolsite.example/repair-fix-windows-updates-with-fix-wu-utility", vbMinimizedFocus)
        Catch ex As Exception
            System.Diagnostics.Process.Start("http://www.toolsite.example/repair-fix-windows-updates-with-fix-wu-utility")
        End Try
    End Sub

    ''' <summary>
    ''' Neither Shell, called without Wait, nor Process.Start waits for the opened page, so the form
    ''' stays responsive.
    ''' </summary>
    Private Sub WindowsAccessPanel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles WindowsAccessPanel.LinkClicked
        Try
            Shell("http://www.toolsite.example/windows-access-panel-for-windows-7-vista", vbMinimizedFocus)
        Catch ex As Exception
            System.Diagnostics.Process.Start("http://www.toolsite.example/windows-access-panel-for-windows-7-vista")
        End Try
    End Sub
    Private Sub CleanDesktop_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles CleanDesktop.LinkClicked
        ' The address is passed unchanged to both calls; any character it contains must be valid
        ' in a URL as written.
        Try
            Shell("http://www.toolsite.example/cleandesktop-desktop-cleanup-wizard-for-windows-7-vista", vbMinimizedFocus)
        Catch ex As Exception
            System.Diagnostics.Process.Start("http://www.toolsite.example/cleandesktop-desktop-cleanup-wizard-for-windows-7-vista")
        End Try
    End Sub
    Private Sub Prevent_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Prevent.LinkClicked
        ' As elsewhere, the Shell address and the fallback address below must be edited together.
        Try
            Shell("http://www.toolsite.example/prevent-cut-paste-copy-delete-re-naming-of-files-folders", vbMinimizedFocus)
        Catch ex As Exception
            System.Diagnostics.Process.Start("http://www.toolsite.example/prevent-cut-paste-copy-delete-re-naming-of-files-folders")
        End Try
    End Sub

    Private Sub HandyShortcuts_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HandyShortcuts.LinkClicked
        ' Each click starts a new open request, so repeated clicks may open the page more than
        ' once.
        Try
            Shell("http://www.toolsite.example/create-windows-desktop-shortcuts-easily-with-handy-shortcuts", vbMinimizedFocus)
        Catch ex As Exception
            System.Diagnostics.Process.Start("http://www.toolsite.example/create-windows-desktop-shortcuts-easily-with-handy-shortcuts")
        End Try
    End Sub

    Private Sub FixWMP_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles FixWMP.LinkClicked
        ' This handler opens its article page with the same Shell-then-Process.Start fallback.
        Try
            Shell("http://www.toolsite.example/repair-windows-media-player-with-fix-wmp-utility", vbMinimizedFocus)
        Catch ex As Exception
            System.Diagnostics.Process.Start("http://www.toolsite.example/repair-windows-media-player-with-fix-wmp-utility")
        End Try
    End Sub

    Private Sub QuickRestoreMaker_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles QuickRestoreMaker.LinkClicked
        ' This is the last article link in the region. It follows the same pattern, and its
        ' address also appears twice and must stay identical in both places.
        Try
            Shell("http://www.toolsite.example/create-a-system-restore-point-in-1-click-with-quick-restore-maker", vbMinimizedFocus)
        Catch ex As Exception
            System.Diagnostics.Process.Start("http://www.toolsite.example/create-a-system-restore-point-in-1-click-with-quick-restore-maker")
        End Try

    End Sub

End Class
