' Smoke tests for the user interface. One test starts the built App.exe under mono and checks that
' it keeps running. The other tests create each form, show it, and find named controls through the
' shared Find helper to check their types, grid columns and tab layout.
Imports System.Diagnostics
Imports System.IO

Public Class FormTests
    <Test>
    Public Sub ProgramOpensItsMainWindow()
        Dim exe = Path.Combine(TestContext.CurrentContext.TestDirectory, "App.exe")
        ' UseShellExecute False starts mono directly, and the quotes keep a path with spaces as
        ' one argument.
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            ' WaitForExit returns False while the process is still running after 5000 ms, so False
            ' means the window stayed open.
            Assert.That(program.WaitForExit(5000), [Is].False, "the program ended on its own")
            program.Kill()
        End Using
    End Sub

    Private Shared Function Find(form As Form, name As String) As Control
        ' The True argument also searches nested containers such as tab pages and panels.
        Dim found = form.Controls.Find(name, True)
        ' This fails when a name matches no control or more than one control.
        Assert.That(found, Has.Length.EqualTo(1), name)
        Return found(0)
    End Function

    <Test>
    Public Sub SteelSectionFormShowsPlotGridAndTabs()
        Using form As New SteelSectionForm()
            form.Show()
            Assert.That(Find(form, "Zgc"), [Is].InstanceOf(Of ZedGraph.ZedGraphControl))
            Dim grid As DataGridView = Find(form, "GData")
            Assert.That(grid.Columns.Count, [Is].EqualTo(6))
            Assert.That(grid.Columns.Contains("Unitd"))
            Dim tabs As TabControl = Find(form, "LatTabs")
            ' The tab names are compared in order, so reordering the tabs also fails the test.
            Assert.That(tabs.TabPages.Cast(Of TabPage).Select(Function(p) p.Name), [Is].EqualTo({"MatTab", "GeomTab", "LoadTab", "RisTab"}))
            Assert.That(Find(form, "Rsteel"), [Is].InstanceOf(Of Extensions.NumericUpDownText))
        End Using
    End Sub

    <Test>
    Public Sub PlotAndConnectionFormsHoldTheirControls()
        Using form As New PlotForm()
            form.Show()
            Dim plots As TabControl = Find(form, "Plots")
            ' The plot must be the first control on each page, because it is taken by index rather
            ' than by name.
            Assert.That(plots.TabPages(0).Controls(0).Name, [Is].EqualTo("PlotM"))
            Assert.That(plots.TabPages(1).Controls(0).Name, [Is].EqualTo("PlotV"))
        End Using
        Using form As New ConnectionForm()
            form.Show()
            Assert.That(Find(form, "ResConn"), [Is].InstanceOf(Of Extensions.FixedDataGridView))
        End Using
    End Sub
End Class
