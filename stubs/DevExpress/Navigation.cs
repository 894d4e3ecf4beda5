// Stand-in for the DevExpress WinForms suite (commercial, not served here): navigation controls
// (accordion, tile navigation pane with its buttons) and the tab control with its pages.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;

namespace DevExpress.XtraBars.Navigation
{
    public enum ElementStyle { Group, Item }
    public enum ScrollBarMode { Default, Touch }
    public enum NavButtonAlignment { Default, Left, Right }
    public enum TileBarItemSize { Default }

    public class ElementClickEventArgs : EventArgs
    {
        public ElementClickEventArgs(AccordionControlElement element) { Element = element; }
        public AccordionControlElement Element { get; }
    }

    public class AccordionElementImageOptions
    {
        public Image Image { get; set; }
    }

    public class AccordionControlElementCollection : Collection<AccordionControlElement>
    {
        public void AddRange(AccordionControlElement[] elements) { foreach (var e in elements) Add(e); }
    }

    public class AccordionControlElement
    {
        public string Name { get; set; }
        public string Text { get; set; }
        public ElementStyle Style { get; set; }
        public bool Expanded { get; set; }
        public AccordionElementImageOptions ImageOptions { get; } = new AccordionElementImageOptions();
        public AccordionControlElementCollection Elements { get; } = new AccordionControlElementCollection();
    }

    public class AccordionStateAppearances
    {
        public AppearanceObject Normal { get; } = new AppearanceObject();
        public AppearanceObject Hovered { get; } = new AppearanceObject();
        public AppearanceObject Pressed { get; } = new AppearanceObject();
        public AppearanceObject Disabled { get; } = new AppearanceObject();
    }

    public class AccordionControlAppearances
    {
        public AppearanceObject AccordionControl { get; } = new AppearanceObject();
        /// <summary>
        /// This stub reads only the Normal appearances, and only their fonts. Hovered, pressed and
        /// disabled looks are never drawn, unlike DevExpress, which switches the element's
        /// appearance as the pointer hovers or presses.
        /// </summary>
        public AccordionStateAppearances Group { get; } = new AccordionStateAppearances();
        public AccordionStateAppearances Item { get; } = new AccordionStateAppearances();
        public AccordionStateAppearances ItemWithContainer { get; } = new AccordionStateAppearances();
    }

    /// <summary>
    /// A column of elements: each group, then (when expanded) its items, indented. A click raises
    /// ElementClick with the element; a click on a group also opens or closes it.
    /// </summary>
    public class AccordionControl : Control, ISupportInitialize
    {
        AccordionControlElement selected;

        public AccordionControl()
        {
            SetStyle(ControlStyles.OptimizedDoubleBuffer | ControlStyles.AllPaintingInWmPaint | ControlStyles.UserPaint | ControlStyles.ResizeRedraw, true);
            BackColor = Color.White;
        }

        public AccordionControlAppearances Appearance { get; } = new AccordionControlAppearances();
        public AccordionControlElementCollection Elements { get; } = new AccordionControlElementCollection();
        /// <summary>
        /// ScrollBarMode is only stored here, and the control never scrolls, so rows below the
        /// client area are cut off. DevExpress scrolls the accordion when its elements do not fit.
        /// </summary>
        public ScrollBarMode ScrollBarMode { get; set; }
        public event EventHandler<ElementClickEventArgs> ElementClick;

        public void BeginInit() { }
        public void EndInit() => Invalidate();

        Font FontOf(AccordionControlElement element) =>
            (element.Style == ElementStyle.Group ? Appearance.Group.Normal.Font : Appearance.Item.Normal.Font) ?? Appearance.AccordionControl.Font ?? Font;

        /// <summary>The shown elements with their row rectangles and indent level.</summary>
        IEnumerable<(AccordionControlElement element, Rectangle row, int level)> Rows()
        {
            int y = 0;
            foreach (var (element, level) in Shown(Elements, 0))
            {
                int height = FontOf(element).Height + 18;
                yield return (element, new Rectangle(0, y, ClientSize.Width, height), level);
                y += height;
            }
        }

