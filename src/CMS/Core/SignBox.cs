using System;
using System.ComponentModel.DataAnnotations;
using System.ComponentModel.DataAnnotations.Schema;

namespace CMS.Core
{
    /// <summary>
    /// Stores one signed cell value, identified by table, column and row, together with the
    /// signer's user name and the signature bytes.
    /// </summary>
    public class SignBox
    {
        [Required]
        public int ID { get; set; }
        /// <summary>
        /// Bytes that get signed and verified. Changing any of the joined fields, the separator or
        /// the date format makes existing signatures fail to verify.
        /// </summary>
        public byte[] ByteMerg
        {
            get
            {
                return System.Text.Encoding.ASCII.GetBytes(TableName + "_" + ColumnName + "_" + RowID.ToString() + "_" + this.Value + "_" + this.Date.ToString());
            }
        }


        /// <summary>
        /// Builds a new CryptoService from UserName on every access, so UserName must be set before
        /// signing or verifying.
        /// </summary>
        private CryptoService _crypto { get { return new CryptoService(this.UserName); } }
        public void SetSignature()
        {
            Signautre = _crypto.SignData(this);
        }

        /// <summary>
        /// Recomputes the check on each read against the current field values.
        /// </summary>
        public bool IsVerify
        {
            get
            {
                return _crypto.VerifyData(this);
            }
        }

        [MaxLength(50), Required]
        public string TableName { get; set; }
        [MaxLength(50), Required]
        public string ColumnName { get; set; }
        [Required]
        public int RowID { get; set; }
        [MaxLength(60), Required]
        public string UserName { get; set; }
        [MaxLength(60), Required]
        public string CertificateName { get; set; }
        [Required]
        public DateTime Date { get; set; }
        [MaxLength(60), Required]
        public string Value { get; set; }
        [MaxLength(128), Required]
        public byte[] Signautre { get; set; }
    }
}
