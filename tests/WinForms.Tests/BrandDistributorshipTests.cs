using System;
using System.Collections.Generic;
using System.Linq;
using CMS;
using Infragistics.Win.UltraWinEditors;
using Infragistics.Win.UltraWinGrid;
using SELRADEX.Services;
using Xunit;

namespace WinForms.Tests
{
    /// <summary>Ribbon "Add Brand Distributor": the list, its New button, the editor's two saves.</summary>
    public class BrandDistributorshipTests
    {
        private static Func<bool>[] OpenNewEditor()
        {
            return Ui.LoginAsAdmin().Concat(new Func<bool>[]
            {
                () => Ui.Tool("Add Brand Distributor"),
                () => Ui.Child<BrandDistributorshipViewForm>() != null && Ui.Click(Ui.Child<BrandDistributorshipViewForm>(), "uBtnAdd"),
                () => Ui.Child<BrandDistributorshipEditorForm>() != null,
            }).ToArray();
        }

        private static void Fill(string organization, string pan)
        {
            var f = Ui.Child<BrandDistributorshipEditorForm>();
            ProgramRunner.Field<UltraTextEditor>(f, "uTxtOrganizationName").Text = organization;
            ProgramRunner.Field<UltraTextEditor>(f, "uTxtPANNo").Text = pan;
            ProgramRunner.Field<UltraComboEditor>(f, "uCmbCompany").SelectedIndex = 1;
        }

        [Fact]
        public void DraftIsSavedAfterConfirmingAndListed()
        {
            var messages = new List<string>();
            bool listed = false;
            ProgramRunner.Run(OpenNewEditor().Concat(new Func<bool>[]
            {
                () => { Fill("Green Field Agro", "GRNFA1234K"); return Ui.Click(Ui.Child<BrandDistributorshipEditorForm>(), "uBtnSaveAsDraft"); },
                // "Do you want to save anyway?", then "saved".
                () => { var m = Ui.Answer("Yes"); if (m != null) messages.Add(m); return Ui.Child<BrandDistributorshipEditorForm>() == null && ProgramRunner.MessageBox == null; },
                () =>
                {
                    var grid = ProgramRunner.Field<UltraGrid>(Ui.Child<BrandDistributorshipViewForm>(), "ugResult");
                    listed = grid.Rows.Any(r => "Green Field Agro".Equals(r.Cells["OrganizationName"].Value) && "SUBMITTED".Equals(r.Cells["Status"].Value));
                    return true;
                },
            }).ToArray());
            Assert.Contains("Do you want to save anyway?", messages[0]);
            Assert.Equal("Information saved successfully.", messages.Last());
            var saved = DistributorService.GetByPANNo("GRNFA1234K");
            Assert.Equal("Green Field Agro", saved.OrganizationName);
            Assert.Equal((int)StatusEnum.Draft, saved.StatusId);
            Assert.True(listed);
        }

        [Fact]
        public void IncompleteRequestIsNotSentForApproval()
        {
            string message = null;
            bool stays = false;
            ProgramRunner.Run(OpenNewEditor().Concat(new Func<bool>[]
            {
                () => { Fill("Half Filled Traders", "HLFFT1234K"); return Ui.Click(Ui.Child<BrandDistributorshipEditorForm>(), "uBtnSendForApproval"); },
                () => (message = Ui.Answer("OK")) != null,
                () => { stays = Ui.Child<BrandDistributorshipEditorForm>() != null; return true; },
            }).ToArray());
            Assert.Contains("Please enter mobile number.", message);
            Assert.True(stays);
            Assert.Null(DistributorService.GetByPANNo("HLFFT1234K"));
        }
    }
}
