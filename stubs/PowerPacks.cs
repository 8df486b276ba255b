// Stand-in for Microsoft.VisualBasic.PowerPacks (the VB Power Packs shapes), which is not to be had here.
// Only the called members: a ShapeContainer control that draws its shapes and raises their Click.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Microsoft.VisualBasic.PowerPacks
{
    public abstract class Shape : Component
    {
        public Color BackColor { get; set; } = SystemColors.Control;
        public Color BorderColor { get; set; } = SystemColors.WindowText;
        public Point Location { get; set; }
        public Size Size { get; set; }
        public string Name { get; set; }
        internal ShapeContainer Parent { get; set; }
        public Rectangle Bounds { get { return new Rectangle(Location, Size); } }
        public event EventHandler Click;
        internal void RaiseClick() { Click?.Invoke(this, EventArgs.Empty); }
        internal abstract void Draw(Graphics g);
    }

    /// <summary>A rectangle outline in its border colour.</summary>
    public class RectangleShape : Shape
    {
        internal override void Draw(Graphics g)
        {
            using (var p = new Pen(BorderColor)) g.DrawRectangle(p, Location.X, Location.Y, Size.Width - 1, Size.Height - 1);
        }
    }

    public class ShapeCollection
    {
        private readonly ShapeContainer owner;
        internal readonly List<Shape> Items = new List<Shape>();
        internal ShapeCollection(ShapeContainer owner) { this.owner = owner; }
        public void AddRange(Shape[] shapes)
        {
            foreach (var s in shapes) { s.Parent = owner; Items.Add(s); }
            owner.Invalidate();
        }
    }

    /// <summary>The control that hosts shapes; it draws them and passes clicks to the shape under the mouse.</summary>
    public class ShapeContainer : UserControl
    {
        public ShapeContainer()
        {
            Shapes = new ShapeCollection(this);
            SetStyle(ControlStyles.SupportsTransparentBackColor, true);
            BackColor = Color.Transparent;
        }

        public ShapeCollection Shapes { get; }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            foreach (var s in Shapes.Items) s.Draw(e.Graphics);
        }

        protected override void OnMouseClick(MouseEventArgs e)
        {
            base.OnMouseClick(e);
            for (int i = Shapes.Items.Count - 1; i >= 0; i--)
                if (Shapes.Items[i].Bounds.Contains(e.Location)) { Shapes.Items[i].RaiseClick(); break; }
        }
    }
}
