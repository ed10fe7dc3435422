/*
 * Shows one credit limit request read-only, filling every box once in the Load handler. CustomerID
 * drives the customer name, address and representative hierarchy, while Id drives the request,
 * verification and approval fields. Both must be set before the form is shown, because Load reads
 * them only once.
 */
using System;
using System.Windows.Forms;
using CMS.Properties;
using SELRADEX.Services;
using SELRADEX.Utils;
using Infragistics.Win.UltraWinEditors;

namespace CMS
{
    public partial class CreditLimitHistoryViewForm : BaseForm
    {
        public CreditLimitHistoryViewForm()
        {
            InitializeComponent();
        }

        /// <summary>
        /// When null, the name, address and hierarchy boxes stay empty, but the request fields
        /// still load from Id.
        /// </summary>
        public long? CustomerID { get; set; }

        private void CreditLimitHistoryViewForm_Load(object sender, EventArgs e)
        {
            if (CustomerID != null)
            {
                var customer = CustomerService.GetById(CustomerID.Value);
                if (customer != null)
                {
                    uTxtName.Text = customer.Name;
                    uTxtAddress.Text = customer.Address;

                    // The hierarchy is found only through the junior representative, so a customer
                    // without one leaves all three hierarchy boxes blank.
                    if (customer.JuniorRepresentativeID != null)
                    {
                        var emp = EmployeeService.GetEmployeeHierarchyByJunior(customer.JuniorRepresentativeID.Value);
                        if (emp != null)
                        {
                            uTxtGroupIncharge.Text = emp.GroupIncharge;
                            uTxtSenior.Text = emp.Senior;
                            uTxtJunior.Text = emp.Junior;
                        }
                    }
                    
                }
            }
            if (Id != null)
            {
                var entity = CreditLimitService.GetById(Id.Value);
                // If the lookup returns null, every ?. chain yields null and the boxes stay empty.
                // Amounts use "#0.00", so 1500 shows as "1500.00" and 0.5 as "0.50".
                uOptChangeRequired.Value = entity?.ChangeRequired;
                uTxtAmountOfChange.Text = entity?.AmountOfChnage?.ToString("#0.00");
                uTxtProposedCreditLimit.Text = entity?.ProposedLimit?.ToString("#0.00");
                uTxtProposedBusinessPlan.Text = entity?.ProposedBusinessPlan?.ToString("#0.00");
                uTxtRequestedBy.Text = entity?.selradex_employee_master_requester?.Name;
                uTxtRequesterJustification.Text = entity?.RequesterJustification;
                // The day and month are padded to two digits and the year has four.
                uTxtRequestedOn.Text = entity?.RequestedOn?.ToString("dd/MM/yyyy");
                uTxtVerifiedBy.Text = entity?.selradex_employee_master_verifier?.Name;
                uTxtVerifireJustification.Text = entity?.VerifierJustification;
                uTxtVerifiedOn.Text = entity?.VerifiedOn?.ToString("dd/MM/yyyy");
                uTxtApprovedLimit.Text = entity?.ApprovedLimit?.ToString("#0.00");
                uTxtStatus.Text = Enumerator<CreditLimitStatus>.Name(entity?.StatusId);
            }
        }
    }
}
