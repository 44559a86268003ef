/*
 * Shared static state and calculations for steel rolled-section checks: Vorbelegung sets defaults,
 * Kennwerte turns the chosen steel grade into yield and tensile strength and shows them, and
 * plastSchn_EC3 or plastSchn_18800 derive plastic resistances Npld, Mplyd, Mplzd, Vplzd and Vplyd
 * from the db_ section values, fyk and gamM. The db_ fields, fyk and gamM must therefore be set
 * before either plastSchn method runs. BSloeschen blanks the form's result labels.
 */
using System;
using Microsoft.VisualBasic;

namespace Stahlprofile
{
    internal static class modStahlprofile
    {
        public static string strEHL, strEHF, strWerkstoffBez;
        public static bool blnEC3;

        public static string strProfilTab, strProfilBez;
        public static float fyk, fuk, gamM;

        public static string db_Bez;
        public static float db_h, db_b, db_A, db_t, db_d, db_iy1, db_iz1, db_s;
        public static float db_IY, db_IZ, db_IT, db_Wy, db_Sy, db_Wz;
        public static float db_AQ, db_ey, db_r;

        public const string strPgmName = "Walzprofile";
        public const string strVersion = "5.1";

        /// <summary>
        /// Elastic and shear modulus of steel in N/mm².
        /// </summary>
        public const int EMod = 210000;
        public const int GMod = 81000;
        /// <summary>
        /// Vorbelegung fills slots 1 to 4.
        /// </summary>
        public static string[] strBaustahl = new string[6];

        public static float Mplyd, Mplzd, Npld, Vplzd, Vplyd;
        public static void Kennwerte()
        {

            // A grade not listed in the active branch leaves fyk and fuk at their previous values;
            // the EC3 branch has S 420 and S 460 but no S 450.
            if (!blnEC3)
            {
                switch (strWerkstoffBez)
                {
                    case "S 235":
                        fyk = 240;
                        fuk = 360;
                        break;
                    case "S 275":
                        fyk = 275;
                        fuk = 410;
                        break;
                    case "S 355":
                        fyk = 360;
                        fuk = 470;
                        break;
                    case "S 450":
                        fyk = 440;
                        fuk = 550;
                        break;
                }
            }
            else
            {
                switch (strWerkstoffBez)
                {
                    case "S 235":
                        fyk = 235;
                        fuk = 360;
                        break;
                    case "S 275":
                        fyk = 275;
                        fuk = 430;
                        break;
                    case "S 355":
                        fyk = 355;
                        fuk = 510;
                        break;
                    case "S 420":
                        fyk = 420;
                        fuk = 520;
                        break;
                    case "S 460":
                        fyk = 460;
                        fuk = 540;
                        break;
                }
            }
            // Conversion.Str puts a leading space before positive numbers, so 240 shows as "fy,k =
            // 240 N/mm²".
            My.MyProject.Forms.frmStahlprofile.Label4.Text = "Streckgrenze  fy,k = " + Conversion.Str(fyk) + " N/mm²";
            My.MyProject.Forms.frmStahlprofile.Label5.Text = "Zugfestigkeit  fu,k = " + Conversion.Str(fuk) + " N/mm²";
        }

        public static void plastSchn_EC3()
        {
            // Ast is one flange area, Asy the web area and T the area of one root fillet, in cm²;
            // Asz is the web's clear height in cm. Lengths from db_ are divided down from mm.
            float Ast, Asz, Asy, T;
            // fyd is the design yield stress in kN/cm²: fyk 240 with gamM 1.1 gives 240 / 1.1 / 10
            // ≈ 21.82.
            float fyd;

            fyd = fyk / gamM / 10;

            //grundlegende Werte
            Asz = (db_h - 2 * db_t) / 10;
            Ast = db_t * db_b / 100;
            Asy = Asz * db_s / 10;
            // A root fillet's area is r² − πr²/4 ≈ 0.215 r²; dividing by 100 turns mm² into cm².
            T = (float)(0.215 * Math.Pow(db_r, 2) / 100);

            //Normalkraft
            Npld = db_A * fyd;

            //Momentbeiträge einzelner Abschnitte
            //My
            Mplyd = (float)((Ast * (db_h - db_t) / 10 + Asy * Asz / 4 + 4 * T * (db_h / 2 - db_t - 0.223 * db_r) / 10) * fyd / 100);
            //Vz
            Vplzd = (float)((db_A - 2 * Ast + (db_s + 2 * db_r) * db_t / 100) * fyd / Math.Sqrt(3));
            //Mz
            Mplzd = (float)((Ast * db_b / 20 + Asy * db_s / 40 + 4 * T * (db_s / 20 + 0.223 * db_r / 10)) * fyd / 100);
            //Vy
            Vplyd = (float)(2 * Ast * fyd / Math.Sqrt(3));
        }
        /// <summary>
        /// Uses simpler section values from the table instead of building the section from flanges,
        /// web and fillets.
        /// </summary>
        public static void plastSchn_18800()
        {
            float fyd;

            // Same conversion as in plastSchn_EC3, e.g. fyk 355 and gamM 1.1 give about 32.27.
            fyd = fyk / gamM / 10;
            //Normalkraft
            Npld = db_A * fyd;
            //My
            Mplyd = 2 * db_Sy * fyd / 100;
            //Vz
            Vplzd = (float)(db_h * db_s * fyd / Math.Sqrt(3) / 100);
            //Mz
            Mplzd = (float)(1.25 * db_Wz * fyd / 100);
            //Vy
            Vplyd = (float)(2 * db_t * db_b * fyd / Math.Sqrt(3) / 100);
        }

        /// <summary>
        /// Clears stale results so values from an earlier profile or material are not left on
        /// screen.
        /// </summary>
        public static void BSloeschen()
        {
            My.MyProject.Forms.frmStahlprofile.Label6.Text = "";
            My.MyProject.Forms.frmStahlprofile.Label7.Text = "";
            My.MyProject.Forms.frmStahlprofile.Label8.Text = "";
            My.MyProject.Forms.frmStahlprofile.Label9.Text = "";
            My.MyProject.Forms.frmStahlprofile.Label12.Text = "";
            My.MyProject.Forms.frmStahlprofile.Label13.Text = "";
            My.MyProject.Forms.frmStahlprofile.Label14.Text = "";
            My.MyProject.Forms.frmStahlprofile.Label15.Text = "";
            My.MyProject.Forms.frmStahlprofile.Label16.Text = "";
            My.MyProject.Forms.frmStahlprofile.Label17.Text = "";

            My.MyProject.Forms.frmStahlprofile.Label20.Text = "";
        }
        /// <summary>
        /// Defaults to the non-EC3 path, so fyk 240 and fuk 360 match the "S 235" case there.
        /// </summary>
        public static void Vorbelegung()
        {
            strEHL = "mm";
            strEHF = "N";

            strProfilTab = "HEA";
            gamM = 1.1f;

            strBaustahl[1] = "S 235";
            strBaustahl[2] = "S 275";
            strBaustahl[3] = "S 355";
            strBaustahl[4] = "S 450";
            fyk = 240;
            fuk = 360;
            blnEC3 = false;

        }
    }
}
