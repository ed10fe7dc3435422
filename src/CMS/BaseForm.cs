/*
 * Base window that the other screens of this program build on. On load it enables the standard
 * named buttons from the Add, Edit, Delete and Print flags, so callers must set those flags before
 * the form is shown. Session values such as employee, access type, inventory and user are read
 * live from the enclosing MDIForm, so most members need the form to be an MDI child of that
 * window, or owned by one. The load helpers query a service, reduce the rows to ID and Name, and
 * bind them to a grid or combo. Other helpers show message boxes and report previews, and open
 * child forms.
 */
using System;
using System.Linq;
using System.Collections.Generic;
using System.Windows.Forms;

using SELRADEX.ServerData;
using SELRADEX.Utils;
using SELRADEX.Services;

using Microsoft.Reporting.WinForms;

using Infragistics.Win.Misc;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinGrid;
using Infragistics.Win.UltraWinForm;
using Infragistics.Win.UltraWinToolbars;


namespace CMS
{
	public partial class BaseForm : Form
	{
		#region Constructor

		public BaseForm()
		{
			InitializeComponent();
		}

		#endregion

		#region ButtonClick, Control Load , Events etc.

		private void BaseForm_Load(object sender, EventArgs e)
		{
			// Find with true searches nested containers by control Name, so a button inside a
			// panel is still found; a form without that button is skipped.
			Control _AddBtn = Controls.Find("uBtnAdd", true).FirstOrDefault();
			if (_AddBtn != null) _AddBtn.Enabled = Add;

			Control _EditBtn = Controls.Find("uBtnEdit", true).FirstOrDefault();
			if (_EditBtn != null) _EditBtn.Enabled = Edit;

			Control _DeleteBtn = Controls.Find("uBtnDelete", true).FirstOrDefault();
			if (_DeleteBtn != null) _DeleteBtn.Enabled = Delete;

			Control _Print = Controls.Find("uBtnPreview", true).FirstOrDefault();
			if (_Print != null) _Print.Enabled = Print;

			Control _Close = Controls.Find("uBtnClose", true).FirstOrDefault();
			// The cast throws InvalidCastException if a control named uBtnClose is not an
			// UltraButton.
			if (_Close != null)
			{
				((UltraButton)_Close).Click += (object s, EventArgs evt) =>
				{
					Close();
				};
			}
		}

		/// <summary>
		/// Numiric Spinner button Event
		/// </summary>
		/// <param name="sender"> </param>
		/// <param name="e"> </param>
		protected void SpinnerButton_EditorSpinButtonClick(object sender, SpinButtonClickEventArgs e)
		{
			// A failed TryParse leaves 0, so non-numeric text is treated as zero: "abc" plus
			// Increment gives "1".
			int _BoxValue = 0;
			int.TryParse(((UltraTextEditor)sender).Text, out _BoxValue);
			if (e.ButtonType == Infragistics.Win.UltraWinEditors.SpinButtonItem.Increment) _BoxValue++;
			// Decrement stops at zero: "0" stays "0" and "3" becomes "2".
			if (e.ButtonType == Infragistics.Win.UltraWinEditors.SpinButtonItem.Decrement) if (_BoxValue > 0) _BoxValue--;
			((UltraTextEditor)sender).Text = _BoxValue.ToString();
		}

		/// <summary>
		/// Only Numberic Validation
		/// </summary>
		/// <param name="sender"> </param>
		/// <param name="e"> </param>
		protected void Accept_Only_Numeric(object sender, KeyPressEventArgs e)
		{
			int _EntryCode = e.KeyChar;

			// KeyChar codes 48–57 are the digits '0'–'9', 8 is backspace and 46 is '.'. Those keys
			// pass through, and any other key is swallowed by setting Handled.
			if (!((_EntryCode < 48 || _EntryCode > 57) && _EntryCode != 8) || _EntryCode == 46)
				e.Handled = false;
			else
				e.Handled = true;
		}

		#endregion

		#region Show

		/// <summary>
		/// Warning Alert Message
		/// </summary>
		/// <param name="message"> </param>
		public DialogResult ShowWarning(string message)
		{
			// Every dialog is owned by this form and titled "CMS". Only ShowQuestion offers Yes
			// and No, so callers compare its result with DialogResult.Yes.
			return MessageBox.Show(this, message, "CMS", MessageBoxButtons.OK, MessageBoxIcon.Warning);
		}

