// Stand-in for the DevExpress WinForms suite (commercial, not served here): the XtraEditors editors
// (labels, buttons, text boxes, toggle switches, track bars) over the plain WinForms controls.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraLayout;

namespace DevExpress.XtraEditors
{
    public enum LabelAutoSizeMode { Default, None }
    public enum ImageAlignToText { None, RightCenter, TopCenter }
    public enum FindMode { Default, Always }

    /// <summary>Helpers shared by the editors: DevExpress HTML-style tags and tool tips.</summary>
    internal static class EditorText
    {
        static readonly Regex Tags = new Regex(@"</?(b|i|u|s|br|color|backcolor|size|href|image)(=[^>]*)?\s*/?>", RegexOptions.IgnoreCase);
        static ToolTip tips;

        /// <summary>The text without its formatting tags, e.g. "&lt;b&gt;Warning&lt;/b&gt;" gives "Warning".</summary>
        internal static string StripTags(string text) => text == null ? null : Tags.Replace(text, "");

        internal static void SetToolTip(Control control, string text)
        {
            if (tips == null) tips = new ToolTip();
            tips.SetToolTip(control, text);
        }

        internal static TextFormatFlags Flags(TextOptions options)
        {
            var flags = TextFormatFlags.NoPrefix;
            if (options.HAlignment == HorzAlignment.Center) flags |= TextFormatFlags.HorizontalCenter;
            else if (options.HAlignment == HorzAlignment.Far) flags |= TextFormatFlags.Right;
            if (options.VAlignment == VertAlignment.Center) flags |= TextFormatFlags.VerticalCenter;
            else if (options.VAlignment == VertAlignment.Bottom) flags |= TextFormatFlags.Bottom;
            if (options.WordWrap == WordWrap.Wrap) flags |= TextFormatFlags.WordBreak;
            return flags;
        }
    }

    /// <summary>Base of the editors: a plain control that hosts the WinForms control doing the work.</summary>
    public class BaseControl : Control
    {
        public LayoutControl StyleController { get; set; }
    }

    /// <summary>An editor with a value; TextEdit, MemoEdit, ToggleSwitch and TrackBarControl derive from it.</summary>
    public abstract class BaseEdit : BaseControl
    {
        public abstract object EditValue { get; set; }
        public event EventHandler EditValueChanged;
        public event EventHandler<ChangingEventArgs> EditValueChanging;

        protected void OnEditValueChanged() => EditValueChanged?.Invoke(this, EventArgs.Empty);

        /// <summary>Raises EditValueChanging; False when a handler cancelled the change.</summary>
        protected bool OnEditValueChanging(object newValue)
        {
            var e = new ChangingEventArgs(newValue);
            EditValueChanging?.Invoke(this, e);
            return !e.Cancel;
        }

        /// <summary>The editor takes the font of its properties' appearance.</summary>
        protected void UseFontOf(RepositoryItem properties) =>
            properties.Appearance.Changed += (s, e) => { if (properties.Appearance.Font != null) Font = properties.Appearance.Font; };
    }

    public class LabelControl : Label
    {
        LabelAutoSizeMode autoSizeMode;
        ImageAlignToText imageAlignToText;
        int indent = 6;
        string toolTip;

        public LabelControl()
        {
            SetStyle(ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw, true);
            Appearance.Changed += (s, e) =>
            {
                if (Appearance.Font != null) Font = Appearance.Font;
                if (!Appearance.ForeColor.IsEmpty) ForeColor = Appearance.ForeColor;
                if (!Appearance.BackColor.IsEmpty) BackColor = Appearance.BackColor;
                FitToText();
                Invalidate();
            };
        }

        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public LabelAutoSizeMode AutoSizeMode { get => autoSizeMode; set { autoSizeMode = value; FitToText(); } }
        public ImageAlignToText ImageAlignToText { get => imageAlignToText; set { imageAlignToText = value; FitToText(); Invalidate(); } }
        public int IndentBetweenImageAndText { get => indent; set { indent = value; FitToText(); Invalidate(); } }
        public LayoutControl StyleController { get; set; }
        public string ToolTip { get => toolTip; set { toolTip = value; EditorText.SetToolTip(this, value); } }
        /// <summary>
        /// ToolTipTitle and ToolTipIconType are only stored in this stub, and the tool tip shows
        /// the ToolTip text alone, unlike DevExpress, which shows the title and icon with it.
        /// </summary>
        public string ToolTipTitle { get; set; }
        public ToolTipIconType ToolTipIconType { get; set; }
        public void StartAnimation() { }
        public void StopAnimation() { }

