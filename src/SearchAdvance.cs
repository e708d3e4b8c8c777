/*
 * A Windows Forms user control for directory lookup settings. Each setting is a property that
 * reads or writes its text box or checkbox directly, so values are never stored apart from what is
 * on screen. A host fills the properties, shows the control, and reads them back when one of its
 * two events fires. OK and Apply both raise OnEventOK; Apply first sets the Apply flag so the
 * handler can tell the two apart. Only SizeLimit converts and clamps its value; every other
 * property passes text through unchanged.
 */
using System;
using System.Windows.Forms;

namespace WinForm
{
	public class SearchAdvance : System.Windows.Forms.UserControl
	{
		private System.ComponentModel.IContainer components;

		/// <summary>
		/// Backs the Apply property. Only the Apply button sets it true here, and nothing in this
		/// class clears it, so the host resets it through Apply between uses.
		/// </summary>
		private bool m_Apply;

		private System.Windows.Forms.GroupBox groupAttribute;
		private System.Windows.Forms.TextBox textCompany;
		private System.Windows.Forms.Label labelCompany;
		private System.Windows.Forms.TextBox textDepartment;
		private System.Windows.Forms.Label labelDepartment;
		private System.Windows.Forms.TextBox textGroupCode;
		private System.Windows.Forms.Label labelGroupCode;
		private System.Windows.Forms.TextBox textAuthorize;
		private System.Windows.Forms.Label labelAuthorize;
		private System.Windows.Forms.TextBox textEMail;
		private System.Windows.Forms.Label labelEMail;
		private System.Windows.Forms.TextBox textIdentify;
		private System.Windows.Forms.Label labelIdentify;
		private System.Windows.Forms.TextBox textUsername;
		private System.Windows.Forms.Label labelUsername;
		private System.Windows.Forms.TextBox textExtension;
		private System.Windows.Forms.Label labelExtension;
		private System.Windows.Forms.Button buttonApply;
		private System.Windows.Forms.Button buttonCancel;
		private System.Windows.Forms.Button buttonOK;
		private System.Windows.Forms.GroupBox groupConnect;
		private System.Windows.Forms.Label label3;
		private System.Windows.Forms.TextBox textExtenEnded;
		private System.Windows.Forms.Label labelExtenEnded;
		private System.Windows.Forms.TextBox textExtenBegin;
		private System.Windows.Forms.Label labelExtenBegin;
		private System.Windows.Forms.TextBox textLimit;
		private System.Windows.Forms.Label labelLimit;
		private System.Windows.Forms.TextBox textFilter;
		private System.Windows.Forms.Label labelFilter;
		private System.Windows.Forms.CheckBox checkActive;
		private System.Windows.Forms.TextBox textSearch;
		private System.Windows.Forms.Label labelSearch;
		private System.Windows.Forms.TextBox textPassword;
		private System.Windows.Forms.Label labelPassword;
		private System.Windows.Forms.TextBox textLogin;
		private System.Windows.Forms.Label labelLogin;
		private System.Windows.Forms.TextBox textServer;
		private System.Windows.Forms.Label labelServer;

		public SearchAdvance()
		{
			// 디자이너 작업에 필요합니다.
			InitializeComponent();
		}

		/// <summary> 
		/// 사용중인 모든 리소스를 정리합니다.
		/// </summary>
		protected override void Dispose( bool disposing )
		{
			// Components are released only on an explicit Dispose call, not during finalization;
			// child controls are disposed by the base class.
			if(disposing)
			{
				if(components != null)
				{
					components.Dispose();
				}
			}
			base.Dispose(disposing);
		}

		#region 멤버 프로퍼티

		public string Server
		{
			get { return this.textServer.Text; }
			set { this.textServer.Text = value; }
		}

		public string Login
		{
			get { return this.textLogin.Text; }
			set { this.textLogin.Text = value; }
		}

		public string Password
		{
			get { return this.textPassword.Text; }
			set { this.textPassword.Text = value; }
		}

