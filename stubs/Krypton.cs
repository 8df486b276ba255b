// Stand-in for ComponentFactory.Krypton.Toolkit (the Krypton Toolkit control suite), which no package
// serves here. Only the types and members the forms call, drawn with plain Windows Forms controls;
// palette and style members are accepted and ignored.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace ComponentFactory.Krypton.Toolkit
{
    public enum ButtonStyle { Standalone, Alternate }
    public enum PaletteButtonSpecStyle { Generic, Next }
    public enum PaletteMode { Global, Office2007Silver }
    public enum PaletteRelativeEdgeAlign { Near, Far }
    public enum VisualOrientation { Top, Bottom }

    public class PaletteText { public Font Font { get; set; } }
    public class PaletteContent
    {
        public PaletteText ShortText { get; } = new PaletteText();
        public PaletteText LongText { get; } = new PaletteText();
    }
    public class PaletteBack { public Color Color1 { get; set; } }
    public class PaletteHeader { public PaletteContent Content { get; } = new PaletteContent(); }

    /// <summary>The StateCommon palette of every Krypton control; its values are kept, not drawn.</summary>
    public class PaletteState
    {
        public Color Color1 { get; set; }
        public PaletteBack Back { get; } = new PaletteBack();
        public PaletteContent Content { get; } = new PaletteContent();
        public PaletteHeader HeaderPrimary { get; } = new PaletteHeader();
    }

    /// <summary>A one-pixel line along its docked edge.</summary>
    public class KryptonBorderEdge : Control, ISupportInitialize
    {
        public KryptonBorderEdge() { BackColor = SystemColors.ControlDark; }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class KryptonPanel : Panel, ISupportInitialize
    {
        public PaletteState StateCommon { get; } = new PaletteState();
        public PaletteMode PaletteMode { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class ButtonValues
    {
        private readonly KryptonButton owner;
        internal ButtonValues(KryptonButton owner) { this.owner = owner; }
        public string Text { get { return owner.Text; } set { owner.Text = value; } }
        public string ExtraText { get; set; }
        public Image Image { get { return owner.Image; } set { owner.Image = value; } }
        public ButtonImageStates ImageStates { get; } = new ButtonImageStates();
    }

    public class ButtonImageStates
    {
        public Image ImageCheckedNormal { get; set; }
        public Image ImageCheckedPressed { get; set; }
        public Image ImageCheckedTracking { get; set; }
    }

    /// <summary>A plain button showing Values.Text and Values.Image.</summary>
    public class KryptonButton : Button, ISupportInitialize
    {
        public KryptonButton() { Values = new ButtonValues(this); TextImageRelation = TextImageRelation.ImageBeforeText; }
        public ButtonValues Values { get; }
        public ButtonStyle ButtonStyle { get; set; }
        public PaletteState StateCommon { get; } = new PaletteState();
        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>A header button of a KryptonHeaderGroup; its Click is raised by the header's button.</summary>
    public class ButtonSpecHeaderGroup : Component
    {
        public PaletteRelativeEdgeAlign Edge { get; set; }
        public string Text { get; set; }
        public string ExtraText { get; set; }
        public Image Image { get; set; }
        public Image ToolTipImage { get; set; }
        public PaletteButtonSpecStyle Type { get; set; }
        public string UniqueName { get; set; }
        public event EventHandler Click;
        public void PerformClick() { Click?.Invoke(this, EventArgs.Empty); }
    }

    public class HeaderValues
    {
        private readonly Label label;
        internal HeaderValues(Label label) { this.label = label; }
        public string Heading { get { return label.Text; } set { label.Text = value; } }
        public string Description { get; set; }
        public Image Image { get { return label.Image; } set { label.Image = value; } }
    }

    public class ButtonSpecCollection
    {
        private readonly KryptonHeaderGroup owner;
        internal ButtonSpecCollection(KryptonHeaderGroup owner) { this.owner = owner; }
        public void AddRange(ButtonSpecHeaderGroup[] specs) { foreach (var s in specs) owner.AddButton(s); }
    }

    /// <summary>
    /// A panel with a primary heading on top, an optional secondary heading, and a real Panel that
    /// holds its children. Header buttons sit at the primary heading's left (Near) edge.
    /// </summary>
    public class KryptonHeaderGroup : Control, ISupportInitialize
    {
        private readonly Label primary = new Label { Dock = DockStyle.Top, Height = 22, TextAlign = ContentAlignment.MiddleLeft, BackColor = SystemColors.GradientInactiveCaption };
        private readonly Label secondary = new Label { Dock = DockStyle.Bottom, Height = 20, TextAlign = ContentAlignment.MiddleLeft, BackColor = SystemColors.GradientInactiveCaption };
        private VisualOrientation secondaryPosition = VisualOrientation.Bottom;

        public KryptonHeaderGroup()
        {
            Panel = new KryptonPanel { Dock = DockStyle.Fill };
            ValuesPrimary = new HeaderValues(primary);
            ValuesSecondary = new HeaderValues(secondary);
            ButtonSpecs = new ButtonSpecCollection(this);
            Controls.Add(Panel);
            Controls.Add(secondary);
            Controls.Add(primary);
        }

        public KryptonPanel Panel { get; }
        public HeaderValues ValuesPrimary { get; }
        public HeaderValues ValuesSecondary { get; }
        public ButtonSpecCollection ButtonSpecs { get; }
        public PaletteState StateCommon { get; } = new PaletteState();
        public PaletteMode PaletteMode { get; set; }
        public bool HeaderVisibleSecondary { get { return secondary.Visible; } set { secondary.Visible = value; } }

        public VisualOrientation HeaderPositionSecondary
        {
            get { return secondaryPosition; }
            set
            {
                secondaryPosition = value;
                secondary.Dock = value == VisualOrientation.Top ? DockStyle.Top : DockStyle.Bottom;
                if (value == VisualOrientation.Top) secondary.SendToBack(); // below the primary heading
                primary.SendToBack();
            }
        }

        internal void AddButton(ButtonSpecHeaderGroup spec)
        {
            var b = new Button { Dock = DockStyle.Left, Width = 22, Text = string.IsNullOrEmpty(spec.Text) ? ">" : spec.Text, FlatStyle = FlatStyle.Flat };
            b.Click += (s, e) => spec.PerformClick();
            primary.Padding = new Padding(primary.Padding.Left + 24, 0, 0, 0);
            primary.Controls.Add(b);
        }

        public void BeginInit() { }
        public void EndInit() { }
    }
}
