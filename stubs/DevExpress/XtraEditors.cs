// Stand-in for DevExpress XtraEditors (a commercial WinForms control library that can't be had here):
// SimpleButton, MarqueeProgressBarControl and RadioGroup as plain WinForms controls, with the appearance,
// look-and-feel and repository settings 004_TorreTo's designers set.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace DevExpress.LookAndFeel
{
    public enum LookAndFeelStyle { Flat, UltraFlat, Style3D, Office2003, Skin }

    public class UserLookAndFeel
    {
        public LookAndFeelStyle Style { get; set; }
        public bool UseDefaultLookAndFeel { get; set; } = true;
        public string SkinName { get; set; } = "";
    }
}

namespace DevExpress.Utils
{
    public enum HorzAlignment { Default, Near, Center, Far }

    public class AppearanceOptions
    {
        public bool UseBackColor { get; set; }
        public bool UseBorderColor { get; set; }
        public bool UseFont { get; set; }
        public bool UseForeColor { get; set; }
        public bool UseImage { get; set; }
        public bool UseTextOptions { get; set; }
    }

    public class TextOptions
    {
        public HorzAlignment HAlignment { get; set; }
    }

    /// <summary>Colours and font of one element; the Options say which of them are in force.</summary>
    public class AppearanceObject
    {
        public Color BackColor { get; set; }
        public Color BackColor2 { get; set; }
        public Color BorderColor { get; set; }
        public Color ForeColor { get; set; }
        public Font Font { get; set; }
        public AppearanceOptions Options { get; } = new AppearanceOptions();
        public TextOptions TextOptions { get; } = new TextOptions();

        /// <summary>Gives the control the colours and font that are in force.</summary>
        internal void ApplicaA(Control controllo)
        {
            // Only back colour, fore colour and font reach the control in this stub, while
            // DevExpress also draws with the border colour, the image and the TextOptions
            // alignment when their options are set.
            if (Options.UseBackColor && !BackColor.IsEmpty) controllo.BackColor = BackColor;
            if (Options.UseForeColor && !ForeColor.IsEmpty) controllo.ForeColor = ForeColor;
            if (Options.UseFont && Font != null) controllo.Font = Font;
        }
    }
}

namespace DevExpress.XtraEditors.Controls
{
    public enum BorderStyles { Default, NoBorder, Simple, Flat, HotFlat, UltraFlat, Style3D, Office2003 }

    public class RadioGroupItem
    {
        private string _description;
        internal Action Cambiato;

        public RadioGroupItem(object value, string description)
        {
            Value = value;
            _description = description;
        }

        public object Value { get; set; }

        public string Description
        {
            get { return _description; }
            set { _description = value; if (Cambiato != null) Cambiato(); }
        }
    }

    public class RadioGroupItemCollection : CollectionBase
    {
        internal Action Cambiato;

        public RadioGroupItem this[int index] { get { return (RadioGroupItem)List[index]; } }

        public void AddRange(RadioGroupItem[] items)
        {
            foreach (RadioGroupItem item in items)
            {
                item.Cambiato = () => { if (Cambiato != null) Cambiato(); };
                List.Add(item);
            }
            if (Cambiato != null) Cambiato();
        }
    }
}

namespace DevExpress.XtraEditors.Repository
{
    using DevExpress.LookAndFeel;
    using DevExpress.Utils;
    using DevExpress.XtraEditors.Controls;

    /// <summary>The settings of an editor, kept apart from the control as the designers set them.</summary>
    public class RepositoryItem : ISupportInitialize
    {
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public BorderStyles BorderStyle { get; set; }
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();

        public void BeginInit() { }
        public void EndInit() { }
    }

    public class RepositoryItemMarqueeProgressBar : RepositoryItem
    {
        public Color StartColor { get; set; }
        public Color EndColor { get; set; }
        public bool ShowTitle { get; set; }
    }

    public class RepositoryItemRadioGroup : RepositoryItem
    {
        /// <summary>
        /// This stub's RadioGroup ignores EnableFocusRect and the inherited BorderStyle and
        /// LookAndFeel, whereas in DevExpress they change how the group and its focus frame are
        /// drawn.
        /// </summary>
        public bool EnableFocusRect { get; set; }
        public RadioGroupItemCollection Items { get; } = new RadioGroupItemCollection();
    }
}

namespace DevExpress.XtraEditors
{
    using DevExpress.LookAndFeel;
    using DevExpress.Utils;
    using DevExpress.XtraEditors.Controls;
    using DevExpress.XtraEditors.Repository;

    public class SimpleButton : Button
    {
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        /// <summary>
        /// LookAndFeel is stored but never applied in this stub, unlike DevExpress, where Style and
        /// SkinName change how the button is painted.
        /// </summary>
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();

        protected override void OnCreateControl()
        {
            base.OnCreateControl();
            if (Appearance.Options.UseBackColor) FlatStyle = FlatStyle.Flat;
            Appearance.ApplicaA(this);
        }
    }

    /// <summary>A progress bar that runs without an end, as long as it is shown.</summary>
    public class MarqueeProgressBarControl : ProgressBar
    {
        public MarqueeProgressBarControl()
        {
            Style = ProgressBarStyle.Marquee;
        }

        public object EditValue { get; set; }
        /// <summary>
        /// StartColor, EndColor, ShowTitle and Appearance of Properties have no effect here, so the
        /// bar keeps the plain WinForms ProgressBar look, whereas DevExpress paints the bar with
        /// them.
        /// </summary>
        public RepositoryItemMarqueeProgressBar Properties { get; } = new RepositoryItemMarqueeProgressBar();
    }

    /// <summary>One radio button for each item of Properties.Items, captioned with its Description.</summary>
    public class RadioGroup : Panel
    {
        private readonly List<RadioButton> _bottoni = new List<RadioButton>();
        private int _selectedIndex = -1;

        public RadioGroup()
        {
            Properties.Items.Cambiato = Aggiorna;
        }

        public RepositoryItemRadioGroup Properties { get; } = new RepositoryItemRadioGroup();

        public event EventHandler SelectedIndexChanged;

        public int SelectedIndex
        {
            get { return _selectedIndex; }
            set
            {
                if (_selectedIndex == value) return;
                _selectedIndex = value;
                Aggiorna();
                if (SelectedIndexChanged != null) SelectedIndexChanged(this, EventArgs.Empty);
            }
        }

        private void Aggiorna()
        {
            while (_bottoni.Count < Properties.Items.Count)
            {
                RadioButton bottone = new RadioButton { AutoSize = true, Tag = _bottoni.Count };
                bottone.CheckedChanged += (s, e) => { if (((RadioButton)s).Checked) SelectedIndex = (int)((RadioButton)s).Tag; };
                _bottoni.Add(bottone);
                Controls.Add(bottone);
            }
            int altezza = Properties.Items.Count > 0 ? Math.Max(1, Height / Properties.Items.Count) : 1;
            for (int i = 0; i < _bottoni.Count; i++)
            {
                Properties.Appearance.ApplicaA(_bottoni[i]);
                _bottoni[i].Text = Properties.Items[i].Description;
                _bottoni[i].Location = new Point(4, i * altezza + Math.Max(0, (altezza - _bottoni[i].PreferredSize.Height) / 2));
                _bottoni[i].Checked = i == _selectedIndex;
            }
        }

        protected override void OnSizeChanged(EventArgs e)
        {
            base.OnSizeChanged(e);
            Aggiorna();
        }
    }
}
