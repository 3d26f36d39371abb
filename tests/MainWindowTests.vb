Imports System.Reflection

Public Class MainWindowTests

    ''' <summary>
    ''' Returns the captions of a menu's drop-down entries with the &amp; access-key markers
    ''' removed; separators and other non-menu items are skipped.
    ''' </summary>
    Private Shared Function Texts(ByVal menu As ToolStripMenuItem) As String()
        Return menu.DropDownItems.OfType(Of ToolStripMenuItem)().Select(Function(item) item.Text.Replace("&", "")).ToArray()
    End Function

    ''' <summary>
    ''' Walks the control tree recursively and fails, naming the child, when any child's bounds
    ''' reach outside its parent's client area.
    ''' </summary>
    Private Shared Sub AssertInsideParent(ByVal parent As Control)
        For Each child As Control In parent.Controls
            Assert.True(parent.ClientRectangle.Contains(child.Bounds), child.Name)
            AssertInsideParent(child)
        Next
    End Sub

    <Fact>
    Public Sub MainWindowShowsItsWholeLayout()
        Using form = ShowMainWindow()
            Assert.Equal({"File", "Analysis", "Help"}, form.MenuStrip1.Items.OfType(Of ToolStripItem)().Select(Function(item) item.Text.Replace("&", "")))
            ' Assert.Equal compares the sequences item by item, so the menu order is part of the
            ' check.
            Assert.Equal({"Open", "Export", "Save", "Save As", "Print"}, Texts(form.ToolStripMenuItem1))
            Assert.Equal({"Clear Form", "Calculate Weights"}, Texts(form.AnalysisToolStripMenuItem))
            Assert.Equal({"AHP Help", "Weight Diagram", "About AHP"}, Texts(form.HelpToolStripMenuItem))
            Assert.Equal("Calculate relative weights and consistency ratio", form.btnCalculate.Text)
            AssertInsideParent(form)

            ' Only direct children of the form are counted: 10 diagonal labels, 45 weight boxes
            ' and 45 reciprocal labels make 100.
            Dim cells = form.Controls.Cast(Of Control)().Where(Function(c) c.Name.StartsWith("txtW") OrElse c.Name.StartsWith("lblW") OrElse c.Name.StartsWith("lbldiag")).ToList()
            Assert.Equal(100, cells.Count)
            For Each cell In cells
                ' Each cell intersects itself, so Single passes only when the cell overlaps no
                ' other cell.
                Assert.Single(cells, Function(other) other.Bounds.IntersectsWith(cell.Bounds))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub AhpHelpShowsEachTopicsPage()
        Using form = ShowMainWindow()
            form.mnuAHPHelp.PerformClick()
            Dim help = Application.OpenForms.OfType(Of HelpAHP)().Single()
            ' Labels have no PerformClick, so the protected OnClick is called through reflection.
            Dim click = GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance)
            Dim pages = {(help.lblMenu1, help.lbl11, help.lbl12, "AHP - Analytic Hierarchy Process", "Saaty"),
                         (help.lblMenu2, help.lbl21, help.lbl22, "AHP Theory", "0.0064"),
                         (help.lblMenu3, help.lbl31, help.lbl32, "AHP - Step by Step", "0.8235"),
                         (help.lblMenu4, help.lbl41, help.lbl42, "AHP in MCA - A GIS Example", "ConstraintMap")}
            For Each page In pages
                click.Invoke(page.Item1, {EventArgs.Empty})
                Assert.Equal(page.Item4, page.Item2.Text)
                Assert.Contains(page.Item5, page.Item3.Text)
                ' After each click exactly one page's title and body labels are visible, so the
                ' pages replace each other.
                Assert.Single(pages, Function(other) other.Item2.Visible AndAlso other.Item3.Visible)
            Next
            ' The last page clicked is the GIS example, so its group box and picture show while
            ' the step-by-step group stays hidden.
            Assert.True(help.GroupBox41.Visible AndAlso help.PictureBox43.Visible)
            Assert.False(help.GroupBox31.Visible)
            help.Close()
        End Using
    End Sub

    <Fact>
    Public Sub WeightDiagramAndAboutOpenTheirWindows()
        Using form = ShowMainWindow()
            form.mnuHelpWeightDiagram.PerformClick()
            Dim diagram = Application.OpenForms.OfType(Of FormHelpWeightDiagram)().Single()
            Assert.True(diagram.Visible)
            diagram.Close()

            form.mnuHelpAboutAHP.PerformClick()
            Dim about = Application.OpenForms.OfType(Of HelpAbout)().Single()
            Assert.True(about.Visible)
            ' OK closes the About window and disposes it, so no instance stays among the open
            ' forms.
            about.btnOK.PerformClick()
            Assert.True(about.IsDisposed)
            Assert.Empty(Application.OpenForms.OfType(Of HelpAbout)())
        End Using
    End Sub

End Class
