// Stands in for the control arrays of Microsoft.VisualBasic.Compatibility (VB6 namespace), which is not
// to be had here: LabelArray, PanelArray, GroupBoxArray and ComboBoxArray with the members the
// upgraded forms call.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Windows.Forms;

namespace Microsoft.VisualBasic.Compatibility.VB6
{
    /// <summary>
    /// Controls by index, as a VB6 control array held them. The designers add each control with
    /// SetIndex; the index need not be contiguous.
    /// </summary>
    public abstract class ControlArray<T> : Component, ISupportInitialize where T : Control
    {
        private readonly Dictionary<short, T> controls = new Dictionary<short, T>();

        protected ControlArray(IContainer container)
        {
            container.Add(this);
        }

        public T this[short index] => controls[index];

        public void SetIndex(T control, short index)
        {
            controls[index] = control;
            HookEvents(control);
        }

        public short GetIndex(T control) => controls.First(pair => pair.Value == control).Key;

        public short LBound() => controls.Keys.Min();

        public short UBound() => controls.Keys.Max();

        /// <summary>Forwards the control's events that the array raises in its place.</summary>
        protected virtual void HookEvents(T control)
        {
        }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
        }
    }

    public class LabelArray : ControlArray<Label>
    {
        public LabelArray(IContainer container) : base(container)
        {
        }
    }

    public class PanelArray : ControlArray<Panel>
    {
        public PanelArray(IContainer container) : base(container)
        {
        }
    }

    public class GroupBoxArray : ControlArray<GroupBox>
    {
        public GroupBoxArray(IContainer container) : base(container)
        {
        }
    }

    public class ComboBoxArray : ControlArray<ComboBox>
    {
        public ComboBoxArray(IContainer container) : base(container)
        {
        }

        /// <summary>Raised with the combo box whose selection changed as sender.</summary>
        public event EventHandler SelectedIndexChanged;

        protected override void HookEvents(ComboBox control)
        {
            control.SelectedIndexChanged += (sender, e) => SelectedIndexChanged?.Invoke(sender, e);
        }
    }
}
