// Stand-in for the DevExpress WinForms suite: DevExpress.XtraEditors.Repository (editor settings,
// also used as the in-place editors of grid cells), written from the program's callers.
using System;
using System.Collections;
using System.ComponentModel;
using System.Drawing;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Mask;

namespace DevExpress.XtraEditors.Repository
{
    /// <summary>The settings of an editor. An editor made by CreateEditor shares this object, so the
    /// events set on a grid's repository item are raised by the cell editor (sender = that editor).</summary>
    public class RepositoryItem : Component, ISupportInitialize
    {
        public event EventHandler EditValueChanged;
        public event EventHandler PropertiesChanged;

        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public AppearanceObject AppearanceDisabled { get; } = new AppearanceObject();
        public AppearanceObject AppearanceFocused { get; } = new AppearanceObject();
        public AppearanceObject AppearanceReadOnly { get; } = new AppearanceObject();
        public FormatInfo DisplayFormat { get; } = new FormatInfo();
        public FormatInfo EditFormat { get; } = new FormatInfo();
        public string Name { get; set; }
        public string AccessibleName { get; set; }
        public string AccessibleDescription { get; set; }
        public bool AutoHeight { get; set; } = true;
        public BorderStyles BorderStyle { get; set; }
        public string NullText { get; set; } = "";
        public bool AllowNullInput { get; set; } = true;
        public object Tag { get; set; }

        bool readOnly;
        public bool ReadOnly { get => readOnly; set { readOnly = value; OnPropertiesChanged(); } }

        public RepositoryItem() { Appearance.Changed += (s, e) => OnPropertiesChanged(); }

        public void BeginInit() { }
        public void EndInit() => OnPropertiesChanged();
        /// <summary>
        /// BeginUpdate does nothing in this stub, so each property set before EndUpdate still
        /// raises PropertiesChanged at once, unlike DevExpress, which holds those notifications
        /// until EndUpdate.
        /// </summary>
        public void BeginUpdate() { }
        public void EndUpdate() => OnPropertiesChanged();

        protected internal void OnPropertiesChanged() => PropertiesChanged?.Invoke(this, EventArgs.Empty);
        internal void RaiseEditValueChanged(object sender, EventArgs e) => EditValueChanged?.Invoke(sender, e);

        /// <summary>The editor kind this item sets up.</summary>
        protected virtual BaseEdit CreateEditorCore() => new TextEdit();

        /// <summary>A new editor that uses this item as its Properties (in-place editor of a cell).</summary>
        public virtual BaseEdit CreateEditor()
        {
            var ed = CreateEditorCore();
            ed.SetProperties(this);
            return ed;
        }

        /// <summary>The text an editor with these settings shows for a value.</summary>
        public virtual string GetDisplayText(object value) => DisplayFormat.GetDisplayText(value);

        /// <summary>
        /// Only Appearance, the two formats, ReadOnly, BorderStyle, NullText and AllowNullInput are
        /// copied here, unlike DevExpress, whose Assign also copies the item's other settings.
        /// </summary>
        public virtual void Assign(RepositoryItem item)
        {
            if (item == null) return;
            Appearance.Assign(item.Appearance);
            DisplayFormat.FormatType = item.DisplayFormat.FormatType; DisplayFormat.FormatString = item.DisplayFormat.FormatString;
            EditFormat.FormatType = item.EditFormat.FormatType; EditFormat.FormatString = item.EditFormat.FormatString;
            readOnly = item.readOnly; BorderStyle = item.BorderStyle; NullText = item.NullText; AllowNullInput = item.AllowNullInput;
        }
    }

