// Stand-in for the DevExpress WinForms suite (commercial, not served here): the layout control and
// its groups and items. Each item's control is placed at the item's Location and Size (scaled to the
// control's width, and down to its height), with the item's caption drawn beside or above it.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraLayout.Utils;

namespace DevExpress.XtraLayout.Utils
{
    public enum LayoutVisibility { Always, Never }

    /// <summary>Layout padding; note the order of the constructor: left, right, top, bottom.</summary>
    public struct Padding
    {
        public Padding(int left, int right, int top, int bottom) { Left = left; Right = right; Top = top; Bottom = bottom; }
        public int Left { get; }
        public int Right { get; }
        public int Top { get; }
        public int Bottom { get; }
    }
}

namespace DevExpress.XtraLayout
{
    public enum SizeConstraintsType { Default, Custom }
    public enum TextAlignModeGroup { UseParentOptions, AlignLocal }
    public enum ItemDragDropMode { Default, False }

    public class BaseLayoutItem : ISupportInitialize
    {
        internal LayoutControlGroup Parent;
        Point location;
        Size size, textSize;
        string text;
        bool textVisible = true;
        Locations textLocation;
        LayoutVisibility visibility;
        Utils.Padding spacing, padding = new Utils.Padding(2, 2, 2, 2);

        public string Name { get; set; }
        public string CustomizationFormText { get; set; }
        public bool AllowHotTrack { get; set; } = true;
        /// <summary>
        /// MinSize, MaxSize and SizeConstraintsType are only stored here, and Walk never reads
        /// them, so items keep their Location and Size as given. In DevExpress, custom size
        /// constraints limit how far an item can be resized.
        /// </summary>
        public Size MinSize { get; set; }
        public Size MaxSize { get; set; }
        public SizeConstraintsType SizeConstraintsType { get; set; }
        public Point Location { get => location; set { location = value; Changed(); } }
        public Size Size { get => size; set { size = value; Changed(); } }
        public int Width { get => size.Width; set => Size = new Size(value, size.Height); }
        public string Text { get => text; set { text = value; Changed(); } }
        public Size TextSize { get => textSize; set { textSize = value; Changed(); } }
        public bool TextVisible { get => textVisible; set { textVisible = value; Changed(); } }
        public Locations TextLocation { get => textLocation; set { textLocation = value; Changed(); } }
        public Utils.Padding Spacing { get => spacing; set { spacing = value; Changed(); } }
        public Utils.Padding Padding { get => padding; set { padding = value; Changed(); } }
        public virtual LayoutVisibility Visibility { get => visibility; set { visibility = value; Changed(); } }

        public void BeginInit() { }
        public void EndInit() => Changed();

        internal LayoutControl Owner
        {
            get
            {
                BaseLayoutItem item = this;
                while (item.Parent != null) item = item.Parent;
                return (item as LayoutControlGroup)?.OwnerControl;
            }
        }

        internal void Changed() => Owner?.Relayout();
    }

    public class LayoutControlItem : BaseLayoutItem
    {
        Control control;
        bool enabled = true;
        internal bool ControlAlignmentSet;
        ContentAlignment controlAlignment;

        public LayoutControlItem() { AppearanceItemCaption.Changed += (s, e) => Changed(); }

        public AppearanceObject AppearanceItemCaption { get; } = new AppearanceObject();
        public OptionsToolTip OptionsToolTip { get; } = new OptionsToolTip();
        public ContentAlignment ControlAlignment { get => controlAlignment; set { controlAlignment = value; ControlAlignmentSet = true; Changed(); } }

        public Control Control
        {
            get => control;
            set { control = value; if (control != null && !enabled) control.Enabled = false; Changed(); }
        }

        /// <summary>Enabling or disabling the item does the same to its control.</summary>
        public bool Enabled
        {
            get => enabled;
            set { enabled = value; if (control != null) control.Enabled = value; Changed(); }
        }

        /// <summary>Never hides the control, Always shows it again.</summary>
        public override LayoutVisibility Visibility
        {
            get => base.Visibility;
            set { if (control != null) control.Visible = value != LayoutVisibility.Never; base.Visibility = value; }
        }
    }

    public class OptionsToolTip
    {
        /// <summary>
        /// This tooltip text is only stored, and nothing here shows it, whereas DevExpress shows it
        /// as a tooltip when the pointer rests on the item.
        /// </summary>
        public string ToolTip { get; set; }
    }

    public class EmptySpaceItem : BaseLayoutItem
    {
        public EmptySpaceItem() { TextVisible = false; }
        public OptionsCustomization OptionsCustomization { get; } = new OptionsCustomization();
    }

