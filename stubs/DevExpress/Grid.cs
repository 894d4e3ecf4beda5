// Stand-in for the DevExpress WinForms grid (DevExpress.XtraGrid, commercial, not served here): a GridControl
// that shows its data source's rows through its main view (GridView, WinExplorerView: a DataGridView; TileView:
// plain text tiles), with columns, sorting, the focused row and selection. Styling values are kept, not painted.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Data;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Registrator;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Base.ViewInfo;
using DevExpress.XtraGrid.Views.Grid;
using DevExpress.XtraGrid.Views.Tile;
using DevExpress.XtraGrid.Views.Tile.ViewInfo;

namespace DevExpress.XtraGrid
{
    public enum ColumnSortMode { Default, Value, DisplayText }

    /// <summary>The views of a grid, each once.</summary>
    public class ViewRepositoryCollection : Collection<BaseView>
    {
        public void AddRange(BaseView[] views)
        {
            foreach (BaseView view in views) Add(view);
        }

        protected override void InsertItem(int index, BaseView item)
        {
            if (!Contains(item)) base.InsertItem(index, item);
        }
    }

    /// <summary>Shows the rows of DataSource through MainView, which fills a child control of its own kind.</summary>
    public class GridControl : Control, ISupportInitialize
    {
        private BaseView mainView;
        private BaseView defaultView;
        private object dataSource;
        private bool dataSourceDirty;
        private int updateDepth;
        private InfoCollection availableViews;
        private Control presenter;

        public GridControl()
        {
            SetStyle(ControlStyles.SupportsTransparentBackColor, true);
            Size = new Size(400, 200);
            defaultView = CreateDefaultView();
            MainView = defaultView;
        }

        public ViewRepositoryCollection ViewCollection { get; } = new ViewRepositoryCollection();
        public ViewRepositoryCollection Views => ViewCollection;
        public List<DevExpress.XtraEditors.Repository.RepositoryItem> RepositoryItems { get; } =
            new List<DevExpress.XtraEditors.Repository.RepositoryItem>();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public bool FormsUseDefaultLookAndFeel { get; set; } = true;
        public BaseView FocusedView => mainView;

        /// <summary>The view that shows the rows. Replacing the untouched default view drops it.</summary>
        public BaseView MainView
        {
            get { return mainView; }
            set
            {
                if (value == null || value == mainView) return;
                if (mainView != null)
                {
                    mainView.Presenter = null;
                    if (mainView == defaultView)
                    {
                        ViewCollection.Remove(defaultView);
                        defaultView.Dispose();
                        defaultView = null;
                    }
                }
                mainView = value;
                mainView.GridControl = this;
                if (!ViewCollection.Contains(mainView)) ViewCollection.Add(mainView);
                if (presenter != null)
                {
                    Controls.Remove(presenter);
                    presenter.Dispose();
                }
                presenter = mainView.CreatePresenter();
                presenter.Dock = DockStyle.Fill;
                mainView.Presenter = presenter;
                Controls.Add(presenter);
                dataSourceDirty = true;
                RefreshView();
            }
        }

        /// <summary>Any IEnumerable or IListSource (a DataTable). Set from another thread, it moves to the control's own.</summary>
        public object DataSource
        {
            get { return dataSource; }
            set
            {
                if (InvokeRequired)
                {
                    Invoke(new Action(() => DataSource = value));
                    return;
                }
                dataSource = value;
                dataSourceDirty = true;
                RefreshView();
            }
        }

        protected virtual BaseView CreateDefaultView()
        {
            return CreateView("GridView");
        }

        protected virtual void RegisterAvailableViewsCore(InfoCollection collection)
        {
            collection.Add(new GridInfoRegistrator());
            collection.Add(new TileViewInfoRegistrator());
        }

        /// <summary>Makes a view through the registrator whose ViewName is the given name.</summary>
        public BaseView CreateView(string viewName)
        {
            if (availableViews == null)
            {
                availableViews = new InfoCollection();
                RegisterAvailableViewsCore(availableViews);
            }
            BaseInfoRegistrator registrator = availableViews.LastOrDefault(r => r.ViewName == viewName);
            if (registrator == null) throw new ArgumentException("No view is registered under the name " + viewName + ".");
            BaseView view = registrator.CreateView(this);
            view.GridControl = this;
            view.ViewInfo = registrator.CreateViewInfo(view);
            return view;
        }

        public void BeginUpdate() { updateDepth++; }

        public void EndUpdate()
        {
            if (updateDepth > 0) updateDepth--;
            RefreshView();
        }

