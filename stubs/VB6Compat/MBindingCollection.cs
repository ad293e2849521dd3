// Stand-in for Microsoft.VisualBasic.Compatibility.VB6.MBindingCollection (VB6 ADO data binding, from
// Microsoft.VisualBasic.Compatibility.Data): holds Windows Forms bindings, pushes data into the bound controls
// and removes them again.
using System;
using System.Collections.Generic;
using System.Windows.Forms;

namespace Microsoft.VisualBasic.Compatibility.VB6
{
    /// <summary>When bound data is written back (VB6 UpdateMode values).</summary>
    public enum UpdateMode
    {
        vbUpdateWhenPropertyChanges = 1,
    }

    public class MBindingCollection : IDisposable
    {
        private readonly List<Binding> _bindings = new List<Binding>();

        public UpdateMode UpdateMode { get; set; }

        /// <summary>Reads the current data values into every bound control.</summary>
        public void UpdateControls()
        {
            var mode = UpdateMode == UpdateMode.vbUpdateWhenPropertyChanges
                ? DataSourceUpdateMode.OnPropertyChanged
                : DataSourceUpdateMode.OnValidation;
            foreach (var b in _bindings)
            {
                b.DataSourceUpdateMode = mode;
                b.ReadValue();
            }
        }

        /// <summary>Removes every binding from its control.</summary>
        public void Clear()
        {
            foreach (var b in _bindings)
                b.Control?.DataBindings.Remove(b);
            _bindings.Clear();
        }

        public void Dispose() => Clear();
    }
}
