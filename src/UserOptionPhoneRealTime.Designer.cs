namespace WinForm
{
    partial class UserOptionPhoneRealTime
    {
        /// <summary> 
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        #region Component Designer generated code

        /// <summary> 
        /// Required method for Designer support - do not modify 
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.m_GroupMessage = new System.Windows.Forms.GroupBox();
            this.m_TextNumber = new System.Windows.Forms.TextBox();
            this.m_LabelNumber = new System.Windows.Forms.Label();
            this.m_TextString = new System.Windows.Forms.TextBox();
            this.m_LabelASCII = new System.Windows.Forms.Label();
            this.m_GroupDisplay = new System.Windows.Forms.GroupBox();
            this.m_OptionDisplay = new System.Windows.Forms.ComboBox();
            this.m_CheckOnTop = new System.Windows.Forms.CheckBox();
            this.m_CheckDebug = new System.Windows.Forms.CheckBox();
            this.m_ButtonCancel = new System.Windows.Forms.Button();
            this.m_ButtonOK = new System.Windows.Forms.Button();
            this.m_GroupMessage.SuspendLayout();
            this.m_GroupDisplay.SuspendLayout();
            this.SuspendLayout();
            // 
            // m_GroupMessage
            // 
            this.m_GroupMessage.Controls.Add(this.m_TextNumber);
            this.m_GroupMessage.Controls.Add(this.m_LabelNumber);
            this.m_GroupMessage.Controls.Add(this.m_TextString);
            this.m_GroupMessage.Controls.Add(this.m_LabelASCII);
            this.m_GroupMessage.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_GroupMessage.Location = new System.Drawing.Point(30, 90);
            this.m_GroupMessage.Name = "m_GroupMessage";
            this.m_GroupMessage.Size = new System.Drawing.Size(580, 110);
            this.m_GroupMessage.TabIndex = 1;
            this.m_GroupMessage.TabStop = false;
            this.m_GroupMessage.Text = " Send message ";
            // 
            // m_TextNumber
            // 
            this.m_TextNumber.Location = new System.Drawing.Point(140, 60);
            this.m_TextNumber.Name = "m_TextNumber";
            this.m_TextNumber.Size = new System.Drawing.Size(400, 21);
            this.m_TextNumber.TabIndex = 1;
            // 
            // m_LabelNumber
            // 
            this.m_LabelNumber.AutoSize = true;
            this.m_LabelNumber.Location = new System.Drawing.Point(30, 63);
            this.m_LabelNumber.MinimumSize = new System.Drawing.Size(100, 14);
            this.m_LabelNumber.Name = "m_LabelNumber";
            this.m_LabelNumber.Size = new System.Drawing.Size(100, 15);
            this.m_LabelNumber.TabIndex = 3;
            this.m_LabelNumber.Text = "Hexadecimal";
            // 
            // m_TextString
            // 
            this.m_TextString.Location = new System.Drawing.Point(140, 30);
            this.m_TextString.Name = "m_TextString";
            this.m_TextString.Size = new System.Drawing.Size(400, 21);
            this.m_TextString.TabIndex = 0;
            // 
            // m_LabelASCII
            // 
            this.m_LabelASCII.AutoSize = true;
            this.m_LabelASCII.Location = new System.Drawing.Point(30, 33);
            this.m_LabelASCII.MinimumSize = new System.Drawing.Size(100, 14);
            this.m_LabelASCII.Name = "m_LabelASCII";
            this.m_LabelASCII.Size = new System.Drawing.Size(100, 15);
            this.m_LabelASCII.TabIndex = 2;
            this.m_LabelASCII.Text = "ASCII String";
            // 
            // m_GroupDisplay
            // 
            this.m_GroupDisplay.Controls.Add(this.m_OptionDisplay);
            this.m_GroupDisplay.Controls.Add(this.m_CheckOnTop);
            this.m_GroupDisplay.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_GroupDisplay.Location = new System.Drawing.Point(30, 220);
            this.m_GroupDisplay.Name = "m_GroupDisplay";
            this.m_GroupDisplay.Size = new System.Drawing.Size(580, 89);
            this.m_GroupDisplay.TabIndex = 2;
            this.m_GroupDisplay.TabStop = false;
            this.m_GroupDisplay.Text = " Please select a display style ";
            // 
            // m_OptionDisplay
            // 
            this.m_OptionDisplay.FormattingEnabled = true;
            this.m_OptionDisplay.Location = new System.Drawing.Point(140, 35);
            this.m_OptionDisplay.Name = "m_OptionDisplay";
            this.m_OptionDisplay.Size = new System.Drawing.Size(400, 23);
            this.m_OptionDisplay.TabIndex = 1;
            // 
            // m_CheckOnTop
            // 
            this.m_CheckOnTop.AutoSize = true;
            this.m_CheckOnTop.Location = new System.Drawing.Point(30, 35);
            this.m_CheckOnTop.MinimumSize = new System.Drawing.Size(100, 20);
            this.m_CheckOnTop.Name = "m_CheckOnTop";
            this.m_CheckOnTop.Size = new System.Drawing.Size(100, 20);
            this.m_CheckOnTop.TabIndex = 0;
            this.m_CheckOnTop.Text = "Last to top";
            this.m_CheckOnTop.UseVisualStyleBackColor = true;
            // 
            // m_CheckDebug
            // 
            this.m_CheckDebug.AutoSize = true;
            this.m_CheckDebug.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_CheckDebug.Location = new System.Drawing.Point(60, 34);
            this.m_CheckDebug.Name = "m_CheckDebug";
            this.m_CheckDebug.Size = new System.Drawing.Size(98, 19);
            this.m_CheckDebug.TabIndex = 0;
            this.m_CheckDebug.Text = "Debug Mode";
            this.m_CheckDebug.UseVisualStyleBackColor = true;
            // 
            // m_ButtonCancel
            // 
            this.m_ButtonCancel.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_ButtonCancel.Location = new System.Drawing.Point(360, 330);
            this.m_ButtonCancel.MinimumSize = new System.Drawing.Size(100, 30);
            this.m_ButtonCancel.Name = "m_ButtonCancel";
            this.m_ButtonCancel.Size = new System.Drawing.Size(100, 30);
            this.m_ButtonCancel.TabIndex = 4;
            this.m_ButtonCancel.Text = "Cancel";
            this.m_ButtonCancel.UseVisualStyleBackColor = true;
            this.m_ButtonCancel.Click += new System.EventHandler(this.ButtonCancel_Click);
            // 
            // m_ButtonOK
            // 
            this.m_ButtonOK.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_ButtonOK.Location = new System.Drawing.Point(180, 330);
            this.m_ButtonOK.MinimumSize = new System.Drawing.Size(100, 30);
            this.m_ButtonOK.Name = "m_ButtonOK";
            this.m_ButtonOK.Size = new System.Drawing.Size(100, 30);
            this.m_ButtonOK.TabIndex = 3;
            this.m_ButtonOK.Text = "OK";
            this.m_ButtonOK.UseVisualStyleBackColor = true;
            this.m_ButtonOK.Click += new System.EventHandler(this.ButtonOK_Click);
            // 
            // UserOptionPhoneRealTime
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.m_ButtonCancel);
            this.Controls.Add(this.m_ButtonOK);
            this.Controls.Add(this.m_CheckDebug);
            this.Controls.Add(this.m_GroupDisplay);
            this.Controls.Add(this.m_GroupMessage);
            this.MinimumSize = new System.Drawing.Size(640, 380);
            this.Name = "UserOptionPhoneRealTime";
            this.Size = new System.Drawing.Size(640, 380);
            this.Load += new System.EventHandler(this.OnLoaded);
            this.m_GroupMessage.ResumeLayout(false);
            this.m_GroupMessage.PerformLayout();
            this.m_GroupDisplay.ResumeLayout(false);
            this.m_GroupDisplay.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();

        }

        #endregion

        private System.Windows.Forms.GroupBox m_GroupMessage;
        private System.Windows.Forms.Label m_LabelASCII;
        private System.Windows.Forms.TextBox m_TextNumber;
        private System.Windows.Forms.Label m_LabelNumber;
        private System.Windows.Forms.TextBox m_TextString;
        private System.Windows.Forms.GroupBox m_GroupDisplay;
        private System.Windows.Forms.CheckBox m_CheckOnTop;
        private System.Windows.Forms.ComboBox m_OptionDisplay;
        private System.Windows.Forms.CheckBox m_CheckDebug;
        private System.Windows.Forms.Button m_ButtonCancel;
        private System.Windows.Forms.Button m_ButtonOK;
    }
}