        public void BeginInit() { BeginUpdate(); }
        public void EndInit() { EndUpdate(); }

        /// <summary>Loads the data source into the main view (when it changed) and redraws it; waits while updating.</summary>
        internal void RefreshView()
        {
            if (updateDepth > 0 || mainView == null || presenter == null) return;
            if (dataSourceDirty)
            {
                dataSourceDirty = false;
                mainView.LoadRows(dataSource);
            }
            else
            {
                mainView.Redraw();
            }
        }

        internal bool Shows(BaseView view) => view == mainView && updateDepth == 0 && presenter != null;

        protected override void Dispose(bool disposing)
        {
            if (disposing)
            {
                foreach (BaseView view in ViewCollection.ToArray()) view.Dispose();
                ViewCollection.Clear();
            }
            base.Dispose(disposing);
        }
    }
}

namespace DevExpress.XtraGrid.Registrator
{
    /// <summary>Names a kind of view and makes views of that kind for a GridControl.</summary>
    public abstract class BaseInfoRegistrator
    {
        public abstract string ViewName { get; }
        public abstract BaseView CreateView(GridControl grid);
        public abstract BaseViewInfo CreateViewInfo(BaseView view);
    }

    public class InfoCollection : Collection<BaseInfoRegistrator>
    {
    }

    internal class GridInfoRegistrator : BaseInfoRegistrator
    {
        public override string ViewName => "GridView";
        public override BaseView CreateView(GridControl grid) => new GridView();
        public override BaseViewInfo CreateViewInfo(BaseView view) => new BaseViewInfo(view);
    }

    public class TileViewInfoRegistrator : BaseInfoRegistrator
    {
        public override string ViewName => "TileView";
        public override BaseView CreateView(GridControl grid) => new TileView();
        public override BaseViewInfo CreateViewInfo(BaseView view) => new TileViewInfo(view as TileView);
    }
}

namespace DevExpress.XtraGrid.Columns
{
    public class OptionsColumn
    {
        public bool AllowEdit { get; set; } = true;
        public bool AllowFocus { get; set; } = true;
    }

    /// <summary>Shows the row value named FieldName under Caption, if Visible, in VisibleIndex order.</summary>
    public class GridColumn
    {
        private string caption = "";
        private string fieldName = "";
        private bool visible;
        private int visibleIndex = -1;
        private int width = 75;

        internal BaseView View { get; set; }

        public string Name { get; set; } = "";
        public string Caption { get { return caption; } set { caption = value ?? ""; View?.Redraw(); } }
        public string FieldName { get { return fieldName; } set { fieldName = value ?? ""; View?.Redraw(); } }
        public bool Visible { get { return visible; } set { visible = value; View?.Redraw(); } }
        public int VisibleIndex { get { return visibleIndex; } set { visibleIndex = value; View?.Redraw(); } }
        public FormatInfo DisplayFormat { get; } = new FormatInfo();
        public OptionsColumn OptionsColumn { get; } = new OptionsColumn();
        /// <summary>
        /// ColumnEdit is only stored in this stub, so a cell shows its formatted text, or a zoomed
        /// picture for an Image value. DevExpress instead paints the cell with the assigned editor.
        /// </summary>
        public DevExpress.XtraEditors.Repository.RepositoryItem ColumnEdit { get; set; }
        public ColumnSortMode SortMode { get; set; }

        public int Width
        {
            get { return width; }
            set
            {
                width = value;
                View?.ShowColumnWidth(this);
            }
        }

        internal void SetWidthQuietly(int value) { width = value; }

        public void BestFit() { View?.BestFit(this); }

        /// <summary>The cell text: a DateTime or number goes through DisplayFormat.FormatString when a FormatType is set.</summary>
        internal string GetDisplayText(object value)
        {
            if (value == null || value is DBNull) return "";
            // This stub passes FormatString straight to ToString, so it takes a plain format such
            // as "N2" or "d". The composite form "{0:N2}", which DevExpress also accepts, is not
            // expanded here.
            if (DisplayFormat.FormatType != FormatType.None && !string.IsNullOrEmpty(DisplayFormat.FormatString)
                && value is IFormattable formattable)
                return formattable.ToString(DisplayFormat.FormatString, null);
            return value.ToString();
        }
    }

    public class GridColumnCollection : Collection<GridColumn>
    {
        private readonly BaseView view;

        internal GridColumnCollection(BaseView view) { this.view = view; }

