/*
 * Builds the trunk-entry panel's controls and wires their click and key events to this class's
 * handlers.
 */
using System;
using System.Drawing;
using System.Net.Sockets;
using System.Windows.Forms;

namespace WinForm
{
	public partial class UserAddTrunk : UserControl
	{
		/// <summary>
		/// Layout stays suspended while children are added, then resumes once to avoid repeated
		/// relayouts.
		/// </summary>
		private void InitializeComponent()
		{
			m_GroupProperty = new System.Windows.Forms.GroupBox();
			m_LabelPromotion = new System.Windows.Forms.Label();
			m_LabelOperator = new System.Windows.Forms.Label();
			m_LabelLocation = new System.Windows.Forms.Label();
			m_LabelLevel = new System.Windows.Forms.Label();
			m_LabelStation = new System.Windows.Forms.Label();
			m_LabelName = new System.Windows.Forms.Label();
			m_TextPromotion = new System.Windows.Forms.TextBox();
			m_TextLocation = new System.Windows.Forms.TextBox();
			m_TextOperator = new System.Windows.Forms.TextBox();
			m_TextLevel = new System.Windows.Forms.TextBox();
			m_TextStation = new System.Windows.Forms.TextBox();
			m_DialNumber = new System.Windows.Forms.TextBox();
			m_GroupStatement = new System.Windows.Forms.GroupBox();
			m_TrunkTelNet = new System.Windows.Forms.RadioButton();
			m_TrunkTieLine = new System.Windows.Forms.RadioButton();
			m_TrunkIsConfirm = new System.Windows.Forms.RadioButton();
			m_TrunkNoConfirm = new System.Windows.Forms.RadioButton();
			m_AccessCode = new System.Windows.Forms.TabControl();
			m_TabAccess0 = new System.Windows.Forms.TabPage();
			m_LabelPromotion0 = new System.Windows.Forms.Label();
			m_LabelBilling0 = new System.Windows.Forms.Label();
			m_LabelOperator0 = new System.Windows.Forms.Label();
			m_LabelLocation0 = new System.Windows.Forms.Label();
			m_LabelReplace0 = new System.Windows.Forms.Label();
			m_LabelConfirm0 = new System.Windows.Forms.Label();
			m_LabelAccess0 = new System.Windows.Forms.Label();
			m_LabelDelete0 = new System.Windows.Forms.Label();
			m_TextPromotion0 = new System.Windows.Forms.TextBox();
			m_CheckCutAccess0 = new System.Windows.Forms.CheckBox();
			m_TextOperator0 = new System.Windows.Forms.TextBox();
			m_RadioTieLinal0 = new System.Windows.Forms.RadioButton();
			m_TextLocation0 = new System.Windows.Forms.TextBox();
			m_CheckCallAlway0 = new System.Windows.Forms.CheckBox();
			m_TextReplace0 = new System.Windows.Forms.TextBox();
			m_RadioOutgoing0 = new System.Windows.Forms.RadioButton();
			m_TextAccess0 = new System.Windows.Forms.TextBox();
			m_RadioInternal0 = new System.Windows.Forms.RadioButton();
			m_RadioIncoming0 = new System.Windows.Forms.RadioButton();
			m_TabAccess1 = new System.Windows.Forms.TabPage();
			m_LabelPromotion1 = new System.Windows.Forms.Label();
			m_LabelBilling1 = new System.Windows.Forms.Label();
			m_LabelOperator1 = new System.Windows.Forms.Label();
			m_LabelLocation1 = new System.Windows.Forms.Label();
			m_LabelReplace1 = new System.Windows.Forms.Label();
			m_LabelConfirm1 = new System.Windows.Forms.Label();
			m_LabelAccess1 = new System.Windows.Forms.Label();
			m_LabelDelete1 = new System.Windows.Forms.Label();
			m_TextPromotion1 = new System.Windows.Forms.TextBox();
			m_CheckCutAccess1 = new System.Windows.Forms.CheckBox();
			m_TextOperator1 = new System.Windows.Forms.TextBox();
			m_RadioTieLinal1 = new System.Windows.Forms.RadioButton();
			m_TextLocation1 = new System.Windows.Forms.TextBox();
			m_CheckCallAlway1 = new System.Windows.Forms.CheckBox();
			m_TextReplace1 = new System.Windows.Forms.TextBox();
			m_RadioOutgoing1 = new System.Windows.Forms.RadioButton();
			m_TextAccess1 = new System.Windows.Forms.TextBox();
			m_RadioInternal1 = new System.Windows.Forms.RadioButton();
			m_RadioIncoming1 = new System.Windows.Forms.RadioButton();
			m_TabAccess2 = new System.Windows.Forms.TabPage();
			m_LabelPromotion2 = new System.Windows.Forms.Label();
			m_LabelBilling2 = new System.Windows.Forms.Label();
			m_LabelOperator2 = new System.Windows.Forms.Label();
			m_LabelLocation2 = new System.Windows.Forms.Label();
			m_LabelReplace2 = new System.Windows.Forms.Label();
			m_LabelConfirm2 = new System.Windows.Forms.Label();
			m_LabelAccess2 = new System.Windows.Forms.Label();
			m_LabelDelete2 = new System.Windows.Forms.Label();
			m_TextPromotion2 = new System.Windows.Forms.TextBox();
			m_CheckCutAccess2 = new System.Windows.Forms.CheckBox();
			m_TextOperator2 = new System.Windows.Forms.TextBox();
			m_RadioTieLinal2 = new System.Windows.Forms.RadioButton();
			m_TextLocation2 = new System.Windows.Forms.TextBox();
			m_CheckCallAlway2 = new System.Windows.Forms.CheckBox();
			m_TextReplace2 = new System.Windows.Forms.TextBox();
			m_RadioOutgoing2 = new System.Windows.Forms.RadioButton();
			m_TextAccess2 = new System.Windows.Forms.TextBox();
			m_RadioInternal2 = new System.Windows.Forms.RadioButton();
			m_RadioIncoming2 = new System.Windows.Forms.RadioButton();
			m_TabAccess3 = new System.Windows.Forms.TabPage();
			m_LabelPromotion3 = new System.Windows.Forms.Label();
			m_LabelBilling3 = new System.Windows.Forms.Label();
			m_LabelOperator3 = new System.Windows.Forms.Label();
			m_LabelLocation3 = new System.Windows.Forms.Label();
			m_LabelReplace3 = new System.Windows.Forms.Label();
			m_LabelConfirm3 = new System.Windows.Forms.Label();
			m_LabelAccess3 = new System.Windows.Forms.Label();
			m_LabelDelete3 = new System.Windows.Forms.Label();
			m_TextPromotion3 = new System.Windows.Forms.TextBox();
			m_CheckCutAccess3 = new System.Windows.Forms.CheckBox();
			m_TextOperator3 = new System.Windows.Forms.TextBox();
			m_RadioTieLinal3 = new System.Windows.Forms.RadioButton();
			m_TextLocation3 = new System.Windows.Forms.TextBox();
			m_CheckCallAlway3 = new System.Windows.Forms.CheckBox();
			m_TextReplace3 = new System.Windows.Forms.TextBox();
			m_RadioOutgoing3 = new System.Windows.Forms.RadioButton();
			m_TextAccess3 = new System.Windows.Forms.TextBox();
			m_RadioInternal3 = new System.Windows.Forms.RadioButton();
			m_RadioIncoming3 = new System.Windows.Forms.RadioButton();
			m_TabAccess4 = new System.Windows.Forms.TabPage();
			m_LabelPromotion4 = new System.Windows.Forms.Label();
			m_LabelBilling4 = new System.Windows.Forms.Label();
			m_LabelOperator4 = new System.Windows.Forms.Label();
			m_LabelLocation4 = new System.Windows.Forms.Label();
			m_LabelReplace4 = new System.Windows.Forms.Label();
			m_LabelConfirm4 = new System.Windows.Forms.Label();
			m_LabelAccess4 = new System.Windows.Forms.Label();
			m_LabelDelete4 = new System.Windows.Forms.Label();
			m_TextPromotion4 = new System.Windows.Forms.TextBox();
			m_CheckCutAccess4 = new System.Windows.Forms.CheckBox();
			m_TextOperator4 = new System.Windows.Forms.TextBox();
			m_RadioTieLinal4 = new System.Windows.Forms.RadioButton();
			m_TextLocation4 = new System.Windows.Forms.TextBox();
			m_CheckCallAlway4 = new System.Windows.Forms.CheckBox();
			m_TextReplace4 = new System.Windows.Forms.TextBox();
			m_RadioOutgoing4 = new System.Windows.Forms.RadioButton();
			m_TextAccess4 = new System.Windows.Forms.TextBox();
			m_RadioInternal4 = new System.Windows.Forms.RadioButton();
			m_RadioIncoming4 = new System.Windows.Forms.RadioButton();
			m_TabAccess5 = new System.Windows.Forms.TabPage();
			m_LabelPromotion5 = new System.Windows.Forms.Label();
			m_LabelBilling5 = new System.Windows.Forms.Label();
			m_LabelOperator5 = new System.Windows.Forms.Label();
			m_LabelLocation5 = new System.Windows.Forms.Label();
			m_LabelReplace5 = new System.Windows.Forms.Label();
			m_LabelConfirm5 = new System.Windows.Forms.Label();
			m_LabelAccess5 = new System.Windows.Forms.Label();
			m_LabelDelete5 = new System.Windows.Forms.Label();
			m_TextPromotion5 = new System.Windows.Forms.TextBox();
			m_CheckCutAccess5 = new System.Windows.Forms.CheckBox();
			m_TextOperator5 = new System.Windows.Forms.TextBox();
			m_RadioTieLinal5 = new System.Windows.Forms.RadioButton();
			m_TextLocation5 = new System.Windows.Forms.TextBox();
			m_CheckCallAlway5 = new System.Windows.Forms.CheckBox();
			m_TextReplace5 = new System.Windows.Forms.TextBox();
			m_RadioOutgoing5 = new System.Windows.Forms.RadioButton();
			m_TextAccess5 = new System.Windows.Forms.TextBox();
			m_RadioInternal5 = new System.Windows.Forms.RadioButton();
			m_RadioIncoming5 = new System.Windows.Forms.RadioButton();
			m_TabAccess6 = new System.Windows.Forms.TabPage();
			m_LabelPromotion6 = new System.Windows.Forms.Label();
			m_LabelBilling6 = new System.Windows.Forms.Label();
			m_LabelOperator6 = new System.Windows.Forms.Label();
			m_LabelLocation6 = new System.Windows.Forms.Label();
			m_LabelReplace6 = new System.Windows.Forms.Label();
			m_LabelConfirm6 = new System.Windows.Forms.Label();
			m_LabelAccess6 = new System.Windows.Forms.Label();
			m_LabelDelete6 = new System.Windows.Forms.Label();
			m_TextPromotion6 = new System.Windows.Forms.TextBox();
			m_CheckCutAccess6 = new System.Windows.Forms.CheckBox();
			m_TextOperator6 = new System.Windows.Forms.TextBox();
			m_RadioTieLinal6 = new System.Windows.Forms.RadioButton();
			m_TextLocation6 = new System.Windows.Forms.TextBox();
			m_CheckCallAlway6 = new System.Windows.Forms.CheckBox();
			m_TextReplace6 = new System.Windows.Forms.TextBox();
			m_RadioOutgoing6 = new System.Windows.Forms.RadioButton();
			m_TextAccess6 = new System.Windows.Forms.TextBox();
			m_RadioInternal6 = new System.Windows.Forms.RadioButton();
			m_RadioIncoming6 = new System.Windows.Forms.RadioButton();
			m_TabAccess7 = new System.Windows.Forms.TabPage();
			m_LabelPromotion7 = new System.Windows.Forms.Label();
			m_LabelBilling7 = new System.Windows.Forms.Label();
			m_LabelOperator7 = new System.Windows.Forms.Label();
			m_LabelLocation7 = new System.Windows.Forms.Label();
			m_LabelReplace7 = new System.Windows.Forms.Label();
			m_LabelConfirm7 = new System.Windows.Forms.Label();
			m_LabelAccess7 = new System.Windows.Forms.Label();
			m_LabelDelete7 = new System.Windows.Forms.Label();
			m_TextPromotion7 = new System.Windows.Forms.TextBox();
			m_CheckCutAccess7 = new System.Windows.Forms.CheckBox();
			m_TextOperator7 = new System.Windows.Forms.TextBox();
			m_RadioTieLinal7 = new System.Windows.Forms.RadioButton();
			m_TextLocation7 = new System.Windows.Forms.TextBox();
			m_CheckCallAlway7 = new System.Windows.Forms.CheckBox();
			m_TextReplace7 = new System.Windows.Forms.TextBox();
			m_RadioOutgoing7 = new System.Windows.Forms.RadioButton();
			m_TextAccess7 = new System.Windows.Forms.TextBox();
			m_RadioInternal7 = new System.Windows.Forms.RadioButton();
			m_RadioIncoming7 = new System.Windows.Forms.RadioButton();
			m_GroupDepartment = new System.Windows.Forms.GroupBox();
			m_ButtonDepartment = new System.Windows.Forms.Button();
			m_TextDepartment = new System.Windows.Forms.TextBox();
			m_LabelDepartment = new System.Windows.Forms.Label();
			m_ButtonCancel = new System.Windows.Forms.Button();
			m_ButtonOK = new System.Windows.Forms.Button();
			m_GroupProperty.SuspendLayout();
			m_GroupStatement.SuspendLayout();
			m_AccessCode.SuspendLayout();
			m_TabAccess0.SuspendLayout();
			m_TabAccess1.SuspendLayout();
			m_TabAccess2.SuspendLayout();
			m_TabAccess3.SuspendLayout();
			m_TabAccess4.SuspendLayout();
			m_TabAccess5.SuspendLayout();
			m_TabAccess6.SuspendLayout();
			m_TabAccess7.SuspendLayout();
			m_GroupDepartment.SuspendLayout();
			SuspendLayout();
			// 
			// m_GroupProperty
			// 
			m_GroupProperty.Controls.Add(m_LabelPromotion);
			m_GroupProperty.Controls.Add(m_LabelOperator);
			m_GroupProperty.Controls.Add(m_LabelLocation);
			m_GroupProperty.Controls.Add(m_LabelLevel);
			m_GroupProperty.Controls.Add(m_LabelStation);
			m_GroupProperty.Controls.Add(m_LabelName);
			m_GroupProperty.Controls.Add(m_TextPromotion);
			m_GroupProperty.Controls.Add(m_TextLocation);
			m_GroupProperty.Controls.Add(m_TextOperator);
			m_GroupProperty.Controls.Add(m_TextLevel);
			m_GroupProperty.Controls.Add(m_TextStation);
			m_GroupProperty.Controls.Add(m_DialNumber);
			m_GroupProperty.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_GroupProperty.Location = new System.Drawing.Point(30, 30);
			m_GroupProperty.Name = "m_GroupProperty";
			m_GroupProperty.Size = new System.Drawing.Size(460, 175);
			m_GroupProperty.TabIndex = 0;
			m_GroupProperty.TabStop = false;
			m_GroupProperty.Text = " Addition of Trunk [ Co.Line ] ";
			// 
			// m_LabelPromotion
			// 
			m_LabelPromotion.AutoSize = true;
			m_LabelPromotion.Location = new System.Drawing.Point(235, 127);
			m_LabelPromotion.MinimumSize = new System.Drawing.Size(80, 15);
			m_LabelPromotion.Name = "m_LabelPromotion";
			m_LabelPromotion.Size = new System.Drawing.Size(80, 15);
			m_LabelPromotion.TabIndex = 11;
			m_LabelPromotion.Text = "Promotion";
			m_LabelPromotion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// m_LabelOperator
			// 
			m_LabelOperator.AutoSize = true;
			m_LabelOperator.Location = new System.Drawing.Point(235, 97);
			m_LabelOperator.MinimumSize = new System.Drawing.Size(80, 15);
			m_LabelOperator.Name = "m_LabelOperator";
			m_LabelOperator.Size = new System.Drawing.Size(80, 15);
			m_LabelOperator.TabIndex = 10;
			m_LabelOperator.Text = "Operator";
			m_LabelOperator.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// m_LabelLocation
			// 
			m_LabelLocation.AutoSize = true;
			m_LabelLocation.Location = new System.Drawing.Point(30, 127);
			m_LabelLocation.MinimumSize = new System.Drawing.Size(80, 15);
			m_LabelLocation.Name = "m_LabelLocation";
			m_LabelLocation.Size = new System.Drawing.Size(80, 15);
			m_LabelLocation.TabIndex = 9;
			m_LabelLocation.Text = "Location";
			m_LabelLocation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// m_LabelLevel
			// 
			m_LabelLevel.AutoSize = true;
			m_LabelLevel.Location = new System.Drawing.Point(30, 97);
			m_LabelLevel.MinimumSize = new System.Drawing.Size(80, 15);
			m_LabelLevel.Name = "m_LabelLevel";
			m_LabelLevel.Size = new System.Drawing.Size(80, 15);
			m_LabelLevel.TabIndex = 8;
			m_LabelLevel.Text = "Level";
			m_LabelLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// m_LabelStation
			// 
			m_LabelStation.AutoSize = true;
			m_LabelStation.Location = new System.Drawing.Point(30, 67);
			m_LabelStation.MinimumSize = new System.Drawing.Size(80, 15);
			m_LabelStation.Name = "m_LabelStation";
			m_LabelStation.Size = new System.Drawing.Size(80, 15);
			m_LabelStation.TabIndex = 7;
			m_LabelStation.Text = "Port No.";
			m_LabelStation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// m_LabelName
			// 
			m_LabelName.AutoSize = true;
			m_LabelName.Location = new System.Drawing.Point(30, 37);
			m_LabelName.MinimumSize = new System.Drawing.Size(80, 15);
			m_LabelName.Name = "m_LabelName";
			m_LabelName.Size = new System.Drawing.Size(80, 15);
			m_LabelName.TabIndex = 6;
			m_LabelName.Text = "Dial Number";
			m_LabelName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// m_TextPromotion
			// 
			m_TextPromotion.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextPromotion.Location = new System.Drawing.Point(320, 125);
			m_TextPromotion.Name = "m_TextPromotion";
			m_TextPromotion.Size = new System.Drawing.Size(100, 21);
			m_TextPromotion.TabIndex = 5;
			// 
			// m_TextLocation
			// 
			m_TextLocation.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextLocation.Location = new System.Drawing.Point(120, 125);
			m_TextLocation.Name = "m_TextLocation";
			m_TextLocation.Size = new System.Drawing.Size(100, 21);
			m_TextLocation.TabIndex = 4;
			// 
			// m_TextOperator
			// 
			m_TextOperator.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextOperator.Location = new System.Drawing.Point(320, 95);
			m_TextOperator.Name = "m_TextOperator";
			m_TextOperator.Size = new System.Drawing.Size(100, 21);
			m_TextOperator.TabIndex = 3;
			// 
			// m_TextLevel
			// 
			m_TextLevel.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextLevel.Location = new System.Drawing.Point(120, 95);
			m_TextLevel.Name = "m_TextLevel";
			m_TextLevel.Size = new System.Drawing.Size(100, 21);
			m_TextLevel.TabIndex = 2;
			m_TextLevel.KeyPress += new System.Windows.Forms.KeyPressEventHandler(TextInteger_KeyPress);
			// 
			// m_TextStation
			// 
			m_TextStation.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextStation.Location = new System.Drawing.Point(120, 65);
			m_TextStation.Name = "m_TextStation";
			m_TextStation.Size = new System.Drawing.Size(300, 21);
			m_TextStation.TabIndex = 1;
			// 
			// m_DialNumber
			// 
			m_DialNumber.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_DialNumber.Location = new System.Drawing.Point(120, 35);
			m_DialNumber.Name = "m_DialNumber";
			m_DialNumber.Size = new System.Drawing.Size(300, 21);
			m_DialNumber.TabIndex = 0;
			// 
			// m_GroupStatement
			// 
			m_GroupStatement.Controls.Add(m_TrunkTelNet);
			m_GroupStatement.Controls.Add(m_TrunkTieLine);
			m_GroupStatement.Controls.Add(m_TrunkIsConfirm);
			m_GroupStatement.Controls.Add(m_TrunkNoConfirm);
			m_GroupStatement.Location = new System.Drawing.Point(510, 30);
			m_GroupStatement.Name = "m_GroupStatement";
			m_GroupStatement.Size = new System.Drawing.Size(210, 175);
			m_GroupStatement.TabIndex = 1;
			m_GroupStatement.TabStop = false;
			m_GroupStatement.Text = " Statement ";
			// 
			// m_TrunkTelNet
			// 
			m_TrunkTelNet.AutoSize = true;
			m_TrunkTelNet.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TrunkTelNet.Location = new System.Drawing.Point(30, 125);
			m_TrunkTelNet.MinimumSize = new System.Drawing.Size(140, 20);
			m_TrunkTelNet.Name = "m_TrunkTelNet";
			m_TrunkTelNet.Size = new System.Drawing.Size(140, 20);
			m_TrunkTelNet.TabIndex = 3;
			m_TrunkTelNet.TabStop = true;
			m_TrunkTelNet.Text = "Tel Net";
			m_TrunkTelNet.UseVisualStyleBackColor = true;
			m_TrunkTelNet.Click += new System.EventHandler(OnTelNet_Clicked);
			// 
			// m_TrunkTieLine
			// 
			m_TrunkTieLine.AutoSize = true;
			m_TrunkTieLine.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TrunkTieLine.Location = new System.Drawing.Point(30, 95);
			m_TrunkTieLine.MinimumSize = new System.Drawing.Size(140, 20);
			m_TrunkTieLine.Name = "m_TrunkTieLine";
			m_TrunkTieLine.Size = new System.Drawing.Size(140, 20);
			m_TrunkTieLine.TabIndex = 2;
			m_TrunkTieLine.TabStop = true;
			m_TrunkTieLine.Text = "Tie Line";
			m_TrunkTieLine.UseVisualStyleBackColor = true;
			m_TrunkTieLine.Click += new System.EventHandler(OnTieLin_Clicked);
			// 
			// m_TrunkIsConfirm
			// 
			m_TrunkIsConfirm.AutoSize = true;
			m_TrunkIsConfirm.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TrunkIsConfirm.Location = new System.Drawing.Point(30, 65);
			m_TrunkIsConfirm.MinimumSize = new System.Drawing.Size(140, 20);
			m_TrunkIsConfirm.Name = "m_TrunkIsConfirm";
			m_TrunkIsConfirm.Size = new System.Drawing.Size(140, 20);
			m_TrunkIsConfirm.TabIndex = 1;
			m_TrunkIsConfirm.TabStop = true;
			m_TrunkIsConfirm.Text = "Trunk is confirm";
			m_TrunkIsConfirm.UseVisualStyleBackColor = true;
			m_TrunkIsConfirm.Click += new System.EventHandler(OnRevers_Clicked);
			// 
			// m_TrunkNoConfirm
			// 
			m_TrunkNoConfirm.AutoSize = true;
			m_TrunkNoConfirm.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TrunkNoConfirm.Location = new System.Drawing.Point(30, 35);
			m_TrunkNoConfirm.MinimumSize = new System.Drawing.Size(140, 20);
			m_TrunkNoConfirm.Name = "m_TrunkNoConfirm";
			m_TrunkNoConfirm.Size = new System.Drawing.Size(140, 20);
			m_TrunkNoConfirm.TabIndex = 0;
			m_TrunkNoConfirm.TabStop = true;
			m_TrunkNoConfirm.Text = "Trunk is not confirm";
			m_TrunkNoConfirm.UseVisualStyleBackColor = true;
			m_TrunkNoConfirm.Click += new System.EventHandler(NoRevers_Clicked);
			// 
			// m_AccessCode
			// 
			m_AccessCode.Controls.Add(m_TabAccess0);
			m_AccessCode.Controls.Add(m_TabAccess1);
			m_AccessCode.Controls.Add(m_TabAccess2);
			m_AccessCode.Controls.Add(m_TabAccess3);
			m_AccessCode.Controls.Add(m_TabAccess4);
			m_AccessCode.Controls.Add(m_TabAccess5);
			m_AccessCode.Controls.Add(m_TabAccess6);
			m_AccessCode.Controls.Add(m_TabAccess7);
			m_AccessCode.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_AccessCode.Location = new System.Drawing.Point(30, 325);
			m_AccessCode.Name = "m_AccessCode";
			m_AccessCode.SelectedIndex = 0;
			m_AccessCode.Size = new System.Drawing.Size(695, 220);
			m_AccessCode.TabIndex = 3;
			// 
			// m_TabAccess0
			// 
			m_TabAccess0.Controls.Add(m_LabelPromotion0);
			m_TabAccess0.Controls.Add(m_LabelBilling0);
			m_TabAccess0.Controls.Add(m_LabelOperator0);
			m_TabAccess0.Controls.Add(m_LabelLocation0);
			m_TabAccess0.Controls.Add(m_LabelReplace0);
			m_TabAccess0.Controls.Add(m_LabelConfirm0);
			m_TabAccess0.Controls.Add(m_LabelAccess0);
			m_TabAccess0.Controls.Add(m_LabelDelete0);
			m_TabAccess0.Controls.Add(m_TextPromotion0);
			m_TabAccess0.Controls.Add(m_CheckCutAccess0);
			m_TabAccess0.Controls.Add(m_TextOperator0);
			m_TabAccess0.Controls.Add(m_RadioTieLinal0);
			m_TabAccess0.Controls.Add(m_TextLocation0);
			m_TabAccess0.Controls.Add(m_CheckCallAlway0);
			m_TabAccess0.Controls.Add(m_TextReplace0);
			m_TabAccess0.Controls.Add(m_RadioOutgoing0);
			m_TabAccess0.Controls.Add(m_TextAccess0);
			m_TabAccess0.Controls.Add(m_RadioInternal0);
			m_TabAccess0.Controls.Add(m_RadioIncoming0);
			m_TabAccess0.Location = new System.Drawing.Point(4, 24);
			m_TabAccess0.Name = "m_TabAccess0";
			m_TabAccess0.Padding = new System.Windows.Forms.Padding(3);
			m_TabAccess0.Size = new System.Drawing.Size(687, 192);
			m_TabAccess0.TabIndex = 0;
			m_TabAccess0.Text = " Access 1 ";
			m_TabAccess0.UseVisualStyleBackColor = true;
			// 
			// m_LabelPromotion0
			// 
			m_LabelPromotion0.AutoSize = true;
			m_LabelPromotion0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelPromotion0.Location = new System.Drawing.Point(530, 30);
			m_LabelPromotion0.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelPromotion0.Name = "m_LabelPromotion0";
			m_LabelPromotion0.Size = new System.Drawing.Size(120, 20);
			m_LabelPromotion0.TabIndex = 15;
			m_LabelPromotion0.Text = "Promotion";
			m_LabelPromotion0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelBilling0
			// 
			m_LabelBilling0.AutoSize = true;
			m_LabelBilling0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelBilling0.Location = new System.Drawing.Point(280, 110);
			m_LabelBilling0.MinimumSize = new System.Drawing.Size(370, 15);
			m_LabelBilling0.Name = "m_LabelBilling0";
			m_LabelBilling0.Size = new System.Drawing.Size(370, 15);
			m_LabelBilling0.TabIndex = 18;
			m_LabelBilling0.Text = "Telephone Billing";
			m_LabelBilling0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelOperator0
			// 
			m_LabelOperator0.AutoSize = true;
			m_LabelOperator0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelOperator0.Location = new System.Drawing.Point(405, 30);
			m_LabelOperator0.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelOperator0.Name = "m_LabelOperator0";
			m_LabelOperator0.Size = new System.Drawing.Size(120, 20);
			m_LabelOperator0.TabIndex = 14;
			m_LabelOperator0.Text = "Operator";
			m_LabelOperator0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelLocation0
			// 
			m_LabelLocation0.AutoSize = true;
			m_LabelLocation0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelLocation0.Location = new System.Drawing.Point(280, 30);
			m_LabelLocation0.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelLocation0.Name = "m_LabelLocation0";
			m_LabelLocation0.Size = new System.Drawing.Size(120, 20);
			m_LabelLocation0.TabIndex = 13;
			m_LabelLocation0.Text = "Location";
			m_LabelLocation0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelReplace0
			// 
			m_LabelReplace0.AutoSize = true;
			m_LabelReplace0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelReplace0.Location = new System.Drawing.Point(155, 30);
			m_LabelReplace0.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelReplace0.Name = "m_LabelReplace0";
			m_LabelReplace0.Size = new System.Drawing.Size(120, 20);
			m_LabelReplace0.TabIndex = 12;
			m_LabelReplace0.Text = "Replaced";
			m_LabelReplace0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelConfirm0
			// 
			m_LabelConfirm0.AutoSize = true;
			m_LabelConfirm0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelConfirm0.Location = new System.Drawing.Point(155, 110);
			m_LabelConfirm0.MinimumSize = new System.Drawing.Size(100, 15);
			m_LabelConfirm0.Name = "m_LabelConfirm0";
			m_LabelConfirm0.Size = new System.Drawing.Size(100, 15);
			m_LabelConfirm0.TabIndex = 17;
			m_LabelConfirm0.Text = "Confirm";
			m_LabelConfirm0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// m_LabelAccess0
			// 
			m_LabelAccess0.AutoSize = true;
			m_LabelAccess0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelAccess0.Location = new System.Drawing.Point(30, 30);
			m_LabelAccess0.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelAccess0.Name = "m_LabelAccess0";
			m_LabelAccess0.Size = new System.Drawing.Size(120, 20);
			m_LabelAccess0.TabIndex = 11;
			m_LabelAccess0.Text = "Access Code";
			m_LabelAccess0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelDelete0
			// 
			m_LabelDelete0.AutoSize = true;
			m_LabelDelete0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelDelete0.Location = new System.Drawing.Point(30, 110);
			m_LabelDelete0.MinimumSize = new System.Drawing.Size(100, 15);
			m_LabelDelete0.Name = "m_LabelDelete0";
			m_LabelDelete0.Size = new System.Drawing.Size(100, 15);
			m_LabelDelete0.TabIndex = 16;
			m_LabelDelete0.Text = "Deleted";
			m_LabelDelete0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// m_TextPromotion0
			// 
			m_TextPromotion0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextPromotion0.Location = new System.Drawing.Point(530, 60);
			m_TextPromotion0.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextPromotion0.Name = "m_TextPromotion0";
			m_TextPromotion0.Size = new System.Drawing.Size(120, 21);
			m_TextPromotion0.TabIndex = 4;
			// 
			// m_CheckCutAccess0
			// 
			m_CheckCutAccess0.AutoSize = true;
			m_CheckCutAccess0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_CheckCutAccess0.Location = new System.Drawing.Point(30, 140);
			m_CheckCutAccess0.MinimumSize = new System.Drawing.Size(120, 21);
			m_CheckCutAccess0.Name = "m_CheckCutAccess0";
			m_CheckCutAccess0.Size = new System.Drawing.Size(120, 21);
			m_CheckCutAccess0.TabIndex = 5;
			m_CheckCutAccess0.Text = "Access Code";
			m_CheckCutAccess0.UseVisualStyleBackColor = true;
			m_CheckCutAccess0.Click += new System.EventHandler(DeleteAccess0_Clicked);
			// 
			// m_TextOperator0
			// 
			m_TextOperator0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextOperator0.Location = new System.Drawing.Point(405, 60);
			m_TextOperator0.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextOperator0.Name = "m_TextOperator0";
			m_TextOperator0.Size = new System.Drawing.Size(120, 21);
			m_TextOperator0.TabIndex = 3;
			// 
			// m_RadioTieLinal0
			// 
			m_RadioTieLinal0.AutoSize = true;
			m_RadioTieLinal0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioTieLinal0.Location = new System.Drawing.Point(565, 140);
			m_RadioTieLinal0.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioTieLinal0.Name = "m_RadioTieLinal0";
			m_RadioTieLinal0.Size = new System.Drawing.Size(80, 21);
			m_RadioTieLinal0.TabIndex = 10;
			m_RadioTieLinal0.TabStop = true;
			m_RadioTieLinal0.Text = "Tie Line";
			m_RadioTieLinal0.UseVisualStyleBackColor = true;
			m_RadioTieLinal0.Click += new System.EventHandler(TieLinal0_Clicked);
			// 
			// m_TextLocation0
			// 
			m_TextLocation0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextLocation0.Location = new System.Drawing.Point(280, 60);
			m_TextLocation0.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextLocation0.Name = "m_TextLocation0";
			m_TextLocation0.Size = new System.Drawing.Size(120, 21);
			m_TextLocation0.TabIndex = 2;
			// 
			// m_CheckCallAlway0
			// 
			m_CheckCallAlway0.AutoSize = true;
			m_CheckCallAlway0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_CheckCallAlway0.Location = new System.Drawing.Point(155, 140);
			m_CheckCallAlway0.MinimumSize = new System.Drawing.Size(100, 21);
			m_CheckCallAlway0.Name = "m_CheckCallAlway0";
			m_CheckCallAlway0.Size = new System.Drawing.Size(100, 21);
			m_CheckCallAlway0.TabIndex = 6;
			m_CheckCallAlway0.Text = "Always";
			m_CheckCallAlway0.UseVisualStyleBackColor = true;
			m_CheckCallAlway0.Click += new System.EventHandler(ConfirmAlway0_Clicked);
			// 
			// m_TextReplace0
			// 
			m_TextReplace0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextReplace0.Location = new System.Drawing.Point(155, 60);
			m_TextReplace0.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextReplace0.Name = "m_TextReplace0";
			m_TextReplace0.Size = new System.Drawing.Size(120, 21);
			m_TextReplace0.TabIndex = 1;
			// 
			// m_RadioOutgoing0
			// 
			m_RadioOutgoing0.AutoSize = true;
			m_RadioOutgoing0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioOutgoing0.Location = new System.Drawing.Point(470, 140);
			m_RadioOutgoing0.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioOutgoing0.Name = "m_RadioOutgoing0";
			m_RadioOutgoing0.Size = new System.Drawing.Size(80, 21);
			m_RadioOutgoing0.TabIndex = 9;
			m_RadioOutgoing0.TabStop = true;
			m_RadioOutgoing0.Text = "Outgoing";
			m_RadioOutgoing0.UseVisualStyleBackColor = true;
			m_RadioOutgoing0.Click += new System.EventHandler(Outgoing0_Clicked);
			// 
			// m_TextAccess0
			// 
			m_TextAccess0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextAccess0.Location = new System.Drawing.Point(30, 60);
			m_TextAccess0.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextAccess0.Name = "m_TextAccess0";
			m_TextAccess0.Size = new System.Drawing.Size(120, 21);
			m_TextAccess0.TabIndex = 0;
			// 
			// m_RadioInternal0
			// 
			m_RadioInternal0.AutoSize = true;
			m_RadioInternal0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioInternal0.Location = new System.Drawing.Point(280, 140);
			m_RadioInternal0.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioInternal0.Name = "m_RadioInternal0";
			m_RadioInternal0.Size = new System.Drawing.Size(80, 21);
			m_RadioInternal0.TabIndex = 7;
			m_RadioInternal0.TabStop = true;
			m_RadioInternal0.Text = "Internal";
			m_RadioInternal0.UseVisualStyleBackColor = true;
			m_RadioInternal0.Click += new System.EventHandler(Internal0_Clicked);
			// 
			// m_RadioIncoming0
			// 
			m_RadioIncoming0.AutoSize = true;
			m_RadioIncoming0.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioIncoming0.Location = new System.Drawing.Point(375, 140);
			m_RadioIncoming0.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioIncoming0.Name = "m_RadioIncoming0";
			m_RadioIncoming0.Size = new System.Drawing.Size(80, 21);
			m_RadioIncoming0.TabIndex = 8;
			m_RadioIncoming0.TabStop = true;
			m_RadioIncoming0.Text = "Incoming";
			m_RadioIncoming0.UseVisualStyleBackColor = true;
			m_RadioIncoming0.Click += new System.EventHandler(Incoming0_Clicked);
			// 
			// m_TabAccess1
			// 
			m_TabAccess1.Controls.Add(m_LabelPromotion1);
			m_TabAccess1.Controls.Add(m_LabelBilling1);
			m_TabAccess1.Controls.Add(m_LabelOperator1);
			m_TabAccess1.Controls.Add(m_LabelLocation1);
			m_TabAccess1.Controls.Add(m_LabelReplace1);
			m_TabAccess1.Controls.Add(m_LabelConfirm1);
			m_TabAccess1.Controls.Add(m_LabelAccess1);
			m_TabAccess1.Controls.Add(m_LabelDelete1);
			m_TabAccess1.Controls.Add(m_TextPromotion1);
			m_TabAccess1.Controls.Add(m_CheckCutAccess1);
			m_TabAccess1.Controls.Add(m_TextOperator1);
			m_TabAccess1.Controls.Add(m_RadioTieLinal1);
			m_TabAccess1.Controls.Add(m_TextLocation1);
			m_TabAccess1.Controls.Add(m_CheckCallAlway1);
			m_TabAccess1.Controls.Add(m_TextReplace1);
			m_TabAccess1.Controls.Add(m_RadioOutgoing1);
			m_TabAccess1.Controls.Add(m_TextAccess1);
			m_TabAccess1.Controls.Add(m_RadioInternal1);
			m_TabAccess1.Controls.Add(m_RadioIncoming1);
			m_TabAccess1.Location = new System.Drawing.Point(4, 24);
			m_TabAccess1.Name = "m_TabAccess1";
			m_TabAccess1.Padding = new System.Windows.Forms.Padding(3);
			m_TabAccess1.Size = new System.Drawing.Size(687, 192);
			m_TabAccess1.TabIndex = 1;
			m_TabAccess1.Text = " Access 2 ";
			m_TabAccess1.UseVisualStyleBackColor = true;
			// 
			// m_LabelPromotion1
			// 
			m_LabelPromotion1.AutoSize = true;
			m_LabelPromotion1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelPromotion1.Location = new System.Drawing.Point(530, 30);
			m_LabelPromotion1.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelPromotion1.Name = "m_LabelPromotion1";
			m_LabelPromotion1.Size = new System.Drawing.Size(120, 20);
			m_LabelPromotion1.TabIndex = 15;
			m_LabelPromotion1.Text = "Promotion";
			m_LabelPromotion1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelBilling1
			// 
			m_LabelBilling1.AutoSize = true;
			m_LabelBilling1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelBilling1.Location = new System.Drawing.Point(280, 110);
			m_LabelBilling1.MinimumSize = new System.Drawing.Size(370, 15);
			m_LabelBilling1.Name = "m_LabelBilling1";
			m_LabelBilling1.Size = new System.Drawing.Size(370, 15);
			m_LabelBilling1.TabIndex = 18;
			m_LabelBilling1.Text = "Telephone Billing";
			m_LabelBilling1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelOperator1
			// 
			m_LabelOperator1.AutoSize = true;
			m_LabelOperator1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelOperator1.Location = new System.Drawing.Point(405, 30);
			m_LabelOperator1.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelOperator1.Name = "m_LabelOperator1";
			m_LabelOperator1.Size = new System.Drawing.Size(120, 20);
			m_LabelOperator1.TabIndex = 14;
			m_LabelOperator1.Text = "Operator";
			m_LabelOperator1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelLocation1
			// 
			m_LabelLocation1.AutoSize = true;
			m_LabelLocation1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelLocation1.Location = new System.Drawing.Point(280, 30);
			m_LabelLocation1.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelLocation1.Name = "m_LabelLocation1";
			m_LabelLocation1.Size = new System.Drawing.Size(120, 20);
			m_LabelLocation1.TabIndex = 13;
			m_LabelLocation1.Text = "Location";
			m_LabelLocation1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelReplace1
			// 
			m_LabelReplace1.AutoSize = true;
			m_LabelReplace1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelReplace1.Location = new System.Drawing.Point(155, 30);
			m_LabelReplace1.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelReplace1.Name = "m_LabelReplace1";
			m_LabelReplace1.Size = new System.Drawing.Size(120, 20);
			m_LabelReplace1.TabIndex = 12;
			m_LabelReplace1.Text = "Replaced";
			m_LabelReplace1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelConfirm1
			// 
			m_LabelConfirm1.AutoSize = true;
			m_LabelConfirm1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelConfirm1.Location = new System.Drawing.Point(155, 110);
			m_LabelConfirm1.MinimumSize = new System.Drawing.Size(100, 15);
			m_LabelConfirm1.Name = "m_LabelConfirm1";
			m_LabelConfirm1.Size = new System.Drawing.Size(100, 15);
			m_LabelConfirm1.TabIndex = 17;
			m_LabelConfirm1.Text = "Confirm";
			m_LabelConfirm1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// m_LabelAccess1
			// 
			m_LabelAccess1.AutoSize = true;
			m_LabelAccess1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelAccess1.Location = new System.Drawing.Point(30, 30);
			m_LabelAccess1.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelAccess1.Name = "m_LabelAccess1";
			m_LabelAccess1.Size = new System.Drawing.Size(120, 20);
			m_LabelAccess1.TabIndex = 11;
			m_LabelAccess1.Text = "Access Code";
			m_LabelAccess1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelDelete1
			// 
			m_LabelDelete1.AutoSize = true;
			m_LabelDelete1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelDelete1.Location = new System.Drawing.Point(30, 110);
			m_LabelDelete1.MinimumSize = new System.Drawing.Size(100, 15);
			m_LabelDelete1.Name = "m_LabelDelete1";
			m_LabelDelete1.Size = new System.Drawing.Size(100, 15);
			m_LabelDelete1.TabIndex = 16;
			m_LabelDelete1.Text = "Deleted";
			m_LabelDelete1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// m_TextPromotion1
			// 
			m_TextPromotion1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextPromotion1.Location = new System.Drawing.Point(530, 60);
			m_TextPromotion1.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextPromotion1.Name = "m_TextPromotion1";
			m_TextPromotion1.Size = new System.Drawing.Size(120, 21);
			m_TextPromotion1.TabIndex = 4;
			// 
			// m_CheckCutAccess1
			// 
			m_CheckCutAccess1.AutoSize = true;
			m_CheckCutAccess1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_CheckCutAccess1.Location = new System.Drawing.Point(30, 140);
			m_CheckCutAccess1.MinimumSize = new System.Drawing.Size(120, 21);
			m_CheckCutAccess1.Name = "m_CheckCutAccess1";
			m_CheckCutAccess1.Size = new System.Drawing.Size(120, 21);
			m_CheckCutAccess1.TabIndex = 5;
			m_CheckCutAccess1.Text = "Access Code";
			m_CheckCutAccess1.UseVisualStyleBackColor = true;
			m_CheckCutAccess1.Click += new System.EventHandler(DeleteAccess1_Clicked);
			// 
			// m_TextOperator1
			// 
			m_TextOperator1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextOperator1.Location = new System.Drawing.Point(405, 60);
			m_TextOperator1.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextOperator1.Name = "m_TextOperator1";
			m_TextOperator1.Size = new System.Drawing.Size(120, 21);
			m_TextOperator1.TabIndex = 3;
			// 
			// m_RadioTieLinal1
			// 
			m_RadioTieLinal1.AutoSize = true;
			m_RadioTieLinal1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioTieLinal1.Location = new System.Drawing.Point(565, 140);
			m_RadioTieLinal1.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioTieLinal1.Name = "m_RadioTieLinal1";
			m_RadioTieLinal1.Size = new System.Drawing.Size(80, 21);
			m_RadioTieLinal1.TabIndex = 10;
			m_RadioTieLinal1.TabStop = true;
			m_RadioTieLinal1.Text = "Tie Line";
			m_RadioTieLinal1.UseVisualStyleBackColor = true;
			m_RadioTieLinal1.Click += new System.EventHandler(TieLinal1_Clicked);
			// 
			// m_TextLocation1
			// 
			m_TextLocation1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextLocation1.Location = new System.Drawing.Point(280, 60);
			m_TextLocation1.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextLocation1.Name = "m_TextLocation1";
			m_TextLocation1.Size = new System.Drawing.Size(120, 21);
			m_TextLocation1.TabIndex = 2;
			// 
			// m_CheckCallAlway1
			// 
			m_CheckCallAlway1.AutoSize = true;
			m_CheckCallAlway1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_CheckCallAlway1.Location = new System.Drawing.Point(155, 140);
			m_CheckCallAlway1.MinimumSize = new System.Drawing.Size(100, 21);
			m_CheckCallAlway1.Name = "m_CheckCallAlway1";
			m_CheckCallAlway1.Size = new System.Drawing.Size(100, 21);
			m_CheckCallAlway1.TabIndex = 6;
			m_CheckCallAlway1.Text = "Always";
			m_CheckCallAlway1.UseVisualStyleBackColor = true;
			m_CheckCallAlway1.Click += new System.EventHandler(ConfirmAlway1_Clicked);
			// 
			// m_TextReplace1
			// 
			m_TextReplace1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextReplace1.Location = new System.Drawing.Point(155, 60);
			m_TextReplace1.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextReplace1.Name = "m_TextReplace1";
			m_TextReplace1.Size = new System.Drawing.Size(120, 21);
			m_TextReplace1.TabIndex = 1;
			// 
			// m_RadioOutgoing1
			// 
			m_RadioOutgoing1.AutoSize = true;
			m_RadioOutgoing1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioOutgoing1.Location = new System.Drawing.Point(470, 140);
			m_RadioOutgoing1.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioOutgoing1.Name = "m_RadioOutgoing1";
			m_RadioOutgoing1.Size = new System.Drawing.Size(80, 21);
			m_RadioOutgoing1.TabIndex = 9;
			m_RadioOutgoing1.TabStop = true;
			m_RadioOutgoing1.Text = "Outgoing";
			m_RadioOutgoing1.UseVisualStyleBackColor = true;
			m_RadioOutgoing1.Click += new System.EventHandler(Outgoing1_Clicked);
			// 
			// m_TextAccess1
			// 
			m_TextAccess1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextAccess1.Location = new System.Drawing.Point(30, 60);
			m_TextAccess1.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextAccess1.Name = "m_TextAccess1";
			m_TextAccess1.Size = new System.Drawing.Size(120, 21);
			m_TextAccess1.TabIndex = 0;
			// 
			// m_RadioInternal1
			// 
			m_RadioInternal1.AutoSize = true;
			m_RadioInternal1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioInternal1.Location = new System.Drawing.Point(280, 140);
			m_RadioInternal1.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioInternal1.Name = "m_RadioInternal1";
			m_RadioInternal1.Size = new System.Drawing.Size(80, 21);
			m_RadioInternal1.TabIndex = 7;
			m_RadioInternal1.TabStop = true;
			m_RadioInternal1.Text = "Internal";
			m_RadioInternal1.UseVisualStyleBackColor = true;
			m_RadioInternal1.Click += new System.EventHandler(Internal1_Clicked);
			// 
			// m_RadioIncoming1
			// 
			m_RadioIncoming1.AutoSize = true;
			m_RadioIncoming1.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioIncoming1.Location = new System.Drawing.Point(375, 140);
			m_RadioIncoming1.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioIncoming1.Name = "m_RadioIncoming1";
			m_RadioIncoming1.Size = new System.Drawing.Size(80, 21);
			m_RadioIncoming1.TabIndex = 8;
			m_RadioIncoming1.TabStop = true;
			m_RadioIncoming1.Text = "Incoming";
			m_RadioIncoming1.UseVisualStyleBackColor = true;
			m_RadioIncoming1.Click += new System.EventHandler(Incoming1_Clicked);
			// 
			// m_TabAccess2
			// 
			m_TabAccess2.Controls.Add(m_LabelPromotion2);
			m_TabAccess2.Controls.Add(m_LabelBilling2);
			m_TabAccess2.Controls.Add(m_LabelOperator2);
			m_TabAccess2.Controls.Add(m_LabelLocation2);
			m_TabAccess2.Controls.Add(m_LabelReplace2);
			m_TabAccess2.Controls.Add(m_LabelConfirm2);
			m_TabAccess2.Controls.Add(m_LabelAccess2);
			m_TabAccess2.Controls.Add(m_LabelDelete2);
			m_TabAccess2.Controls.Add(m_TextPromotion2);
			m_TabAccess2.Controls.Add(m_CheckCutAccess2);
			m_TabAccess2.Controls.Add(m_TextOperator2);
			m_TabAccess2.Controls.Add(m_RadioTieLinal2);
			m_TabAccess2.Controls.Add(m_TextLocation2);
			m_TabAccess2.Controls.Add(m_CheckCallAlway2);
			m_TabAccess2.Controls.Add(m_TextReplace2);
			m_TabAccess2.Controls.Add(m_RadioOutgoing2);
			m_TabAccess2.Controls.Add(m_TextAccess2);
			m_TabAccess2.Controls.Add(m_RadioInternal2);
			m_TabAccess2.Controls.Add(m_RadioIncoming2);
			m_TabAccess2.Location = new System.Drawing.Point(4, 24);
			m_TabAccess2.Name = "m_TabAccess2";
			m_TabAccess2.Padding = new System.Windows.Forms.Padding(3);
			m_TabAccess2.Size = new System.Drawing.Size(687, 192);
			m_TabAccess2.TabIndex = 2;
			m_TabAccess2.Text = " Access 3 ";
			m_TabAccess2.UseVisualStyleBackColor = true;
			// 
			// m_LabelPromotion2
			// 
			m_LabelPromotion2.AutoSize = true;
			m_LabelPromotion2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelPromotion2.Location = new System.Drawing.Point(530, 30);
			m_LabelPromotion2.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelPromotion2.Name = "m_LabelPromotion2";
			m_LabelPromotion2.Size = new System.Drawing.Size(120, 20);
			m_LabelPromotion2.TabIndex = 15;
			m_LabelPromotion2.Text = "Promotion";
			m_LabelPromotion2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelBilling2
			// 
			m_LabelBilling2.AutoSize = true;
			m_LabelBilling2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelBilling2.Location = new System.Drawing.Point(280, 110);
			m_LabelBilling2.MinimumSize = new System.Drawing.Size(370, 15);
			m_LabelBilling2.Name = "m_LabelBilling2";
			m_LabelBilling2.Size = new System.Drawing.Size(370, 15);
			m_LabelBilling2.TabIndex = 18;
			m_LabelBilling2.Text = "Telephone Billing";
			m_LabelBilling2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelOperator2
			// 
			m_LabelOperator2.AutoSize = true;
			m_LabelOperator2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelOperator2.Location = new System.Drawing.Point(405, 30);
			m_LabelOperator2.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelOperator2.Name = "m_LabelOperator2";
			m_LabelOperator2.Size = new System.Drawing.Size(120, 20);
			m_LabelOperator2.TabIndex = 14;
			m_LabelOperator2.Text = "Operator";
			m_LabelOperator2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelLocation2
			// 
			m_LabelLocation2.AutoSize = true;
			m_LabelLocation2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelLocation2.Location = new System.Drawing.Point(280, 30);
			m_LabelLocation2.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelLocation2.Name = "m_LabelLocation2";
			m_LabelLocation2.Size = new System.Drawing.Size(120, 20);
			m_LabelLocation2.TabIndex = 13;
			m_LabelLocation2.Text = "Location";
			m_LabelLocation2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelReplace2
			// 
			m_LabelReplace2.AutoSize = true;
			m_LabelReplace2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelReplace2.Location = new System.Drawing.Point(155, 30);
			m_LabelReplace2.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelReplace2.Name = "m_LabelReplace2";
			m_LabelReplace2.Size = new System.Drawing.Size(120, 20);
			m_LabelReplace2.TabIndex = 12;
			m_LabelReplace2.Text = "Replaced";
			m_LabelReplace2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelConfirm2
			// 
			m_LabelConfirm2.AutoSize = true;
			m_LabelConfirm2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelConfirm2.Location = new System.Drawing.Point(155, 110);
			m_LabelConfirm2.MinimumSize = new System.Drawing.Size(100, 15);
			m_LabelConfirm2.Name = "m_LabelConfirm2";
			m_LabelConfirm2.Size = new System.Drawing.Size(100, 15);
			m_LabelConfirm2.TabIndex = 17;
			m_LabelConfirm2.Text = "Confirm";
			m_LabelConfirm2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// m_LabelAccess2
			// 
			m_LabelAccess2.AutoSize = true;
			m_LabelAccess2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelAccess2.Location = new System.Drawing.Point(30, 30);
			m_LabelAccess2.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelAccess2.Name = "m_LabelAccess2";
			m_LabelAccess2.Size = new System.Drawing.Size(120, 20);
			m_LabelAccess2.TabIndex = 11;
			m_LabelAccess2.Text = "Access Code";
			m_LabelAccess2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelDelete2
			// 
			m_LabelDelete2.AutoSize = true;
			m_LabelDelete2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelDelete2.Location = new System.Drawing.Point(30, 110);
			m_LabelDelete2.MinimumSize = new System.Drawing.Size(100, 15);
			m_LabelDelete2.Name = "m_LabelDelete2";
			m_LabelDelete2.Size = new System.Drawing.Size(100, 15);
			m_LabelDelete2.TabIndex = 16;
			m_LabelDelete2.Text = "Deleted";
			m_LabelDelete2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// m_TextPromotion2
			// 
			m_TextPromotion2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextPromotion2.Location = new System.Drawing.Point(530, 60);
			m_TextPromotion2.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextPromotion2.Name = "m_TextPromotion2";
			m_TextPromotion2.Size = new System.Drawing.Size(120, 21);
			m_TextPromotion2.TabIndex = 4;
			// 
			// m_CheckCutAccess2
			// 
			m_CheckCutAccess2.AutoSize = true;
			m_CheckCutAccess2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_CheckCutAccess2.Location = new System.Drawing.Point(30, 140);
			m_CheckCutAccess2.MinimumSize = new System.Drawing.Size(120, 21);
			m_CheckCutAccess2.Name = "m_CheckCutAccess2";
			m_CheckCutAccess2.Size = new System.Drawing.Size(120, 21);
			m_CheckCutAccess2.TabIndex = 5;
			m_CheckCutAccess2.Text = "Access Code";
			m_CheckCutAccess2.UseVisualStyleBackColor = true;
			m_CheckCutAccess2.Click += new System.EventHandler(DeleteAccess2_Clicked);
			// 
			// m_TextOperator2
			// 
			m_TextOperator2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextOperator2.Location = new System.Drawing.Point(405, 60);
			m_TextOperator2.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextOperator2.Name = "m_TextOperator2";
			m_TextOperator2.Size = new System.Drawing.Size(120, 21);
			m_TextOperator2.TabIndex = 3;
			// 
			// m_RadioTieLinal2
			// 
			m_RadioTieLinal2.AutoSize = true;
			m_RadioTieLinal2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioTieLinal2.Location = new System.Drawing.Point(565, 140);
			m_RadioTieLinal2.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioTieLinal2.Name = "m_RadioTieLinal2";
			m_RadioTieLinal2.Size = new System.Drawing.Size(80, 21);
			m_RadioTieLinal2.TabIndex = 10;
			m_RadioTieLinal2.TabStop = true;
			m_RadioTieLinal2.Text = "Tie Line";
			m_RadioTieLinal2.UseVisualStyleBackColor = true;
			m_RadioTieLinal2.Click += new System.EventHandler(TieLinal2_Clicked);
			// 
			// m_TextLocation2
			// 
			m_TextLocation2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextLocation2.Location = new System.Drawing.Point(280, 60);
			m_TextLocation2.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextLocation2.Name = "m_TextLocation2";
			m_TextLocation2.Size = new System.Drawing.Size(120, 21);
			m_TextLocation2.TabIndex = 2;
			// 
			// m_CheckCallAlway2
			// 
			m_CheckCallAlway2.AutoSize = true;
			m_CheckCallAlway2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_CheckCallAlway2.Location = new System.Drawing.Point(155, 140);
			m_CheckCallAlway2.MinimumSize = new System.Drawing.Size(100, 21);
			m_CheckCallAlway2.Name = "m_CheckCallAlway2";
			m_CheckCallAlway2.Size = new System.Drawing.Size(100, 21);
			m_CheckCallAlway2.TabIndex = 6;
			m_CheckCallAlway2.Text = "Always";
			m_CheckCallAlway2.UseVisualStyleBackColor = true;
			m_CheckCallAlway2.Click += new System.EventHandler(ConfirmAlway2_Clicked);
			// 
			// m_TextReplace2
			// 
			m_TextReplace2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextReplace2.Location = new System.Drawing.Point(155, 60);
			m_TextReplace2.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextReplace2.Name = "m_TextReplace2";
			m_TextReplace2.Size = new System.Drawing.Size(120, 21);
			m_TextReplace2.TabIndex = 1;
			// 
			// m_RadioOutgoing2
			// 
			m_RadioOutgoing2.AutoSize = true;
			m_RadioOutgoing2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioOutgoing2.Location = new System.Drawing.Point(470, 140);
			m_RadioOutgoing2.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioOutgoing2.Name = "m_RadioOutgoing2";
			m_RadioOutgoing2.Size = new System.Drawing.Size(80, 21);
			m_RadioOutgoing2.TabIndex = 9;
			m_RadioOutgoing2.TabStop = true;
			m_RadioOutgoing2.Text = "Outgoing";
			m_RadioOutgoing2.UseVisualStyleBackColor = true;
			m_RadioOutgoing2.Click += new System.EventHandler(Outgoing2_Clicked);
			// 
			// m_TextAccess2
			// 
			m_TextAccess2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextAccess2.Location = new System.Drawing.Point(30, 60);
			m_TextAccess2.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextAccess2.Name = "m_TextAccess2";
			m_TextAccess2.Size = new System.Drawing.Size(120, 21);
			m_TextAccess2.TabIndex = 0;
			// 
			// m_RadioInternal2
			// 
			m_RadioInternal2.AutoSize = true;
			m_RadioInternal2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioInternal2.Location = new System.Drawing.Point(280, 140);
			m_RadioInternal2.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioInternal2.Name = "m_RadioInternal2";
			m_RadioInternal2.Size = new System.Drawing.Size(80, 21);
			m_RadioInternal2.TabIndex = 7;
			m_RadioInternal2.TabStop = true;
			m_RadioInternal2.Text = "Internal";
			m_RadioInternal2.UseVisualStyleBackColor = true;
			m_RadioInternal2.Click += new System.EventHandler(Internal2_Clicked);
			// 
			// m_RadioIncoming2
			// 
			m_RadioIncoming2.AutoSize = true;
			m_RadioIncoming2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioIncoming2.Location = new System.Drawing.Point(375, 140);
			m_RadioIncoming2.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioIncoming2.Name = "m_RadioIncoming2";
			m_RadioIncoming2.Size = new System.Drawing.Size(80, 21);
			m_RadioIncoming2.TabIndex = 8;
			m_RadioIncoming2.TabStop = true;
			m_RadioIncoming2.Text = "Incoming";
			m_RadioIncoming2.UseVisualStyleBackColor = true;
			m_RadioIncoming2.Click += new System.EventHandler(Incoming2_Clicked);
			// 
			// m_TabAccess3
			// 
			m_TabAccess3.Controls.Add(m_LabelPromotion3);
			m_TabAccess3.Controls.Add(m_LabelBilling3);
			m_TabAccess3.Controls.Add(m_LabelOperator3);
			m_TabAccess3.Controls.Add(m_LabelLocation3);
			m_TabAccess3.Controls.Add(m_LabelReplace3);
			m_TabAccess3.Controls.Add(m_LabelConfirm3);
			m_TabAccess3.Controls.Add(m_LabelAccess3);
			m_TabAccess3.Controls.Add(m_LabelDelete3);
			m_TabAccess3.Controls.Add(m_TextPromotion3);
			m_TabAccess3.Controls.Add(m_CheckCutAccess3);
			m_TabAccess3.Controls.Add(m_TextOperator3);
			m_TabAccess3.Controls.Add(m_RadioTieLinal3);
			m_TabAccess3.Controls.Add(m_TextLocation3);
			m_TabAccess3.Controls.Add(m_CheckCallAlway3);
			m_TabAccess3.Controls.Add(m_TextReplace3);
			m_TabAccess3.Controls.Add(m_RadioOutgoing3);
			m_TabAccess3.Controls.Add(m_TextAccess3);
			m_TabAccess3.Controls.Add(m_RadioInternal3);
			m_TabAccess3.Controls.Add(m_RadioIncoming3);
			m_TabAccess3.Location = new System.Drawing.Point(4, 24);
			m_TabAccess3.Name = "m_TabAccess3";
			m_TabAccess3.Padding = new System.Windows.Forms.Padding(3);
			m_TabAccess3.Size = new System.Drawing.Size(687, 192);
			m_TabAccess3.TabIndex = 3;
			m_TabAccess3.Text = " Access 4 ";
			m_TabAccess3.UseVisualStyleBackColor = true;
			// 
			// m_LabelPromotion3
			// 
			m_LabelPromotion3.AutoSize = true;
			m_LabelPromotion3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelPromotion3.Location = new System.Drawing.Point(530, 30);
			m_LabelPromotion3.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelPromotion3.Name = "m_LabelPromotion3";
			m_LabelPromotion3.Size = new System.Drawing.Size(120, 20);
			m_LabelPromotion3.TabIndex = 15;
			m_LabelPromotion3.Text = "Promotion";
			m_LabelPromotion3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelBilling3
			// 
			m_LabelBilling3.AutoSize = true;
			m_LabelBilling3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelBilling3.Location = new System.Drawing.Point(280, 110);
			m_LabelBilling3.MinimumSize = new System.Drawing.Size(370, 15);
			m_LabelBilling3.Name = "m_LabelBilling3";
			m_LabelBilling3.Size = new System.Drawing.Size(370, 15);
			m_LabelBilling3.TabIndex = 18;
			m_LabelBilling3.Text = "Telephone Billing";
			m_LabelBilling3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelOperator3
			// 
			m_LabelOperator3.AutoSize = true;
			m_LabelOperator3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelOperator3.Location = new System.Drawing.Point(405, 30);
			m_LabelOperator3.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelOperator3.Name = "m_LabelOperator3";
			m_LabelOperator3.Size = new System.Drawing.Size(120, 20);
			m_LabelOperator3.TabIndex = 14;
			m_LabelOperator3.Text = "Operator";
			m_LabelOperator3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelLocation3
			// 
			m_LabelLocation3.AutoSize = true;
			m_LabelLocation3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelLocation3.Location = new System.Drawing.Point(280, 30);
			m_LabelLocation3.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelLocation3.Name = "m_LabelLocation3";
			m_LabelLocation3.Size = new System.Drawing.Size(120, 20);
			m_LabelLocation3.TabIndex = 13;
			m_LabelLocation3.Text = "Location";
			m_LabelLocation3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelReplace3
			// 
			m_LabelReplace3.AutoSize = true;
			m_LabelReplace3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelReplace3.Location = new System.Drawing.Point(155, 30);
			m_LabelReplace3.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelReplace3.Name = "m_LabelReplace3";
			m_LabelReplace3.Size = new System.Drawing.Size(120, 20);
			m_LabelReplace3.TabIndex = 12;
			m_LabelReplace3.Text = "Replaced";
			m_LabelReplace3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelConfirm3
			// 
			m_LabelConfirm3.AutoSize = true;
			m_LabelConfirm3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelConfirm3.Location = new System.Drawing.Point(155, 110);
			m_LabelConfirm3.MinimumSize = new System.Drawing.Size(100, 15);
			m_LabelConfirm3.Name = "m_LabelConfirm3";
			m_LabelConfirm3.Size = new System.Drawing.Size(100, 15);
			m_LabelConfirm3.TabIndex = 17;
			m_LabelConfirm3.Text = "Confirm";
			m_LabelConfirm3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// m_LabelAccess3
			// 
			m_LabelAccess3.AutoSize = true;
			m_LabelAccess3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelAccess3.Location = new System.Drawing.Point(30, 30);
			m_LabelAccess3.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelAccess3.Name = "m_LabelAccess3";
			m_LabelAccess3.Size = new System.Drawing.Size(120, 20);
			m_LabelAccess3.TabIndex = 11;
			m_LabelAccess3.Text = "Access Code";
			m_LabelAccess3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelDelete3
			// 
			m_LabelDelete3.AutoSize = true;
			m_LabelDelete3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelDelete3.Location = new System.Drawing.Point(30, 110);
			m_LabelDelete3.MinimumSize = new System.Drawing.Size(100, 15);
			m_LabelDelete3.Name = "m_LabelDelete3";
			m_LabelDelete3.Size = new System.Drawing.Size(100, 15);
			m_LabelDelete3.TabIndex = 16;
			m_LabelDelete3.Text = "Deleted";
			m_LabelDelete3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// m_TextPromotion3
			// 
			m_TextPromotion3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextPromotion3.Location = new System.Drawing.Point(530, 60);
			m_TextPromotion3.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextPromotion3.Name = "m_TextPromotion3";
			m_TextPromotion3.Size = new System.Drawing.Size(120, 21);
			m_TextPromotion3.TabIndex = 4;
			// 
			// m_CheckCutAccess3
			// 
			m_CheckCutAccess3.AutoSize = true;
			m_CheckCutAccess3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_CheckCutAccess3.Location = new System.Drawing.Point(30, 140);
			m_CheckCutAccess3.MinimumSize = new System.Drawing.Size(120, 21);
			m_CheckCutAccess3.Name = "m_CheckCutAccess3";
			m_CheckCutAccess3.Size = new System.Drawing.Size(120, 21);
			m_CheckCutAccess3.TabIndex = 5;
			m_CheckCutAccess3.Text = "Access Code";
			m_CheckCutAccess3.UseVisualStyleBackColor = true;
			m_CheckCutAccess3.Click += new System.EventHandler(DeleteAccess3_Clicked);
			// 
			// m_TextOperator3
			// 
			m_TextOperator3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextOperator3.Location = new System.Drawing.Point(405, 60);
			m_TextOperator3.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextOperator3.Name = "m_TextOperator3";
			m_TextOperator3.Size = new System.Drawing.Size(120, 21);
			m_TextOperator3.TabIndex = 3;
			// 
			// m_RadioTieLinal3
			// 
			m_RadioTieLinal3.AutoSize = true;
			m_RadioTieLinal3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioTieLinal3.Location = new System.Drawing.Point(565, 140);
			m_RadioTieLinal3.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioTieLinal3.Name = "m_RadioTieLinal3";
			m_RadioTieLinal3.Size = new System.Drawing.Size(80, 21);
			m_RadioTieLinal3.TabIndex = 10;
			m_RadioTieLinal3.TabStop = true;
			m_RadioTieLinal3.Text = "Tie Line";
			m_RadioTieLinal3.UseVisualStyleBackColor = true;
			m_RadioTieLinal3.Click += new System.EventHandler(TieLinal3_Clicked);
			// 
			// m_TextLocation3
			// 
			m_TextLocation3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextLocation3.Location = new System.Drawing.Point(280, 60);
			m_TextLocation3.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextLocation3.Name = "m_TextLocation3";
			m_TextLocation3.Size = new System.Drawing.Size(120, 21);
			m_TextLocation3.TabIndex = 2;
			// 
			// m_CheckCallAlway3
			// 
			m_CheckCallAlway3.AutoSize = true;
			m_CheckCallAlway3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_CheckCallAlway3.Location = new System.Drawing.Point(155, 140);
			m_CheckCallAlway3.MinimumSize = new System.Drawing.Size(100, 21);
			m_CheckCallAlway3.Name = "m_CheckCallAlway3";
			m_CheckCallAlway3.Size = new System.Drawing.Size(100, 21);
			m_CheckCallAlway3.TabIndex = 6;
			m_CheckCallAlway3.Text = "Always";
			m_CheckCallAlway3.UseVisualStyleBackColor = true;
			m_CheckCallAlway3.Click += new System.EventHandler(ConfirmAlway3_Clicked);
			// 
			// m_TextReplace3
			// 
			m_TextReplace3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextReplace3.Location = new System.Drawing.Point(155, 60);
			m_TextReplace3.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextReplace3.Name = "m_TextReplace3";
			m_TextReplace3.Size = new System.Drawing.Size(120, 21);
			m_TextReplace3.TabIndex = 1;
			// 
			// m_RadioOutgoing3
			// 
			m_RadioOutgoing3.AutoSize = true;
			m_RadioOutgoing3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioOutgoing3.Location = new System.Drawing.Point(470, 140);
			m_RadioOutgoing3.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioOutgoing3.Name = "m_RadioOutgoing3";
			m_RadioOutgoing3.Size = new System.Drawing.Size(80, 21);
			m_RadioOutgoing3.TabIndex = 9;
			m_RadioOutgoing3.TabStop = true;
			m_RadioOutgoing3.Text = "Outgoing";
			m_RadioOutgoing3.UseVisualStyleBackColor = true;
			m_RadioOutgoing3.Click += new System.EventHandler(Outgoing3_Clicked);
			// 
			// m_TextAccess3
			// 
			m_TextAccess3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextAccess3.Location = new System.Drawing.Point(30, 60);
			m_TextAccess3.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextAccess3.Name = "m_TextAccess3";
			m_TextAccess3.Size = new System.Drawing.Size(120, 21);
			m_TextAccess3.TabIndex = 0;
			// 
			// m_RadioInternal3
			// 
			m_RadioInternal3.AutoSize = true;
			m_RadioInternal3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioInternal3.Location = new System.Drawing.Point(280, 140);
			m_RadioInternal3.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioInternal3.Name = "m_RadioInternal3";
			m_RadioInternal3.Size = new System.Drawing.Size(80, 21);
			m_RadioInternal3.TabIndex = 7;
			m_RadioInternal3.TabStop = true;
			m_RadioInternal3.Text = "Internal";
			m_RadioInternal3.UseVisualStyleBackColor = true;
			m_RadioInternal3.Click += new System.EventHandler(Internal3_Clicked);
			// 
			// m_RadioIncoming3
			// 
			m_RadioIncoming3.AutoSize = true;
			m_RadioIncoming3.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioIncoming3.Location = new System.Drawing.Point(375, 140);
			m_RadioIncoming3.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioIncoming3.Name = "m_RadioIncoming3";
			m_RadioIncoming3.Size = new System.Drawing.Size(80, 21);
			m_RadioIncoming3.TabIndex = 8;
			m_RadioIncoming3.TabStop = true;
			m_RadioIncoming3.Text = "Incoming";
			m_RadioIncoming3.UseVisualStyleBackColor = true;
			m_RadioIncoming3.Click += new System.EventHandler(Incoming3_Clicked);
			// 
			// m_TabAccess4
			// 
			m_TabAccess4.Controls.Add(m_LabelPromotion4);
			m_TabAccess4.Controls.Add(m_LabelBilling4);
			m_TabAccess4.Controls.Add(m_LabelOperator4);
			m_TabAccess4.Controls.Add(m_LabelLocation4);
			m_TabAccess4.Controls.Add(m_LabelReplace4);
			m_TabAccess4.Controls.Add(m_LabelConfirm4);
			m_TabAccess4.Controls.Add(m_LabelAccess4);
			m_TabAccess4.Controls.Add(m_LabelDelete4);
			m_TabAccess4.Controls.Add(m_TextPromotion4);
			m_TabAccess4.Controls.Add(m_CheckCutAccess4);
			m_TabAccess4.Controls.Add(m_TextOperator4);
			m_TabAccess4.Controls.Add(m_RadioTieLinal4);
			m_TabAccess4.Controls.Add(m_TextLocation4);
			m_TabAccess4.Controls.Add(m_CheckCallAlway4);
			m_TabAccess4.Controls.Add(m_TextReplace4);
			m_TabAccess4.Controls.Add(m_RadioOutgoing4);
			m_TabAccess4.Controls.Add(m_TextAccess4);
			m_TabAccess4.Controls.Add(m_RadioInternal4);
			m_TabAccess4.Controls.Add(m_RadioIncoming4);
			m_TabAccess4.Location = new System.Drawing.Point(4, 24);
			m_TabAccess4.Name = "m_TabAccess4";
			m_TabAccess4.Padding = new System.Windows.Forms.Padding(3);
			m_TabAccess4.Size = new System.Drawing.Size(687, 192);
			m_TabAccess4.TabIndex = 4;
			m_TabAccess4.Text = " Access 5 ";
			m_TabAccess4.UseVisualStyleBackColor = true;
			// 
			// m_LabelPromotion4
			// 
			m_LabelPromotion4.AutoSize = true;
			m_LabelPromotion4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelPromotion4.Location = new System.Drawing.Point(530, 30);
			m_LabelPromotion4.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelPromotion4.Name = "m_LabelPromotion4";
			m_LabelPromotion4.Size = new System.Drawing.Size(120, 20);
			m_LabelPromotion4.TabIndex = 15;
			m_LabelPromotion4.Text = "Promotion";
			m_LabelPromotion4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelBilling4
			// 
			m_LabelBilling4.AutoSize = true;
			m_LabelBilling4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelBilling4.Location = new System.Drawing.Point(280, 110);
			m_LabelBilling4.MinimumSize = new System.Drawing.Size(370, 15);
			m_LabelBilling4.Name = "m_LabelBilling4";
			m_LabelBilling4.Size = new System.Drawing.Size(370, 15);
			m_LabelBilling4.TabIndex = 18;
			m_LabelBilling4.Text = "Telephone Billing";
			m_LabelBilling4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelOperator4
			// 
			m_LabelOperator4.AutoSize = true;
			m_LabelOperator4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelOperator4.Location = new System.Drawing.Point(405, 30);
			m_LabelOperator4.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelOperator4.Name = "m_LabelOperator4";
			m_LabelOperator4.Size = new System.Drawing.Size(120, 20);
			m_LabelOperator4.TabIndex = 14;
			m_LabelOperator4.Text = "Operator";
			m_LabelOperator4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelLocation4
			// 
			m_LabelLocation4.AutoSize = true;
			m_LabelLocation4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelLocation4.Location = new System.Drawing.Point(280, 30);
			m_LabelLocation4.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelLocation4.Name = "m_LabelLocation4";
			m_LabelLocation4.Size = new System.Drawing.Size(120, 20);
			m_LabelLocation4.TabIndex = 13;
			m_LabelLocation4.Text = "Location";
			m_LabelLocation4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelReplace4
			// 
			m_LabelReplace4.AutoSize = true;
			m_LabelReplace4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelReplace4.Location = new System.Drawing.Point(155, 30);
			m_LabelReplace4.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelReplace4.Name = "m_LabelReplace4";
			m_LabelReplace4.Size = new System.Drawing.Size(120, 20);
			m_LabelReplace4.TabIndex = 12;
			m_LabelReplace4.Text = "Replaced";
			m_LabelReplace4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelConfirm4
			// 
			m_LabelConfirm4.AutoSize = true;
			m_LabelConfirm4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelConfirm4.Location = new System.Drawing.Point(155, 110);
			m_LabelConfirm4.MinimumSize = new System.Drawing.Size(100, 15);
			m_LabelConfirm4.Name = "m_LabelConfirm4";
			m_LabelConfirm4.Size = new System.Drawing.Size(100, 15);
			m_LabelConfirm4.TabIndex = 17;
			m_LabelConfirm4.Text = "Confirm";
			m_LabelConfirm4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// m_LabelAccess4
			// 
			m_LabelAccess4.AutoSize = true;
			m_LabelAccess4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelAccess4.Location = new System.Drawing.Point(30, 30);
			m_LabelAccess4.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelAccess4.Name = "m_LabelAccess4";
			m_LabelAccess4.Size = new System.Drawing.Size(120, 20);
			m_LabelAccess4.TabIndex = 11;
			m_LabelAccess4.Text = "Access Code";
			m_LabelAccess4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelDelete4
			// 
			m_LabelDelete4.AutoSize = true;
			m_LabelDelete4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelDelete4.Location = new System.Drawing.Point(30, 110);
			m_LabelDelete4.MinimumSize = new System.Drawing.Size(100, 15);
			m_LabelDelete4.Name = "m_LabelDelete4";
			m_LabelDelete4.Size = new System.Drawing.Size(100, 15);
			m_LabelDelete4.TabIndex = 16;
			m_LabelDelete4.Text = "Deleted";
			m_LabelDelete4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// m_TextPromotion4
			// 
			m_TextPromotion4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextPromotion4.Location = new System.Drawing.Point(530, 60);
			m_TextPromotion4.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextPromotion4.Name = "m_TextPromotion4";
			m_TextPromotion4.Size = new System.Drawing.Size(120, 21);
			m_TextPromotion4.TabIndex = 4;
			// 
			// m_CheckCutAccess4
			// 
			m_CheckCutAccess4.AutoSize = true;
			m_CheckCutAccess4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_CheckCutAccess4.Location = new System.Drawing.Point(30, 140);
			m_CheckCutAccess4.MinimumSize = new System.Drawing.Size(120, 21);
			m_CheckCutAccess4.Name = "m_CheckCutAccess4";
			m_CheckCutAccess4.Size = new System.Drawing.Size(120, 21);
			m_CheckCutAccess4.TabIndex = 5;
			m_CheckCutAccess4.Text = "Access Code";
			m_CheckCutAccess4.UseVisualStyleBackColor = true;
			m_CheckCutAccess4.Click += new System.EventHandler(DeleteAccess4_Clicked);
			// 
			// m_TextOperator4
			// 
			m_TextOperator4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextOperator4.Location = new System.Drawing.Point(405, 60);
			m_TextOperator4.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextOperator4.Name = "m_TextOperator4";
			m_TextOperator4.Size = new System.Drawing.Size(120, 21);
			m_TextOperator4.TabIndex = 3;
			// 
			// m_RadioTieLinal4
			// 
			m_RadioTieLinal4.AutoSize = true;
			m_RadioTieLinal4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioTieLinal4.Location = new System.Drawing.Point(565, 140);
			m_RadioTieLinal4.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioTieLinal4.Name = "m_RadioTieLinal4";
			m_RadioTieLinal4.Size = new System.Drawing.Size(80, 21);
			m_RadioTieLinal4.TabIndex = 10;
			m_RadioTieLinal4.TabStop = true;
			m_RadioTieLinal4.Text = "Tie Line";
			m_RadioTieLinal4.UseVisualStyleBackColor = true;
			m_RadioTieLinal4.Click += new System.EventHandler(TieLinal4_Clicked);
			// 
			// m_TextLocation4
			// 
			m_TextLocation4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextLocation4.Location = new System.Drawing.Point(280, 60);
			m_TextLocation4.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextLocation4.Name = "m_TextLocation4";
			m_TextLocation4.Size = new System.Drawing.Size(120, 21);
			m_TextLocation4.TabIndex = 2;
			// 
			// m_CheckCallAlway4
			// 
			m_CheckCallAlway4.AutoSize = true;
			m_CheckCallAlway4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_CheckCallAlway4.Location = new System.Drawing.Point(155, 140);
			m_CheckCallAlway4.MinimumSize = new System.Drawing.Size(100, 21);
			m_CheckCallAlway4.Name = "m_CheckCallAlway4";
			m_CheckCallAlway4.Size = new System.Drawing.Size(100, 21);
			m_CheckCallAlway4.TabIndex = 6;
			m_CheckCallAlway4.Text = "Always";
			m_CheckCallAlway4.UseVisualStyleBackColor = true;
			m_CheckCallAlway4.Click += new System.EventHandler(ConfirmAlway4_Clicked);
			// 
			// m_TextReplace4
			// 
			m_TextReplace4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextReplace4.Location = new System.Drawing.Point(155, 60);
			m_TextReplace4.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextReplace4.Name = "m_TextReplace4";
			m_TextReplace4.Size = new System.Drawing.Size(120, 21);
			m_TextReplace4.TabIndex = 1;
			// 
			// m_RadioOutgoing4
			// 
			m_RadioOutgoing4.AutoSize = true;
			m_RadioOutgoing4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioOutgoing4.Location = new System.Drawing.Point(470, 140);
			m_RadioOutgoing4.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioOutgoing4.Name = "m_RadioOutgoing4";
			m_RadioOutgoing4.Size = new System.Drawing.Size(80, 21);
			m_RadioOutgoing4.TabIndex = 9;
			m_RadioOutgoing4.TabStop = true;
			m_RadioOutgoing4.Text = "Outgoing";
			m_RadioOutgoing4.UseVisualStyleBackColor = true;
			m_RadioOutgoing4.Click += new System.EventHandler(Outgoing4_Clicked);
			// 
			// m_TextAccess4
			// 
			m_TextAccess4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextAccess4.Location = new System.Drawing.Point(30, 60);
			m_TextAccess4.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextAccess4.Name = "m_TextAccess4";
			m_TextAccess4.Size = new System.Drawing.Size(120, 21);
			m_TextAccess4.TabIndex = 0;
			// 
			// m_RadioInternal4
			// 
			m_RadioInternal4.AutoSize = true;
			m_RadioInternal4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioInternal4.Location = new System.Drawing.Point(280, 140);
			m_RadioInternal4.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioInternal4.Name = "m_RadioInternal4";
			m_RadioInternal4.Size = new System.Drawing.Size(80, 21);
			m_RadioInternal4.TabIndex = 7;
			m_RadioInternal4.TabStop = true;
			m_RadioInternal4.Text = "Internal";
			m_RadioInternal4.UseVisualStyleBackColor = true;
			m_RadioInternal4.Click += new System.EventHandler(Internal4_Clicked);
			// 
			// m_RadioIncoming4
			// 
			m_RadioIncoming4.AutoSize = true;
			m_RadioIncoming4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioIncoming4.Location = new System.Drawing.Point(375, 140);
			m_RadioIncoming4.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioIncoming4.Name = "m_RadioIncoming4";
			m_RadioIncoming4.Size = new System.Drawing.Size(80, 21);
			m_RadioIncoming4.TabIndex = 8;
			m_RadioIncoming4.TabStop = true;
			m_RadioIncoming4.Text = "Incoming";
			m_RadioIncoming4.UseVisualStyleBackColor = true;
			m_RadioIncoming4.Click += new System.EventHandler(Incoming4_Clicked);
			// 
			// m_TabAccess5
			// 
			m_TabAccess5.Controls.Add(m_LabelPromotion5);
			m_TabAccess5.Controls.Add(m_LabelBilling5);
			m_TabAccess5.Controls.Add(m_LabelOperator5);
			m_TabAccess5.Controls.Add(m_LabelLocation5);
			m_TabAccess5.Controls.Add(m_LabelReplace5);
			m_TabAccess5.Controls.Add(m_LabelConfirm5);
			m_TabAccess5.Controls.Add(m_LabelAccess5);
			m_TabAccess5.Controls.Add(m_LabelDelete5);
			m_TabAccess5.Controls.Add(m_TextPromotion5);
			m_TabAccess5.Controls.Add(m_CheckCutAccess5);
			m_TabAccess5.Controls.Add(m_TextOperator5);
			m_TabAccess5.Controls.Add(m_RadioTieLinal5);
			m_TabAccess5.Controls.Add(m_TextLocation5);
			m_TabAccess5.Controls.Add(m_CheckCallAlway5);
			m_TabAccess5.Controls.Add(m_TextReplace5);
			m_TabAccess5.Controls.Add(m_RadioOutgoing5);
			m_TabAccess5.Controls.Add(m_TextAccess5);
			m_TabAccess5.Controls.Add(m_RadioInternal5);
			m_TabAccess5.Controls.Add(m_RadioIncoming5);
			m_TabAccess5.Location = new System.Drawing.Point(4, 24);
			m_TabAccess5.Name = "m_TabAccess5";
			m_TabAccess5.Padding = new System.Windows.Forms.Padding(3);
			m_TabAccess5.Size = new System.Drawing.Size(687, 192);
			m_TabAccess5.TabIndex = 5;
			m_TabAccess5.Text = " Access 6 ";
			m_TabAccess5.UseVisualStyleBackColor = true;
			// 
			// m_LabelPromotion5
			// 
			m_LabelPromotion5.AutoSize = true;
			m_LabelPromotion5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelPromotion5.Location = new System.Drawing.Point(530, 30);
			m_LabelPromotion5.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelPromotion5.Name = "m_LabelPromotion5";
			m_LabelPromotion5.Size = new System.Drawing.Size(120, 20);
			m_LabelPromotion5.TabIndex = 15;
			m_LabelPromotion5.Text = "Promotion";
			m_LabelPromotion5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelBilling5
			// 
			m_LabelBilling5.AutoSize = true;
			m_LabelBilling5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelBilling5.Location = new System.Drawing.Point(280, 110);
			m_LabelBilling5.MinimumSize = new System.Drawing.Size(370, 15);
			m_LabelBilling5.Name = "m_LabelBilling5";
			m_LabelBilling5.Size = new System.Drawing.Size(370, 15);
			m_LabelBilling5.TabIndex = 18;
			m_LabelBilling5.Text = "Telephone Billing";
			m_LabelBilling5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelOperator5
			// 
			m_LabelOperator5.AutoSize = true;
			m_LabelOperator5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelOperator5.Location = new System.Drawing.Point(405, 30);
			m_LabelOperator5.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelOperator5.Name = "m_LabelOperator5";
			m_LabelOperator5.Size = new System.Drawing.Size(120, 20);
			m_LabelOperator5.TabIndex = 14;
			m_LabelOperator5.Text = "Operator";
			m_LabelOperator5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelLocation5
			// 
			m_LabelLocation5.AutoSize = true;
			m_LabelLocation5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelLocation5.Location = new System.Drawing.Point(280, 30);
			m_LabelLocation5.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelLocation5.Name = "m_LabelLocation5";
			m_LabelLocation5.Size = new System.Drawing.Size(120, 20);
			m_LabelLocation5.TabIndex = 13;
			m_LabelLocation5.Text = "Location";
			m_LabelLocation5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelReplace5
			// 
			m_LabelReplace5.AutoSize = true;
			m_LabelReplace5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelReplace5.Location = new System.Drawing.Point(155, 30);
			m_LabelReplace5.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelReplace5.Name = "m_LabelReplace5";
			m_LabelReplace5.Size = new System.Drawing.Size(120, 20);
			m_LabelReplace5.TabIndex = 12;
			m_LabelReplace5.Text = "Replaced";
			m_LabelReplace5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelConfirm5
			// 
			m_LabelConfirm5.AutoSize = true;
			m_LabelConfirm5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelConfirm5.Location = new System.Drawing.Point(155, 110);
			m_LabelConfirm5.MinimumSize = new System.Drawing.Size(100, 15);
			m_LabelConfirm5.Name = "m_LabelConfirm5";
			m_LabelConfirm5.Size = new System.Drawing.Size(100, 15);
			m_LabelConfirm5.TabIndex = 17;
			m_LabelConfirm5.Text = "Confirm";
			m_LabelConfirm5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// m_LabelAccess5
			// 
			m_LabelAccess5.AutoSize = true;
			m_LabelAccess5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelAccess5.Location = new System.Drawing.Point(30, 30);
			m_LabelAccess5.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelAccess5.Name = "m_LabelAccess5";
			m_LabelAccess5.Size = new System.Drawing.Size(120, 20);
			m_LabelAccess5.TabIndex = 11;
			m_LabelAccess5.Text = "Access Code";
			m_LabelAccess5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelDelete5
			// 
			m_LabelDelete5.AutoSize = true;
			m_LabelDelete5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelDelete5.Location = new System.Drawing.Point(30, 110);
			m_LabelDelete5.MinimumSize = new System.Drawing.Size(100, 15);
			m_LabelDelete5.Name = "m_LabelDelete5";
			m_LabelDelete5.Size = new System.Drawing.Size(100, 15);
			m_LabelDelete5.TabIndex = 16;
			m_LabelDelete5.Text = "Deleted";
			m_LabelDelete5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// m_TextPromotion5
			// 
			m_TextPromotion5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextPromotion5.Location = new System.Drawing.Point(530, 60);
			m_TextPromotion5.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextPromotion5.Name = "m_TextPromotion5";
			m_TextPromotion5.Size = new System.Drawing.Size(120, 21);
			m_TextPromotion5.TabIndex = 4;
			// 
			// m_CheckCutAccess5
			// 
			m_CheckCutAccess5.AutoSize = true;
			m_CheckCutAccess5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_CheckCutAccess5.Location = new System.Drawing.Point(30, 140);
			m_CheckCutAccess5.MinimumSize = new System.Drawing.Size(120, 21);
			m_CheckCutAccess5.Name = "m_CheckCutAccess5";
			m_CheckCutAccess5.Size = new System.Drawing.Size(120, 21);
			m_CheckCutAccess5.TabIndex = 5;
			m_CheckCutAccess5.Text = "Access Code";
			m_CheckCutAccess5.UseVisualStyleBackColor = true;
			m_CheckCutAccess5.Click += new System.EventHandler(DeleteAccess5_Clicked);
			// 
			// m_TextOperator5
			// 
			m_TextOperator5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextOperator5.Location = new System.Drawing.Point(405, 60);
			m_TextOperator5.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextOperator5.Name = "m_TextOperator5";
			m_TextOperator5.Size = new System.Drawing.Size(120, 21);
			m_TextOperator5.TabIndex = 3;
			// 
			// m_RadioTieLinal5
			// 
			m_RadioTieLinal5.AutoSize = true;
			m_RadioTieLinal5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioTieLinal5.Location = new System.Drawing.Point(565, 140);
			m_RadioTieLinal5.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioTieLinal5.Name = "m_RadioTieLinal5";
			m_RadioTieLinal5.Size = new System.Drawing.Size(80, 21);
			m_RadioTieLinal5.TabIndex = 10;
			m_RadioTieLinal5.TabStop = true;
			m_RadioTieLinal5.Text = "Tie Line";
			m_RadioTieLinal5.UseVisualStyleBackColor = true;
			m_RadioTieLinal5.Click += new System.EventHandler(TieLinal5_Clicked);
			// 
			// m_TextLocation5
			// 
			m_TextLocation5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextLocation5.Location = new System.Drawing.Point(280, 60);
			m_TextLocation5.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextLocation5.Name = "m_TextLocation5";
			m_TextLocation5.Size = new System.Drawing.Size(120, 21);
			m_TextLocation5.TabIndex = 2;
			// 
			// m_CheckCallAlway5
			// 
			m_CheckCallAlway5.AutoSize = true;
			m_CheckCallAlway5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_CheckCallAlway5.Location = new System.Drawing.Point(155, 140);
			m_CheckCallAlway5.MinimumSize = new System.Drawing.Size(100, 21);
			m_CheckCallAlway5.Name = "m_CheckCallAlway5";
			m_CheckCallAlway5.Size = new System.Drawing.Size(100, 21);
			m_CheckCallAlway5.TabIndex = 6;
			m_CheckCallAlway5.Text = "Always";
			m_CheckCallAlway5.UseVisualStyleBackColor = true;
			m_CheckCallAlway5.Click += new System.EventHandler(ConfirmAlway5_Clicked);
			// 
			// m_TextReplace5
			// 
			m_TextReplace5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextReplace5.Location = new System.Drawing.Point(155, 60);
			m_TextReplace5.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextReplace5.Name = "m_TextReplace5";
			m_TextReplace5.Size = new System.Drawing.Size(120, 21);
			m_TextReplace5.TabIndex = 1;
			// 
			// m_RadioOutgoing5
			// 
			m_RadioOutgoing5.AutoSize = true;
			m_RadioOutgoing5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioOutgoing5.Location = new System.Drawing.Point(470, 140);
			m_RadioOutgoing5.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioOutgoing5.Name = "m_RadioOutgoing5";
			m_RadioOutgoing5.Size = new System.Drawing.Size(80, 21);
			m_RadioOutgoing5.TabIndex = 9;
			m_RadioOutgoing5.TabStop = true;
			m_RadioOutgoing5.Text = "Outgoing";
			m_RadioOutgoing5.UseVisualStyleBackColor = true;
			m_RadioOutgoing5.Click += new System.EventHandler(Outgoing5_Clicked);
			// 
			// m_TextAccess5
			// 
			m_TextAccess5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextAccess5.Location = new System.Drawing.Point(30, 60);
			m_TextAccess5.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextAccess5.Name = "m_TextAccess5";
			m_TextAccess5.Size = new System.Drawing.Size(120, 21);
			m_TextAccess5.TabIndex = 0;
			// 
			// m_RadioInternal5
			// 
			m_RadioInternal5.AutoSize = true;
			m_RadioInternal5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioInternal5.Location = new System.Drawing.Point(280, 140);
			m_RadioInternal5.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioInternal5.Name = "m_RadioInternal5";
			m_RadioInternal5.Size = new System.Drawing.Size(80, 21);
			m_RadioInternal5.TabIndex = 7;
			m_RadioInternal5.TabStop = true;
			m_RadioInternal5.Text = "Internal";
			m_RadioInternal5.UseVisualStyleBackColor = true;
			m_RadioInternal5.Click += new System.EventHandler(Internal5_Clicked);
			// 
			// m_RadioIncoming5
			// 
			m_RadioIncoming5.AutoSize = true;
			m_RadioIncoming5.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioIncoming5.Location = new System.Drawing.Point(375, 140);
			m_RadioIncoming5.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioIncoming5.Name = "m_RadioIncoming5";
			m_RadioIncoming5.Size = new System.Drawing.Size(80, 21);
			m_RadioIncoming5.TabIndex = 8;
			m_RadioIncoming5.TabStop = true;
			m_RadioIncoming5.Text = "Incoming";
			m_RadioIncoming5.UseVisualStyleBackColor = true;
			m_RadioIncoming5.Click += new System.EventHandler(Incoming5_Clicked);
			// 
			// m_TabAccess6
			// 
			m_TabAccess6.Controls.Add(m_LabelPromotion6);
			m_TabAccess6.Controls.Add(m_LabelBilling6);
			m_TabAccess6.Controls.Add(m_LabelOperator6);
			m_TabAccess6.Controls.Add(m_LabelLocation6);
			m_TabAccess6.Controls.Add(m_LabelReplace6);
			m_TabAccess6.Controls.Add(m_LabelConfirm6);
			m_TabAccess6.Controls.Add(m_LabelAccess6);
			m_TabAccess6.Controls.Add(m_LabelDelete6);
			m_TabAccess6.Controls.Add(m_TextPromotion6);
			m_TabAccess6.Controls.Add(m_CheckCutAccess6);
			m_TabAccess6.Controls.Add(m_TextOperator6);
			m_TabAccess6.Controls.Add(m_RadioTieLinal6);
			m_TabAccess6.Controls.Add(m_TextLocation6);
			m_TabAccess6.Controls.Add(m_CheckCallAlway6);
			m_TabAccess6.Controls.Add(m_TextReplace6);
			m_TabAccess6.Controls.Add(m_RadioOutgoing6);
			m_TabAccess6.Controls.Add(m_TextAccess6);
			m_TabAccess6.Controls.Add(m_RadioInternal6);
			m_TabAccess6.Controls.Add(m_RadioIncoming6);
			m_TabAccess6.Location = new System.Drawing.Point(4, 24);
			m_TabAccess6.Name = "m_TabAccess6";
			m_TabAccess6.Padding = new System.Windows.Forms.Padding(3);
			m_TabAccess6.Size = new System.Drawing.Size(687, 192);
			m_TabAccess6.TabIndex = 6;
			m_TabAccess6.Text = " Access 7 ";
			m_TabAccess6.UseVisualStyleBackColor = true;
			// 
			// m_LabelPromotion6
			// 
			m_LabelPromotion6.AutoSize = true;
			m_LabelPromotion6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelPromotion6.Location = new System.Drawing.Point(530, 30);
			m_LabelPromotion6.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelPromotion6.Name = "m_LabelPromotion6";
			m_LabelPromotion6.Size = new System.Drawing.Size(120, 20);
			m_LabelPromotion6.TabIndex = 15;
			m_LabelPromotion6.Text = "Promotion";
			m_LabelPromotion6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelBilling6
			// 
			m_LabelBilling6.AutoSize = true;
			m_LabelBilling6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelBilling6.Location = new System.Drawing.Point(280, 110);
			m_LabelBilling6.MinimumSize = new System.Drawing.Size(370, 15);
			m_LabelBilling6.Name = "m_LabelBilling6";
			m_LabelBilling6.Size = new System.Drawing.Size(370, 15);
			m_LabelBilling6.TabIndex = 18;
			m_LabelBilling6.Text = "Telephone Billing";
			m_LabelBilling6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelOperator6
			// 
			m_LabelOperator6.AutoSize = true;
			m_LabelOperator6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelOperator6.Location = new System.Drawing.Point(405, 30);
			m_LabelOperator6.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelOperator6.Name = "m_LabelOperator6";
			m_LabelOperator6.Size = new System.Drawing.Size(120, 20);
			m_LabelOperator6.TabIndex = 14;
			m_LabelOperator6.Text = "Operator";
			m_LabelOperator6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelLocation6
			// 
			m_LabelLocation6.AutoSize = true;
			m_LabelLocation6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelLocation6.Location = new System.Drawing.Point(280, 30);
			m_LabelLocation6.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelLocation6.Name = "m_LabelLocation6";
			m_LabelLocation6.Size = new System.Drawing.Size(120, 20);
			m_LabelLocation6.TabIndex = 13;
			m_LabelLocation6.Text = "Location";
			m_LabelLocation6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelReplace6
			// 
			m_LabelReplace6.AutoSize = true;
			m_LabelReplace6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelReplace6.Location = new System.Drawing.Point(155, 30);
			m_LabelReplace6.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelReplace6.Name = "m_LabelReplace6";
			m_LabelReplace6.Size = new System.Drawing.Size(120, 20);
			m_LabelReplace6.TabIndex = 12;
			m_LabelReplace6.Text = "Replaced";
			m_LabelReplace6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelConfirm6
			// 
			m_LabelConfirm6.AutoSize = true;
			m_LabelConfirm6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelConfirm6.Location = new System.Drawing.Point(155, 110);
			m_LabelConfirm6.MinimumSize = new System.Drawing.Size(100, 15);
			m_LabelConfirm6.Name = "m_LabelConfirm6";
			m_LabelConfirm6.Size = new System.Drawing.Size(100, 15);
			m_LabelConfirm6.TabIndex = 17;
			m_LabelConfirm6.Text = "Confirm";
			m_LabelConfirm6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// m_LabelAccess6
			// 
			m_LabelAccess6.AutoSize = true;
			m_LabelAccess6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelAccess6.Location = new System.Drawing.Point(30, 30);
			m_LabelAccess6.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelAccess6.Name = "m_LabelAccess6";
			m_LabelAccess6.Size = new System.Drawing.Size(120, 20);
			m_LabelAccess6.TabIndex = 11;
			m_LabelAccess6.Text = "Access Code";
			m_LabelAccess6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelDelete6
			// 
			m_LabelDelete6.AutoSize = true;
			m_LabelDelete6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelDelete6.Location = new System.Drawing.Point(30, 110);
			m_LabelDelete6.MinimumSize = new System.Drawing.Size(100, 15);
			m_LabelDelete6.Name = "m_LabelDelete6";
			m_LabelDelete6.Size = new System.Drawing.Size(100, 15);
			m_LabelDelete6.TabIndex = 16;
			m_LabelDelete6.Text = "Deleted";
			m_LabelDelete6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// m_TextPromotion6
			// 
			m_TextPromotion6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextPromotion6.Location = new System.Drawing.Point(530, 60);
			m_TextPromotion6.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextPromotion6.Name = "m_TextPromotion6";
			m_TextPromotion6.Size = new System.Drawing.Size(120, 21);
			m_TextPromotion6.TabIndex = 4;
			// 
			// m_CheckCutAccess6
			// 
			m_CheckCutAccess6.AutoSize = true;
			m_CheckCutAccess6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_CheckCutAccess6.Location = new System.Drawing.Point(30, 140);
			m_CheckCutAccess6.MinimumSize = new System.Drawing.Size(120, 21);
			m_CheckCutAccess6.Name = "m_CheckCutAccess6";
			m_CheckCutAccess6.Size = new System.Drawing.Size(120, 21);
			m_CheckCutAccess6.TabIndex = 5;
			m_CheckCutAccess6.Text = "Access Code";
			m_CheckCutAccess6.UseVisualStyleBackColor = true;
			m_CheckCutAccess6.Click += new System.EventHandler(DeleteAccess6_Clicked);
			// 
			// m_TextOperator6
			// 
			m_TextOperator6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextOperator6.Location = new System.Drawing.Point(405, 60);
			m_TextOperator6.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextOperator6.Name = "m_TextOperator6";
			m_TextOperator6.Size = new System.Drawing.Size(120, 21);
			m_TextOperator6.TabIndex = 3;
			// 
			// m_RadioTieLinal6
			// 
			m_RadioTieLinal6.AutoSize = true;
			m_RadioTieLinal6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioTieLinal6.Location = new System.Drawing.Point(565, 140);
			m_RadioTieLinal6.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioTieLinal6.Name = "m_RadioTieLinal6";
			m_RadioTieLinal6.Size = new System.Drawing.Size(80, 21);
			m_RadioTieLinal6.TabIndex = 10;
			m_RadioTieLinal6.TabStop = true;
			m_RadioTieLinal6.Text = "Tie Line";
			m_RadioTieLinal6.UseVisualStyleBackColor = true;
			m_RadioTieLinal6.Click += new System.EventHandler(TieLinal6_Clicked);
			// 
			// m_TextLocation6
			// 
			m_TextLocation6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextLocation6.Location = new System.Drawing.Point(280, 60);
			m_TextLocation6.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextLocation6.Name = "m_TextLocation6";
			m_TextLocation6.Size = new System.Drawing.Size(120, 21);
			m_TextLocation6.TabIndex = 2;
			// 
			// m_CheckCallAlway6
			// 
			m_CheckCallAlway6.AutoSize = true;
			m_CheckCallAlway6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_CheckCallAlway6.Location = new System.Drawing.Point(155, 140);
			m_CheckCallAlway6.MinimumSize = new System.Drawing.Size(100, 21);
			m_CheckCallAlway6.Name = "m_CheckCallAlway6";
			m_CheckCallAlway6.Size = new System.Drawing.Size(100, 21);
			m_CheckCallAlway6.TabIndex = 6;
			m_CheckCallAlway6.Text = "Always";
			m_CheckCallAlway6.UseVisualStyleBackColor = true;
			m_CheckCallAlway6.Click += new System.EventHandler(ConfirmAlway6_Clicked);
			// 
			// m_TextReplace6
			// 
			m_TextReplace6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextReplace6.Location = new System.Drawing.Point(155, 60);
			m_TextReplace6.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextReplace6.Name = "m_TextReplace6";
			m_TextReplace6.Size = new System.Drawing.Size(120, 21);
			m_TextReplace6.TabIndex = 1;
			// 
			// m_RadioOutgoing6
			// 
			m_RadioOutgoing6.AutoSize = true;
			m_RadioOutgoing6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioOutgoing6.Location = new System.Drawing.Point(470, 140);
			m_RadioOutgoing6.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioOutgoing6.Name = "m_RadioOutgoing6";
			m_RadioOutgoing6.Size = new System.Drawing.Size(80, 21);
			m_RadioOutgoing6.TabIndex = 9;
			m_RadioOutgoing6.TabStop = true;
			m_RadioOutgoing6.Text = "Outgoing";
			m_RadioOutgoing6.UseVisualStyleBackColor = true;
			m_RadioOutgoing6.Click += new System.EventHandler(Outgoing6_Clicked);
			// 
			// m_TextAccess6
			// 
			m_TextAccess6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextAccess6.Location = new System.Drawing.Point(30, 60);
			m_TextAccess6.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextAccess6.Name = "m_TextAccess6";
			m_TextAccess6.Size = new System.Drawing.Size(120, 21);
			m_TextAccess6.TabIndex = 0;
			// 
			// m_RadioInternal6
			// 
			m_RadioInternal6.AutoSize = true;
			m_RadioInternal6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioInternal6.Location = new System.Drawing.Point(280, 140);
			m_RadioInternal6.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioInternal6.Name = "m_RadioInternal6";
			m_RadioInternal6.Size = new System.Drawing.Size(80, 21);
			m_RadioInternal6.TabIndex = 7;
			m_RadioInternal6.TabStop = true;
			m_RadioInternal6.Text = "Internal";
			m_RadioInternal6.UseVisualStyleBackColor = true;
			m_RadioInternal6.Click += new System.EventHandler(Internal6_Clicked);
			// 
			// m_RadioIncoming6
			// 
			m_RadioIncoming6.AutoSize = true;
			m_RadioIncoming6.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioIncoming6.Location = new System.Drawing.Point(375, 140);
			m_RadioIncoming6.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioIncoming6.Name = "m_RadioIncoming6";
			m_RadioIncoming6.Size = new System.Drawing.Size(80, 21);
			m_RadioIncoming6.TabIndex = 8;
			m_RadioIncoming6.TabStop = true;
			m_RadioIncoming6.Text = "Incoming";
			m_RadioIncoming6.UseVisualStyleBackColor = true;
			m_RadioIncoming6.Click += new System.EventHandler(Incoming6_Clicked);
			// 
			// m_TabAccess7
			// 
			m_TabAccess7.Controls.Add(m_LabelPromotion7);
			m_TabAccess7.Controls.Add(m_LabelBilling7);
			m_TabAccess7.Controls.Add(m_LabelOperator7);
			m_TabAccess7.Controls.Add(m_LabelLocation7);
			m_TabAccess7.Controls.Add(m_LabelReplace7);
			m_TabAccess7.Controls.Add(m_LabelConfirm7);
			m_TabAccess7.Controls.Add(m_LabelAccess7);
			m_TabAccess7.Controls.Add(m_LabelDelete7);
			m_TabAccess7.Controls.Add(m_TextPromotion7);
			m_TabAccess7.Controls.Add(m_CheckCutAccess7);
			m_TabAccess7.Controls.Add(m_TextOperator7);
			m_TabAccess7.Controls.Add(m_RadioTieLinal7);
			m_TabAccess7.Controls.Add(m_TextLocation7);
			m_TabAccess7.Controls.Add(m_CheckCallAlway7);
			m_TabAccess7.Controls.Add(m_TextReplace7);
			m_TabAccess7.Controls.Add(m_RadioOutgoing7);
			m_TabAccess7.Controls.Add(m_TextAccess7);
			m_TabAccess7.Controls.Add(m_RadioInternal7);
			m_TabAccess7.Controls.Add(m_RadioIncoming7);
			m_TabAccess7.Location = new System.Drawing.Point(4, 24);
			m_TabAccess7.Name = "m_TabAccess7";
			m_TabAccess7.Padding = new System.Windows.Forms.Padding(3);
			m_TabAccess7.Size = new System.Drawing.Size(687, 192);
			m_TabAccess7.TabIndex = 7;
			m_TabAccess7.Text = " Access 8 ";
			m_TabAccess7.UseVisualStyleBackColor = true;
			// 
			// m_LabelPromotion7
			// 
			m_LabelPromotion7.AutoSize = true;
			m_LabelPromotion7.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelPromotion7.Location = new System.Drawing.Point(530, 30);
			m_LabelPromotion7.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelPromotion7.Name = "m_LabelPromotion7";
			m_LabelPromotion7.Size = new System.Drawing.Size(120, 20);
			m_LabelPromotion7.TabIndex = 34;
			m_LabelPromotion7.Text = "Promotion";
			m_LabelPromotion7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelBilling7
			// 
			m_LabelBilling7.AutoSize = true;
			m_LabelBilling7.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelBilling7.Location = new System.Drawing.Point(280, 110);
			m_LabelBilling7.MinimumSize = new System.Drawing.Size(370, 15);
			m_LabelBilling7.Name = "m_LabelBilling7";
			m_LabelBilling7.Size = new System.Drawing.Size(370, 15);
			m_LabelBilling7.TabIndex = 37;
			m_LabelBilling7.Text = "Telephone Billing";
			m_LabelBilling7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelOperator7
			// 
			m_LabelOperator7.AutoSize = true;
			m_LabelOperator7.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelOperator7.Location = new System.Drawing.Point(405, 30);
			m_LabelOperator7.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelOperator7.Name = "m_LabelOperator7";
			m_LabelOperator7.Size = new System.Drawing.Size(120, 20);
			m_LabelOperator7.TabIndex = 33;
			m_LabelOperator7.Text = "Operator";
			m_LabelOperator7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelLocation7
			// 
			m_LabelLocation7.AutoSize = true;
			m_LabelLocation7.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelLocation7.Location = new System.Drawing.Point(280, 30);
			m_LabelLocation7.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelLocation7.Name = "m_LabelLocation7";
			m_LabelLocation7.Size = new System.Drawing.Size(120, 20);
			m_LabelLocation7.TabIndex = 32;
			m_LabelLocation7.Text = "Location";
			m_LabelLocation7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelReplace7
			// 
			m_LabelReplace7.AutoSize = true;
			m_LabelReplace7.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelReplace7.Location = new System.Drawing.Point(155, 30);
			m_LabelReplace7.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelReplace7.Name = "m_LabelReplace7";
			m_LabelReplace7.Size = new System.Drawing.Size(120, 20);
			m_LabelReplace7.TabIndex = 31;
			m_LabelReplace7.Text = "Replaced";
			m_LabelReplace7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelConfirm7
			// 
			m_LabelConfirm7.AutoSize = true;
			m_LabelConfirm7.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelConfirm7.Location = new System.Drawing.Point(155, 110);
			m_LabelConfirm7.MinimumSize = new System.Drawing.Size(100, 15);
			m_LabelConfirm7.Name = "m_LabelConfirm7";
			m_LabelConfirm7.Size = new System.Drawing.Size(100, 15);
			m_LabelConfirm7.TabIndex = 36;
			m_LabelConfirm7.Text = "Confirm";
			m_LabelConfirm7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// m_LabelAccess7
			// 
			m_LabelAccess7.AutoSize = true;
			m_LabelAccess7.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelAccess7.Location = new System.Drawing.Point(30, 30);
			m_LabelAccess7.MinimumSize = new System.Drawing.Size(120, 20);
			m_LabelAccess7.Name = "m_LabelAccess7";
			m_LabelAccess7.Size = new System.Drawing.Size(120, 20);
			m_LabelAccess7.TabIndex = 30;
			m_LabelAccess7.Text = "Access Code";
			m_LabelAccess7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
			// 
			// m_LabelDelete7
			// 
			m_LabelDelete7.AutoSize = true;
			m_LabelDelete7.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_LabelDelete7.Location = new System.Drawing.Point(30, 110);
			m_LabelDelete7.MinimumSize = new System.Drawing.Size(100, 15);
			m_LabelDelete7.Name = "m_LabelDelete7";
			m_LabelDelete7.Size = new System.Drawing.Size(100, 15);
			m_LabelDelete7.TabIndex = 35;
			m_LabelDelete7.Text = "Deleted";
			m_LabelDelete7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// m_TextPromotion7
			// 
			m_TextPromotion7.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextPromotion7.Location = new System.Drawing.Point(530, 60);
			m_TextPromotion7.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextPromotion7.Name = "m_TextPromotion7";
			m_TextPromotion7.Size = new System.Drawing.Size(120, 21);
			m_TextPromotion7.TabIndex = 23;
			// 
			// m_CheckCutAccess7
			// 
			m_CheckCutAccess7.AutoSize = true;
			m_CheckCutAccess7.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_CheckCutAccess7.Location = new System.Drawing.Point(30, 140);
			m_CheckCutAccess7.MinimumSize = new System.Drawing.Size(120, 21);
			m_CheckCutAccess7.Name = "m_CheckCutAccess7";
			m_CheckCutAccess7.Size = new System.Drawing.Size(120, 21);
			m_CheckCutAccess7.TabIndex = 24;
			m_CheckCutAccess7.Text = "Access Code";
			m_CheckCutAccess7.UseVisualStyleBackColor = true;
			m_CheckCutAccess7.Click += new System.EventHandler(DeleteAccess7_Clicked);
			// 
			// m_TextOperator7
			// 
			m_TextOperator7.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextOperator7.Location = new System.Drawing.Point(405, 60);
			m_TextOperator7.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextOperator7.Name = "m_TextOperator7";
			m_TextOperator7.Size = new System.Drawing.Size(120, 21);
			m_TextOperator7.TabIndex = 22;
			// 
			// m_RadioTieLinal7
			// 
			m_RadioTieLinal7.AutoSize = true;
			m_RadioTieLinal7.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioTieLinal7.Location = new System.Drawing.Point(565, 140);
			m_RadioTieLinal7.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioTieLinal7.Name = "m_RadioTieLinal7";
			m_RadioTieLinal7.Size = new System.Drawing.Size(80, 21);
			m_RadioTieLinal7.TabIndex = 29;
			m_RadioTieLinal7.TabStop = true;
			m_RadioTieLinal7.Text = "Tie Line";
			m_RadioTieLinal7.UseVisualStyleBackColor = true;
			m_RadioTieLinal7.Click += new System.EventHandler(TieLinal7_Clicked);
			// 
			// m_TextLocation7
			// 
			m_TextLocation7.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextLocation7.Location = new System.Drawing.Point(280, 60);
			m_TextLocation7.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextLocation7.Name = "m_TextLocation7";
			m_TextLocation7.Size = new System.Drawing.Size(120, 21);
			m_TextLocation7.TabIndex = 21;
			// 
			// m_CheckCallAlway7
			// 
			m_CheckCallAlway7.AutoSize = true;
			m_CheckCallAlway7.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_CheckCallAlway7.Location = new System.Drawing.Point(155, 140);
			m_CheckCallAlway7.MinimumSize = new System.Drawing.Size(100, 21);
			m_CheckCallAlway7.Name = "m_CheckCallAlway7";
			m_CheckCallAlway7.Size = new System.Drawing.Size(100, 21);
			m_CheckCallAlway7.TabIndex = 25;
			m_CheckCallAlway7.Text = "Always";
			m_CheckCallAlway7.UseVisualStyleBackColor = true;
			m_CheckCallAlway7.Click += new System.EventHandler(ConfirmAlway7_Clicked);
			// 
			// m_TextReplace7
			// 
			m_TextReplace7.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextReplace7.Location = new System.Drawing.Point(155, 60);
			m_TextReplace7.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextReplace7.Name = "m_TextReplace7";
			m_TextReplace7.Size = new System.Drawing.Size(120, 21);
			m_TextReplace7.TabIndex = 20;
			// 
			// m_RadioOutgoing7
			// 
			m_RadioOutgoing7.AutoSize = true;
			m_RadioOutgoing7.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioOutgoing7.Location = new System.Drawing.Point(470, 140);
			m_RadioOutgoing7.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioOutgoing7.Name = "m_RadioOutgoing7";
			m_RadioOutgoing7.Size = new System.Drawing.Size(80, 21);
			m_RadioOutgoing7.TabIndex = 28;
			m_RadioOutgoing7.TabStop = true;
			m_RadioOutgoing7.Text = "Outgoing";
			m_RadioOutgoing7.UseVisualStyleBackColor = true;
			m_RadioOutgoing7.Click += new System.EventHandler(Outgoing7_Clicked);
			// 
			// m_TextAccess7
			// 
			m_TextAccess7.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextAccess7.Location = new System.Drawing.Point(30, 60);
			m_TextAccess7.MinimumSize = new System.Drawing.Size(120, 21);
			m_TextAccess7.Name = "m_TextAccess7";
			m_TextAccess7.Size = new System.Drawing.Size(120, 21);
			m_TextAccess7.TabIndex = 19;
			// 
			// m_RadioInternal7
			// 
			m_RadioInternal7.AutoSize = true;
			m_RadioInternal7.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioInternal7.Location = new System.Drawing.Point(280, 140);
			m_RadioInternal7.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioInternal7.Name = "m_RadioInternal7";
			m_RadioInternal7.Size = new System.Drawing.Size(80, 21);
			m_RadioInternal7.TabIndex = 26;
			m_RadioInternal7.TabStop = true;
			m_RadioInternal7.Text = "Internal";
			m_RadioInternal7.UseVisualStyleBackColor = true;
			m_RadioInternal7.Click += new System.EventHandler(Internal7_Clicked);
			// 
			// m_RadioIncoming7
			// 
			m_RadioIncoming7.AutoSize = true;
			m_RadioIncoming7.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_RadioIncoming7.Location = new System.Drawing.Point(375, 140);
			m_RadioIncoming7.MinimumSize = new System.Drawing.Size(80, 21);
			m_RadioIncoming7.Name = "m_RadioIncoming7";
			m_RadioIncoming7.Size = new System.Drawing.Size(80, 21);
			m_RadioIncoming7.TabIndex = 27;
			m_RadioIncoming7.TabStop = true;
			m_RadioIncoming7.Text = "Incoming";
			m_RadioIncoming7.UseVisualStyleBackColor = true;
			m_RadioIncoming7.Click += new System.EventHandler(Incoming7_Clicked);
			// 
			// m_GroupDepartment
			// 
			m_GroupDepartment.Controls.Add(m_ButtonDepartment);
			m_GroupDepartment.Controls.Add(m_TextDepartment);
			m_GroupDepartment.Controls.Add(m_LabelDepartment);
			m_GroupDepartment.Location = new System.Drawing.Point(30, 220);
			m_GroupDepartment.Name = "m_GroupDepartment";
			m_GroupDepartment.Size = new System.Drawing.Size(690, 85);
			m_GroupDepartment.TabIndex = 2;
			m_GroupDepartment.TabStop = false;
			// 
			// m_ButtonDepartment
			// 
			m_ButtonDepartment.Location = new System.Drawing.Point(565, 30);
			m_ButtonDepartment.MinimumSize = new System.Drawing.Size(100, 30);
			m_ButtonDepartment.Name = "m_ButtonDepartment";
			m_ButtonDepartment.Size = new System.Drawing.Size(100, 30);
			m_ButtonDepartment.TabIndex = 2;
			m_ButtonDepartment.Text = "Change";
			m_ButtonDepartment.UseVisualStyleBackColor = true;
			m_ButtonDepartment.Click += new System.EventHandler(ButtonDepartment_Click);
			// 
			// m_TextDepartment
			// 
			m_TextDepartment.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_TextDepartment.Location = new System.Drawing.Point(120, 35);
			m_TextDepartment.Name = "m_TextDepartment";
			m_TextDepartment.Size = new System.Drawing.Size(425, 21);
			m_TextDepartment.TabIndex = 1;
			// 
			// m_LabelDepartment
			// 
			m_LabelDepartment.AutoSize = true;
			m_LabelDepartment.Location = new System.Drawing.Point(30, 37);
			m_LabelDepartment.MinimumSize = new System.Drawing.Size(80, 15);
			m_LabelDepartment.Name = "m_LabelDepartment";
			m_LabelDepartment.Size = new System.Drawing.Size(80, 15);
			m_LabelDepartment.TabIndex = 0;
			m_LabelDepartment.Text = "Department";
			m_LabelDepartment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// m_ButtonCancel
			// 
			m_ButtonCancel.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_ButtonCancel.Location = new System.Drawing.Point(450, 565);
			m_ButtonCancel.MinimumSize = new System.Drawing.Size(117, 35);
			m_ButtonCancel.Name = "m_ButtonCancel";
			m_ButtonCancel.Size = new System.Drawing.Size(117, 35);
			m_ButtonCancel.TabIndex = 5;
			m_ButtonCancel.Text = "Cancel";
			m_ButtonCancel.UseVisualStyleBackColor = true;
			m_ButtonCancel.Click += new System.EventHandler(ButtonCancel_Click);
			// 
			// m_ButtonOK
			// 
			m_ButtonOK.Font = new System.Drawing.Font("Microsoft Sans Serif", 9f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, (222));
			m_ButtonOK.Location = new System.Drawing.Point(180, 565);
			m_ButtonOK.MinimumSize = new System.Drawing.Size(117, 35);
			m_ButtonOK.Name = "m_ButtonOK";
			m_ButtonOK.Size = new System.Drawing.Size(117, 35);
			m_ButtonOK.TabIndex = 4;
			m_ButtonOK.Text = "OK";
			m_ButtonOK.UseVisualStyleBackColor = true;
			m_ButtonOK.Click += new System.EventHandler(ButtonOK_Click);
			// 
			// UserAddTrunk
			// 
			AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			Controls.Add(m_ButtonCancel);
			Controls.Add(m_ButtonOK);
			Controls.Add(m_GroupDepartment);
			Controls.Add(m_AccessCode);
			Controls.Add(m_GroupStatement);
			Controls.Add(m_GroupProperty);
			MinimumSize = new System.Drawing.Size(750, 620);
			Name = "UserAddTrunk";
			Size = new System.Drawing.Size(750, 620);
			Load += new System.EventHandler(OnLoaded);
			m_GroupProperty.ResumeLayout(false);
			m_GroupProperty.PerformLayout();
			m_GroupStatement.ResumeLayout(false);
			m_GroupStatement.PerformLayout();
			m_AccessCode.ResumeLayout(false);
			m_TabAccess0.ResumeLayout(false);
			m_TabAccess0.PerformLayout();
			m_TabAccess1.ResumeLayout(false);
			m_TabAccess1.PerformLayout();
			m_TabAccess2.ResumeLayout(false);
			m_TabAccess2.PerformLayout();
			m_TabAccess3.ResumeLayout(false);
			m_TabAccess3.PerformLayout();
			m_TabAccess4.ResumeLayout(false);
			m_TabAccess4.PerformLayout();
			m_TabAccess5.ResumeLayout(false);
			m_TabAccess5.PerformLayout();
			m_TabAccess6.ResumeLayout(false);
			m_TabAccess6.PerformLayout();
			m_TabAccess7.ResumeLayout(false);
			m_TabAccess7.PerformLayout();
			m_GroupDepartment.ResumeLayout(false);
			m_GroupDepartment.PerformLayout();
			ResumeLayout(false);
		}
	}
}