        protected override void OnTextChanged(EventArgs e) { base.OnTextChanged(e); FitToText(); Invalidate(); }
        protected override void OnFontChanged(EventArgs e) { base.OnFontChanged(e); FitToText(); }
        protected override void OnPaddingChanged(EventArgs e) { base.OnPaddingChanged(e); FitToText(); }

        /// <summary>With the default auto-size mode the label takes the size of its text and image.</summary>
        void FitToText()
        {
            if (autoSizeMode == LabelAutoSizeMode.None || Dock != DockStyle.None) return;
            Size text = TextRenderer.MeasureText(EditorText.StripTags(Text) ?? "", Font);
            Image image = Appearance.Image;
            int w = text.Width, h = text.Height;
            if (image != null && imageAlignToText == ImageAlignToText.RightCenter) { w += indent + image.Width; h = Math.Max(h, image.Height); }
            else if (image != null && imageAlignToText == ImageAlignToText.TopCenter) { h += indent + image.Height; w = Math.Max(w, image.Width); }
            Size = new Size(Math.Max(w + Padding.Horizontal, MinimumSize.Width), Math.Max(h + Padding.Vertical, MinimumSize.Height));
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            Rectangle r = new Rectangle(Padding.Left, Padding.Top, ClientSize.Width - Padding.Horizontal, ClientSize.Height - Padding.Vertical);
            // This stub always takes the tags out and draws the rest as plain text, unlike
            // DevExpress, which renders them as formatting when AllowHtmlString is set and draws
            // them as literal text when it is not.
            string text = EditorText.StripTags(Text);
            TextFormatFlags flags = EditorText.Flags(Appearance.TextOptions);
            if (AutoEllipsis) flags |= TextFormatFlags.EndEllipsis;
            Image image = Appearance.Image;
            if (image != null)
            {
                Size ts = TextRenderer.MeasureText(e.Graphics, text, Font, r.Size, flags);
                if (imageAlignToText == ImageAlignToText.RightCenter)
                {
                    r.Width -= image.Width + indent;
                    e.Graphics.DrawImage(image, r.X + Math.Min(ts.Width, r.Width) + indent, r.Y + (r.Height - image.Height) / 2, image.Width, image.Height);
                    flags |= TextFormatFlags.VerticalCenter;
                }
                else if (imageAlignToText == ImageAlignToText.TopCenter)
                {
                    e.Graphics.DrawImage(image, r.X + (r.Width - image.Width) / 2, r.Y, image.Width, image.Height);
                    r.Y += image.Height + indent;
                    r.Height -= image.Height + indent;
                    flags |= TextFormatFlags.HorizontalCenter;
                }
                else
                {
                    e.Graphics.DrawImage(image, Align(Appearance.ImageAlign, r, image.Size));
                }
            }
            TextRenderer.DrawText(e.Graphics, text, Font, r, Enabled ? ForeColor : SystemColors.GrayText, flags);
        }

        internal static Rectangle Align(ContentAlignment alignment, Rectangle r, Size size)
        {
            int x = r.X, y = r.Y;
            if ((alignment & (ContentAlignment.TopCenter | ContentAlignment.MiddleCenter | ContentAlignment.BottomCenter)) != 0) x += (r.Width - size.Width) / 2;
            if ((alignment & (ContentAlignment.TopRight | ContentAlignment.MiddleRight | ContentAlignment.BottomRight)) != 0) x += r.Width - size.Width;
            if ((alignment & (ContentAlignment.MiddleLeft | ContentAlignment.MiddleCenter | ContentAlignment.MiddleRight)) != 0) y += (r.Height - size.Height) / 2;
            if ((alignment & (ContentAlignment.BottomLeft | ContentAlignment.BottomCenter | ContentAlignment.BottomRight)) != 0) y += r.Height - size.Height;
            return new Rectangle(new Point(x, y), size);
        }
    }

