namespace FitCalc
{
    partial class IDD_FITCALC_DIALOG
    {
        private System.ComponentModel.IContainer components = null;

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(IDD_FITCALC_DIALOG));
            this.IDC_STATIC1 = new System.Windows.Forms.GroupBox();
            this.IP_ADDRESS4 = new System.Windows.Forms.TextBox();
            this.IP_ADDRESS3 = new System.Windows.Forms.TextBox();
            this.IDC_STATIC30 = new System.Windows.Forms.Label();
            this.IP_ADDRESS1 = new System.Windows.Forms.TextBox();
            this.IP_ADDRESS2 = new System.Windows.Forms.TextBox();
            this.IDC_STATIC28 = new System.Windows.Forms.Label();
            this.IDC_COMBO_DEVICE_ID = new System.Windows.Forms.ComboBox();
            this.IDC_COMBO_UNIT_ID = new System.Windows.Forms.ComboBox();
            this.IDC_COMBO_GROUP_ID = new System.Windows.Forms.ComboBox();
            this.IDC_STATIC5 = new System.Windows.Forms.Label();
            this.IDC_STATIC4 = new System.Windows.Forms.Label();
            this.IDC_STATIC3 = new System.Windows.Forms.Label();
            this.IDC_STATIC2 = new System.Windows.Forms.Label();
            this.IDC_STATIC29 = new System.Windows.Forms.Label();
            this.IDC_STATIC6 = new System.Windows.Forms.GroupBox();
            this.IDC_EDIT_EXPRESSION = new System.Windows.Forms.TextBox();
            this.IDC_EDIT_ADDRESS = new System.Windows.Forms.TextBox();
            this.IDC_COMBO_AREA = new System.Windows.Forms.ComboBox();
            this.IDC_STATIC9 = new System.Windows.Forms.Label();
            this.IDC_STATIC8 = new System.Windows.Forms.Label();
            this.IDC_STATIC7 = new System.Windows.Forms.Label();
            this.IDC_STATIC10 = new System.Windows.Forms.GroupBox();
            this.IDC_EDIT_DATA8 = new System.Windows.Forms.TextBox();
            this.IDC_EDIT_DATA9 = new System.Windows.Forms.TextBox();
            this.IDC_EDIT_DATA7 = new System.Windows.Forms.TextBox();
            this.IDC_EDIT_DATA10 = new System.Windows.Forms.TextBox();
            this.IDC_EDIT_DATA11 = new System.Windows.Forms.TextBox();
            this.IDC_EDIT_DATA12 = new System.Windows.Forms.TextBox();
            this.IDC_EDIT_DATA13 = new System.Windows.Forms.TextBox();
            this.IDC_EDIT_DATA14 = new System.Windows.Forms.TextBox();
            this.IDC_EDIT_DATA15 = new System.Windows.Forms.TextBox();
            this.IDC_EDIT_DATA1 = new System.Windows.Forms.TextBox();
            this.IDC_EDIT_DATA2 = new System.Windows.Forms.TextBox();
            this.IDC_EDIT_DATA3 = new System.Windows.Forms.TextBox();
            this.IDC_EDIT_DATA4 = new System.Windows.Forms.TextBox();
            this.IDC_EDIT_DATA6 = new System.Windows.Forms.TextBox();
            this.IDC_EDIT_DATA5 = new System.Windows.Forms.TextBox();
            this.IDC_EDIT_DATA0 = new System.Windows.Forms.TextBox();
            this.IDC_BUTTON_INPUT = new System.Windows.Forms.Button();
            this.IDC_BUTTON_OUTPUT = new System.Windows.Forms.Button();
            this.IDC_STATIC20 = new System.Windows.Forms.Label();
            this.IDC_STATIC27 = new System.Windows.Forms.Label();
            this.IDC_STATIC25 = new System.Windows.Forms.Label();
            this.IDC_STATIC26 = new System.Windows.Forms.Label();
            this.IDC_STATIC24 = new System.Windows.Forms.Label();
            this.IDC_STATIC23 = new System.Windows.Forms.Label();
            this.IDC_STATIC22 = new System.Windows.Forms.Label();
            this.IDC_STATIC21 = new System.Windows.Forms.Label();
            this.IDC_STATIC14 = new System.Windows.Forms.Label();
            this.IDC_STATIC15 = new System.Windows.Forms.Label();
            this.IDC_STATIC16 = new System.Windows.Forms.Label();
            this.IDC_STATIC17 = new System.Windows.Forms.Label();
            this.IDC_STATIC18 = new System.Windows.Forms.Label();
            this.IDC_STATIC19 = new System.Windows.Forms.Label();
            this.IDC_STATIC13 = new System.Windows.Forms.Label();
            this.IDC_STATIC12 = new System.Windows.Forms.Label();
            this.IDC_STATIC11 = new System.Windows.Forms.Label();
            this.IDC_BUTTON_CLOSE = new System.Windows.Forms.Button();
            this.IDC_BUTTON_EXIT = new System.Windows.Forms.Button();
            this.IDC_EDIT_RET = new System.Windows.Forms.TextBox();
            this.IDC_BUTTON_OPEN = new System.Windows.Forms.Button();
            this.IDC_STATIC1.SuspendLayout();
            this.IDC_STATIC6.SuspendLayout();
            this.IDC_STATIC10.SuspendLayout();
            this.SuspendLayout();
            // 
            // IDC_STATIC1
            // 
            this.IDC_STATIC1.Controls.Add(this.IP_ADDRESS4);
            this.IDC_STATIC1.Controls.Add(this.IP_ADDRESS3);
            this.IDC_STATIC1.Controls.Add(this.IDC_STATIC30);
            this.IDC_STATIC1.Controls.Add(this.IP_ADDRESS1);
            this.IDC_STATIC1.Controls.Add(this.IP_ADDRESS2);
            this.IDC_STATIC1.Controls.Add(this.IDC_STATIC28);
            this.IDC_STATIC1.Controls.Add(this.IDC_COMBO_DEVICE_ID);
            this.IDC_STATIC1.Controls.Add(this.IDC_COMBO_UNIT_ID);
            this.IDC_STATIC1.Controls.Add(this.IDC_COMBO_GROUP_ID);
            this.IDC_STATIC1.Controls.Add(this.IDC_STATIC5);
            this.IDC_STATIC1.Controls.Add(this.IDC_STATIC4);
            this.IDC_STATIC1.Controls.Add(this.IDC_STATIC3);
            this.IDC_STATIC1.Controls.Add(this.IDC_STATIC2);
            this.IDC_STATIC1.Controls.Add(this.IDC_STATIC29);
            this.IDC_STATIC1.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.IDC_STATIC1.Location = new System.Drawing.Point(19, 12);
            this.IDC_STATIC1.Name = "IDC_STATIC1";
            this.IDC_STATIC1.Size = new System.Drawing.Size(230, 133);
            this.IDC_STATIC1.TabIndex = 0;
            this.IDC_STATIC1.TabStop = false;
            this.IDC_STATIC1.Text = "デバイス";
            // 
            // IP_ADDRESS4
            // 
            this.IP_ADDRESS4.Location = new System.Drawing.Point(193, 27);
            this.IP_ADDRESS4.Name = "IP_ADDRESS4";
            this.IP_ADDRESS4.Size = new System.Drawing.Size(29, 20);
            this.IP_ADDRESS4.TabIndex = 4;
            // 
            // IP_ADDRESS3
            // 
            this.IP_ADDRESS3.Location = new System.Drawing.Point(155, 27);
            this.IP_ADDRESS3.Name = "IP_ADDRESS3";
            this.IP_ADDRESS3.Size = new System.Drawing.Size(29, 20);
            this.IP_ADDRESS3.TabIndex = 3;
            // 
            // IDC_STATIC30
            // 
            this.IDC_STATIC30.AutoSize = true;
            this.IDC_STATIC30.Location = new System.Drawing.Point(183, 34);
            this.IDC_STATIC30.Name = "IDC_STATIC30";
            this.IDC_STATIC30.Size = new System.Drawing.Size(16, 13);
            this.IDC_STATIC30.TabIndex = 12;
            this.IDC_STATIC30.Text = "．";
            // 
            // IP_ADDRESS1
            // 
            this.IP_ADDRESS1.Location = new System.Drawing.Point(78, 27);
            this.IP_ADDRESS1.Name = "IP_ADDRESS1";
            this.IP_ADDRESS1.Size = new System.Drawing.Size(30, 20);
            this.IP_ADDRESS1.TabIndex = 1;
            // 
            // IP_ADDRESS2
            // 
            this.IP_ADDRESS2.Location = new System.Drawing.Point(117, 27);
            this.IP_ADDRESS2.Name = "IP_ADDRESS2";
            this.IP_ADDRESS2.Size = new System.Drawing.Size(29, 20);
            this.IP_ADDRESS2.TabIndex = 2;
            // 
            // IDC_STATIC28
            // 
            this.IDC_STATIC28.AutoSize = true;
            this.IDC_STATIC28.Location = new System.Drawing.Point(108, 34);
            this.IDC_STATIC28.Name = "IDC_STATIC28";
            this.IDC_STATIC28.Size = new System.Drawing.Size(16, 13);
            this.IDC_STATIC28.TabIndex = 11;
            this.IDC_STATIC28.Text = "．";
            // 
            // IDC_COMBO_DEVICE_ID
            // 
            this.IDC_COMBO_DEVICE_ID.FormattingEnabled = true;
            this.IDC_COMBO_DEVICE_ID.Items.AddRange(new object[] {
            "0",
            "1",
            "2",
            "3",
            "4",
            "5",
            "6",
            "7"});
            this.IDC_COMBO_DEVICE_ID.Location = new System.Drawing.Point(81, 104);
            this.IDC_COMBO_DEVICE_ID.Name = "IDC_COMBO_DEVICE_ID";
            this.IDC_COMBO_DEVICE_ID.Size = new System.Drawing.Size(123, 21);
            this.IDC_COMBO_DEVICE_ID.TabIndex = 7;
            this.IDC_COMBO_DEVICE_ID.Text = "0";
            this.IDC_COMBO_DEVICE_ID.SelectedIndexChanged += new System.EventHandler(this.IDC_COMBO_DEVICE_ID_SelectedIndexChanged);
            // 
            // IDC_COMBO_UNIT_ID
            // 
            this.IDC_COMBO_UNIT_ID.FormattingEnabled = true;
            this.IDC_COMBO_UNIT_ID.Items.AddRange(new object[] {
            "0",
            "1",
            "2",
            "3",
            "4",
            "5",
            "6",
            "7"});
            this.IDC_COMBO_UNIT_ID.Location = new System.Drawing.Point(81, 78);
            this.IDC_COMBO_UNIT_ID.Name = "IDC_COMBO_UNIT_ID";
            this.IDC_COMBO_UNIT_ID.Size = new System.Drawing.Size(123, 21);
            this.IDC_COMBO_UNIT_ID.TabIndex = 6;
            this.IDC_COMBO_UNIT_ID.Text = "0";
            this.IDC_COMBO_UNIT_ID.SelectedIndexChanged += new System.EventHandler(this.IDC_COMBO_UNIT_ID_SelectedIndexChanged);
            // 
            // IDC_COMBO_GROUP_ID
            // 
            this.IDC_COMBO_GROUP_ID.FormattingEnabled = true;
            this.IDC_COMBO_GROUP_ID.Items.AddRange(new object[] {
            "0",
            "1",
            "2",
            "3",
            "4",
            "5",
            "6",
            "7",
            "8",
            "9",
            "A"});
            this.IDC_COMBO_GROUP_ID.Location = new System.Drawing.Point(81, 51);
            this.IDC_COMBO_GROUP_ID.Name = "IDC_COMBO_GROUP_ID";
            this.IDC_COMBO_GROUP_ID.Size = new System.Drawing.Size(123, 21);
            this.IDC_COMBO_GROUP_ID.TabIndex = 5;
            this.IDC_COMBO_GROUP_ID.Text = "0";
            this.IDC_COMBO_GROUP_ID.SelectedIndexChanged += new System.EventHandler(this.IDC_COMBO_GROUP_ID_SelectedIndexChanged);
            // 
            // IDC_STATIC5
            // 
            this.IDC_STATIC5.AutoSize = true;
            this.IDC_STATIC5.Location = new System.Drawing.Point(15, 106);
            this.IDC_STATIC5.Name = "IDC_STATIC5";
            this.IDC_STATIC5.Size = new System.Drawing.Size(63, 13);
            this.IDC_STATIC5.TabIndex = 3;
            this.IDC_STATIC5.Text = "DeviceID：";
            // 
            // IDC_STATIC4
            // 
            this.IDC_STATIC4.AutoSize = true;
            this.IDC_STATIC4.Location = new System.Drawing.Point(30, 81);
            this.IDC_STATIC4.Name = "IDC_STATIC4";
            this.IDC_STATIC4.Size = new System.Drawing.Size(48, 13);
            this.IDC_STATIC4.TabIndex = 2;
            this.IDC_STATIC4.Text = "UnitID：";
            // 
            // IDC_STATIC3
            // 
            this.IDC_STATIC3.AutoSize = true;
            this.IDC_STATIC3.Location = new System.Drawing.Point(19, 54);
            this.IDC_STATIC3.Name = "IDC_STATIC3";
            this.IDC_STATIC3.Size = new System.Drawing.Size(59, 13);
            this.IDC_STATIC3.TabIndex = 1;
            this.IDC_STATIC3.Text = "GroupID：";
            // 
            // IDC_STATIC2
            // 
            this.IDC_STATIC2.AutoSize = true;
            this.IDC_STATIC2.Location = new System.Drawing.Point(14, 29);
            this.IDC_STATIC2.Name = "IDC_STATIC2";
            this.IDC_STATIC2.Size = new System.Drawing.Size(64, 13);
            this.IDC_STATIC2.TabIndex = 0;
            this.IDC_STATIC2.Text = "IPアドレス：";
            // 
            // IDC_STATIC29
            // 
            this.IDC_STATIC29.AutoSize = true;
            this.IDC_STATIC29.Location = new System.Drawing.Point(146, 34);
            this.IDC_STATIC29.Name = "IDC_STATIC29";
            this.IDC_STATIC29.Size = new System.Drawing.Size(16, 13);
            this.IDC_STATIC29.TabIndex = 13;
            this.IDC_STATIC29.Text = "．";
            // 
            // IDC_STATIC6
            // 
            this.IDC_STATIC6.Controls.Add(this.IDC_EDIT_EXPRESSION);
            this.IDC_STATIC6.Controls.Add(this.IDC_EDIT_ADDRESS);
            this.IDC_STATIC6.Controls.Add(this.IDC_COMBO_AREA);
            this.IDC_STATIC6.Controls.Add(this.IDC_STATIC9);
            this.IDC_STATIC6.Controls.Add(this.IDC_STATIC8);
            this.IDC_STATIC6.Controls.Add(this.IDC_STATIC7);
            this.IDC_STATIC6.Font = new System.Drawing.Font("MS UI Gothic", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.IDC_STATIC6.Location = new System.Drawing.Point(19, 151);
            this.IDC_STATIC6.Name = "IDC_STATIC6";
            this.IDC_STATIC6.Size = new System.Drawing.Size(451, 118);
            this.IDC_STATIC6.TabIndex = 4;
            this.IDC_STATIC6.TabStop = false;
            this.IDC_STATIC6.Text = "アドレス空間／仮想アドレス";
            // 
            // IDC_EDIT_EXPRESSION
            // 
            this.IDC_EDIT_EXPRESSION.Location = new System.Drawing.Point(110, 89);
            this.IDC_EDIT_EXPRESSION.Name = "IDC_EDIT_EXPRESSION";
            this.IDC_EDIT_EXPRESSION.Size = new System.Drawing.Size(335, 20);
            this.IDC_EDIT_EXPRESSION.TabIndex = 13;
            // 
            // IDC_EDIT_ADDRESS
            // 
            this.IDC_EDIT_ADDRESS.Location = new System.Drawing.Point(110, 56);
            this.IDC_EDIT_ADDRESS.Name = "IDC_EDIT_ADDRESS";
            this.IDC_EDIT_ADDRESS.Size = new System.Drawing.Size(127, 20);
            this.IDC_EDIT_ADDRESS.TabIndex = 12;
            // 
            // IDC_COMBO_AREA
            // 
            this.IDC_COMBO_AREA.FormattingEnabled = true;
            this.IDC_COMBO_AREA.Items.AddRange(new object[] {
            "設定情報",
            "基本入力データ",
            "基本出力データ",
            "I/Oデータ集中格納領域"});
            this.IDC_COMBO_AREA.Location = new System.Drawing.Point(109, 25);
            this.IDC_COMBO_AREA.Name = "IDC_COMBO_AREA";
            this.IDC_COMBO_AREA.Size = new System.Drawing.Size(237, 21);
            this.IDC_COMBO_AREA.TabIndex = 11;
            this.IDC_COMBO_AREA.Text = "設定情報";
            this.IDC_COMBO_AREA.SelectedIndexChanged += new System.EventHandler(this.IDC_COMBO_AREA_SelectedIndexChanged);
            // 
            // IDC_STATIC9
            // 
            this.IDC_STATIC9.AutoSize = true;
            this.IDC_STATIC9.Location = new System.Drawing.Point(47, 88);
            this.IDC_STATIC9.Name = "IDC_STATIC9";
            this.IDC_STATIC9.Size = new System.Drawing.Size(53, 13);
            this.IDC_STATIC9.TabIndex = 2;
            this.IDC_STATIC9.Text = "計算式：";
            // 
            // IDC_STATIC8
            // 
            this.IDC_STATIC8.AutoSize = true;
            this.IDC_STATIC8.Location = new System.Drawing.Point(21, 58);
            this.IDC_STATIC8.Name = "IDC_STATIC8";
            this.IDC_STATIC8.Size = new System.Drawing.Size(79, 13);
            this.IDC_STATIC8.TabIndex = 1;
            this.IDC_STATIC8.Text = "仮想アドレス：";
            // 
            // IDC_STATIC7
            // 
            this.IDC_STATIC7.AutoSize = true;
            this.IDC_STATIC7.Location = new System.Drawing.Point(22, 28);
            this.IDC_STATIC7.Name = "IDC_STATIC7";
            this.IDC_STATIC7.Size = new System.Drawing.Size(79, 13);
            this.IDC_STATIC7.TabIndex = 0;
            this.IDC_STATIC7.Text = "アドレス空間：";
            // 
            // IDC_STATIC10
            // 
            this.IDC_STATIC10.Controls.Add(this.IDC_EDIT_DATA8);
            this.IDC_STATIC10.Controls.Add(this.IDC_EDIT_DATA9);
            this.IDC_STATIC10.Controls.Add(this.IDC_EDIT_DATA7);
            this.IDC_STATIC10.Controls.Add(this.IDC_EDIT_DATA10);
            this.IDC_STATIC10.Controls.Add(this.IDC_EDIT_DATA11);
            this.IDC_STATIC10.Controls.Add(this.IDC_EDIT_DATA12);
            this.IDC_STATIC10.Controls.Add(this.IDC_EDIT_DATA13);
            this.IDC_STATIC10.Controls.Add(this.IDC_EDIT_DATA14);
            this.IDC_STATIC10.Controls.Add(this.IDC_EDIT_DATA15);
            this.IDC_STATIC10.Controls.Add(this.IDC_EDIT_DATA1);
            this.IDC_STATIC10.Controls.Add(this.IDC_EDIT_DATA2);
            this.IDC_STATIC10.Controls.Add(this.IDC_EDIT_DATA3);
            this.IDC_STATIC10.Controls.Add(this.IDC_EDIT_DATA4);
            this.IDC_STATIC10.Controls.Add(this.IDC_EDIT_DATA6);
            this.IDC_STATIC10.Controls.Add(this.IDC_EDIT_DATA5);
            this.IDC_STATIC10.Controls.Add(this.IDC_EDIT_DATA0);
            this.IDC_STATIC10.Controls.Add(this.IDC_BUTTON_INPUT);
            this.IDC_STATIC10.Controls.Add(this.IDC_BUTTON_OUTPUT);
            this.IDC_STATIC10.Controls.Add(this.IDC_STATIC20);
            this.IDC_STATIC10.Controls.Add(this.IDC_STATIC27);
            this.IDC_STATIC10.Controls.Add(this.IDC_STATIC25);
            this.IDC_STATIC10.Controls.Add(this.IDC_STATIC26);
            this.IDC_STATIC10.Controls.Add(this.IDC_STATIC24);
            this.IDC_STATIC10.Controls.Add(this.IDC_STATIC23);
            this.IDC_STATIC10.Controls.Add(this.IDC_STATIC22);
            this.IDC_STATIC10.Controls.Add(this.IDC_STATIC21);
            this.IDC_STATIC10.Controls.Add(this.IDC_STATIC14);
            this.IDC_STATIC10.Controls.Add(this.IDC_STATIC15);
            this.IDC_STATIC10.Controls.Add(this.IDC_STATIC16);
            this.IDC_STATIC10.Controls.Add(this.IDC_STATIC17);
            this.IDC_STATIC10.Controls.Add(this.IDC_STATIC18);
            this.IDC_STATIC10.Controls.Add(this.IDC_STATIC19);
            this.IDC_STATIC10.Controls.Add(this.IDC_STATIC13);
            this.IDC_STATIC10.Controls.Add(this.IDC_STATIC12);
            this.IDC_STATIC10.Location = new System.Drawing.Point(19, 275);
            this.IDC_STATIC10.Name = "IDC_STATIC10";
            this.IDC_STATIC10.Size = new System.Drawing.Size(451, 99);
            this.IDC_STATIC10.TabIndex = 6;
            this.IDC_STATIC10.TabStop = false;
            this.IDC_STATIC10.Text = "入出力データ";
            // 
            // IDC_EDIT_DATA8
            // 
            this.IDC_EDIT_DATA8.Location = new System.Drawing.Point(23, 73);
            this.IDC_EDIT_DATA8.Name = "IDC_EDIT_DATA8";
            this.IDC_EDIT_DATA8.Size = new System.Drawing.Size(27, 19);
            this.IDC_EDIT_DATA8.TabIndex = 23;
            // 
            // IDC_EDIT_DATA9
            // 
            this.IDC_EDIT_DATA9.Location = new System.Drawing.Point(58, 73);
            this.IDC_EDIT_DATA9.Name = "IDC_EDIT_DATA9";
            this.IDC_EDIT_DATA9.Size = new System.Drawing.Size(27, 19);
            this.IDC_EDIT_DATA9.TabIndex = 24;
            // 
            // IDC_EDIT_DATA7
            // 
            this.IDC_EDIT_DATA7.Location = new System.Drawing.Point(280, 36);
            this.IDC_EDIT_DATA7.Name = "IDC_EDIT_DATA7";
            this.IDC_EDIT_DATA7.Size = new System.Drawing.Size(27, 19);
            this.IDC_EDIT_DATA7.TabIndex = 22;
            // 
            // IDC_EDIT_DATA10
            // 
            this.IDC_EDIT_DATA10.Location = new System.Drawing.Point(96, 73);
            this.IDC_EDIT_DATA10.Name = "IDC_EDIT_DATA10";
            this.IDC_EDIT_DATA10.Size = new System.Drawing.Size(27, 19);
            this.IDC_EDIT_DATA10.TabIndex = 25;
            // 
            // IDC_EDIT_DATA11
            // 
            this.IDC_EDIT_DATA11.Location = new System.Drawing.Point(132, 73);
            this.IDC_EDIT_DATA11.Name = "IDC_EDIT_DATA11";
            this.IDC_EDIT_DATA11.Size = new System.Drawing.Size(27, 19);
            this.IDC_EDIT_DATA11.TabIndex = 26;
            // 
            // IDC_EDIT_DATA12
            // 
            this.IDC_EDIT_DATA12.Location = new System.Drawing.Point(170, 73);
            this.IDC_EDIT_DATA12.Name = "IDC_EDIT_DATA12";
            this.IDC_EDIT_DATA12.Size = new System.Drawing.Size(27, 19);
            this.IDC_EDIT_DATA12.TabIndex = 27;
            // 
            // IDC_EDIT_DATA13
            // 
            this.IDC_EDIT_DATA13.Location = new System.Drawing.Point(208, 73);
            this.IDC_EDIT_DATA13.Name = "IDC_EDIT_DATA13";
            this.IDC_EDIT_DATA13.Size = new System.Drawing.Size(27, 19);
            this.IDC_EDIT_DATA13.TabIndex = 28;
            // 
            // IDC_EDIT_DATA14
            // 
            this.IDC_EDIT_DATA14.Location = new System.Drawing.Point(245, 73);
            this.IDC_EDIT_DATA14.Name = "IDC_EDIT_DATA14";
            this.IDC_EDIT_DATA14.Size = new System.Drawing.Size(27, 19);
            this.IDC_EDIT_DATA14.TabIndex = 29;
            // 
            // IDC_EDIT_DATA15
            // 
            this.IDC_EDIT_DATA15.Location = new System.Drawing.Point(280, 73);
            this.IDC_EDIT_DATA15.Name = "IDC_EDIT_DATA15";
            this.IDC_EDIT_DATA15.Size = new System.Drawing.Size(27, 19);
            this.IDC_EDIT_DATA15.TabIndex = 30;
            // 
            // IDC_EDIT_DATA1
            // 
            this.IDC_EDIT_DATA1.Location = new System.Drawing.Point(59, 36);
            this.IDC_EDIT_DATA1.Name = "IDC_EDIT_DATA1";
            this.IDC_EDIT_DATA1.Size = new System.Drawing.Size(27, 19);
            this.IDC_EDIT_DATA1.TabIndex = 16;
            // 
            // IDC_EDIT_DATA2
            // 
            this.IDC_EDIT_DATA2.Location = new System.Drawing.Point(96, 36);
            this.IDC_EDIT_DATA2.Name = "IDC_EDIT_DATA2";
            this.IDC_EDIT_DATA2.Size = new System.Drawing.Size(27, 19);
            this.IDC_EDIT_DATA2.TabIndex = 17;
            // 
            // IDC_EDIT_DATA3
            // 
            this.IDC_EDIT_DATA3.Location = new System.Drawing.Point(131, 36);
            this.IDC_EDIT_DATA3.Name = "IDC_EDIT_DATA3";
            this.IDC_EDIT_DATA3.Size = new System.Drawing.Size(27, 19);
            this.IDC_EDIT_DATA3.TabIndex = 18;
            // 
            // IDC_EDIT_DATA4
            // 
            this.IDC_EDIT_DATA4.Location = new System.Drawing.Point(171, 36);
            this.IDC_EDIT_DATA4.Name = "IDC_EDIT_DATA4";
            this.IDC_EDIT_DATA4.Size = new System.Drawing.Size(27, 19);
            this.IDC_EDIT_DATA4.TabIndex = 19;
            // 
            // IDC_EDIT_DATA6
            // 
            this.IDC_EDIT_DATA6.Location = new System.Drawing.Point(245, 36);
            this.IDC_EDIT_DATA6.Name = "IDC_EDIT_DATA6";
            this.IDC_EDIT_DATA6.Size = new System.Drawing.Size(27, 19);
            this.IDC_EDIT_DATA6.TabIndex = 21;
            // 
            // IDC_EDIT_DATA5
            // 
            this.IDC_EDIT_DATA5.Location = new System.Drawing.Point(208, 36);
            this.IDC_EDIT_DATA5.Name = "IDC_EDIT_DATA5";
            this.IDC_EDIT_DATA5.Size = new System.Drawing.Size(27, 19);
            this.IDC_EDIT_DATA5.TabIndex = 20;
            // 
            // IDC_EDIT_DATA0
            // 
            this.IDC_EDIT_DATA0.Location = new System.Drawing.Point(23, 36);
            this.IDC_EDIT_DATA0.Name = "IDC_EDIT_DATA0";
            this.IDC_EDIT_DATA0.Size = new System.Drawing.Size(27, 19);
            this.IDC_EDIT_DATA0.TabIndex = 15;
            // 
            // IDC_BUTTON_INPUT
            // 
            this.IDC_BUTTON_INPUT.Enabled = false;
            this.IDC_BUTTON_INPUT.Location = new System.Drawing.Point(325, 18);
            this.IDC_BUTTON_INPUT.Name = "IDC_BUTTON_INPUT";
            this.IDC_BUTTON_INPUT.Size = new System.Drawing.Size(112, 24);
            this.IDC_BUTTON_INPUT.TabIndex = 31;
            this.IDC_BUTTON_INPUT.Text = "入力";
            this.IDC_BUTTON_INPUT.UseVisualStyleBackColor = true;
            this.IDC_BUTTON_INPUT.Click += new System.EventHandler(this.IDC_BUTTON_INPUT_Click);
            // 
            // IDC_BUTTON_OUTPUT
            // 
            this.IDC_BUTTON_OUTPUT.Enabled = false;
            this.IDC_BUTTON_OUTPUT.Location = new System.Drawing.Point(325, 53);
            this.IDC_BUTTON_OUTPUT.Name = "IDC_BUTTON_OUTPUT";
            this.IDC_BUTTON_OUTPUT.Size = new System.Drawing.Size(112, 24);
            this.IDC_BUTTON_OUTPUT.TabIndex = 32;
            this.IDC_BUTTON_OUTPUT.Text = "出力";
            this.IDC_BUTTON_OUTPUT.UseVisualStyleBackColor = true;
            this.IDC_BUTTON_OUTPUT.Click += new System.EventHandler(this.IDC_BUTTON_OUTPUT_Click);
            // 
            // IDC_STATIC20
            // 
            this.IDC_STATIC20.AutoSize = true;
            this.IDC_STATIC20.Location = new System.Drawing.Point(20, 59);
            this.IDC_STATIC20.Name = "IDC_STATIC20";
            this.IDC_STATIC20.Size = new System.Drawing.Size(31, 12);
            this.IDC_STATIC20.TabIndex = 15;
            this.IDC_STATIC20.Text = "+08H";
            // 
            // IDC_STATIC27
            // 
            this.IDC_STATIC27.AutoSize = true;
            this.IDC_STATIC27.Location = new System.Drawing.Point(279, 59);
            this.IDC_STATIC27.Name = "IDC_STATIC27";
            this.IDC_STATIC27.Size = new System.Drawing.Size(32, 12);
            this.IDC_STATIC27.TabIndex = 14;
            this.IDC_STATIC27.Text = "+0FH";
            // 
            // IDC_STATIC25
            // 
            this.IDC_STATIC25.AutoSize = true;
            this.IDC_STATIC25.Location = new System.Drawing.Point(205, 59);
            this.IDC_STATIC25.Name = "IDC_STATIC25";
            this.IDC_STATIC25.Size = new System.Drawing.Size(33, 12);
            this.IDC_STATIC25.TabIndex = 13;
            this.IDC_STATIC25.Text = "+0DH";
            // 
            // IDC_STATIC26
            // 
            this.IDC_STATIC26.AutoSize = true;
            this.IDC_STATIC26.Location = new System.Drawing.Point(242, 59);
            this.IDC_STATIC26.Name = "IDC_STATIC26";
            this.IDC_STATIC26.Size = new System.Drawing.Size(32, 12);
            this.IDC_STATIC26.TabIndex = 12;
            this.IDC_STATIC26.Text = "+0EH";
            // 
            // IDC_STATIC24
            // 
            this.IDC_STATIC24.AutoSize = true;
            this.IDC_STATIC24.Location = new System.Drawing.Point(168, 59);
            this.IDC_STATIC24.Name = "IDC_STATIC24";
            this.IDC_STATIC24.Size = new System.Drawing.Size(33, 12);
            this.IDC_STATIC24.TabIndex = 11;
            this.IDC_STATIC24.Text = "+0CH";
            // 
            // IDC_STATIC23
            // 
            this.IDC_STATIC23.AutoSize = true;
            this.IDC_STATIC23.Location = new System.Drawing.Point(131, 59);
            this.IDC_STATIC23.Name = "IDC_STATIC23";
            this.IDC_STATIC23.Size = new System.Drawing.Size(33, 12);
            this.IDC_STATIC23.TabIndex = 10;
            this.IDC_STATIC23.Text = "+0BH";
            // 
            // IDC_STATIC22
            // 
            this.IDC_STATIC22.AutoSize = true;
            this.IDC_STATIC22.Location = new System.Drawing.Point(94, 59);
            this.IDC_STATIC22.Name = "IDC_STATIC22";
            this.IDC_STATIC22.Size = new System.Drawing.Size(33, 12);
            this.IDC_STATIC22.TabIndex = 9;
            this.IDC_STATIC22.Text = "+0AH";
            // 
            // IDC_STATIC21
            // 
            this.IDC_STATIC21.AutoSize = true;
            this.IDC_STATIC21.Location = new System.Drawing.Point(57, 59);
            this.IDC_STATIC21.Name = "IDC_STATIC21";
            this.IDC_STATIC21.Size = new System.Drawing.Size(31, 12);
            this.IDC_STATIC21.TabIndex = 8;
            this.IDC_STATIC21.Text = "+09H";
            // 
            // IDC_STATIC14
            // 
            this.IDC_STATIC14.AutoSize = true;
            this.IDC_STATIC14.Location = new System.Drawing.Point(94, 22);
            this.IDC_STATIC14.Name = "IDC_STATIC14";
            this.IDC_STATIC14.Size = new System.Drawing.Size(31, 12);
            this.IDC_STATIC14.TabIndex = 7;
            this.IDC_STATIC14.Text = "+02H";
            // 
            // IDC_STATIC15
            // 
            this.IDC_STATIC15.AutoSize = true;
            this.IDC_STATIC15.Location = new System.Drawing.Point(131, 22);
            this.IDC_STATIC15.Name = "IDC_STATIC15";
            this.IDC_STATIC15.Size = new System.Drawing.Size(31, 12);
            this.IDC_STATIC15.TabIndex = 6;
            this.IDC_STATIC15.Text = "+03H";
            // 
            // IDC_STATIC16
            // 
            this.IDC_STATIC16.AutoSize = true;
            this.IDC_STATIC16.Location = new System.Drawing.Point(168, 22);
            this.IDC_STATIC16.Name = "IDC_STATIC16";
            this.IDC_STATIC16.Size = new System.Drawing.Size(31, 12);
            this.IDC_STATIC16.TabIndex = 5;
            this.IDC_STATIC16.Text = "+04H";
            // 
            // IDC_STATIC17
            // 
            this.IDC_STATIC17.AutoSize = true;
            this.IDC_STATIC17.Location = new System.Drawing.Point(205, 22);
            this.IDC_STATIC17.Name = "IDC_STATIC17";
            this.IDC_STATIC17.Size = new System.Drawing.Size(31, 12);
            this.IDC_STATIC17.TabIndex = 4;
            this.IDC_STATIC17.Text = "+05H";
            // 
            // IDC_STATIC18
            // 
            this.IDC_STATIC18.AutoSize = true;
            this.IDC_STATIC18.Location = new System.Drawing.Point(242, 22);
            this.IDC_STATIC18.Name = "IDC_STATIC18";
            this.IDC_STATIC18.Size = new System.Drawing.Size(31, 12);
            this.IDC_STATIC18.TabIndex = 3;
            this.IDC_STATIC18.Text = "+06H";
            // 
            // IDC_STATIC19
            // 
            this.IDC_STATIC19.AutoSize = true;
            this.IDC_STATIC19.Location = new System.Drawing.Point(279, 22);
            this.IDC_STATIC19.Name = "IDC_STATIC19";
            this.IDC_STATIC19.Size = new System.Drawing.Size(31, 12);
            this.IDC_STATIC19.TabIndex = 2;
            this.IDC_STATIC19.Text = "+07H";
            // 
            // IDC_STATIC13
            // 
            this.IDC_STATIC13.AutoSize = true;
            this.IDC_STATIC13.Location = new System.Drawing.Point(57, 22);
            this.IDC_STATIC13.Name = "IDC_STATIC13";
            this.IDC_STATIC13.Size = new System.Drawing.Size(31, 12);
            this.IDC_STATIC13.TabIndex = 1;
            this.IDC_STATIC13.Text = "+01H";
            // 
            // IDC_STATIC12
            // 
            this.IDC_STATIC12.AutoSize = true;
            this.IDC_STATIC12.Location = new System.Drawing.Point(20, 22);
            this.IDC_STATIC12.Name = "IDC_STATIC12";
            this.IDC_STATIC12.Size = new System.Drawing.Size(31, 12);
            this.IDC_STATIC12.TabIndex = 0;
            this.IDC_STATIC12.Text = "+00H";
            // 
            // IDC_STATIC11
            // 
            this.IDC_STATIC11.AutoSize = true;
            this.IDC_STATIC11.Location = new System.Drawing.Point(23, 388);
            this.IDC_STATIC11.Name = "IDC_STATIC11";
            this.IDC_STATIC11.Size = new System.Drawing.Size(43, 12);
            this.IDC_STATIC11.TabIndex = 2;
            this.IDC_STATIC11.Text = "戻り値：";
            // 
            // IDC_BUTTON_CLOSE
            // 
            this.IDC_BUTTON_CLOSE.Enabled = false;
            this.IDC_BUTTON_CLOSE.Location = new System.Drawing.Point(280, 55);
            this.IDC_BUTTON_CLOSE.Name = "IDC_BUTTON_CLOSE";
            this.IDC_BUTTON_CLOSE.Size = new System.Drawing.Size(112, 24);
            this.IDC_BUTTON_CLOSE.TabIndex = 2;
            this.IDC_BUTTON_CLOSE.Text = "クローズ";
            this.IDC_BUTTON_CLOSE.UseVisualStyleBackColor = true;
            this.IDC_BUTTON_CLOSE.Click += new System.EventHandler(this.IDC_BUTTON_CLOSE_Click);
            // 
            // IDC_BUTTON_EXIT
            // 
            this.IDC_BUTTON_EXIT.Location = new System.Drawing.Point(280, 85);
            this.IDC_BUTTON_EXIT.Name = "IDC_BUTTON_EXIT";
            this.IDC_BUTTON_EXIT.Size = new System.Drawing.Size(112, 24);
            this.IDC_BUTTON_EXIT.TabIndex = 3;
            this.IDC_BUTTON_EXIT.Text = "終了";
            this.IDC_BUTTON_EXIT.UseVisualStyleBackColor = true;
            this.IDC_BUTTON_EXIT.Click += new System.EventHandler(this.IDC_BUTTON_EXIT_Click);
            // 
            // IDC_EDIT_RET
            // 
            this.IDC_EDIT_RET.Location = new System.Drawing.Point(69, 385);
            this.IDC_EDIT_RET.Name = "IDC_EDIT_RET";
            this.IDC_EDIT_RET.Size = new System.Drawing.Size(395, 19);
            this.IDC_EDIT_RET.TabIndex = 5;
            // 
            // IDC_BUTTON_OPEN
            // 
            this.IDC_BUTTON_OPEN.Location = new System.Drawing.Point(280, 25);
            this.IDC_BUTTON_OPEN.Name = "IDC_BUTTON_OPEN";
            this.IDC_BUTTON_OPEN.Size = new System.Drawing.Size(112, 24);
            this.IDC_BUTTON_OPEN.TabIndex = 1;
            this.IDC_BUTTON_OPEN.Text = "オープン";
            this.IDC_BUTTON_OPEN.UseVisualStyleBackColor = true;
            this.IDC_BUTTON_OPEN.Click += new System.EventHandler(this.IDC_BUTTON_OPEN_Click);
            // 
            // IDD_FITCALC_DIALOG
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(488, 414);
            this.Controls.Add(this.IDC_BUTTON_OPEN);
            this.Controls.Add(this.IDC_EDIT_RET);
            this.Controls.Add(this.IDC_BUTTON_EXIT);
            this.Controls.Add(this.IDC_BUTTON_CLOSE);
            this.Controls.Add(this.IDC_STATIC11);
            this.Controls.Add(this.IDC_STATIC10);
            this.Controls.Add(this.IDC_STATIC6);
            this.Controls.Add(this.IDC_STATIC1);
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.MaximizeBox = false;
            this.MaximumSize = new System.Drawing.Size(496, 448);
            this.MinimizeBox = false;
            this.MinimumSize = new System.Drawing.Size(496, 448);
            this.Name = "IDD_FITCALC_DIALOG";
            this.Text = "FitCalc";
            this.Load += new System.EventHandler(this.IDD_FITCALC_DIALOG_Load);
            this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.IDD_FITCALC_DIALOG_FormClosed);
            this.IDC_STATIC1.ResumeLayout(false);
            this.IDC_STATIC1.PerformLayout();
            this.IDC_STATIC6.ResumeLayout(false);
            this.IDC_STATIC6.PerformLayout();
            this.IDC_STATIC10.ResumeLayout(false);
            this.IDC_STATIC10.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();

        }

        private System.Windows.Forms.GroupBox IDC_STATIC1;
        private System.Windows.Forms.GroupBox IDC_STATIC6;
        private System.Windows.Forms.GroupBox IDC_STATIC10;
        private System.Windows.Forms.Label IDC_STATIC4;
        private System.Windows.Forms.Label IDC_STATIC3;
        private System.Windows.Forms.Label IDC_STATIC2;
        private System.Windows.Forms.Label IDC_STATIC5;
        private System.Windows.Forms.Label IDC_STATIC9;
        private System.Windows.Forms.Label IDC_STATIC8;
        private System.Windows.Forms.Label IDC_STATIC7;
        private System.Windows.Forms.Label IDC_STATIC11;
        private System.Windows.Forms.Label IDC_STATIC14;
        private System.Windows.Forms.Label IDC_STATIC15;
        private System.Windows.Forms.Label IDC_STATIC16;
        private System.Windows.Forms.Label IDC_STATIC17;
        private System.Windows.Forms.Label IDC_STATIC18;
        private System.Windows.Forms.Label IDC_STATIC19;
        private System.Windows.Forms.Label IDC_STATIC13;
        private System.Windows.Forms.Label IDC_STATIC12;
        private System.Windows.Forms.Label IDC_STATIC20;
        private System.Windows.Forms.Label IDC_STATIC27;
        private System.Windows.Forms.Label IDC_STATIC25;
        private System.Windows.Forms.Label IDC_STATIC26;
        private System.Windows.Forms.Label IDC_STATIC24;
        private System.Windows.Forms.Label IDC_STATIC23;
        private System.Windows.Forms.Label IDC_STATIC22;
        private System.Windows.Forms.Label IDC_STATIC21;
        private System.Windows.Forms.ComboBox IDC_COMBO_DEVICE_ID;
        private System.Windows.Forms.ComboBox IDC_COMBO_UNIT_ID;
        private System.Windows.Forms.ComboBox IDC_COMBO_GROUP_ID;
        private System.Windows.Forms.ComboBox IDC_COMBO_AREA;
        private System.Windows.Forms.TextBox IDC_EDIT_EXPRESSION;
        private System.Windows.Forms.TextBox IDC_EDIT_ADDRESS;
        private System.Windows.Forms.Button IDC_BUTTON_INPUT;
        private System.Windows.Forms.Button IDC_BUTTON_OUTPUT;
        private System.Windows.Forms.Button IDC_BUTTON_CLOSE;
        private System.Windows.Forms.Button IDC_BUTTON_EXIT;
        private System.Windows.Forms.TextBox IDC_EDIT_DATA8;
        private System.Windows.Forms.TextBox IDC_EDIT_DATA9;
        private System.Windows.Forms.TextBox IDC_EDIT_DATA7;
        private System.Windows.Forms.TextBox IDC_EDIT_DATA10;
        private System.Windows.Forms.TextBox IDC_EDIT_DATA11;
        private System.Windows.Forms.TextBox IDC_EDIT_DATA12;
        private System.Windows.Forms.TextBox IDC_EDIT_DATA13;
        private System.Windows.Forms.TextBox IDC_EDIT_DATA14;
        private System.Windows.Forms.TextBox IDC_EDIT_DATA15;
        private System.Windows.Forms.TextBox IDC_EDIT_DATA1;
        private System.Windows.Forms.TextBox IDC_EDIT_DATA2;
        private System.Windows.Forms.TextBox IDC_EDIT_DATA3;
        private System.Windows.Forms.TextBox IDC_EDIT_DATA4;
        private System.Windows.Forms.TextBox IDC_EDIT_DATA6;
        private System.Windows.Forms.TextBox IDC_EDIT_DATA5;
        private System.Windows.Forms.TextBox IDC_EDIT_DATA0;
        private System.Windows.Forms.TextBox IDC_EDIT_RET;
        private System.Windows.Forms.TextBox IP_ADDRESS4;
        private System.Windows.Forms.TextBox IP_ADDRESS3;
        private System.Windows.Forms.TextBox IP_ADDRESS2;
        private System.Windows.Forms.TextBox IP_ADDRESS1;
        private System.Windows.Forms.Label IDC_STATIC30;
        private System.Windows.Forms.Label IDC_STATIC28;
        private System.Windows.Forms.Label IDC_STATIC29;
        private System.Windows.Forms.Button IDC_BUTTON_OPEN;
    }
}
