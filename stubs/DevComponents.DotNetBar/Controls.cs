// Stand-in for DevComponents DotNetBar (a commercial control library no registry serves): each control is the
// nearest Windows Forms control, with the few members the program uses.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Text.RegularExpressions;
using System.Windows.Forms;

namespace DevComponents.DotNetBar
{
    static class Markup
    {
        static readonly Regex Tag = new Regex("<[^>]*>");
        static readonly Regex FontColor = new Regex("<font[^>]*color=\"?(#[0-9A-Fa-f]{6}|\\w+)", RegexOptions.IgnoreCase);
        /// <summary>
        /// Every tag is removed, so bold or italic markup that DotNetBar renders in these controls
        /// is lost here and only the bare text shows.
        /// </summary>
        public static string Strip(string text) => text == null ? null : Tag.Replace(text, "");
        public static Color? Color(string text)
        {
            var m = text == null ? null : FontColor.Match(text);
            // Only the first font colour found is used, and it colours the whole text, whereas
            // DotNetBar colours just the text inside that tag.
            return m != null && m.Success ? ColorTranslator.FromHtml(m.Groups[1].Value) : (Color?)null;
        }
    }

    public class Office2007RibbonForm : Form
    {
        // A key combination listed in a ButtonX's or an item's Shortcuts raises its Click.
        protected override bool ProcessCmdKey(ref Message msg, Keys keyData)
        {
            if (FindShortcut(this, (eShortcut)keyData)) return true;
            return base.ProcessCmdKey(ref msg, keyData);
        }

        static bool FindShortcut(Control parent, eShortcut key)
        {
            foreach (Control c in parent.Controls)
            {
                if (c is ButtonX b && b.Shortcuts.Contains(key) && b.Enabled) { b.PerformClick(); return true; }
                if (c is ItemHost h)
                    foreach (var item in h.AllItems())
                        if (item is ButtonItem bi && bi.Shortcuts.Contains(key)) { bi.RaiseClick(); return true; }
                if (FindShortcut(c, key)) return true;
            }
            return false;
        }
    }

    public class LabelX : Label
    {
        Color? plainColor;
        public LabelX() { AutoSize = false; }
        // The label shows its text without markup tags, in the colour a <font color=…> tag names.
        public override string Text
        {
            get => base.Text;
            set
            {
                if (plainColor == null) plainColor = ForeColor;
                ForeColor = Markup.Color(value) ?? plainColor.Value;
                base.Text = Markup.Strip(value);
            }
        }
        public Color SingleLineColor { get; set; }
        public StringAlignment TextLineAlignment { get; set; }
        public ElementStyle BackgroundStyle { get; } = new ElementStyle();
    }

    public class ButtonX : Button, IButtonControl
    {
        // As the form's AcceptButton or CancelButton it is clicked by Enter or Esc even while hidden.
        void IButtonControl.PerformClick() => OnClick(EventArgs.Empty);
        public eButtonColor ColorTable { get; set; }
        public RoundRectangleShapeDescriptor Shape { get; set; }
        public Image HoverImage { get; set; }
        public new eImagePosition ImagePosition { get; set; }
        public List<eShortcut> Shortcuts { get; } = new List<eShortcut>();
    }

    public class PanelEx : Panel
    {
        public ItemStyle Style { get; } = new ItemStyle();
        public eDotNetBarStyle ColorSchemeStyle { get; set; }
    }

    public class BalloonTip : Component
    {
        readonly Dictionary<Control, string> texts = new Dictionary<Control, string>();
        readonly ToolTip tip = new ToolTip { IsBalloon = true };
        public eBallonStyle Style { get; set; }
        public Icon CaptionIcon { get; set; }
        public void SetBalloonText(Control control, string text) => texts[control] = text;
        public void ShowBalloon(Control control)
        {
            if (texts.TryGetValue(control, out var text)) tip.Show(text, control, 0, control.Height, 5000);
        }
    }

    public class Command : Component
    {
        public Command() { }
        public Command(IContainer container) { container.Add(this); }
        public string Text { get; set; }
        public bool Checked { get; set; }
    }

    public class TabControlPanel : Panel
    {
        public ItemStyle Style { get; } = new ItemStyle();
        public eDotNetBarStyle ColorSchemeStyle { get; set; }
        public TabItem TabItem { get; set; }
    }

