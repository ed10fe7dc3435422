using CMS.Core;
using System;
using System.Data.Entity;
using System.Linq;
using System.Windows;
using System.Windows.Data;
using System.Windows.Media;
using Telerik.Windows.Controls;

namespace CMS
{
    [ValueConversion(typeof(Object), typeof(Boolean))]
    public class IsNullConverter : IValueConverter
    {

        /// <summary>
        /// Converts source value to target value, given specific converter
        /// parameter and culture information.
        /// </summary>
        /// <param name="value">Value produced by the source binding.</param>
        /// <param name="targetType">Type to convert to.</param>
        /// <param name="parameter">Converter parameter to use in conversion.</param>
        /// <param name="culture">Culture information to use in the conversion.</param>
        /// <returns>value converted to 'targetType'</returns>
        public object Convert(object value, Type targetType, object parameter, System.Globalization.CultureInfo culture)
        {

            return (value == null);

        }

        /// <summary>
        /// Not supported.
        /// </summary>
        /// <exception cref="System.NotSupportedException"/>
        /// <param name="value">Not used.</param>
        /// <param name="targetType">Not used.</param>
        /// <param name="parameter">Not used.</param>
        /// <param name="culture">Not used.</param>
        /// <returns>Nothing.</returns>
        public object ConvertBack(object value, Type targetType,
                                             object parameter, System.Globalization.CultureInfo culture)
        {

            throw new NotSupportedException();

        }
    }

    [ValueConversion(typeof(int), typeof(bool))]
    public class BaseDocReadOnlyConverter : System.Windows.Data.IValueConverter
    {
        public object Convert(object value, Type targetType, object parameter, System.Globalization.CultureInfo culture)
        {
            if (value == null)
            {
                return false;
            }

            CMSDBEntities db = (Application.Current.MainWindow.DataContext as ViewModel).CMSDB;


            bool Ro = db.BaseDocuments.SqlQuery("select bd.* from BaseDocument bd cross Apply[dbo].[BaseDocCheck](@BDID) where bd.BaseDocID = @BDID", new System.Data.SqlClient.SqlParameter("@BDID", (int)value)).CountAsync().Result == 0 && (int)value != 0;
            return Ro;
        }

        public object ConvertBack(object value, Type targetType, object parameter, System.Globalization.CultureInfo culture)
        {
            throw new NotSupportedException();
        }
    }

    [ValueConversion(typeof(string), typeof(ImageSource))]
    public class GlyphNoToImageSource : System.Windows.Data.IValueConverter
    {

        public object Convert(object value, Type targetType, object parameter, System.Globalization.CultureInfo culture)
        {
            return GetGlyphImageSource(value.ToString());
        }



        public object ConvertBack(object value, Type targetType, object parameter, System.Globalization.CultureInfo culture)
        {
            throw new NotImplementedException();
        }

        private ImageSource GetGlyphImageSource(string glyphCode)
        {

            var unicodeValeu = glyphCode.Substring(3, 4);

            char convertedCharValue = (char)(int.Parse(unicodeValeu, System.Globalization.NumberStyles.HexNumber));

            ImageSource imageSource = RadGlyph.GetImageSource(convertedCharValue.ToString(), 12, new SolidColorBrush(Colors.Black), "TelerikWebUI");
            return imageSource;
        }



    }
}
