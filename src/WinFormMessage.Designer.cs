namespace WinForm
{
    partial class WinFormMessage
    {
        /// <summary>
        /// 必要なデザイナー変数です。
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// 使用中のリソースをすべてクリーンアップします。
        /// </summary>
        /// <param name="disposing">マネージ リソースが破棄される場合 true、破棄されない場合は false です。</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows フォーム デザイナーで生成されたコード

        /// <summary>
        /// デザイナー サポートに必要なメソッドです。このメソッドの内容を
        /// コード エディターで変更しないでください。
        /// </summary>
        private void InitializeComponent()
        {
            this.button_OKCancel_Question = new System.Windows.Forms.Button();
            this.button_OKCancel_Asterisk = new System.Windows.Forms.Button();
            this.button_OKCancel_Error = new System.Windows.Forms.Button();
            this.button_OKCancel_Exclamation = new System.Windows.Forms.Button();
            this.button_OKCancel_Hand = new System.Windows.Forms.Button();
            this.button_OKCancel_Information = new System.Windows.Forms.Button();
            this.button_OKCancel_None = new System.Windows.Forms.Button();
            this.button_OKCancel_Stop = new System.Windows.Forms.Button();
            this.button_OKCancel_Warning = new System.Windows.Forms.Button();
            this.button_AbortRetryIgnore_Warning = new System.Windows.Forms.Button();
            this.button_AbortRetryIgnore_Stop = new System.Windows.Forms.Button();
            this.button_AbortRetryIgnore_None = new System.Windows.Forms.Button();
            this.button_AbortRetryIgnore_Information = new System.Windows.Forms.Button();
            this.button_AbortRetryIgnore_Hand = new System.Windows.Forms.Button();
            this.button_AbortRetryIgnore_Exclamation = new System.Windows.Forms.Button();
            this.button_AbortRetryIgnore_Error = new System.Windows.Forms.Button();
            this.button_AbortRetryIgnore_Asterisk = new System.Windows.Forms.Button();
            this.button_AbortRetryIgnore_Question = new System.Windows.Forms.Button();
            this.button_OK_Warning = new System.Windows.Forms.Button();
            this.button_OK_Stop = new System.Windows.Forms.Button();
            this.button_OK_None = new System.Windows.Forms.Button();
            this.button_OK_Information = new System.Windows.Forms.Button();
            this.button_OK_Hand = new System.Windows.Forms.Button();
            this.button_OK_Exclamation = new System.Windows.Forms.Button();
            this.button_OK_Error = new System.Windows.Forms.Button();
            this.button_OK_Asterisk = new System.Windows.Forms.Button();
            this.button_OK_Question = new System.Windows.Forms.Button();
            this.button_RetryCancel_Warning = new System.Windows.Forms.Button();
            this.button_RetryCancel_Stop = new System.Windows.Forms.Button();
            this.button_RetryCancel_None = new System.Windows.Forms.Button();
            this.button_RetryCancel_Information = new System.Windows.Forms.Button();
            this.button_RetryCancel_Hand = new System.Windows.Forms.Button();
            this.button_RetryCancel_Exclamation = new System.Windows.Forms.Button();
            this.button_RetryCancel_Error = new System.Windows.Forms.Button();
            this.button_RetryCancel_Asterisk = new System.Windows.Forms.Button();
            this.button_RetryCancel_Question = new System.Windows.Forms.Button();
            this.button_YesNo_Warning = new System.Windows.Forms.Button();
            this.button_YesNo_Stop = new System.Windows.Forms.Button();
            this.button_YesNo_None = new System.Windows.Forms.Button();
            this.button_YesNo_Information = new System.Windows.Forms.Button();
            this.button_YesNo_Hand = new System.Windows.Forms.Button();
            this.button_YesNo_Exclamation = new System.Windows.Forms.Button();
            this.button_YesNo_Error = new System.Windows.Forms.Button();
            this.button_YesNo_Asterisk = new System.Windows.Forms.Button();
            this.button_YesNo_Question = new System.Windows.Forms.Button();
            this.button_YesNoCancel_Warning = new System.Windows.Forms.Button();
            this.button_YesNoCancel_Stop = new System.Windows.Forms.Button();
            this.button_YesNoCancel_None = new System.Windows.Forms.Button();
            this.button_YesNoCancel_Information = new System.Windows.Forms.Button();
            this.button_YesNoCancel_Hand = new System.Windows.Forms.Button();
            this.button_YesNoCancel_Exclamation = new System.Windows.Forms.Button();
            this.button_YesNoCancel_Error = new System.Windows.Forms.Button();
            this.button_YesNoCancel_Asterisk = new System.Windows.Forms.Button();
            this.button_YesNoCancel_Question = new System.Windows.Forms.Button();
            this.SuspendLayout();
            // 
            // button_OKCancel_Question
            // 
            this.button_OKCancel_Question.Location = new System.Drawing.Point(188, 67);
            this.button_OKCancel_Question.Name = "button_OKCancel_Question";
            this.button_OKCancel_Question.Size = new System.Drawing.Size(161, 23);
            this.button_OKCancel_Question.TabIndex = 0;
            this.button_OKCancel_Question.Text = "button_OKCancel_Question";
            this.button_OKCancel_Question.UseVisualStyleBackColor = true;
            this.button_OKCancel_Question.Click += new System.EventHandler(this.button_OKCancel_Question_Click);
            // 
            // button_OKCancel_Asterisk
            // 
            this.button_OKCancel_Asterisk.Location = new System.Drawing.Point(12, 22);
            this.button_OKCancel_Asterisk.Name = "button_OKCancel_Asterisk";
            this.button_OKCancel_Asterisk.Size = new System.Drawing.Size(161, 23);
            this.button_OKCancel_Asterisk.TabIndex = 1;
            this.button_OKCancel_Asterisk.Text = "button_OKCancel_Asterisk";
            this.button_OKCancel_Asterisk.UseVisualStyleBackColor = true;
            this.button_OKCancel_Asterisk.Click += new System.EventHandler(this.button_OKCancel_Asterisk_Click);
            // 
            // button_OKCancel_Error
            // 
            this.button_OKCancel_Error.Location = new System.Drawing.Point(188, 22);
            this.button_OKCancel_Error.Name = "button_OKCancel_Error";
            this.button_OKCancel_Error.Size = new System.Drawing.Size(161, 23);
            this.button_OKCancel_Error.TabIndex = 2;
            this.button_OKCancel_Error.Text = "button_OKCancel_Error";
            this.button_OKCancel_Error.UseVisualStyleBackColor = true;
            this.button_OKCancel_Error.Click += new System.EventHandler(this.button_OKCancel_Error_Click);
            // 
            // button_OKCancel_Exclamation
            // 
            this.button_OKCancel_Exclamation.Location = new System.Drawing.Point(374, 22);
            this.button_OKCancel_Exclamation.Name = "button_OKCancel_Exclamation";
            this.button_OKCancel_Exclamation.Size = new System.Drawing.Size(161, 23);
            this.button_OKCancel_Exclamation.TabIndex = 3;
            this.button_OKCancel_Exclamation.Text = "button_OKCancel_Exclamation";
            this.button_OKCancel_Exclamation.UseVisualStyleBackColor = true;
            this.button_OKCancel_Exclamation.Click += new System.EventHandler(this.button_OKCancel_Exclamation_Click);
            // 
            // button_OKCancel_Hand
            // 
            this.button_OKCancel_Hand.Location = new System.Drawing.Point(558, 22);
            this.button_OKCancel_Hand.Name = "button_OKCancel_Hand";
            this.button_OKCancel_Hand.Size = new System.Drawing.Size(161, 23);
            this.button_OKCancel_Hand.TabIndex = 4;
            this.button_OKCancel_Hand.Text = "button_OKCancel_Hand";
            this.button_OKCancel_Hand.UseVisualStyleBackColor = true;
            this.button_OKCancel_Hand.Click += new System.EventHandler(this.button_OKCancel_Hand_Click);
            // 
            // button_OKCancel_Information
            // 
            this.button_OKCancel_Information.Location = new System.Drawing.Point(743, 22);
            this.button_OKCancel_Information.Name = "button_OKCancel_Information";
            this.button_OKCancel_Information.Size = new System.Drawing.Size(178, 23);
            this.button_OKCancel_Information.TabIndex = 5;
            this.button_OKCancel_Information.Text = "button_OKCancel_Information";
            this.button_OKCancel_Information.UseVisualStyleBackColor = true;
            this.button_OKCancel_Information.Click += new System.EventHandler(this.button_OKCancel_Information_Click);
            // 
            // button_OKCancel_None
            // 
            this.button_OKCancel_None.Location = new System.Drawing.Point(12, 67);
            this.button_OKCancel_None.Name = "button_OKCancel_None";
            this.button_OKCancel_None.Size = new System.Drawing.Size(161, 23);
            this.button_OKCancel_None.TabIndex = 6;
            this.button_OKCancel_None.Text = "button_OKCancel_None";
            this.button_OKCancel_None.UseVisualStyleBackColor = true;
            this.button_OKCancel_None.Click += new System.EventHandler(this.button_OKCancel_None_Click);
            // 
            // button_OKCancel_Stop
            // 
            this.button_OKCancel_Stop.Location = new System.Drawing.Point(374, 67);
            this.button_OKCancel_Stop.Name = "button_OKCancel_Stop";
            this.button_OKCancel_Stop.Size = new System.Drawing.Size(161, 23);
            this.button_OKCancel_Stop.TabIndex = 7;
            this.button_OKCancel_Stop.Text = "button_OKCancel_Stop";
            this.button_OKCancel_Stop.UseVisualStyleBackColor = true;
            this.button_OKCancel_Stop.Click += new System.EventHandler(this.button_OKCancel_Stop_Click);
            // 
            // button_OKCancel_Warning
            // 
            this.button_OKCancel_Warning.Location = new System.Drawing.Point(558, 67);
            this.button_OKCancel_Warning.Name = "button_OKCancel_Warning";
            this.button_OKCancel_Warning.Size = new System.Drawing.Size(161, 23);
            this.button_OKCancel_Warning.TabIndex = 8;
            this.button_OKCancel_Warning.Text = "button_OKCancel_Warning";
            this.button_OKCancel_Warning.UseVisualStyleBackColor = true;
            this.button_OKCancel_Warning.Click += new System.EventHandler(this.button_OKCancel_Warning_Click);
            // 
            // button_AbortRetryIgnore_Warning
            // 
            this.button_AbortRetryIgnore_Warning.Location = new System.Drawing.Point(12, 215);
            this.button_AbortRetryIgnore_Warning.Name = "button_AbortRetryIgnore_Warning";
            this.button_AbortRetryIgnore_Warning.Size = new System.Drawing.Size(207, 23);
            this.button_AbortRetryIgnore_Warning.TabIndex = 17;
            this.button_AbortRetryIgnore_Warning.Text = "button_AbortRetryIgnore_Warning";
            this.button_AbortRetryIgnore_Warning.UseVisualStyleBackColor = true;
            this.button_AbortRetryIgnore_Warning.Click += new System.EventHandler(this.button_AbortRetryIgnore_Warning_Click);
            // 
            // button_AbortRetryIgnore_Stop
            // 
            this.button_AbortRetryIgnore_Stop.Location = new System.Drawing.Point(647, 169);
            this.button_AbortRetryIgnore_Stop.Name = "button_AbortRetryIgnore_Stop";
            this.button_AbortRetryIgnore_Stop.Size = new System.Drawing.Size(183, 23);
            this.button_AbortRetryIgnore_Stop.TabIndex = 16;
            this.button_AbortRetryIgnore_Stop.Text = "button_AbortRetryIgnore_Stop";
            this.button_AbortRetryIgnore_Stop.UseVisualStyleBackColor = true;
            this.button_AbortRetryIgnore_Stop.Click += new System.EventHandler(this.button_AbortRetryIgnore_Stop_Click);
            // 
            // button_AbortRetryIgnore_None
            // 
            this.button_AbortRetryIgnore_None.Location = new System.Drawing.Point(244, 169);
            this.button_AbortRetryIgnore_None.Name = "button_AbortRetryIgnore_None";
            this.button_AbortRetryIgnore_None.Size = new System.Drawing.Size(181, 23);
            this.button_AbortRetryIgnore_None.TabIndex = 15;
            this.button_AbortRetryIgnore_None.Text = "button_AbortRetryIgnore_None";
            this.button_AbortRetryIgnore_None.UseVisualStyleBackColor = true;
            this.button_AbortRetryIgnore_None.Click += new System.EventHandler(this.button_AbortRetryIgnore_None_Click);
            // 
            // button_AbortRetryIgnore_Information
            // 
            this.button_AbortRetryIgnore_Information.Location = new System.Drawing.Point(12, 169);
            this.button_AbortRetryIgnore_Information.Name = "button_AbortRetryIgnore_Information";
            this.button_AbortRetryIgnore_Information.Size = new System.Drawing.Size(226, 23);
            this.button_AbortRetryIgnore_Information.TabIndex = 14;
            this.button_AbortRetryIgnore_Information.Text = "button_AbortRetryIgnore_Information";
            this.button_AbortRetryIgnore_Information.UseVisualStyleBackColor = true;
            this.button_AbortRetryIgnore_Information.Click += new System.EventHandler(this.button_AbortRetryIgnore_Information_Click);
            // 
            // button_AbortRetryIgnore_Hand
            // 
            this.button_AbortRetryIgnore_Hand.Location = new System.Drawing.Point(647, 123);
            this.button_AbortRetryIgnore_Hand.Name = "button_AbortRetryIgnore_Hand";
            this.button_AbortRetryIgnore_Hand.Size = new System.Drawing.Size(183, 23);
            this.button_AbortRetryIgnore_Hand.TabIndex = 13;
            this.button_AbortRetryIgnore_Hand.Text = "button_AbortRetryIgnore_Hand";
            this.button_AbortRetryIgnore_Hand.UseVisualStyleBackColor = true;
            this.button_AbortRetryIgnore_Hand.Click += new System.EventHandler(this.button_AbortRetryIgnore_Hand_Click);
            // 
            // button_AbortRetryIgnore_Exclamation
            // 
            this.button_AbortRetryIgnore_Exclamation.Location = new System.Drawing.Point(417, 123);
            this.button_AbortRetryIgnore_Exclamation.Name = "button_AbortRetryIgnore_Exclamation";
            this.button_AbortRetryIgnore_Exclamation.Size = new System.Drawing.Size(224, 23);
            this.button_AbortRetryIgnore_Exclamation.TabIndex = 12;
            this.button_AbortRetryIgnore_Exclamation.Text = "button_AbortRetryIgnore_Exclamation";
            this.button_AbortRetryIgnore_Exclamation.UseVisualStyleBackColor = true;
            this.button_AbortRetryIgnore_Exclamation.Click += new System.EventHandler(this.button_AbortRetryIgnore_Exclamation_Click);
            // 
            // button_AbortRetryIgnore_Error
            // 
            this.button_AbortRetryIgnore_Error.Location = new System.Drawing.Point(225, 123);
            this.button_AbortRetryIgnore_Error.Name = "button_AbortRetryIgnore_Error";
            this.button_AbortRetryIgnore_Error.Size = new System.Drawing.Size(186, 23);
            this.button_AbortRetryIgnore_Error.TabIndex = 11;
            this.button_AbortRetryIgnore_Error.Text = "button_AbortRetryIgnore_Error";
            this.button_AbortRetryIgnore_Error.UseVisualStyleBackColor = true;
            this.button_AbortRetryIgnore_Error.Click += new System.EventHandler(this.button_AbortRetryIgnore_Error_Click);
            // 
            // button_AbortRetryIgnore_Asterisk
            // 
            this.button_AbortRetryIgnore_Asterisk.Location = new System.Drawing.Point(12, 123);
            this.button_AbortRetryIgnore_Asterisk.Name = "button_AbortRetryIgnore_Asterisk";
            this.button_AbortRetryIgnore_Asterisk.Size = new System.Drawing.Size(207, 23);
            this.button_AbortRetryIgnore_Asterisk.TabIndex = 10;
            this.button_AbortRetryIgnore_Asterisk.Text = "button_AbortRetryIgnore_Asterisk";
            this.button_AbortRetryIgnore_Asterisk.UseVisualStyleBackColor = true;
            this.button_AbortRetryIgnore_Asterisk.Click += new System.EventHandler(this.button_AbortRetryIgnore_Asterisk_Click);
            // 
            // button_AbortRetryIgnore_Question
            // 
            this.button_AbortRetryIgnore_Question.Location = new System.Drawing.Point(431, 169);
            this.button_AbortRetryIgnore_Question.Name = "button_AbortRetryIgnore_Question";
            this.button_AbortRetryIgnore_Question.Size = new System.Drawing.Size(210, 23);
            this.button_AbortRetryIgnore_Question.TabIndex = 9;
            this.button_AbortRetryIgnore_Question.Text = "button_AbortRetryIgnore_Question";
            this.button_AbortRetryIgnore_Question.UseVisualStyleBackColor = true;
            this.button_AbortRetryIgnore_Question.Click += new System.EventHandler(this.button_AbortRetryIgnore_Question_Click);
            // 
            // button_OK_Warning
            // 
            this.button_OK_Warning.Location = new System.Drawing.Point(558, 312);
            this.button_OK_Warning.Name = "button_OK_Warning";
            this.button_OK_Warning.Size = new System.Drawing.Size(161, 23);
            this.button_OK_Warning.TabIndex = 26;
            this.button_OK_Warning.Text = "button_OK_Warning";
            this.button_OK_Warning.UseVisualStyleBackColor = true;
            this.button_OK_Warning.Click += new System.EventHandler(this.button_OK_Warning_Click);
            // 
            // button_OK_Stop
            // 
            this.button_OK_Stop.Location = new System.Drawing.Point(374, 312);
            this.button_OK_Stop.Name = "button_OK_Stop";
            this.button_OK_Stop.Size = new System.Drawing.Size(161, 23);
            this.button_OK_Stop.TabIndex = 25;
            this.button_OK_Stop.Text = "button_OK_Stop";
            this.button_OK_Stop.UseVisualStyleBackColor = true;
            this.button_OK_Stop.Click += new System.EventHandler(this.button_OK_Stop_Click);
            // 
            // button_OK_None
            // 
            this.button_OK_None.Location = new System.Drawing.Point(12, 312);
            this.button_OK_None.Name = "button_OK_None";
            this.button_OK_None.Size = new System.Drawing.Size(161, 23);
            this.button_OK_None.TabIndex = 24;
            this.button_OK_None.Text = "button_OK_None";
            this.button_OK_None.UseVisualStyleBackColor = true;
            this.button_OK_None.Click += new System.EventHandler(this.button_OK_None_Click);
            // 
            // button_OK_Information
            // 
            this.button_OK_Information.Location = new System.Drawing.Point(743, 267);
            this.button_OK_Information.Name = "button_OK_Information";
            this.button_OK_Information.Size = new System.Drawing.Size(178, 23);
            this.button_OK_Information.TabIndex = 23;
            this.button_OK_Information.Text = "button_OK_Information";
            this.button_OK_Information.UseVisualStyleBackColor = true;
            this.button_OK_Information.Click += new System.EventHandler(this.button_OK_Information_Click);
            // 
            // button_OK_Hand
            // 
            this.button_OK_Hand.Location = new System.Drawing.Point(558, 267);
            this.button_OK_Hand.Name = "button_OK_Hand";
            this.button_OK_Hand.Size = new System.Drawing.Size(161, 23);
            this.button_OK_Hand.TabIndex = 22;
            this.button_OK_Hand.Text = "button_OK_Hand";
            this.button_OK_Hand.UseVisualStyleBackColor = true;
            this.button_OK_Hand.Click += new System.EventHandler(this.button_OK_Hand_Click);
            // 
            // button_OK_Exclamation
            // 
            this.button_OK_Exclamation.Location = new System.Drawing.Point(374, 267);
            this.button_OK_Exclamation.Name = "button_OK_Exclamation";
            this.button_OK_Exclamation.Size = new System.Drawing.Size(161, 23);
            this.button_OK_Exclamation.TabIndex = 21;
            this.button_OK_Exclamation.Text = "button_OK_Exclamation";
            this.button_OK_Exclamation.UseVisualStyleBackColor = true;
            this.button_OK_Exclamation.Click += new System.EventHandler(this.button_OK_Exclamation_Click);
            // 
            // button_OK_Error
            // 
            this.button_OK_Error.Location = new System.Drawing.Point(188, 267);
            this.button_OK_Error.Name = "button_OK_Error";
            this.button_OK_Error.Size = new System.Drawing.Size(161, 23);
            this.button_OK_Error.TabIndex = 20;
            this.button_OK_Error.Text = "button_OK_Error";
            this.button_OK_Error.UseVisualStyleBackColor = true;
            this.button_OK_Error.Click += new System.EventHandler(this.button_OK_Error_Click);
            // 
            // button_OK_Asterisk
            // 
            this.button_OK_Asterisk.Location = new System.Drawing.Point(12, 267);
            this.button_OK_Asterisk.Name = "button_OK_Asterisk";
            this.button_OK_Asterisk.Size = new System.Drawing.Size(161, 23);
            this.button_OK_Asterisk.TabIndex = 19;
            this.button_OK_Asterisk.Text = "button_OK_Asterisk";
            this.button_OK_Asterisk.UseVisualStyleBackColor = true;
            this.button_OK_Asterisk.Click += new System.EventHandler(this.button_OK_Asterisk_Click);
            // 
            // button_OK_Question
            // 
            this.button_OK_Question.Location = new System.Drawing.Point(188, 312);
            this.button_OK_Question.Name = "button_OK_Question";
            this.button_OK_Question.Size = new System.Drawing.Size(161, 23);
            this.button_OK_Question.TabIndex = 18;
            this.button_OK_Question.Text = "button_OK_Question";
            this.button_OK_Question.UseVisualStyleBackColor = true;
            this.button_OK_Question.Click += new System.EventHandler(this.button_OK_Question_Click);
            // 
            // button_RetryCancel_Warning
            // 
            this.button_RetryCancel_Warning.Location = new System.Drawing.Point(735, 409);
            this.button_RetryCancel_Warning.Name = "button_RetryCancel_Warning";
            this.button_RetryCancel_Warning.Size = new System.Drawing.Size(173, 23);
            this.button_RetryCancel_Warning.TabIndex = 35;
            this.button_RetryCancel_Warning.Text = "button_RetryCancel_Warning";
            this.button_RetryCancel_Warning.UseVisualStyleBackColor = true;
            this.button_RetryCancel_Warning.Click += new System.EventHandler(this.button_RetryCancel_Warning_Click);
            // 
            // button_RetryCancel_Stop
            // 
            this.button_RetryCancel_Stop.Location = new System.Drawing.Point(568, 409);
            this.button_RetryCancel_Stop.Name = "button_RetryCancel_Stop";
            this.button_RetryCancel_Stop.Size = new System.Drawing.Size(161, 23);
            this.button_RetryCancel_Stop.TabIndex = 34;
            this.button_RetryCancel_Stop.Text = "button_RetryCancel_Stop";
            this.button_RetryCancel_Stop.UseVisualStyleBackColor = true;
            this.button_RetryCancel_Stop.Click += new System.EventHandler(this.button_RetryCancel_Stop_Click);
            // 
            // button_RetryCancel_None
            // 
            this.button_RetryCancel_None.Location = new System.Drawing.Point(217, 409);
            this.button_RetryCancel_None.Name = "button_RetryCancel_None";
            this.button_RetryCancel_None.Size = new System.Drawing.Size(161, 23);
            this.button_RetryCancel_None.TabIndex = 33;
            this.button_RetryCancel_None.Text = "button_RetryCancel_None";
            this.button_RetryCancel_None.UseVisualStyleBackColor = true;
            this.button_RetryCancel_None.Click += new System.EventHandler(this.button_RetryCancel_None_Click);
            // 
            // button_RetryCancel_Information
            // 
            this.button_RetryCancel_Information.Location = new System.Drawing.Point(12, 409);
            this.button_RetryCancel_Information.Name = "button_RetryCancel_Information";
            this.button_RetryCancel_Information.Size = new System.Drawing.Size(199, 23);
            this.button_RetryCancel_Information.TabIndex = 32;
            this.button_RetryCancel_Information.Text = "button_RetryCancel_Information";
            this.button_RetryCancel_Information.UseVisualStyleBackColor = true;
            this.button_RetryCancel_Information.Click += new System.EventHandler(this.button_RetryCancel_Information_Click);
            // 
            // button_RetryCancel_Hand
            // 
            this.button_RetryCancel_Hand.Location = new System.Drawing.Point(568, 364);
            this.button_RetryCancel_Hand.Name = "button_RetryCancel_Hand";
            this.button_RetryCancel_Hand.Size = new System.Drawing.Size(161, 23);
            this.button_RetryCancel_Hand.TabIndex = 31;
            this.button_RetryCancel_Hand.Text = "button_RetryCancel_Hand";
            this.button_RetryCancel_Hand.UseVisualStyleBackColor = true;
            this.button_RetryCancel_Hand.Click += new System.EventHandler(this.button_RetryCancel_Hand_Click);
            // 
            // button_RetryCancel_Exclamation
            // 
            this.button_RetryCancel_Exclamation.Location = new System.Drawing.Point(364, 364);
            this.button_RetryCancel_Exclamation.Name = "button_RetryCancel_Exclamation";
            this.button_RetryCancel_Exclamation.Size = new System.Drawing.Size(198, 23);
            this.button_RetryCancel_Exclamation.TabIndex = 30;
            this.button_RetryCancel_Exclamation.Text = "button_RetryCancel_Exclamation";
            this.button_RetryCancel_Exclamation.UseVisualStyleBackColor = true;
            this.button_RetryCancel_Exclamation.Click += new System.EventHandler(this.button_RetryCancel_Exclamation_Click);
            // 
            // button_RetryCancel_Error
            // 
            this.button_RetryCancel_Error.Location = new System.Drawing.Point(197, 364);
            this.button_RetryCancel_Error.Name = "button_RetryCancel_Error";
            this.button_RetryCancel_Error.Size = new System.Drawing.Size(161, 23);
            this.button_RetryCancel_Error.TabIndex = 29;
            this.button_RetryCancel_Error.Text = "button_RetryCancel_Error";
            this.button_RetryCancel_Error.UseVisualStyleBackColor = true;
            this.button_RetryCancel_Error.Click += new System.EventHandler(this.button_RetryCancel_Error_Click);
            // 
            // button_RetryCancel_Asterisk
            // 
            this.button_RetryCancel_Asterisk.Location = new System.Drawing.Point(12, 364);
            this.button_RetryCancel_Asterisk.Name = "button_RetryCancel_Asterisk";
            this.button_RetryCancel_Asterisk.Size = new System.Drawing.Size(179, 23);
            this.button_RetryCancel_Asterisk.TabIndex = 28;
            this.button_RetryCancel_Asterisk.Text = "button_RetryCancel_Asterisk";
            this.button_RetryCancel_Asterisk.UseVisualStyleBackColor = true;
            this.button_RetryCancel_Asterisk.Click += new System.EventHandler(this.button_RetryCancel_Asterisk_Click);
            // 
            // button_RetryCancel_Question
            // 
            this.button_RetryCancel_Question.Location = new System.Drawing.Point(383, 409);
            this.button_RetryCancel_Question.Name = "button_RetryCancel_Question";
            this.button_RetryCancel_Question.Size = new System.Drawing.Size(179, 23);
            this.button_RetryCancel_Question.TabIndex = 27;
            this.button_RetryCancel_Question.Text = "button_RetryCancel_Question";
            this.button_RetryCancel_Question.UseVisualStyleBackColor = true;
            this.button_RetryCancel_Question.Click += new System.EventHandler(this.button_RetryCancel_Question_Click);
            // 
            // button_YesNo_Warning
            // 
            this.button_YesNo_Warning.Location = new System.Drawing.Point(558, 507);
            this.button_YesNo_Warning.Name = "button_YesNo_Warning";
            this.button_YesNo_Warning.Size = new System.Drawing.Size(161, 23);
            this.button_YesNo_Warning.TabIndex = 44;
            this.button_YesNo_Warning.Text = "button_YesNo_Warning";
            this.button_YesNo_Warning.UseVisualStyleBackColor = true;
            this.button_YesNo_Warning.Click += new System.EventHandler(this.button_YesNo_Warning_Click);
            // 
            // button_YesNo_Stop
            // 
            this.button_YesNo_Stop.Location = new System.Drawing.Point(374, 507);
            this.button_YesNo_Stop.Name = "button_YesNo_Stop";
            this.button_YesNo_Stop.Size = new System.Drawing.Size(161, 23);
            this.button_YesNo_Stop.TabIndex = 43;
            this.button_YesNo_Stop.Text = "button_YesNo_Stop";
            this.button_YesNo_Stop.UseVisualStyleBackColor = true;
            this.button_YesNo_Stop.Click += new System.EventHandler(this.button_YesNo_Stop_Click);
            // 
            // button_YesNo_None
            // 
            this.button_YesNo_None.Location = new System.Drawing.Point(12, 507);
            this.button_YesNo_None.Name = "button_YesNo_None";
            this.button_YesNo_None.Size = new System.Drawing.Size(161, 23);
            this.button_YesNo_None.TabIndex = 42;
            this.button_YesNo_None.Text = "button_YesNo_None";
            this.button_YesNo_None.UseVisualStyleBackColor = true;
            this.button_YesNo_None.Click += new System.EventHandler(this.button_YesNo_None_Click);
            // 
            // button_YesNo_Information
            // 
            this.button_YesNo_Information.Location = new System.Drawing.Point(743, 462);
            this.button_YesNo_Information.Name = "button_YesNo_Information";
            this.button_YesNo_Information.Size = new System.Drawing.Size(178, 23);
            this.button_YesNo_Information.TabIndex = 41;
            this.button_YesNo_Information.Text = "button_YesNo_Information";
            this.button_YesNo_Information.UseVisualStyleBackColor = true;
            this.button_YesNo_Information.Click += new System.EventHandler(this.button_YesNo_Information_Click);
            // 
            // button_YesNo_Hand
            // 
            this.button_YesNo_Hand.Location = new System.Drawing.Point(558, 462);
            this.button_YesNo_Hand.Name = "button_YesNo_Hand";
            this.button_YesNo_Hand.Size = new System.Drawing.Size(161, 23);
            this.button_YesNo_Hand.TabIndex = 40;
            this.button_YesNo_Hand.Text = "button_YesNo_Hand";
            this.button_YesNo_Hand.UseVisualStyleBackColor = true;
            this.button_YesNo_Hand.Click += new System.EventHandler(this.button_YesNo_Hand_Click);
            // 
            // button_YesNo_Exclamation
            // 
            this.button_YesNo_Exclamation.Location = new System.Drawing.Point(374, 462);
            this.button_YesNo_Exclamation.Name = "button_YesNo_Exclamation";
            this.button_YesNo_Exclamation.Size = new System.Drawing.Size(161, 23);
            this.button_YesNo_Exclamation.TabIndex = 39;
            this.button_YesNo_Exclamation.Text = "button_YesNo_Exclamation";
            this.button_YesNo_Exclamation.UseVisualStyleBackColor = true;
            this.button_YesNo_Exclamation.Click += new System.EventHandler(this.button_YesNo_Exclamation_Click);
            // 
            // button_YesNo_Error
            // 
            this.button_YesNo_Error.Location = new System.Drawing.Point(188, 462);
            this.button_YesNo_Error.Name = "button_YesNo_Error";
            this.button_YesNo_Error.Size = new System.Drawing.Size(161, 23);
            this.button_YesNo_Error.TabIndex = 38;
            this.button_YesNo_Error.Text = "button_YesNo_Error";
            this.button_YesNo_Error.UseVisualStyleBackColor = true;
            this.button_YesNo_Error.Click += new System.EventHandler(this.button_YesNo_Error_Click);
            // 
            // button_YesNo_Asterisk
            // 
            this.button_YesNo_Asterisk.Location = new System.Drawing.Point(12, 462);
            this.button_YesNo_Asterisk.Name = "button_YesNo_Asterisk";
            this.button_YesNo_Asterisk.Size = new System.Drawing.Size(161, 23);
            this.button_YesNo_Asterisk.TabIndex = 37;
            this.button_YesNo_Asterisk.Text = "button_YesNo_Asterisk";
            this.button_YesNo_Asterisk.UseVisualStyleBackColor = true;
            this.button_YesNo_Asterisk.Click += new System.EventHandler(this.button_YesNo_Asterisk_Click);
            // 
            // button_YesNo_Question
            // 
            this.button_YesNo_Question.Location = new System.Drawing.Point(188, 507);
            this.button_YesNo_Question.Name = "button_YesNo_Question";
            this.button_YesNo_Question.Size = new System.Drawing.Size(161, 23);
            this.button_YesNo_Question.TabIndex = 36;
            this.button_YesNo_Question.Text = "button_YesNo_Question";
            this.button_YesNo_Question.UseVisualStyleBackColor = true;
            this.button_YesNo_Question.Click += new System.EventHandler(this.button_YesNo_Question_Click);
            // 
            // button_YesNoCancel_Warning
            // 
            this.button_YesNoCancel_Warning.Location = new System.Drawing.Point(558, 590);
            this.button_YesNoCancel_Warning.Name = "button_YesNoCancel_Warning";
            this.button_YesNoCancel_Warning.Size = new System.Drawing.Size(171, 23);
            this.button_YesNoCancel_Warning.TabIndex = 53;
            this.button_YesNoCancel_Warning.Text = "button_YesNoCancel_Warning";
            this.button_YesNoCancel_Warning.UseVisualStyleBackColor = true;
            this.button_YesNoCancel_Warning.Click += new System.EventHandler(this.button_YesNoCancel_Warning_Click);
            // 
            // button_YesNoCancel_Stop
            // 
            this.button_YesNoCancel_Stop.Location = new System.Drawing.Point(374, 590);
            this.button_YesNoCancel_Stop.Name = "button_YesNoCancel_Stop";
            this.button_YesNoCancel_Stop.Size = new System.Drawing.Size(161, 23);
            this.button_YesNoCancel_Stop.TabIndex = 52;
            this.button_YesNoCancel_Stop.Text = "button_YesNoCancel_Stop";
            this.button_YesNoCancel_Stop.UseVisualStyleBackColor = true;
            this.button_YesNoCancel_Stop.Click += new System.EventHandler(this.button_YesNoCancel_Stop_Click);
            // 
            // button_YesNoCancel_None
            // 
            this.button_YesNoCancel_None.Location = new System.Drawing.Point(12, 590);
            this.button_YesNoCancel_None.Name = "button_YesNoCancel_None";
            this.button_YesNoCancel_None.Size = new System.Drawing.Size(161, 23);
            this.button_YesNoCancel_None.TabIndex = 51;
            this.button_YesNoCancel_None.Text = "button_YesNoCancel_None";
            this.button_YesNoCancel_None.UseVisualStyleBackColor = true;
            this.button_YesNoCancel_None.Click += new System.EventHandler(this.button_YesNoCancel_None_Click);
            // 
            // button_YesNoCancel_Information
            // 
            this.button_YesNoCancel_Information.Location = new System.Drawing.Point(735, 545);
            this.button_YesNoCancel_Information.Name = "button_YesNoCancel_Information";
            this.button_YesNoCancel_Information.Size = new System.Drawing.Size(193, 23);
            this.button_YesNoCancel_Information.TabIndex = 50;
            this.button_YesNoCancel_Information.Text = "button_YesNoCancel_Information";
            this.button_YesNoCancel_Information.UseVisualStyleBackColor = true;
            this.button_YesNoCancel_Information.Click += new System.EventHandler(this.button_YesNoCancel_Information_Click);
            // 
            // button_YesNoCancel_Hand
            // 
            this.button_YesNoCancel_Hand.Location = new System.Drawing.Point(568, 545);
            this.button_YesNoCancel_Hand.Name = "button_YesNoCancel_Hand";
            this.button_YesNoCancel_Hand.Size = new System.Drawing.Size(161, 23);
            this.button_YesNoCancel_Hand.TabIndex = 49;
            this.button_YesNoCancel_Hand.Text = "button_YesNoCancel_Hand";
            this.button_YesNoCancel_Hand.UseVisualStyleBackColor = true;
            this.button_YesNoCancel_Hand.Click += new System.EventHandler(this.button_YesNoCancel_Hand_Click);
            // 
            // button_YesNoCancel_Exclamation
            // 
            this.button_YesNoCancel_Exclamation.Location = new System.Drawing.Point(367, 545);
            this.button_YesNoCancel_Exclamation.Name = "button_YesNoCancel_Exclamation";
            this.button_YesNoCancel_Exclamation.Size = new System.Drawing.Size(195, 23);
            this.button_YesNoCancel_Exclamation.TabIndex = 48;
            this.button_YesNoCancel_Exclamation.Text = "button_YesNoCancel_Exclamation";
            this.button_YesNoCancel_Exclamation.UseVisualStyleBackColor = true;
            this.button_YesNoCancel_Exclamation.Click += new System.EventHandler(this.button_YesNoCancel_Exclamation_Click);
            // 
            // button_YesNoCancel_Error
            // 
            this.button_YesNoCancel_Error.Location = new System.Drawing.Point(197, 545);
            this.button_YesNoCancel_Error.Name = "button_YesNoCancel_Error";
            this.button_YesNoCancel_Error.Size = new System.Drawing.Size(161, 23);
            this.button_YesNoCancel_Error.TabIndex = 47;
            this.button_YesNoCancel_Error.Text = "button_YesNoCancel_Error";
            this.button_YesNoCancel_Error.UseVisualStyleBackColor = true;
            this.button_YesNoCancel_Error.Click += new System.EventHandler(this.button_YesNoCancel_Error_Click);
            // 
            // button_YesNoCancel_Asterisk
            // 
            this.button_YesNoCancel_Asterisk.Location = new System.Drawing.Point(12, 545);
            this.button_YesNoCancel_Asterisk.Name = "button_YesNoCancel_Asterisk";
            this.button_YesNoCancel_Asterisk.Size = new System.Drawing.Size(179, 23);
            this.button_YesNoCancel_Asterisk.TabIndex = 46;
            this.button_YesNoCancel_Asterisk.Text = "button_YesNoCancel_Asterisk";
            this.button_YesNoCancel_Asterisk.UseVisualStyleBackColor = true;
            this.button_YesNoCancel_Asterisk.Click += new System.EventHandler(this.button_YesNoCancel_Asterisk_Click);
            // 
            // button_YesNoCancel_Question
            // 
            this.button_YesNoCancel_Question.Location = new System.Drawing.Point(188, 590);
            this.button_YesNoCancel_Question.Name = "button_YesNoCancel_Question";
            this.button_YesNoCancel_Question.Size = new System.Drawing.Size(180, 23);
            this.button_YesNoCancel_Question.TabIndex = 45;
            this.button_YesNoCancel_Question.Text = "button_YesNoCancel_Question";
            this.button_YesNoCancel_Question.UseVisualStyleBackColor = true;
            this.button_YesNoCancel_Question.Click += new System.EventHandler(this.button_YesNoCancel_Question_Click);
            // 
            // WinFormMessage
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(933, 629);
            this.Controls.Add(this.button_YesNoCancel_Warning);
            this.Controls.Add(this.button_YesNoCancel_Stop);
            this.Controls.Add(this.button_YesNoCancel_None);
            this.Controls.Add(this.button_YesNoCancel_Information);
            this.Controls.Add(this.button_YesNoCancel_Hand);
            this.Controls.Add(this.button_YesNoCancel_Exclamation);
            this.Controls.Add(this.button_YesNoCancel_Error);
            this.Controls.Add(this.button_YesNoCancel_Asterisk);
            this.Controls.Add(this.button_YesNoCancel_Question);
            this.Controls.Add(this.button_YesNo_Warning);
            this.Controls.Add(this.button_YesNo_Stop);
            this.Controls.Add(this.button_YesNo_None);
            this.Controls.Add(this.button_YesNo_Information);
            this.Controls.Add(this.button_YesNo_Hand);
            this.Controls.Add(this.button_YesNo_Exclamation);
            this.Controls.Add(this.button_YesNo_Error);
            this.Controls.Add(this.button_YesNo_Asterisk);
            this.Controls.Add(this.button_YesNo_Question);
            this.Controls.Add(this.button_RetryCancel_Warning);
            this.Controls.Add(this.button_RetryCancel_Stop);
            this.Controls.Add(this.button_RetryCancel_None);
            this.Controls.Add(this.button_RetryCancel_Information);
            this.Controls.Add(this.button_RetryCancel_Hand);
            this.Controls.Add(this.button_RetryCancel_Exclamation);
            this.Controls.Add(this.button_RetryCancel_Error);
            this.Controls.Add(this.button_RetryCancel_Asterisk);
            this.Controls.Add(this.button_RetryCancel_Question);
            this.Controls.Add(this.button_OK_Warning);
            this.Controls.Add(this.button_OK_Stop);
            this.Controls.Add(this.button_OK_None);
            this.Controls.Add(this.button_OK_Information);
            this.Controls.Add(this.button_OK_Hand);
            this.Controls.Add(this.button_OK_Exclamation);
            this.Controls.Add(this.button_OK_Error);
            this.Controls.Add(this.button_OK_Asterisk);
            this.Controls.Add(this.button_OK_Question);
            this.Controls.Add(this.button_AbortRetryIgnore_Warning);
            this.Controls.Add(this.button_AbortRetryIgnore_Stop);
            this.Controls.Add(this.button_AbortRetryIgnore_None);
            this.Controls.Add(this.button_AbortRetryIgnore_Information);
            this.Controls.Add(this.button_AbortRetryIgnore_Hand);
            this.Controls.Add(this.button_AbortRetryIgnore_Exclamation);
            this.Controls.Add(this.button_AbortRetryIgnore_Error);
            this.Controls.Add(this.button_AbortRetryIgnore_Asterisk);
            this.Controls.Add(this.button_AbortRetryIgnore_Question);
            this.Controls.Add(this.button_OKCancel_Warning);
            this.Controls.Add(this.button_OKCancel_Stop);
            this.Controls.Add(this.button_OKCancel_None);
            this.Controls.Add(this.button_OKCancel_Information);
            this.Controls.Add(this.button_OKCancel_Hand);
            this.Controls.Add(this.button_OKCancel_Exclamation);
            this.Controls.Add(this.button_OKCancel_Error);
            this.Controls.Add(this.button_OKCancel_Asterisk);
            this.Controls.Add(this.button_OKCancel_Question);
            this.Name = "WinFormMessage";
            this.Text = "Message";
            this.ResumeLayout(false);

        }

        #endregion

        private System.Windows.Forms.Button button_OKCancel_Question;
        private System.Windows.Forms.Button button_OKCancel_Asterisk;
        private System.Windows.Forms.Button button_OKCancel_Error;
        private System.Windows.Forms.Button button_OKCancel_Exclamation;
        private System.Windows.Forms.Button button_OKCancel_Hand;
        private System.Windows.Forms.Button button_OKCancel_Information;
        private System.Windows.Forms.Button button_OKCancel_None;
        private System.Windows.Forms.Button button_OKCancel_Stop;
        private System.Windows.Forms.Button button_OKCancel_Warning;
        private System.Windows.Forms.Button button_AbortRetryIgnore_Warning;
        private System.Windows.Forms.Button button_AbortRetryIgnore_Stop;
        private System.Windows.Forms.Button button_AbortRetryIgnore_None;
        private System.Windows.Forms.Button button_AbortRetryIgnore_Information;
        private System.Windows.Forms.Button button_AbortRetryIgnore_Hand;
        private System.Windows.Forms.Button button_AbortRetryIgnore_Exclamation;
        private System.Windows.Forms.Button button_AbortRetryIgnore_Error;
        private System.Windows.Forms.Button button_AbortRetryIgnore_Asterisk;
        private System.Windows.Forms.Button button_AbortRetryIgnore_Question;
        private System.Windows.Forms.Button button_OK_Warning;
        private System.Windows.Forms.Button button_OK_Stop;
        private System.Windows.Forms.Button button_OK_None;
        private System.Windows.Forms.Button button_OK_Information;
        private System.Windows.Forms.Button button_OK_Hand;
        private System.Windows.Forms.Button button_OK_Exclamation;
        private System.Windows.Forms.Button button_OK_Error;
        private System.Windows.Forms.Button button_OK_Asterisk;
        private System.Windows.Forms.Button button_OK_Question;
        private System.Windows.Forms.Button button_RetryCancel_Warning;
        private System.Windows.Forms.Button button_RetryCancel_Stop;
        private System.Windows.Forms.Button button_RetryCancel_None;
        private System.Windows.Forms.Button button_RetryCancel_Information;
        private System.Windows.Forms.Button button_RetryCancel_Hand;
        private System.Windows.Forms.Button button_RetryCancel_Exclamation;
        private System.Windows.Forms.Button button_RetryCancel_Error;
        private System.Windows.Forms.Button button_RetryCancel_Asterisk;
        private System.Windows.Forms.Button button_RetryCancel_Question;
        private System.Windows.Forms.Button button_YesNo_Warning;
        private System.Windows.Forms.Button button_YesNo_Stop;
        private System.Windows.Forms.Button button_YesNo_None;
        private System.Windows.Forms.Button button_YesNo_Information;
        private System.Windows.Forms.Button button_YesNo_Hand;
        private System.Windows.Forms.Button button_YesNo_Exclamation;
        private System.Windows.Forms.Button button_YesNo_Error;
        private System.Windows.Forms.Button button_YesNo_Asterisk;
        private System.Windows.Forms.Button button_YesNo_Question;
        private System.Windows.Forms.Button button_YesNoCancel_Warning;
        private System.Windows.Forms.Button button_YesNoCancel_Stop;
        private System.Windows.Forms.Button button_YesNoCancel_None;
        private System.Windows.Forms.Button button_YesNoCancel_Information;
        private System.Windows.Forms.Button button_YesNoCancel_Hand;
        private System.Windows.Forms.Button button_YesNoCancel_Exclamation;
        private System.Windows.Forms.Button button_YesNoCancel_Error;
        private System.Windows.Forms.Button button_YesNoCancel_Asterisk;
        private System.Windows.Forms.Button button_YesNoCancel_Question;
    }
}
