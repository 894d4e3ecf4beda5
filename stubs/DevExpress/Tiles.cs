// Stand-in for the DevExpress WinForms suite (commercial, not served here): the tile control, its
// groups, tiles and tile text elements. Tiles are laid out in a simple flow, painted with their
// background images and texts, and raise ItemClick when clicked.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraEditors
{
    public enum TileItemSize { Default, Wide }
    public enum TileItemContentAlignment { Default, MiddleCenter }
    public enum TileItemImageScaleMode { Default, Stretch }
    public enum TileItemBorderVisibility { Auto, Never }
    public enum TileControlScrollMode { Default, None, ScrollBar }

    public class TileItemAppearances
    {
        public AppearanceObject Normal { get; } = new AppearanceObject();
    }

    public class TileItemEventArgs : EventArgs
    {
        public TileItemEventArgs(TileItem item) { Item = item; }
        public TileItem Item { get; }
    }

    public class TileGroupViewInfo
    {
        public Rectangle Bounds { get; internal set; }
    }

    /// <summary>The tile control's computed layout: one entry per group, in order.</summary>
    public class TileControlViewInfo
    {
        public List<TileGroupViewInfo> Groups { get; } = new List<TileGroupViewInfo>();
        public bool UseAdvancedTextRendering { get; set; }
    }

    public interface ITileControl
    {
        AppearanceObject AppearanceGroupText { get; }
        TileItemAppearances AppearanceItem { get; }
        TileControlViewInfo ViewInfo { get; }
        TileControlScrollMode ScrollMode { get; set; }
    }

    public class TileItemElement
    {
        internal TileItem Owner;
        string text;
        TileItemContentAlignment textAlignment;

        public TileItemElement() { Appearance.Normal.Changed += (s, e) => Owner?.Changed(); }

        public TileItemAppearances Appearance { get; } = new TileItemAppearances();
        public string Text { get => text; set { text = value; Owner?.Changed(); } }
        public TileItemContentAlignment TextAlignment { get => textAlignment; set { textAlignment = value; Owner?.Changed(); } }
    }

    public class TileItemElementCollection : Collection<TileItemElement>
    {
        readonly TileItem owner;
        internal TileItemElementCollection(TileItem owner) { this.owner = owner; }
        protected override void InsertItem(int index, TileItemElement item) { item.Owner = owner; base.InsertItem(index, item); owner.Changed(); }
        protected override void RemoveItem(int index) { this[index].Owner = null; base.RemoveItem(index); owner.Changed(); }
    }

    public class TileItem
    {
        internal TileGroup Group;
        internal Rectangle Bounds;
        TileItemSize itemSize;
        bool enabled = true;
        Image backgroundImage;
        TileItemImageScaleMode backgroundImageScaleMode;
        TileItemBorderVisibility borderVisibility;

        public TileItem()
        {
            Elements = new TileItemElementCollection(this);
            AppearanceItem.Normal.Changed += (s, e) => Changed();
        }

        public string Name { get; set; }
        public int Id { get; set; }
        public TileItemElementCollection Elements { get; }
        /// <summary>The caption: the text of the first element.</summary>
        public string Text => Elements.Count > 0 ? Elements[0].Text : null;
        public TileItemAppearances AppearanceItem { get; } = new TileItemAppearances();
        public TileItemSize ItemSize { get => itemSize; set { itemSize = value; Changed(); } }
        public bool Enabled { get => enabled; set { enabled = value; Changed(); } }
        public Image BackgroundImage { get => backgroundImage; set { backgroundImage = value; Changed(); } }
        public TileItemImageScaleMode BackgroundImageScaleMode { get => backgroundImageScaleMode; set { backgroundImageScaleMode = value; Changed(); } }
        public TileItemBorderVisibility BorderVisibility { get => borderVisibility; set { borderVisibility = value; Changed(); } }
        public event EventHandler<TileItemEventArgs> ItemClick;

        internal void RaiseItemClick(TileItemEventArgs e) => ItemClick?.Invoke(this, e);
        internal void Changed() => Group?.Control?.Relayout();
    }

    public class TileItemCollection : Collection<TileItem>
    {
        readonly TileGroup owner;
        internal TileItemCollection(TileGroup owner) { this.owner = owner; }
        protected override void InsertItem(int index, TileItem item) { item.Group = owner; base.InsertItem(index, item); owner.Control?.Relayout(); }
        protected override void RemoveItem(int index) { this[index].Group = null; base.RemoveItem(index); owner.Control?.Relayout(); }
        protected override void ClearItems() { foreach (var i in this) i.Group = null; base.ClearItems(); owner.Control?.Relayout(); }
    }

    public class TileGroup
    {
        internal TileControl Control;
        string text;

        public TileGroup() { Items = new TileItemCollection(this); }

        public string Name { get; set; }
        public string Text { get => text; set { text = value; Control?.Relayout(); } }
        public TileItemCollection Items { get; }

        /// <summary>The first tile of this group with exactly that Name, or Nothing.</summary>
        public TileItem GetTileItemByName(string name) => Items.FirstOrDefault(i => i.Name == name);
    }

    public class TileGroupCollection : Collection<TileGroup>
    {
        readonly TileControl owner;
        internal TileGroupCollection(TileControl owner) { this.owner = owner; }
        protected override void InsertItem(int index, TileGroup item) { item.Control = owner; base.InsertItem(index, item); owner.Relayout(); }
        protected override void RemoveItem(int index) { this[index].Control = null; base.RemoveItem(index); owner.Relayout(); }
        protected override void ClearItems() { foreach (var g in this) g.Control = null; base.ClearItems(); owner.Relayout(); }
    }

    /// <summary>
    /// Tiles in groups. Vertical orientation stacks the groups and fills rows left to right (at most
    /// ColumnCount medium tiles wide when set); horizontal orientation places the groups side by side
    /// and fills columns top to bottom. A click on an enabled tile raises the tile's ItemClick, then
    /// the control's.
    /// </summary>
    public class TileControl : Control, ITileControl
    {
        const int IndentBetweenItems = 8, IndentBetweenGroups = 36;
        int updateCount, itemSize = 120, columnCount;
        bool showGroupText;
        Orientation orientation = Orientation.Horizontal;
        HorzAlignment horizontalContentAlignment;
        VertAlignment verticalContentAlignment;
        TileItemImageScaleMode itemBackgroundImageScaleMode;
        TileItemBorderVisibility itemBorderVisibility;
        Padding itemPadding = new Padding(12, 8, 12, 8);

        public TileControl()
        {
            SetStyle(ControlStyles.OptimizedDoubleBuffer | ControlStyles.AllPaintingInWmPaint | ControlStyles.UserPaint | ControlStyles.ResizeRedraw, true);
            Groups = new TileGroupCollection(this);
            Padding = new Padding(18);
            AppearanceItem.Normal.Changed += (s, e) => Relayout();
            AppearanceGroupText.Changed += (s, e) => Relayout();
        }

        public TileGroupCollection Groups { get; }
        public AppearanceObject AppearanceGroupText { get; } = new AppearanceObject();
        public TileItemAppearances AppearanceItem { get; } = new TileItemAppearances();
        public TileControlViewInfo ViewInfo { get; } = new TileControlViewInfo();
        /// <summary>
        /// ScrollMode is only stored here, and no scroll bar is drawn, so tiles placed outside the
        /// client area cannot be reached. In DevExpress, ScrollBar mode shows a scroll bar for
        /// content that does not fit.
        /// </summary>
        public TileControlScrollMode ScrollMode { get; set; }
        /// <summary>
        /// AllowDrag, AllowDragTilesBetweenGroups and DragSize are only stored here, and tiles
        /// cannot be dragged. DevExpress lets the user drag tiles to reorder them when AllowDrag is
        /// true.
        /// </summary>
        public bool AllowDrag { get; set; } = true;
        public bool AllowDragTilesBetweenGroups { get; set; } = true;
        public Size DragSize { get; set; }
        public int MaxId { get; set; }
        public int ItemSize { get => itemSize; set { itemSize = value; Relayout(); } }
        public int ColumnCount { get => columnCount; set { columnCount = value; Relayout(); } }
        public bool ShowGroupText { get => showGroupText; set { showGroupText = value; Relayout(); } }
        public Orientation Orientation { get => orientation; set { orientation = value; Relayout(); } }
        public HorzAlignment HorizontalContentAlignment { get => horizontalContentAlignment; set { horizontalContentAlignment = value; Relayout(); } }
        public VertAlignment VerticalContentAlignment { get => verticalContentAlignment; set { verticalContentAlignment = value; Relayout(); } }
        public TileItemImageScaleMode ItemBackgroundImageScaleMode { get => itemBackgroundImageScaleMode; set { itemBackgroundImageScaleMode = value; Invalidate(); } }
        public TileItemBorderVisibility ItemBorderVisibility { get => itemBorderVisibility; set { itemBorderVisibility = value; Invalidate(); } }
        public Padding ItemPadding { get => itemPadding; set { itemPadding = value; Invalidate(); } }
        public event EventHandler<TileItemEventArgs> ItemClick;

        public void BeginUpdate() => updateCount++;
        public void EndUpdate() { if (updateCount > 0) updateCount--; Relayout(); }

        internal void Relayout()
        {
            if (updateCount > 0) return;
            Arrange();
            Invalidate();
        }

        protected override void OnLayout(LayoutEventArgs e) { base.OnLayout(e); Arrange(); }
        protected override void OnEnabledChanged(EventArgs e) { base.OnEnabledChanged(e); Invalidate(); }

        Font GroupFont => AppearanceGroupText.Font ?? Font;

        Size SizeOf(TileItem item) => item.ItemSize == TileItemSize.Wide ? new Size(2 * itemSize + IndentBetweenItems, itemSize) : new Size(itemSize, itemSize);

        void Arrange()
        {
            ViewInfo.Groups.Clear();
            Rectangle area = new Rectangle(Padding.Left, Padding.Top, Math.Max(ClientSize.Width - Padding.Horizontal, 0), Math.Max(ClientSize.Height - Padding.Vertical, 0));
            int header = showGroupText ? GroupFont.Height + 6 : 0;
            int x = area.X, y = area.Y;
            foreach (TileGroup group in Groups)
            {
                int left = x, top = y, right = x, bottom = y + header;
                if (orientation == Orientation.Vertical)
                {
                    int rowX = area.X, rowY = y + header, rowHeight = 0, columnsUsed = 0;
                    foreach (TileItem item in group.Items)
                    {
                        Size size = SizeOf(item);
                        int columns = item.ItemSize == TileItemSize.Wide ? 2 : 1;
                        bool full = columnCount > 0 ? columnsUsed + columns > columnCount : rowX + size.Width > area.Right;
                        if (columnsUsed > 0 && full) { rowX = area.X; rowY += rowHeight + IndentBetweenItems; rowHeight = 0; columnsUsed = 0; }
                        item.Bounds = new Rectangle(new Point(rowX, rowY), size);
                        rowX += size.Width + IndentBetweenItems;
                        rowHeight = Math.Max(rowHeight, size.Height);
                        columnsUsed += columns;
                        right = Math.Max(right, item.Bounds.Right);
                        bottom = Math.Max(bottom, item.Bounds.Bottom);
                    }
                    y = bottom + IndentBetweenGroups;
                }
                else
                {
                    int colX = x, colY = y + header, colWidth = 0;
                    foreach (TileItem item in group.Items)
                    {
                        Size size = SizeOf(item);
                        if (colY > y + header && colY + size.Height > area.Bottom) { colX += colWidth + IndentBetweenItems; colY = y + header; colWidth = 0; }
                        item.Bounds = new Rectangle(new Point(colX, colY), size);
                        colY += size.Height + IndentBetweenItems;
                        colWidth = Math.Max(colWidth, size.Width);
                        right = Math.Max(right, item.Bounds.Right);
                        bottom = Math.Max(bottom, item.Bounds.Bottom);
                    }
                    x = right + IndentBetweenGroups;
                }
                ViewInfo.Groups.Add(new TileGroupViewInfo { Bounds = Rectangle.FromLTRB(left, top, right, bottom) });
            }

            // Centre the whole block when the content alignment asks for it.
            if (ViewInfo.Groups.Count == 0) return;
            Rectangle all = ViewInfo.Groups.Select(g => g.Bounds).Aggregate(Rectangle.Union);
            int dx = horizontalContentAlignment == HorzAlignment.Center ? area.X + (area.Width - all.Width) / 2 - all.X : 0;
            int dy = verticalContentAlignment == VertAlignment.Center ? area.Y + (area.Height - all.Height) / 2 - all.Y : 0;
            if (dx == 0 && dy == 0) return;
            foreach (TileGroupViewInfo g in ViewInfo.Groups) { var b = g.Bounds; b.Offset(dx, dy); g.Bounds = b; }
            foreach (TileGroup group in Groups) foreach (TileItem item in group.Items) item.Bounds.Offset(dx, dy);
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            for (int i = 0; i < Groups.Count && i < ViewInfo.Groups.Count; i++)
            {
                if (showGroupText && !string.IsNullOrEmpty(Groups[i].Text))
                {
                    Color color = AppearanceGroupText.ForeColor.IsEmpty ? ForeColor : AppearanceGroupText.ForeColor;
                    TextRenderer.DrawText(e.Graphics, Groups[i].Text, GroupFont, ViewInfo.Groups[i].Bounds.Location, color);
                }
                foreach (TileItem item in Groups[i].Items) DrawItem(e.Graphics, item);
            }
        }

        static Color First(params Color[] colors) => colors.FirstOrDefault(c => !c.IsEmpty);

        void DrawItem(Graphics g, TileItem item)
        {
            Rectangle r = item.Bounds;
            using (var back = new SolidBrush(First(item.AppearanceItem.Normal.BackColor, AppearanceItem.Normal.BackColor, Color.FromArgb(0, 114, 198))))
                g.FillRectangle(back, r);
            if (item.BackgroundImage != null)
            {
                var mode = item.BackgroundImageScaleMode != TileItemImageScaleMode.Default ? item.BackgroundImageScaleMode : itemBackgroundImageScaleMode;
                g.SetClip(r);
                g.DrawImage(item.BackgroundImage, mode == TileItemImageScaleMode.Stretch ? r
                    : LabelControl.Align(ContentAlignment.MiddleCenter, r, item.BackgroundImage.Size));
                g.ResetClip();
            }
            var border = item.BorderVisibility != TileItemBorderVisibility.Auto ? item.BorderVisibility : itemBorderVisibility;
            if (border != TileItemBorderVisibility.Never)
                g.DrawRectangle(Pens.White, r.X, r.Y, r.Width - 1, r.Height - 1);
            Rectangle content = new Rectangle(r.X + itemPadding.Left, r.Y + itemPadding.Top, r.Width - itemPadding.Horizontal, r.Height - itemPadding.Vertical);
            foreach (TileItemElement element in item.Elements)
            {
                Font font = element.Appearance.Normal.Font ?? item.AppearanceItem.Normal.Font ?? AppearanceItem.Normal.Font ?? Font;
                Color color = First(element.Appearance.Normal.ForeColor, item.AppearanceItem.Normal.ForeColor, AppearanceItem.Normal.ForeColor, Color.White);
                var flags = TextFormatFlags.WordBreak | TextFormatFlags.NoPrefix;
                if (element.TextAlignment == TileItemContentAlignment.MiddleCenter) flags |= TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter;
                TextRenderer.DrawText(g, element.Text, font, content, color, flags);
            }
            if (!item.Enabled || !Enabled)
                using (var veil = new SolidBrush(Color.FromArgb(140, Color.White))) g.FillRectangle(veil, r);
        }

        protected override void OnMouseClick(MouseEventArgs e)
        {
            base.OnMouseClick(e);
            if (!Enabled || e.Button != MouseButtons.Left) return;
            TileItem hit = Groups.SelectMany(group => group.Items).FirstOrDefault(i => i.Enabled && i.Bounds.Contains(e.Location));
            if (hit == null) return;
            var args = new TileItemEventArgs(hit);
            hit.RaiseItemClick(args);
            ItemClick?.Invoke(this, args);
        }
    }
}