		/// <summary>
		/// Information Alert Message
		/// </summary>
		/// <param name="message"> </param>
		public DialogResult ShowInformation(string message)
		{
			return MessageBox.Show(this, message, "CMS", MessageBoxButtons.OK, MessageBoxIcon.Information);
		}

		/// <summary>
		/// Error Alert Message
		/// </summary>
		/// <param name="message"> </param>
		public DialogResult ShowError(string message)
		{
			return MessageBox.Show(this, message, "CMS", MessageBoxButtons.OK, MessageBoxIcon.Error);
		}

		/// <summary>
		/// Something to ask user confirmation -- Question Alert
		/// </summary>
		/// <param name="message"> </param>
		public DialogResult ShowQuestion(string message)
		{
			return MessageBox.Show(this, message, "CMS", MessageBoxButtons.YesNo, MessageBoxIcon.Question);
		}

		#endregion

		#region Properties

		public bool Add { get; set; }

		public bool Edit { get; set; }

		public bool Delete { get; set; }

		public bool Print { get; set; }

		public long? Id { get; set; }

		/// <summary>
		/// The cast reads from MdiParent with no fallback, so on a form that is not an MDI child
		/// this throws NullReferenceException.
		/// </summary>
		public long? EmployeeId
		{
			get
			{
				return ((MDIForm)MdiParent).EmployeeID;
			}
		}

		public int? AccessType
		{
			get
			{
				return ((MDIForm)MdiParent).AccessType;
			}
		}

		public int? EmployeeTypeId
		{
			get
			{
				return ((MDIForm)MdiParent).EmployeeTypeID;
			}
		}

		public BaseForm Opener { get; set; }

		public long? InventoryID
		{
			get
			{
				// Falls back to Owner, so an owned, non-MDI dialog of the main window can still
				// read the inventory combo.
				MDIForm _MdiParent = MdiParent != null ? (MDIForm)MdiParent : (MDIForm)Owner;
				ComboBoxTool _cmbInventory = (ComboBoxTool)_MdiParent.mainToolBarManager.Tools["cmbInventory"];

				// The unboxing cast needs the combo value to be a boxed long; any other boxed type
				// throws InvalidCastException.
				if (_cmbInventory.Value != null)
					return (long)_cmbInventory.Value;
				else
					return null;
			}
		}

		/// <summary>
		/// Get Login User Employee ID -- Tag Value from Login User ID Tool
		/// </summary>
		public long UserID
		{
			get
			{
				// Unlike InventoryID, the fallback here is the owner's MDI parent, so it suits a
				// dialog owned by an MDI child. The Tag must hold a boxed long.
				MDIForm _MdiParent = MdiParent != null ? (MDIForm)MdiParent : (MDIForm)Owner.MdiParent;
				TextBoxTool _LoginUserTextBox = (TextBoxTool)_MdiParent.mainToolBarManager.Tools["lblLoggedInUser"];

				return (long)_LoginUserTextBox.Tag;
			}
		}

		#endregion

		#region Event Methods

		public void OpenForm(BaseForm _Form, BaseForm _OwnerForm)
		{
			// Manual start position is needed or Windows would override the Left and Top set
			// below.
			_Form.StartPosition = FormStartPosition.Manual;
			_Form.Left = (Screen.PrimaryScreen.WorkingArea.Width / 2) - (_Form.Width / 2);
			// Centres in the height left after the main window's top toolbar. For example, a
			// working area of 1040, a toolbar of 120 and a form of 400 give (920 / 2) - 200 = 260.
			_Form.Top = ((Screen.PrimaryScreen.WorkingArea.Height - ((MDIForm)_OwnerForm.MdiParent)._MDIForm_Toolbars_Dock_Area_Top.Height) / 2) - (_Form.Height / 2);
			_Form.Opener = _OwnerForm;
			// The new form joins the owner's MDI container, so the owner must itself be an MDI
			// child of an MDIForm.
			_Form.MdiParent = _OwnerForm.MdiParent;
			_Form.Show();
		}

		#endregion

		#region Control Variables