    public class SimpleButtonImageOptions
    {
        readonly SimpleButton owner;
        internal SimpleButtonImageOptions(SimpleButton owner) { this.owner = owner; }

        public Image Image { get => owner.Image; set => owner.Image = value; }

        public ImageAlignToText ImageToTextAlignment
        {
            get => owner.TextImageRelation == TextImageRelation.TextBeforeImage ? ImageAlignToText.RightCenter
                 : owner.TextImageRelation == TextImageRelation.ImageAboveText ? ImageAlignToText.TopCenter : ImageAlignToText.None;
            set => owner.TextImageRelation = value == ImageAlignToText.RightCenter ? TextImageRelation.TextBeforeImage
                 : value == ImageAlignToText.TopCenter ? TextImageRelation.ImageAboveText : TextImageRelation.Overlay;
        }
    }

    public class SimpleButton : Button
    {
        string toolTip;
        DefaultBoolean showFocusRectangle = DefaultBoolean.Default;

        public SimpleButton()
        {
            ImageOptions = new SimpleButtonImageOptions(this);
            Appearance.Changed += (s, e) =>
            {
                if (Appearance.Font != null) Font = Appearance.Font;
                if (!Appearance.ForeColor.IsEmpty) ForeColor = Appearance.ForeColor;
                if (!Appearance.BackColor.IsEmpty) BackColor = Appearance.BackColor;
            };
        }

        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public SimpleButtonImageOptions ImageOptions { get; }
        public DefaultBoolean ShowFocusRectangle { get => showFocusRectangle; set { showFocusRectangle = value; Invalidate(); } }
        /// <summary>
        /// Only stored in this stub, so the button's width does not follow its content inside a
        /// layout control, unlike DevExpress, where this setting makes it do so.
        /// </summary>
        public bool AutoWidthInLayoutControl { get; set; }
        public LayoutControl StyleController { get; set; }
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public string ToolTip { get => toolTip; set { toolTip = value; EditorText.SetToolTip(this, value); } }
        public void StartAnimation() { }
        public void StopAnimation() { }

        protected override bool ShowFocusCues => showFocusRectangle != DefaultBoolean.False && base.ShowFocusCues;

        protected override void OnPaint(PaintEventArgs e)
        {
            var align = Appearance.TextOptions.HAlignment == HorzAlignment.Near ? ContentAlignment.MiddleLeft
                : Appearance.TextOptions.HAlignment == HorzAlignment.Far ? ContentAlignment.MiddleRight : ContentAlignment.MiddleCenter;
            if (TextAlign != align) TextAlign = align;
            base.OnPaint(e);
        }
    }

    /// <summary>A one-line text box; EditValue is its text.</summary>
    public class TextEdit : BaseEdit
    {
        internal readonly TextBox Box = new TextBox();
        bool validatingFromBox;
        ErrorProvider errors;

        public TextEdit()
        {
            SetStyle(ControlStyles.Selectable, false);
            Properties = new RepositoryItemTextEdit(this);
            // Only the font of Properties.Appearance reaches the editor in this stub; its
            // ForeColor and BackColor are not applied, unlike DevExpress, which paints the editor
            // with them.
            UseFontOf(Properties);
            Box.Dock = DockStyle.Fill;
            Controls.Add(Box);
            Box.TextChanged += (s, e) => { OnTextChanged(e); OnEditValueChanged(); };
            Box.KeyDown += (s, e) => OnKeyDown(e);
            Box.Validating += (s, e) => { validatingFromBox = true; try { OnValidating(e); } finally { validatingFromBox = false; } };
        }

