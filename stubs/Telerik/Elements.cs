// Stand-in for Telerik WinControls (about 2009): the element tree (RadElement, VisualElement, RadItem, LightVisualElement),
// its property system (RadProperty, ResetValue) and small shared types, as 007_InsurancePro uses them.
// Elements carry style values; the grid stand-in applies them to the DataGridView cells it draws.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Drawing;
using System.Windows.Forms;

namespace Telerik.WinControls
{
    /// <summary>Key of a value an element may hold locally; ResetValue drops the local value.</summary>
    public sealed class RadProperty
    {
        internal RadProperty(object defaultValue) { DefaultValue = defaultValue; }

        internal object DefaultValue { get; }
    }

    public enum GradientStyles
    {
        Solid, Linear
    }

    public class RadElement
    {
        public static readonly RadProperty PaddingProperty = new RadProperty(Padding.Empty);

        private Dictionary<RadProperty, object> values;
        private RadElementCollection children;

        /// <summary>Called when a local value changes, so the owning control can repaint.</summary>
        internal Action<RadElement> Changed;

        public string Name { get; set; }
        public object Tag { get; set; }
        internal RadElement Parent { get; set; }
        public bool StretchHorizontally { get; set; }
        public bool StretchVertically { get; set; }
        public Rectangle ControlBounds { get; set; }
        public SizeF DesiredSize { get; protected set; }

        public RadElementCollection Children => children ?? (children = new RadElementCollection(this));

        public Padding Padding
        {
            get => (Padding)GetValue(PaddingProperty);
            set => SetValue(PaddingProperty, value);
        }

        internal object GetValue(RadProperty property)
        {
            return values != null && values.TryGetValue(property, out var v) ? v : property.DefaultValue;
        }

        internal void SetValue(RadProperty property, object value)
        {
            if (values == null) values = new Dictionary<RadProperty, object>();
            else if (values.TryGetValue(property, out var old) && Equals(old, value))
                return;
            values[property] = value;
            OnPropertyChanged(property);
        }

        public void ResetValue(RadProperty property)
        {
            if (values != null && values.Remove(property))
                OnPropertyChanged(property);
        }

        /// <summary>True when the element holds its own value for the property.</summary>
        internal bool IsLocalValue(RadProperty property) => values != null && values.ContainsKey(property);

        protected virtual void OnPropertyChanged(RadProperty property)
        {
            RadElement e = this;
            while (e != null)
            {
                e.Changed?.Invoke(this);
                e = e.Parent;
            }
        }

        protected virtual SizeF MeasureOverride(SizeF availableSize) => availableSize;

        protected virtual SizeF ArrangeOverride(SizeF finalSize) => finalSize;

        internal void Measure(SizeF availableSize)
        {
            DesiredSize = MeasureOverride(availableSize);
        }

        internal void Arrange(RectangleF finalRect)
        {
            ArrangeOverride(finalRect.Size);
            Bounds = finalRect;
        }

        /// <summary>Where the last Arrange placed the element, in its parent's coordinates.</summary>
        internal RectangleF Bounds { get; set; }

        protected virtual Type ThemeEffectiveType => GetType();
    }

    public class RadElementCollection : Collection<RadElement>
    {
        private readonly RadElement owner;
        internal RadElementCollection(RadElement owner) { this.owner = owner; }

        protected override void InsertItem(int index, RadElement item)
        {
            item.Parent = owner;
            base.InsertItem(index, item);
        }

        protected override void SetItem(int index, RadElement item)
        {
            item.Parent = owner;
            base.SetItem(index, item);
        }
    }

    public class VisualElement : RadElement
    {
        public static readonly RadProperty BackColorProperty = new RadProperty(Color.Empty);
        public static readonly RadProperty ForeColorProperty = new RadProperty(Color.Empty);
        public static readonly RadProperty FontProperty = new RadProperty(null);

        public virtual Color BackColor
        {
            get => (Color)GetValue(BackColorProperty);
            set => SetValue(BackColorProperty, value);
        }

        public virtual Color ForeColor
        {
            get => (Color)GetValue(ForeColorProperty);
            set => SetValue(ForeColorProperty, value);
        }

        public virtual Font Font
        {
            get => (Font)GetValue(FontProperty);
            set => SetValue(FontProperty, value);
        }
    }

    public class RadItem : VisualElement
    {
        public static readonly RadProperty TextProperty = new RadProperty(string.Empty);
        public static readonly RadProperty ToolTipTextProperty = new RadProperty(null);

        public virtual string Text
        {
            get => (string)GetValue(TextProperty);
            set => SetValue(TextProperty, value);
        }

        public string ToolTipText
        {
            get => (string)GetValue(ToolTipTextProperty);
            set => SetValue(ToolTipTextProperty, value);
        }
    }

    /// <summary>The root of a control's element tree; the designer names it and sets its layout values.</summary>
    public class RootRadElement : RadElement
    {
    }

    public class ToolTipTextNeededEventArgs : EventArgs
    {
        public ToolTipTextNeededEventArgs(string toolTipText) { ToolTipText = toolTipText; }
        public string ToolTipText { get; set; }
    }

    /// <summary>An editor open in a grid cell.</summary>
    public interface IValueEditor
    {
        bool EndEdit();
    }
}

namespace Telerik.WinControls.UI
{
    public class LightVisualElement : RadItem
    {
        public static readonly RadProperty DrawFillProperty = new RadProperty(false);
        public static readonly RadProperty GradientStyleProperty = new RadProperty(GradientStyles.Linear);
        public static readonly RadProperty ImageProperty = new RadProperty(null);
        public static readonly RadProperty ImageAlignmentProperty = new RadProperty(ContentAlignment.MiddleLeft);
        public static readonly RadProperty TextAlignmentProperty = new RadProperty(ContentAlignment.MiddleLeft);

        public bool DrawFill
        {
            get => (bool)GetValue(DrawFillProperty);
            set => SetValue(DrawFillProperty, value);
        }

        public bool DrawBorder { get; set; }

        public GradientStyles GradientStyle
        {
            get => (GradientStyles)GetValue(GradientStyleProperty);
            set => SetValue(GradientStyleProperty, value);
        }

        public int NumberOfColors { get; set; } = 4;

        public Image Image
        {
            get => (Image)GetValue(ImageProperty);
            set => SetValue(ImageProperty, value);
        }

        public ContentAlignment ImageAlignment
        {
            get => (ContentAlignment)GetValue(ImageAlignmentProperty);
            set => SetValue(ImageAlignmentProperty, value);
        }

        public ContentAlignment TextAlignment
        {
            get => (ContentAlignment)GetValue(TextAlignmentProperty);
            set => SetValue(TextAlignmentProperty, value);
        }

        /// <summary>The fill to paint, or Color.Empty: a local back colour counts unless DrawFill was set to False.</summary>
        internal Color EffectiveFill()
        {
            if (!IsLocalValue(BackColorProperty)) return Color.Empty;
            if (IsLocalValue(DrawFillProperty) && !DrawFill) return Color.Empty;
            return BackColor;
        }
    }

    public class RadButtonItem : LightVisualElement
    {
    }

    /// <summary>The button inside a command cell (Children(0) of a GridCommandCellElement).</summary>
    public class RadButtonElement : RadButtonItem
    {
    }
}
