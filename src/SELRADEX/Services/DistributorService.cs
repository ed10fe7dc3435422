/*
 * Moves distributorship applications from draft through the approver's decision to a linked
 * customer, and saves the form's side sections. Master saves go through Open, which creates a row
 * or reopens one that isn't approved yet. The approver's decision goes through Decide, which acts
 * only on submitted rows. Section saves find or create a one-to-one section row with Section and
 * then call Save, which, for an approved distributorship only, writes one history row per changed
 * property before saving. GetLatestChangesById reads back the newest batch of those history rows,
 * and each public method opens its own SELRADEXEntities context.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using SELRADEX.ServerData;
using SELRADEX.Utils;

namespace SELRADEX.Services
{
    /// <summary>
    /// Distributorship applications: BRAND (full form) and NON-BRAND (short form). A new one is a
    /// draft or is sent for approval; the approver approves or rejects it; an approved one becomes a
    /// customer. Changes to an application that is already approved are logged in
    /// cms_distributor_history (GetLatestChangesById).
    /// </summary>
    public static class DistributorService
    {
        /// <summary>
        /// Open stores these in DistributorType when it creates a row, and the two list methods
        /// filter on these exact strings.
        /// </summary>
        private const string BRAND = "BRAND";
        private const string NON_BRAND = "NON-BRAND";

        #region Lists

        public static List<cms_distributor_master> GetAllBrandSubmittedOrRejected()
        {
            return ByTypeNotApproved(BRAND);
        }

        public static List<cms_distributor_master> GetAllNonBrandSubmittedOrRejected()
        {
            return ByTypeNotApproved(NON_BRAND);
        }

        private static List<cms_distributor_master> ByTypeNotApproved(string type)
        {
            int approved = (int)StatusEnum.Approved;
            // Draft, submitted and rejected rows all count as not approved, and the most recently
            // updated row comes first.
            return new SELRADEXEntities().cms_distributor_master.Where(r => r.DistributorType == type && r.StatusId != approved)
                .OrderByDescending(r => r.LastUpdatedOn).ToList();
        }

        public static List<cms_distributor_master> GetAllPendingForApproval()
        {
            int submitted = (int)StatusEnum.Submitted;
            // Oldest update first, so the submission that has waited longest heads the approver's
            // list. Only Submitted rows appear here, and they are also the only rows Decide will
            // act on.
            return new SELRADEXEntities().cms_distributor_master.Where(r => r.StatusId == submitted).OrderBy(r => r.LastUpdatedOn).ToList();
        }

        /// <summary>Approved distributorships, with the customer made of each (if any).</summary>
        public static List<DistributorshipApproved> GetAllApprovedDistributors()
        {
            var db = new SELRADEXEntities();
            // The approved rows are read with ToList before the projection because Hierarchy runs
            // a further query for each row. A distributorship without a junior representative, or
            // whose junior has no row in the view, gets null hierarchy names.
            return Approved(db).ToList().Select(r =>
            {
                var h = Hierarchy(db, r.JuniorRepresentativeID);
                return new DistributorshipApproved
                {
                    ID = r.ID,
                    CustomerID = r.CustomerID,
                    OrganizationName = r.OrganizationName,
                    GroupIncharge = h?.GroupIncharge,
                    Senior = h?.Senior,
                    ApprovedCreditLimit = r.cms_distributor_creditlimitinfo?.ApprovedLimit,
                    VerifiedOn = r.VerifiedOn
                };
            }).ToList();
        }

        /// <summary>Approved distributorships that have become customers.</summary>
        public static List<DistributorshipCustomer> GetAllApprovedCustomers()
        {
            var db = new SELRADEXEntities();
            int serial = 0;
            // Rows without a customer are dropped and the rest are sorted by organization name
            // before numbering. The lambda captures serial and increments it once per row as
            // ToList enumerates, so three rows get serial numbers 1, 2 and 3 in name order.
            return Approved(db).Where(r => r.CustomerID != null).OrderBy(r => r.OrganizationName).ToList().Select(r =>
            {
                var h = Hierarchy(db, r.JuniorRepresentativeID);
                // The limit shown is the linked customer's current limit, which CreditLimitService
                // can change after approval. When there is none, it falls back to the limit
                // approved with the application. A missing CompanyId is shown as 0.
                return new DistributorshipCustomer
                {
                    ID = r.ID,
                    CustomerID = r.CustomerID,
                    SerialNo = ++serial,
                    RepresentativeName = h?.Junior,
                    OrganizationName = r.OrganizationName,
                    GroupIncharge = h?.GroupIncharge,
                    Senior = h?.Senior,
                    ApprovedCreditLimit = r.selradex_customer_master?.CurrentCreditLimit ?? r.cms_distributor_creditlimitinfo?.ApprovedLimit,
                    DistributorType = r.DistributorType,
                    CompanyId = r.CompanyId ?? 0
                };
            }).ToList();
        }

        public static List<cms_distributor_master> GetAllApprovedByState(long? stateId)
        {
            var db = new SELRADEXEntities();
            // A null stateId returns every approved row; otherwise the state is read from the
            // postal address of the address section.
            return Approved(db).Where(r => !stateId.HasValue || r.cms_distributor_addressinfo.PostalAddressStateID == stateId.Value).ToList();
        }

        /// <summary>Approved distributorships under an executive (level = his employee type: 1 group in-charge, 2 senior, 3 junior).</summary>
        public static List<cms_distributor_master> GetAllApprovedByEmployee(int level, long employeeId)
        {
            var db = new SELRADEXEntities();
            // Reuses the customer hierarchy lookup with a single id, so a level that is neither
            // GIC nor TSO treats employeeId itself as the junior.
            var juniors = CustomerService.JuniorsUnder(db, level, new[] { employeeId });
            return Approved(db).Where(r => r.JuniorRepresentativeID.HasValue && juniors.Contains(r.JuniorRepresentativeID.Value)).ToList();
        }

        private static IQueryable<cms_distributor_master> Approved(SELRADEXEntities db)
        {
            int approved = (int)StatusEnum.Approved;
            // Left as a query, so callers can add filters and ordering before it runs against the
            // database.
            return db.cms_distributor_master.Where(r => r.StatusId == approved);
        }

        private static selradex_uvw_junior_sales_executive Hierarchy(SELRADEXEntities db, long? juniorId)
        {
            if (!juniorId.HasValue) return null;
            // Returns null when no id is given or when the view has no row for it; otherwise the
            // first matching row is taken.
            return db.selradex_uvw_junior_sales_executive.FirstOrDefault(r => r.JuniorID == juniorId.Value);
        }

        #endregion

        #region Look-ups and uniqueness

        public static cms_distributor_master GetById(long id)
        {
            return new SELRADEXEntities().cms_distributor_master.Find(id);
        }

        public static cms_distributor_master GetByPANNo(string panNo)
        {
            var p = Norm(panNo);
            // Uses the same trimmed, upper-cased comparison as the uniqueness checks; the GST
            // lookup below reads the number from the business section instead.
            return new SELRADEXEntities().cms_distributor_master.FirstOrDefault(r => r.PANNo.Trim().ToUpper() == p);
        }

        public static cms_distributor_master GetByGSTNo(string gstNo)
        {
            var g = Norm(gstNo);
            return new SELRADEXEntities().cms_distributor_master.FirstOrDefault(r => r.cms_distributor_businessinfo.GSTNo.Trim().ToUpper() == g);
        }

        /// <summary>Other distributorships with the same postal PIN (retail outlets nearby).</summary>
        public static List<cms_distributor_master> GetByPIN(long? id, string pin)
        {
            // The PIN is trimmed but not upper-cased, and it is compared with the stored postal
            // PIN as stored. A null PIN matches rows whose PIN is empty, and the distributorship
            // given by id, if any, is left out.
            var p = (pin ?? string.Empty).Trim();
            return new SELRADEXEntities().cms_distributor_master
                .Where(r => r.cms_distributor_addressinfo.PostalAddressPIN == p && (!id.HasValue || r.ID != id.Value)).ToList();
        }

        /// <summary>True when no other distributorship (than id) has this PAN.</summary>
        public static bool IsUniquePANNo(long? id, string panNo)
        {
            var p = Norm(panNo);
            // Pass null as id when checking a new application, or its own id when editing, so that
            // it doesn't clash with itself.
            return !new SELRADEXEntities().cms_distributor_master.Any(r => r.PANNo.Trim().ToUpper() == p && (!id.HasValue || r.ID != id.Value));
        }

        /// <summary>True when no other distributorship (than id) has this PAN together with this name.</summary>
        public static bool IsUniquePANNoAndName(long? id, string panNo, string name)
        {
            var p = Norm(panNo); var n = Norm(name);
            // Both values must match on the same row, so a PAN that another organization name
            // already uses still counts as unique here.
            return !new SELRADEXEntities().cms_distributor_master.Any(r => r.PANNo.Trim().ToUpper() == p && r.OrganizationName.Trim().ToUpper() == n
                && (!id.HasValue || r.ID != id.Value));
        }

        /// <summary>True when no other distributorship (than id) has this GST number.</summary>
        public static bool IsUniqueGST(long? id, string gstNo)
        {
            var g = Norm(gstNo);
            // A distributorship without a business section has no GST number and so can't match.
            return !new SELRADEXEntities().cms_distributor_master.Any(r => r.cms_distributor_businessinfo.GSTNo.Trim().ToUpper() == g
                && (!id.HasValue || r.ID != id.Value));
        }

        public static List<cms_usp_distributor_lastchange_Result> GetLatestChangesById(long id)
        {
            var db = new SELRADEXEntities();
            // Every history row of the distributorship is loaded into memory before filtering.
            var changes = db.cms_distributor_history.Where(r => r.DistributorID == id).ToList();
            // No history gives an empty list rather than null, for example for an application that
            // hasn't changed since it was approved.
            if (changes.Count == 0) return new List<cms_usp_distributor_lastchange_Result>();
            // Save stamps every row written by one call with the same now, so keeping only the
            // newest ChangedOn gives the latest save's batch. With three rows at 10:00 and two at
            // 10:05, the two from 10:05 come back.
            var last = changes.Max(r => r.ChangedOn);
            // Rows come back in insertion order. ChangedBy is turned into the employee's name with
            // one query per row, and it is null when no employee id was recorded or no employee
            // has that id.
            return changes.Where(r => r.ChangedOn == last).OrderBy(r => r.ID).Select(r => new cms_usp_distributor_lastchange_Result
            {
                Field = r.Field,
                OldValue = r.OldValue,
                NewValue = r.NewValue,
                ChangedBy = r.ChangedBy.HasValue ? db.selradex_employee_master.Where(e => e.ID == r.ChangedBy.Value).Select(e => e.Name).FirstOrDefault() : null
            }).ToList();
        }

        #endregion

        #region Master saves

        // BRAND
        public static cms_distributor_master SaveAsDraft(string organizationName, string natureOfEntity, string otherNatureOfEntity, string panNo,
            int companyId, string authorizedPersonName, string gender, DateTime? dateOfBirth, string relationship, long? juniorId,
            long? employeeId, DateTime now)
        {
            // A new brand application is saved as Draft with no verifier, and Open adds the row
            // before SaveBrand saves it.
            return SaveBrand(null, organizationName, natureOfEntity, otherNatureOfEntity, panNo, companyId, authorizedPersonName, gender,
                dateOfBirth, relationship, juniorId, null, StatusEnum.Draft, employeeId, now);
        }

        public static cms_distributor_master SaveForApproval(string organizationName, string natureOfEntity, string otherNatureOfEntity, string panNo,
            int companyId, string authorizedPersonName, string gender, DateTime? dateOfBirth, string relationship, long? juniorId,
            long? verifierId, long? employeeId, DateTime now)
        {
            // A new brand application is saved as Submitted with the given verifier, so it appears
            // in GetAllPendingForApproval at once.
            return SaveBrand(null, organizationName, natureOfEntity, otherNatureOfEntity, panNo, companyId, authorizedPersonName, gender,
                dateOfBirth, relationship, juniorId, verifierId, StatusEnum.Submitted, employeeId, now);
        }

        public static cms_distributor_master SaveOrUpdateAsDraft(long id, string organizationName, string natureOfEntity, string otherNatureOfEntity,
            string panNo, int companyId, string authorizedPersonName, string gender, DateTime? dateOfBirth, string relationship,
            long? juniorId, long? employeeId, DateTime now)
        {
            // Saving an existing application as a draft passes a null verifier, which clears any
            // verifier set by an earlier submission, and sets the status to Draft even if it was
            // Rejected.
            return SaveBrand(id, organizationName, natureOfEntity, otherNatureOfEntity, panNo, companyId, authorizedPersonName, gender,
                dateOfBirth, relationship, juniorId, null, StatusEnum.Draft, employeeId, now);
        }

        public static cms_distributor_master SaveOrUpdateForApproval(long id, string organizationName, string natureOfEntity,
            string otherNatureOfEntity, string panNo, int companyId, string authorizedPersonName, string gender, DateTime? dateOfBirth,
            string relationship, long? juniorId, long? verifierId, long? employeeId, DateTime now)
        {
            // Resubmitting overwrites every brand field with the arguments, nulls included, and
            // makes the row Submitted again. An approved or unknown id gives null.
            return SaveBrand(id, organizationName, natureOfEntity, otherNatureOfEntity, panNo, companyId, authorizedPersonName, gender,
                dateOfBirth, relationship, juniorId, verifierId, StatusEnum.Submitted, employeeId, now);
        }

        // NON-BRAND
        public static cms_distributor_master SaveAsDraft(string organizationName, string panNo, long? juniorId, long? employeeId, DateTime now)
        {
            // The short form writes only the name, PAN, junior representative, verifier and
            // status.
            return SaveNonBrand(null, organizationName, panNo, juniorId, null, StatusEnum.Draft, employeeId, now);
        }

        public static cms_distributor_master SaveForApproval(string organizationName, string panNo, long? juniorId, long verifierId, long? employeeId, DateTime now)
        {
            // Unlike the brand overload, the verifier id here can't be null.
            return SaveNonBrand(null, organizationName, panNo, juniorId, verifierId, StatusEnum.Submitted, employeeId, now);
        }

        public static cms_distributor_master SaveOrUpdateAsDraft(long id, string organizationName, string panNo, long? juniorId, long? employeeId, DateTime now)
        {
            return SaveNonBrand(id, organizationName, panNo, juniorId, null, StatusEnum.Draft, employeeId, now);
        }

        public static cms_distributor_master SaveOrUpdateForApproval(long id, string organizationName, string panNo, long? juniorId, long verifierId,
            long? employeeId, DateTime now)
        {
            // Like the brand saves, this returns null with nothing saved for an unknown id or an
            // approved application.
            return SaveNonBrand(id, organizationName, panNo, juniorId, verifierId, StatusEnum.Submitted, employeeId, now);
        }

        /// <summary>Changes to an approved distributorship (the fields the approved-customer editor may change); logged.</summary>
        public static cms_distributor_master SaveOrUpdate(long id, string natureOfEntity, string otherNatureOfEntity, string authorizedPersonName,
            string gender, DateTime? dateOfBirth, string relationship, long? employeeId, DateTime now)
        {
            var db = new SELRADEXEntities();
            var d = db.cms_distributor_master.Find(id);
            // No status check is made here. History rows are written only when the row is
            // approved, and Save decides that.
            if (d == null) return null;
            // A null argument keeps the stored value, so this method can change these fields but
            // can never clear one of them to null.
            if (natureOfEntity != null) d.NatureOfEntity = natureOfEntity;
            if (otherNatureOfEntity != null) d.OtherNatureOfEntity = otherNatureOfEntity;
            if (authorizedPersonName != null) d.AuthorizedPersonName = authorizedPersonName;
            if (gender != null) d.AuthorizedPersonGender = gender;
            if (dateOfBirth != null) d.AuthorizedPersonDateOfBirth = dateOfBirth;
            if (relationship != null) d.AuthorizedPersonRelationship = relationship;
            // Touch runs before Save. The history skips LastUpdatedBy and LastUpdatedOn but logs
            // every other changed field with this employee and time.
            Touch(d, employeeId, now);
            Save(db, id, employeeId, now);
            return d;
        }

        public static cms_distributor_master SaveOrUpdateAsApproved(long id, long employeeId, DateTime now)
        {
            var db = new SELRADEXEntities();
            // Decide only marks the row. This method saves it with SaveChanges directly rather
            // than through Save, so the decision itself writes no history rows.
            var d = Decide(db, id, StatusEnum.Approved, null, employeeId, now);
            if (d != null) db.SaveChanges();
            return d;
        }

        public static cms_distributor_master SaveOrUpdateAsApproved(long id, long employeeId, decimal approvedLimit, string verifierJustification, DateTime now)
        {
            var db = new SELRADEXEntities();
            var d = Decide(db, id, StatusEnum.Approved, null, employeeId, now);
            if (d == null) return null;
            // The credit-limit section is created on first approval if the application never had
            // one. An existing section keeps its proposed values and has its approved limit and
            // justification overwritten.
            var info = d.cms_distributor_creditlimitinfo;
            if (info == null) d.cms_distributor_creditlimitinfo = info = new cms_distributor_creditlimitinfo { DistributorID = id };
            info.ApprovedLimit = approvedLimit;
            info.VerifierJustification = verifierJustification;
            db.SaveChanges();
            return d;
        }

        public static cms_distributor_master SaveOrUpdateAsRejected(long id, long employeeId, string reason, DateTime now)
        {
            var db = new SELRADEXEntities();
            // The rejection reason is stored on the master row. The two not-approved lists keep
            // showing rejected rows until they are resubmitted and approved.
            var d = Decide(db, id, StatusEnum.Rejected, reason, employeeId, now);
            if (d != null) db.SaveChanges();
            return d;
        }

        /// <summary>The approver's decision on a submitted application (null, unchanged, when it is not submitted); not saved yet.</summary>
        private static cms_distributor_master Decide(SELRADEXEntities db, long id, StatusEnum status, string rejectionReason, long employeeId, DateTime now)
        {
            var d = db.cms_distributor_master.Find(id);
            if (d == null || d.StatusId != (int)StatusEnum.Submitted) return null;
            d.StatusId = (int)status;
            // RejectionReason is written on every decision, so an approval, which passes null,
            // clears a reason left over from an earlier rejection. VerifiedBy and VerifiedOn
            // likewise take the latest decision.
            d.RejectionReason = rejectionReason;
            d.VerifiedBy = employeeId;
            d.VerifiedOn = now;
            return d;
        }

        /// <summary>Sends an approved brand customer of company 2 back for approval as a reinstatement with both group companies (CompanyId 1).</summary>
        public static cms_distributor_master SaveOrUpdateAsReinstatement(long id, long verifierId, long? employeeId, DateTime now)
        {
            var db = new SELRADEXEntities();
            var d = db.cms_distributor_master.Find(id);
            // Only approved rows can be reinstated. Setting the status back to Submitted puts the
            // row in GetAllPendingForApproval again, where Decide can act on it.
            if (d == null || d.StatusId != (int)StatusEnum.Approved) return null;
            d.IsReinstatement = true;
            // CompanyId is overwritten with the Instance value. The earlier VerifiedBy and
            // VerifiedOn stay on the row until the next decision replaces them.
            d.CompanyId = (int)Instance.UNIVERSAL_AGRO_CHEMICAL_INDUSTRIES;
            d.StatusId = (int)StatusEnum.Submitted;
            d.VerifierID = verifierId;
            Touch(d, employeeId, now);
            // Saved directly, not through Save, so this status change writes no history.
            db.SaveChanges();
            return d;
        }

        /// <summary>Links an approved distributorship to the customer made of it.</summary>
        public static cms_distributor_master SaveOrUpdateWithCustomer(long id, long customerId)
        {
            var db = new SELRADEXEntities();
            var d = db.cms_distributor_master.Find(id);
            // Both the distributorship and the customer must exist. The status isn't checked, and
            // a later call replaces an earlier CustomerID.
            if (d == null || db.selradex_customer_master.Find(customerId) == null) return null;
            d.CustomerID = customerId;
            db.SaveChanges();
            return d;
        }

        private static cms_distributor_master SaveBrand(long? id, string organizationName, string natureOfEntity, string otherNatureOfEntity, string panNo,
            int companyId, string authorizedPersonName, string gender, DateTime? dateOfBirth, string relationship, long? juniorId,
            long? verifierId, StatusEnum status, long? employeeId, DateTime now)
        {
            var db = new SELRADEXEntities();
            // Open returns null for an approved or unknown id, so approved rows can't be rewritten
            // here. They change only through SaveOrUpdate and the section saves.
            var d = Open(db, id, BRAND);
            if (d == null) return null;
            // Every field is assigned, nulls included, so callers must pass the whole form on each
            // save.
            d.OrganizationName = organizationName;
            d.NatureOfEntity = natureOfEntity;
            d.OtherNatureOfEntity = otherNatureOfEntity;
            d.PANNo = panNo;
            d.CompanyId = companyId;
            d.AuthorizedPersonName = authorizedPersonName;
            d.AuthorizedPersonGender = gender;
            d.AuthorizedPersonDateOfBirth = dateOfBirth;
            d.AuthorizedPersonRelationship = relationship;
            d.JuniorRepresentativeID = juniorId;
            d.VerifierID = verifierId;
            d.StatusId = (int)status;
            Touch(d, employeeId, now);
            // Saved directly, because Open has already refused approved rows and so there is never
            // any history to write here.
            db.SaveChanges();
            return d;
        }

        private static cms_distributor_master SaveNonBrand(long? id, string organizationName, string panNo, long? juniorId, long? verifierId,
            StatusEnum status, long? employeeId, DateTime now)
        {
            var db = new SELRADEXEntities();
            var d = Open(db, id, NON_BRAND);
            if (d == null) return null;
            d.OrganizationName = organizationName;
            d.PANNo = panNo;
            d.JuniorRepresentativeID = juniorId;
            // A null verifier, as the draft overloads pass, clears any verifier stored by an
            // earlier submission.
            d.VerifierID = verifierId;
            d.StatusId = (int)status;
            Touch(d, employeeId, now);
            db.SaveChanges();
            return d;
        }

        /// <summary>The application to change (only while it is not approved), or a new one.</summary>
        private static cms_distributor_master Open(SELRADEXEntities db, long? id, string type)
        {
            if (id.HasValue)
            {
                var d = db.cms_distributor_master.Find(id.Value);
                // An approved row is treated like a missing one: the method returns null and
                // nothing is added.
                if (d == null || d.StatusId == (int)StatusEnum.Approved) return null;
                return d;
            }
            // The new row is added to the context at once, so the caller's SaveChanges inserts it.
            // DistributorType is set only here, and no later save changes it.
            var n = new cms_distributor_master { DistributorType = type };
            db.cms_distributor_master.Add(n);
            return n;
        }

        private static void Touch(cms_distributor_master d, long? employeeId, DateTime now)
        {
            // Save skips both of these fields when logging history, so touching a row on its own
            // never creates a history entry.
            d.LastUpdatedBy = employeeId;
            d.LastUpdatedOn = now;
        }

        #endregion

        #region Section saves

        public static cms_distributor_addressinfo SaveOrUpdateAddressInfo(long id, string typeOfLocation, string plantStreet, string plantPO,
            long? plantDistrictId, long? plantStateId, string plantPIN, string postalStreet, string postalPO, long? postalDistrictId,
            long? postalStateId, string postalPIN, long? employeeId, DateTime now)
        {
            var db = new SELRADEXEntities();
            // Section finds the address row keyed by the distributorship id or creates one; null
            // means the distributorship doesn't exist.
            var s = Section(db, id, db.cms_distributor_addressinfo);
            if (s == null) return null;
            s.TypeOfLocation = typeOfLocation;
            s.PlantAddressStreet = plantStreet; s.PlantAddressPO = plantPO; s.PlantAddressDistrictID = plantDistrictId;
            s.PlantAddressStateID = plantStateId; s.PlantAddressPIN = plantPIN;
            s.PostalAddressStreet = postalStreet; s.PostalAddressPO = postalPO; s.PostalAddressDistrictID = postalDistrictId;
            s.PostalAddressStateID = postalStateId; s.PostalAddressPIN = postalPIN;
            s.LastUpdatedBy = employeeId; s.LastUpdatedOn = now;
            // For an approved distributorship, Save logs each changed address field with
            // employeeId and now before saving. A newly created section row is Added, not
            // Modified, so its first values aren't logged.
            Save(db, id, employeeId, now);
            return s;
        }

        public static cms_distributor_bankinginfo SaveOrUpdateBankingInfo(long id, string primaryBankName, string primaryBranchNameWithAddress,
            string primaryIFSCode, string primaryAccountNo, string primaryAccountType, string hasCCODBankFacility, string ccodBankName,
            string ccodBranchNameWithAddress, decimal? ccodLimitInLakhs, decimal? securityDeposite, string paidThrough, string chequeNo,
            long? employeeId, DateTime now)
        {
            var db = new SELRADEXEntities();
            // Like the address save, every banking field is overwritten, nulls included, and for
            // an approved distributorship the changes are logged by Save.
            var s = Section(db, id, db.cms_distributor_bankinginfo);
            if (s == null) return null;
            s.PrimaryBankName = primaryBankName; s.PrimaryBranchNameWithAddress = primaryBranchNameWithAddress; s.PrimaryIFSCode = primaryIFSCode;
            s.PrimaryAccountNo = primaryAccountNo; s.PrimaryAccountType = primaryAccountType; s.HasCCODBankFacility = hasCCODBankFacility;
            s.CCODBankName = ccodBankName; s.CCODBranchNameWithAddress = ccodBranchNameWithAddress; s.CCODLimitInLakhs = ccodLimitInLakhs;
            s.SecurityDeposite = securityDeposite; s.PaidThrough = paidThrough; s.ChequeNo = chequeNo;
            s.LastUpdatedBy = employeeId; s.LastUpdatedOn = now;
            Save(db, id, employeeId, now);
            return s;
        }

        public static cms_distributor_businessinfo SaveOrUpdateBusinessInfo(long id, string hasRegisteredGST, string hasCompositeGST, string gstNo,
            string pesticideLicenseNo, DateTime? pesticideLicenseValidUpto, string pesticideLicenseIssuedBy, string micronutrientLicenseNo,
            DateTime? micronutrientLicenseValidUpto, string micronutrientLicenseIssuedBy, long? employeeId, DateTime now)
        {
            var db = new SELRADEXEntities();
            var s = Section(db, id, db.cms_distributor_businessinfo);
            if (s == null) return null;
            // This overload sets only the GST and licence fields, through SetBusiness, and leaves
            // the four extra fields of the fuller overload as stored.
            SetBusiness(s, hasRegisteredGST, hasCompositeGST, gstNo, pesticideLicenseNo, pesticideLicenseValidUpto, pesticideLicenseIssuedBy,
                micronutrientLicenseNo, micronutrientLicenseValidUpto, micronutrientLicenseIssuedBy, employeeId, now);
            Save(db, id, employeeId, now);
            return s;
        }

        public static cms_distributor_businessinfo SaveOrUpdateBusinessInfo(long id, string hasRegisteredGST, string hasCompositeGST, string gstNo,
            string pesticideLicenseNo, DateTime? pesticideLicenseValidUpto, string pesticideLicenseIssuedBy, string micronutrientLicenseNo,
            DateTime? micronutrientLicenseValidUpto, string micronutrientLicenseIssuedBy, string existingDistributorOfEvsaroSeeds,
            string existingNetworkEffect, string nearestDistributorsName, string nearestDistributorsDistance, long? employeeId, DateTime now)
        {
            var db = new SELRADEXEntities();
            var s = Section(db, id, db.cms_distributor_businessinfo);
            if (s == null) return null;
            SetBusiness(s, hasRegisteredGST, hasCompositeGST, gstNo, pesticideLicenseNo, pesticideLicenseValidUpto, pesticideLicenseIssuedBy,
                micronutrientLicenseNo, micronutrientLicenseValidUpto, micronutrientLicenseIssuedBy, employeeId, now);
            // The four extra fields are set after SetBusiness, which has already stamped
            // LastUpdatedBy and LastUpdatedOn.
            s.ExistingDistributorOfEvsaroSeeds = existingDistributorOfEvsaroSeeds; s.ExistingNetworkEffect = existingNetworkEffect;
            s.NearestDistributorsName = nearestDistributorsName; s.NearestDistributorsDistance = nearestDistributorsDistance;
            Save(db, id, employeeId, now);
            return s;
        }

        private static void SetBusiness(cms_distributor_businessinfo s, string hasRegisteredGST, string hasCompositeGST, string gstNo,
            string pesticideLicenseNo, DateTime? pesticideLicenseValidUpto, string pesticideLicenseIssuedBy, string micronutrientLicenseNo,
            DateTime? micronutrientLicenseValidUpto, string micronutrientLicenseIssuedBy, long? employeeId, DateTime now)
        {
            // Only assigns fields. Each caller still has to call Save for the values and any
            // history to be written.
            s.HasRegisteredGST = hasRegisteredGST; s.HasCompositeGST = hasCompositeGST; s.GSTNo = gstNo;
            s.PesticideLicenseNo = pesticideLicenseNo; s.PesticideLicenseValidUpto = pesticideLicenseValidUpto; s.PesticideLicenseIssuedBy = pesticideLicenseIssuedBy;
            s.MicronutrientLicenseNo = micronutrientLicenseNo; s.MicronutrientLicenseValidUpto = micronutrientLicenseValidUpto;
            s.MicronutrientLicenseIssuedBy = micronutrientLicenseIssuedBy;
            s.LastUpdatedBy = employeeId; s.LastUpdatedOn = now;
        }

        public static cms_distributor_companyinfo SaveOrUpdateCompanyInfo(long id, string areaOfOperation, long? employeeId, DateTime now)
        {
            var db = new SELRADEXEntities();
            var s = Section(db, id, db.cms_distributor_companyinfo);
            if (s == null) return null;
            // This overload changes only AreaOfOperation, while the fuller overload below rewrites
            // every company field.
            s.AreaOfOperation = areaOfOperation;
            s.LastUpdatedBy = employeeId; s.LastUpdatedOn = now;
            Save(db, id, employeeId, now);
            return s;
        }

        public static cms_distributor_companyinfo SaveOrUpdateCompanyInfo(long id, string yearOfEstablishment, int? dealingYears,
            string isExistingDistributorOfPesticide, string isExistingDistributorOfMicronutrient, string hasOtherAgricultureBusiness,
            bool isDealingInFartilizer, string fartilizerDistributorOf, bool isDealingInSeeds, string seedsDistributorOf,
            bool isDealingInOthers, string othersDistributorOf, string hasNonAgricultureBusiness, string nonAgricultureBusinessOverview,
            string areaOfOperation, string existingDistributorOf, string suggestion, long? employeeId, DateTime now)
        {
            var db = new SELRADEXEntities();
            var s = Section(db, id, db.cms_distributor_companyinfo);
            if (s == null) return null;
            // Every company field is overwritten, nulls and false flags included, so callers must
            // pass the whole section.
            s.YearOfEstablishment = yearOfEstablishment; s.PesticidesOrMicronutrientsDealingYears = dealingYears;
            s.IsExistingDistributorOfPesticide = isExistingDistributorOfPesticide; s.IsExistingDistributorOfMicronutrient = isExistingDistributorOfMicronutrient;
            s.HasOtherAgricultureBusiness = hasOtherAgricultureBusiness;
            s.IsDealingInFartilizer = isDealingInFartilizer; s.FartilizerDistributorOf = fartilizerDistributorOf;
            s.IsDealingInSeeds = isDealingInSeeds; s.SeedsDistributorOf = seedsDistributorOf;
            s.IsDealingInOthers = isDealingInOthers; s.OthersDistributorOf = othersDistributorOf;
            s.HasNonAgricultureBusiness = hasNonAgricultureBusiness; s.NonAgricultureBusinessOverview = nonAgricultureBusinessOverview;
            s.AreaOfOperation = areaOfOperation; s.ExistingDistributorOf = existingDistributorOf; s.Suggestion = suggestion;
            s.LastUpdatedBy = employeeId; s.LastUpdatedOn = now;
            Save(db, id, employeeId, now);
            return s;
        }

        public static cms_distributor_contactinfo SaveOrUpdateContactInfo(long id, string representativeName, string representativeType,
            string communicationMode, string officeNo, string residenceNo, string mobileNo, string whatsAppNo, string email,
            long? employeeId, DateTime now)
        {
            var db = new SELRADEXEntities();
            var s = Section(db, id, db.cms_distributor_contactinfo);
            if (s == null) return null;
            // Every contact field is overwritten, nulls included. Save logs the changed ones when
            // the distributorship is approved.
            s.RepresentativeName = representativeName; s.RepresentativeType = representativeType; s.CommunicationMode = communicationMode;
            s.OfficeNo = officeNo; s.ResidenceNo = residenceNo; s.MobileNo = mobileNo; s.WhatsAppNo = whatsAppNo; s.Email = email;
            s.LastUpdatedBy = employeeId; s.LastUpdatedOn = now;
            Save(db, id, employeeId, now);
            return s;
        }

        public static cms_distributor_creditlimitinfo SaveOrUpdateCreditlimitInfo(long id, decimal proposedBusinessPlan, decimal proposedLimit,
            string requesterJustification)
        {
            var db = new SELRADEXEntities();
            var s = Section(db, id, db.cms_distributor_creditlimitinfo);
            if (s == null) return null;
            // This section takes no employee id or time of its own, and its LastUpdated fields
            // aren't set here.
            s.ProposedBusinessPlan = proposedBusinessPlan; s.ProposedLimit = proposedLimit; s.RequesterJustification = requesterJustification;
            // The master row supplies the employee and time, so history written here shares
            // ChangedOn with the master save, and GetLatestChangesById returns both in one batch.
            // When LastUpdatedOn is null, the current local time is used.
            var d = db.cms_distributor_master.Find(id);
            // Logged with the time of the save this section belongs to.
            Save(db, id, d.LastUpdatedBy, d.LastUpdatedOn ?? DateTime.Now);
            return s;
        }

        public static cms_distributor_officialinfo SaveOrUpdateOfficialInfo(long id, string isOfficeOwnedByDistributor, string approxOfficeSize,
            string officeAddress, string isGodownOwnedByDistributor, string approxGodownSize, string godownAddress, int? numberOfEmployees,
            string has2Wheelers, int? noOf2Wheelers, string usedFor2Wheelers, string has4Wheelers, int? noOf4Wheelers, string usedFor4Wheelers,
            string hasLandPercel, string hasHouseProperty, long? employeeId, DateTime now)
        {
            var db = new SELRADEXEntities();
            var s = Section(db, id, db.cms_distributor_officialinfo);
            if (s == null) return null;
            // Every office and property field is overwritten, nulls included, and then stamped
            // with employeeId and now.
            s.IsOfficeOwnedByDistributor = isOfficeOwnedByDistributor; s.ApproxOfficeSize = approxOfficeSize; s.OfficeAddress = officeAddress;
            s.IsGodownOwnedByDistributor = isGodownOwnedByDistributor; s.ApproxGodownSize = approxGodownSize; s.GodownAddress = godownAddress;
            s.NumberOfEmployees = numberOfEmployees; s.Has2Wheelers = has2Wheelers; s.NoOf2Wheelers = noOf2Wheelers; s.UsedFor2Wheelers = usedFor2Wheelers;
            s.Has4Wheelers = has4Wheelers; s.NoOf4Wheelers = noOf4Wheelers; s.UsedFor4Wheelers = usedFor4Wheelers;
            s.HasLandPercel = hasLandPercel; s.HasHouseProperty = hasHouseProperty;
            s.LastUpdatedBy = employeeId; s.LastUpdatedOn = now;
            Save(db, id, employeeId, now);
            return s;
        }

        public static cms_distributor_fileinfo SaveOrUpdateFileInfo(long id, string pesticideLicenseRenewalApplied, long? employeeId, DateTime now)
        {
            var db = new SELRADEXEntities();
            var s = Section(db, id, db.cms_distributor_fileinfo);
            if (s == null) return null;
            // This overload changes only the renewal flag. The document file names in the same row
            // are written by SaveOrUpdateDocumentInfo.
            s.PesticideLicenseRenewalApplied = pesticideLicenseRenewalApplied;
            s.LastUpdatedBy = employeeId; s.LastUpdatedOn = now;
            Save(db, id, employeeId, now);
            return s;
        }

        public static cms_distributor_fileinfo SaveOrUpdateFileInfo(long id, string idProofType, string idProofTalliesWIthPAN,
            string idProofSignedAndStamped, string pesticideLicenseRenewalApplied, string addressProofType, string addressProofTalliesWithIDProof,
            string addressProofTalliesWIthPAN, string addressProofSignedAndStamped, string panTalliesWithIDProof, string panSignedAndStamped,
            string gstCertificateTalliesWithIDProof, string gstCertificateSignedAndStamped, string pesticideLicenseTalliesWithIDProof,
            string isPesticideLicenseValidFromDate, string pesticideLicenseRenewalAppCollected, string pesticideLicenseSignedAndStamped,
            string bankStatementTalliesWithIDProof, string bankStatementForLast3Months, string bankStatementSignificantTransaction,
            string bankStatementSignedAndStamped, string securityDepositeCollected, decimal? securityDepositeAmount, long? employeeId, DateTime now)
        {
            var db = new SELRADEXEntities();
            var s = Section(db, id, db.cms_distributor_fileinfo);
            if (s == null) return null;
            // Every checklist field is overwritten, nulls included. The file-name fields of the
            // same row are left to SaveOrUpdateDocumentInfo.
            s.IDProofType = idProofType; s.IDProofTalliesWIthPAN = idProofTalliesWIthPAN; s.IDProofSignedAndStamped = idProofSignedAndStamped;
            s.PesticideLicenseRenewalApplied = pesticideLicenseRenewalApplied; s.AddressProofType = addressProofType;
            s.AddressProofTalliesWithIDProof = addressProofTalliesWithIDProof; s.AddressProofTalliesWIthPAN = addressProofTalliesWIthPAN;
            s.AddressProofSignedAndStamped = addressProofSignedAndStamped; s.PANTalliesWithIDProof = panTalliesWithIDProof;
            s.PANSignedAndStamped = panSignedAndStamped; s.GSTCertificateTalliesWithIDProof = gstCertificateTalliesWithIDProof;
            s.GSTCertificateSignedAndStamped = gstCertificateSignedAndStamped; s.PesticideLicenseTalliesWithIDProof = pesticideLicenseTalliesWithIDProof;
            s.IsPesticideLicenseValidFromDate = isPesticideLicenseValidFromDate; s.PesticideLicenseRenewalAppCollected = pesticideLicenseRenewalAppCollected;
            s.PesticideLicenseSignedAndStamped = pesticideLicenseSignedAndStamped; s.BankStatementTalliesWithIDProof = bankStatementTalliesWithIDProof;
            s.BankStatementForLast3Months = bankStatementForLast3Months; s.BankStatementSignificantTransaction = bankStatementSignificantTransaction;
            s.BankStatementSignedAndStamped = bankStatementSignedAndStamped; s.SecurityDepositeCollected = securityDepositeCollected;
            s.SecurityDepositeAmount = securityDepositeAmount;
            s.LastUpdatedBy = employeeId; s.LastUpdatedOn = now;
            Save(db, id, employeeId, now);
            return s;
        }

        public static cms_distributor_selradex SaveOrUpdateSELRADEXInfo(long id, string blankCheque3Leaf, long? employeeId, DateTime now)
        {
            // The short overload sets only BlankCheque3Leaf on its full-form section and leaves
            // the other checklist fields as stored.
            return SaveFullFormInfo(id, db => db.cms_distributor_selradex, s => s.BlankCheque3Leaf = blankCheque3Leaf, employeeId, now);
        }

        public static cms_distributor_selradex SaveOrUpdateSELRADEXInfo(long id, string page1, string page2, string page3, string page4, string page6,
            string signatureOnPage1, string photographOnPage1, string signatureOnPage6, string blankCheque3Leaf, string bankNameOfBlankCheque,
            string nonCooperativeBank, string validSignature, string containsNoDate, string isNoCrossed, long? employeeId, DateTime now)
        {
            // The set selector picks the full-form table, and the fill action writes every
            // checklist field through the shared IFullFormInfo interface.
            return SaveFullFormInfo(id, db => db.cms_distributor_selradex, s => SetFullFormInfo(s, page1, page2, page3, page4, page6, signatureOnPage1,
                photographOnPage1, signatureOnPage6, blankCheque3Leaf, bankNameOfBlankCheque, nonCooperativeBank, validSignature, containsNoDate,
                isNoCrossed), employeeId, now);
        }

        public static cms_distributor_elvovel SaveOrUpdateELVOVELInfo(long id, string blankCheque3Leaf, long? employeeId, DateTime now)
        {
            // Works the same way as the two overloads above, but on the other full-form table.
            return SaveFullFormInfo(id, db => db.cms_distributor_elvovel, s => s.BlankCheque3Leaf = blankCheque3Leaf, employeeId, now);
        }

        public static cms_distributor_elvovel SaveOrUpdateELVOVELInfo(long id, string page1, string page2, string page3, string page4, string page6,
            string signatureOnPage1, string photographOnPage1, string signatureOnPage6, string blankCheque3Leaf, string bankNameOfBlankCheque,
            string nonCooperativeBank, string validSignature, string containsNoDate, string isNoCrossed, long? employeeId, DateTime now)
        {
            return SaveFullFormInfo(id, db => db.cms_distributor_elvovel, s => SetFullFormInfo(s, page1, page2, page3, page4, page6, signatureOnPage1,
                photographOnPage1, signatureOnPage6, blankCheque3Leaf, bankNameOfBlankCheque, nonCooperativeBank, validSignature, containsNoDate,
                isNoCrossed), employeeId, now);
        }

        /// <summary>Saves the SELRADEX or ELVOVEL full-form section (set picks which), filled in by fill.</summary>
        private static T SaveFullFormInfo<T>(long id, Func<SELRADEXEntities, System.Data.Entity.DbSet<T>> set, Action<T> fill, long? employeeId,
            DateTime now) where T : class, IFullFormInfo, new()
        {
            var db = new SELRADEXEntities();
            // set(db) is evaluated against this method's own context, so the section row is found,
            // created and saved in the same context whose changes Save logs.
            var s = Section(db, id, set(db));
            if (s == null) return null;
            // fill only assigns fields. The LastUpdated stamp follows it, so those two fields are
            // always set even when fill changes nothing.
            fill(s);
            s.LastUpdatedBy = employeeId; s.LastUpdatedOn = now;
            Save(db, id, employeeId, now);
            return s;
        }

        private static void SetFullFormInfo(IFullFormInfo s, string page1, string page2, string page3, string page4, string page6,
            string signatureOnPage1, string photographOnPage1, string signatureOnPage6, string blankCheque3Leaf, string bankNameOfBlankCheque,
            string nonCooperativeBank, string validSignature, string containsNoDate, string isNoCrossed)
        {
            // Works on either full-form table through IFullFormInfo. Every checklist field is
            // overwritten, nulls included.
            s.FilledupPage1MandetoryFields = page1; s.FilledupPage2MandetoryFields = page2; s.FilledupPage3MandetoryFields = page3;
            s.FilledupPage4MandetoryFields = page4; s.FilledupPage6MandetoryFields = page6; s.RepresentativeSignatureOnPage1 = signatureOnPage1;
            s.RepresentativePhotographOnPage1 = photographOnPage1; s.RepresentativeSignatureOnPage6 = signatureOnPage6;
            s.BlankCheque3Leaf = blankCheque3Leaf; s.BankNameOfBlankCheque = bankNameOfBlankCheque; s.BlankChequeNonCooperativeBank = nonCooperativeBank;
            s.BlankChequeValidSignature = validSignature; s.BlankChequeContainsNoDate = containsNoDate; s.BlankChequeIsNoCrossed = isNoCrossed;
        }

        /// <summary>The uploaded files' names, by slot (0 photo, 1-8 documents, 9-10 SELRADEX, 11-12 ELVOVEL).</summary>
        public static cms_distributor_fileinfo SaveOrUpdateDocumentInfo(long id, string photo, string idProof, string addressProof, string pan,
            string gstCertificate, string pesticideLicense, string pesticideLicenseRenewal, string bankStatement, string cancelledCheque,
            string selradexBlankCheque, string selradexFullForm, string elvovelBlankCheque, string elvovelFullForm)
        {
            var db = new SELRADEXEntities();
            var d = db.cms_distributor_master.Find(id);
            // The distributorship must exist before Section is called, so the file section below
            // is never null.
            if (d == null) return null;
            var s = Section(db, id, db.cms_distributor_fileinfo);
            // The photo name lives on the master row, and the document names go to the file
            // section. A null name clears the stored one.
            d.AuthorizedPersonPhoto = photo;
            s.IDProofFile = idProof; s.AddressProofFile = addressProof; s.PANFile = pan; s.GSTCertificateFile = gstCertificate;
            s.PesticideLicenseFile = pesticideLicense; s.PesticideLicenseRenewalFile = pesticideLicenseRenewal; s.BankStatementFile = bankStatement;
            s.CancelledChequeFile = cancelledCheque;
            // A full-form section is touched only when at least one of its two names is given;
            // then both are written, so a null partner clears its field. With both names null, the
            // section is left as it is, and no empty row is created.
            if (selradexBlankCheque != null || selradexFullForm != null)
            {
                var sel = Section(db, id, db.cms_distributor_selradex);
                sel.BlankChequeFile = selradexBlankCheque; sel.FullFormFile = selradexFullForm;
            }
            if (elvovelBlankCheque != null || elvovelFullForm != null)
            {
                var elv = Section(db, id, db.cms_distributor_elvovel);
                elv.BlankChequeFile = elvovelBlankCheque; elv.FullFormFile = elvovelFullForm;
            }
            // Logged with the time of the save these files belong to.
            Save(db, id, d.LastUpdatedBy, d.LastUpdatedOn ?? DateTime.Now);
            // The file section is returned, not the master row or the full-form rows.
            return s;
        }

        /// <summary>Replaces the experience, crops and sales-plan rows of a distributorship.</summary>
        public static void SaveOrUpdateExperienceAndPlanInfo(long id, List<DistributorshipPesticidesExp> pesticidesExp,
            List<DistributorshipMicronutrientsExp> micronutrientsExp, List<DistributorshipMarketExp> marketExp,
            List<DistributorshipCropsCultivated> cropsCultivated, List<DistributorshipCropsSold> cropsSold, List<DistributorshipSalesPlan> salesPlan)
        {
            var db = new SELRADEXEntities();
            var d = db.cms_distributor_master.Find(id);
            if (d == null) return;
            // Every child row in the six lists is deleted and rebuilt from the arguments, so the
            // lists given replace what was stored, and a null list leaves that kind of row empty.
            db.cms_distributor_pesticides_exp.RemoveRange(d.cms_distributor_pesticides_exp.ToList());
            db.cms_distributor_micronutrients_exp.RemoveRange(d.cms_distributor_micronutrients_exp.ToList());
            db.cms_distributor_market_exp.RemoveRange(d.cms_distributor_market_exp.ToList());
            db.cms_distributor_crops_cultivated.RemoveRange(d.cms_distributor_crops_cultivated.ToList());
            db.cms_distributor_crops_sold.RemoveRange(d.cms_distributor_crops_sold.ToList());
            db.cms_distributor_sales_plan.RemoveRange(d.cms_distributor_sales_plan.ToList());
            // New rows are added through the distributorship's collections, so the context links
            // them to it when it saves.
            foreach (var r in pesticidesExp ?? new List<DistributorshipPesticidesExp>())
                d.cms_distributor_pesticides_exp.Add(new cms_distributor_pesticides_exp { CompanyName = r.CompanyName, VintageOfRelationship = r.VintageOfRelationship, KeyProductsSoldLastYear = r.KeyProductsSoldLastYear, ApproximateTurnoverLastYear = r.ApproximateTurnoverLastYear });
            foreach (var r in micronutrientsExp ?? new List<DistributorshipMicronutrientsExp>())
                d.cms_distributor_micronutrients_exp.Add(new cms_distributor_micronutrients_exp { CompanyName = r.CompanyName, VintageOfRelationship = r.VintageOfRelationship, KeyProductsSoldLastYear = r.KeyProductsSoldLastYear, ApproximateTurnoverLastYear = r.ApproximateTurnoverLastYear });
            foreach (var r in marketExp ?? new List<DistributorshipMarketExp>())
                d.cms_distributor_market_exp.Add(new cms_distributor_market_exp { MarketOrRegionName = r.MarketOrRegionName, ApproximateTurnover = r.ApproximateTurnover, NoOfRetailers = r.NoOfRetailers, NameOfKeyRetailers = r.NameOfKeyRetailers });
            foreach (var r in cropsCultivated ?? new List<DistributorshipCropsCultivated>())
                d.cms_distributor_crops_cultivated.Add(new cms_distributor_crops_cultivated { TypeName = r.TypeName, Crop = r.Crop, ApproximateArea = r.ApproximateArea, ApproximateVolumeInMT = r.ApproximateVolumeInMT });
            foreach (var r in cropsSold ?? new List<DistributorshipCropsSold>())
                d.cms_distributor_crops_sold.Add(new cms_distributor_crops_sold { Category = r.Category, Molecules = r.Molecules, Crops = r.Crops, KeyBrands = r.KeyBrands, ApproximateVolumeInMT = r.ApproximateVolumeInMT });
            foreach (var r in salesPlan ?? new List<DistributorshipSalesPlan>())
                d.cms_distributor_sales_plan.Add(new cms_distributor_sales_plan { ProductID = r.ProductId, Year1QuantityInMT = r.QuantityYear1, Year2QuantityInMT = r.QuantityYear2 });
            // Saved directly rather than through Save, so replacing these rows writes no history,
            // even for an approved distributorship. An unknown id saves nothing.
            db.SaveChanges();
        }

        /// <summary>The section row of a distributorship, created when it has none yet.</summary>
        private static T Section<T>(SELRADEXEntities db, long id, System.Data.Entity.DbSet<T> set) where T : class, new()
        {
            // Section tables use the distributorship id as their key, so Find(id) looks up the
            // single section row of that distributorship.
            var s = set.Find(id);
            if (s != null) return s;
            // A section is created only for an existing distributorship; otherwise the method
            // returns null.
            if (db.cms_distributor_master.Find(id) == null) return null;
            s = new T();
            // DistributorID is set by reflection because T is known only to be a class with a
            // parameterless constructor. Every section type passed here needs a settable
            // DistributorID property that accepts a long, or SetValue throws.
            typeof(T).GetProperty("DistributorID").SetValue(s, id);
            // The row is added to the context but not saved, and the caller's Save inserts it
            // together with its field values.
            set.Add(s);
            return s;
        }

        /// <summary>Saves; changed values of an approved distributorship are logged for GetLatestChangesById.</summary>
        private static void Save(SELRADEXEntities db, long id, long? employeeId, DateTime now)
        {
            var d = db.cms_distributor_master.Find(id);
            // History is kept only while the distributorship is approved. Draft, submitted and
            // rejected rows are saved without logging.
            if (d != null && d.StatusId == (int)StatusEnum.Approved)
            {
                // Every modified entity in the context is checked, master and section rows alike,
                // so one batch can mix fields from several tables. Each entry records only the
                // property name, not its table.
                foreach (var entry in db.ChangeTracker.Entries().Where(e => e.State == System.Data.Entity.EntityState.Modified))
                {
                    foreach (var name in entry.CurrentValues.PropertyNames)
                    {
                        if (name == "LastUpdatedBy" || name == "LastUpdatedOn") continue;
                        // Values are compared as strings through Convert.ToString, which turns
                        // null into the empty string. A change from null to "" isn't logged, while
                        // a change from 10 to 12 is logged with OldValue "10" and NewValue "12".
                        var oldValue = Convert.ToString(entry.OriginalValues[name]);
                        var newValue = Convert.ToString(entry.CurrentValues[name]);
                        if (oldValue == newValue) continue;
                        db.cms_distributor_history.Add(new cms_distributor_history
                        {
                            DistributorID = id, Field = name, OldValue = oldValue, NewValue = newValue, ChangedBy = employeeId, ChangedOn = now
                        });
                    }
                }
            }
            // The history rows and the data changes reach the database together in this one
            // SaveChanges.
            db.SaveChanges();
        }

        private static string Norm(string s)
        {
            // Null becomes the empty string, so a null PAN, GST number or name matches only values
            // that trim to empty.
            return (s ?? string.Empty).Trim().ToUpper();
        }

        #endregion
    }
}