		public void LoadCustomersByState(long? StateId, UltraGrid _Control)
		{
			// The projection to an anonymous ID and Name type makes the grid show just those two
			// columns, sorted by name.
			var _Customers = CustomerService.GetAllActiveByState(StateId).Select(r => new { ID = r.ID, Name = r.Name }).OrderBy(o => o.Name).ToList();

			_Control.DataSource = _Customers;
			_Control.DataBind();
		}

		public void LoadCustomersByExecutives(int ExecutiveLevel, long ExecutiveId, UltraGrid _Control)
		{
			var _Customers = CustomerService.GetAllActiveByEmployees(ExecutiveLevel, new long[] { ExecutiveId })
				.Select(r => new { ID = r.ID, Name = r.Name }).OrderBy(o => o.Name).ToList();

			_Control.DataSource = _Customers;
			_Control.DataBind();
		}

		public void LoadDistributorsByState(long? StateId, UltraGrid _Control)
		{
			var _Distributors = DistributorService.GetAllApprovedByState(StateId).Select(r => new { ID = r.ID, Name = r.OrganizationName }).OrderBy(o => o.Name).ToList();

			_Control.DataSource = _Distributors;
			_Control.DataBind();
		}

		public void LoadDistributorsByExecutives(int ExecutiveLevel, long ExecutiveId, UltraGrid _Control)
		{
			var _Distributors = DistributorService.GetAllApprovedByEmployee(ExecutiveLevel, ExecutiveId)
				.Select(r => new { ID = r.ID, Name = r.OrganizationName }).OrderBy(o => o.Name).ToList();

			_Control.DataSource = _Distributors;
			_Control.DataBind();
		}

		public void LoadExecutiveLevel(UltraComboEditor _Control)
		{
			// The default is all three levels. Under CMS access a TSO user narrows this to TSO and
			// PSO, and a PSO user to PSO only. Other access types keep all three.
			int[] _ExecutiveLevel = { (int)EmployeeType.MSO, (int)EmployeeType.TSO, (int)EmployeeType.PSO };

			if (AccessType == (int)AccessTypes.CMS && EmployeeTypeId != null)
			{
				if (EmployeeTypeId == (int)EmployeeType.TSO)
					_ExecutiveLevel = new int[] { (int)EmployeeType.TSO, (int)EmployeeType.PSO };
				if (EmployeeTypeId == (int)EmployeeType.PSO)
					_ExecutiveLevel = new int[] { (int)EmployeeType.PSO };
			}

			// Sorting by Value fixes the order whatever order the array lists.
			List<EnumItem> _ExeLevel = Enumerator<EmployeeType>.ToList(_ExecutiveLevel).OrderBy(r => r.Value).ToList();

			_Control.DataSource = _ExeLevel;
			_Control.ValueMember = "Value";
			_Control.DisplayMember = "Name";
			_Control.DataBind();

			// The first level is pre-selected so the combo is never blank while it has items.
			if (_Control.Items.Count > 0) _Control.SelectedIndex = 0;
		}

		public void LoadExecutives(long? InventoryID, int ExecutiveLevel, UltraGrid _Control)
		{
			List<Executive> _Executives = new List<Executive>();

			// With no inventory chosen, an empty list is bound, which clears the grid rather than
			// leaving old rows.
			if (InventoryID.HasValue)
				_Executives = EmployeeService.GetAllActiveByEmployeeAndInventory(InventoryID.Value, ExecutiveLevel, AccessType, EmployeeTypeId, EmployeeId);

			_Control.DataSource = _Executives.Select(r => new { ID = r.ID, Name = r.Name }).ToList();
			_Control.DataBind();
		}

		public void LoadExecutives(int ExecutiveLevel, UltraComboEditor _Control)
		{
			List<Executive> _Executives = EmployeeService.GetAllActiveByEmployeeId(ExecutiveLevel, AccessType, EmployeeTypeId, EmployeeId);
			// A placeholder with ID 0 comes first, so a value of 0 means no executive was chosen.
			_Executives.Insert(0, new Executive() { ID = 0, Name = "--Please Select--" });

			_Control.DataSource = _Executives;
			_Control.DisplayMember = "Name";
			_Control.ValueMember = "ID";
			_Control.DataBind();
		}