        public void AddRange(GridColumn[] columns)
        {
            foreach (GridColumn column in columns) Items.Add(column);
            foreach (GridColumn column in columns) column.View = view;
            view.Redraw();
        }

        protected override void InsertItem(int index, GridColumn item)
        {
            base.InsertItem(index, item);
            item.View = view;
            view.Redraw();
        }

        protected override void RemoveItem(int index)
        {
            this[index].View = null;
            base.RemoveItem(index);
            view.Redraw();
        }

        protected override void ClearItems()
        {
            foreach (GridColumn column in this) column.View = null;
            base.ClearItems();
            view.Redraw();
        }
    }

    public class GridColumnSortInfo
    {
        public GridColumnSortInfo(GridColumn column, ColumnSortOrder sortOrder)
        {
            Column = column;
            SortOrder = sortOrder;
        }

        public GridColumn Column { get; }
        public ColumnSortOrder SortOrder { get; }
    }

    /// <summary>The sort of a view, first entry first; a column sorts once (a new entry replaces its old one).</summary>
    public class GridColumnSortInfoCollection : Collection<GridColumnSortInfo>
    {
        private readonly BaseView view;
        private bool quiet;

        internal GridColumnSortInfoCollection(BaseView view) { this.view = view; }

        public void AddRange(GridColumnSortInfo[] sortInfos)
        {
            quiet = true;
            foreach (GridColumnSortInfo info in sortInfos) Add(info);
            quiet = false;
            view.ApplySort();
        }

        /// <summary>Sorts by this one column only (a click on a header).</summary>
        internal void Replace(GridColumnSortInfo info)
        {
            quiet = true;
            Clear();
            Add(info);
            quiet = false;
            view.ApplySort();
        }

        protected override void InsertItem(int index, GridColumnSortInfo item)
        {
            for (int i = Count - 1; i >= 0; i--)
            {
                if (this[i].Column != item.Column) continue;
                base.RemoveItem(i);
                if (i < index) index--;
            }
            base.InsertItem(index, item);
            if (!quiet) view.ApplySort();
        }

        protected override void RemoveItem(int index)
        {
            base.RemoveItem(index);
            if (!quiet) view.ApplySort();
        }

        protected override void ClearItems()
        {
            base.ClearItems();
            if (!quiet) view.ApplySort();
        }
    }
}

namespace DevExpress.XtraGrid.Views.Base
{
    public enum ScrollVisibility { Auto, Never, Always }

    public class FocusedRowChangedEventArgs : EventArgs
    {
        public FocusedRowChangedEventArgs(int focusedRowHandle) { FocusedRowHandle = focusedRowHandle; }
        public int FocusedRowHandle { get; }
    }

    /// <summary>
    /// The rows of the grid's data source (sorted by SortInfo) shown in a presenter control; a row handle is a
    /// row's index in that sorted order. The default presenter is a read-only DataGridView, one row per data row.
    /// </summary>
    public class BaseView : Component, ISupportInitialize
    {
        internal const int InvalidRowHandle = int.MinValue;

        private List<object> sourceRows = new List<object>();
        private List<object> rows = new List<object>();
        private List<GridColumn> shown = new List<GridColumn>();
        private int focusedRowHandle = InvalidRowHandle;
        private bool filling;

        public BaseView()
        {
            Columns = new GridColumnCollection(this);
            SortInfo = new GridColumnSortInfoCollection(this);
        }

        public string Name { get; set; } = "";
        public GridControl GridControl { get; set; }
        public GridColumnCollection Columns { get; }
        public GridColumnSortInfoCollection SortInfo { get; }
        protected virtual string ViewName => "BaseView";
        internal BaseViewInfo ViewInfo { get; set; }
        internal Control Presenter { get; set; }

        public event EventHandler DataSourceChanged;
        public event EventHandler EndSorting;
        public event EventHandler<FocusedRowChangedEventArgs> FocusedRowChanged;

        /// <summary>Setting it selects that row (clamped to the last row); with no rows there is no focused row.</summary>
        public int FocusedRowHandle
        {
            get { return focusedRowHandle; }
            set { FocusRow(value, true); }
        }

        public int TopRowIndex
        {
            get { return TopRow; }
            set { if (value >= 0 && value < rows.Count) TopRow = value; }
        }

        public int SelectedRowsCount => GetSelectedRows().Length;

        public object GetRow(int rowHandle)
        {
            return rowHandle >= 0 && rowHandle < rows.Count ? rows[rowHandle] : null;
        }

        public object GetRowCellValue(int rowHandle, GridColumn column)
        {
            return column == null ? null : ReadField(GetRow(rowHandle), column.FieldName);
        }