    public class RepositoryItemTextEdit : RepositoryItem
    {
        public MaskProperties Mask { get; } = new MaskProperties();
        public string NullValuePrompt { get; set; } = "";
        public bool NullValuePromptShowForEmptyValue { get; set; }
        public int MaxLength { get; set; }
        public char PasswordChar { get; set; }
        public bool UseSystemPasswordChar { get; set; }
        public CharacterCasing CharacterCasing { get; set; }
        public override string GetDisplayText(object value)
        {
            // In this stub, the mask serves as display format only for Numeric and DateTime masks
            // applied to IFormattable values, and any other mask falls back to DisplayFormat,
            // unlike DevExpress, which uses any mask type as the display format when
            // UseMaskAsDisplayFormat is set.
            if (DisplayFormat.FormatType == FormatType.None && Mask.UseMaskAsDisplayFormat && !string.IsNullOrEmpty(Mask.EditMask)
                && (Mask.MaskType == MaskType.Numeric || Mask.MaskType == MaskType.DateTime) && value is IFormattable f)
            {
                try { return f.ToString(Mask.EditMask, null); } catch (FormatException) { }
            }
            return base.GetDisplayText(value);
        }
    }

    public enum CharacterCasing { Normal, Upper, Lower }

    public class RepositoryItemButtonEdit : RepositoryItemTextEdit
    {
        public event ButtonPressedEventHandler ButtonClick;
        public EditorButtonCollection Buttons { get; } = new EditorButtonCollection();
        public TextEditStyles TextEditStyle { get; set; }
        public BorderStyles ButtonsStyle { get; set; }
        internal void RaiseButtonClick(object sender, ButtonPressedEventArgs e) => ButtonClick?.Invoke(sender, e);
        protected override BaseEdit CreateEditorCore() => new ButtonEdit();
    }

    public class RepositoryItemPopupBase : RepositoryItemButtonEdit
    {
        public event CancelEventHandler QueryPopUp;
        public event EventHandler Popup;
        public event EventHandler Closed;
        public int DropDownRows { get; set; } = 7;
        public bool CloseOnOuterMouseClick { get; set; } = true;
        public bool ShowPopupCloseButton { get; set; } = true;
        internal bool RaiseQueryPopUp(object sender) { var e = new CancelEventArgs(); QueryPopUp?.Invoke(sender, e); return !e.Cancel; }
        internal void RaisePopup(object sender) => Popup?.Invoke(sender, EventArgs.Empty);
        internal void RaiseClosed(object sender) => Closed?.Invoke(sender, EventArgs.Empty);
    }

    public class RepositoryItemComboBox : RepositoryItemPopupBase
    {
        public event EventHandler SelectedIndexChanged;
        public event EventHandler DropDown;
        public ComboBoxItemCollection Items { get; } = new ComboBoxItemCollection();
        public RepositoryItemComboBox() { Items.CollectionChanged += (s, e) => OnPropertiesChanged(); }
        internal void RaiseSelectedIndexChanged(object sender) => SelectedIndexChanged?.Invoke(sender, EventArgs.Empty);
        internal void RaiseDropDown(object sender) => DropDown?.Invoke(sender, EventArgs.Empty);
        protected override BaseEdit CreateEditorCore() => new ComboBoxEdit();
    }

    public class RepositoryItemImageComboBox : RepositoryItemComboBox
    {
        public new ImageComboBoxItemCollection Items { get; } = new ImageComboBoxItemCollection();
        public object SmallImages { get; set; }
        public object LargeImages { get; set; }
        public HorzAlignment GlyphAlignment { get; set; }
        public RepositoryItemImageComboBox() { Items.CollectionChanged += (s, e) => OnPropertiesChanged(); }
        protected override BaseEdit CreateEditorCore() => new ImageComboBoxEdit();
        public override string GetDisplayText(object value)
        {
            var it = Items.GetItem(value);
            return it != null ? it.Description : base.GetDisplayText(value);
        }
    }

    public class RepositoryItemLookUpEditBase : RepositoryItemPopupBase
    {
        object dataSource; string displayMember = "", valueMember = "";
        public object DataSource { get => dataSource; set { dataSource = value; OnPropertiesChanged(); } }
        public string DisplayMember { get => displayMember; set { displayMember = value ?? ""; OnPropertiesChanged(); } }
        public string ValueMember { get => valueMember; set { valueMember = value ?? ""; OnPropertiesChanged(); } }
    }

