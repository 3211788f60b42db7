// Stand-in for DevExpress.XtraEditors.Repository (DevExpress can't be had; see README.md, Stand-ins):
// the settings objects behind each editor (its Properties) and the items that grids and bars host.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Mask;

namespace DevExpress.XtraEditors.Repository
{
    /// <summary>Settings of an editor. The owning control listens to Changed to carry them over.</summary>
    public class RepositoryItem : Component, ISupportInitialize
    {
        internal event Action Changed;
        protected void OnChanged() => Changed?.Invoke();
        bool readOnly;
        BorderStyles borderStyle;

        public RepositoryItem()
        {
            foreach (var a in new[] { Appearance, AppearanceDisabled, AppearanceFocused, AppearanceReadOnly })
                a.Changed += (s, e) => OnChanged();
        }

        public string Name { get; set; }
        public bool AutoHeight { get; set; } = true;
        public object Tag { get; set; }
        public bool AllowFocused { get; set; } = true;
        public bool ReadOnly { get => readOnly; set { readOnly = value; OnChanged(); } }
        public BorderStyles BorderStyle { get => borderStyle; set { borderStyle = value; OnChanged(); } }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public AppearanceObject AppearanceDisabled { get; } = new AppearanceObject();
        public AppearanceObject AppearanceFocused { get; } = new AppearanceObject();
        public AppearanceObject AppearanceReadOnly { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel(null);
        public FormatInfo DisplayFormat { get; } = new FormatInfo();
        public FormatInfo EditFormat { get; } = new FormatInfo();
        /// <summary>True between BeginInit and EndInit: the owner raises no change events meanwhile.</summary>
        internal bool IsLoading { get; private set; }
        public void BeginInit() => IsLoading = true;
        public void EndInit() { IsLoading = false; OnChanged(); }
    }

    public class RepositoryItemTextEdit : RepositoryItem
    {
        int maxLength;
        public int MaxLength { get => maxLength; set { maxLength = value; OnChanged(); } }
        public MaskProperties Mask { get; } = new MaskProperties();
        public string NullText { get; set; } = "";
        string nullValuePrompt = "";
        public string NullValuePrompt { get => nullValuePrompt; set { nullValuePrompt = value ?? ""; OnChanged(); } }
        public bool NullValuePromptShowForEmptyValue { get; set; }
        public int EditValueChangedDelay { get; set; }
    }

    public class RepositoryItemMemoEdit : RepositoryItemTextEdit
    {
        ScrollBars scrollBars;
        public ScrollBars ScrollBars { get => scrollBars; set { scrollBars = value; OnChanged(); } }
    }

    public class RepositoryItemButtonEdit : RepositoryItemTextEdit
    {
        TextEditStyles textEditStyle;
        public RepositoryItemButtonEdit() { Buttons.Changed += OnChanged; }
        public EditorButtonCollection Buttons { get; } = new EditorButtonCollection();
        public TextEditStyles TextEditStyle { get => textEditStyle; set { textEditStyle = value; OnChanged(); } }
    }

    public class RepositoryItemPopupBase : RepositoryItemButtonEdit
    {
        /// <summary>
        /// No setter in this class raises Changed, so an owning editor never hears of these
        /// settings changing. In DevExpress, setting them notifies the editor.
        /// </summary>
        public ShowDropDown ShowDropDown { get; set; } = ShowDropDown.SingleClick;
        public PopupBorderStyles PopupBorderStyle { get; set; }
        public bool PopupSizeable { get; set; } = true;
        public bool ShowPopupCloseButton { get; set; } = true;
        public bool SuppressMouseEventOnOuterMouseClick { get; set; }
        public Size PopupFormMinSize { get; set; }
        public AppearanceObject AppearanceDropDown { get; } = new AppearanceObject();
    }

    public class RepositoryItemPopupContainerEdit : RepositoryItemPopupBase
    {
        public PopupContainerControl PopupControl { get; set; }
    }

    public class RepositoryItemComboBox : RepositoryItemPopupBase
    {
        int dropDownRows = 7;
        public RepositoryItemComboBox() { Items.Changed += OnChanged; }
        public ComboBoxItemCollection Items { get; } = new ComboBoxItemCollection();
        public int DropDownRows { get => dropDownRows; set { dropDownRows = value; OnChanged(); } }
        public HighlightStyle HighlightedItemStyle { get; set; }
    }

    /// <summary>
    /// This stub adds nothing to the combo box settings. DevExpress's MRU edit item has settings of
    /// its own, such as MaxItemCount and the AddingMRUItem event.
    /// </summary>
    public class RepositoryItemMRUEdit : RepositoryItemComboBox { }

    public class RepositoryItemCheckEdit : RepositoryItem
    {
        string caption = "Check";
        CheckStyles checkStyle;
        int radioGroupIndex = -1;
        Image pictureChecked, pictureUnchecked;
        public string Caption { get => caption; set { caption = value; OnChanged(); } }
        public CheckStyles CheckStyle { get => checkStyle; set { checkStyle = value; OnChanged(); } }
        public int RadioGroupIndex { get => radioGroupIndex; set { radioGroupIndex = value; OnChanged(); } }
        public Image PictureChecked { get => pictureChecked; set { pictureChecked = value; OnChanged(); } }
        public Image PictureUnchecked { get => pictureUnchecked; set { pictureUnchecked = value; OnChanged(); } }
    }

    public class RepositoryItemPictureEdit : RepositoryItem
    {
        public bool ShowMenu { get; set; } = true;
    }

    public class RepositoryItemProgressBar : RepositoryItem
    {
        int minimum, maximum = 100, step = 10;
        public int Minimum { get => minimum; set { minimum = value; OnChanged(); } }
        public int Maximum { get => maximum; set { maximum = value; OnChanged(); } }
        public int Step { get => step; set { step = value; OnChanged(); } }
        /// <summary>
        /// ShowTitle, PercentView, the two colors and the view style raise no Changed here, unlike
        /// Minimum, Maximum and Step just above. An owning control is not told when they change,
        /// whereas DevExpress updates its progress bar for them too.
        /// </summary>
        public bool ShowTitle { get; set; }
        public bool PercentView { get; set; } = true;
        public Color StartColor { get; set; }
        public Color EndColor { get; set; }
        public ProgressViewStyle ProgressViewStyle { get; set; }
    }

    public class TrackBarLabel
    {
        public TrackBarLabel() { }
        public TrackBarLabel(string label, int value) { Label = label; Value = value; }
        public string Label { get; set; } = "";
        public int Value { get; set; }
    }

    public class TrackBarLabelCollection : Collection<TrackBarLabel>
    {
        public void AddRange(TrackBarLabel[] labels) { foreach (var l in labels) Add(l); }
    }

    public class RepositoryItemTrackBar : RepositoryItem
    {
        int minimum, maximum = 10, largeChange = 5;
        Orientation orientation;
        TickStyle tickStyle = TickStyle.BottomRight;
        public TrackBarLabelCollection Labels { get; } = new TrackBarLabelCollection();
        public int Minimum { get => minimum; set { minimum = value; OnChanged(); } }
        public int Maximum { get => maximum; set { maximum = value; OnChanged(); } }
        public int LargeChange { get => largeChange; set { largeChange = value; OnChanged(); } }
        public Orientation Orientation { get => orientation; set { orientation = value; OnChanged(); } }
        public TickStyle TickStyle { get => tickStyle; set { tickStyle = value; OnChanged(); } }
    }
}