    public class TabItem : Component
    {
        public TabItem() { }
        public TabItem(IContainer container) { container.Add(this); }
        internal TabControl Owner;
        string text;
        public string Name { get; set; }
        public string Text { get => text; set { text = value; Owner?.Refresh(); } }
        public Control AttachedControl { get; set; }
        public eTabItemColor PredefinedColor { get; set; }
        public Color BackColor { get; set; }
        public Color BackColor2 { get; set; }
    }

    // Shows a button for each tab and the TabControlPanel attached to the selected one.
    public class TabControl : Panel, ISupportInitialize
    {
        public void BeginInit() { }
        public void EndInit() { }
        readonly FlowLayoutPanel strip = new FlowLayoutPanel { Dock = DockStyle.Top, Height = 26, WrapContents = false };
        readonly TabCollection tabs;
        int selected;
        public TabControl() { tabs = new TabCollection(this); Controls.Add(strip); }
        public TabCollection Tabs => tabs;
        public bool CanReorderTabs { get; set; }
        /// <summary>
        /// ColorScheme is only held and CanReorderTabs is ignored. The tabs here are flat buttons
        /// that cannot be dragged, while DotNetBar paints its tabs in these colours and lets the
        /// user reorder them by dragging.
        /// </summary>
        public TabColorScheme ColorScheme { get; } = new TabColorScheme();
        public Font SelectedTabFont { get; set; }
        public eTabStripStyle Style { get; set; }
        public eTabStripAlignment TabAlignment { get; set; }
        public eTabLayoutType TabLayoutType { get; set; }
        public event EventHandler SelectedTabChanged;
        public TabItem SelectedTab { get => selected < tabs.Count ? tabs[selected] : null; set => SelectedTabIndex = tabs.IndexOf(value); }
        public int SelectedTabIndex
        {
            get => selected;
            set { selected = value; Refresh(); SelectedTabChanged?.Invoke(this, EventArgs.Empty); }
        }

        protected override void OnControlAdded(ControlEventArgs e)
        {
            base.OnControlAdded(e);
            if (e.Control != strip) strip.SendToBack();
            Refresh();
        }

        public override void Refresh()
        {
            strip.Controls.Clear();
            for (int i = 0; i < tabs.Count; i++)
            {
                int index = i;
                var tab = tabs[i];
                var b = new Button { Text = tab.Text, AutoSize = true, FlatStyle = FlatStyle.Flat };
                if (i == selected && SelectedTabFont != null) b.Font = SelectedTabFont;
                b.Click += (s, e) => SelectedTabIndex = index;
                strip.Controls.Add(b);
                if (tab.AttachedControl != null) tab.AttachedControl.Visible = i == selected;
            }
            base.Refresh();
        }

        public class TabCollection : List<TabItem>
        {
            readonly TabControl owner;
            internal TabCollection(TabControl owner) { this.owner = owner; }
            public new void Add(TabItem item) { item.Owner = owner; base.Add(item); owner.Refresh(); }
        }
    }

    // The MDI document tab strip: one tab per MDI child of MdiForm, which activates it. The tabs are
    // button-like radio buttons, not Buttons, so that they are not taken for the side-bar buttons.
    public class TabStrip : FlowLayoutPanel
    {
        Form mdiForm;
        readonly Timer timer = new Timer { Interval = 500 };
        public TabStrip() { timer.Tick += (s, e) => Sync(); }
        public bool AutoSelectAttachedControl { get; set; }
        public bool CanReorderTabs { get; set; }
        public bool CloseButtonOnTabsVisible { get; set; }
        public bool CloseButtonVisible { get; set; }
        public bool MdiNoFormActivateFlicker { get; set; }
        public bool MdiTabbedDocuments { get; set; }
        public object SelectedTab { get; set; }
        public eTabStripStyle Style { get; set; }
        public eTabLayoutType TabLayoutType { get; set; }
        public Form MdiForm { get => mdiForm; set { mdiForm = value; timer.Enabled = value != null; } }