    public class RepositoryItemDateEdit : RepositoryItemPopupBase
    {
        public RepositoryItemTimeEdit VistaTimeProperties { get; } = new RepositoryItemTimeEdit();
        public DefaultBoolean VistaEditTime { get; set; } = DefaultBoolean.Default;
        public DefaultBoolean VistaDisplayMode { get; set; } = DefaultBoolean.Default;
        public bool ShowWeekNumbers { get; set; }
        public string EditMask { get => Mask.EditMask; set { Mask.EditMask = value; OnPropertiesChanged(); } }
        public DateTime MinValue { get; set; } = DateTime.MinValue;
        public DateTime MaxValue { get; set; } = DateTime.MinValue;
        protected override BaseEdit CreateEditorCore() => new DateEdit();
    }

    public class RepositoryItemTimeEdit : RepositoryItemButtonEdit
    {
        public string EditMask { get => Mask.EditMask; set => Mask.EditMask = value; }
        protected override BaseEdit CreateEditorCore() => new TimeEdit();
    }

    public class RepositoryItemSpinEdit : RepositoryItemButtonEdit
    {
        decimal minValue, maxValue;
        public decimal MinValue { get => minValue; set { minValue = value; OnPropertiesChanged(); } }
        public decimal MaxValue { get => maxValue; set { maxValue = value; OnPropertiesChanged(); } }
        public bool IsFloatValue { get; set; } = true;
        public decimal Increment { get; set; } = 1;
        protected override BaseEdit CreateEditorCore() => new SpinEdit();
    }

    public class RepositoryItemMemoEdit : RepositoryItemTextEdit
    {
        public bool WordWrap { get; set; } = true;
        public System.Windows.Forms.ScrollBars ScrollBars { get; set; } = System.Windows.Forms.ScrollBars.Vertical;
        protected override BaseEdit CreateEditorCore() => new MemoEdit();
    }

    public class RepositoryItemMemoExEdit : RepositoryItemPopupBase
    {
        public bool ShowIcon { get; set; }
        public bool WordWrap { get; set; } = true;
        public System.Windows.Forms.ScrollBars ScrollBars { get; set; } = System.Windows.Forms.ScrollBars.Vertical;
        /// <summary>
        /// This stub creates a plain MemoEdit for this item, unlike DevExpress, where it creates a
        /// MemoExEdit whose text opens in a popup.
        /// </summary>
        protected override BaseEdit CreateEditorCore() => new MemoEdit();
    }

    public class RepositoryItemCheckEdit : RepositoryItem
    {
        public event EventHandler CheckedChanged;
        string caption = "";
        public string Caption { get => caption; set { caption = value; OnPropertiesChanged(); } }
        public object ValueChecked { get; set; } = true;
        public object ValueUnchecked { get; set; } = false;
        public object ValueGrayed { get; set; }
        public object DisplayValueChecked { get; set; }
        public object DisplayValueUnchecked { get; set; }
        public object DisplayValueGrayed { get; set; }
        public bool AllowGrayed { get; set; }
        public StyleIndeterminate NullStyle { get; set; }
        public CheckStyles CheckStyle { get; set; }
        public HorzAlignment GlyphAlignment { get; set; }
        internal void RaiseCheckedChanged(object sender) => CheckedChanged?.Invoke(sender, EventArgs.Empty);
        protected override BaseEdit CreateEditorCore() => new CheckEdit();
        public override string GetDisplayText(object value)
        {
            if (Equals(value, ValueChecked) || (value is bool b && b)) return DisplayValueChecked?.ToString() ?? "";
            if (value == null || value is DBNull) return DisplayValueGrayed?.ToString() ?? "";
            return DisplayValueUnchecked?.ToString() ?? "";
        }
    }

    public class RepositoryItemHyperLinkEdit : RepositoryItemButtonEdit
    {
        public event OpenLinkEventHandler OpenLink;
        public Color LinkColor { get; set; } = Color.Empty;
        public string Caption { get; set; } = "";
        public Image Image { get; set; }
        public bool SingleClick { get; set; } = true;
        internal void RaiseOpenLink(object sender, OpenLinkEventArgs e) => OpenLink?.Invoke(sender, e);
        protected override BaseEdit CreateEditorCore() => new HyperLinkEdit();
    }

