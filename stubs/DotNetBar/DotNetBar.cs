// Stand-in for the DevComponents DotNetBar control library (not served by any registry).
// Each type is a plain Windows Forms control or component with only the members that the
// project's forms call; style values that change nothing visible are stored and ignored.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Text.RegularExpressions;
using System.Windows.Forms;

namespace DevComponents.DotNetBar
{
    public enum eDotNetBarStyle { Office2007, Office2010, StyleManagerControlled }
    public enum eColorSchemePart { BarBackground, BarBackground2, BarDockedBorder, PanelBackground, PanelBackground2, PanelBorder, PanelText }
    public enum eStyleBorderType { None, Solid }
    public enum eCornerType { Square, Rounded }
    public enum eStyleTextAlignment { Near, Center, Far }
    public enum eButtonColor { BlueWithBackground, MagentaWithBackground, Office2007WithBackground, Orange, OrangeWithBackground }
    public enum eButtonStyle { Default, ImageAndText }
    public enum eBarType { ToolBar, MenuBar, StatusBar, DockWindow }
    public enum eDockSide { None, Top, Document }
    public enum eItemAlignment { Near, Far }
    public enum eMenuVisibility { VisibleAlways }
    public enum eTooltipColor { Gray, Lime, Office2003, Yellow }
    public enum eCheckBoxStyle { CheckBox, RadioButton }

    /// <summary>Look of a panel, label or border; kept for the designers, not drawn.</summary>
    public class ElementStyle
    {
        public eColorSchemePart BackColorSchemePart { get; set; }
        public eColorSchemePart BackColor2SchemePart { get; set; }
        public int BackColorGradientAngle { get; set; }
        public eStyleBorderType BorderBottom { get; set; }
        public eStyleBorderType BorderLeft { get; set; }
        public eStyleBorderType BorderRight { get; set; }
        public eStyleBorderType BorderTop { get; set; }
        public int BorderBottomWidth { get; set; }
        public int BorderLeftWidth { get; set; }
        public int BorderRightWidth { get; set; }
        public int BorderTopWidth { get; set; }
        public eColorSchemePart BorderColorSchemePart { get; set; }
        public string Class { get; set; }
        public int CornerDiameter { get; set; }
        public eCornerType CornerType { get; set; }
        public eStyleTextAlignment TextAlignment { get; set; }
        public eStyleTextAlignment TextLineAlignment { get; set; }
        public eColorSchemePart TextColorSchemePart { get; set; }
    }

    /// <summary>Texts of the library carry simple markup (&lt;b&gt;, &lt;font&gt;...); shown as plain text.</summary>
    static class Markup
    {
        public static string Plain(string text) => text == null ? null : Regex.Replace(text, "<[^>]*>", "");
    }

    public class Office2007Form : Form
    {
        public int TopLeftCornerSize { get; set; }
        public int TopRightCornerSize { get; set; }
        public int BottomLeftCornerSize { get; set; }
        public int BottomRightCornerSize { get; set; }
    }

    public class LabelX : Label
    {
        public ElementStyle BackgroundStyle { get; } = new ElementStyle();
        public int PaddingTop { get => Padding.Top; set => Padding = new Padding(Padding.Left, value, Padding.Right, Padding.Bottom); }
        public StringAlignment TextAlignment { get => TextAlign == ContentAlignment.TopCenter ? StringAlignment.Center : StringAlignment.Near; set => TextAlign = value == StringAlignment.Center ? ContentAlignment.TopCenter : value == StringAlignment.Far ? ContentAlignment.TopRight : ContentAlignment.TopLeft; }
        public bool WordWrap { get; set; }

        protected override void OnPaint(PaintEventArgs e)
        {
            var flags = TextFormatFlags.WordBreak | (TextAlign == ContentAlignment.TopCenter ? TextFormatFlags.HorizontalCenter : TextAlign == ContentAlignment.TopRight ? TextFormatFlags.Right : 0);
            TextRenderer.DrawText(e.Graphics, Markup.Plain(Text), Font, new Rectangle(Padding.Left, Padding.Top, Width - Padding.Horizontal, Height - Padding.Vertical), ForeColor, flags);
        }
    }

    public class ButtonX : Button
    {
        public eButtonColor ColorTable { get; set; }
        public eDotNetBarStyle Style { get; set; }
    }

    public class ButtonItem : BaseItem
    {
        internal readonly Button View = new Button { AutoSize = true, TextImageRelation = TextImageRelation.ImageBeforeText };
        private readonly ContextMenuStrip menu = new ContextMenuStrip();

        public ButtonItem()
        {
            View.Click += (s, e) => PerformClick();
            SubItems.Added += item => { var entry = menu.Items.Add(item.Text); entry.Name = item.Name; entry.Click += (s, e) => item.PerformClick(); item.MenuEntry = entry; };
        }