        public int[] GetSelectedRows() => SelectedHandles().Where(h => h >= 0 && h < rows.Count).OrderBy(h => h).ToArray();

        public void BeginInit() { }
        public void EndInit() { Redraw(); }

        /// <summary>Reads the rows of a new data source, adds a column per field if there are none, sorts and focuses the first row.</summary>
        internal void LoadRows(object dataSource)
        {
            object list = dataSource is IListSource source ? source.GetList() : dataSource;
            sourceRows = list is IEnumerable items && !(list is string) ? items.Cast<object>().ToList() : new List<object>();
            if (Columns.Count == 0) PopulateColumns(list);
            rows = Sort(sourceRows);
            focusedRowHandle = InvalidRowHandle;
            Redraw();
            DataSourceChanged?.Invoke(this, EventArgs.Empty);
            FocusRow(0, true);
        }

        private void PopulateColumns(object list)
        {
            PropertyDescriptorCollection fields = list is ITypedList typed ? typed.GetItemProperties(null)
                : sourceRows.Count > 0 ? TypeDescriptor.GetProperties(sourceRows[0]) : null;
            if (fields == null) return;
            var columns = new List<GridColumn>();
            foreach (PropertyDescriptor field in fields)
                columns.Add(new GridColumn { FieldName = field.Name, Caption = field.DisplayName, Visible = true, VisibleIndex = columns.Count });
            Columns.AddRange(columns.ToArray());
        }

        /// <summary>Re-sorts after a SortInfo change; the focused data row keeps the focus under its new handle.</summary>
        internal void ApplySort()
        {
            object focusedRow = GetRow(focusedRowHandle);
            rows = Sort(sourceRows);
            Redraw();
            if (focusedRow != null) FocusRow(rows.IndexOf(focusedRow), true);
            EndSorting?.Invoke(this, EventArgs.Empty);
        }

        private List<object> Sort(List<object> source)
        {
            IOrderedEnumerable<object> sorted = null;
            foreach (GridColumnSortInfo info in SortInfo)
            {
                GridColumn column = info.Column;
                if (column == null || info.SortOrder == ColumnSortOrder.None) continue;
                Func<object, object> key = row => column.SortMode == ColumnSortMode.DisplayText
                    ? column.GetDisplayText(ReadField(row, column.FieldName)) : ReadField(row, column.FieldName);
                bool descending = info.SortOrder == ColumnSortOrder.Descending;
                if (sorted == null)
                    sorted = descending ? source.OrderByDescending(key, ValueComparer.Instance) : source.OrderBy(key, ValueComparer.Instance);
                else
                    sorted = descending ? sorted.ThenByDescending(key, ValueComparer.Instance) : sorted.ThenBy(key, ValueComparer.Instance);
            }
            return (sorted ?? source.AsEnumerable()).ToList();
        }

        /// <summary>A property of the row (a DataRowView's column, an object's property or public field) by name.</summary>
        internal static object ReadField(object row, string fieldName)
        {
            if (row == null || string.IsNullOrEmpty(fieldName)) return null;
            if (row is DataRow dataRow) return dataRow.Table.Columns.Contains(fieldName) ? dataRow[fieldName] : null;
            PropertyDescriptor property = TypeDescriptor.GetProperties(row)[fieldName];
            if (property != null) return property.GetValue(row);
            return row.GetType().GetField(fieldName)?.GetValue(row);
        }

        internal void FocusRow(int rowHandle, bool moveSelection)
        {
            if (rowHandle < 0 || rows.Count == 0) rowHandle = InvalidRowHandle;
            else if (rowHandle >= rows.Count) rowHandle = rows.Count - 1;
            if (rowHandle == focusedRowHandle) return;
            focusedRowHandle = rowHandle;
            if (moveSelection && Showing) ShowFocus(rowHandle);
            FocusedRowChanged?.Invoke(this, new FocusedRowChangedEventArgs(rowHandle));
        }

        /// <summary>The columns the presenter shows: Visible ones by VisibleIndex.</summary>
        internal virtual List<GridColumn> ShownColumns()
        {
            return Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex < 0 ? int.MaxValue : c.VisibleIndex).ToList();
        }

        internal bool Showing => GridControl != null && Presenter != null && GridControl.Shows(this);

        /// <summary>Fills the presenter again from the sorted rows, when this view is shown.</summary>
        internal void Redraw()
        {
            if (!Showing) return;
            shown = ShownColumns();
            filling = true;
            try
            {
                Fill(shown, rows);
                ShowFocus(focusedRowHandle);
            }
            finally
            {
                filling = false;
            }
        }

