// Stand-in for the Microsoft.VisualBasic.PowerPacks shapes: a ShapeContainer control that paints the LineShape and
// RectangleShape items of its Shapes collection on its form.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Microsoft.VisualBasic.PowerPacks
{
    public abstract class Shape : Component
    {
        public string Name { get; set; }

        /// <summary>The container that paints the shape.</summary>
        internal ShapeContainer Parent { get; set; }

        internal abstract void Paint(Graphics g);

        protected void Redraw() => Parent?.Invalidate();
    }

    public class LineShape : Shape
    {
        private int _x1, _y1, _x2, _y2;

        public int X1 { get => _x1; set { _x1 = value; Redraw(); } }
        public int Y1 { get => _y1; set { _y1 = value; Redraw(); } }
        public int X2 { get => _x2; set { _x2 = value; Redraw(); } }
        public int Y2 { get => _y2; set { _y2 = value; Redraw(); } }

        internal override void Paint(Graphics g) => g.DrawLine(Pens.Black, _x1, _y1, _x2, _y2);
    }

    public class RectangleShape : Shape
    {
        private Rectangle _bounds = new Rectangle(0, 0, 75, 23);

        public Point Location { get => _bounds.Location; set { _bounds.Location = value; Redraw(); } }
        public Size Size { get => _bounds.Size; set { _bounds.Size = value; Redraw(); } }
        public int Left => _bounds.X;
        public int Top => _bounds.Y;
        public int Width => _bounds.Width;
        public int Height => _bounds.Height;

        internal override void Paint(Graphics g) => g.DrawRectangle(Pens.Black, _bounds);
    }

    public class ShapeCollection : IEnumerable, IDisposable
    {
        private readonly List<Shape> _shapes = new List<Shape>();
        private readonly ShapeContainer _owner;

        internal ShapeCollection(ShapeContainer owner) { _owner = owner; }

        internal IEnumerable<Shape> Items => _shapes;

        public void AddRange(Shape[] shapes)
        {
            foreach (var s in shapes)
            {
                s.Parent = _owner;
                _shapes.Add(s);
            }
            _owner.Invalidate();
        }

        public void Clear()
        {
            foreach (var s in _shapes) s.Parent = null;
            _shapes.Clear();
            _owner.Invalidate();
        }

        public IEnumerator GetEnumerator() => _shapes.GetEnumerator();

        public void Dispose() => _shapes.Clear();
    }

    /// <summary>A transparent control laid over the form that draws its shapes.</summary>
    public class ShapeContainer : UserControl
    {
        public ShapeContainer()
        {
            SetStyle(ControlStyles.SupportsTransparentBackColor | ControlStyles.OptimizedDoubleBuffer |
                     ControlStyles.AllPaintingInWmPaint | ControlStyles.UserPaint, true);
            BackColor = Color.Transparent;
            Shapes = new ShapeCollection(this);
        }

        public ShapeCollection Shapes { get; }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            foreach (var s in Shapes.Items) s.Paint(e.Graphics);
        }
    }
}
