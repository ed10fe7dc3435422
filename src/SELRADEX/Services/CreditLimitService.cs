/*
 * Keeps credit-limit requests for customers. A request is stored as pending, and a verifier then
 * approves it, which copies the approved limit onto the customer, or rejects it. Only pending
 * requests can be decided, so each request is decided at most once and a second decision call
 * returns null. Each method opens its own SELRADEXEntities context and saves within it, so any
 * entity it returns belongs to that context.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using SELRADEX.ServerData;
using SELRADEX.Utils;

namespace SELRADEX.Services
{
    public static class CreditLimitService
    {
        /// <summary>Every active customer with his last credit-limit request (StatusId 0 when he has none).</summary>
        public static List<CreditLimitRequestItem> GetAll()
        {
            var db = new SELRADEXEntities();
            // Active customers are read into memory with ToList, and then each customer's requests
            // are searched through its navigation collection. The newest RequestedOn wins, and on
            // a tie the higher ID wins: two requests made at the same time with IDs 7 and 9 give
            // 9.
            return db.selradex_customer_master.Where(r => r.IsActive).ToList().Select(c =>
            {
                var last = c.cms_customer_creditlimit.OrderByDescending(r => r.RequestedOn).ThenByDescending(r => r.ID).FirstOrDefault();
                return new CreditLimitRequestItem
                {
                    ID = last?.ID,
                    CustomerID = c.ID,
                    Name = c.Name,
                    CurrentCreditLimit = c.CurrentCreditLimit,
                    RequestedOn = last?.RequestedOn,
                    StatusId = last?.StatusId ?? 0
                };
            }).ToList();
        }

        public static cms_customer_creditlimit GetById(long id)
        {
            return new SELRADEXEntities().cms_customer_creditlimit.Find(id);
        }

        /// <summary>A pending request for a customer's limit; the verifier decides it.</summary>
        public static cms_customer_creditlimit SaveForApproval(long customerId, string changeRequired, decimal proposedBusinessPlan,
            decimal amountOfChange, decimal proposedLimit, string requesterJustification, long? requestedBy, long verifierId)
        {
            var db = new SELRADEXEntities();
            // An unknown customer id returns null and saves nothing; otherwise the new row gets
            // the local time and the pending status.
            if (db.selradex_customer_master.Find(customerId) == null) return null;
            var request = new cms_customer_creditlimit
            {
                CustomerID = customerId,
                ChangeRequired = changeRequired,
                ProposedBusinessPlan = proposedBusinessPlan,
                AmountOfChnage = amountOfChange,
                ProposedLimit = proposedLimit,
                RequesterJustification = requesterJustification,
                RequestedBy = requestedBy,
                RequestedOn = DateTime.Now,
                VerifierID = verifierId,
                StatusId = (int)CreditLimitStatus.Pending
            };
            db.cms_customer_creditlimit.Add(request);
            db.SaveChanges();
            return request;
        }

        /// <summary>Approves a pending request; the approved limit becomes the customer's current limit.</summary>
        public static cms_customer_creditlimit SaveAsApproved(long id, decimal approvedLimit, string verifierJustification, long verifiedBy)
        {
            var db = new SELRADEXEntities();
            var request = db.cms_customer_creditlimit.Find(id);
            // A missing request and an already decided one both return null, with nothing changed.
            if (request == null || request.StatusId != (int)CreditLimitStatus.Pending) return null;
            request.ApprovedLimit = approvedLimit;
            request.VerifierJustification = verifierJustification;
            request.VerifiedBy = verifiedBy;
            request.VerifiedOn = DateTime.Now;
            request.StatusId = (int)CreditLimitStatus.Approved;
            // The customer's limit is changed through the request's navigation property and
            // written by the same SaveChanges, so the request's status and the customer's limit
            // are saved together.
            request.selradex_customer_master.CurrentCreditLimit = approvedLimit;
            db.SaveChanges();
            return request;
        }

        public static cms_customer_creditlimit SaveAsRejected(long id, string verifierJustification, long verifiedBy)
        {
            var db = new SELRADEXEntities();
            var request = db.cms_customer_creditlimit.Find(id);
            // Rejection uses the same pending-only guard as approval, and it leaves the customer's
            // current limit and the request's ApprovedLimit untouched.
            if (request == null || request.StatusId != (int)CreditLimitStatus.Pending) return null;
            request.VerifierJustification = verifierJustification;
            request.VerifiedBy = verifiedBy;
            request.VerifiedOn = DateTime.Now;
            request.StatusId = (int)CreditLimitStatus.Rejected;
            db.SaveChanges();
            return request;
        }
    }
}