        static IEnumerable<(AccordionControlElement, int)> Shown(IEnumerable<AccordionControlElement> elements, int level)
        {
            foreach (var element in elements)
            {
                yield return (element, level);
                if (element.Expanded)
                    foreach (var child in Shown(element.Elements, level + 1)) yield return child;
            }
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            foreach (var (element, row, level) in Rows())
            {
                if (element == selected) e.Graphics.FillRectangle(SystemBrushes.Highlight, row);
                else if (element.Style == ElementStyle.Group) e.Graphics.FillRectangle(SystemBrushes.Control, row);
                int x = 8 + level * 24;
                Image image = element.ImageOptions.Image;
                if (image != null)
                {
                    int side = Math.Min(image.Height, row.Height - 8);
                    e.Graphics.DrawImage(image, x, row.Y + (row.Height - side) / 2, side, side);
                    x += side + 8;
                }
                var textRow = new Rectangle(x, row.Y, Math.Max(row.Right - x, 0), row.Height);
                TextRenderer.DrawText(e.Graphics, element.Text, FontOf(element), textRow,
                    element == selected ? SystemColors.HighlightText : ForeColor, TextFormatFlags.VerticalCenter | TextFormatFlags.NoPrefix | TextFormatFlags.EndEllipsis);
            }
        }

        protected override void OnMouseClick(MouseEventArgs e)
        {
            base.OnMouseClick(e);
            var hit = Rows().FirstOrDefault(r => r.row.Contains(e.Location)).element;
            if (hit == null) return;
            if (hit.Style == ElementStyle.Group) hit.Expanded = !hit.Expanded;
            else selected = hit;
            Invalidate();
            ElementClick?.Invoke(this, new ElementClickEventArgs(hit));
        }
    }

    public class NavElementEventArgs : EventArgs { }

    public class NavButton
    {
        internal Rectangle Bounds;
        public string Name { get; set; }
        public string Caption { get; set; }
        public NavButtonAlignment Alignment { get; set; }
        public event EventHandler<NavElementEventArgs> ElementClick;
        internal void RaiseElementClick() => ElementClick?.Invoke(this, new NavElementEventArgs());
    }

    public class NavButtonCollection : Collection<NavButton> { }

    public class TileNavDropDownOptions
    {
        public Color BackColor { get; set; }
    }

    public class TileBarDropDownOptions
    {
        public Color BeakColor { get; set; }
    }

    public class TileNavCategoryTile
    {
        public TileBarDropDownOptions DropDownOptions { get; } = new TileBarDropDownOptions();
        public TileBarItemSize ItemSize { get; set; }
    }

    public class TileNavCategory
    {
        public string Name { get; set; }
        public object OwnerCollection { get; set; }
        public TileNavDropDownOptions OptionsDropDown { get; } = new TileNavDropDownOptions();
        public TileNavCategoryTile Tile { get; } = new TileNavCategoryTile();
    }

    /// <summary>A dark bar of text buttons, left-aligned ones from the left and right-aligned ones from the right.</summary>
    public class TileNavPane : Control
    {
        System.Windows.Forms.Padding buttonPadding = new System.Windows.Forms.Padding(12);

        public TileNavPane()
        {
            SetStyle(ControlStyles.OptimizedDoubleBuffer | ControlStyles.AllPaintingInWmPaint | ControlStyles.UserPaint | ControlStyles.ResizeRedraw, true);
            BackColor = Color.FromArgb(45, 45, 48);
            ForeColor = Color.White;
        }

        public System.Windows.Forms.Padding ButtonPadding { get => buttonPadding; set { buttonPadding = value; Invalidate(); } }
        public NavButtonCollection Buttons { get; } = new NavButtonCollection();
        /// <summary>
        /// The category and drop-down options are only stored here, and clicking the pane never
        /// opens a drop-down. In DevExpress, a tile navigation pane's categories open a tile bar
        /// drop-down.
        /// </summary>
        public TileNavCategory DefaultCategory { get; } = new TileNavCategory();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public TileNavDropDownOptions OptionsPrimaryDropDown { get; } = new TileNavDropDownOptions();
        public TileNavDropDownOptions OptionsSecondaryDropDown { get; } = new TileNavDropDownOptions();

        void Arrange(Graphics g)
        {
            int left = 0, right = ClientSize.Width;
            foreach (NavButton b in Buttons)
            {
                int w = TextRenderer.MeasureText(g, b.Caption ?? "", Font).Width + buttonPadding.Horizontal;
                if (b.Alignment == NavButtonAlignment.Right) { right -= w; b.Bounds = new Rectangle(right, 0, w, ClientSize.Height); }
                else { b.Bounds = new Rectangle(left, 0, w, ClientSize.Height); left += w; }
            }
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            Arrange(e.Graphics);
            foreach (NavButton b in Buttons)
                TextRenderer.DrawText(e.Graphics, b.Caption, Font, b.Bounds, ForeColor, TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter | TextFormatFlags.NoPrefix);
        }