        void Sync()
        {
            var children = mdiForm.MdiChildren;
            if (children.Length == Controls.Count && Array.TrueForAll(children, f => Controls.ContainsKey(f.GetHashCode().ToString()))) return;
            Controls.Clear();
            foreach (var child in children)
            {
                var form = child;
                var b = new RadioButton { Appearance = Appearance.Button, Text = form.Text, Name = form.GetHashCode().ToString(), AutoSize = true, FlatStyle = FlatStyle.Flat };
                b.Click += (s, e) => form.Activate();
                Controls.Add(b);
            }
        }
    }
}

namespace DevComponents.DotNetBar.Controls
{
    public class TextBoxX : TextBox
    {
        public ElementStyle Border { get; } = new ElementStyle();
        /// <summary>
        /// WatermarkText is stored but never drawn, unlike DotNetBar's TextBoxX, which shows it as
        /// a hint while the box is empty.
        /// </summary>
        public string WatermarkText { get; set; }
    }

    public class MaskedTextBoxAdv : MaskedTextBox
    {
        public ElementStyle BackgroundStyle { get; } = new ElementStyle();
        /// <summary>
        /// No clear button is ever shown here, whatever Visible is set to, unlike DotNetBar, which
        /// shows a button that empties the box.
        /// </summary>
        public ButtonClearSettings ButtonClear { get; } = new ButtonClearSettings();
        public class ButtonClearSettings { public bool Visible { get; set; } }
    }

    public class CheckBoxX : CheckBox
    {
        public eCheckBoxStyle CheckBoxStyle { get; set; }
        public bool EnableMarkup { get; set; }
        // The box shows its text without markup tags.
        public override string Text { get => base.Text; set => base.Text = Markup.Strip(value); }
        // "Y" when checked, "N" when not; setting "Y" checks the box.
        public object CheckValue { get => Checked ? "Y" : "N"; set => Checked = "Y".Equals(value); }

        protected override void OnClick(EventArgs e)
        {
            // A checked radio button stays checked when clicked again.
            if (CheckBoxStyle == eCheckBoxStyle.RadioButton && Checked)
            {
                AutoCheck = false;
                base.OnClick(e);
                AutoCheck = true;
            }
            else base.OnClick(e);
        }

        protected override void OnCheckedChanged(EventArgs e)
        {
            if (CheckBoxStyle == eCheckBoxStyle.RadioButton && Checked && Parent != null)
                foreach (Control c in Parent.Controls)
                    if (c != this && c is CheckBoxX x && x.CheckBoxStyle == eCheckBoxStyle.RadioButton) x.Checked = false;
            base.OnCheckedChanged(e);
        }
    }

    public class ComboBoxEx : ComboBox
    {
        // Owner-drawn, as the designers set it, each item is drawn as its text.
        protected override void OnDrawItem(DrawItemEventArgs e)
        {
            e.DrawBackground();
            if (e.Index >= 0) TextRenderer.DrawText(e.Graphics, GetItemText(Items[e.Index]), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.VerticalCenter);
            e.DrawFocusRectangle();
            base.OnDrawItem(e);
        }
    }

    /// <summary>
    /// Adds nothing, so it looks and behaves as a plain DataGridView, without the Office-style
    /// painting of DotNetBar's grid.
    /// </summary>
    public class DataGridViewX : DataGridView { }

    public class ListViewEx : ListView
    {
        public ElementStyle Border { get; } = new ElementStyle();
    }

    // Draws its Text as a caption across the top; the children move down below it once, when it is first shown.
    public class GroupPanel : Panel
    {
        bool captioned;
        int CaptionHeight => string.IsNullOrEmpty(Text) ? 0 : Font.Height + 4;
        protected override void OnHandleCreated(EventArgs e)
        {
            if (!captioned) foreach (Control c in Controls) c.Top += CaptionHeight;
            captioned = true;
            base.OnHandleCreated(e);
        }
        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            TextRenderer.DrawText(e.Graphics, Text, Font, new Rectangle(4, 0, Width - 8, CaptionHeight), ForeColor, TextFormatFlags.VerticalCenter);
        }
        public ElementStyle Style { get; } = new ElementStyle();
        public Color CanvasColor { get; set; }
        public eDotNetBarStyle ColorSchemeStyle { get; set; }
    }

    /// <summary>
    /// A plain PictureBox, so no mirrored reflection is drawn under the image as DotNetBar draws
    /// one.
    /// </summary>
    public class ReflectionImage : PictureBox { }
}
