namespace Stahlprofile
{
    partial class frmStahlprofile
    {
        private void InitializeComponent()
        {
            this.Label1 = new System.Windows.Forms.Label();
            this.ComboBox1 = new System.Windows.Forms.ComboBox();
            this.Label2 = new System.Windows.Forms.Label();
            this.ComboBox2 = new System.Windows.Forms.ComboBox();
            this.RadioButton1 = new System.Windows.Forms.RadioButton();
            this.RadioButton2 = new System.Windows.Forms.RadioButton();
            this.Label4 = new System.Windows.Forms.Label();
            this.Label5 = new System.Windows.Forms.Label();
            this.Button1 = new System.Windows.Forms.Button();
            this.Label20 = new System.Windows.Forms.Label();
            this.Label6 = new System.Windows.Forms.Label();
            this.Label7 = new System.Windows.Forms.Label();
            this.Label8 = new System.Windows.Forms.Label();
            this.Label9 = new System.Windows.Forms.Label();
            this.Label12 = new System.Windows.Forms.Label();
            this.Label13 = new System.Windows.Forms.Label();
            this.Label14 = new System.Windows.Forms.Label();
            this.Label15 = new System.Windows.Forms.Label();
            this.Label16 = new System.Windows.Forms.Label();
            this.Label17 = new System.Windows.Forms.Label();
            this.SuspendLayout();
            // 
            // Label1
            // 
            this.Label1.Location = new System.Drawing.Point(12, 15);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(80, 20);
            this.Label1.Text = "Profil";
            // 
            // ComboBox1
            // 
            this.ComboBox1.Location = new System.Drawing.Point(100, 12);
            this.ComboBox1.Name = "ComboBox1";
            this.ComboBox1.Size = new System.Drawing.Size(140, 21);
            this.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.ComboBox1.SelectedIndexChanged += new System.EventHandler(this.ComboBox1_SelectedIndexChanged);
            // 
            // Label2
            // 
            this.Label2.Location = new System.Drawing.Point(12, 45);
            this.Label2.Name = "Label2";
            this.Label2.Size = new System.Drawing.Size(80, 20);
            this.Label2.Text = "Stahlsorte";
            // 
            // ComboBox2
            // 
            this.ComboBox2.Location = new System.Drawing.Point(100, 42);
            this.ComboBox2.Name = "ComboBox2";
            this.ComboBox2.Size = new System.Drawing.Size(140, 21);
            this.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.ComboBox2.SelectedIndexChanged += new System.EventHandler(this.ComboBox2_SelectedIndexChanged);
            // 
            // RadioButton1
            // 
            this.RadioButton1.Location = new System.Drawing.Point(12, 75);
            this.RadioButton1.Name = "RadioButton1";
            this.RadioButton1.Size = new System.Drawing.Size(110, 20);
            this.RadioButton1.Text = "DIN 18800";
            this.RadioButton1.Checked = true;
            // 
            // RadioButton2
            // 
            this.RadioButton2.Location = new System.Drawing.Point(130, 75);
            this.RadioButton2.Name = "RadioButton2";
            this.RadioButton2.Size = new System.Drawing.Size(110, 20);
            this.RadioButton2.Text = "EC3";
            this.RadioButton2.CheckedChanged += new System.EventHandler(this.RadioButton2_CheckedChanged);
            // 
            // Label4
            // 
            this.Label4.Location = new System.Drawing.Point(12, 110);
            this.Label4.Name = "Label4";
            this.Label4.Size = new System.Drawing.Size(240, 20);
            this.Label4.Text = "";
            // 
            // Label5
            // 
            this.Label5.Location = new System.Drawing.Point(12, 135);
            this.Label5.Name = "Label5";
            this.Label5.Size = new System.Drawing.Size(240, 20);
            this.Label5.Text = "";
            // 
            // Button1
            // 
            this.Button1.Location = new System.Drawing.Point(12, 170);
            this.Button1.Name = "Button1";
            this.Button1.Size = new System.Drawing.Size(120, 28);
            this.Button1.Text = "Berechnen";
            this.Button1.Click += new System.EventHandler(this.Button1_Click);
            // 
            // Label20
            // 
            this.Label20.Location = new System.Drawing.Point(270, 15);
            this.Label20.Name = "Label20";
            this.Label20.Size = new System.Drawing.Size(240, 20);
            this.Label20.Text = "";
            // 
            // Label6
            // 
            this.Label6.Location = new System.Drawing.Point(270, 45);
            this.Label6.Name = "Label6";
            this.Label6.Size = new System.Drawing.Size(240, 20);
            this.Label6.Text = "";
            // 
            // Label7
            // 
            this.Label7.Location = new System.Drawing.Point(270, 70);
            this.Label7.Name = "Label7";
            this.Label7.Size = new System.Drawing.Size(240, 20);
            this.Label7.Text = "";
            // 
            // Label8
            // 
            this.Label8.Location = new System.Drawing.Point(270, 95);
            this.Label8.Name = "Label8";
            this.Label8.Size = new System.Drawing.Size(240, 20);
            this.Label8.Text = "";
            // 
            // Label9
            // 
            this.Label9.Location = new System.Drawing.Point(270, 120);
            this.Label9.Name = "Label9";
            this.Label9.Size = new System.Drawing.Size(240, 20);
            this.Label9.Text = "";
            // 
            // Label12
            // 
            this.Label12.Location = new System.Drawing.Point(270, 145);
            this.Label12.Name = "Label12";
            this.Label12.Size = new System.Drawing.Size(240, 20);
            this.Label12.Text = "";
            // 
            // Label13
            // 
            this.Label13.Location = new System.Drawing.Point(270, 180);
            this.Label13.Name = "Label13";
            this.Label13.Size = new System.Drawing.Size(240, 20);
            this.Label13.Text = "";
            // 
            // Label14
            // 
            this.Label14.Location = new System.Drawing.Point(270, 205);
            this.Label14.Name = "Label14";
            this.Label14.Size = new System.Drawing.Size(240, 20);
            this.Label14.Text = "";
            // 
            // Label15
            // 
            this.Label15.Location = new System.Drawing.Point(270, 230);
            this.Label15.Name = "Label15";
            this.Label15.Size = new System.Drawing.Size(240, 20);
            this.Label15.Text = "";
            // 
            // Label16
            // 
            this.Label16.Location = new System.Drawing.Point(270, 255);
            this.Label16.Name = "Label16";
            this.Label16.Size = new System.Drawing.Size(240, 20);
            this.Label16.Text = "";
            // 
            // Label17
            // 
            this.Label17.Location = new System.Drawing.Point(270, 280);
            this.Label17.Name = "Label17";
            this.Label17.Size = new System.Drawing.Size(240, 20);
            this.Label17.Text = "";
            // 
            // frmStahlprofile
            // 
            this.ClientSize = new System.Drawing.Size(530, 340);
            this.Controls.Add(this.Label1);
            this.Controls.Add(this.ComboBox1);
            this.Controls.Add(this.Label2);
            this.Controls.Add(this.ComboBox2);
            this.Controls.Add(this.RadioButton1);
            this.Controls.Add(this.RadioButton2);
            this.Controls.Add(this.Label4);
            this.Controls.Add(this.Label5);
            this.Controls.Add(this.Button1);
            this.Controls.Add(this.Label20);
            this.Controls.Add(this.Label6);
            this.Controls.Add(this.Label7);
            this.Controls.Add(this.Label8);
            this.Controls.Add(this.Label9);
            this.Controls.Add(this.Label12);
            this.Controls.Add(this.Label13);
            this.Controls.Add(this.Label14);
            this.Controls.Add(this.Label15);
            this.Controls.Add(this.Label16);
            this.Controls.Add(this.Label17);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle;
            this.MaximizeBox = false;
            this.Name = "frmStahlprofile";
            this.Load += new System.EventHandler(this.frmStahlprofile_Load);
            this.ResumeLayout(false);
        }

        internal System.Windows.Forms.Label Label1;
        internal System.Windows.Forms.ComboBox ComboBox1;
        internal System.Windows.Forms.Label Label2;
        internal System.Windows.Forms.ComboBox ComboBox2;
        internal System.Windows.Forms.RadioButton RadioButton1;
        internal System.Windows.Forms.RadioButton RadioButton2;
        internal System.Windows.Forms.Label Label4;
        internal System.Windows.Forms.Label Label5;
        internal System.Windows.Forms.Button Button1;
        internal System.Windows.Forms.Label Label20;
        internal System.Windows.Forms.Label Label6;
        internal System.Windows.Forms.Label Label7;
        internal System.Windows.Forms.Label Label8;
        internal System.Windows.Forms.Label Label9;
        internal System.Windows.Forms.Label Label12;
        internal System.Windows.Forms.Label Label13;
        internal System.Windows.Forms.Label Label14;
        internal System.Windows.Forms.Label Label15;
        internal System.Windows.Forms.Label Label16;
        internal System.Windows.Forms.Label Label17;
    }
}