		/// <summary>
		/// The getter parses the box and clamps the result to 100 through 1000. Empty, non-numeric
		/// or out-of-int-range text makes Convert.ToInt32 throw, which gives 0 and then 100. For
		/// example, "50" gives 100, "5000" gives 1000, "300" gives 300. The setter writes any int
		/// unclamped, so the box can show 5000 while the getter returns 1000.
		/// </summary>
		public int SizeLimit
		{
			get
			{
				int rValue = 0;
				try 
				{
					rValue = System.Convert.ToInt32 ( this.textLimit.Text ); 
				}
				catch ( Exception e ) { e.ToString(); rValue = 0; }

				// Min 100 
				if ( rValue < 100 ) 
				{
					rValue = 100;
				}

				// Max 1000
				if ( rValue > 1000 ) 
				{
					rValue = 1000;
				}
				return rValue; 
			}
			set { textLimit.Text = value.ToString(); }
		}

		public string Filter
		{
			get { return this.textFilter.Text; }
			set { this.textFilter.Text = value; }
		}

		public string Search
		{
			get { return this.textSearch.Text; }
			set { this.textSearch.Text = value; }
		}

		public string ExtenBegin
		{
			get { return this.textExtenBegin.Text; }
			set { this.textExtenBegin.Text = value; }
		}

		public string ExtenEnded
		{
			get { return this.textExtenEnded.Text; }
			set { this.textExtenEnded.Text = value; }
		}

		public string Extension
		{
			get { return this.textExtension.Text; }
			set { this.textExtension.Text = value; }
		}

		public string Username
		{
			get { return this.textUsername.Text; }
			set { this.textUsername.Text = value; }
		}

		public string Identify
		{
			get { return this.textIdentify.Text; }
			set { this.textIdentify.Text = value; }
		}

		public string EMail
		{
			get { return this.textEMail.Text; }
			set { this.textEMail.Text = value; }
		}

		public string Authorize
		{
			get { return this.textAuthorize.Text; }
			set { this.textAuthorize.Text = value; }
		}

		public string GroupCode
		{
			get { return this.textGroupCode.Text; }
			set { this.textGroupCode.Text = value; }
		}

		public string Department
		{
			get { return this.textDepartment.Text; }
			set { this.textDepartment.Text = value; }
		}

		public string Company
		{
			get { return this.textCompany.Text; }
			set { this.textCompany.Text = value; }
		}

		public bool Active
		{
			get { return this.checkActive.Checked; }
			set { this.checkActive.Checked = value; }
		}

		public bool Apply
		{
			get { return this.m_Apply; }
			set { this.m_Apply = value; }
		}
		#endregion

		#region OnEvent 멤버함수

		/// <summary>
		/// Raised by OK and by Apply; handlers read Apply to tell which button it was.
		/// </summary>
		public event EventHandler OnEventOK;
		public event EventHandler OnEventCancel;

		#endregion

		#region 멤버 이벤트 함수
		private void buttonOK_Click(object sender, System.EventArgs e)
		{
			// Invoke is called on the event field with no null check, so a handler must be
			// attached before the button can be clicked.
			OnEventOK.Invoke(sender, e); 
		}

		private void buttonCancel_Click(object sender, System.EventArgs e)
		{
			OnEventCancel.Invoke(sender, e);
		}

		private void buttonApply_Click(object sender, System.EventArgs e)
		{
			// The flag is set before the event is raised so the OK handler already sees true.
			this.m_Apply = true; 
			OnEventOK.Invoke(sender, e);
		}


		#endregion