        protected override void OnMouseClick(MouseEventArgs e)
        {
            base.OnMouseClick(e);
            using (var g = CreateGraphics()) Arrange(g);
            Buttons.FirstOrDefault(b => b.Bounds.Contains(e.Location))?.RaiseElementClick();
        }
    }
}

namespace DevExpress.XtraTab
{
    public class XtraTabPage : Panel { }

    public class XtraTabPageCollection : Collection<XtraTabPage>
    {
        readonly XtraTabControl owner;
        internal XtraTabPageCollection(XtraTabControl owner) { this.owner = owner; }
        public void AddRange(XtraTabPage[] pages) { foreach (var p in pages) Add(p); }
        protected override void InsertItem(int index, XtraTabPage item) { base.InsertItem(index, item); owner.PageAdded(item); }
        protected override void RemoveItem(int index) { var page = this[index]; base.RemoveItem(index); owner.PageRemoved(page); }
    }

    /// <summary>
    /// Pages with a row of tab headers above them; a click on a header shows its page. ShowTabHeader
    /// False hides the headers, so the pages are switched only through SelectedTabPage.
    /// </summary>
    public class XtraTabControl : Control, ISupportInitialize
    {
        XtraTabPage selected, pending;
        DefaultBoolean showTabHeader = DefaultBoolean.Default;

        public XtraTabControl()
        {
            SetStyle(ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw, true);
            TabPages = new XtraTabPageCollection(this);
        }

        public XtraTabPageCollection TabPages { get; }
        public DefaultBoolean ShowTabHeader { get => showTabHeader; set { showTabHeader = value; PerformLayout(); Invalidate(); } }

        /// <summary>A page that is not yet in TabPages is shown as soon as it is added.</summary>
        public XtraTabPage SelectedTabPage
        {
            get => selected;
            set { if (value != null && !TabPages.Contains(value)) pending = value; else Show(value); }
        }

        public void BeginInit() { }
        public void EndInit() => PerformLayout();

        int HeaderHeight => showTabHeader == DefaultBoolean.False ? 0 : Font.Height + 10;

        void Show(XtraTabPage page)
        {
            selected = page;
            foreach (var p in TabPages) p.Visible = p == page;
            PerformLayout();
            Invalidate();
        }

        internal void PageAdded(XtraTabPage page)
        {
            page.Visible = false;
            Controls.Add(page);
            if (page == pending) pending = null;
            else if (selected != null) return;
            Show(page);
        }

        internal void PageRemoved(XtraTabPage page)
        {
            Controls.Remove(page);
            if (page == selected) Show(TabPages.FirstOrDefault());
        }

        protected override void OnLayout(LayoutEventArgs e)
        {
            base.OnLayout(e);
            var area = new Rectangle(0, HeaderHeight, ClientSize.Width, Math.Max(ClientSize.Height - HeaderHeight, 0));
            foreach (var p in TabPages) p.Bounds = area;
        }

        IEnumerable<(XtraTabPage page, Rectangle header)> Headers(Graphics g)
        {
            int x = 0;
            foreach (var p in TabPages)
            {
                int w = TextRenderer.MeasureText(g, p.Text ?? "", Font).Width + 16;
                yield return (p, new Rectangle(x, 0, w, HeaderHeight));
                x += w;
            }
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (HeaderHeight == 0) return;
            foreach (var (page, header) in Headers(e.Graphics))
            {
                e.Graphics.FillRectangle(page == selected ? SystemBrushes.Window : SystemBrushes.Control, header);
                e.Graphics.DrawRectangle(SystemPens.ControlDark, header.X, header.Y, header.Width - 1, header.Height - 1);
                TextRenderer.DrawText(e.Graphics, page.Text, Font, header, ForeColor, TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter | TextFormatFlags.NoPrefix);
            }
        }

        protected override void OnMouseClick(MouseEventArgs e)
        {
            base.OnMouseClick(e);
            using (var g = CreateGraphics())
            {
                var hit = Headers(g).FirstOrDefault(h => h.header.Contains(e.Location)).page;
                if (hit != null) Show(hit);
            }
        }
    }
}
