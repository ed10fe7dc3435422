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
    /// <summary>Ribbon "Add Non-Brand Distributor": the list, its New button and the editor's draft.</summary>
    public class NonBrandDistributorshipTests
    {
        [Fact]
        public void DraftIsSavedAsNonBrandAndListed()
        {
            var messages = new List<string>();
            bool listed = false;
            ProgramRunner.Run(Ui.LoginAsAdmin().Concat(new Func<bool>[]
            {
                () => Ui.Tool("Add Non-Brand Distributor"),
                () => Ui.Child<NonBrandDistributorshipViewForm>() != null && Ui.Click(Ui.Child<NonBrandDistributorshipViewForm>(), "uBtnAdd"),
                () =>
                {
                    var editor = Ui.Child<NonBrandDistributorshipEditorForm>();
                    if (editor == null) return false;
                    ProgramRunner.Field<UltraTextEditor>(editor, "uTxtOrganizationName").Text = "Village Retail Store";
                    ProgramRunner.Field<UltraTextEditor>(editor, "uTxtPANNo").Text = "VLGRS1234K";
                    ProgramRunner.Field<UltraTextEditor>(editor, "uTxtMobileNo").Text = "9830099999";
                    return Ui.Click(editor, "uBtnSaveAsDraft");
                },
                // "Do you want to save anyway?", then "saved".
                () => { var m = Ui.Answer("Yes"); if (m != null) messages.Add(m); return Ui.Child<NonBrandDistributorshipEditorForm>() == null && ProgramRunner.MessageBox == null; },
                () =>
                {
                    var grid = ProgramRunner.Field<UltraGrid>(Ui.Child<NonBrandDistributorshipViewForm>(), "ugResult");
                    listed = grid.Rows.Any(r => "VLGRS1234K".Equals(r.Cells["PANNo"].Value));
                    return true;
                },
            }).ToArray());
            Assert.Contains("Do you want to save anyway?", messages[0]);
            Assert.Equal("Information saved successfully.", messages.Last());
            var saved = DistributorService.GetByPANNo("VLGRS1234K");
            Assert.Equal("NON-BRAND", saved.DistributorType);
            Assert.Equal((int)StatusEnum.Draft, saved.StatusId);
            Assert.Equal("9830099999", saved.cms_distributor_contactinfo.MobileNo);
            Assert.True(listed);
        }
    }
}
