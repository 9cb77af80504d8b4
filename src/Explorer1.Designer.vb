<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Explorer1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStripContainer As ToolStripContainer
    Friend WithEvents TreeNodeImageList As ImageList
    Friend WithEvents ToolStripSeparator7 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As ToolStripSeparator
    Friend WithEvents ToolStrip As ToolStrip
    Friend WithEvents BackToolStripButton As ToolStripButton
    Friend WithEvents ForwardToolStripButton As ToolStripButton
    Friend WithEvents FoldersToolStripButton As ToolStripButton
    Friend WithEvents ListViewToolStripButton As ToolStripDropDownButton
    Friend WithEvents ListToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DetailsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LargeIconsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SmallIconsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MenuStrip As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents PrintToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintPreviewToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SplitContainer As SplitContainer
    Friend WithEvents TreeView As TreeView
    Friend WithEvents ListView As ListView
    Friend WithEvents StatusStrip As StatusStrip
    Friend WithEvents ToolStripStatusLabel As ToolStripStatusLabel
    Friend WithEvents ToolTip As ToolTip
    Friend WithEvents ListViewLargeImageList As ImageList
    Friend WithEvents ListViewSmallImageList As ImageList

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolStripContainer = New ToolStripContainer()
        Me.StatusStrip = New StatusStrip()
        Me.ToolStripStatusLabel = New ToolStripStatusLabel()
        Me.SplitContainer = New SplitContainer()
        Me.TreeView = New TreeView()
        Me.TreeNodeImageList = New ImageList(Me.components)
        Me.ListView = New ListView()
        Me.ListViewLargeImageList = New ImageList(Me.components)
        Me.ListViewSmallImageList = New ImageList(Me.components)
        Me.MenuStrip = New MenuStrip()
        Me.FileToolStripMenuItem = New ToolStripMenuItem()
        Me.NewToolStripMenuItem = New ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New ToolStripMenuItem()
        Me.ToolStripSeparator1 = New ToolStripSeparator()
        Me.SaveToolStripMenuItem = New ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New ToolStripMenuItem()
        Me.ToolStripSeparator2 = New ToolStripSeparator()
        Me.PrintToolStripMenuItem = New ToolStripMenuItem()
        Me.PrintPreviewToolStripMenuItem = New ToolStripMenuItem()
        Me.ToolStripSeparator3 = New ToolStripSeparator()
        Me.ExitToolStripMenuItem = New ToolStripMenuItem()
        Me.ToolStrip = New ToolStrip()
        Me.BackToolStripButton = New ToolStripButton()
        Me.ForwardToolStripButton = New ToolStripButton()
        Me.ToolStripSeparator7 = New ToolStripSeparator()
        Me.FoldersToolStripButton = New ToolStripButton()
        Me.ToolStripSeparator8 = New ToolStripSeparator()
        Me.ListViewToolStripButton = New ToolStripDropDownButton()
        Me.ListToolStripMenuItem = New ToolStripMenuItem()
        Me.DetailsToolStripMenuItem = New ToolStripMenuItem()
        Me.LargeIconsToolStripMenuItem = New ToolStripMenuItem()
        Me.SmallIconsToolStripMenuItem = New ToolStripMenuItem()
        Me.TileToolStripMenuItem = New ToolStripMenuItem()
        Me.ToolTip = New ToolTip(Me.components)
        Me.ToolStripContainer.SuspendLayout()
        Me.SuspendLayout()
        Me.ToolStripContainer.BottomToolStripPanel.Controls.Add(Me.StatusStrip)
        Me.ToolStripContainer.ContentPanel.Controls.Add(Me.SplitContainer)
        Me.ToolStripContainer.Dock = DockStyle.Fill
        Me.ToolStripContainer.Name = "ToolStripContainer"
        Me.ToolStripContainer.TopToolStripPanel.Controls.Add(Me.MenuStrip)
        Me.ToolStripContainer.TopToolStripPanel.Controls.Add(Me.ToolStrip)
        Me.ToolStripContainer.TopToolStripPanel.MinimumSize = New Size(0, 49)
        Me.StatusStrip.Dock = DockStyle.None
        Me.StatusStrip.Items.AddRange(New ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Name = "StatusStrip"
        Me.SplitContainer.Dock = DockStyle.Fill
        Me.SplitContainer.Name = "SplitContainer"
        Me.SplitContainer.Panel1.Controls.Add(Me.TreeView)
        Me.SplitContainer.Panel2.Controls.Add(Me.ListView)
        Me.TreeView.Dock = DockStyle.Fill
        Me.TreeView.ImageList = Me.TreeNodeImageList
        Me.TreeView.Name = "TreeView"
        Me.ListView.Dock = DockStyle.Fill
        Me.ListView.LargeImageList = Me.ListViewLargeImageList
        Me.ListView.Name = "ListView"
        Me.ListView.SmallImageList = Me.ListViewSmallImageList
        Me.MenuStrip.Dock = DockStyle.None
        Me.MenuStrip.Items.AddRange(New ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip.Name = "MenuStrip"
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {Me.NewToolStripMenuItem, _
            Me.OpenToolStripMenuItem, Me.ToolStripSeparator1, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, _
            Me.ToolStripSeparator2, Me.PrintToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, _
            Me.ToolStripSeparator3, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Text = "&File"
        Me.NewToolStripMenuItem.Text = "&New"
        Me.OpenToolStripMenuItem.Text = "&Open"
        Me.SaveToolStripMenuItem.Text = "&Save"
        Me.SaveAsToolStripMenuItem.Text = "Save &As"
        Me.PrintToolStripMenuItem.Text = "&Print"
        Me.PrintPreviewToolStripMenuItem.Text = "Print Pre&view"
        Me.ExitToolStripMenuItem.Text = "E&xit"
        Me.ToolStrip.Dock = DockStyle.None
        Me.ToolStrip.Items.AddRange(New ToolStripItem() {Me.BackToolStripButton, Me.ForwardToolStripButton, _
            Me.ToolStripSeparator7, Me.FoldersToolStripButton, Me.ToolStripSeparator8, Me.ListViewToolStripButton})
        Me.ToolStrip.Location = New Point(3, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.BackToolStripButton.Text = "Back"
        Me.ForwardToolStripButton.Text = "Forward"
        Me.FoldersToolStripButton.Text = "Folders"
        Me.ListViewToolStripButton.DropDownItems.AddRange(New ToolStripItem() {Me.ListToolStripMenuItem, _
            Me.DetailsToolStripMenuItem, Me.LargeIconsToolStripMenuItem, Me.SmallIconsToolStripMenuItem, _
            Me.TileToolStripMenuItem})
        Me.ListViewToolStripButton.Text = "Views"
        Me.ListToolStripMenuItem.Text = "List"
        Me.DetailsToolStripMenuItem.Text = "Details"
        Me.LargeIconsToolStripMenuItem.Text = "Large Icons"
        Me.SmallIconsToolStripMenuItem.Text = "Small Icons"
        Me.TileToolStripMenuItem.Text = "Tile"
        Me.AutoScaleDimensions = New SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(624, 441)
        Me.Controls.Add(Me.ToolStripContainer)
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "Explorer1"
        Me.Text = "Explorer1"
        Me.ToolStripContainer.ResumeLayout(False)
        Me.ToolStripContainer.PerformLayout()
        Me.ResumeLayout(False)
    End Sub
End Class
