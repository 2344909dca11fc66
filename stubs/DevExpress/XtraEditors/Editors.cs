// Stand-in for the DevExpress WinForms suite: the editors of DevExpress.XtraEditors, written from the
// program's callers. Each editor hosts the nearest Windows Forms control, holds its EditValue, applies
// its Properties (a RepositoryItem) and raises the events the program handles.
using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraEditors
{
    /// <summary>Base of all editors: EditValue, Properties and an inner WinForms control.</summary>
    [DefaultEvent("EditValueChanged")]
    public class BaseEdit : Control, ISupportInitialize
    {
        RepositoryItem properties;
        object editValue;
        protected Control inner;
        protected int updating;

        public event EventHandler EditValueChanged;

        public BaseEdit()
        {
            properties = CreateRepositoryItem();
            properties.PropertiesChanged += PropertiesChangedHandler;
            inner = CreateInner();
            if (inner != null)
            {
                inner.Dock = DockStyle.Fill;
                Controls.Add(inner);
                inner.KeyDown += (s, e) => OnKeyDown(e);
                inner.KeyPress += (s, e) => OnKeyPress(e);
                inner.KeyUp += (s, e) => OnKeyUp(e);
                inner.Click += (s, e) => OnClick(e);
                inner.DoubleClick += (s, e) => OnDoubleClick(e);
                inner.MouseDown += (s, e) => OnMouseDown(e);
                inner.MouseUp += (s, e) => OnMouseUp(e);
                inner.GotFocus += (s, e) => OnGotFocus(e);
                inner.LostFocus += (s, e) => OnLostFocus(e);
            }
            Size = DefaultSize;
        }

        protected override Size DefaultSize => new Size(100, 20);
        protected virtual RepositoryItem CreateRepositoryItem() => new RepositoryItem();
        protected virtual Control CreateInner() => null;

        public RepositoryItem Properties => properties;
        protected RepositoryItem PropertiesCore => properties;

        internal void SetProperties(RepositoryItem item)
        {
            if (item == null || item == properties) return;
            properties.PropertiesChanged -= PropertiesChangedHandler;
            properties = item;
            properties.PropertiesChanged += PropertiesChangedHandler;
            ApplyProperties();
        }

        void PropertiesChangedHandler(object sender, EventArgs e) => ApplyProperties();

        /// <summary>Puts the Properties on the inner control.</summary>
        protected virtual void ApplyProperties()
        {
            properties.Appearance.ApplyTo(this);
            if (inner != null) properties.Appearance.ApplyTo(inner);
            UpdateInner();
        }

        protected override void OnHandleCreated(EventArgs e)
        {
            base.OnHandleCreated(e);
            ApplyProperties();
        }

        /// <summary>
        /// Unlike the real editor, BeginInit holds nothing back here. Properties set between
        /// BeginInit and EndInit are applied as each one changes, and EndInit applies them all
        /// again.
        /// </summary>
        public void BeginInit() { }
        public void EndInit() => ApplyProperties();

        [Bindable(true)]
        public virtual object EditValue
        {
            get => editValue;
            set => SetValue(value, true);
        }

        /// <summary>Sets the value (from code or from the inner control) and raises the events.</summary>
        protected bool SetValue(object value, bool showInInner)
        {
            if (value is DBNull) value = null;
            if (Equals(editValue, value)) return false;
            editValue = value;
            if (showInInner) UpdateInner();
            OnEditValueChanged();
            return true;
        }

        /// <summary>Sets the value from the inner control (no write-back to it).</summary>
        protected void SetValueFromInner(object value)
        {
            if (updating > 0) return;
            updating++;
            try { SetValue(value, false); } finally { updating--; }
        }

        protected virtual void OnEditValueChanged()
        {
            EditValueChanged?.Invoke(this, EventArgs.Empty);
            properties.RaiseEditValueChanged(this, EventArgs.Empty);
        }

        /// <summary>Shows EditValue in the inner control.</summary>
        protected void UpdateInner()
        {
            if (updating > 0) return;
            updating++;
            try { UpdateInnerCore(); } finally { updating--; }
        }
        protected virtual void UpdateInnerCore() { }

        public object MenuManager { get; set; }
        public virtual bool ReadOnly { get => properties.ReadOnly; set => properties.ReadOnly = value; }
        public BorderStyles BorderStyle { get => properties.BorderStyle; set => properties.BorderStyle = value; }

        public virtual string EditText => properties.GetDisplayText(editValue);
        // Mono's Control constructor reads Text before Properties and the inner control exist.
        public override string Text
        {
            get => inner != null ? inner.Text : properties?.GetDisplayText(editValue);
            set => EditValue = value;
        }

        public new bool Focus() => inner != null && inner.CanFocus ? inner.Focus() : base.Focus();
        public virtual void SelectAll() { if (inner is TextBoxBase tb) tb.SelectAll(); }
    }

    /// <summary>A one-line text editor on a TextBox.</summary>
    public class TextEdit : BaseEdit
    {
        public TextEdit() { }
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemTextEdit();
        public new RepositoryItemTextEdit Properties => (RepositoryItemTextEdit)PropertiesCore;

        protected TextBox TextBox => inner as TextBox;

        protected override Control CreateInner()
        {
            var tb = new TextBox();
            tb.TextChanged += (s, e) => { if (updating == 0) SetValueFromInner(InnerToValue(tb.Text)); base.OnTextChanged(e); };
            tb.KeyPress += MaskKeyPress;
            return tb;
        }

        /// <summary>The value the text typed stands for: numbers for a numeric mask, else the text.</summary>
        protected virtual object InnerToValue(string text)
        {
            var p = Properties;
            if (p.Mask.MaskType == Mask.MaskType.Numeric)
            {
                if (text.Trim() == "") return null;
                if (decimal.TryParse(text, NumberStyles.Any, CultureInfo.CurrentCulture, out var d)) return d;
            }
            if (p.Mask.MaskType == Mask.MaskType.DateTime)
            {
                if (text.Trim() == "") return null;
                if (DateTime.TryParse(text, out var dt)) return dt;
            }
            return text;
        }

        /// <summary>
        /// Only a numeric mask filters typing here, and only one character at a time. A character
        /// is let through when it is a digit, the decimal or group separator, or the negative sign,
        /// so "1.2.3" can still be typed. The real TextEdit enforces every mask type and its
        /// EditMask. In this stub, a DateTime or any other mask lets every key through.
        /// </summary>
        void MaskKeyPress(object sender, KeyPressEventArgs e)
        {
            if (e.Handled || char.IsControl(e.KeyChar)) return;
            if (Properties.Mask.MaskType == Mask.MaskType.Numeric)
            {
                var nf = CultureInfo.CurrentCulture.NumberFormat;
                string ch = e.KeyChar.ToString();
                if (!char.IsDigit(e.KeyChar) && ch != nf.NumberDecimalSeparator && ch != nf.NegativeSign && ch != nf.NumberGroupSeparator)
                    e.Handled = true;
            }
        }

        protected override void ApplyProperties()
        {
            var tb = TextBox;
            if (tb != null)
            {
                tb.ReadOnly = Properties.ReadOnly;
                if (Properties.MaxLength > 0) tb.MaxLength = Properties.MaxLength;
                if (Properties.PasswordChar != '\0') tb.PasswordChar = Properties.PasswordChar;
                tb.UseSystemPasswordChar = Properties.UseSystemPasswordChar;
                tb.CharacterCasing = (System.Windows.Forms.CharacterCasing)(int)Properties.CharacterCasing;
                tb.BorderStyle = Properties.BorderStyle == BorderStyles.NoBorder ? System.Windows.Forms.BorderStyle.None
                    : Properties.BorderStyle == BorderStyles.Simple ? System.Windows.Forms.BorderStyle.FixedSingle : System.Windows.Forms.BorderStyle.Fixed3D;
                var h = Properties.Appearance.TextOptions.HAlignment;
                tb.TextAlign = h == HorzAlignment.Center ? HorizontalAlignment.Center : h == HorzAlignment.Far ? HorizontalAlignment.Right : HorizontalAlignment.Left;
            }
            base.ApplyProperties();
        }

        protected override void UpdateInnerCore()
        {
            if (inner is TextBox tb)
            {
                var v = EditValue;
                tb.Text = v is string s ? s : Properties.GetDisplayText(v);
            }
        }

        public override string Text { get => inner?.Text; set { if (inner is TextBox) inner.Text = value ?? ""; else base.Text = value; } }
        public int SelectionStart { get => (inner as TextBoxBase)?.SelectionStart ?? 0; set { if (inner is TextBoxBase t) t.SelectionStart = value; } }
        public int SelectionLength { get => (inner as TextBoxBase)?.SelectionLength ?? 0; set { if (inner is TextBoxBase t) t.SelectionLength = value; } }
        public void Select(int start, int length) { if (inner is TextBoxBase t) t.Select(start, length); }
    }

    /// <summary>A text editor with buttons at its right that raise ButtonClick.</summary>
    public class ButtonEdit : TextEdit
    {
        readonly FlowLayoutPanel buttonPanel;
        public event ButtonPressedEventHandler ButtonClick;

        public ButtonEdit()
        {
            buttonPanel = new FlowLayoutPanel { Dock = DockStyle.Right, AutoSize = true, AutoSizeMode = AutoSizeMode.GrowAndShrink, WrapContents = false, Margin = Padding.Empty, Padding = Padding.Empty };
            Controls.Add(buttonPanel);
            buttonPanel.SendToBack();
            if (inner != null) inner.BringToFront();
            Properties.Buttons.CollectionChanged += (s, e) => BuildButtons();
        }
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemButtonEdit();
        public new RepositoryItemButtonEdit Properties => (RepositoryItemButtonEdit)PropertiesCore;

        /// <summary>True where the inner control draws its own drop-down button.</summary>
        protected virtual bool ShowsButtons => true;

        void BuildButtons()
        {
            if (buttonPanel == null) return;
            buttonPanel.Controls.Clear();
            if (!ShowsButtons) return;
            foreach (EditorButton eb in Properties.Buttons)
            {
                if (!eb.Visible) continue;
                var b = new Button { Text = eb.DisplayText, Image = eb.Image, Width = 22, Height = Math.Max(18, Height - 2), Margin = Padding.Empty, Enabled = eb.Enabled, FlatStyle = FlatStyle.System, Tag = eb };
                b.Click += (s, e) => PerformClick(eb);
                buttonPanel.Controls.Add(b);
            }
        }

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            if (TextBox != null && Properties.TextEditStyle != TextEditStyles.Standard) TextBox.ReadOnly = true;
            BuildButtons();
        }

        public void PerformClick(EditorButton button)
        {
            if (Properties.ReadOnly || !Enabled) return;
            var e = new ButtonPressedEventArgs(button);
            OnClickButton(e);
        }

        protected virtual void OnClickButton(ButtonPressedEventArgs e)
        {
            ButtonClick?.Invoke(this, e);
            Properties.RaiseButtonClick(this, e);
        }
    }

    /// <summary>A text editor on a multi-line TextBox.</summary>
    public class MemoEdit : TextEdit
    {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemMemoEdit();
        protected override Control CreateInner()
        {
            var tb = (TextBox)base.CreateInner();
            tb.Multiline = true; tb.ScrollBars = ScrollBars.Vertical; tb.AcceptsReturn = true; tb.WordWrap = true;
            return tb;
        }
        protected override Size DefaultSize => new Size(100, 96);
    }

    /// <summary>A ComboBox editor: EditValue is the item chosen, or the text typed.</summary>
    public class ComboBoxEdit : ButtonEdit
    {
        public event EventHandler SelectedIndexChanged;
        public event EventHandler SelectedValueChanged;
        public event CancelEventHandler QueryPopUp;
        public event EventHandler Popup;
        public event EventHandler Closed;

        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemComboBox();
        public new RepositoryItemComboBox Properties => (RepositoryItemComboBox)PropertiesCore;
        protected ComboBox Combo => (ComboBox)inner;
        protected override bool ShowsButtons => false;

        protected override Control CreateInner()
        {
            var cb = new ComboBox { DropDownStyle = ComboBoxStyle.DropDown, IntegralHeight = false };
            cb.SelectedIndexChanged += (s, e) =>
            {
                if (updating > 0) return;
                SetValueFromInner(ItemToValue(cb.SelectedIndex < 0 ? null : cb.SelectedItem));
                OnSelectedIndexChanged();
            };
            cb.TextUpdate += (s, e) => { if (updating == 0) SetValueFromInner(cb.Text); };
            cb.TextChanged += (s, e) => base.OnTextChanged(e);
            cb.DropDown += (s, e) =>
            {
                var q = new CancelEventArgs();
                QueryPopUp?.Invoke(this, q);
                if (q.Cancel || !Properties.RaiseQueryPopUp(this) || Properties.ReadOnly) { cb.BeginInvoke((Action)(() => cb.DroppedDown = false)); return; }
                Properties.RaiseDropDown(this);
                Popup?.Invoke(this, EventArgs.Empty);
                Properties.RaisePopup(this);
            };
            cb.DropDownClosed += (s, e) => { Closed?.Invoke(this, EventArgs.Empty); Properties.RaiseClosed(this); };
            return cb;
        }

        protected virtual void OnSelectedIndexChanged()
        {
            SelectedIndexChanged?.Invoke(this, EventArgs.Empty);
            SelectedValueChanged?.Invoke(this, EventArgs.Empty);
            Properties.RaiseSelectedIndexChanged(this);
        }

        protected virtual object ItemToValue(object item) => item;
        protected virtual IList SourceItems => Properties.Items;

        protected virtual int IndexOfValue(object v)
        {
            var items = SourceItems;
            if (v == null) return -1;
            int i = items.IndexOf(v);
            if (i >= 0) return i;
            for (int k = 0; k < items.Count; k++) if (items[k] != null && items[k].ToString() == v.ToString()) return k;
            return -1;
        }

        protected override void ApplyProperties()
        {
            var cb = Combo;
            if (cb != null && updating == 0)
            {
                updating++;
                try
                {
                    cb.DropDownStyle = Properties.TextEditStyle == TextEditStyles.Standard && !(this is ImageComboBoxEdit) ? ComboBoxStyle.DropDown : ComboBoxStyle.DropDownList;
                    cb.MaxDropDownItems = Math.Max(1, Properties.DropDownRows);
                    cb.Enabled = true;
                    cb.BeginUpdate();
                    cb.Items.Clear();
                    foreach (var it in SourceItems) cb.Items.Add(it ?? "");
                    cb.EndUpdate();
                }
                finally { updating--; }
            }
            base.ApplyProperties();
        }

        protected override void UpdateInnerCore()
        {
            var cb = Combo;
            int i = IndexOfValue(EditValue);
            if (i >= 0 && i < cb.Items.Count) cb.SelectedIndex = i;
            else
            {
                cb.SelectedIndex = -1;
                if (cb.DropDownStyle != ComboBoxStyle.DropDownList) cb.Text = EditValue == null ? "" : Properties.GetDisplayText(EditValue);
            }
        }

        public int SelectedIndex
        {
            get => Combo.SelectedIndex;
            set
            {
                var items = SourceItems;
                EditValue = value >= 0 && value < items.Count ? ItemToValue(items[value]) : null;
                if (value < 0) { updating++; try { Combo.SelectedIndex = -1; } finally { updating--; } }
                OnSelectedIndexChanged();
            }
        }

        public object SelectedItem
        {
            get { int i = Combo.SelectedIndex; return i >= 0 && i < SourceItems.Count ? SourceItems[i] : (Combo.DropDownStyle == ComboBoxStyle.DropDownList ? null : EditValue); }
            set { SelectedIndex = SourceItems.IndexOf(value); }
        }

        public override bool ReadOnly { get => base.ReadOnly; set { base.ReadOnly = value; } }
        public void ShowPopup() { if (!Properties.ReadOnly) Combo.DroppedDown = true; }
        public void ClosePopup() => Combo.DroppedDown = false;
        public bool IsPopupOpen => Combo.DroppedDown;
    }

    /// <summary>A ComboBox of ImageComboBoxItems: shows Description, EditValue is the item's Value.</summary>
    public class ImageComboBoxEdit : ComboBoxEdit
    {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemImageComboBox();
        public new RepositoryItemImageComboBox Properties => (RepositoryItemImageComboBox)PropertiesCore;
        protected override IList SourceItems => Properties.Items;
        protected override object ItemToValue(object item) => (item as ImageComboBoxItem)?.Value;
        protected override int IndexOfValue(object v)
        {
            var it = Properties.Items.GetItem(v);
            return it == null ? -1 : Properties.Items.IndexOf(it);
        }
        public new ImageComboBoxItem SelectedItem { get => base.SelectedItem as ImageComboBoxItem; set => base.SelectedItem = value; }
    }

    /// <summary>Reads rows and member values of a data source (DataTable, DataView, BindingSource, list).</summary>
    internal static class LookUpEditBase
    {
        internal static IList RowsOf(object ds)
        {
            var list = new ArrayList();
            if (ds is DataSet dset && dset.Tables.Count > 0) ds = dset.Tables[0];
            if (ds is DataTable dt) ds = dt.DefaultView;
            if (ds is IListSource ls) ds = ls.GetList();
            if (ds is IEnumerable en) foreach (var o in en) list.Add(o);
            return list;
        }

        internal static object ValueOf(object row, string member)
        {
            if (row == null) return null;
            if (string.IsNullOrEmpty(member)) return row;
            if (row is DataRowView drv) return drv.Row.Table.Columns.Contains(member) ? drv[member] : null;
            if (row is DataRow dr) return dr.Table.Columns.Contains(member) ? dr[member] : null;
            var pd = TypeDescriptor.GetProperties(row).Find(member, true);
            return pd?.GetValue(row);
        }
    }

    /// <summary>A date editor on a DateTimePicker; an empty EditValue shows a blank box.</summary>
    public class DateEdit : ButtonEdit
    {
        public event EventHandler DateTimeChanged;
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemDateEdit();
        public new RepositoryItemDateEdit Properties => (RepositoryItemDateEdit)PropertiesCore;
        protected override bool ShowsButtons => false;
        protected DateTimePicker Picker => (DateTimePicker)inner;
        protected virtual string DefaultFormat => CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern;

        protected override Control CreateInner()
        {
            var p = new DateTimePicker { Format = DateTimePickerFormat.Custom };
            p.ValueChanged += (s, e) => { if (updating == 0) { SetValueFromInner(Round(p.Value)); ShowFormat(); } };
            return p;
        }

        protected virtual object Round(DateTime d) => d;

        string FormatString
        {
            get
            {
                var f = base.Properties.DisplayFormat.FormatString;
                if (string.IsNullOrEmpty(f)) f = base.Properties.EditFormat.FormatString;
                if (string.IsNullOrEmpty(f)) f = base.Properties.Mask.EditMask;
                if (string.IsNullOrEmpty(f)) return DefaultFormat;
                if (f.Length == 1)
                {
                    var dtf = CultureInfo.CurrentCulture.DateTimeFormat;
                    switch (f)
                    {
                        case "d": return dtf.ShortDatePattern;
                        case "D": return dtf.LongDatePattern;
                        case "t": return dtf.ShortTimePattern;
                        case "T": return dtf.LongTimePattern;
                        case "g": return dtf.ShortDatePattern + " " + dtf.ShortTimePattern;
                        case "G": return dtf.ShortDatePattern + " " + dtf.LongTimePattern;
                        case "f": return dtf.LongDatePattern + " " + dtf.ShortTimePattern;
                    }
                }
                if (f.StartsWith("{0:")) f = f.Substring(3).TrimEnd('}');
                return f;
            }
        }

        void ShowFormat() => Picker.CustomFormat = EditValue == null ? " " : FormatString;

        protected override void ApplyProperties()
        {
            if (Picker != null) Picker.Enabled = !base.Properties.ReadOnly;
            base.ApplyProperties();
        }

        protected override void UpdateInnerCore()
        {
            var v = EditValue;
            DateTime d;
            if (v is DateTime dt) d = dt;
            else if (v != null && DateTime.TryParse(v.ToString(), out var pd)) d = pd;
            else d = DateTime.Now;
            if (d < Picker.MinDate) d = Picker.MinDate;
            if (d > Picker.MaxDate) d = Picker.MaxDate;
            Picker.Value = d;
            ShowFormat();
        }

        protected override void OnEditValueChanged()
        {
            base.OnEditValueChanged();
            DateTimeChanged?.Invoke(this, EventArgs.Empty);
        }

        public DateTime DateTime
        {
            get
            {
                var v = EditValue;
                if (v is DateTime d) return d;
                if (v != null && DateTime.TryParse(v.ToString(), out var p)) return p;
                return DateTime.MinValue;
            }
            set => EditValue = value == DateTime.MinValue ? (object)null : value;
        }

        public override string Text { get => EditValue == null ? "" : DateTime.ToString(FormatString); set => EditValue = string.IsNullOrEmpty(value) ? null : value; }
        /// <summary>
        /// The real DateEdit opens its calendar drop-down from ShowPopup and closes it from
        /// ClosePopup. In this stub both do nothing, and the calendar opens only when the user
        /// clicks the DateTimePicker.
        /// </summary>
        public void ShowPopup() { }
        public void ClosePopup() { }
    }

    /// <summary>A time editor: a DateTimePicker with up/down buttons.</summary>
    public class TimeEdit : DateEdit
    {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemTimeEdit();
        public new RepositoryItemTimeEdit Properties => (RepositoryItemTimeEdit)PropertiesCore;
        protected override string DefaultFormat => !string.IsNullOrEmpty(Properties.Mask.EditMask) && Properties.Mask.EditMask.Length > 1 ? Properties.Mask.EditMask : CultureInfo.CurrentCulture.DateTimeFormat.LongTimePattern;
        protected override Control CreateInner()
        {
            var p = (DateTimePicker)base.CreateInner();
            p.ShowUpDown = true;
            return p;
        }
        public DateTime Time { get => DateTime; set => DateTime = value; }
    }

    /// <summary>A number editor on a NumericUpDown; Properties.MinValue = MaxValue = 0 means no limits.</summary>
    public class SpinEdit : ButtonEdit
    {
        public event EventHandler ValueChanged;
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemSpinEdit();
        public new RepositoryItemSpinEdit Properties => (RepositoryItemSpinEdit)PropertiesCore;
        protected override bool ShowsButtons => false;
        protected NumericUpDown Spin => (NumericUpDown)inner;

        protected override Control CreateInner()
        {
            var n = new SpinBox(this) { Minimum = decimal.MinValue, Maximum = decimal.MaxValue, DecimalPlaces = 0 };
            n.ValueChanged += (s, e) => { if (updating == 0) SetValueFromInner(n.Value); };
            // What is typed is the value at once: Mono takes it only on leaving the box, and not while it is empty
            n.TextChanged += (s, e) => { if (updating == 0 && decimal.TryParse(n.Text, out var d)) SetValueFromInner(Math.Min(Math.Max(d, n.Minimum), n.Maximum)); };
            return n;
        }

        protected override void ApplyProperties()
        {
            var n = Spin;
            if (n != null && updating == 0)
            {
                updating++;
                try
                {
                    var p = Properties;
                    bool limits = p.MinValue != 0 || p.MaxValue != 0;
                    n.Minimum = limits ? p.MinValue : -999999999999m;
                    n.Maximum = limits ? Math.Max(p.MinValue, p.MaxValue) : 999999999999m;
                    n.DecimalPlaces = p.IsFloatValue ? Decimals(p.Mask.EditMask, p.DisplayFormat.FormatString) : 0;
                    n.Increment = p.Increment;
                    n.ReadOnly = p.ReadOnly;
                    n.InterceptArrowKeys = !p.ReadOnly;
                    var h = p.Appearance.TextOptions.HAlignment;
                    n.TextAlign = h == HorzAlignment.Center ? HorizontalAlignment.Center : h == HorzAlignment.Near ? HorizontalAlignment.Left : HorizontalAlignment.Right;
                }
                finally { updating--; }
            }
            base.ApplyProperties();
        }

        static int Decimals(string mask, string fmt)
        {
            foreach (var f in new[] { mask, fmt })
            {
                if (string.IsNullOrEmpty(f)) continue;
                if (f.Length >= 2 && "nNfF".IndexOf(f[0]) >= 0 && int.TryParse(f.Substring(1), out int k)) return k;
                if ("dD".IndexOf(f[0]) >= 0) return 0;
                int dot = f.IndexOf('.');
                if (dot >= 0) return f.Length - dot - 1;
                if (f.Trim('0', '#', ',') == "") return 0;
            }
            return 2;
        }

        protected override void UpdateInnerCore()
        {
            decimal d = 0;
            var v = EditValue;
            if (v != null) { try { d = Convert.ToDecimal(v); } catch (Exception) { d = 0; } }
            if (d < Spin.Minimum) d = Spin.Minimum;
            if (d > Spin.Maximum) d = Spin.Maximum;
            Spin.Value = d;
            if (v == null) Spin.Text = "";
        }

        /// <summary>A NumericUpDown that shows nothing while its editor holds no value, so that
        /// what is typed into it replaces an empty box.</summary>
        sealed class SpinBox : NumericUpDown
        {
            readonly SpinEdit owner;
            // Mono docks the text box before the arrows, under them: a number aligned right hid its last digits
            internal SpinBox(SpinEdit owner) { this.owner = owner; Controls[0].SendToBack(); }
            protected override void UpdateEditText()
            {
                if (owner != null && owner.EditValue == null) { ChangingText = true; Text = ""; }
                else base.UpdateEditText();
            }
        }

        protected override void OnEditValueChanged()
        {
            base.OnEditValueChanged();
            ValueChanged?.Invoke(this, EventArgs.Empty);
        }

        public decimal Value
        {
            get { var v = EditValue; if (v == null) return 0; try { return Convert.ToDecimal(v); } catch (Exception) { return 0; } }
            set => EditValue = value;
        }
        public override string Text { get => Spin?.Text; set => EditValue = string.IsNullOrEmpty(value) ? 0m : Convert.ToDecimal(value); }
    }

    /// <summary>A check box editor: Checked, CheckState, EditValue (ValueChecked/ValueUnchecked).</summary>
    public class CheckEdit : BaseEdit
    {
        public event EventHandler CheckedChanged;
        public event EventHandler CheckStateChanged;
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemCheckEdit();
        public new RepositoryItemCheckEdit Properties => (RepositoryItemCheckEdit)PropertiesCore;
        protected CheckBox Box => (CheckBox)inner;

        public CheckEdit() { EditValue = false; }

        protected override Control CreateInner()
        {
            var c = new CheckBox { AutoSize = false, UseVisualStyleBackColor = true };
            EventHandler h = (s, e) =>
            {
                if (updating > 0) return;
                var p = Properties;
                SetValueFromInner(c.CheckState == CheckState.Checked ? p.ValueChecked : c.CheckState == CheckState.Unchecked ? p.ValueUnchecked : p.ValueGrayed);
            };
            // Mono raises only CheckedChanged when Checked is set, only CheckStateChanged when CheckState is
            c.CheckStateChanged += h;
            c.CheckedChanged += h;
            return c;
        }

        protected override void ApplyProperties()
        {
            if (Box != null)
            {
                Box.Text = Properties.Caption ?? "";
                Box.ThreeState = Properties.AllowGrayed;
                Box.AutoCheck = !Properties.ReadOnly;
                Box.TextAlign = Properties.Appearance.TextOptions.ToContentAlignment();
            }
            base.ApplyProperties();
        }

        protected override void UpdateInnerCore() => Box.CheckState = CheckState;

        protected override void OnEditValueChanged()
        {
            base.OnEditValueChanged();
            CheckedChanged?.Invoke(this, EventArgs.Empty);
            Properties.RaiseCheckedChanged(this);
            CheckStateChanged?.Invoke(this, EventArgs.Empty);
        }

        static bool Same(object a, object b) => Equals(a, b) || (a != null && b != null && a.ToString() == b.ToString());

        public CheckState CheckState
        {
            get
            {
                var v = EditValue; var p = Properties;
                if (Same(v, p.ValueChecked) || (v is bool b && b)) return CheckState.Checked;
                if (Same(v, p.ValueUnchecked) || v is bool) return CheckState.Unchecked;
                return p.AllowGrayed || p.NullStyle == StyleIndeterminate.Grayed ? CheckState.Indeterminate : CheckState.Unchecked;
            }
            set
            {
                var p = Properties;
                EditValue = value == CheckState.Checked ? p.ValueChecked : value == CheckState.Unchecked ? p.ValueUnchecked : p.ValueGrayed;
            }
        }

        public bool Checked
        {
            get => CheckState == CheckState.Checked;
            set => EditValue = value ? Properties.ValueChecked : Properties.ValueUnchecked;
        }

        public override string Text { get => Properties?.Caption; set => Properties.Caption = value; }
        protected override Size DefaultSize => new Size(75, 19);
    }

    /// <summary>A set of radio buttons from Properties.Items; EditValue is the chosen item's Value.</summary>
    public class RadioGroup : BaseEdit
    {
        public event EventHandler SelectedIndexChanged;
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemRadioGroup();
        public new RepositoryItemRadioGroup Properties => (RepositoryItemRadioGroup)PropertiesCore;
        protected override Control CreateInner() => new TableLayoutPanel { Margin = Padding.Empty };
        TableLayoutPanel Table => (TableLayoutPanel)inner;

        protected override void ApplyProperties()
        {
            var t = Table;
            if (t != null && updating == 0)
            {
                t.SuspendLayout();
                t.Controls.Clear();
                t.ColumnStyles.Clear(); t.RowStyles.Clear();
                int n = Properties.Items.Count;
                int cols = Properties.Columns > 0 ? Properties.Columns : (Width > Height * 2 && n > 0 && Width / Math.Max(1, n) > 60 ? n : 1);
                int rowsN = n == 0 ? 1 : (n + cols - 1) / cols;
                t.ColumnCount = cols; t.RowCount = rowsN;
                for (int c = 0; c < cols; c++) t.ColumnStyles.Add(new ColumnStyle(SizeType.Percent, 100f / cols));
                for (int r = 0; r < rowsN; r++) t.RowStyles.Add(new RowStyle(SizeType.Percent, 100f / rowsN));
                for (int i = 0; i < n; i++)
                {
                    var item = Properties.Items[i];
                    var rb = new RadioButton { Text = item.Description, Enabled = item.Enabled && !Properties.ReadOnly, Dock = DockStyle.Fill, AutoSize = false, Tag = i, Margin = Padding.Empty };
                    int idx = i;
                    rb.CheckedChanged += (s, e) => { if (updating == 0 && rb.Checked && selIndex != idx) { selIndex = idx; SetValueFromInner(Properties.Items[idx].Value); SelectedIndexChanged?.Invoke(this, EventArgs.Empty); Properties.RaiseSelectedIndexChanged(this); } };
                    rb.Click += (s, e) => OnClick(e);
                    t.Controls.Add(rb, i % cols, i / cols);
                }
                t.ResumeLayout();
            }
            base.ApplyProperties();
        }

        int selIndex = -1;

        /// <summary>The chosen item is kept by index, so items whose values are alike stay apart.</summary>
        protected override void UpdateInnerCore()
        {
            var items = Properties.Items;
            var v = EditValue;
            bool keep = selIndex >= 0 && selIndex < items.Count && (Equals(items[selIndex].Value, v) || (v != null && items[selIndex].Value?.ToString() == v.ToString()));
            if (!keep) selIndex = v == null ? -1 : items.GetItemIndexByValue(v);
            foreach (Control c in Table.Controls) if (c is RadioButton rb) rb.Checked = (int)rb.Tag == selIndex;
        }

        public int SelectedIndex
        {
            get => selIndex;
            set
            {
                if (value < 0 || value >= Properties.Items.Count) value = -1;
                if (value == selIndex) return;
                selIndex = value;
                if (!SetValue(value >= 0 ? Properties.Items[value].Value : null, true)) UpdateInner();
                SelectedIndexChanged?.Invoke(this, EventArgs.Empty);
                Properties.RaiseSelectedIndexChanged(this);
            }
        }
        protected override Size DefaultSize => new Size(100, 96);
    }

    /// <summary>A link: shows Text (or Properties.Caption) and raises OpenLink when clicked.</summary>
    public class HyperLinkEdit : ButtonEdit
    {
        public event OpenLinkEventHandler OpenLink;
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemHyperLinkEdit();
        public new RepositoryItemHyperLinkEdit Properties => (RepositoryItemHyperLinkEdit)PropertiesCore;
        protected override bool ShowsButtons => false;
        LinkLabel Link => (LinkLabel)inner;

        protected override Control CreateInner()
        {
            var l = new LinkLabel { AutoSize = false, TextAlign = ContentAlignment.MiddleLeft };
            l.LinkClicked += (s, e) => PerformOpenLink();
            return l;
        }

        /// <summary>
        /// When no handler sets Handled, the real HyperLinkEdit opens EditValue as a link itself.
        /// This stub only raises OpenLink and the repository's event and never reads Handled, so
        /// nothing is opened unless a handler does it.
        /// </summary>
        public void PerformOpenLink()
        {
            if (!Enabled) return;
            var e = new OpenLinkEventArgs(EditValue);
            OpenLink?.Invoke(this, e);
            Properties.RaiseOpenLink(this, e);
        }

        protected override void ApplyProperties()
        {
            var l = Link;
            if (l != null)
            {
                if (!Properties.LinkColor.IsEmpty) l.LinkColor = Properties.LinkColor;
                if (Properties.Image != null) { l.Image = Properties.Image; l.ImageAlign = ContentAlignment.MiddleLeft; l.Padding = new Padding(Properties.Image.Width + 2, 0, 0, 0); }
                l.TextAlign = Properties.Appearance.TextOptions.HAlignment == HorzAlignment.Center ? ContentAlignment.MiddleCenter : ContentAlignment.MiddleLeft;
            }
            base.ApplyProperties();
            if (l != null && !Properties.Appearance.ForeColor.IsEmpty) l.LinkColor = Properties.Appearance.ForeColor;
        }

        protected override void UpdateInnerCore()
        {
            Link.Text = !string.IsNullOrEmpty(Properties.Caption) ? Properties.Caption : Properties.GetDisplayText(EditValue);
        }

        public override string Text { get => Link?.Text; set => EditValue = value; }
    }

    /// <summary>A slider on a TrackBar; EditValue/Value is its position.</summary>
    public class TrackBarControl : BaseEdit
    {
        public event EventHandler ValueChanged;
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemTrackBar();
        public new RepositoryItemTrackBar Properties => (RepositoryItemTrackBar)PropertiesCore;
        TrackBar Bar => inner as TrackBar;

        public TrackBarControl() { EditValue = 0; }

        protected override Control CreateInner()
        {
            var t = new TrackBar { TickStyle = TickStyle.BottomRight };
            t.ValueChanged += (s, e) => { if (updating == 0) SetValueFromInner(t.Value); };
            return t;
        }

        protected override void ApplyProperties()
        {
            var t = Bar;
            if (t != null && updating == 0)
            {
                updating++;
                try
                {
                    t.Minimum = Properties.Minimum; t.Maximum = Math.Max(Properties.Minimum, Properties.Maximum);
                    t.TickFrequency = Math.Max(1, Properties.TickFrequency);
                    t.SmallChange = Properties.SmallChange; t.LargeChange = Properties.LargeChange;
                    t.Orientation = Properties.Orientation;
                    t.Enabled = !Properties.ReadOnly;
                }
                finally { updating--; }
            }
            base.ApplyProperties();
        }

        protected override void UpdateInnerCore()
        {
            Bar.Value = Math.Max(Bar.Minimum, Math.Min(Bar.Maximum, Value));
        }

        protected override void OnEditValueChanged()
        {
            base.OnEditValueChanged();
            ValueChanged?.Invoke(this, EventArgs.Empty);
        }

        public int Value
        {
            get { var v = EditValue; if (v == null) return 0; try { return Convert.ToInt32(v); } catch (Exception) { return 0; } }
            set => EditValue = Math.Max(Properties.Minimum, Math.Min(Math.Max(Properties.Minimum, Properties.Maximum), value));
        }
        protected override Size DefaultSize => new Size(104, 45);
    }

    /// <summary>A range slider: two TrackBars, one for the minimum, one for the maximum.</summary>
    public class RangeTrackBarControl : BaseEdit
    {
        public event EventHandler ValueChanged;
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemRangeTrackBar();
        public new RepositoryItemRangeTrackBar Properties => (RepositoryItemRangeTrackBar)PropertiesCore;
        TrackBar lo, hi;

        public RangeTrackBarControl() { EditValue = new TrackBarRange(0, 0); }

        protected override Control CreateInner()
        {
            var p = new TableLayoutPanel { ColumnCount = 1, RowCount = 2, Margin = Padding.Empty };
            p.RowStyles.Add(new RowStyle(SizeType.Percent, 50)); p.RowStyles.Add(new RowStyle(SizeType.Percent, 50));
            lo = new TrackBar { Dock = DockStyle.Fill, TickStyle = TickStyle.None };
            hi = new TrackBar { Dock = DockStyle.Fill, TickStyle = TickStyle.BottomRight };
            EventHandler h = (s, e) =>
            {
                if (updating > 0) return;
                if (s == lo && lo.Value > hi.Value) hi.Value = lo.Value;
                if (s == hi && hi.Value < lo.Value) lo.Value = hi.Value;
                SetValueFromInner(new TrackBarRange(lo.Value, hi.Value));
            };
            lo.ValueChanged += h; hi.ValueChanged += h;
            p.Controls.Add(lo, 0, 0); p.Controls.Add(hi, 0, 1);
            return p;
        }

        protected override void ApplyProperties()
        {
            if (lo != null && updating == 0)
            {
                updating++;
                try
                {
                    foreach (var t in new[] { lo, hi })
                    {
                        t.Minimum = Properties.Minimum; t.Maximum = Math.Max(Properties.Minimum, Properties.Maximum);
                        t.TickFrequency = Math.Max(1, Properties.TickFrequency);
                        t.SmallChange = Properties.SmallChange; t.LargeChange = Properties.LargeChange;
                        t.Enabled = !Properties.ReadOnly;
                    }
                }
                finally { updating--; }
            }
            base.ApplyProperties();
        }

        protected override void UpdateInnerCore()
        {
            var r = Value;
            lo.Value = Math.Max(lo.Minimum, Math.Min(lo.Maximum, r.Minimum));
            hi.Value = Math.Max(hi.Minimum, Math.Min(hi.Maximum, r.Maximum));
        }

        protected override void OnEditValueChanged()
        {
            base.OnEditValueChanged();
            ValueChanged?.Invoke(this, EventArgs.Empty);
        }

        public TrackBarRange Value
        {
            get => EditValue is TrackBarRange r ? r : new TrackBarRange(0, 0);
            set => EditValue = value;
        }
        protected override Size DefaultSize => new Size(104, 60);
    }

    /// <summary>A text box whose button drops down Properties.PopupControl.</summary>
    public class PopupContainerEdit : ButtonEdit
    {
        public event CancelEventHandler QueryPopUp;
        public event EventHandler Popup;
        public event EventHandler Closed;
        ToolStripDropDown dropDown;

        public PopupContainerEdit()
        {
            if (TextBox != null) TextBox.Click += (s, e) => ShowPopup();
        }
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemPopupContainerEdit();
        public new RepositoryItemPopupContainerEdit Properties => (RepositoryItemPopupContainerEdit)PropertiesCore;

        protected override void ApplyProperties()
        {
            base.ApplyProperties();
            if (TextBox != null) TextBox.ReadOnly = true;
        }

        protected override void OnClickButton(ButtonPressedEventArgs e)
        {
            base.OnClickButton(e);
            ShowPopup();
        }

        public void ShowPopup()
        {
            var pc = Properties.PopupControl;
            if (pc == null || Properties.ReadOnly) return;
            var q = new CancelEventArgs();
            QueryPopUp?.Invoke(this, q);
            if (q.Cancel || !Properties.RaiseQueryPopUp(this)) return;
            ClosePopup();
            var size = pc.Size;
            var savedParent = pc.Parent;
            savedParent?.Controls.Remove(pc);
            pc.Visible = true;
            var host = new ToolStripControlHost(pc) { AutoSize = false, Size = size, Margin = Padding.Empty, Padding = Padding.Empty };
            dropDown = new ToolStripDropDown { Padding = Padding.Empty, AutoClose = Properties.CloseOnOuterMouseClick };
            dropDown.Items.Add(host);
            dropDown.Closed += (s, e) =>
            {
                var dd = (ToolStripDropDown)s;
                dd.Items.Clear();
                pc.Visible = false;
                if (savedParent != null && !savedParent.IsDisposed) savedParent.Controls.Add(pc);
                if (dropDown == dd) dropDown = null;
                Closed?.Invoke(this, EventArgs.Empty);
                Properties.RaiseClosed(this);
            };
            Popup?.Invoke(this, EventArgs.Empty);
            Properties.RaisePopup(this);
            dropDown.Show(this, new Point(0, Height));
        }

        public void ClosePopup()
        {
            if (dropDown != null) { var d = dropDown; dropDown = null; d.Close(); }
        }
        public bool IsPopupOpen => dropDown != null;
    }

    /// <summary>The panel a PopupContainerEdit drops down.</summary>
    public class PopupContainerControl : PanelControl
    {
        public PopupContainerControl() { Visible = false; }
        public PopupContainerEdit OwnerEdit { get; set; }
    }

    /// <summary>A list box on ListBox.</summary>
    public class ListBoxControl : BaseStyleControl
    {
        readonly ListBox list = new ListBox { Dock = DockStyle.Fill, IntegralHeight = false };
        public event EventHandler SelectedIndexChanged;
        public event EventHandler SelectedValueChanged;

        public ListBoxControl()
        {
            Controls.Add(list);
            list.SelectedIndexChanged += (s, e) => { SelectedIndexChanged?.Invoke(this, e); SelectedValueChanged?.Invoke(this, e); };
            list.Click += (s, e) => OnClick(e);
            list.DoubleClick += (s, e) => OnDoubleClick(e);
            list.MouseUp += (s, e) => OnMouseUp(e);
            list.MouseDown += (s, e) => OnMouseDown(e);
            list.KeyDown += (s, e) => OnKeyDown(e);
            list.KeyPress += (s, e) => OnKeyPress(e);
            Size = new Size(120, 95);
        }

        public ListBox.ObjectCollection Items => list.Items;
        public object DataSource { get => list.DataSource; set => list.DataSource = value; }
        public string DisplayMember { get => list.DisplayMember; set => list.DisplayMember = value; }
        public string ValueMember { get => list.ValueMember; set => list.ValueMember = value; }
        public int SelectedIndex { get => list.SelectedIndex; set => list.SelectedIndex = value; }
        public object SelectedItem { get => list.SelectedItem; set => list.SelectedItem = value; }
        public object SelectedValue { get => list.SelectedValue; set => list.SelectedValue = value; }
        public ListBox.SelectedObjectCollection SelectedItems => list.SelectedItems;
        public ListBox.SelectedIndexCollection SelectedIndices => list.SelectedIndices;
        public SelectionMode SelectionMode { get => list.SelectionMode; set => list.SelectionMode = value; }
        public bool MultiColumn { get => list.MultiColumn; set => list.MultiColumn = value; }
        public bool Sorted { get => list.Sorted; set => list.Sorted = value; }
        public int ItemCount => list.Items.Count;
        public int ItemHeight { get => list.ItemHeight; set => list.ItemHeight = value; }
        public object GetItem(int index) => list.Items[index];
        public string GetItemText(int index) => list.GetItemText(list.Items[index]);
        public object GetItemValue(int index) { var it = list.Items[index]; return string.IsNullOrEmpty(ValueMember) ? it : LookUpEditBase.ValueOf(it, ValueMember); }
        public int IndexFromPoint(Point p) => list.IndexFromPoint(p);
        public void BeginUpdate() => list.BeginUpdate();
        public void EndUpdate() => list.EndUpdate();
        public void SetSelected(int index, bool value) => list.SetSelected(index, value);
        public void ClearSelected() => list.ClearSelected();
        protected override void ApplyAppearance() { base.ApplyAppearance(); Appearance.ApplyTo(list); }
    }
}