        internal virtual Control CreatePresenter()
        {
            // The grid is read-only and has no row indicator whatever OptionsBehavior.Editable,
            // OptionsColumn.AllowEdit and OptionsView.ShowIndicator say. A DevExpress GridView
            // lets cells be edited and shows the indicator column by default.
            var grid = new DataGridView
            {
                ReadOnly = true,
                AllowUserToAddRows = false,
                AllowUserToDeleteRows = false,
                AllowUserToResizeRows = false,
                SelectionMode = DataGridViewSelectionMode.FullRowSelect,
                MultiSelect = false,
                RowHeadersVisible = false,
                BackgroundColor = SystemColors.Window,
            };
            grid.CurrentCellChanged += (sender, e) =>
            {
                if (!filling && grid.CurrentCell != null) FocusRow(grid.CurrentCell.RowIndex, false);
            };
            grid.ColumnHeaderMouseClick += (sender, e) =>
            {
                if (e.Button != MouseButtons.Left || e.ColumnIndex < 0 || e.ColumnIndex >= shown.Count) return;
                GridColumn column = shown[e.ColumnIndex];
                GridColumnSortInfo current = SortInfo.FirstOrDefault(s => s.Column == column);
                bool ascending = current == null || current.SortOrder != ColumnSortOrder.Ascending;
                // A left click always sorts by this column alone, going from ascending to
                // descending and back. In DevExpress, a click with Shift held adds the column to
                // the existing sort and a click with Ctrl held removes it.
                SortInfo.Replace(new GridColumnSortInfo(column, ascending ? ColumnSortOrder.Ascending : ColumnSortOrder.Descending));
            };
            return grid;
        }

        /// <summary>One DataGridView column per shown column (the last one takes the spare width), one row per data row.</summary>
        internal virtual void Fill(List<GridColumn> columns, List<object> dataRows)
        {
            var grid = (DataGridView)Presenter;
            grid.Rows.Clear();
            grid.Columns.Clear();
            foreach (GridColumn column in columns)
            {
                bool images = dataRows.Select(r => ReadField(r, column.FieldName)).FirstOrDefault(v => v != null && !(v is DBNull)) is Image;
                DataGridViewColumn cells = images
                    ? new DataGridViewImageColumn { ImageLayout = DataGridViewImageCellLayout.Zoom }
                    : (DataGridViewColumn)new DataGridViewTextBoxColumn();
                cells.HeaderText = column.Caption.Length > 0 ? column.Caption : column.FieldName;
                cells.Width = column.Width;
                cells.SortMode = DataGridViewColumnSortMode.Programmatic;
                grid.Columns.Add(cells);
                if (images) grid.RowTemplate.Height = 40;
            }
            if (columns.Count == 0) return;
            grid.Columns[columns.Count - 1].AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill;
            foreach (object row in dataRows)
            {
                grid.Rows.Add(columns.Select(c =>
                {
                    object value = ReadField(row, c.FieldName);
                    return value is Image ? value : c.GetDisplayText(value);
                }).ToArray());
            }
            foreach (GridColumnSortInfo info in SortInfo)
            {
                int index = columns.IndexOf(info.Column);
                if (index < 0) continue;
                grid.Columns[index].HeaderCell.SortGlyphDirection = info.SortOrder == ColumnSortOrder.Descending
                    ? SortOrder.Descending : info.SortOrder == ColumnSortOrder.Ascending ? SortOrder.Ascending : SortOrder.None;
            }
        }

        internal virtual void ShowFocus(int rowHandle)
        {
            var grid = (DataGridView)Presenter;
            bool wasFilling = filling;
            filling = true;
            if (rowHandle >= 0 && rowHandle < grid.RowCount && grid.ColumnCount > 0)
            {
                grid.CurrentCell = grid.Rows[rowHandle].Cells[0];
                grid.ClearSelection();
                grid.Rows[rowHandle].Selected = true;
            }
            else
            {
                grid.ClearSelection();
            }
            filling = wasFilling;
        }

        internal virtual int TopRow
        {
            get { return Showing ? Math.Max(0, ((DataGridView)Presenter).FirstDisplayedScrollingRowIndex) : 0; }
            set
            {
                var grid = Presenter as DataGridView;
                if (Showing && value < grid.RowCount) grid.FirstDisplayedScrollingRowIndex = value;
            }
        }