        public override string Text { get => base.Text; set { base.Text = value; View.Text = value; } }
        public override string Name { get => base.Name; set { base.Name = value; View.Name = value; } }
        public Image Image { get => View.Image; set => View.Image = value; }
        public eButtonStyle ButtonStyle { get; set; }
        public bool AutoExpandOnClick { get; set; }
        public bool SplitButton { get; set; }
        public bool FontBold { get => View.Font.Bold; set => View.Font = new Font(View.Font, value ? FontStyle.Bold : FontStyle.Regular); }
        public string Tooltip { get; set; }
        internal override Control ControlView => View;

        /// <summary>A click raises Click; an item with sub-items then drops its menu down.</summary>
        public override void PerformClick()
        {
            base.PerformClick();
            if (SubItems.Count > 0 && View.IsHandleCreated) menu.Show(View, 0, View.Height);
        }
    }

    public class LabelItem : BaseItem
    {
        private readonly Label view = new Label { AutoSize = true };
        public override string Text { get => base.Text; set { base.Text = value; view.Text = Markup.Plain(value); } }
        internal override Control ControlView => view;
    }

    public class ControlContainerItem : BaseItem
    {
        private Control control;
        public bool AllowItemResize { get; set; }
        public eMenuVisibility MenuVisibility { get; set; }
        public Control Control { get => control; set { control = value; Changed?.Invoke(); } }
        internal override Control ControlView => control;
        internal event Action Changed;
    }

    /// <summary>An item of a bar, a tab strip or a drop-down; a click on its view raises Click.</summary>
    [ToolboxItem(false)]
    public class BaseItem : Component
    {
        private string text;
        public event EventHandler Click;
        public virtual string Name { get; set; }
        public virtual string Text { get => text; set { text = value; if (MenuEntry != null) MenuEntry.Text = value; } }
        public bool GlobalItem { get; set; }
        public eItemAlignment ItemAlignment { get; set; }
        public SubItemsCollection SubItems { get; } = new SubItemsCollection();
        internal ToolStripItem MenuEntry;
        internal virtual Control ControlView => null;

        public virtual void PerformClick() => Click?.Invoke(this, EventArgs.Empty);
    }

    public class SubItemsCollection : Collection<BaseItem>
    {
        internal event Action<BaseItem> Added;
        public void AddRange(BaseItem[] items) { foreach (var item in items) Add(item); }
        protected override void InsertItem(int index, BaseItem item) { base.InsertItem(index, item); Added?.Invoke(item); }
    }

    /// <summary>A tool, menu or status bar: its items stand in a row, each shown by its own control.</summary>
    public class Bar : FlowLayoutPanel, ISupportInitialize
    {
        public Bar()
        {
            WrapContents = false;
            Items.Added += item =>
            {
                if (item is ControlContainerItem container) container.Changed += () => Show(item);
                Show(item);
            };
        }

        private void Show(BaseItem item)
        {
            var view = item.ControlView;
            if (view == null) return;
            if (view.Parent != this) Controls.Add(view);
            Controls.SetChildIndex(view, Items.IndexOf(item));
        }

