/*
 * Drives the main window through its controls as a user would, then checks what its labels show.
 * Each test gets the window from My.MyProject.Forms, which makes a new one once the last is
 * disposed. Show raises Load, so both lists are filled and S 235 is selected before any test line
 * runs. Grade, code and results live in modStahlprofile, imported statically, so tests read
 * strWerkstoffBez and blnEC3 directly.
 */
using System;
using Xunit;
using static Stahlprofile.modStahlprofile;

namespace Stahlprofile.Tests
{
    // Each test starts the main window as the program does (its default instance, shown) and
    // drives it through its controls; Dispose closes it so that the next test starts afresh.
    public class FrmStahlprofileTests : IDisposable
    {
        private readonly frmStahlprofile form;

        public FrmStahlprofileTests()
        {
            form = My.MyProject.Forms.frmStahlprofile;
            form.Show();
        }

        public void Dispose()
        {
            form.Dispose();
        }

        private void Calculate(string profile, bool ec3)
        {
            // Setting SelectedItem raises SelectedIndexChanged, which loads the matching table row
            // into the db_ values and clears the results.
            form.ComboBox1.SelectedItem = profile;
            // Only RadioButton2 has a handler, so it is set first: it updates blnEC3 and the
            // strengths whichever way it flips. RadioButton1 is then set to match.
            form.RadioButton2.Checked = ec3;
            form.RadioButton1.Checked = !ec3;
            form.Button1.PerformClick();
        }

        [Fact]
        public void Start_ShowsTitleS235WithItsStrengthsAndTheHeaSeries()
        {
            Assert.Equal("Walzprofile 5.1", form.Text);
            Assert.Equal("S 235", form.ComboBox2.SelectedItem);
            Assert.Equal("Streckgrenze  fy,k =  240 N/mm²", form.Label4.Text);
            Assert.Equal("Zugfestigkeit  fu,k =  360 N/mm²", form.Label5.Text);
            // One list entry per table row, in table order.
            Assert.Equal(24, form.ComboBox1.Items.Count);
            Assert.Equal("HEA 100", form.ComboBox1.Items[0]);
            Assert.Equal("HEA 1000", form.ComboBox1.Items[23]);
        }

        [Fact]
        public void Grade_SetsWerkstoffAndStrengths()
        {
            form.ComboBox2.SelectedItem = "S 355";

            Assert.Equal("S 355", strWerkstoffBez);
            Assert.Equal("Streckgrenze  fy,k =  360 N/mm²", form.Label4.Text);
            Assert.Equal("Zugfestigkeit  fu,k =  470 N/mm²", form.Label5.Text);
        }

        [Fact]
        public void Code_Ec3UsesTheNominalStrengths()
        {
            form.RadioButton2.Checked = true;

            Assert.True(blnEC3);
            Assert.Equal("Streckgrenze  fy,k =  235 N/mm²", form.Label4.Text);
        }

        [Fact]
        public void Code_GradeThatEc3DoesNotListKeepsThePreviousStrengths()
        {
            form.RadioButton2.Checked = true;
            // S 355 is picked first because the expected figures, 355 and 510, are the ones left
            // over from it once S 450 is chosen.
            form.ComboBox2.SelectedItem = "S 355";
            form.ComboBox2.SelectedItem = "S 450";

            Assert.Equal("Streckgrenze  fy,k =  355 N/mm²", form.Label4.Text);
            Assert.Equal("Zugfestigkeit  fu,k =  510 N/mm²", form.Label5.Text);
        }

        [Theory]
        [InlineData(false, "Npl,d =  1174.5 kN", "Mpl,y,d =  93.7 kNm", "Vpl,z,d =  155.6 kN", "Mpl,z,d =  36.4 kNm", "Vpl,y,d =  503.9 kN", "HEA 200, S 235, DIN 18800")]
        [InlineData(true, "Npl,d =  1150 kN", "Mpl,y,d =  91.8 kNm", "Vpl,z,d =  223 kN", "Mpl,z,d =  43.5 kNm", "Vpl,y,d =  493.4 kN", "HEA 200, S 235, EC3")]
        public void Calculate_ShowsResistancesAndSectionOfTheChosenProfile(bool ec3, string npl, string mply, string vplz, string mplz, string vply, string used)
        {
            Calculate("HEA 200", ec3);

            Assert.Equal(new[] { npl, mply, vplz, mplz, vply },
                new[] { form.Label6.Text, form.Label7.Text, form.Label8.Text, form.Label9.Text, form.Label12.Text });
            Assert.Equal(new[] { "h =  190 mm", "b =  200 mm", "s =  6.5 mm", "t =  10 mm", "r =  18 mm" },
                new[] { form.Label13.Text, form.Label14.Text, form.Label15.Text, form.Label16.Text, form.Label17.Text });
            Assert.Equal(used, form.Label20.Text);
        }

        [Theory]
        [InlineData("profile")]
        [InlineData("grade")]
        [InlineData("code")]
        public void AnyInputChange_ClearsEveryResult(string input)
        {
            Calculate("HEA 200", false);

            switch (input)
            {
                case "profile": form.ComboBox1.SelectedItem = "HEA 300"; break;
                case "grade": form.ComboBox2.SelectedItem = "S 275"; break;
                case "code": form.RadioButton2.Checked = true; break;
            }

            // Label4 and Label5 are not checked because a change recomputes the strengths rather
            // than clearing them.
            foreach (var label in new[] { form.Label6, form.Label7, form.Label8, form.Label9, form.Label12,
                form.Label13, form.Label14, form.Label15, form.Label16, form.Label17, form.Label20 })
            {
                Assert.Equal("", label.Text);
            }
        }
    }
}
