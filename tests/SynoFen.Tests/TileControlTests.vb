Imports System.Reflection
Imports BelroZo
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Tile
Imports Xunit

Public Class TileControlTests

    ''' <summary>
    ''' The two rows let the grid test read back the second row by index.
    ''' </summary>
    Private Shared Function Visitors() As DataTable
        Dim Table As New DataTable
        Table.Columns.Add("Name")
        Table.Columns.Add("Company")
        Table.Rows.Add("Ann Lee", "Acme")
        Table.Rows.Add("Bob Ray", "Initech")
        Return Table
    End Function

    <Fact>
    Public Sub AKioskTileControlIgnoresTheKeysItIsSent()
        Using form As New BaseForm
            Dim tiles As New BaseCustomTileControl
            form.Controls.Add(tiles)
            form.Show()
            Dim pressed As New List(Of Keys)
            AddHandler tiles.KeyDown, Sub(s, e) pressed.Add(e.KeyCode)

            ' The key message goes through the control's window procedure, as the message loop
            ' delivers it.
            Dim WndProc = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
            ' The key message carries Enter as its key code and is invoked directly on the
            ' control.
            WndProc.Invoke(tiles, {Message.Create(tiles.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero)})

            ' The list stays empty because the control drops the message before KeyDown is raised.
            Assert.Empty(pressed)
        End Using
    End Sub

    <Fact>
    Public Sub TileControlsTileGridsAndSettingsPanelsKeepTheKioskFormTheyAreGiven()
        ' The proxy's members all return Nothing, so SetForm can run without a real form.
        Dim kiosk = KioskFormMethods.Create()
        Dim seen As New List(Of String)
        Dim tiles As New BaseCustomTileControl
        ' The handler records AllowDrag and AllowDragTilesBetweenGroups when FormAssigned fires,
        ' and the test expects both to be False by then.
        AddHandler tiles.FormAssigned, Sub() seen.Add($"tiles, drag {tiles.AllowDrag} {tiles.AllowDragTilesBetweenGroups}")
        Dim grid As New BaseTileGridControl
        AddHandler grid.ParentFormAssigned, Sub() seen.Add("grid")
        Dim panel As IBaseSettingsPanel = New BaseSettingsPanel

        tiles.SetForm(kiosk)
        grid.SetForm(Nothing)
        ' SetForm(Nothing) raises no ParentFormAssigned; only this call with a form does, so
        ' "grid" appears exactly once.
        grid.SetForm(kiosk)
        panel.SetForm(kiosk)

        Assert.Equal({"tiles, drag False False", "grid"}, seen.ToArray())
        Assert.Same(kiosk, tiles.ParentForm)
        Assert.Same(kiosk, grid.ParentForm)
        ' The panel is held as IBaseSettingsPanel, so it is cast to BaseSettingsPanel to read
        ' ParentForm.
        Assert.Same(kiosk, CType(panel, BaseSettingsPanel).ParentForm)
    End Sub

    <Fact>
    Public Sub ConfigureSingleGroupLeavesOneEmptyGroup()
        Dim tiles As New BaseCustomTileControl
        tiles.Groups.Add(New TileGroup)
        tiles.Groups.Add(New TileGroup)
        ' Two groups are reduced to one.
        tiles.ConfigureSingleGroup()
        Dim group = Assert.Single(tiles.Groups)

        group.Items.Add(New TileItem)
        ' A second call keeps the same group object but empties its items.
        tiles.ConfigureSingleGroup()

        Assert.Same(group, Assert.Single(tiles.Groups))
        Assert.Empty(group.Items)
    End Sub

    <Fact>
    Public Sub ATileGridShowsItsRowsInTheNorleTraTileViewWhoseTemplateCanBeCleared()
        Using form As New BaseForm
            Dim grid As New BaseTileGridControl With {.Dock = DockStyle.Fill}
            form.Controls.Add(grid)
            form.Show()
            ' The grid's MainView is a BaseTileGridView without being set.
            Dim view = Assert.IsType(Of BaseTileGridView)(grid.MainView)
            view.TileColumns.Add("Column1")
            view.TileRows.Add("Row1")
            view.TileSpans.Add("Span1")
            view.TileTemplate.Add(New TileViewItemElement With {.Text = "Name"})

            grid.DataSource = Visitors()
            ' ClearTemplate runs after binding; it empties the columns, rows, spans and template,
            ' while the data rows stay reachable through GetRow.
            view.ClearTemplate()

            Assert.Equal("Bob Ray", CType(view.GetRow(1), DataRowView)("Name"))
            Assert.Empty(view.TileColumns)
            Assert.Empty(view.TileRows)
            Assert.Empty(view.TileSpans)
            Assert.Empty(view.TileTemplate)
        End Using
    End Sub

    <Fact>
    Public Sub AGridOnABaseGridViewIsReadOnlyOnceItsDataSourceIsSet()
        Using form As New BaseForm
            Dim grid As New BaseGridControl With {.Dock = DockStyle.Fill}
            Dim view As New BaseGridView
            ' The view is assigned before DataSource, so the columns created from the two table
            ' columns belong to it.
            grid.MainView = view
            form.Controls.Add(grid)
            form.Show()

            grid.DataSource = Visitors()

            Assert.Equal(2, view.Columns.Count)
            ' Or joins the two options, so one assertion requires both AllowEdit and AllowFocus to
            ' be False on every column.
            Assert.All(view.Columns, Sub(c) Assert.False(c.OptionsColumn.AllowEdit Or c.OptionsColumn.AllowFocus))
        End Using
    End Sub

End Class
