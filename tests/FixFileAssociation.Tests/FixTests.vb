Imports Fix_File_Association

Public Class FixTests

    ''' <summary>
    ''' Relative to HKEY_CURRENT_USER. The tests append an extension and "\UserChoice" to reach the
    ''' per-user choice key, which a merged fix is expected to remove.
    ''' </summary>
    Private Const FileExts As String = "Software\Microsoft\Windows\CurrentVersion\Explorer\FileExts\"

    ''' <summary>The temp folder that the form reads from TEMP, with a space in its path as under a user name with one.</summary>
    Private Shared ReadOnly Temp As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "File Fixes")).FullName

    Shared Sub New()
        ' A shared constructor runs before the class is first used, so TEMP already points at Temp
        ' when any test here creates a form.
        Environment.SetEnvironmentVariable("TEMP", Temp)
    End Sub

    ''' <summary>Clicks the icon and closes the "File Fixed" box from a timer that runs inside its loop.</summary>
    Private Shared Function ClickAndCloseTheBox(ByVal form As Windows7, ByVal icon As Control) As String
        ' Raise calls the protected OnClick, which raises Click just as a user click would, with
        ' no mouse or screen position needed.
        Return CloseTheBoxDuring(form, Sub() Raise(icon, "OnClick", EventArgs.Empty))
    End Function

    ''' <summary>Does the action and closes any box it shows from a timer that runs inside the box's loop.</summary>
    Private Shared Function CloseTheBoxDuring(ByVal form As Windows7, ByVal action As Action) As String
        Dim caption As String = Nothing
        ' MsgBox runs its own modal message loop, which keeps dispatching this timer's Tick. That
        ' is how a box can be closed while the action is still blocked inside it.
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick, Sub()
                                        ' ToArray takes a snapshot first, because closing a form
                                        ' removes it from OpenForms during the loop. The form
                                        ' under test is left out, so only boxes it opened get
                                        ' closed.
                                        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot form).ToArray()
                                            ' If no box ever appears, caption stays Nothing. The
                                            ' closing test relies on that.
                                            caption = box.Text
                                            box.Close()
                                        Next
                                    End Sub
            closer.Start()
            ' The action runs synchronously and returns only after any box has been closed. Using
            ' then disposes the timer, so it cannot close later forms.
            action()
        End Using
        Return caption
    End Function

    Private Shared Function ProgId(ByVal extension As String) As String
        Using key As RegistryKey = Registry.ClassesRoot.OpenSubKey(extension)
            ' OpenSubKey gives Nothing for a missing key. The ?. operator turns that into a
            ' Nothing ProgId rather than an exception, and "" reads the key's default value.
            Return CStr(key?.GetValue(""))
        End Using
    End Function

    Private Shared Function HasUserChoice(ByVal extension As String) As Boolean
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(FileExts & extension & "\UserChoice")
            Return key IsNot Nothing
        End Using
    End Function

    <Theory>
    <InlineData("vavi", "vFixAVI.reg", "avifix_vista", ".avi", "WMP11.AssocFile.AVI")>
    <InlineData("vexe", "vFixEXE.reg", "exefix_vista", ".exe", "exefile")>
    <InlineData("PictureBox16", "FixJPEG.reg", "jpeg_fix_w7", ".jpg", "jpegfile")>
    Public Sub ClickedIconMergesItsFixAndRepairsTheAssociation(ByVal icon As String, ByVal file As String, ByVal resource As String, ByVal extension As String, ByVal fixedProgId As String)
        ' Both the default ProgId and the UserChoice are first set to "brokenfile". The final
        ' asserts can then pass only if the merge actually changed them.
        Using key As RegistryKey = Registry.ClassesRoot.CreateSubKey(extension)
            key.SetValue("", "brokenfile")
        End Using
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(FileExts & extension & "\UserChoice")
            key.SetValue("Progid", "brokenfile")
        End Using
        Using form As New Windows7()
            ' Find with True also searches controls nested inside panels. Single fails unless
            ' exactly one control has that name.
            Assert.Equal("Fix File Association", ClickAndCloseTheBox(form, form.Controls.Find(icon, True).Single()))
        End Using
        Assert.Equal(CType(Fix_File_Association.My.Resources.ResourceManager.GetObject(resource), Byte()), IO.File.ReadAllBytes(IO.Path.Combine(Temp, file)))
        Dim waited As Integer = 0
        ' Process.Start does not wait for the merge, so the registry is polled every 200 ms for up
        ' to 20000 ms, which is at most 100 sleeps. The loop stops early once both conditions
        ' hold.
        Do While (HasUserChoice(extension) OrElse ProgId(extension) <> fixedProgId) AndAlso waited < 20000
            Threading.Thread.Sleep(200) : waited += 200
        Loop
        Assert.False(HasUserChoice(extension))
        Assert.Equal(fixedProgId, ProgId(extension))
    End Sub

    <Fact>
    Public Sub SecondClickLeavesOneCopyOfTheFix()
        Using form As New Windows7()
            ' The second click rewrites the same file. If the write appended, the file would hold
            ' the fix twice and the comparison below would fail.
            ClickAndCloseTheBox(form, form.vgif)
            ClickAndCloseTheBox(form, form.vgif)
        End Using
        Assert.Equal(Fix_File_Association.My.Resources.giffix_vista, IO.File.ReadAllBytes(IO.Path.Combine(Temp, "vFixGIF.reg")))
    End Sub

    <Fact>
    Public Sub ClosingTheWindowDeletesTheFixesItWrote()
        Dim form As New Windows7()
        form.Show()
        ClickAndCloseTheBox(form, form.vzip)
        Assert.True(IO.File.Exists(IO.Path.Combine(Temp, "vFixzip.reg")))
        ' Closing the window must show no box, so the returned caption has to stay Nothing.
        Assert.Null(CloseTheBoxDuring(form, AddressOf form.Close))
        Assert.False(IO.File.Exists(IO.Path.Combine(Temp, "vFixzip.reg")))
    End Sub
End Class
