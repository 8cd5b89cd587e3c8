// Stand-in for the C1 components' command bars (main menu, commands, tool bars, docking tabs, out bars)
// and their picture box: plain WinForms controls with only the members the program's main window uses.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;

namespace C1.Win.C1Command
{
    public class ClickEventArgs : EventArgs
    {
    }

    public delegate void ClickEventHandler(object sender, ClickEventArgs e);

    // A command: what a menu entry or tool bar button shows and what runs when it is clicked.
    public class C1Command : Component
    {
        public string Name { get; set; }
        public string Text { get; set; }
        public Icon Icon { get; set; }
        public Shortcut Shortcut { get; set; }

        public event ClickEventHandler Click;

        internal void OnClick()
        {
            Click?.Invoke(this, new ClickEventArgs());
        }
    }

    // A command that opens a sub-menu of links.
    public class C1CommandMenu : C1Command
    {
        public List<C1CommandLink> CommandLinks { get; } = new List<C1CommandLink>();
    }

    // One entry of a menu or tool bar; it shows its own text, else its command's.
    public class C1CommandLink : Component
    {
        public C1Command Command { get; set; }
        public string Text { get; set; }
        public bool AlwaysRecent { get; set; }

        internal string Caption
        {
            get { return Text ?? Command?.Text ?? ""; }
        }

        internal ToolStripMenuItem MenuItem()
        {
            var item = new ToolStripMenuItem(Caption, Command?.Icon?.ToBitmap());
            if (Command is C1CommandMenu menu)
                item.DropDownItems.AddRange(menu.CommandLinks.Select(link => (ToolStripItem)link.MenuItem()).ToArray());
            else if (Command != null)
            {
                item.ShortcutKeys = (Keys)Command.Shortcut;
                item.Click += (sender, e) => Command.OnClick();
            }
            return item;
        }
    }

    // Holds the commands of a form.
    public class C1CommandHolder : Component, ISupportInitialize
    {
        public List<C1Command> Commands { get; } = new List<C1Command>();
        public Form Owner { get; set; }

        public void BeginInit() { }
        public void EndInit() { }
    }

    // The form's menu bar: one drop-down per link, built when the bar is first shown.
    public class C1MainMenu : MenuStrip
    {
        public C1CommandHolder CommandHolder { get; set; }
        public List<C1CommandLink> CommandLinks { get; } = new List<C1CommandLink>();

        protected override void OnCreateControl()
        {
            Items.Clear();
            Items.AddRange(CommandLinks.Select(link => (ToolStripItem)link.MenuItem()).ToArray());
            base.OnCreateControl();
        }
    }

    // Valued as ToolStripItemDisplayStyle, so a tool bar hands it on as it is.
    [Flags]
    public enum ButtonLookFlags
    {
        Text = 1,
        Image = 2
    }

    // A bar of buttons, one per link, built when the bar is first shown.
    public class C1ToolBar : ToolStrip
    {
        public C1CommandHolder CommandHolder { get; set; }
        public List<C1CommandLink> CommandLinks { get; } = new List<C1CommandLink>();
        public ButtonLookFlags ButtonLookVert { get; set; }

        public bool Horizontal
        {
            get { return LayoutStyle != ToolStripLayoutStyle.VerticalStackWithOverflow; }
            set { LayoutStyle = value ? ToolStripLayoutStyle.HorizontalStackWithOverflow : ToolStripLayoutStyle.VerticalStackWithOverflow; }
        }

        public bool Movable
        {
            get { return GripStyle == ToolStripGripStyle.Visible; }
            set { GripStyle = value ? ToolStripGripStyle.Visible : ToolStripGripStyle.Hidden; }
        }

        protected override void OnCreateControl()
        {
            Items.Clear();
            foreach (var link in CommandLinks)
            {
                var command = link.Command;
                var button = new ToolStripButton(link.Caption, command?.Icon?.ToBitmap());
                button.DisplayStyle = (ToolStripItemDisplayStyle)ButtonLookVert;
                button.TextImageRelation = TextImageRelation.ImageAboveText;
                if (command != null)
                    button.Click += (sender, e) => command.OnClick();
                Items.Add(button);
            }
            base.OnCreateControl();
        }
    }

    // The area a docking tab sits in.
    public class C1CommandDock : Panel, ISupportInitialize
    {
        public int Id { get; set; }

        public void BeginInit() { }
        public void EndInit() { }
    }

    public enum TabSizeModeEnum
    {
        Normal,
        Fixed
    }

    // A tab control of C1DockingTabPage pages.
    public class C1DockingTab : TabControl, ISupportInitialize
    {
        public BorderStyle BorderStyle { get; set; }
        public bool CanAutoHide { get; set; }
        public bool CanCloseTabs { get; set; }
        public bool CanMoveTabs { get; set; }
        public bool ShowCaption { get; set; }

        public TabSizeModeEnum TabSizeMode
        {
            get { return SizeMode == System.Windows.Forms.TabSizeMode.Fixed ? TabSizeModeEnum.Fixed : TabSizeModeEnum.Normal; }
            set { SizeMode = value == TabSizeModeEnum.Fixed ? System.Windows.Forms.TabSizeMode.Fixed : System.Windows.Forms.TabSizeMode.Normal; }
        }

        public void BeginInit() { }
        public void EndInit() { }
    }

    public class C1DockingTabPage : TabPage
    {
        // Showing a page brings it to the front of its docking tab.
        public new void Show()
        {
            if (Parent is TabControl tab)
                tab.SelectedTab = this;
            base.Show();
        }
    }

    // A stack of pages, each under a caption bar; the selected page fills the space between the captions.
    public class C1OutBar : Control, ISupportInitialize
    {
        const int CaptionHeight = 18;
        int selectedIndex;

        public int SelectedIndex
        {
            get { return selectedIndex; }
            set { selectedIndex = value; PerformLayout(); Invalidate(); }
        }

        List<C1OutPage> Pages
        {
            get { return Controls.OfType<C1OutPage>().ToList(); }
        }

        Rectangle CaptionBounds(int index, int count)
        {
            int top = index <= selectedIndex ? index * CaptionHeight : ClientSize.Height - (count - index) * CaptionHeight;
            return new Rectangle(0, top, ClientSize.Width, CaptionHeight);
        }

        protected override void OnLayout(LayoutEventArgs e)
        {
            var pages = Pages;
            for (int i = 0; i < pages.Count; i++)
            {
                pages[i].Visible = i == selectedIndex;
                if (i == selectedIndex)
                    pages[i].SetBounds(0, (i + 1) * CaptionHeight, ClientSize.Width, Math.Max(0, ClientSize.Height - pages.Count * CaptionHeight));
            }
            base.OnLayout(e);
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            var pages = Pages;
            for (int i = 0; i < pages.Count; i++)
            {
                var bounds = CaptionBounds(i, pages.Count);
                ControlPaint.DrawButton(e.Graphics, bounds, ButtonState.Normal);
                TextRenderer.DrawText(e.Graphics, pages[i].Text, Font, bounds, ForeColor);
            }
            base.OnPaint(e);
        }

        protected override void OnMouseDown(MouseEventArgs e)
        {
            int count = Pages.Count;
            for (int i = 0; i < count; i++)
                if (CaptionBounds(i, count).Contains(e.Location))
                {
                    SelectedIndex = i;
                    break;
                }
            base.OnMouseDown(e);
        }

        public void BeginInit() { }
        public void EndInit() { }
    }

    public class C1OutPage : Panel
    {
        public int ImageIndex { get; set; }
    }
}

namespace C1.Win.C1Input
{
    public class C1PictureBox : PictureBox
    {
    }
}
