// Stand-in for the Microsoft.VisualBasic.Compatibility.VB6 control arrays the desktop uses (LabelArray, TextBoxArray,
// CheckBoxArray, RadioButtonArray, ComboBoxArray, ButtonArray, PictureBoxArray, ToolStripMenuItemArray): indexer,
// SetIndex/GetIndex, and the events the forms handle, raised with the element as sender.
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace Microsoft.VisualBasic.Compatibility.VB6
{
    public class LabelArray : BaseControlArray
    {
        public event EventHandler Click;
        public event MouseEventHandler MouseMove;

        public LabelArray() { }
        public LabelArray(IContainer container) : base(container) { }

        public Label this[short index] => (Label)BaseGetItem(index);
        public void SetIndex(Label o, short index) => BaseSetIndex(o, index);
        public short GetIndex(Label o) => BaseGetIndex(o);

        protected override void HookUpControlEvents(object o)
        {
            var c = (Label)o;
            c.Click += (s, e) => Click?.Invoke(s, e);
            c.MouseMove += (s, e) => MouseMove?.Invoke(s, e);
        }
    }

    public class TextBoxArray : BaseControlArray
    {
        public event EventHandler Enter;
        public event EventHandler Leave;
        public event CancelEventHandler Validating;

        public TextBoxArray() { }
        public TextBoxArray(IContainer container) : base(container) { }

        public TextBox this[short index] => (TextBox)BaseGetItem(index);
        public void SetIndex(TextBox o, short index) => BaseSetIndex(o, index);
        public short GetIndex(TextBox o) => BaseGetIndex(o);

        // VB6's Load of a control array element: a new, hidden text box like element 0, in the same container.
        public void Load(short index)
        {
            var model = this[0];
            var t = new TextBox { Font = model.Font, Size = model.Size, Multiline = model.Multiline, BorderStyle = model.BorderStyle, Visible = false };
            model.Parent?.Controls.Add(t);
            SetIndex(t, index);
        }

        protected override void HookUpControlEvents(object o)
        {
            var c = (TextBox)o;
            c.Enter += (s, e) => Enter?.Invoke(s, e);
            c.Leave += (s, e) => Leave?.Invoke(s, e);
            c.Validating += (s, e) => Validating?.Invoke(s, e);
        }
    }

    public class CheckBoxArray : BaseControlArray
    {
        public event EventHandler Enter;
        public event EventHandler Leave;

        public CheckBoxArray(IContainer container) : base(container) { }

        public CheckBox this[short index] => (CheckBox)BaseGetItem(index);
        public void SetIndex(CheckBox o, short index) => BaseSetIndex(o, index);
        public short GetIndex(CheckBox o) => BaseGetIndex(o);

        protected override void HookUpControlEvents(object o)
        {
            var c = (CheckBox)o;
            c.Enter += (s, e) => Enter?.Invoke(s, e);
            c.Leave += (s, e) => Leave?.Invoke(s, e);
        }
    }

    public class RadioButtonArray : BaseControlArray
    {
        public event EventHandler CheckedChanged;

        public RadioButtonArray() { }
        public RadioButtonArray(IContainer container) : base(container) { }

        public RadioButton this[short index] => (RadioButton)BaseGetItem(index);
        public void SetIndex(RadioButton o, short index) => BaseSetIndex(o, index);
        public short GetIndex(RadioButton o) => BaseGetIndex(o);

        protected override void HookUpControlEvents(object o)
        {
            ((RadioButton)o).CheckedChanged += (s, e) => CheckedChanged?.Invoke(s, e);
        }
    }

    public class ComboBoxArray : BaseControlArray
    {
        public ComboBoxArray() { }

        public ComboBox this[short index] => (ComboBox)BaseGetItem(index);
        public void SetIndex(ComboBox o, short index) => BaseSetIndex(o, index);

        protected override void HookUpControlEvents(object o) { }
    }

    public class ButtonArray : BaseControlArray
    {
        public event EventHandler Click;

        public ButtonArray() { }

        public Button this[short index] => (Button)BaseGetItem(index);
        public void SetIndex(Button o, short index) => BaseSetIndex(o, index);
        public short GetIndex(Button o) => BaseGetIndex(o);

        protected override void HookUpControlEvents(object o)
        {
            ((Button)o).Click += (s, e) => Click?.Invoke(s, e);
        }
    }

    public class PictureBoxArray : BaseControlArray
    {
        public PictureBoxArray() { }

        protected override void HookUpControlEvents(object o) { }
    }

    public class ToolStripMenuItemArray : BaseControlArray
    {
        public ToolStripMenuItemArray(IContainer container) : base(container) { }

        protected override void HookUpControlEvents(object o) { }
    }
}