    public class OptionsCustomization
    {
        public ItemDragDropMode AllowDrag { get; set; }
        public ItemDragDropMode AllowDrop { get; set; }
    }

    /// <summary>A line across the middle of the item.</summary>
    public class SimpleSeparator : BaseLayoutItem
    {
        public SimpleSeparator() { TextVisible = false; }
    }

    /// <summary>An item that shows only its Text.</summary>
    public class SimpleLabelItem : BaseLayoutItem { }

    public class LayoutGroupItemCollection : Collection<BaseLayoutItem>
    {
        readonly LayoutControlGroup owner;
        internal LayoutGroupItemCollection(LayoutControlGroup owner) { this.owner = owner; }
        public void AddRange(BaseLayoutItem[] items) { foreach (var i in items) Add(i); }
        protected override void InsertItem(int index, BaseLayoutItem item) { item.Parent = owner; base.InsertItem(index, item); owner.Changed(); }
        protected override void RemoveItem(int index) { this[index].Parent = null; base.RemoveItem(index); owner.Changed(); }
    }

    public class OptionsItemText
    {
        /// <summary>
        /// TextAlignMode is only stored here. Walk always widens a group's side captions to the
        /// widest measured caption text in that group, whatever the mode.
        /// </summary>
        public TextAlignModeGroup TextAlignMode { get; set; }
    }

    public class LayoutControlGroup : BaseLayoutItem
    {
        internal LayoutControl OwnerControl;
        bool groupBordersVisible = true;
        DefaultBoolean enableIndentsWithoutBorders = DefaultBoolean.Default;

        public LayoutControlGroup() { Items = new LayoutGroupItemCollection(this); }

        public LayoutGroupItemCollection Items { get; }
        public OptionsItemText OptionsItemText { get; } = new OptionsItemText();
        public bool GroupBordersVisible { get => groupBordersVisible; set { groupBordersVisible = value; Changed(); } }
        public DefaultBoolean EnableIndentsWithoutBorders { get => enableIndentsWithoutBorders; set { enableIndentsWithoutBorders = value; Changed(); } }

        /// <summary>Items sit 10 pixels in from a group with borders, or from a borderless one with indents.</summary>
        internal int Indent => groupBordersVisible || enableIndentsWithoutBorders == DefaultBoolean.True ? 10 : 0;
    }

    public class LayoutControlAppearance
    {
        public AppearanceObject Control { get; } = new AppearanceObject();
        public AppearanceObject ControlDisabled { get; } = new AppearanceObject();
        public AppearanceObject ControlDropDown { get; } = new AppearanceObject();
        public AppearanceObject ControlDropDownHeader { get; } = new AppearanceObject();
        public AppearanceObject ControlFocused { get; } = new AppearanceObject();
        public AppearanceObject ControlReadOnly { get; } = new AppearanceObject();
    }

    public class OptionsCustomizationForm
    {
        public Rectangle DesignTimeCustomizationFormPositionAndSize { get; set; }
    }

    /// <summary>
    /// Places each item's control inside the item's rectangle, less its padding and spacing, after a
    /// caption of TextSize on the left (or on top) when the text is visible. Widths follow the
    /// control's width in proportion to the root group's; heights shrink the same way when the
    /// control is lower than the root group, and never grow.
    /// </summary>
    public class LayoutControl : Control, ISupportInitialize
    {
        const int TextToControl = 3;
        LayoutControlGroup root;
        bool arranging;

        public LayoutControl() { SetStyle(ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw, true); }

        public LayoutControlAppearance Appearance { get; } = new LayoutControlAppearance();
        public OptionsCustomizationForm OptionsCustomizationForm { get; } = new OptionsCustomizationForm();
        /// <summary>
        /// AllowCustomization is only stored here, and no customization menu or form ever opens. In
        /// DevExpress, a true value lets the user rearrange the layout at run time.
        /// </summary>
        public bool AllowCustomization { get; set; } = true;

        public LayoutControlGroup Root
        {
            get => root;
            set { if (root != null) root.OwnerControl = null; root = value; if (root != null) root.OwnerControl = this; Relayout(); }
        }

        /// <summary>
        /// BeginInit does nothing in this stub, so each property change made before EndInit still
        /// relays out at once. DevExpress instead holds back layout until EndInit.
        /// </summary>
        public void BeginInit() { }
        public void EndInit() => Relayout();

        internal void Relayout()
        {
            if (arranging) return;
            PerformLayout();
            Invalidate();
        }

        protected override void OnLayout(LayoutEventArgs e)
        {
            base.OnLayout(e);
            arranging = true;
            SuspendLayout();
            try { Walk(null); } finally { ResumeLayout(false); arranging = false; }
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            Walk(e.Graphics);
        }