    public class RepositoryItemRadioGroup : RepositoryItem
    {
        public event EventHandler SelectedIndexChanged;
        public RadioGroupItemCollection Items { get; } = new RadioGroupItemCollection();
        public int Columns { get; set; }
        public RepositoryItemRadioGroup() { Items.CollectionChanged += (s, e) => OnPropertiesChanged(); }
        internal void RaiseSelectedIndexChanged(object sender) => SelectedIndexChanged?.Invoke(sender, EventArgs.Empty);
        protected override BaseEdit CreateEditorCore() => new RadioGroup();
    }

    public class RepositoryItemProgressBar : RepositoryItem
    {
        public int Minimum { get; set; }
        public int Maximum { get; set; } = 100;
        public bool ShowTitle { get; set; }
        public bool PercentView { get; set; } = true;
        public override string GetDisplayText(object value)
        {
            if (!ShowTitle || value == null || value is DBNull) return "";
            try
            {
                double v = Convert.ToDouble(value);
                if (PercentView && Maximum > Minimum) return Math.Round((v - Minimum) * 100.0 / (Maximum - Minimum)) + "%";
                return v.ToString();
            }
            catch (Exception) { return value.ToString(); }
        }
    }

    public class TrackBarLabel
    {
        public TrackBarLabel() { }
        public TrackBarLabel(string label, int value) { Label = label; Value = value; }
        public string Label { get; set; } = "";
        public int Value { get; set; }
        public bool Visible { get; set; } = true;
    }

    public class TrackBarLabelCollection : NotifyingItemCollection<TrackBarLabel> { }

    public struct TrackBarRange
    {
        public TrackBarRange(int minimum, int maximum) { Minimum = minimum; Maximum = maximum; }
        public int Minimum { get; set; }
        public int Maximum { get; set; }
    }

    public class RepositoryItemTrackBar : RepositoryItem
    {
        int minimum, maximum = 10;
        public int Minimum { get => minimum; set { minimum = value; OnPropertiesChanged(); } }
        public int Maximum { get => maximum; set { maximum = value; OnPropertiesChanged(); } }
        public int TickFrequency { get; set; } = 1;
        public int SmallChange { get; set; } = 1;
        public int LargeChange { get; set; } = 5;
        public bool ShowLabels { get; set; }
        public System.Windows.Forms.Orientation Orientation { get; set; }
        public TrackBarLabelCollection Labels { get; } = new TrackBarLabelCollection();
        public AppearanceObject LabelAppearance { get; } = new AppearanceObject();
        protected override BaseEdit CreateEditorCore() => new TrackBarControl();
    }

    public class RepositoryItemRangeTrackBar : RepositoryItemTrackBar
    {
        public bool HighlightSelectedRange { get; set; } = true;
        protected override BaseEdit CreateEditorCore() => new RangeTrackBarControl();
    }

    public class RepositoryItemPopupContainerEdit : RepositoryItemPopupBase
    {
        public PopupContainerControl PopupControl { get; set; }
        protected override BaseEdit CreateEditorCore() => new PopupContainerEdit();
    }

    public class RepositoryItemCollection : CollectionBase
    {
        public RepositoryItem this[int index] => (RepositoryItem)List[index];
        public int Add(RepositoryItem item) => List.Add(item);
        public void AddRange(RepositoryItem[] items) { foreach (var i in items) List.Add(i); }
    }
}

namespace DevExpress.XtraEditors.Mask
{
    public enum MaskType { None, DateTime, DateTimeAdvancingCaret, Numeric, RegEx, Regular, Simple, Custom }
    public enum AutoCompleteType { Default, None, Strong, Optimistic }

    public class MaskProperties
    {
        public MaskType MaskType { get; set; }
        public string EditMask { get; set; } = "";
        public AutoCompleteType AutoComplete { get; set; }
        public bool BeepOnError { get; set; }
        public bool IgnoreMaskBlank { get; set; } = true;
        public char PlaceHolder { get; set; } = '_';
        public bool SaveLiteral { get; set; } = true;
        public bool ShowPlaceHolders { get; set; } = true;
        public bool UseMaskAsDisplayFormat { get; set; }
    }
}