        internal virtual IEnumerable<int> SelectedHandles()
        {
            if (!Showing) return focusedRowHandle >= 0 ? new[] { focusedRowHandle } : new int[0];
            return ((DataGridView)Presenter).SelectedRows.Cast<DataGridViewRow>().Select(r => r.Index);
        }

        /// <summary>Sizes the column (or every column but the spare-width one) to its header and cells.</summary>
        internal void BestFit(GridColumn only)
        {
            if (!Showing || !(Presenter is DataGridView grid)) return;
            for (int i = 0; i < shown.Count && i < grid.ColumnCount; i++)
            {
                if (only != null && shown[i] != only) continue;
                if (grid.Columns[i].AutoSizeMode == DataGridViewAutoSizeColumnMode.Fill) continue;
                grid.AutoResizeColumn(i, DataGridViewAutoSizeColumnMode.AllCells);
                shown[i].SetWidthQuietly(grid.Columns[i].Width);
            }
        }

        internal void ShowColumnWidth(GridColumn column)
        {
            int index = shown.IndexOf(column);
            if (Showing && Presenter is DataGridView grid && index >= 0 && index < grid.ColumnCount
                && grid.Columns[index].AutoSizeMode != DataGridViewAutoSizeColumnMode.Fill)
                grid.Columns[index].Width = Math.Max(column.Width, grid.Columns[index].MinimumWidth);
        }

        /// <summary>Orders cell values: empty first, then same-typed values by their own order, else by text.</summary>
        private class ValueComparer : IComparer<object>
        {
            public static readonly ValueComparer Instance = new ValueComparer();

            public int Compare(object x, object y)
            {
                bool xEmpty = x == null || x is DBNull, yEmpty = y == null || y is DBNull;
                if (xEmpty || yEmpty) return xEmpty == yEmpty ? 0 : xEmpty ? -1 : 1;
                if (x.GetType() == y.GetType() && x is IComparable comparable) return comparable.CompareTo(y);
                return string.Compare(x.ToString(), y.ToString(), StringComparison.CurrentCulture);
            }
        }
    }
}

namespace DevExpress.XtraGrid.Views.Base.ViewInfo
{
    public class BaseViewInfo
    {
        public BaseViewInfo(BaseView view) { }
    }
}

namespace DevExpress.XtraGrid.Views.Grid
{
    public enum DrawFocusRectStyle { CellFocus, RowFocus, RowFullFocus, None }
    public enum GridMultiSelectMode { RowSelect, CellSelect }

    public class GridViewAppearances
    {
        public AppearanceObject Row { get; } = new AppearanceObject();
        public AppearanceObject FocusedCell { get; } = new AppearanceObject();
        public AppearanceObject FocusedRow { get; } = new AppearanceObject();
        public AppearanceObject SelectedRow { get; } = new AppearanceObject();
        public AppearanceObject HeaderPanel { get; } = new AppearanceObject();
        public AppearanceObject FooterPanel { get; } = new AppearanceObject();
        public AppearanceObject Empty { get; } = new AppearanceObject();
        public AppearanceObject Preview { get; } = new AppearanceObject();
        public AppearanceObject FixedLine { get; } = new AppearanceObject();
        public AppearanceObject HorzLine { get; } = new AppearanceObject();
        public AppearanceObject VertLine { get; } = new AppearanceObject();
    }

    public class GridOptionsBehavior
    {
        public DefaultBoolean AllowAddRows { get; set; } = DefaultBoolean.Default;
        public DefaultBoolean AllowDeleteRows { get; set; } = DefaultBoolean.Default;
        public bool Editable { get; set; } = true;
        public bool ReadOnly { get; set; }
    }

    public class GridOptionsMenu
    {
        public bool EnableGroupPanelMenu { get; set; } = true;
    }

    public class GridOptionsSelection
    {
        public bool EnableAppearanceFocusedCell { get; set; } = true;
        public bool EnableAppearanceFocusedRow { get; set; } = true;
        public bool EnableAppearanceHideSelection { get; set; } = true;
        public GridMultiSelectMode MultiSelectMode { get; set; }
    }

    public class GridOptionsView
    {
        /// <summary>
        /// Only stored in this stub: no group panel is shown and rows are never grouped. In
        /// DevExpress the panel shows by default and groups rows by any column header dragged onto
        /// it.
        /// </summary>
        public bool ShowGroupPanel { get; set; } = true;
        public DefaultBoolean ShowHorizontalLines { get; set; } = DefaultBoolean.Default;
        public DefaultBoolean ShowVerticalLines { get; set; } = DefaultBoolean.Default;
        public bool ShowIndicator { get; set; } = true;
        public bool RowAutoHeight { get; set; }
    }