        /// <summary>Places the controls (graphics Nothing) or draws captions, labels and separators.</summary>
        void Walk(Graphics g)
        {
            if (root == null || root.Size.Width <= 0 || root.Size.Height <= 0) return;
            float sx = (float)ClientSize.Width / root.Size.Width;
            float sy = Math.Min(1f, (float)ClientSize.Height / root.Size.Height);
            if (sx <= 0 || sy <= 0) return;
            Walk(g, root, new Rectangle(Point.Empty, root.Size), sx, sy);
        }

        void Walk(Graphics g, LayoutControlGroup group, Rectangle bounds, float sx, float sy)
        {
            Point origin = new Point(bounds.X + group.Indent, bounds.Y + group.Indent);
            // Side captions in a group are as wide as TextSize, or as the widest of their texts where this font needs more.
            int textWidth = group.Items.OfType<LayoutControlItem>().Where(i => i.TextVisible && i.TextLocation != Locations.Top && i.TextSize.Width > 0)
                .Select(i => TextRenderer.MeasureText(i.Text ?? "", i.AppearanceItemCaption.Font ?? Font).Width).DefaultIfEmpty(0).Max();
            foreach (BaseLayoutItem item in group.Items)
            {
                var r = new Rectangle(origin.X + item.Location.X, origin.Y + item.Location.Y, item.Size.Width, item.Size.Height);
                if (item is LayoutControlGroup inner) { Walk(g, inner, r, sx, sy); continue; }
                if (item.Visibility == LayoutVisibility.Never) continue;
                r = Rectangle.FromLTRB((int)(r.Left * sx), (int)(r.Top * sy), (int)(r.Right * sx), (int)(r.Bottom * sy));
                r = Rectangle.FromLTRB(r.Left + item.Padding.Left + item.Spacing.Left, r.Top + item.Padding.Top + item.Spacing.Top,
                    r.Right - item.Padding.Right - item.Spacing.Right, r.Bottom - item.Padding.Bottom - item.Spacing.Bottom);
                var layoutItem = item as LayoutControlItem;
                Rectangle caption = Rectangle.Empty;
                if (item is SimpleLabelItem) caption = r;
                else if (layoutItem != null && item.TextVisible && item.TextLocation == Locations.Top && item.TextSize.Height > 0)
                {
                    caption = new Rectangle(r.X, r.Y, r.Width, item.TextSize.Height);
                    r = Rectangle.FromLTRB(r.Left, caption.Bottom + TextToControl, r.Right, r.Bottom);
                }
                else if (layoutItem != null && item.TextVisible && item.TextSize.Width > 0)
                {
                    caption = new Rectangle(r.X, r.Y, Math.Max(item.TextSize.Width, textWidth), r.Height);
                    r = Rectangle.FromLTRB(caption.Right + TextToControl, r.Top, r.Right, r.Bottom);
                }

                if (g == null)
                {
                    if (layoutItem?.Control != null) Place(layoutItem, r);
                }
                else if (item is SimpleSeparator)
                {
                    int y = r.Top + r.Height / 2;
                    g.DrawLine(SystemPens.ControlDark, r.Left, y, r.Right, y);
                }
                else if (!caption.IsEmpty)
                {
                    Font font = layoutItem?.AppearanceItemCaption.Font ?? Font;
                    bool enabled = layoutItem == null || layoutItem.Enabled;
                    TextRenderer.DrawText(g, item.Text, font, caption, enabled ? ForeColor : SystemColors.GrayText,
                        TextFormatFlags.NoPrefix | TextFormatFlags.EndEllipsis | (item.TextLocation == Locations.Top ? TextFormatFlags.Top : TextFormatFlags.VerticalCenter));
                }
            }
        }

        static void Place(LayoutControlItem item, Rectangle r)
        {
            Control c = item.Control;
            Size size = r.Size;
            if (item.ControlAlignmentSet) size = new Size(Math.Min(c.Width, r.Width), Math.Min(c.Height, r.Height));
            if (c is XtraEditors.SimpleButton button && button.AutoWidthInLayoutControl)
                size.Width = Math.Min(size.Width, Math.Max(button.GetPreferredSize(Size.Empty).Width, button.MinimumSize.Width));
            if (c.MaximumSize.Width > 0) size.Width = Math.Min(size.Width, c.MaximumSize.Width);
            if (c.MaximumSize.Height > 0) size.Height = Math.Min(size.Height, c.MaximumSize.Height);
            c.Bounds = item.ControlAlignmentSet ? XtraEditors.LabelControl.Align(item.ControlAlignment, r, size) : new Rectangle(r.Location, size);
        }
    }
}