        public RepositoryItemTextEdit Properties { get; }
        public override string Text { get => Box.Text; set => Box.Text = value; }
        public override object EditValue { get => Box.Text; set => Box.Text = value?.ToString() ?? ""; }
        public event EventHandler<InvalidValueExceptionEventArgs> InvalidValue;

        /// <summary>
        /// Validation runs when the text box loses focus. A handler that cancels it keeps the focus
        /// here and raises InvalidValue, whose ExceptionMode says how the error is shown.
        /// </summary>
        protected override void OnValidating(CancelEventArgs e)
        {
            if (!validatingFromBox) return;
            base.OnValidating(e);
            if (!e.Cancel)
            {
                errors?.SetError(this, "");
                return;
            }
            var args = new InvalidValueExceptionEventArgs("Invalid Value");
            InvalidValue?.Invoke(this, args);
            if (args.ExceptionMode == ExceptionMode.DisplayError)
            {
                MessageBox.Show(args.ErrorText);
            }
            else if (args.ExceptionMode == ExceptionMode.NoAction)
            {
                if (errors == null) errors = new ErrorProvider { BlinkStyle = ErrorBlinkStyle.NeverBlink };
                errors.SetError(this, args.ErrorText);
            }
        }
    }

    public class MemoEdit : TextEdit
    {
        public MemoEdit()
        {
            Box.Multiline = true;
            Box.ScrollBars = ScrollBars.Vertical;
        }
    }

    /// <summary>A two-state switch: a track with a thumb, and OnText or OffText beside it. EditValue is Boolean.</summary>
    public class ToggleSwitch : BaseEdit
    {
        bool isOn;

        public ToggleSwitch()
        {
            SetStyle(ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw | ControlStyles.UserPaint | ControlStyles.AllPaintingInWmPaint, true);
            Properties = new RepositoryItemToggleSwitch(this);
            UseFontOf(Properties);
        }

        public RepositoryItemToggleSwitch Properties { get; }

        public bool IsOn
        {
            get => isOn;
            set
            {
                if (value == isOn || !OnEditValueChanging(value)) return;
                isOn = value;
                Invalidate();
                OnEditValueChanged();
            }
        }

        public override object EditValue { get => isOn; set => IsOn = value != null && Convert.ToBoolean(value); }

        protected override void OnClick(EventArgs e) { base.OnClick(e); Focus(); IsOn = !isOn; }

        protected override void OnKeyDown(KeyEventArgs e)
        {
            base.OnKeyDown(e);
            if (e.KeyCode == Keys.Space) IsOn = !isOn;
        }

        protected override void OnEnabledChanged(EventArgs e) { base.OnEnabledChanged(e); Invalidate(); }
        protected override void OnGotFocus(EventArgs e) { base.OnGotFocus(e); Invalidate(); }
        protected override void OnLostFocus(EventArgs e) { base.OnLostFocus(e); Invalidate(); }

        protected override void OnPaint(PaintEventArgs e)
        {
            int h = Math.Max(ClientSize.Height - 8, 8), w = h * 2, y = (ClientSize.Height - h) / 2;
            var track = new Rectangle(2, y, w, h);
            Color on = Enabled ? Color.FromArgb(76, 175, 80) : Color.Silver, off = Enabled ? Color.FromArgb(160, 160, 160) : Color.Gainsboro;
            using (var b = new SolidBrush(isOn ? on : off)) e.Graphics.FillRectangle(b, track);
            var thumb = new Rectangle(isOn ? track.Right - h + 2 : track.X + 2, y + 2, h - 4, h - 4);
            e.Graphics.FillRectangle(Brushes.White, thumb);
            var textRect = new Rectangle(track.Right + 8, 0, Math.Max(ClientSize.Width - track.Right - 8, 0), ClientSize.Height);
            TextRenderer.DrawText(e.Graphics, isOn ? Properties.OnText : Properties.OffText, Font, textRect,
                Enabled ? ForeColor : SystemColors.GrayText, TextFormatFlags.VerticalCenter | TextFormatFlags.NoPrefix);
            if (Focused) ControlPaint.DrawFocusRectangle(e.Graphics, track);
        }
    }

