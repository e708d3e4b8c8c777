using System;
using System.Drawing;
using System.Windows.Forms;

namespace WinForm
{
    public partial class UserAddDialGroup
    {
        /// <summary>
        /// Private components.
        /// </summary>
        private System.ComponentModel.IContainer components;

        /// <summary>
        /// ตัวแปร Language.
        /// </summary>
        private Int32 m_Language;

        /// <summary>
        /// ตัวแปร GroupBox.
        /// </summary>
        private GroupBox m_GroupBox;
        private TextBox m_NameThai;
        private TextBox m_NameEnglish;
        private TextBox m_CountryEnglish;
        private TextBox m_CountryThai;
        private TextBox m_TextNumber;
        private TextBox m_TextAccount;
        private TextBox m_TextLevel;
        private Button m_ButtonDepartment;
        private TextBox m_TextDepartment;
        private Label m_FullName;
        private Label m_LabelCountry;
        private Label m_LabelNumber;
        private Label m_LabelAccount;
        private Label m_LabelLevel;
        private Label m_LabelDepartment;
        private GroupBox m_DialNumber;
        private TextBox m_DialNumber03;
        private TextBox m_DialNumber02;
        private TextBox m_DialNumber01;
        private TextBox m_DialNumber00;
        private TextBox m_DialNumber11;
        private TextBox m_DialNumber10;
        private TextBox m_DialNumber09;
        private TextBox m_DialNumber08;
        private TextBox m_DialNumber07;
        private TextBox m_DialNumber06;
        private TextBox m_DialNumber05;
        private TextBox m_DialNumber04;
        private TextBox m_DialNumber15;
        private TextBox m_DialNumber14;
        private TextBox m_DialNumber13;
        private TextBox m_DialNumber12;
        private Button m_ButtonCancel;
        private Button m_ButtonOK;
        private Label m_LabelSymbol;
        private TextBox m_TextSymbol;