    public class GridOptionsFind
    {
        /// <summary>
        /// Only stored in this stub, so no find panel is ever shown, unlike DevExpress, where this
        /// setting lets the user open a find panel that searches the rows.
        /// </summary>
        public bool AllowFindPanel { get; set; } = true;
    }

    /// <summary>Rows in a table under column headers; a click on a header sorts by that column.</summary>
    public class GridView : BaseView
    {
        protected override string ViewName => "GridView";
        public GridViewAppearances Appearance { get; } = new GridViewAppearances();
        public DrawFocusRectStyle FocusRectStyle { get; set; } = DrawFocusRectStyle.CellFocus;
        public GridOptionsBehavior OptionsBehavior { get; } = new GridOptionsBehavior();
        public GridOptionsMenu OptionsMenu { get; } = new GridOptionsMenu();
        public GridOptionsSelection OptionsSelection { get; } = new GridOptionsSelection();
        public GridOptionsView OptionsView { get; } = new GridOptionsView();
        public GridOptionsFind OptionsFind { get; } = new GridOptionsFind();

        public void BestFitColumns() { BestFit(null); }

        /// <summary>The flag (fit to the rows on screen only) makes no difference here: every row is measured.</summary>
        public void BestFitColumns(bool fast) { BestFit(null); }
    }
}

namespace DevExpress.XtraGrid.Views.Tile
{
    public class TileViewItemElement : DevExpress.XtraEditors.TileItemElement
    {
    }

    public class TileViewItemClickEventArgs : EventArgs
    {
    }

    public class TileViewOptionsTiles
    {
        public Padding Padding { get; set; } = new Padding(3);
    }

    /// <summary>Each row as a plain tile holding its shown columns' texts, one per line; a click focuses the row.</summary>
    public class TileView : BaseView
    {
        private static readonly Color TileColor = Color.FromArgb(230, 230, 230);
        private static readonly Color FocusedTileColor = Color.FromArgb(160, 200, 240);

        protected override string ViewName => "TileView";
        public List<object> TileColumns { get; } = new List<object>();
        public List<object> TileRows { get; } = new List<object>();
        public List<object> TileSpans { get; } = new List<object>();
        /// <summary>
        /// TileTemplate, TileColumns, TileRows and TileSpans are only stored in this stub, and each
        /// tile lists its shown columns' texts one per line. DevExpress instead places each
        /// template element in the tile at its own position.
        /// </summary>
        public List<TileViewItemElement> TileTemplate { get; } = new List<TileViewItemElement>();
        public TileViewOptionsTiles OptionsTiles { get; } = new TileViewOptionsTiles();

        internal override Control CreatePresenter()
        {
            return new FlowLayoutPanel { AutoScroll = true };
        }

        internal override void Fill(List<GridColumn> columns, List<object> dataRows)
        {
            var panel = (FlowLayoutPanel)Presenter;
            foreach (Control old in panel.Controls.Cast<Control>().ToArray()) old.Dispose();
            panel.Controls.Clear();
            for (int i = 0; i < dataRows.Count; i++)
            {
                object row = dataRows[i];
                int handle = i;
                var tile = new Label
                {
                    Size = new Size(160, 80),
                    Margin = OptionsTiles.Padding,
                    BorderStyle = BorderStyle.FixedSingle,
                    BackColor = TileColor,
                    TextAlign = ContentAlignment.MiddleCenter,
                    Text = columns.Count == 0 ? Convert.ToString(row)
                        : string.Join(Environment.NewLine, columns.Select(c => c.GetDisplayText(ReadField(row, c.FieldName)))),
                };
                tile.Click += (sender, e) => FocusRow(handle, true);
                panel.Controls.Add(tile);
            }
        }

        internal override void ShowFocus(int rowHandle)
        {
            var panel = (FlowLayoutPanel)Presenter;
            for (int i = 0; i < panel.Controls.Count; i++)
                panel.Controls[i].BackColor = i == rowHandle ? FocusedTileColor : TileColor;
        }

        internal override int TopRow
        {
            get
            {
                if (!Showing) return 0;
                var panel = (FlowLayoutPanel)Presenter;
                for (int i = 0; i < panel.Controls.Count; i++)
                    if (panel.Controls[i].Bottom > 0) return i;
                return 0;
            }
            set
            {
                if (Showing && value < Presenter.Controls.Count)
                    ((FlowLayoutPanel)Presenter).ScrollControlIntoView(Presenter.Controls[value]);
            }
        }