        public SubItemsCollection Items { get; } = new SubItemsCollection();
        public bool AntiAlias { get; set; }
        public eBarType BarType { get; set; }
        public eDockSide DockSide { get; set; }
        public int ItemSpacing { get; set; }
        public bool Stretch { get; set; }
        public eDotNetBarStyle Style { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class SuperTooltipInfo
    {
        public SuperTooltipInfo(string headerText, string footerText, string bodyText, Image bodyImage, Image footerImage, eTooltipColor color)
        {
            HeaderText = headerText; FooterText = footerText; BodyText = bodyText; Color = color;
        }

        public string HeaderText { get; }
        public string FooterText { get; }
        public string BodyText { get; }
        public eTooltipColor Color { get; }
    }

    /// <summary>Shows a header and body tip over a control or an item's view.</summary>
    public class SuperTooltip : Component
    {
        private readonly ToolTip tip = new ToolTip();
        public Font DefaultFont { get; set; }
        public int DelayTooltipHideDuration { get; set; }
        public bool IgnoreFormActiveState { get; set; }
        public string LicenseKey { get; set; }
        public bool ShowTooltipImmediately { get; set; }
        public int TooltipDuration { get; set; }

        public void SetSuperTooltip(object target, SuperTooltipInfo info)
        {
            var control = target as Control ?? (target as BaseItem)?.ControlView;
            if (control != null) tip.SetToolTip(control, Markup.Plain(info.HeaderText + Environment.NewLine + info.BodyText));
        }
    }

    /// <summary>Tabs on a strip above their panels; choosing a tab shows its panel alone.</summary>
    public class SuperTabControl : Panel, ISupportInitialize
    {
        private readonly FlowLayoutPanel strip = new FlowLayoutPanel { Dock = DockStyle.Top, AutoSize = true };
        private int selectedTabIndex;

        public SuperTabControl()
        {
            Controls.Add(strip);
            Tabs.Added += item =>
            {
                var button = new Button { Text = item.Text, Name = item.Name, AutoSize = true };
                button.Click += (s, e) => SelectedTabIndex = Tabs.IndexOf(item);
                strip.Controls.Add(button);
                SelectedTabIndex = selectedTabIndex;
            };
        }

        public SubItemsCollection Tabs { get; } = new SubItemsCollection();
        public SuperTabControlBox ControlBox { get; } = new SuperTabControlBox();
        public bool ReorderTabsEnabled { get; set; }
        public Font SelectedTabFont { get; set; }
        public Font TabFont { get; set; }
        public SuperTabItem SelectedTab => selectedTabIndex < Tabs.Count ? (SuperTabItem)Tabs[selectedTabIndex] : null;

        public int SelectedTabIndex
        {
            get => selectedTabIndex;
            set
            {
                selectedTabIndex = value;
                for (int i = 0; i < Tabs.Count; i++)
                {
                    var tab = (SuperTabItem)Tabs[i];
                    strip.Controls[i].Text = tab.Text;
                    if (tab.AttachedControl != null) tab.AttachedControl.Visible = i == value;
                }
            }
        }

        protected override void OnControlAdded(ControlEventArgs e)
        {
            base.OnControlAdded(e);
            strip.SendToBack();
        }

        public void BeginInit() { }
        public void EndInit() => SelectedTabIndex = selectedTabIndex;
    }

    public class SuperTabControlBox : BaseItem
    {
        public BaseItem CloseBox { get; } = new BaseItem();
        public BaseItem MenuBox { get; } = new BaseItem();
    }

    public class SuperTabItem : BaseItem
    {
        public Control AttachedControl { get; set; }
    }

    public class SuperTabControlPanel : Panel
    {
        public SuperTabItem TabItem { get; set; }
    }
}

namespace DevComponents.DotNetBar.Controls
{
    public class GroupPanel : Panel
    {
        public Color CanvasColor { get; set; }
        public eDotNetBarStyle ColorSchemeStyle { get; set; }
        public ElementStyle Style { get; } = new ElementStyle();
        public ElementStyle StyleMouseDown { get; } = new ElementStyle();
        public ElementStyle StyleMouseOver { get; } = new ElementStyle();
    }

    public class ReflectionLabel : LabelX
    {
    }

    public class ReflectionImage : PictureBox
    {
        public ElementStyle BackgroundStyle { get; } = new ElementStyle();
    }

    public class TextBoxX : TextBox
    {
        public ElementStyle Border { get; } = new ElementStyle();
    }

    public class CheckBoxX : CheckBox
    {
        public ElementStyle BackgroundStyle { get; } = new ElementStyle();
        public eCheckBoxStyle CheckBoxStyle { get; set; }
        public object CheckValue { get; set; }
        public eDotNetBarStyle Style { get; set; }

        /// <summary>A radio-style box stays checked when clicked again.</summary>
        protected override void OnClick(EventArgs e)
        {
            if (CheckBoxStyle == eCheckBoxStyle.RadioButton && Checked) return;
            base.OnClick(e);
        }

        /// <summary>Checking a radio-style box unchecks the other radio-style boxes beside it.</summary>
        protected override void OnCheckedChanged(EventArgs e)
        {
            if (CheckBoxStyle == eCheckBoxStyle.RadioButton && Checked && Parent != null)
                foreach (Control sibling in Parent.Controls)
                    if (sibling != this && sibling is CheckBoxX other && other.CheckBoxStyle == eCheckBoxStyle.RadioButton) other.Checked = false;
            base.OnCheckedChanged(e);
        }
    }

    public class ComboBoxEx : ComboBox
    {
        public eDotNetBarStyle Style { get; set; }

        // As on .NET, the data source's current row is selected when the list is filled anew.
        protected override void SetItemsCore(System.Collections.IList value)
        {
            base.SetItemsCore(value);
            if (DataManager != null) SelectedIndex = DataManager.Position;
        }

        protected override void OnDrawItem(DrawItemEventArgs e)
        {
            e.DrawBackground();
            if (e.Index >= 0) TextRenderer.DrawText(e.Graphics, GetItemText(Items[e.Index]), Font, e.Bounds, ForeColor, TextFormatFlags.Left);
            base.OnDrawItem(e);
        }
    }

    public class DataGridViewX : DataGridView
    {
    }

    public class ProgressBarX : ProgressBar
    {
        public ElementStyle BackgroundStyle { get; } = new ElementStyle();
    }
}

namespace DevComponents.Editors
{
    public class ComboItem
    {
        public string Text { get; set; }
        public override string ToString() => Text ?? "";
    }
}
