/*
 * Defines a class with only a constructor, which takes a ViewModel and stores none of it.
 */
using CMS.Core;
using System.Windows;
using System.Windows.Controls;
using Telerik.Windows.Controls;
using System.Data.Entity;
using System.Windows.Markup;

namespace CMS
{
    public class ManagerViewModel
    {

        public ManagerViewModel(ViewModel model)
        {
            

        }


    }



}
