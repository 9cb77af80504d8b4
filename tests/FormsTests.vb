''' <summary>
''' Tests that build the app's forms and check their structure through WinForms. One test runs the
''' app's startup hook to see which form becomes main and whether Explorer1 opens; one finds Form9's
''' control properties by reflection and checks they are unique, inside the client area and not
''' overlapping; one checks Explorer1's parenting, menus and image lists. Each test closes or
''' disposes the forms it opens.
''' </summary>
Public Class FormsTests
    ''' <summary>
    ''' Subclassing MyApplication gives access to its protected OnCreateMainForm and MainForm
    ''' without starting a message loop.
    ''' </summary>
    Private Class Start
        Inherits Global.ZugOS.My.MyApplication
        Public Function Run() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartMakesForm9MainAndOpensExplorer1()
        Dim main = New Start().Run()
        ' Single fails unless exactly one Explorer1 is open after Run.
        Dim explorer = Application.OpenForms.OfType(Of Explorer1)().Single()
        Assert.IsType(Of Form9)(main)
        Assert.True(explorer.Visible)
        explorer.Close()
        main.Dispose()
    End Sub

    <Fact>
    Public Sub Form9HoldsEveryDeclaredControlApart()
        Dim form As New Form9()
        form.Show()
        ' NonPublic with DeclaredOnly finds the Friend control properties declared on Form9
        ' itself, leaving out those inherited from Form.
        Dim declared = GetType(Form9).GetProperties(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.DeclaredOnly).
            Where(Function(p) GetType(Control).IsAssignableFrom(p.PropertyType)).Select(Function(p) CType(p.GetValue(form), Control)).ToList()
        Assert.Equal(50, declared.Count)
        For Each c In declared
            ' Find with searchAllChildren True searches nested containers, so Single also proves
            ' each name is unique in the whole tree.
            Assert.Same(c, form.Controls.Find(c.Name, True).Single())
        Next
        Assert.Same(form.TabControl1, form.TabPage1.Parent)
        For Each c As Control In form.Controls
            Assert.True(form.ClientRectangle.Contains(c.Bounds), c.Name)
            ' A control always intersects itself, so 1 means no top-level sibling overlaps it.
            Assert.Equal(1, form.Controls.Cast(Of Control)().Count(Function(o) o.Bounds.IntersectsWith(c.Bounds)))
        Next
        form.Close()
        Assert.True(declared.All(Function(c) c.IsDisposed))
    End Sub

    <Fact>
    Public Sub Explorer1LaysOutMenusPanesAndImageLists()
        Dim form As New Explorer1()
        form.Show()
        ' DoEvents runs pending layout so the bounds compared below are settled.
        Application.DoEvents()
        Assert.Same(form.SplitContainer.Panel1, form.TreeView.Parent)
        Assert.Same(form.SplitContainer.Panel2, form.ListView.Parent)
        Assert.Same(form.ToolStripContainer.TopToolStripPanel, form.ToolStrip.Parent)
        Assert.True(form.MenuStrip.Bottom <= form.ToolStrip.Top AndAlso form.ToolStrip.Bottom <= form.ToolStripContainer.TopToolStripPanel.Height)
        Assert.Same(form.ToolStripContainer.BottomToolStripPanel, form.StatusStrip.Parent)
        Assert.Same(form.MenuStrip, form.MainMenuStrip)
        Assert.Equal(10, form.FileToolStripMenuItem.DropDownItems.Count)
        Assert.Same(form.FileToolStripMenuItem, form.ExitToolStripMenuItem.OwnerItem)
        Assert.Equal(5, form.ListViewToolStripButton.DropDownItems.Count)
        Assert.Same(form.TreeNodeImageList, form.TreeView.ImageList)
        Assert.Same(form.ListViewSmallImageList, form.ListView.SmallImageList)
        Assert.Same(form.ListViewLargeImageList, form.ListView.LargeImageList)
        form.Close()
        Assert.True(form.ListView.IsDisposed AndAlso form.ToolStrip.IsDisposed)
    End Sub
End Class
