// Stand-in for the WinForms control suite's editors (form, check edit, button, label, progress-bar repository items,
// look-and-feel). Plain Windows Forms controls that hold what is set; skins are held by name, not drawn.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace DevExpress.Utils
{
    public enum HorzAlignment { Default, Near, Center, Far }

    public enum WordWrap { Default, Wrap, NoWrap }

    public class AppearanceOptions
    {
        public bool UseFont { get; set; }
        public bool UseBackColor { get; set; }
        public bool UseForeColor { get; set; }
        public bool UseTextOptions { get; set; }
    }

    public class TextOptions
    {
        public WordWrap WordWrap { get; set; }
    }

    /// <summary>Colours and font of a control; a control with an owner passes each value on to it.</summary>
    public class AppearanceObject
    {
        private readonly Control owner;
        private Font font;
        private Color backColor, foreColor;

        public AppearanceObject() { }

        public AppearanceObject(Control owner) { this.owner = owner; }

        public AppearanceOptions Options { get; } = new AppearanceOptions();
        public TextOptions TextOptions { get; } = new TextOptions();

        public Font Font
        {
            get { return font; }
            set { font = value; if (owner != null) owner.Font = value; }
        }

        public Color BackColor
        {
            get { return backColor; }
            set { backColor = value; if (owner != null) owner.BackColor = value; }
        }

        public Color ForeColor
        {
            get { return foreColor; }
            set { foreColor = value; if (owner != null) owner.ForeColor = value; }
        }
    }
}

namespace DevExpress.LookAndFeel
{
    public class UserLookAndFeel
    {
        public string SkinName { get; set; }
        public bool UseDefaultLookAndFeel { get; set; } = true;
        public bool UseWindowsXPTheme { get; set; }

        public void SetSkinStyle(string skinName) { SkinName = skinName; }
    }

    public class DefaultLookAndFeel : Component
    {
        public DefaultLookAndFeel(IContainer container) { container.Add(this); }

        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
    }
}

namespace DevExpress.XtraEditors.Controls
{
    public enum CheckStyles { Standard, UserDefined }

    public enum BorderStyles { Default, Style3D }

    public enum ProgressViewStyle { Solid, Broken }
}

namespace DevExpress.XtraEditors.Repository
{
    public class RepositoryItem : Component, ISupportInitialize
    {
        public string Name { get; set; }
        public DevExpress.LookAndFeel.UserLookAndFeel LookAndFeel { get; } = new DevExpress.LookAndFeel.UserLookAndFeel();

        public void BeginInit() { }

        public void EndInit() { }
    }

    public class RepositoryItemProgressBar : RepositoryItem
    {
        public DevExpress.XtraEditors.Controls.ProgressViewStyle ProgressViewStyle { get; set; }
    }

    public class RepositoryItemMarqueeProgressBar : RepositoryItemProgressBar { }

    /// <summary>The check edit's settings; the caption and the read-only flag go to its check box.</summary>
    public class RepositoryItemCheckEdit : RepositoryItem
    {
        private readonly CheckBox owner;

        public RepositoryItemCheckEdit(CheckBox owner)
        {
            this.owner = owner;
            Appearance = new DevExpress.Utils.AppearanceObject(owner);
        }

        public DevExpress.Utils.AppearanceObject Appearance { get; }
        public DevExpress.XtraEditors.Controls.CheckStyles CheckStyle { get; set; }
        public DevExpress.Utils.HorzAlignment GlyphAlignment { get; set; }
        public Image PictureChecked { get; set; }
        public Image PictureGrayed { get; set; }
        public Image PictureUnchecked { get; set; }

        public string Caption
        {
            get { return owner.Text; }
            set { owner.Text = value; }
        }

        public bool ReadOnly
        {
            get { return !owner.AutoCheck; }
            set { owner.AutoCheck = !value; }
        }
    }
}

namespace DevExpress.XtraEditors
{
    public class XtraForm : Form
    {
        public DevExpress.LookAndFeel.UserLookAndFeel LookAndFeel { get; } = new DevExpress.LookAndFeel.UserLookAndFeel();
    }

    /// <summary>A check box whose value is true (checked), false (unchecked) or null (grayed).</summary>
    public class CheckEdit : CheckBox
    {
        public CheckEdit()
        {
            Properties = new Repository.RepositoryItemCheckEdit(this);
            // Every check edit here allows the grayed state, unlike the library, where it is
            // allowed only once AllowGrayed is set, which it is not by default.
            ThreeState = true;
        }

        public Repository.RepositoryItemCheckEdit Properties { get; }

        public object EditValue
        {
            get { return CheckState == CheckState.Indeterminate ? null : (object)Checked; }
            set { CheckState = value == null ? CheckState.Indeterminate : (bool)value ? CheckState.Checked : CheckState.Unchecked; }
        }
    }

    public class SimpleButton : Button
    {
        public SimpleButton() { Appearance = new DevExpress.Utils.AppearanceObject(this); }

        public new DevExpress.Utils.AppearanceObject Appearance { get; }
        public Controls.BorderStyles ButtonStyle { get; set; }
        public DevExpress.LookAndFeel.UserLookAndFeel LookAndFeel { get; } = new DevExpress.LookAndFeel.UserLookAndFeel();
    }

    public class LabelControl : Label
    {
        public LabelControl()
        {
            Appearance = new DevExpress.Utils.AppearanceObject(this);
            AutoSize = true;
        }

        public DevExpress.Utils.AppearanceObject Appearance { get; }
        public DevExpress.LookAndFeel.UserLookAndFeel LookAndFeel { get; } = new DevExpress.LookAndFeel.UserLookAndFeel();
    }
}