        internal override IEnumerable<int> SelectedHandles()
        {
            return FocusedRowHandle >= 0 ? new[] { FocusedRowHandle } : new int[0];
        }
    }
}

namespace DevExpress.XtraGrid.Views.Tile.ViewInfo
{
    public class TileViewInfo : BaseViewInfo
    {
        public TileViewInfo(TileView view) : base(view) { }
    }
}

namespace DevExpress.XtraGrid.Views.WinExplorer
{
    public enum WinExplorerViewStyle { Default, ExtraLarge, Large, Medium, Small, Tiles, List, Content }

    public class WinExplorerViewAppearances
    {
        public AppearanceObject ItemNormal { get; } = new AppearanceObject();
        public AppearanceObject ItemDescriptionNormal { get; } = new AppearanceObject();
        public AppearanceObject ViewCaption { get; } = new AppearanceObject();
    }

    /// <summary>Which columns give an item its text, description and images.</summary>
    public class WinExplorerViewColumns
    {
        private readonly WinExplorerView view;
        private GridColumn text, description, smallImage;

        internal WinExplorerViewColumns(WinExplorerView view) { this.view = view; }

        public GridColumn TextColumn { get { return text; } set { text = value; view.Redraw(); } }
        public GridColumn DescriptionColumn { get { return description; } set { description = value; view.Redraw(); } }
        public GridColumn SmallImageColumn { get { return smallImage; } set { smallImage = value; view.Redraw(); } }
        /// <summary>
        /// LargeImageColumn and ExtraLargeImageColumn are only stored in this stub. Only the small
        /// image column is shown, whatever OptionsView.Style says, unlike DevExpress, where the
        /// style chooses which image column and size are used.
        /// </summary>
        public GridColumn LargeImageColumn { get; set; }
        public GridColumn ExtraLargeImageColumn { get; set; }
    }

    public class WinExplorerViewOptionsBehavior
    {
        public bool Editable { get; set; } = true;
    }

    public class WinExplorerViewOptionsFind
    {
        public int FindDelay { get; set; } = 1000;
        public DevExpress.XtraEditors.FindMode FindMode { get; set; }
        public bool HighlightFindResults { get; set; } = true;
        public bool ShowFindButton { get; set; } = true;
    }

    public class WinExplorerViewOptionsView
    {
        public ScrollVisibility ScrollVisibility { get; set; }
        public WinExplorerViewStyle Style { get; set; }
    }

    public class WinExplorerViewStyleOptions
    {
        public int DescriptionMaxOffset { get; set; } = -1;
        public int DescriptionMinOffset { get; set; } = -1;
        public int DescriptionMinWidth { get; set; } = -1;
        public int ItemWidth { get; set; } = -1;
    }

    public class WinExplorerViewOptionsViewStyles
    {
        public WinExplorerViewStyleOptions Content { get; } = new WinExplorerViewStyleOptions();
        public WinExplorerViewStyleOptions Tiles { get; } = new WinExplorerViewStyleOptions();
    }

    /// <summary>Rows as a header-less list of items: small image, text and description columns of ColumnSet.</summary>
    public class WinExplorerView : BaseView
    {
        public WinExplorerView() { ColumnSet = new WinExplorerViewColumns(this); }

        protected override string ViewName => "WinExplorerView";
        public WinExplorerViewAppearances Appearance { get; } = new WinExplorerViewAppearances();
        public WinExplorerViewColumns ColumnSet { get; }
        public WinExplorerViewOptionsBehavior OptionsBehavior { get; } = new WinExplorerViewOptionsBehavior();
        public WinExplorerViewOptionsFind OptionsFind { get; } = new WinExplorerViewOptionsFind();
        public WinExplorerViewOptionsView OptionsView { get; } = new WinExplorerViewOptionsView();
        public WinExplorerViewOptionsViewStyles OptionsViewStyles { get; } = new WinExplorerViewOptionsViewStyles();

        internal override List<GridColumn> ShownColumns()
        {
            if (ColumnSet == null || ColumnSet.TextColumn == null) return base.ShownColumns();
            return new[] { ColumnSet.SmallImageColumn, ColumnSet.TextColumn, ColumnSet.DescriptionColumn }
                .Where(c => c != null).Distinct().ToList();
        }

        internal override Control CreatePresenter()
        {
            var grid = (DataGridView)base.CreatePresenter();
            grid.ColumnHeadersVisible = false;
            return grid;
        }
    }
}