        ///  <summary>
        ///  Required method for Designer support - do not modify
        ///  the contents of this method with the code editor.
        ///  </summary>
        private void InitializeComponent()
        {
            this.m_GroupBox = new System.Windows.Forms.GroupBox();
            this.m_LabelSymbol = new System.Windows.Forms.Label();
            this.m_TextSymbol = new System.Windows.Forms.TextBox();
            this.m_LabelDepartment = new System.Windows.Forms.Label();
            this.m_LabelAccount = new System.Windows.Forms.Label();
            this.m_LabelLevel = new System.Windows.Forms.Label();
            this.m_LabelNumber = new System.Windows.Forms.Label();
            this.m_LabelCountry = new System.Windows.Forms.Label();
            this.m_FullName = new System.Windows.Forms.Label();
            this.m_ButtonDepartment = new System.Windows.Forms.Button();
            this.m_TextDepartment = new System.Windows.Forms.TextBox();
            this.m_TextAccount = new System.Windows.Forms.TextBox();
            this.m_TextLevel = new System.Windows.Forms.TextBox();
            this.m_TextNumber = new System.Windows.Forms.TextBox();
            this.m_CountryEnglish = new System.Windows.Forms.TextBox();
            this.m_CountryThai = new System.Windows.Forms.TextBox();
            this.m_NameEnglish = new System.Windows.Forms.TextBox();
            this.m_NameThai = new System.Windows.Forms.TextBox();
            this.m_DialNumber = new System.Windows.Forms.GroupBox();
            this.m_DialNumber15 = new System.Windows.Forms.TextBox();
            this.m_DialNumber14 = new System.Windows.Forms.TextBox();
            this.m_DialNumber13 = new System.Windows.Forms.TextBox();
            this.m_DialNumber12 = new System.Windows.Forms.TextBox();
            this.m_DialNumber11 = new System.Windows.Forms.TextBox();
            this.m_DialNumber10 = new System.Windows.Forms.TextBox();
            this.m_DialNumber09 = new System.Windows.Forms.TextBox();
            this.m_DialNumber08 = new System.Windows.Forms.TextBox();
            this.m_DialNumber07 = new System.Windows.Forms.TextBox();
            this.m_DialNumber06 = new System.Windows.Forms.TextBox();
            this.m_DialNumber05 = new System.Windows.Forms.TextBox();
            this.m_DialNumber04 = new System.Windows.Forms.TextBox();
            this.m_DialNumber03 = new System.Windows.Forms.TextBox();
            this.m_DialNumber02 = new System.Windows.Forms.TextBox();
            this.m_DialNumber01 = new System.Windows.Forms.TextBox();
            this.m_DialNumber00 = new System.Windows.Forms.TextBox();
            this.m_ButtonCancel = new System.Windows.Forms.Button();
            this.m_ButtonOK = new System.Windows.Forms.Button();
            this.m_GroupBox.SuspendLayout();
            this.m_DialNumber.SuspendLayout();
            this.SuspendLayout();
            // 
            // m_GroupBox
            // 
            this.m_GroupBox.Controls.Add(this.m_LabelSymbol);
            this.m_GroupBox.Controls.Add(this.m_TextSymbol);
            this.m_GroupBox.Controls.Add(this.m_LabelDepartment);
            this.m_GroupBox.Controls.Add(this.m_LabelAccount);
            this.m_GroupBox.Controls.Add(this.m_LabelLevel);
            this.m_GroupBox.Controls.Add(this.m_LabelNumber);
            this.m_GroupBox.Controls.Add(this.m_LabelCountry);
            this.m_GroupBox.Controls.Add(this.m_FullName);
            this.m_GroupBox.Controls.Add(this.m_ButtonDepartment);
            this.m_GroupBox.Controls.Add(this.m_TextDepartment);
            this.m_GroupBox.Controls.Add(this.m_TextAccount);
            this.m_GroupBox.Controls.Add(this.m_TextLevel);
            this.m_GroupBox.Controls.Add(this.m_TextNumber);
            this.m_GroupBox.Controls.Add(this.m_CountryEnglish);
            this.m_GroupBox.Controls.Add(this.m_CountryThai);
            this.m_GroupBox.Controls.Add(this.m_NameEnglish);
            this.m_GroupBox.Controls.Add(this.m_NameThai);
            this.m_GroupBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_GroupBox.Location = new System.Drawing.Point(30, 30);
            this.m_GroupBox.Name = "m_GroupBox";
            this.m_GroupBox.Size = new System.Drawing.Size(560, 270);
            this.m_GroupBox.TabIndex = 0;
            this.m_GroupBox.TabStop = false;
            this.m_GroupBox.Text = " Dial Group ";
            // 
            // m_LabelSymbol
            // 
            this.m_LabelSymbol.AutoSize = true;
            this.m_LabelSymbol.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_LabelSymbol.Location = new System.Drawing.Point(300, 155);
            this.m_LabelSymbol.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_LabelSymbol.Name = "m_LabelSymbol";
            this.m_LabelSymbol.Size = new System.Drawing.Size(80, 20);
            this.m_LabelSymbol.TabIndex = 16;
            this.m_LabelSymbol.Text = "Symbol";
            this.m_LabelSymbol.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // m_TextSymbol
            // 
            this.m_TextSymbol.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_TextSymbol.Location = new System.Drawing.Point(390, 155);
            this.m_TextSymbol.Name = "m_TextSymbol";
            this.m_TextSymbol.Size = new System.Drawing.Size(140, 21);
            this.m_TextSymbol.TabIndex = 5;
            // 
            // m_LabelDepartment
            // 
            this.m_LabelDepartment.AutoSize = true;
            this.m_LabelDepartment.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_LabelDepartment.Location = new System.Drawing.Point(30, 215);
            this.m_LabelDepartment.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_LabelDepartment.Name = "m_LabelDepartment";
            this.m_LabelDepartment.Size = new System.Drawing.Size(80, 20);
            this.m_LabelDepartment.TabIndex = 14;
            this.m_LabelDepartment.Text = "Department";
            this.m_LabelDepartment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // m_LabelAccount
            // 
            this.m_LabelAccount.AutoSize = true;
            this.m_LabelAccount.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_LabelAccount.Location = new System.Drawing.Point(300, 185);
            this.m_LabelAccount.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_LabelAccount.Name = "m_LabelAccount";
            this.m_LabelAccount.Size = new System.Drawing.Size(80, 20);
            this.m_LabelAccount.TabIndex = 13;
            this.m_LabelAccount.Text = "Account";
            this.m_LabelAccount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // m_LabelLevel
            // 
            this.m_LabelLevel.AutoSize = true;
            this.m_LabelLevel.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_LabelLevel.Location = new System.Drawing.Point(30, 185);
            this.m_LabelLevel.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_LabelLevel.Name = "m_LabelLevel";
            this.m_LabelLevel.Size = new System.Drawing.Size(80, 20);
            this.m_LabelLevel.TabIndex = 13;
            this.m_LabelLevel.Text = "Level";
            this.m_LabelLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // m_LabelNumber
            // 
            this.m_LabelNumber.AutoSize = true;
            this.m_LabelNumber.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_LabelNumber.Location = new System.Drawing.Point(30, 155);
            this.m_LabelNumber.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_LabelNumber.Name = "m_LabelNumber";
            this.m_LabelNumber.Size = new System.Drawing.Size(80, 20);
            this.m_LabelNumber.TabIndex = 12;
            this.m_LabelNumber.Text = "Number";
            this.m_LabelNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // m_LabelCountry
            // 
            this.m_LabelCountry.AutoSize = true;
            this.m_LabelCountry.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_LabelCountry.Location = new System.Drawing.Point(30, 95);
            this.m_LabelCountry.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_LabelCountry.Name = "m_LabelCountry";
            this.m_LabelCountry.Size = new System.Drawing.Size(80, 20);
            this.m_LabelCountry.TabIndex = 11;
            this.m_LabelCountry.Text = "Country";
            this.m_LabelCountry.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // m_FullName
            // 
            this.m_FullName.AutoSize = true;
            this.m_FullName.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_FullName.Location = new System.Drawing.Point(30, 35);
            this.m_FullName.MinimumSize = new System.Drawing.Size(80, 20);
            this.m_FullName.Name = "m_FullName";
            this.m_FullName.Size = new System.Drawing.Size(80, 20);
            this.m_FullName.TabIndex = 10;
            this.m_FullName.Text = "Full Name";
            this.m_FullName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
            // 
            // m_ButtonDepartment
            // 
            this.m_ButtonDepartment.Location = new System.Drawing.Point(430, 210);
            this.m_ButtonDepartment.MinimumSize = new System.Drawing.Size(100, 30);
            this.m_ButtonDepartment.Name = "m_ButtonDepartment";
            this.m_ButtonDepartment.Size = new System.Drawing.Size(100, 30);
            this.m_ButtonDepartment.TabIndex = 9;
            this.m_ButtonDepartment.Text = "Change";
            this.m_ButtonDepartment.UseVisualStyleBackColor = true;
            this.m_ButtonDepartment.Click += new System.EventHandler(this.ButtonDepartment_Click);
            // 
            // m_TextDepartment
            // 
            this.m_TextDepartment.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_TextDepartment.Location = new System.Drawing.Point(120, 215);
            this.m_TextDepartment.Name = "m_TextDepartment";
            this.m_TextDepartment.Size = new System.Drawing.Size(300, 21);
            this.m_TextDepartment.TabIndex = 8;
            // 
            // m_TextAccount
            // 
            this.m_TextAccount.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_TextAccount.Location = new System.Drawing.Point(390, 185);
            this.m_TextAccount.Name = "m_TextAccount";
            this.m_TextAccount.Size = new System.Drawing.Size(140, 21);
            this.m_TextAccount.TabIndex = 7;
            // 
            // m_TextLevel
            // 
            this.m_TextLevel.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_TextLevel.Location = new System.Drawing.Point(120, 185);
            this.m_TextLevel.Name = "m_TextLevel";
            this.m_TextLevel.Size = new System.Drawing.Size(140, 21);
            this.m_TextLevel.TabIndex = 6;
            this.m_TextLevel.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.TextInteger_KeyPress);
            // 
            // m_TextNumber
            // 
            this.m_TextNumber.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_TextNumber.Location = new System.Drawing.Point(120, 155);
            this.m_TextNumber.Name = "m_TextNumber";
            this.m_TextNumber.Size = new System.Drawing.Size(140, 21);
            this.m_TextNumber.TabIndex = 4;
            this.m_TextNumber.KeyPress += new System.Windows.Forms.KeyPressEventHandler(this.TextInteger_KeyPress);
            // 
            // m_CountryEnglish
            // 
            this.m_CountryEnglish.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_CountryEnglish.Location = new System.Drawing.Point(120, 125);
            this.m_CountryEnglish.Name = "m_CountryEnglish";
            this.m_CountryEnglish.Size = new System.Drawing.Size(410, 21);
            this.m_CountryEnglish.TabIndex = 3;
            // 
            // m_CountryThai
            // 
            this.m_CountryThai.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_CountryThai.Location = new System.Drawing.Point(120, 95);
            this.m_CountryThai.Name = "m_CountryThai";
            this.m_CountryThai.Size = new System.Drawing.Size(410, 21);
            this.m_CountryThai.TabIndex = 2;
            // 
            // m_NameEnglish
            // 
            this.m_NameEnglish.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_NameEnglish.Location = new System.Drawing.Point(120, 65);
            this.m_NameEnglish.Name = "m_NameEnglish";
            this.m_NameEnglish.Size = new System.Drawing.Size(410, 21);
            this.m_NameEnglish.TabIndex = 1;
            // 
            // m_NameThai
            // 
            this.m_NameThai.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_NameThai.Location = new System.Drawing.Point(120, 35);
            this.m_NameThai.Name = "m_NameThai";
            this.m_NameThai.Size = new System.Drawing.Size(410, 21);
            this.m_NameThai.TabIndex = 0;
            // 
            // m_DialNumber
            // 
            this.m_DialNumber.Controls.Add(this.m_DialNumber15);
            this.m_DialNumber.Controls.Add(this.m_DialNumber14);
            this.m_DialNumber.Controls.Add(this.m_DialNumber13);
            this.m_DialNumber.Controls.Add(this.m_DialNumber12);
            this.m_DialNumber.Controls.Add(this.m_DialNumber11);
            this.m_DialNumber.Controls.Add(this.m_DialNumber10);
            this.m_DialNumber.Controls.Add(this.m_DialNumber09);
            this.m_DialNumber.Controls.Add(this.m_DialNumber08);
            this.m_DialNumber.Controls.Add(this.m_DialNumber07);
            this.m_DialNumber.Controls.Add(this.m_DialNumber06);
            this.m_DialNumber.Controls.Add(this.m_DialNumber05);
            this.m_DialNumber.Controls.Add(this.m_DialNumber04);
            this.m_DialNumber.Controls.Add(this.m_DialNumber03);
            this.m_DialNumber.Controls.Add(this.m_DialNumber02);
            this.m_DialNumber.Controls.Add(this.m_DialNumber01);
            this.m_DialNumber.Controls.Add(this.m_DialNumber00);
            this.m_DialNumber.Location = new System.Drawing.Point(30, 320);
            this.m_DialNumber.Name = "m_DialNumber";
            this.m_DialNumber.Size = new System.Drawing.Size(560, 180);
            this.m_DialNumber.TabIndex = 1;
            this.m_DialNumber.TabStop = false;
            this.m_DialNumber.Text = " Dial Number ";
            // 
            // m_DialNumber15
            // 
            this.m_DialNumber15.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_DialNumber15.Location = new System.Drawing.Point(420, 125);
            this.m_DialNumber15.Name = "m_DialNumber15";
            this.m_DialNumber15.Size = new System.Drawing.Size(110, 21);
            this.m_DialNumber15.TabIndex = 15;
            // 
            // m_DialNumber14
            // 
            this.m_DialNumber14.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_DialNumber14.Location = new System.Drawing.Point(290, 125);
            this.m_DialNumber14.Name = "m_DialNumber14";
            this.m_DialNumber14.Size = new System.Drawing.Size(110, 21);
            this.m_DialNumber14.TabIndex = 14;
            // 
            // m_DialNumber13
            // 
            this.m_DialNumber13.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_DialNumber13.Location = new System.Drawing.Point(160, 125);
            this.m_DialNumber13.Name = "m_DialNumber13";
            this.m_DialNumber13.Size = new System.Drawing.Size(110, 21);
            this.m_DialNumber13.TabIndex = 13;
            // 
            // m_DialNumber12
            // 
            this.m_DialNumber12.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_DialNumber12.Location = new System.Drawing.Point(30, 125);
            this.m_DialNumber12.Name = "m_DialNumber12";
            this.m_DialNumber12.Size = new System.Drawing.Size(110, 21);
            this.m_DialNumber12.TabIndex = 12;
            // 
            // m_DialNumber11
            // 
            this.m_DialNumber11.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_DialNumber11.Location = new System.Drawing.Point(420, 95);
            this.m_DialNumber11.Name = "m_DialNumber11";
            this.m_DialNumber11.Size = new System.Drawing.Size(110, 21);
            this.m_DialNumber11.TabIndex = 11;
            // 
            // m_DialNumber10
            // 
            this.m_DialNumber10.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_DialNumber10.Location = new System.Drawing.Point(290, 95);
            this.m_DialNumber10.Name = "m_DialNumber10";
            this.m_DialNumber10.Size = new System.Drawing.Size(110, 21);
            this.m_DialNumber10.TabIndex = 10;
            // 
            // m_DialNumber09
            // 
            this.m_DialNumber09.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_DialNumber09.Location = new System.Drawing.Point(160, 95);
            this.m_DialNumber09.Name = "m_DialNumber09";
            this.m_DialNumber09.Size = new System.Drawing.Size(110, 21);
            this.m_DialNumber09.TabIndex = 9;
            // 
            // m_DialNumber08
            // 
            this.m_DialNumber08.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_DialNumber08.Location = new System.Drawing.Point(30, 95);
            this.m_DialNumber08.Name = "m_DialNumber08";
            this.m_DialNumber08.Size = new System.Drawing.Size(110, 21);
            this.m_DialNumber08.TabIndex = 8;
            // 
            // m_DialNumber07
            // 
            this.m_DialNumber07.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_DialNumber07.Location = new System.Drawing.Point(420, 65);
            this.m_DialNumber07.Name = "m_DialNumber07";
            this.m_DialNumber07.Size = new System.Drawing.Size(110, 21);
            this.m_DialNumber07.TabIndex = 7;
            // 
            // m_DialNumber06
            // 
            this.m_DialNumber06.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_DialNumber06.Location = new System.Drawing.Point(290, 65);
            this.m_DialNumber06.Name = "m_DialNumber06";
            this.m_DialNumber06.Size = new System.Drawing.Size(110, 21);
            this.m_DialNumber06.TabIndex = 6;
            // 
            // m_DialNumber05
            // 
            this.m_DialNumber05.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_DialNumber05.Location = new System.Drawing.Point(160, 65);
            this.m_DialNumber05.Name = "m_DialNumber05";
            this.m_DialNumber05.Size = new System.Drawing.Size(110, 21);
            this.m_DialNumber05.TabIndex = 5;
            // 
            // m_DialNumber04
            // 
            this.m_DialNumber04.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_DialNumber04.Location = new System.Drawing.Point(30, 65);
            this.m_DialNumber04.Name = "m_DialNumber04";
            this.m_DialNumber04.Size = new System.Drawing.Size(110, 21);
            this.m_DialNumber04.TabIndex = 4;
            // 
            // m_DialNumber03
            // 
            this.m_DialNumber03.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_DialNumber03.Location = new System.Drawing.Point(420, 35);
            this.m_DialNumber03.Name = "m_DialNumber03";
            this.m_DialNumber03.Size = new System.Drawing.Size(110, 21);
            this.m_DialNumber03.TabIndex = 3;
            // 
            // m_DialNumber02
            // 
            this.m_DialNumber02.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_DialNumber02.Location = new System.Drawing.Point(290, 35);
            this.m_DialNumber02.Name = "m_DialNumber02";
            this.m_DialNumber02.Size = new System.Drawing.Size(110, 21);
            this.m_DialNumber02.TabIndex = 2;
            // 
            // m_DialNumber01
            // 
            this.m_DialNumber01.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_DialNumber01.Location = new System.Drawing.Point(160, 35);
            this.m_DialNumber01.Name = "m_DialNumber01";
            this.m_DialNumber01.Size = new System.Drawing.Size(110, 21);
            this.m_DialNumber01.TabIndex = 1;
            // 
            // m_DialNumber00
            // 
            this.m_DialNumber00.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_DialNumber00.Location = new System.Drawing.Point(30, 35);
            this.m_DialNumber00.Name = "m_DialNumber00";
            this.m_DialNumber00.Size = new System.Drawing.Size(110, 21);
            this.m_DialNumber00.TabIndex = 0;
            // 
            // m_ButtonCancel
            // 
            this.m_ButtonCancel.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_ButtonCancel.Location = new System.Drawing.Point(380, 520);
            this.m_ButtonCancel.MinimumSize = new System.Drawing.Size(117, 35);
            this.m_ButtonCancel.Name = "m_ButtonCancel";
            this.m_ButtonCancel.Size = new System.Drawing.Size(117, 35);
            this.m_ButtonCancel.TabIndex = 3;
            this.m_ButtonCancel.Text = "Cancel";
            this.m_ButtonCancel.UseVisualStyleBackColor = true;
            this.m_ButtonCancel.Click += new System.EventHandler(this.ButtonCancel_Click);
            // 
            // m_ButtonOK
            // 
            this.m_ButtonOK.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_ButtonOK.Location = new System.Drawing.Point(120, 520);
            this.m_ButtonOK.MinimumSize = new System.Drawing.Size(117, 35);
            this.m_ButtonOK.Name = "m_ButtonOK";
            this.m_ButtonOK.Size = new System.Drawing.Size(117, 35);
            this.m_ButtonOK.TabIndex = 2;
            this.m_ButtonOK.Text = "OK";
            this.m_ButtonOK.UseVisualStyleBackColor = true;
            this.m_ButtonOK.Click += new System.EventHandler(this.ButtonOK_Click);
            // 
            // UserAddDialGroup
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.m_ButtonCancel);
            this.Controls.Add(this.m_ButtonOK);
            this.Controls.Add(this.m_DialNumber);
            this.Controls.Add(this.m_GroupBox);
            this.MinimumSize = new System.Drawing.Size(620, 570);
            this.Name = "UserAddDialGroup";
            this.Size = new System.Drawing.Size(620, 570);
            this.Load += new System.EventHandler(this.OnLoaded);
            this.m_GroupBox.ResumeLayout(false);
            this.m_GroupBox.PerformLayout();
            this.m_DialNumber.ResumeLayout(false);
            this.m_DialNumber.PerformLayout();
            this.ResumeLayout(false);

        }
    }
}