		#region 컴포넌트 디자이너에서 생성한 코드
		/// <summary>
		/// All controls are created first, then layout is suspended while both group boxes are
		/// filled and placed, and resumed at the end. Tab order runs connection group, attribute
		/// group, OK, Cancel, Apply.
		/// </summary>
		private void InitializeComponent() {
			this.groupAttribute = new System.Windows.Forms.GroupBox();
			this.textCompany = new System.Windows.Forms.TextBox();
			this.labelCompany = new System.Windows.Forms.Label();
			this.textDepartment = new System.Windows.Forms.TextBox();
			this.labelDepartment = new System.Windows.Forms.Label();
			this.textGroupCode = new System.Windows.Forms.TextBox();
			this.labelGroupCode = new System.Windows.Forms.Label();
			this.textAuthorize = new System.Windows.Forms.TextBox();
			this.labelAuthorize = new System.Windows.Forms.Label();
			this.textEMail = new System.Windows.Forms.TextBox();
			this.labelEMail = new System.Windows.Forms.Label();
			this.textIdentify = new System.Windows.Forms.TextBox();
			this.labelIdentify = new System.Windows.Forms.Label();
			this.textUsername = new System.Windows.Forms.TextBox();
			this.labelUsername = new System.Windows.Forms.Label();
			this.textExtension = new System.Windows.Forms.TextBox();
			this.labelExtension = new System.Windows.Forms.Label();
			this.buttonApply = new System.Windows.Forms.Button();
			this.buttonCancel = new System.Windows.Forms.Button();
			this.buttonOK = new System.Windows.Forms.Button();
			this.groupConnect = new System.Windows.Forms.GroupBox();
			this.label3 = new System.Windows.Forms.Label();
			this.textExtenEnded = new System.Windows.Forms.TextBox();
			this.labelExtenEnded = new System.Windows.Forms.Label();
			this.textExtenBegin = new System.Windows.Forms.TextBox();
			this.labelExtenBegin = new System.Windows.Forms.Label();
			this.textLimit = new System.Windows.Forms.TextBox();
			this.labelLimit = new System.Windows.Forms.Label();
			this.textFilter = new System.Windows.Forms.TextBox();
			this.labelFilter = new System.Windows.Forms.Label();
			this.checkActive = new System.Windows.Forms.CheckBox();
			this.textSearch = new System.Windows.Forms.TextBox();
			this.labelSearch = new System.Windows.Forms.Label();
			this.textPassword = new System.Windows.Forms.TextBox();
			this.labelPassword = new System.Windows.Forms.Label();
			this.textLogin = new System.Windows.Forms.TextBox();
			this.labelLogin = new System.Windows.Forms.Label();
			this.textServer = new System.Windows.Forms.TextBox();
			this.labelServer = new System.Windows.Forms.Label();
			this.groupAttribute.SuspendLayout();
			this.groupConnect.SuspendLayout();
			this.SuspendLayout();
			// 
			// groupAttribute
			// 
			this.groupAttribute.Controls.Add(this.textCompany);
			this.groupAttribute.Controls.Add(this.labelCompany);
			this.groupAttribute.Controls.Add(this.textDepartment);
			this.groupAttribute.Controls.Add(this.labelDepartment);
			this.groupAttribute.Controls.Add(this.textGroupCode);
			this.groupAttribute.Controls.Add(this.labelGroupCode);
			this.groupAttribute.Controls.Add(this.textAuthorize);
			this.groupAttribute.Controls.Add(this.labelAuthorize);
			this.groupAttribute.Controls.Add(this.textEMail);
			this.groupAttribute.Controls.Add(this.labelEMail);
			this.groupAttribute.Controls.Add(this.textIdentify);
			this.groupAttribute.Controls.Add(this.labelIdentify);
			this.groupAttribute.Controls.Add(this.textUsername);
			this.groupAttribute.Controls.Add(this.labelUsername);
			this.groupAttribute.Controls.Add(this.textExtension);
			this.groupAttribute.Controls.Add(this.labelExtension);
			this.groupAttribute.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(222)));
			this.groupAttribute.Location = new System.Drawing.Point(25, 316);
			this.groupAttribute.MinimumSize = new System.Drawing.Size(75, 20);
			this.groupAttribute.Name = "groupAttribute";
			this.groupAttribute.Size = new System.Drawing.Size(485, 175);
			this.groupAttribute.TabIndex = 1;
			this.groupAttribute.TabStop = false;
			this.groupAttribute.Text = " Attribute Mapping ";
			// 
			// textCompany
			// 
			this.textCompany.Location = new System.Drawing.Point(340, 130);
			this.textCompany.Name = "textCompany";
			this.textCompany.Size = new System.Drawing.Size(120, 21);
			this.textCompany.TabIndex = 15;
			// 
			// labelCompany
			// 
			this.labelCompany.AutoSize = true;
			this.labelCompany.Location = new System.Drawing.Point(260, 132);
			this.labelCompany.MinimumSize = new System.Drawing.Size(75, 20);
			this.labelCompany.Name = "labelCompany";
			this.labelCompany.Size = new System.Drawing.Size(75, 20);
			this.labelCompany.TabIndex = 14;
			this.labelCompany.Text = "Company";
			// 
			// textDepartment
			// 
			this.textDepartment.Location = new System.Drawing.Point(110, 130);
			this.textDepartment.Name = "textDepartment";
			this.textDepartment.Size = new System.Drawing.Size(120, 21);
			this.textDepartment.TabIndex = 13;
			// 
			// labelDepartment
			// 
			this.labelDepartment.AutoSize = true;
			this.labelDepartment.Location = new System.Drawing.Point(30, 132);
			this.labelDepartment.MinimumSize = new System.Drawing.Size(75, 20);
			this.labelDepartment.Name = "labelDepartment";
			this.labelDepartment.Size = new System.Drawing.Size(75, 20);
			this.labelDepartment.TabIndex = 12;
			this.labelDepartment.Text = "Department";
			// 
			// textGroupCode
			// 
			this.textGroupCode.Location = new System.Drawing.Point(340, 100);
			this.textGroupCode.Name = "textGroupCode";
			this.textGroupCode.Size = new System.Drawing.Size(120, 21);
			this.textGroupCode.TabIndex = 11;
			// 
			// labelGroupCode
			// 
			this.labelGroupCode.AutoSize = true;
			this.labelGroupCode.Location = new System.Drawing.Point(260, 102);
			this.labelGroupCode.MinimumSize = new System.Drawing.Size(75, 20);
			this.labelGroupCode.Name = "labelGroupCode";
			this.labelGroupCode.Size = new System.Drawing.Size(75, 20);
			this.labelGroupCode.TabIndex = 10;
			this.labelGroupCode.Text = "Dep. Code";
			// 
			// textAuthorize
			// 
			this.textAuthorize.Location = new System.Drawing.Point(110, 100);
			this.textAuthorize.Name = "textAuthorize";
			this.textAuthorize.Size = new System.Drawing.Size(120, 21);
			this.textAuthorize.TabIndex = 9;
			// 
			// labelAuthorize
			// 
			this.labelAuthorize.AutoSize = true;
			this.labelAuthorize.Location = new System.Drawing.Point(30, 102);
			this.labelAuthorize.MinimumSize = new System.Drawing.Size(75, 20);
			this.labelAuthorize.Name = "labelAuthorize";
			this.labelAuthorize.Size = new System.Drawing.Size(75, 20);
			this.labelAuthorize.TabIndex = 8;
			this.labelAuthorize.Text = "Authorize";
			// 
			// textEMail
			// 
			this.textEMail.Location = new System.Drawing.Point(340, 70);
			this.textEMail.Name = "textEMail";
			this.textEMail.Size = new System.Drawing.Size(120, 21);
			this.textEMail.TabIndex = 7;
			// 
			// labelEMail
			// 
			this.labelEMail.AutoSize = true;
			this.labelEMail.Location = new System.Drawing.Point(260, 72);
			this.labelEMail.MinimumSize = new System.Drawing.Size(75, 20);
			this.labelEMail.Name = "labelEMail";
			this.labelEMail.Size = new System.Drawing.Size(75, 20);
			this.labelEMail.TabIndex = 6;
			this.labelEMail.Text = "E-Mail";
			// 
			// textIdentify
			// 
			this.textIdentify.Location = new System.Drawing.Point(110, 70);
			this.textIdentify.Name = "textIdentify";
			this.textIdentify.Size = new System.Drawing.Size(120, 21);
			this.textIdentify.TabIndex = 5;
			// 
			// labelIdentify
			// 
			this.labelIdentify.AutoSize = true;
			this.labelIdentify.Location = new System.Drawing.Point(30, 72);
			this.labelIdentify.MinimumSize = new System.Drawing.Size(75, 20);
			this.labelIdentify.Name = "labelIdentify";
			this.labelIdentify.Size = new System.Drawing.Size(75, 20);
			this.labelIdentify.TabIndex = 4;
			this.labelIdentify.Text = "Identity";
			// 
			// textUsername
			// 
			this.textUsername.Location = new System.Drawing.Point(340, 40);
			this.textUsername.Name = "textUsername";
			this.textUsername.Size = new System.Drawing.Size(120, 21);
			this.textUsername.TabIndex = 3;
			// 
			// labelUsername
			// 
			this.labelUsername.AutoSize = true;
			this.labelUsername.Location = new System.Drawing.Point(260, 42);
			this.labelUsername.MinimumSize = new System.Drawing.Size(75, 20);
			this.labelUsername.Name = "labelUsername";
			this.labelUsername.Size = new System.Drawing.Size(75, 20);
			this.labelUsername.TabIndex = 2;
			this.labelUsername.Text = "Username";
			// 
			// textExtension
			// 
			this.textExtension.Location = new System.Drawing.Point(110, 40);
			this.textExtension.Name = "textExtension";
			this.textExtension.Size = new System.Drawing.Size(120, 21);
			this.textExtension.TabIndex = 1;
			// 
			// labelExtension
			// 
			this.labelExtension.AutoSize = true;
			this.labelExtension.Location = new System.Drawing.Point(30, 42);
			this.labelExtension.MinimumSize = new System.Drawing.Size(75, 20);
			this.labelExtension.Name = "labelExtension";
			this.labelExtension.Size = new System.Drawing.Size(75, 20);
			this.labelExtension.TabIndex = 0;
			this.labelExtension.Text = "Extension";
			// 
			// buttonApply
			// 
			this.buttonApply.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(222)));
			this.buttonApply.Location = new System.Drawing.Point(340, 516);
			this.buttonApply.MinimumSize = new System.Drawing.Size(100, 30);
			this.buttonApply.Name = "buttonApply";
			this.buttonApply.Size = new System.Drawing.Size(100, 30);
			this.buttonApply.TabIndex = 4;
			this.buttonApply.Text = "Apply";
			this.buttonApply.UseVisualStyleBackColor = true;
			this.buttonApply.Click += new System.EventHandler(this.buttonApply_Click);
			// 
			// buttonCancel
			// 
			this.buttonCancel.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(222)));
			this.buttonCancel.Location = new System.Drawing.Point(220, 516);
			this.buttonCancel.MinimumSize = new System.Drawing.Size(100, 30);
			this.buttonCancel.Name = "buttonCancel";
			this.buttonCancel.Size = new System.Drawing.Size(100, 30);
			this.buttonCancel.TabIndex = 3;
			this.buttonCancel.Text = "Cancel";
			this.buttonCancel.UseVisualStyleBackColor = true;
			this.buttonCancel.Click += new System.EventHandler(this.buttonCancel_Click);
			// 
			// buttonOK
			// 
			this.buttonOK.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(222)));
			this.buttonOK.Location = new System.Drawing.Point(100, 516);
			this.buttonOK.MinimumSize = new System.Drawing.Size(100, 30);
			this.buttonOK.Name = "buttonOK";
			this.buttonOK.Size = new System.Drawing.Size(100, 30);
			this.buttonOK.TabIndex = 2;
			this.buttonOK.Text = "OK";
			this.buttonOK.UseVisualStyleBackColor = true;
			this.buttonOK.Click += new System.EventHandler(this.buttonOK_Click);
			// 
			// groupConnect
			// 
			this.groupConnect.Controls.Add(this.label3);
			this.groupConnect.Controls.Add(this.textExtenEnded);
			this.groupConnect.Controls.Add(this.labelExtenEnded);
			this.groupConnect.Controls.Add(this.textExtenBegin);
			this.groupConnect.Controls.Add(this.labelExtenBegin);
			this.groupConnect.Controls.Add(this.textLimit);
			this.groupConnect.Controls.Add(this.labelLimit);
			this.groupConnect.Controls.Add(this.textFilter);
			this.groupConnect.Controls.Add(this.labelFilter);
			this.groupConnect.Controls.Add(this.checkActive);
			this.groupConnect.Controls.Add(this.textSearch);
			this.groupConnect.Controls.Add(this.labelSearch);
			this.groupConnect.Controls.Add(this.textPassword);
			this.groupConnect.Controls.Add(this.labelPassword);
			this.groupConnect.Controls.Add(this.textLogin);
			this.groupConnect.Controls.Add(this.labelLogin);
			this.groupConnect.Controls.Add(this.textServer);
			this.groupConnect.Controls.Add(this.labelServer);
			this.groupConnect.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((System.Byte)(222)));
			this.groupConnect.Location = new System.Drawing.Point(25, 30);
			this.groupConnect.Name = "groupConnect";
			this.groupConnect.Size = new System.Drawing.Size(485, 275);
			this.groupConnect.TabIndex = 0;
			this.groupConnect.TabStop = false;
			this.groupConnect.Text = " Asynchronous Connect ";
			// 
			// label3
			// 
			this.label3.AutoSize = true;
			this.label3.Location = new System.Drawing.Point(377, 232);
			this.label3.Name = "label3";
			this.label3.Size = new System.Drawing.Size(73, 15);
			this.label3.TabIndex = 17;
			this.label3.Text = "( Diff < 100 )";
			// 
			// textExtenEnded
			// 
			this.textExtenEnded.Location = new System.Drawing.Point(310, 230);
			this.textExtenEnded.Name = "textExtenEnded";
			this.textExtenEnded.Size = new System.Drawing.Size(60, 21);
			this.textExtenEnded.TabIndex = 16;
			// 
			// labelExtenEnded
			// 
			this.labelExtenEnded.AutoSize = true;
			this.labelExtenEnded.Location = new System.Drawing.Point(260, 232);
			this.labelExtenEnded.Name = "labelExtenEnded";
			this.labelExtenEnded.Size = new System.Drawing.Size(23, 15);
			this.labelExtenEnded.TabIndex = 15;
			this.labelExtenEnded.Text = "TO";
			// 
			// textExtenBegin
			// 
			this.textExtenBegin.Location = new System.Drawing.Point(175, 230);
			this.textExtenBegin.Name = "textExtenBegin";
			this.textExtenBegin.Size = new System.Drawing.Size(60, 21);
			this.textExtenBegin.TabIndex = 14;
			// 
			// labelExtenBegin
			// 
			this.labelExtenBegin.AutoSize = true;
			this.labelExtenBegin.Location = new System.Drawing.Point(30, 232);
			this.labelExtenBegin.MinimumSize = new System.Drawing.Size(140, 20);
			this.labelExtenBegin.Name = "labelExtenBegin";
			this.labelExtenBegin.Size = new System.Drawing.Size(140, 20);
			this.labelExtenBegin.TabIndex = 13;
			this.labelExtenBegin.Text = "Search Extension Form";
			// 
			// textLimit
			// 
			this.textLimit.Location = new System.Drawing.Point(320, 140);
			this.textLimit.Name = "textLimit";
			this.textLimit.Size = new System.Drawing.Size(130, 21);
			this.textLimit.TabIndex = 8;
			// 
			// labelLimit
			// 
			this.labelLimit.AutoSize = true;
			this.labelLimit.Location = new System.Drawing.Point(250, 144);
			this.labelLimit.MinimumSize = new System.Drawing.Size(65, 20);
			this.labelLimit.Name = "labelLimit";
			this.labelLimit.Size = new System.Drawing.Size(65, 20);
			this.labelLimit.TabIndex = 7;
			this.labelLimit.Text = "Size Limit";
			// 
			// textFilter
			// 
			this.textFilter.Location = new System.Drawing.Point(110, 170);
			this.textFilter.Name = "textFilter";
			this.textFilter.Size = new System.Drawing.Size(340, 21);
			this.textFilter.TabIndex = 10;
			// 
			// labelFilter
			// 
			this.labelFilter.AutoSize = true;
			this.labelFilter.Location = new System.Drawing.Point(30, 172);
			this.labelFilter.Name = "labelFilter";
			this.labelFilter.Size = new System.Drawing.Size(62, 15);
			this.labelFilter.TabIndex = 9;
			this.labelFilter.Text = "( &&  Filter )";
			// 
			// checkActive
			// 
			this.checkActive.AutoSize = true;
			this.checkActive.Location = new System.Drawing.Point(34, 40);
			this.checkActive.Name = "checkActive";
			this.checkActive.Size = new System.Drawing.Size(66, 19);
			this.checkActive.TabIndex = 0;
			this.checkActive.Text = "ON AIR";
			this.checkActive.UseVisualStyleBackColor = true;
			// 
			// textSearch
			// 
			this.textSearch.Location = new System.Drawing.Point(110, 200);
			this.textSearch.Name = "textSearch";
			this.textSearch.Size = new System.Drawing.Size(340, 21);
			this.textSearch.TabIndex = 12;
			// 
			// labelSearch
			// 
			this.labelSearch.AutoSize = true;
			this.labelSearch.Location = new System.Drawing.Point(30, 202);
			this.labelSearch.Name = "labelSearch";
			this.labelSearch.Size = new System.Drawing.Size(67, 15);
			this.labelSearch.TabIndex = 11;
			this.labelSearch.Text = "DN Search";
			// 
			// textPassword
			// 
			this.textPassword.Location = new System.Drawing.Point(110, 140);
			this.textPassword.Name = "textPassword";
			this.textPassword.Size = new System.Drawing.Size(120, 21);
			this.textPassword.TabIndex = 6;
			this.textPassword.UseSystemPasswordChar = true;
			// 
			// labelPassword
			// 
			this.labelPassword.AutoSize = true;
			this.labelPassword.Location = new System.Drawing.Point(30, 142);
			this.labelPassword.Name = "labelPassword";
			this.labelPassword.Size = new System.Drawing.Size(61, 15);
			this.labelPassword.TabIndex = 5;
			this.labelPassword.Text = "Password";
			// 
			// textLogin
			// 
			this.textLogin.Location = new System.Drawing.Point(110, 110);
			this.textLogin.Name = "textLogin";
			this.textLogin.Size = new System.Drawing.Size(340, 21);
			this.textLogin.TabIndex = 4;
			// 
			// labelLogin
			// 
			this.labelLogin.AutoSize = true;
			this.labelLogin.Location = new System.Drawing.Point(30, 112);
			this.labelLogin.Name = "labelLogin";
			this.labelLogin.Size = new System.Drawing.Size(65, 15);
			this.labelLogin.TabIndex = 3;
			this.labelLogin.Text = "Username";
			// 
			// textServer
			// 
			this.textServer.Location = new System.Drawing.Point(110, 80);
			this.textServer.Name = "textServer";
			this.textServer.Size = new System.Drawing.Size(340, 21);
			this.textServer.TabIndex = 2;
			// 
			// labelServer
			// 
			this.labelServer.AutoSize = true;
			this.labelServer.Location = new System.Drawing.Point(30, 82);
			this.labelServer.Name = "labelServer";
			this.labelServer.Size = new System.Drawing.Size(42, 15);
			this.labelServer.TabIndex = 1;
			this.labelServer.Text = "Server";
			// 
			// SearchAdvance
			// 
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.Controls.Add(this.groupAttribute);
			this.Controls.Add(this.buttonApply);
			this.Controls.Add(this.buttonCancel);
			this.Controls.Add(this.buttonOK);
			this.Controls.Add(this.groupConnect);
			this.MinimumSize = new System.Drawing.Size(540, 565);
			this.Name = "SearchAdvance";
			this.Size = new System.Drawing.Size(540, 565);
			this.groupAttribute.ResumeLayout(false);
			this.groupAttribute.PerformLayout();
			this.groupConnect.ResumeLayout(false);
			this.groupConnect.PerformLayout();
			this.ResumeLayout(false);

		}
		#endregion
	}
}
