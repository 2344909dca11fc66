// Stand-in for the DevExpress WinForms suite: DevExpress.XtraEditors.Controls (editor buttons, items,
// enums and event arguments), written from the program's callers.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;

namespace DevExpress.XtraEditors.Controls
{
    public enum BorderStyles { Default, NoBorder, Simple, Flat, HotFlat, UltraFlat, Style3D, Office2003 }
    public enum ButtonPredefines { Ellipsis, Glyph, Down, Up, Left, Right, Combo, SpinUp, SpinDown, SpinLeft, SpinRight, Close, OK, Plus, Minus, Redo, Undo, Delete, Search, Clear, Separator, DropDown }
    public enum TextEditStyles { Standard, DisableTextEditor, HideTextEditor }
    public enum StyleIndeterminate { Unchecked, Grayed, Inactive }
    public enum CheckStyles { Standard, Radio }
    public enum PopupBorderStyles { Default, NoBorder, Simple, Flat, Style3D }

    /// <summary>A button of a ButtonEdit; Kind gives its caption when it has none.</summary>
    public class EditorButton
    {
        public EditorButton() : this(ButtonPredefines.Ellipsis) { }
        public EditorButton(ButtonPredefines kind) { Kind = kind; }
        public ButtonPredefines Kind { get; set; }
        public string Caption { get; set; } = "";
        public Image Image { get; set; }
        public object Tag { get; set; }
        public bool Visible { get; set; } = true;
        public bool Enabled { get; set; } = true;
        public string ToolTip { get; set; }
        public int Index { get; internal set; }
        /// <summary>
        /// The real editor draws a glyph for each Kind, but this stub shows a text caption instead.
        /// A Caption that is set always wins. A Glyph button with an Image gets an empty caption,
        /// so only the picture shows, and without an Image it shows "...".
        /// </summary>
        internal string DisplayText
        {
            get
            {
                if (!string.IsNullOrEmpty(Caption)) return Caption;
                switch (Kind)
                {
                    case ButtonPredefines.Ellipsis: return "...";
                    case ButtonPredefines.Combo: case ButtonPredefines.Down: case ButtonPredefines.DropDown: return "v";
                    case ButtonPredefines.Close: case ButtonPredefines.Delete: case ButtonPredefines.Clear: return "X";
                    case ButtonPredefines.Plus: return "+";
                    case ButtonPredefines.Minus: return "-";
                    case ButtonPredefines.OK: return "OK";
                    case ButtonPredefines.Search: return "?";
                    case ButtonPredefines.Glyph: return Image == null ? "..." : "";
                    default: return "...";
                }
            }
        }
    }

    public class EditorButtonCollection : CollectionBase
    {
        public event EventHandler CollectionChanged;
        public EditorButton this[int index] => (EditorButton)List[index];
        public int Add(EditorButton b) { int i = List.Add(b); b.Index = i; Changed(); return i; }
        public void AddRange(EditorButton[] buttons) { foreach (var b in buttons) { List.Add(b); b.Index = List.Count - 1; } Changed(); }
        void Changed() => CollectionChanged?.Invoke(this, EventArgs.Empty);
        protected override void OnClearComplete() => Changed();
    }

    public class ButtonPressedEventArgs : EventArgs
    {
        public ButtonPressedEventArgs(EditorButton button) { Button = button; }
        public EditorButton Button { get; }
    }
    public delegate void ButtonPressedEventHandler(object sender, ButtonPressedEventArgs e);

    public class OpenLinkEventArgs : EventArgs
    {
        public OpenLinkEventArgs(object editValue) { EditValue = editValue; }
        public object EditValue { get; set; }
        public bool Handled { get; set; }
    }
    public delegate void OpenLinkEventHandler(object sender, OpenLinkEventArgs e);

    /// <summary>An item of an ImageComboBoxEdit: the text shown, the value held and an image index.</summary>
    public class ImageComboBoxItem
    {
        public ImageComboBoxItem() { }
        public ImageComboBoxItem(string description, object value, int imageIndex) { Description = description; Value = value; ImageIndex = imageIndex; }
        public ImageComboBoxItem(string description, object value) : this(description, value, -1) { }
        public ImageComboBoxItem(object value) : this(value == null ? "" : value.ToString(), value, -1) { }
        public string Description { get; set; }
        public object Value { get; set; }
        public int ImageIndex { get; set; } = -1;
        public override string ToString() => Description ?? (Value == null ? "" : Value.ToString());
    }

    /// <summary>A choice of a RadioGroup.</summary>
    public class RadioGroupItem
    {
        public RadioGroupItem() { }
        public RadioGroupItem(object value, string description) { Value = value; Description = description; }
        public RadioGroupItem(object value, string description, bool enabled) : this(value, description) { Enabled = enabled; }
        public object Value { get; set; }
        public string Description { get; set; }
        public bool Enabled { get; set; } = true;
        public override string ToString() => Description ?? "";
    }

    /// <summary>A list of items that tells its owner when it changes.</summary>
    public class NotifyingItemCollection<T> : CollectionBase, IList<T>
    {
        public event EventHandler CollectionChanged;
        protected void Changed() => CollectionChanged?.Invoke(this, EventArgs.Empty);
        public T this[int index] { get => (T)List[index]; set { List[index] = value; Changed(); } }
        public virtual int Add(T item) { int i = List.Add(item); Changed(); return i; }
        public void AddRange(T[] items) { foreach (var o in items) InnerList.Add(o); Changed(); }
        public void AddRange(ICollection items) { foreach (var o in items) InnerList.Add(o); Changed(); }
        public int IndexOf(T item) => List.IndexOf(item);
        public void Insert(int index, T item) { List.Insert(index, item); Changed(); }
        public bool Contains(T item) => List.Contains(item);
        public bool Remove(T item) { if (!List.Contains(item)) return false; List.Remove(item); Changed(); return true; }
        /// <summary>
        /// BeginUpdate does nothing in this stub, unlike the library, where changes made before
        /// EndUpdate are reported once. Here each Add, Insert, indexer set or Remove still raises
        /// CollectionChanged, and EndUpdate raises it once more.
        /// </summary>
        public void BeginUpdate() { }
        public void EndUpdate() => Changed();
        protected override void OnClearComplete() => Changed();
        protected override void OnRemoveComplete(int index, object value) => Changed();
        void ICollection<T>.Add(T item) => Add(item);
        public void CopyTo(T[] array, int arrayIndex) => InnerList.CopyTo(array, arrayIndex);
        bool ICollection<T>.IsReadOnly => false;
        IEnumerator<T> IEnumerable<T>.GetEnumerator() { foreach (T o in InnerList) yield return o; }
    }

    public class ComboBoxItemCollection : NotifyingItemCollection<object> { }

    public class ImageComboBoxItemCollection : NotifyingItemCollection<ImageComboBoxItem>
    {
        public int Add(object value) => base.Add(value as ImageComboBoxItem ?? new ImageComboBoxItem(value));
        public ImageComboBoxItem GetItem(object value)
        {
            foreach (ImageComboBoxItem it in InnerList) if (Equals(it.Value, value) || (it.Value != null && value != null && it.Value.ToString() == value.ToString())) return it;
            return null;
        }
    }

    public class RadioGroupItemCollection : NotifyingItemCollection<RadioGroupItem>
    {
        public int GetItemIndexByValue(object value)
        {
            for (int i = 0; i < Count; i++) if (Equals(this[i].Value, value) || (this[i].Value != null && value != null && this[i].Value.ToString() == value.ToString())) return i;
            return -1;
        }
    }
}