		public void LoadProductCategories(UltraGrid _Control)
		{
			// Unlike the customer and distributor loaders, categories, products and inventories
			// keep the service's order.
			var _Categories = ProductCategoryService.GetAllActive().Select((r) => new { ID = r.ID, Name = r.Name }).ToList();

			_Control.DataSource = _Categories;
			_Control.DataBind();
		}

		public void LoadProductsByCategory(long[] CategoryIds, UltraGrid _Control)
		{
			var _Products = ProductService.GetAllActiveByCategoryIds(CategoryIds).Select((r) => new { ID = r.ID, Name = r.Name }).ToList();

			_Control.DataSource = _Products;
			_Control.DataBind();
		}

		public void LoadInventories(long? EmployeeID, UltraGrid _Control)
		{
			var _Inventories = InventoryService.GetAllActiveByEmployeeId(EmployeeID);

			_Control.DataSource = _Inventories.Select((r) => new { ID = r.ID, Name = r.Name }).ToList();
			_Control.DataBind();
		}

		protected void PreviewReport(LocalReportSourceAndParams SourceAndParams, string ReportEmbeddedResource)
		{
			ViewerForm obj = new ViewerForm();
			obj.Text = this.Text;

			obj.rdlcReportViewer.LocalReport.EnableExternalImages = true;
			obj.rdlcReportViewer.LocalReport.ReportEmbeddedResource = ReportEmbeddedResource;

			// Clearing first makes sure only the given sources feed the report.
			obj.rdlcReportViewer.LocalReport.DataSources.Clear();
			foreach (ReportDataSource _Sources in SourceAndParams.ReportDataSources)
				obj.rdlcReportViewer.LocalReport.DataSources.Add(_Sources);

			//For Images 
			obj.rdlcReportViewer.LocalReport.EnableExternalImages = true;
			//For Hyper Links
			obj.rdlcReportViewer.LocalReport.EnableHyperlinks = true;

			// SetParameters is called only when there is at least one parameter; an empty list
			// skips it.
			if (SourceAndParams.ReportParameters.Count > 0)
				obj.rdlcReportViewer.LocalReport.SetParameters(SourceAndParams.ReportParameters);

			obj.rdlcReportViewer.RefreshReport();

			// Shown non-modally and owned by this form, so the caller carries on while the preview
			// stays open.
			obj.Show(this);
		}

		/// <summary>
		/// Fetches an image over HTTP and returns a copy of it, as an image read from a stream needs
		/// that stream open. A network or HTTP error gives null.
		/// </summary>
		protected static System.Drawing.Image DownloadImage(string url)
		{
			// Only WebException is caught. Other failures, such as Image.FromStream raising
			// ArgumentException on data that is not an image, reach the caller.
			try
			{
				System.Net.WebRequest request = System.Net.WebRequest.Create(url);
				using (System.Net.WebResponse response = request.GetResponse())
				using (System.IO.Stream stream = response.GetResponseStream())
				using (System.Drawing.Image image = System.Drawing.Image.FromStream(stream))
				{
					// The Bitmap copy outlives the using blocks that dispose the response, the
					// stream and the first image.
					return new System.Drawing.Bitmap(image);
				}
			}
			catch (System.Net.WebException)
			{
				return null;
			}
		}

		/// <summary>Whether the text parses as a whole number above zero.</summary>
		protected static bool IsPositiveInt32(string text)
		{
			int value;
			// TryParse uses the current culture and allows surrounding spaces. "12" gives true,
			// while "0", "-3" and "1.5" give false.
			return int.TryParse(text, out value) && value > 0;
		}

		/// <summary>Whether the text parses as a decimal above zero.</summary>
		protected static bool IsPositiveDecimal(string text)
		{
			decimal value;
			// "0.01" gives true and "0" gives false. The decimal separator follows the current
			// culture.
			return decimal.TryParse(text, out value) && value > 0;
		}

		/// <summary>
		/// Bundles what PreviewReport needs: the data sources to load and the parameters to set on
		/// the local report.
		/// </summary>
		public class LocalReportSourceAndParams
		{
			public string ReportName { get; set; }

			public ReportDataSource[] ReportDataSources { get; set; }

			public IList<ReportParameter> ReportParameters { get; set; }
		}

		#endregion
	}
}
