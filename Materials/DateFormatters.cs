/*
 * Converts a bound value to display text by parsing its string form as a DateTime and formatting
 * it as year, month and day; converting back always yields null.
 */
using System;
using System.Windows.Data;

namespace Materials
{
    public class DateFormatters : IValueConverter
    {
        public object Convert(object value, Type targetType, object parameter, System.Globalization.CultureInfo culture)
        {
            // Throws if value is null or its text cannot be parsed as a date.
            value = DateTime.Parse(value.ToString()).ToString("yyyy年MM月dd日");
            return value.ToString();
        }

        public object ConvertBack(object value, Type targetType, object parameter, System.Globalization.CultureInfo culture)
        {
            return null;
        }
    }
}
