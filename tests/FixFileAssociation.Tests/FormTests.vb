Imports Fix_File_Association

Public Class FormTests

    Private Shared Function SideLinks(ByVal form As Windows7) As LinkLabel()
        ' The order matters. The side-link test pairs SideLinks(i) with panels(i) by index.
        Return {form.Welcome, form.About, form.Windows7p1, form.Windows7p2, form.Vistap1, form.Vistap2}
    End Function

    Private Shared Function BoldLinks(ByVal form As Windows7) As LinkLabel()
        Return SideLinks(form).Where(Function(link) link.Font.Bold).ToArray()
    End Function

    <Fact>
    Public Sub SubMainOpensTheWindow()
        ' The built exe is run under mono as a separate process, so this test exercises the real
        ' start-up path.
        Dim program As Process = Process.Start("mono", IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FixFileAssociation.exe"))
        Try
            Dim windows As String = ""
            ' There are 40 attempts of 500 ms each, giving the window up to 20 seconds to appear.
            For attempt As Integer = 1 To 40
                Threading.Thread.Sleep(500)
                windows = Process.Start(New ProcessStartInfo("xwininfo", "-root -tree") With {.UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.ReadToEnd()
                ' xwininfo prints each window name in double quotes. Matching with the quotes
                ' requires the whole title, not just part of it.
                If windows.Contains("""File Association Fixer v 1.0""") Then Exit For
            Next
            Assert.False(program.HasExited)
            Assert.Contains("""File Association Fixer v 1.0""", windows)
        Finally
            ' The Finally block kills the program even when an assert fails, so no window is left
            ' running after the test.
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub LoadShowsWelcomeAndKeepsThePanelsOfThisSystem()
        Using form As New Windows7()
            form.Show()
            ' Controls(0) is the front of the z-order, because BringToFront moves a control to
            ' index 0.
            Assert.Same(form.welcomepanel, form.Controls(0))
            Assert.Equal({form.Welcome}, BoldLinks(form))
            ' InStr is 1-based and returns 0 when the text is absent. So seven is true whenever
            ' "7" appears anywhere in the OS name.
            Dim seven As Boolean = InStr(New Devices.ComputerInfo().OSFullName, "7") > 0
            For Each control As Control In {form.Panel1, form.Panel2, form.Windows7p1, form.Windows7p2}
                Assert.Equal(seven, control.Visible)
            Next
            For Each control As Control In {form.Panel3, form.Panel4, form.Vistap1, form.Vistap2}
                Assert.Equal(Not seven, control.Visible)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EachSideLinkBringsItsPanelToTheFrontAndAloneIsBold()
        Using form As New Windows7()
            form.Show()
            Dim panels As Panel() = {form.welcomepanel, form.Aboutpanel, form.Panel2, form.Panel1, form.Panel3, form.Panel4}
            ' The loop starts at About, index 1, because Welcome is already bold after load. It
            ' ends at Welcome to check that returning to it works.
            For Each i As Integer In {1, 2, 3, 4, 5, 0}
                Dim link As LinkLabel = SideLinks(form)(i)
                ' LinkLabelLinkClickedEventArgs needs a Link, and Links(0) is the label's first
                ' link.
                Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
                Assert.Same(panels(i), form.Controls(0))
                Assert.Equal({link}, BoldLinks(form))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub HoveredIconBobsWhileThePointerIsOnIt()
        Using form As New Windows7()
            Dim icons As PictureBox() = {form.Panel1, form.Panel2, form.Panel3, form.Panel4}.SelectMany(Function(panel) panel.Controls.OfType(Of PictureBox)()).ToArray()
            ' The count is fixed at 44, so adding or removing an icon on these four panels makes
            ' this test fail.
            Assert.Equal(44, icons.Length)
            For Each icon As PictureBox In icons
                Raise(icon, "OnMouseEnter", EventArgs.Empty)
                Assert.True(form.Timer1.Enabled, icon.Name)
                ' The timer's Tag identifies which icon is being moved.
                Assert.Same(icon, form.Timer1.Tag)
                Raise(icon, "OnMouseLeave", EventArgs.Empty)
                Assert.False(form.Timer1.Enabled, icon.Name)
            Next
            Raise(form.vmp3, "OnMouseEnter", EventArgs.Empty)
            Dim top As Integer = form.vmp3.Top
            Raise(form.Timer1, "OnTick", EventArgs.Empty)
            ' With vmp3 hovered, one tick moves it down 2 pixels and the next tick returns it to
            ' its starting Top.
            Assert.Equal(top + 2, form.vmp3.Top)
            Raise(form.Timer1, "OnTick", EventArgs.Empty)
            Assert.Equal(top, form.vmp3.Top)
        End Using
    End Sub
End Class
