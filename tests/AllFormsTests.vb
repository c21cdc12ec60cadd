''' <summary>
''' Two xUnit tests check the all_forms window. The first starts the built fertilizercalc.exe under
''' mono as a separate process, polls the X window tree for a window named all_forms, and checks the
''' process is still running. The second builds the form in-process and checks its tab titles and
''' order, the default tab, the pictures on each page, and the grid columns. Run starts a command,
''' returns its full standard output, and serves the polling loop.
''' </summary>
Public Class AllFormsTests

    <Fact>
    Public Sub StartOpensTheMainWindowAndStaysUp()
        Dim exe = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "fertilizercalc.exe")
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Try
                Dim shown = False
                ' Polls at most 60 times, one second apart, and stops early once the window is
                ' listed or the process has exited.
                For attempt = 1 To 60
                    shown = Run("xwininfo", "-root -tree").Contains("""all_forms""")
                    If shown OrElse program.HasExited Then Exit For
                    Threading.Thread.Sleep(1000)
                Next
                Assert.True(shown, "no window all_forms")
                ' Waits two more seconds so a program that crashes just after showing its window
                ' still fails.
                Threading.Thread.Sleep(2000)
                Assert.False(program.HasExited, "the program ended")
            Finally
                ' Runs whether the asserts pass or throw, so no mono process is left running.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub MainWindowShowsItsTabsPicturesAndGrids()
        Using form As New all_forms()
            Dim pages = form.TabControl1.TabPages.Cast(Of TabPage)()
            Assert.Equal({"Crops", "Tillage and sowing", "Other operations", "Materials", "Results"}, pages.Select(Function(page) page.Text))
            Assert.Same(form.TabPage1, form.TabControl1.SelectedTab)
            For Each page In pages
                Dim pictures = page.Controls.OfType(Of PictureBox)()
                Assert.NotEmpty(pictures)
                Assert.All(pictures, Sub(picture) Assert.NotNull(picture.Image))
            Next
            Dim grids = {form.Crop_info, form.tillage_info, form.op_info, form.materials_dgv, form.result_dgv, form.result3_dgv}
            ' Counts match the grids array by position, e.g. Crop_info has 10 columns and
            ' tillage_info has 4.
            Assert.Equal({10, 4, 4, 12, 11, 11}, grids.Select(Function(grid) grid.Columns.Count))
            Assert.Equal("Burning residues", form.Crop_info.Columns(9).HeaderText)
            Assert.Equal("Feed rate (t/hour)", form.op_info.Columns(3).HeaderText)
        End Using
    End Sub

    Private Function Run(command As String, arguments As String) As String
        Using lister = Process.Start(New ProcessStartInfo(command, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' Reading to the end before WaitForExit keeps a full output pipe from stalling the
            ' child.
            Dim text = lister.StandardOutput.ReadToEnd()
            lister.WaitForExit()
            Return text
        End Using
    End Function
End Class
