/*
 * Holds a list of add-subject requests alongside a list of drop-subject requests, so both can be
 * passed together as one model.
 */
using System.Collections.Generic;
using System.Web;

namespace CMS.Models
{
    public class AddDropRequest
    {
        private List<AddSubject> addSubject;

        public List<AddSubject> AddSubject
        {
            get { return addSubject; }
            set { addSubject = value; }
        }
        private List<DropSubject> dropSubject;

        public List<DropSubject> DropSubject
        {
            get { return dropSubject; }
            set { dropSubject = value; }
        }

    }
}
