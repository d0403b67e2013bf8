/*
 * Part of the DevComponents DotNetBar STAND-IN: the date and number inputs (DateTimeInput, DoubleInput)
 * with the members the suite's designers and forms use (their BeginInit/EndInit included), over plain WinForms text boxes. An empty date
 * reads as Text ""; the designer's look settings (MonthCalendar, BackgroundStyle, colour scheme parts)
 * are kept and otherwise unused.
 */
using System;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;

namespace DevComponents.DotNetBar
{
    /// <summary>The colour scheme's parts a style can take its colours from.</summary>
    public enum eColorSchemePart
    {
        None,
        BarBackground,
        BarBackground2,
        BarDockedBorder,
        BarText,
        ItemPressedBackground,
        ItemPressedBackground2,
        PanelBackground,
        PanelBackground2,
        PanelBorder
    }

    public enum eStyleBorderType
    {
        None,
        Solid
    }

    /// <summary>The look of an element, as the designer sets it.</summary>
    public class ElementStyle
    {
        public string Class { get; set; } = "";
        public Color BackColor { get; set; }
        public eColorSchemePart BackColorSchemePart { get; set; }
        public eColorSchemePart BackColor2SchemePart { get; set; }
        public int BackColorGradientAngle { get; set; }
        public eStyleBorderType BorderTop { get; set; }
        public eColorSchemePart BorderTopColorSchemePart { get; set; }
        public int BorderTopWidth { get; set; }
    }
}

namespace DevComponents.Editors
{
    /// <summary>The drop-down button of an input.</summary>
    public class InputButtonSettings
    {
        public bool Visible { get; set; }
    }

    /// <summary>A number input: Value is the number the text holds, 0 when it holds none.</summary>
    public class DoubleInput : TextBox, System.ComponentModel.ISupportInitialize
    {
        public void BeginInit() { }
        public void EndInit() { }
        public string DisplayFormat { get; set; } = "";
        public double Increment { get; set; } = 1;
        public DevComponents.DotNetBar.ElementStyle BackgroundStyle { get; } = new DevComponents.DotNetBar.ElementStyle();

        public double Value
        {
            get
            {
                double valore;
                return double.TryParse(Text, NumberStyles.Any, CultureInfo.CurrentCulture, out valore) ? valore : 0;
            }
            set { Text = DisplayFormat != "" ? value.ToString(DisplayFormat, CultureInfo.CurrentCulture) : value.ToString(CultureInfo.CurrentCulture); }
        }
    }
}

namespace DevComponents.Editors.DateTimeAdv
{
    /// <summary>The settings of the calendar that drops down from a date input.</summary>
    public class MonthCalendarSettings
    {
        public DateTime[] AnnuallyMarkedDates { get; set; } = new DateTime[0];
        public DateTime[] MarkedDates { get; set; } = new DateTime[0];
        public DateTime[] MonthlyMarkedDates { get; set; } = new DateTime[0];
        public DevComponents.DotNetBar.ElementStyle BackgroundStyle { get; } = new DevComponents.DotNetBar.ElementStyle();
        public DevComponents.DotNetBar.ElementStyle CommandsBackgroundStyle { get; } = new DevComponents.DotNetBar.ElementStyle();
        public DevComponents.DotNetBar.ElementStyle NavigationBackgroundStyle { get; } = new DevComponents.DotNetBar.ElementStyle();
        public bool ClearButtonVisible { get; set; }
        public bool TodayButtonVisible { get; set; }
        public DateTime DisplayMonth { get; set; }
        public DayOfWeek FirstDayOfWeek { get; set; }
    }

    /// <summary>A date input over a text box: its Text is the date, "" when it is empty.</summary>
    public class DateTimeInput : TextBox, System.ComponentModel.ISupportInitialize
    {
        public void BeginInit() { }
        public void EndInit() { }
        public DevComponents.DotNetBar.ElementStyle BackgroundStyle { get; } = new DevComponents.DotNetBar.ElementStyle();
        public DevComponents.Editors.InputButtonSettings ButtonDropDown { get; } = new DevComponents.Editors.InputButtonSettings();
        public MonthCalendarSettings MonthCalendar { get; } = new MonthCalendarSettings();
    }
}
