/*
 * Links the window's lists and buttons to the shared fields of modStahlprofile. Load fills the
 * grade list and the profile list from the XML table. Each selection handler copies its input into
 * module fields, recomputes the strengths when the grade or code changes, and clears the shown
 * results. Button1 runs the calculation for the chosen code and formats the module's results into
 * the labels.
 */
using System;
using System.Data;
using System.IO;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using static Stahlprofile.modStahlprofile;

namespace Stahlprofile
{
    internal partial class frmStahlprofile : Form
    {
        // The profile table, read from Profile2000.xml beside the program (it stands in for
        // the Jet database Profile2000.mdb).
        private readonly WindowsApplication1.Profile2000DataSet dsProfile2000 = new WindowsApplication1.Profile2000DataSet();

        public frmStahlprofile()
        {
            InitializeComponent();
        }

        private void frmStahlprofile_Load(object sender, EventArgs e)
        {
            Text = strPgmName + " " + strVersion;
            // Runs before the lists are filled and before Kennwerte is first reached through the
            // grade selection below.
            Vorbelegung();
            for (int i = 1; i <= 4; i++)
            {
                ComboBox2.Items.Add(strBaustahl[i]);
            }
            // Selecting S 235 sets strWerkstoffBez and calls Kennwerte.
            ComboBox2.SelectedItem = strBaustahl[1];

            dsProfile2000.ReadXml(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Profile2000.xml"));
            // Nothing in the profile list is selected here, so its handler first runs when the
            // user picks an entry.
            foreach (DataRow row in dsProfile2000.Tables[strProfilTab].Rows)
            {
                ComboBox1.Items.Add(row["Bez"]);
            }
        }

        private void ComboBox1_SelectedIndexChanged(object sender, EventArgs e)
        {
            // The list index doubles as the row index, so the list must keep the table's row
            // order.
            DataRow row = dsProfile2000.Tables[strProfilTab].Rows[ComboBox1.SelectedIndex];
            strProfilBez = (string)row["Bez"];
            db_Bez = strProfilBez;
            db_h = Convert.ToSingle(row["h"]);
            db_b = Convert.ToSingle(row["b"]);
            db_s = Convert.ToSingle(row["s"]);
            db_t = Convert.ToSingle(row["t"]);
            db_r = Convert.ToSingle(row["r"]);
            db_A = Convert.ToSingle(row["A"]);
            db_Sy = Convert.ToSingle(row["Sy"]);
            db_Wz = Convert.ToSingle(row["Wz"]);
            BSloeschen();
        }

        private void ComboBox2_SelectedIndexChanged(object sender, EventArgs e)
        {
            strWerkstoffBez = (string)ComboBox2.SelectedItem;
            Kennwerte();
            BSloeschen();
        }

        private void RadioButton2_CheckedChanged(object sender, EventArgs e)
        {
            // Checking RadioButton1 unchecks this button, so this handler also covers the switch
            // back to DIN 18800.
            blnEC3 = RadioButton2.Checked;
            Kennwerte();
            BSloeschen();
        }

        private void Button1_Click(object sender, EventArgs e)
        {
            if (blnEC3)
            {
                plastSchn_EC3();
            }
            else
            {
                plastSchn_18800();
            }
            // Conversion.Str puts a blank before non-negative numbers and always uses a point as
            // the decimal separator, so 1174.5 shows as "Npl,d =  1174.5 kN".
            Label6.Text = "Npl,d = " + Conversion.Str(Math.Round(Npld, 1)) + " kN";
            Label7.Text = "Mpl,y,d = " + Conversion.Str(Math.Round(Mplyd, 1)) + " kNm";
            Label8.Text = "Vpl,z,d = " + Conversion.Str(Math.Round(Vplzd, 1)) + " kN";
            Label9.Text = "Mpl,z,d = " + Conversion.Str(Math.Round(Mplzd, 1)) + " kNm";
            Label12.Text = "Vpl,y,d = " + Conversion.Str(Math.Round(Vplyd, 1)) + " kN";
            Label13.Text = "h = " + Conversion.Str(db_h) + " " + strEHL;
            Label14.Text = "b = " + Conversion.Str(db_b) + " " + strEHL;
            Label15.Text = "s = " + Conversion.Str(db_s) + " " + strEHL;
            Label16.Text = "t = " + Conversion.Str(db_t) + " " + strEHL;
            Label17.Text = "r = " + Conversion.Str(db_r) + " " + strEHL;
            // The code name is the checked radio button's caption, giving for example "HEA 200, S
            // 235, DIN 18800".
            Label20.Text = strProfilBez + ", " + strWerkstoffBez + ", " + (blnEC3 ? RadioButton2.Text : RadioButton1.Text);
        }
    }
}
