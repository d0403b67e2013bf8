using System;
using System.Globalization;
using System.Windows;
using System.Windows.Data;

namespace CreaHeader_Light.Tools
{
    public class BoolToVisibilityConverter : IValueConverter
    {
        /// <summary>
        /// Converte il valore da passare all'interfaccia UI
        /// </summary>
        /// <param name="value"></param>
        /// <param name="targetType"></param>
        /// <param name="parameter"></param>
        /// <param name="culture"></param>
        /// <returns></returns>
        public object Convert(object value, Type targetType, object parameter, CultureInfo culture)
        {
            if ((bool)value)
                return Visibility.Visible;

            return Visibility.Hidden;
        }

        /// <summary>
        /// Converte il valore di ritorno dall'interfaccia UI
        /// </summary>
        /// <param name="value"></param>
        /// <param name="targetType"></param>
        /// <param name="parameter"></param>
        /// <param name="culture"></param>
        /// <returns></returns>
        public object ConvertBack(object value, Type targetType, object parameter, CultureInfo culture)
        {
            throw new NotSupportedException();
        }
    }
}
