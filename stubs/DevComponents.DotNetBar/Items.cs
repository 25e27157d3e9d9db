// Stand-in for DevComponents DotNetBar (a commercial control library no registry serves): the bar items and the
// bars that show them. Each item is shown as a plain Windows Forms control that follows its Text, Image and Visible.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace DevComponents.DotNetBar
{
    public class BaseItem : Component
    {
        string text;
        Image image;
        bool visible = true;
        Control view;
        public BaseItem() { SubItems = new SubItemsCollection(this); }
        public string Name { get; set; }
        public SubItemsCollection SubItems { get; }
        public eItemAlignment ItemAlignment { get; set; }
        public int ImagePaddingHorizontal { get; set; }
        public int ImagePaddingVertical { get; set; }
        public bool CanCustomize { get; set; }
        public Font Font { get; set; }
        public Color ForeColor { get; set; }
        public event EventHandler Click;
        public string Text { get => text; set { text = value; Update(); } }
        public Image Image { get => image; set { image = value; Update(); } }
        public bool Visible { get => visible; set { visible = value; Update(); } }

        internal void RaiseClick() => Click?.Invoke(this, EventArgs.Empty);

        // The control that shows this item; null for an item that shows nothing itself.
        internal virtual Control View
        {
            get
            {
                if (view == null)
                {
                    view = CreateView();
                    if (view != null) { view.Click += (s, e) => RaiseClick(); Update(); }
                }
                return view;
            }
        }

        protected virtual Control CreateView() =>
            new Label { AutoSize = true, Margin = new Padding(3, 6, 3, 3), ImageAlign = ContentAlignment.MiddleLeft };

        void Update()
        {
            if (view == null || view is ContainerItemHost) return;
            view.Text = Markup.Strip(text);
            view.Visible = visible;
            if (Font != null) view.Font = Font;
            if (view is Label l) { l.Image = image; if (image != null) l.Padding = new Padding(image.Width + 2, 0, 0, 0); }
            if (view is ButtonBase b) b.Image = image;
        }
    }

    public class SubItemsCollection : List<BaseItem>
    {
        internal SubItemsCollection(BaseItem owner) { }
    }

    public class LabelItem : BaseItem { }

    public class ButtonItem : BaseItem
    {
        public eButtonStyle ButtonStyle { get; set; }
        public eImagePosition ImagePosition { get; set; }
        public RoundRectangleShapeDescriptor Shape { get; set; }
        public eHotTrackingStyle HotTrackingStyle { get; set; }
        public bool AutoExpandOnClick { get; set; }
        public bool ShowSubItems { get; set; } = true;
        /// <summary>
        /// Checked is only stored and the button never looks pressed, while DotNetBar draws a
        /// checked ButtonItem in its checked state.
        /// </summary>
        public bool Checked { get; set; }
        public List<eShortcut> Shortcuts { get; } = new List<eShortcut>();

        protected override Control CreateView()
        {
            var top = ImagePosition == eImagePosition.Top;
            return new Button
            {
                AutoSize = true, FlatStyle = FlatStyle.Flat, MinimumSize = new Size(top ? 120 : 0, 0),
                TextImageRelation = top ? TextImageRelation.ImageAboveText : TextImageRelation.ImageBeforeText
            };
        }
    }

    public class Office2007StartButton : ButtonItem { }

    public class RibbonTabItem : ButtonItem { }

    public class RibbonTabItemGroup : Component
    {
        public string Name { get; set; }
        public string GroupTitle { get; set; }
        public ElementStyle Style { get; } = new ElementStyle();
    }

    // A group of items under a bold title.
    public class SideBarPanelItem : BaseItem
    {
        public bool FontBold { get; set; }
        protected override Control CreateView()
        {
            var v = base.CreateView();
            v.Font = new Font(SystemFonts.DefaultFont, FontStyle.Bold);
            return v;
        }
    }

    public class ControlContainerItem : BaseItem
    {
        Control control;
        public bool AllowItemResize { get; set; }
        public eMenuVisibility MenuVisibility { get; set; }
        public Control Control { get => control; set => control = value; }
        internal override Control View => control;
    }

    // Lays out items in a row or a column, each followed by its sub-items.
    public class ItemHost : FlowLayoutPanel
    {
        readonly List<BaseItem> roots = new List<BaseItem>();
        internal ItemHost(FlowDirection direction) { FlowDirection = direction; WrapContents = false; AutoScroll = true; }

        internal IEnumerable<BaseItem> AllItems()
        {
            var stack = new Stack<BaseItem>(roots);
            while (stack.Count > 0)
            {
                var item = stack.Pop();
                yield return item;
                foreach (var sub in item.SubItems) stack.Push(sub);
            }
        }

        internal void AddItems(IEnumerable<BaseItem> items)
        {
            roots.AddRange(items);
            if (IsHandleCreated) Rebuild();
        }

        // The designer fills an item's SubItems after adding the item, so the views are laid out once the bar is shown.
        protected override void OnHandleCreated(EventArgs e)
        {
            base.OnHandleCreated(e);
            Rebuild();
        }

        void Rebuild()
        {
            SuspendLayout();
            foreach (var item in AllItems())
                if (item.View != null && item.View.Parent == this) Controls.Remove(item.View);
            foreach (var item in roots) Show(item);
            ResumeLayout();
        }

        void Show(BaseItem item)
        {
            var v = item.View;
            if (v != null)
            {
                Controls.Add(v);
                // A Far item only gets a 40 px left margin here, whereas DotNetBar pushes it to
                // the far end of the bar.
                if (item.ItemAlignment == eItemAlignment.Far) v.Margin = new Padding(40, v.Margin.Top, 3, 3);
            }
            // Sub-items are laid out flat after their parent, while DotNetBar shows a button's
            // sub-items in a popup opened from the button. A start button's sub-items are not
            // shown at all.
            if (!(item is ButtonItem b) || b.ShowSubItems && !(item is Office2007StartButton))
                foreach (var sub in item.SubItems) Show(sub);
        }
    }

    // An ItemHost's item list, filled through AddRange as the designer does.
    public class ItemCollection : List<BaseItem>
    {
        readonly ItemHost host;
        internal ItemCollection(ItemHost host) { this.host = host; }
        public new void AddRange(IEnumerable<BaseItem> items) { var list = new List<BaseItem>(items); base.AddRange(list); host.AddItems(list); }
        public new void Add(BaseItem item) => AddRange(new[] { item });
    }

    public class ContainerItemHost : ItemHost
    {
        internal ContainerItemHost(FlowDirection direction) : base(direction) { }
    }

    public class Bar : ItemHost, ISupportInitialize
    {
        public Bar() : base(FlowDirection.LeftToRight) { Items = new ItemCollection(this); }
        public ItemCollection Items { get; }
        public bool Stretch { get; set; }
        public eDotNetBarStyle Style { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class SideBar : ItemHost
    {
        public SideBar() : base(FlowDirection.TopDown) { Panels = new ItemCollection(this); }
        public ItemCollection Panels { get; }
        /// <summary>
        /// ExpandedPanel is only stored, and every panel is laid out open, whereas DotNetBar's
        /// SideBar shows one expanded panel at a time.
        /// </summary>
        public BaseItem ExpandedPanel { get; set; }
        public eDotNetBarStyle Style { get; set; }
        public new eBorderType BorderStyle { get; set; }
    }

    /// <summary>
    /// Every ribbon tab and its items share one row here, while DotNetBar's ribbon shows the items
    /// of the selected tab only.
    /// </summary>
    public class RibbonControl : ItemHost
    {
        public RibbonControl() : base(FlowDirection.LeftToRight)
        {
            QuickToolbarItems = new ItemCollection(this);
            Items = new ItemCollection(this);
        }
        public ItemCollection QuickToolbarItems { get; }
        public ItemCollection Items { get; }
        public List<RibbonTabItemGroup> TabGroups { get; } = new List<RibbonTabItemGroup>();
        public bool CaptionVisible { get; set; }
        public Font KeyTipsFont { get; set; }
        public int TabGroupHeight { get; set; }
        public eDotNetBarStyle Style { get; set; }
    }
}

namespace DevComponents.Editors
{
    // A combo box entry that shows and returns its Text.
    public class ComboItem
    {
        public string Text { get; set; }
        public override string ToString() => Text;
    }

    public enum eDateTimePickerFormat { Long, Short, Time, Custom }
}

namespace DevComponents.Editors.DateTimeAdv
{
    public class DateTimeInput : DateTimePicker, System.ComponentModel.ISupportInitialize
    {
        public void BeginInit() { }
        public void EndInit() { }
        public DevComponents.DotNetBar.ElementStyle BackgroundStyle { get; } = new DevComponents.DotNetBar.ElementStyle();
        /// <summary>
        /// Visible is ignored, so the picker keeps its drop-down button in this stub.
        /// </summary>
        public DropDownButton ButtonDropDown { get; } = new DropDownButton();
        /// <summary>
        /// These settings change nothing in the drop-down calendar, while DotNetBar's picker marks
        /// the listed dates and shows the clear and today buttons.
        /// </summary>
        public CalendarSettings MonthCalendar { get; } = new CalendarSettings();
        public new eDateTimePickerFormat Format
        {
            get => (eDateTimePickerFormat)Enum.Parse(typeof(eDateTimePickerFormat), base.Format.ToString());
            set => base.Format = (DateTimePickerFormat)Enum.Parse(typeof(DateTimePickerFormat), value.ToString());
        }
        DateTime? early;
        // Also holds a date before the picker's MinDate (the designers set the year 1000).
        public new DateTime Value
        {
            get => early ?? base.Value;
            set { early = value < MinDate ? value : (DateTime?)null; if (early == null) base.Value = value; }
        }
        protected override void OnValueChanged(EventArgs e) { early = null; base.OnValueChanged(e); }
        // A Date, or a string that parses as one; anything else leaves the value as it is.
        public object ValueObject
        {
            get => Value;
            set
            {
                if (value is DateTime d) Value = d;
                else if (value != null && DateTime.TryParse(value.ToString(), out d)) Value = d;
            }
        }

        public class DropDownButton { public bool Visible { get; set; } }
        public class CalendarSettings
        {
            public DateTime[] AnnuallyMarkedDates { get; set; }
            public DateTime[] MarkedDates { get; set; }
            public DateTime[] MonthlyMarkedDates { get; set; }
            public DateTime DisplayMonth { get; set; }
            public bool ClearButtonVisible { get; set; }
            public bool TodayButtonVisible { get; set; }
            public DevComponents.DotNetBar.ElementStyle CommandsBackgroundStyle { get; } = new DevComponents.DotNetBar.ElementStyle();
            public DevComponents.DotNetBar.ElementStyle NavigationBackgroundStyle { get; } = new DevComponents.DotNetBar.ElementStyle();
        }
    }
}
