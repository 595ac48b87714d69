// Stand-in for the third-party ASP.NET control suite, written from the project's callers (themes 001-018, site 019-023, part 026).
using System.Web.UI;
using System.Web.UI.WebControls;
namespace DevExpress.Web.ASPxEditors {
    public class ASPxAutoCompleteBoxBase : ASPxButtonEditBase {
        public ListEditItemCollection Items { get; } = new ListEditItemCollection();
        public DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public string LoadingPanelText { get; set; }
    }
    public class ASPxButton : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public bool AutoPostBack { get; set; }
        public bool CausesValidation { get; set; }
        /// <summary>
        /// Nothing in this stub raises Click, since the button does not handle its postback. The
        /// real button raises Click on the server when it posts the page back.
        /// </summary>
        public event System.EventHandler Click;
        public string ClientInstanceName { get; set; }
        public ButtonClientSideEvents ClientSideEvents { get; } = new ButtonClientSideEvents();
        public bool EnableClientSideAPI { get; set; }
        public string GroupName { get; set; }
        public HorizontalAlign HorizontalAlign { get; set; }
        public DevExpress.Web.ASPxClasses.AppearanceSelectedStyle HoverStyle { get; } = new DevExpress.Web.ASPxClasses.AppearanceSelectedStyle();
        public DevExpress.Web.ASPxClasses.CheckedButtonImageProperties Image { get; } = new DevExpress.Web.ASPxClasses.CheckedButtonImageProperties();
        public string SpriteCssFilePath { get; set; }
        public string Text { get; set; }
        public bool UseSubmitBehavior { get; set; }
        public string ValidationGroup { get; set; }
        public DevExpress.Utils.DefaultBoolean Wrap { get; set; }
        protected override string DisplayText => Text;
    }
    public class ASPxButtonEdit : ASPxButtonEditBase {
    }
    public class ASPxButtonEditBase : ASPxEdit {
        public EditButtonStyle ButtonStyle { get; } = new EditButtonStyle();
        public Unit Spacing { get; set; }
    }
    public class ASPxCalendar : ASPxEdit {
        public CalendarHeaderFooterStyle FastNavFooterStyle { get; } = new CalendarHeaderFooterStyle();
        public CalendarFastNavStyle FastNavStyle { get; } = new CalendarFastNavStyle();
        public CalendarHeaderFooterStyle FooterStyle { get; } = new CalendarHeaderFooterStyle();
        public CalendarHeaderFooterStyle HeaderStyle { get; } = new CalendarHeaderFooterStyle();
        public DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public DevExpress.Web.ASPxClasses.SettingsLoadingPanel SettingsLoadingPanel { get; } = new DevExpress.Web.ASPxClasses.SettingsLoadingPanel();
    }
    /// <summary>
    /// This stub renders only an empty element, with no challenge image or text box, and has no
    /// IsValid to check what was typed. The real captcha draws the code and validates the entry on
    /// postback.
    /// </summary>
    public class ASPxCaptcha : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public DevExpress.Web.ASPxEditors.Captcha.CaptchaImageProperties ChallengeImage { get; } = new DevExpress.Web.ASPxEditors.Captcha.CaptchaImageProperties();
        public DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public DevExpress.Web.ASPxEditors.Captcha.RefreshButtonProperties RefreshButton { get; } = new DevExpress.Web.ASPxEditors.Captcha.RefreshButtonProperties();
        public DevExpress.Web.ASPxEditors.Captcha.RefreshButtonStyle RefreshButtonStyle { get; } = new DevExpress.Web.ASPxEditors.Captcha.RefreshButtonStyle();
        public string SpriteCssFilePath { get; set; }
        public DevExpress.Web.ASPxEditors.Captcha.CaptchaTextBoxProperties TextBox { get; } = new DevExpress.Web.ASPxEditors.Captcha.CaptchaTextBoxProperties();
        public DevExpress.Web.ASPxEditors.Captcha.CaptchaTextBoxStyle TextBoxStyle { get; } = new DevExpress.Web.ASPxEditors.Captcha.CaptchaTextBoxStyle();
    }
    public class ASPxCheckBox : ASPxEdit, IPostBackDataHandler {
        public bool AllowGrayed { get; set; }
        public bool Checked { get; set; }
        public EditorDecorationStyle CheckBoxFocusedStyle { get; } = new EditorDecorationStyle();
        public EditorDecorationStyle CheckBoxStyle { get; } = new EditorDecorationStyle();
        public event System.EventHandler CheckedChanged;
        public DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties CheckedImage { get; } = new DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties();
        public string Text { get; set; }
        public TextAlign TextAlign { get; set; }
        public Unit TextSpacing { get; set; }
        public DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties UncheckedImage { get; } = new DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties();
        // A check box input and its text; with AutoPostBack a click posts the form, and a change raises CheckedChanged.
        protected override void RenderContents(HtmlTextWriter writer) {
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "checkbox");
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID);
            writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID + "_I");
            if (Checked) writer.AddAttribute(HtmlTextWriterAttribute.Checked, "checked");
            if (AutoPostBack) writer.AddAttribute(HtmlTextWriterAttribute.Onclick, "this.form.submit()");
            writer.RenderBeginTag(HtmlTextWriterTag.Input);
            writer.RenderEndTag();
            writer.AddAttribute(HtmlTextWriterAttribute.For, ClientID + "_I");
            writer.RenderBeginTag(HtmlTextWriterTag.Label);
            writer.WriteEncodedText(Text ?? string.Empty);
            writer.RenderEndTag();
        }
        protected override void OnInit(System.EventArgs e) {
            base.OnInit(e);
            Page.RegisterRequiresPostBack(this);
        }
        public bool LoadPostData(string postDataKey, System.Collections.Specialized.NameValueCollection postCollection) {
            bool posted = postCollection[postDataKey] != null;
            if (posted == Checked) return false;
            Checked = posted;
            return true;
        }
        public void RaisePostDataChangedEvent() {
            CheckedChanged?.Invoke(this, System.EventArgs.Empty);
        }
    }
    public class ASPxCheckBoxList : ASPxEdit {
        public EditorDecorationStyle CheckBoxFocusedStyle { get; } = new EditorDecorationStyle();
        public EditorDecorationStyle CheckBoxStyle { get; } = new EditorDecorationStyle();
        public DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties CheckedImage { get; } = new DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties();
        public TextAlign TextAlign { get; set; }
        public Unit TextSpacing { get; set; }
        public DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties UncheckedImage { get; } = new DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties();
    }
    public class ASPxColorEdit : ASPxButtonEditBase {
    }
    public class ASPxComboBox : ASPxAutoCompleteBoxBase, IPostBackDataHandler {
        public ComboBoxClientSideEvents ClientSideEvents { get; } = new ComboBoxClientSideEvents();
        public DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        public int SelectedIndex { get; set; } = -1;
        public event System.EventHandler SelectedIndexChanged;
        public string Text { get; set; }
        /// <summary>
        /// This stub stores ValueType but never converts with it. The real combo box gives Value as
        /// an instance of this type.
        /// </summary>
        [System.ComponentModel.TypeConverter(typeof(TypeNameConverter))]
        public System.Type ValueType { get; set; }
        // The selected item's value; setting it selects the item that has it.
        public object Value {
            // Value is always a string here, or null when no item is selected, because items keep
            // their values as strings.
            get { return SelectedIndex < 0 || SelectedIndex >= Items.Count ? null : Items[SelectedIndex].ValueString ?? Items[SelectedIndex].Text; }
            set {
                SelectedIndex = -1;
                for (int i = 0; i < Items.Count; i++) if ((Items[i].ValueString ?? Items[i].Text) == System.Convert.ToString(value)) SelectedIndex = i;
                Text = SelectedIndex < 0 ? null : Items[SelectedIndex].Text;
            }
        }
        // A select element whose options are the items; the posted value picks the selected item.
        protected override HtmlTextWriterTag TagKey => HtmlTextWriterTag.Select;
        protected override void AddAttributesToRender(HtmlTextWriter writer) {
            base.AddAttributesToRender(writer);
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID);
        }
        /// <summary>
        /// Here the combo box is a plain select element that offers only the listed items. The real
        /// combo box is a text input with its own drop-down list, and it can also allow typed text.
        /// </summary>
        protected override void RenderContents(HtmlTextWriter writer) {
            for (int i = 0; i < Items.Count; i++) {
                writer.AddAttribute(HtmlTextWriterAttribute.Value, Items[i].ValueString ?? Items[i].Text);
                if (i == SelectedIndex) writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected");
                writer.RenderBeginTag(HtmlTextWriterTag.Option);
                writer.WriteEncodedText(Items[i].Text);
                writer.RenderEndTag();
            }
        }
        protected override void OnInit(System.EventArgs e) {
            base.OnInit(e);
            Page.RegisterRequiresPostBack(this);
        }
        public bool LoadPostData(string postDataKey, System.Collections.Specialized.NameValueCollection postCollection) {
            string posted = postCollection[postDataKey];
            for (int i = 0; i < Items.Count; i++)
                if (posted == (Items[i].ValueString ?? Items[i].Text) && i != SelectedIndex) {
                    SelectedIndex = i;
                    Text = Items[i].Text;
                    return true;
                }
            return false;
        }
        public void RaisePostDataChangedEvent() {
            SelectedIndexChanged?.Invoke(this, System.EventArgs.Empty);
        }
    }
    public class ASPxDateEdit : ASPxButtonEditBase, IPostBackDataHandler {
        public DateEditCalendarProperties CalendarProperties { get; } = new DateEditCalendarProperties();
        public DateEditClientSideEvents ClientSideEvents { get; } = new DateEditClientSideEvents();
        public System.DateTime Date { get; set; }
        public EditFormat EditFormat { get; set; }
        public string EditFormatString { get; set; }
        // A date input holding the date; the posted value sets it.
        protected override HtmlTextWriterTag TagKey => HtmlTextWriterTag.Input;
        protected override void AddAttributesToRender(HtmlTextWriter writer) {
            base.AddAttributesToRender(writer);
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "date");
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID);
            // The value is always yyyy-MM-dd, as the browser's date input needs; EditFormat and
            // EditFormatString are ignored here. The real date edit shows the date in those
            // formats in a text box with a pop-up calendar.
            if (Date != System.DateTime.MinValue) writer.AddAttribute(HtmlTextWriterAttribute.Value, Date.ToString("yyyy-MM-dd"));
        }
        public bool LoadPostData(string postDataKey, System.Collections.Specialized.NameValueCollection postCollection) {
            System.DateTime date;
            if (!System.DateTime.TryParse(postCollection[postDataKey], System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, out date)) return false;
            Date = date;
            return true;
        }
        /// <summary>
        /// Nothing is raised here. The real date edit raises a server-side DateChanged event when a
        /// posted date differs from the old one.
        /// </summary>
        public void RaisePostDataChangedEvent() { }
    }
    public class ASPxDropDownEdit : ASPxButtonEditBase {
    }
    public class ASPxEdit : ASPxEditBase {
        public bool AutoPostBack { get; set; }
        public string SpriteCssFilePath { get; set; }
        /// <summary>
        /// Only the client-side ValidateGroup reads these settings in this stub; on the server no
        /// check runs. The real editors also validate on postback and expose the result through
        /// IsValid.
        /// </summary>
        public ValidationSettings ValidationSettings { get; } = new ValidationSettings();
    }
    public class ASPxEditBase : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public string ClientInstanceName { get; set; }
        public bool EnableClientSideAPI { get; set; }
    }
    public class ASPxFilterControl : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public FilterControlImages Images { get; } = new FilterControlImages();
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public DevExpress.Web.ASPxClasses.SettingsLoadingPanel SettingsLoadingPanel { get; } = new DevExpress.Web.ASPxClasses.SettingsLoadingPanel();
        public FilterControlStyles Styles { get; } = new FilterControlStyles();
        public EditorStyles StylesEditors { get; } = new EditorStyles();
    }
    public class ASPxHyperLink : DevExpress.Web.ASPxClasses.ASPxWebControl {
    }
    public class ASPxLabel : DevExpress.Web.ASPxClasses.ASPxWebControl {
        /// <summary>
        /// AssociatedControlID is ignored, so the label is always a span. The real label renders a
        /// label element tied to that control.
        /// </summary>
        public string AssociatedControlID { get; set; }
        public string ClientInstanceName { get; set; }
        public bool EncodeHtml { get; set; } = true;
        public string Text { get; set; }
        public DevExpress.Utils.DefaultBoolean Wrap { get; set; }
        protected override HtmlTextWriterTag TagKey => HtmlTextWriterTag.Span;
        protected override string DisplayText => EncodeHtml ? Text : null;
        protected override void RenderContents(HtmlTextWriter writer) {
            if (!EncodeHtml) writer.Write(Text);
            base.RenderContents(writer);
        }
    }
    /// <summary>
    /// This stub has no Items and renders only an empty element. The real list box lists its items
    /// and posts back the selection.
    /// </summary>
    public class ASPxListBox : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public string SpriteCssFilePath { get; set; }
        public ValidationSettings ValidationSettings { get; } = new ValidationSettings();
    }
    public class ASPxMemo : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public string SpriteCssFilePath { get; set; }
        public ValidationSettings ValidationSettings { get; } = new ValidationSettings();
    }
    /// <summary>
    /// This stub has no position or value and renders only an empty element. The real progress bar
    /// draws its filled part and can show the position as text.
    /// </summary>
    public class ASPxProgressBar : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public string CustomDisplayFormat { get; set; }
        public bool ShowPosition { get; set; }
    }
    public class ASPxRadioButton : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public string SpriteCssFilePath { get; set; }
        public Unit TextSpacing { get; set; }
        public ValidationSettings ValidationSettings { get; } = new ValidationSettings();
    }
    /// <summary>
    /// This stub renders none of its Items and reads no posted selection. The real radio button
    /// list renders one radio button per item and updates SelectedIndex on postback.
    /// </summary>
    public class ASPxRadioButtonList : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties CheckedImage { get; } = new DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties();
        public string ClientInstanceName { get; set; }
        public ListEditItemCollection Items { get; } = new ListEditItemCollection();
        public Unit ItemSpacing { get; set; }
        public int RepeatColumns { get; set; }
        public RepeatDirection RepeatDirection { get; set; }
        public int SelectedIndex { get; set; }
        public string SpriteCssFilePath { get; set; }
        public TextAlign TextAlign { get; set; }
        public Unit TextSpacing { get; set; }
        public DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties UncheckedImage { get; } = new DevExpress.Web.ASPxClasses.InternalCheckBoxImageProperties();
        public ValidationSettings ValidationSettings { get; } = new ValidationSettings();
    }
    public class ASPxSpinEdit : ASPxButtonEditBase {
        public decimal LargeIncrement { get; set; }
        public SpinButtons SpinButtons { get; } = new SpinButtons();
    }
    public class ASPxTextBox : ASPxEdit, IPostBackDataHandler {
        public TextBoxClientSideEvents ClientSideEvents { get; } = new TextBoxClientSideEvents();
        public bool Password { get; set; }
        public string Text { get; set; }
        protected override HtmlTextWriterTag TagKey => HtmlTextWriterTag.Input;
        protected override void AddAttributesToRender(HtmlTextWriter writer) {
            base.AddAttributesToRender(writer);
            writer.AddAttribute(HtmlTextWriterAttribute.Type, Password ? "password" : "text");
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID);
            if (!Password && Text != null) writer.AddAttribute(HtmlTextWriterAttribute.Value, Text);
        }
        // The posted value is the box's text.
        public bool LoadPostData(string postDataKey, System.Collections.Specialized.NameValueCollection postCollection) {
            Text = postCollection[postDataKey];
            // Returning false means no change event follows. The stub also has no TextChanged
            // event, which the real text box raises on the server when the posted text differs.
            return false;
        }
        public void RaisePostDataChangedEvent() { }
    }
    public class ASPxTimeEdit : ASPxButtonEditBase {
    }
    public class ASPxTokenBox : ASPxButtonEditBase {
        public DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public DevExpress.Web.ASPxClasses.ImagePosition LoadingPanelImagePosition { get; set; }
        public DevExpress.Web.ASPxClasses.LoadingPanelStyle LoadingPanelStyle { get; } = new DevExpress.Web.ASPxClasses.LoadingPanelStyle();
        public bool ShowShadow { get; set; }
    }
    public class ASPxTrackBar : DevExpress.Web.ASPxClasses.ASPxWebControl {
        public string SpriteCssFilePath { get; set; }
        public DevExpress.Web.ASPxClasses.ValueToolTipPosition ValueToolTipPosition { get; set; }
    }
    /// <summary>
    /// This stub renders only an empty element. The real validation summary lists the error texts
    /// of the editors that failed validation.
    /// </summary>
    public class ASPxValidationSummary : DevExpress.Web.ASPxClasses.ASPxWebControl {
    }
    public class ButtonClientSideEvents {
        public string Click { get; set; }
    }
    public class CalendarFastNavStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public Unit MonthYearSpacing { get; set; }
    }
    public class CalendarHeaderFooterStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class CalendarProperties {
        public CalendarHeaderFooterStyle FastNavFooterStyle { get; } = new CalendarHeaderFooterStyle();
        public CalendarFastNavStyle FastNavStyle { get; } = new CalendarFastNavStyle();
        public CalendarHeaderFooterStyle FooterStyle { get; } = new CalendarHeaderFooterStyle();
        public CalendarHeaderFooterStyle HeaderStyle { get; } = new CalendarHeaderFooterStyle();
    }
    public class ComboBoxClientSideEvents {
        public string SelectedIndexChanged { get; set; }
    }
    public class DateEditCalendarProperties : CalendarProperties {
        public DevExpress.Web.ASPxClasses.ImageProperties LoadingPanelImage { get; } = new DevExpress.Web.ASPxClasses.ImageProperties();
        public bool ShowClearButton { get; set; }
        public bool ShowWeekNumbers { get; set; }
        public EditStyleBase Style { get; } = new EditStyleBase();
    }
    public class DateEditClientSideEvents {
        public string DateChanged { get; set; }
    }
    public class DateEditProperties {
        public bool AllowNull { get; set; }
        public bool AllowUserInput { get; set; }
        public string DisplayFormatString { get; set; }
        public bool EncodeHtml { get; set; } = true;
        public Unit Width { get; set; }
    }
    public class DropDownWindowStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class EditButtonStyle : DevExpress.Web.ASPxClasses.AppearanceStyleBase {
    }
    public enum EditFormat { Custom }
    public class EditorDecorationStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class EditorImages : DevExpress.Web.ASPxClasses.ImagesBase {
    }
    public class EditorStyles : DevExpress.Web.ASPxClasses.StylesBase {
        public short ButtonEditCellSpacing { get; set; }
        public DevExpress.Web.ASPxClasses.AppearanceStyleBase Calendar { get; } = new DevExpress.Web.ASPxClasses.AppearanceStyleBase();
        public CalendarHeaderFooterStyle CalendarHeader { get; } = new CalendarHeaderFooterStyle();
        public ProgressBarStyle ProgressBar { get; } = new ProgressBarStyle();
    }
    public class EditStyleBase {
        public DevExpress.Web.ASPxClasses.BorderWrapper Border { get; } = new DevExpress.Web.ASPxClasses.BorderWrapper();
    }
    public enum ErrorDisplayMode { ImageWithText, ImageWithTooltip, Text }
    public class ErrorFrameStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
        public DevExpress.Web.ASPxClasses.Paddings ErrorTextPaddings { get; } = new DevExpress.Web.ASPxClasses.Paddings();
    }
    public class FilterControlImages : DevExpress.Web.ASPxClasses.ImagesBase {
    }
    public class FilterControlStyles : DevExpress.Web.ASPxClasses.StylesBase {
    }
    public class ListEditItem {
        public string Text { get; set; }
        public string ValueString { get; set; }
        public bool Selected { get; set; }
        /// <summary>
        /// Value is kept as its string form, so after setting an int, Value gives back a string.
        /// The real list item keeps the object it was given.
        /// </summary>
        public object Value { get { return ValueString; } set { ValueString = value?.ToString(); } }
    }
    public class ListEditItemCollection : DevExpress.Web.ASPxClasses.Collection<DevExpress.Web.ASPxEditors.ListEditItem> {
    }
    public class ProgressBarStyle : DevExpress.Web.ASPxClasses.AppearanceStyle {
    }
    public class RegularExpressionValidationPattern {
        public string ErrorText { get; set; }
        public string ValidationExpression { get; set; }
    }
    public class RequiredFieldValidationPattern : ValidationPattern {
        public bool IsRequired { get; set; }
    }
    public class SpinButtons {
        public bool ShowIncrementButtons { get; set; }
        public bool ShowLargeIncrementButtons { get; set; }
    }
    public class TextBoxClientSideEvents {
        public string Validation { get; set; }
    }
    public class TextBoxProperties {
        public string DisplayFormatString { get; set; }
        public bool EncodeHtml { get; set; }
    }
    public class ValidationPattern {
        public string ErrorText { get; set; }
    }
    public class ValidationSettings {
        public bool CausesValidation { get; set; }
        public bool EnableCustomValidation { get; set; }
        public ErrorDisplayMode ErrorDisplayMode { get; set; }
        public ErrorFrameStyle ErrorFrameStyle { get; } = new ErrorFrameStyle();
        public string ErrorText { get; set; }
        public DevExpress.Web.ASPxClasses.ErrorTextPosition ErrorTextPosition { get; set; }
        public RegularExpressionValidationPattern RegularExpression { get; } = new RegularExpressionValidationPattern();
        public RequiredFieldValidationPattern RequiredField { get; } = new RequiredFieldValidationPattern();
        public bool SetFocusOnError { get; set; }
        public bool ValidateOnLeave { get; set; }
        public string ValidationGroup { get; set; }
    }
    // Reads a type from its name in the markup (ValueType="System.String").
    public class TypeNameConverter : System.ComponentModel.TypeConverter {
        public override bool CanConvertFrom(System.ComponentModel.ITypeDescriptorContext context, System.Type sourceType) => sourceType == typeof(string);
        public override object ConvertFrom(System.ComponentModel.ITypeDescriptorContext context, System.Globalization.CultureInfo culture, object value) => System.Type.GetType((string)value, true);
        public override bool CanConvertTo(System.ComponentModel.ITypeDescriptorContext context, System.Type destinationType) =>
            destinationType == typeof(System.ComponentModel.Design.Serialization.InstanceDescriptor);
        public override object ConvertTo(System.ComponentModel.ITypeDescriptorContext context, System.Globalization.CultureInfo culture, object value, System.Type destinationType) =>
            new System.ComponentModel.Design.Serialization.InstanceDescriptor(typeof(System.Type).GetMethod("GetType", new[] { typeof(string) }), new object[] { ((System.Type)value).AssemblyQualifiedName });
    }
}