    /// <summary>A track bar with labels under it; EditValue and Value are its Integer position.</summary>
    public class TrackBarControl : BaseEdit, ISupportInitialize
    {
        readonly TrackBar bar = new TrackBar { AutoSize = false };
        int value;

        public TrackBarControl()
        {
            SetStyle(ControlStyles.Selectable, false);
            SetStyle(ControlStyles.ResizeRedraw, true);
            Properties = new RepositoryItemTrackBar(this);
            Controls.Add(bar);
            bar.Scroll += (s, e) => { value = bar.Value; OnEditValueChanged(); };
            UseFontOf(Properties);
        }

        public RepositoryItemTrackBar Properties { get; }

        public int Value
        {
            get => Math.Max(Properties.Minimum, Math.Min(Properties.Maximum, value));
            set { if (value == this.value) return; this.value = value; ApplyRange(); OnEditValueChanged(); }
        }

        public override object EditValue { get => Value; set => Value = Convert.ToInt32(value); }

        internal void ApplyRange()
        {
            bar.Minimum = Math.Min(Properties.Minimum, Properties.Maximum);
            bar.Maximum = Properties.Maximum;
            bar.TickFrequency = Math.Max(1, Properties.TickFrequency);
            bar.Value = Math.Max(bar.Minimum, Math.Min(bar.Maximum, value));
            Invalidate();
        }

        public void BeginInit() { }
        public void EndInit() => ApplyRange();

        /// <summary>The track bar takes the height left above one line of labels.</summary>
        protected override void OnLayout(LayoutEventArgs e)
        {
            base.OnLayout(e);
            int labels = Properties.ShowLabels ? Font.Height : 0;
            bar.Bounds = new Rectangle(0, 0, ClientSize.Width, Math.Max(ClientSize.Height - labels, 20));
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            int span = Properties.Maximum - Properties.Minimum;
            if (!Properties.ShowLabels || span <= 0) return;
            const int margin = 13;
            foreach (TrackBarLabel label in Properties.Labels)
            {
                int x = margin + (label.Value - Properties.Minimum) * (ClientSize.Width - 2 * margin) / span;
                var r = new Rectangle(x - 20, bar.Bottom, 40, ClientSize.Height - bar.Bottom);
                TextRenderer.DrawText(e.Graphics, label.Label, Font, r, ForeColor, TextFormatFlags.HorizontalCenter | TextFormatFlags.Top);
            }
        }
    }

    public static class XtraMessageBox
    {
        public static DialogResult Show(string text) => MessageBox.Show(text);

        public static DialogResult Show(string text, string caption, MessageBoxButtons buttons, MessageBoxIcon icon) =>
            MessageBox.Show(text, caption, buttons, icon);

        /// <summary>With allowHtmlText True the text's formatting tags are taken out before it is shown.</summary>
        public static DialogResult Show(string text, string caption, MessageBoxButtons buttons, MessageBoxIcon icon, DefaultBoolean allowHtmlText) =>
            MessageBox.Show(allowHtmlText == DefaultBoolean.True ? EditorText.StripTags(text) : text, caption, buttons, icon);
    }
}

namespace DevExpress.XtraEditors.Mask
{
    public enum MaskType { None, RegEx }

    public class MaskProperties
    {
        public string EditMask { get; set; }
        public MaskType MaskType { get; set; }
    }
}

namespace DevExpress.XtraEditors.Controls
{
    public enum ExceptionMode { DisplayError, NoAction }
    public enum ButtonPredefines { Glyph, Combo }

    public class ChangingEventArgs : CancelEventArgs
    {
        public ChangingEventArgs(object newValue) { NewValue = newValue; }
        public object NewValue { get; }
    }

    public class InvalidValueExceptionEventArgs : EventArgs
    {
        public InvalidValueExceptionEventArgs(string errorText) { ErrorText = errorText; }
        public string ErrorText { get; set; }
        public ExceptionMode ExceptionMode { get; set; }
    }

    public class EditorButton
    {
        public EditorButton(ButtonPredefines kind) { Kind = kind; }
        public ButtonPredefines Kind { get; }
    }

    public class EditorButtonCollection : Collection<EditorButton>
    {
        public void AddRange(EditorButton[] buttons) { foreach (var b in buttons) Add(b); }
    }
}

namespace DevExpress.XtraEditors.Repository
{
    /// <summary>An editor's settings (its Properties). Appearance changes reach the editor at once.</summary>
    public class RepositoryItem : ISupportInitialize
    {
        public string Name { get; set; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        /// <summary>
        /// AppearanceDisabled, AppearanceFocused and AppearanceReadOnly are only stored in this
        /// stub and never applied, unlike DevExpress, which uses them while the editor is disabled,
        /// focused or read-only.
        /// </summary>
        public AppearanceObject AppearanceDisabled { get; } = new AppearanceObject();
        public AppearanceObject AppearanceFocused { get; } = new AppearanceObject();
        public AppearanceObject AppearanceReadOnly { get; } = new AppearanceObject();
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class RepositoryItemTextEdit : RepositoryItem
    {
        readonly TextEdit owner;
        internal RepositoryItemTextEdit(TextEdit owner) { this.owner = owner; }

        public bool ReadOnly { get => owner.Box.ReadOnly; set => owner.Box.ReadOnly = value; }
        public bool UseSystemPasswordChar { get => owner.Box.UseSystemPasswordChar; set => owner.Box.UseSystemPasswordChar = value; }
        public int MaxLength { get => owner.Box.MaxLength; set => owner.Box.MaxLength = value; }
        /// <summary>
        /// The mask is only stored in this stub and the text box accepts any input, unlike
        /// DevExpress, where a RegEx mask limits what can be typed into the editor.
        /// </summary>
        public Mask.MaskProperties Mask { get; } = new Mask.MaskProperties();
    }

    public class RepositoryItemToggleSwitch : RepositoryItem
    {
        readonly ToggleSwitch owner;
        string onText = "On", offText = "Off";
        internal RepositoryItemToggleSwitch(ToggleSwitch owner) { this.owner = owner; }

        public string OnText { get => onText; set { onText = value; owner.Invalidate(); } }
        public string OffText { get => offText; set { offText = value; owner.Invalidate(); } }
    }

    public class TrackBarLabel
    {
        public string Label { get; set; }
        public int Value { get; set; }
    }

    public class TrackBarLabelCollection : Collection<TrackBarLabel>
    {
        public void AddRange(TrackBarLabel[] labels) { foreach (var l in labels) Add(l); }
    }

    public class RepositoryItemTrackBar : RepositoryItem
    {
        readonly TrackBarControl owner;
        int minimum, maximum = 10, tickFrequency = 1;
        bool showLabels;
        internal RepositoryItemTrackBar(TrackBarControl owner) { this.owner = owner; }

        public int Minimum { get => minimum; set { minimum = value; owner.ApplyRange(); } }
        public int Maximum { get => maximum; set { maximum = value; owner.ApplyRange(); } }
        public int TickFrequency { get => tickFrequency; set { tickFrequency = value; owner.ApplyRange(); } }
        public bool ShowLabels { get => showLabels; set { showLabels = value; owner.PerformLayout(); owner.Invalidate(); } }
        public TrackBarLabelCollection Labels { get; } = new TrackBarLabelCollection();
        /// <summary>
        /// LabelAppearance is only stored in this stub, and the labels under the bar are drawn with
        /// the control's own Font and ForeColor, unlike DevExpress, which draws them with this
        /// appearance.
        /// </summary>
        public AppearanceObject LabelAppearance { get; } = new AppearanceObject();
    }

    public class RepositoryItemImageEdit : RepositoryItem
    {
        public bool AutoHeight { get; set; } = true;
        public EditorButtonCollection Buttons { get; } = new EditorButtonCollection();
    }

    public class RepositoryItemPictureEdit : RepositoryItem { }
}
