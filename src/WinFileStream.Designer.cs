namespace WinForm
{
    partial class WinFileStream
    {
        /// <summary>
        /// 必需的设计器变量。
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// 清理所有正在使用的资源。
        /// </summary>
        /// <param name="disposing">如果应释放托管资源，为 true；否则为 false。</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows 窗体设计器生成的代码

        /// <summary>
        /// 设计器支持所需的方法 - 不要修改
        /// 使用代码编辑器修改此方法的内容。
        /// </summary>
        private void InitializeComponent()
        {
            this.button_OpenOrCreate_Read = new System.Windows.Forms.Button();
            this.button_OpenOrCreate_ReadWrite = new System.Windows.Forms.Button();
            this.button_OpenOrCreate_Write = new System.Windows.Forms.Button();
            this.button_Append_Read = new System.Windows.Forms.Button();
            this.button_Append_ReadWrite = new System.Windows.Forms.Button();
            this.button_Append_Write = new System.Windows.Forms.Button();
            this.button_Create_Write = new System.Windows.Forms.Button();
            this.button_Create_ReadWrite = new System.Windows.Forms.Button();
            this.button_Create_Read = new System.Windows.Forms.Button();
            this.button_CreateNew_Write = new System.Windows.Forms.Button();
            this.button_CreateNew_ReadWrite = new System.Windows.Forms.Button();
            this.button_CreateNew_Read = new System.Windows.Forms.Button();
            this.button_Open_Write = new System.Windows.Forms.Button();
            this.button_Open_ReadWrite = new System.Windows.Forms.Button();
            this.button_Open_Read = new System.Windows.Forms.Button();
            this.button_Truncate_Write = new System.Windows.Forms.Button();
            this.button_Truncate_ReadWrite = new System.Windows.Forms.Button();
            this.button_Truncate_Read = new System.Windows.Forms.Button();
            this.SuspendLayout();
            // 
            // button_OpenOrCreate_Read
            // 
            this.button_OpenOrCreate_Read.Location = new System.Drawing.Point(12, 27);
            this.button_OpenOrCreate_Read.Name = "button_OpenOrCreate_Read";
            this.button_OpenOrCreate_Read.Size = new System.Drawing.Size(158, 23);
            this.button_OpenOrCreate_Read.TabIndex = 0;
            this.button_OpenOrCreate_Read.Text = "button_OpenOrCreate_Read";
            this.button_OpenOrCreate_Read.UseVisualStyleBackColor = true;
            this.button_OpenOrCreate_Read.Click += new System.EventHandler(this.button_OpenOrCreate_Read_Click);
            // 
            // button_OpenOrCreate_ReadWrite
            // 
            this.button_OpenOrCreate_ReadWrite.Location = new System.Drawing.Point(176, 27);
            this.button_OpenOrCreate_ReadWrite.Name = "button_OpenOrCreate_ReadWrite";
            this.button_OpenOrCreate_ReadWrite.Size = new System.Drawing.Size(189, 23);
            this.button_OpenOrCreate_ReadWrite.TabIndex = 1;
            this.button_OpenOrCreate_ReadWrite.Text = "button_OpenOrCreate_ReadWrite";
            this.button_OpenOrCreate_ReadWrite.UseVisualStyleBackColor = true;
            this.button_OpenOrCreate_ReadWrite.Click += new System.EventHandler(this.button_OpenOrCreate_ReadWrite_Click);
            // 
            // button_OpenOrCreate_Write
            // 
            this.button_OpenOrCreate_Write.Location = new System.Drawing.Point(371, 27);
            this.button_OpenOrCreate_Write.Name = "button_OpenOrCreate_Write";
            this.button_OpenOrCreate_Write.Size = new System.Drawing.Size(174, 23);
            this.button_OpenOrCreate_Write.TabIndex = 2;
            this.button_OpenOrCreate_Write.Text = "button_OpenOrCreate_Write";
            this.button_OpenOrCreate_Write.UseVisualStyleBackColor = true;
            this.button_OpenOrCreate_Write.Click += new System.EventHandler(this.button_OpenOrCreate_Write_Click);
            // 
            // button_Append_Read
            // 
            this.button_Append_Read.Location = new System.Drawing.Point(12, 74);
            this.button_Append_Read.Name = "button_Append_Read";
            this.button_Append_Read.Size = new System.Drawing.Size(156, 23);
            this.button_Append_Read.TabIndex = 3;
            this.button_Append_Read.Text = "button_Append_Read";
            this.button_Append_Read.UseVisualStyleBackColor = true;
            this.button_Append_Read.Click += new System.EventHandler(this.button_Append_Read_Click);
            // 
            // button_Append_ReadWrite
            // 
            this.button_Append_ReadWrite.Location = new System.Drawing.Point(174, 74);
            this.button_Append_ReadWrite.Name = "button_Append_ReadWrite";
            this.button_Append_ReadWrite.Size = new System.Drawing.Size(189, 23);
            this.button_Append_ReadWrite.TabIndex = 4;
            this.button_Append_ReadWrite.Text = "button_Append_ReadWrite";
            this.button_Append_ReadWrite.UseVisualStyleBackColor = true;
            this.button_Append_ReadWrite.Click += new System.EventHandler(this.button_Append_ReadWrite_Click);
            // 
            // button_Append_Write
            // 
            this.button_Append_Write.Location = new System.Drawing.Point(371, 74);
            this.button_Append_Write.Name = "button_Append_Write";
            this.button_Append_Write.Size = new System.Drawing.Size(176, 23);
            this.button_Append_Write.TabIndex = 5;
            this.button_Append_Write.Text = "button_Append_Write";
            this.button_Append_Write.UseVisualStyleBackColor = true;
            this.button_Append_Write.Click += new System.EventHandler(this.button_Append_Write_Click);
            // 
            // button_Create_Write
            // 
            this.button_Create_Write.Location = new System.Drawing.Point(369, 126);
            this.button_Create_Write.Name = "button_Create_Write";
            this.button_Create_Write.Size = new System.Drawing.Size(174, 23);
            this.button_Create_Write.TabIndex = 8;
            this.button_Create_Write.Text = "button_Create_Write";
            this.button_Create_Write.UseVisualStyleBackColor = true;
            this.button_Create_Write.Click += new System.EventHandler(this.button_Create_Write_Click);
            // 
            // button_Create_ReadWrite
            // 
            this.button_Create_ReadWrite.Location = new System.Drawing.Point(174, 126);
            this.button_Create_ReadWrite.Name = "button_Create_ReadWrite";
            this.button_Create_ReadWrite.Size = new System.Drawing.Size(189, 23);
            this.button_Create_ReadWrite.TabIndex = 7;
            this.button_Create_ReadWrite.Text = "button_Create_ReadWrite";
            this.button_Create_ReadWrite.UseVisualStyleBackColor = true;
            this.button_Create_ReadWrite.Click += new System.EventHandler(this.button_Create_ReadWrite_Click);
            // 
            // button_Create_Read
            // 
            this.button_Create_Read.Location = new System.Drawing.Point(12, 126);
            this.button_Create_Read.Name = "button_Create_Read";
            this.button_Create_Read.Size = new System.Drawing.Size(156, 23);
            this.button_Create_Read.TabIndex = 6;
            this.button_Create_Read.Text = "button_Create_Read";
            this.button_Create_Read.UseVisualStyleBackColor = true;
            this.button_Create_Read.Click += new System.EventHandler(this.button_Create_Read_Click);
            // 
            // button_CreateNew_Write
            // 
            this.button_CreateNew_Write.Location = new System.Drawing.Point(369, 182);
            this.button_CreateNew_Write.Name = "button_CreateNew_Write";
            this.button_CreateNew_Write.Size = new System.Drawing.Size(174, 23);
            this.button_CreateNew_Write.TabIndex = 11;
            this.button_CreateNew_Write.Text = "button_CreateNew_Write";
            this.button_CreateNew_Write.UseVisualStyleBackColor = true;
            this.button_CreateNew_Write.Click += new System.EventHandler(this.button_CreateNew_Write_Click);
            // 
            // button_CreateNew_ReadWrite
            // 
            this.button_CreateNew_ReadWrite.Location = new System.Drawing.Point(174, 182);
            this.button_CreateNew_ReadWrite.Name = "button_CreateNew_ReadWrite";
            this.button_CreateNew_ReadWrite.Size = new System.Drawing.Size(189, 23);
            this.button_CreateNew_ReadWrite.TabIndex = 10;
            this.button_CreateNew_ReadWrite.Text = "button_CreateNew_ReadWrite";
            this.button_CreateNew_ReadWrite.UseVisualStyleBackColor = true;
            this.button_CreateNew_ReadWrite.Click += new System.EventHandler(this.button_CreateNew_ReadWrite_Click);
            // 
            // button_CreateNew_Read
            // 
            this.button_CreateNew_Read.Location = new System.Drawing.Point(12, 182);
            this.button_CreateNew_Read.Name = "button_CreateNew_Read";
            this.button_CreateNew_Read.Size = new System.Drawing.Size(156, 23);
            this.button_CreateNew_Read.TabIndex = 9;
            this.button_CreateNew_Read.Text = "button_CreateNew_Read";
            this.button_CreateNew_Read.UseVisualStyleBackColor = true;
            this.button_CreateNew_Read.Click += new System.EventHandler(this.button_CreateNew_Read_Click);
            // 
            // button_Open_Write
            // 
            this.button_Open_Write.Location = new System.Drawing.Point(371, 231);
            this.button_Open_Write.Name = "button_Open_Write";
            this.button_Open_Write.Size = new System.Drawing.Size(174, 23);
            this.button_Open_Write.TabIndex = 14;
            this.button_Open_Write.Text = "button_Open_Write";
            this.button_Open_Write.UseVisualStyleBackColor = true;
            this.button_Open_Write.Click += new System.EventHandler(this.button_Open_Write_Click);
            // 
            // button_Open_ReadWrite
            // 
            this.button_Open_ReadWrite.Location = new System.Drawing.Point(174, 231);
            this.button_Open_ReadWrite.Name = "button_Open_ReadWrite";
            this.button_Open_ReadWrite.Size = new System.Drawing.Size(189, 23);
            this.button_Open_ReadWrite.TabIndex = 13;
            this.button_Open_ReadWrite.Text = "button_Open_ReadWrite";
            this.button_Open_ReadWrite.UseVisualStyleBackColor = true;
            this.button_Open_ReadWrite.Click += new System.EventHandler(this.button_Open_ReadWrite_Click);
            // 
            // button_Open_Read
            // 
            this.button_Open_Read.Location = new System.Drawing.Point(14, 231);
            this.button_Open_Read.Name = "button_Open_Read";
            this.button_Open_Read.Size = new System.Drawing.Size(156, 23);
            this.button_Open_Read.TabIndex = 12;
            this.button_Open_Read.Text = "button_Open_Read";
            this.button_Open_Read.UseVisualStyleBackColor = true;
            this.button_Open_Read.Click += new System.EventHandler(this.button_Open_Read_Click);
            // 
            // button_Truncate_Write
            // 
            this.button_Truncate_Write.Location = new System.Drawing.Point(369, 283);
            this.button_Truncate_Write.Name = "button_Truncate_Write";
            this.button_Truncate_Write.Size = new System.Drawing.Size(174, 23);
            this.button_Truncate_Write.TabIndex = 17;
            this.button_Truncate_Write.Text = "button_Truncate_Write";
            this.button_Truncate_Write.UseVisualStyleBackColor = true;
            this.button_Truncate_Write.Click += new System.EventHandler(this.button_Truncate_Write_Click);
            // 
            // button_Truncate_ReadWrite
            // 
            this.button_Truncate_ReadWrite.Location = new System.Drawing.Point(174, 283);
            this.button_Truncate_ReadWrite.Name = "button_Truncate_ReadWrite";
            this.button_Truncate_ReadWrite.Size = new System.Drawing.Size(189, 23);
            this.button_Truncate_ReadWrite.TabIndex = 16;
            this.button_Truncate_ReadWrite.Text = "button_Truncate_ReadWrite";
            this.button_Truncate_ReadWrite.UseVisualStyleBackColor = true;
            this.button_Truncate_ReadWrite.Click += new System.EventHandler(this.button_Truncate_ReadWrite_Click);
            // 
            // button_Truncate_Read
            // 
            this.button_Truncate_Read.Location = new System.Drawing.Point(12, 283);
            this.button_Truncate_Read.Name = "button_Truncate_Read";
            this.button_Truncate_Read.Size = new System.Drawing.Size(156, 23);
            this.button_Truncate_Read.TabIndex = 15;
            this.button_Truncate_Read.Text = "button_Truncate_Read";
            this.button_Truncate_Read.UseVisualStyleBackColor = true;
            this.button_Truncate_Read.Click += new System.EventHandler(this.button_Truncate_Read_Click);
            // 
            // WinFileStream
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(651, 352);
            this.Controls.Add(this.button_Truncate_Write);
            this.Controls.Add(this.button_Truncate_ReadWrite);
            this.Controls.Add(this.button_Truncate_Read);
            this.Controls.Add(this.button_Open_Write);
            this.Controls.Add(this.button_Open_ReadWrite);
            this.Controls.Add(this.button_Open_Read);
            this.Controls.Add(this.button_CreateNew_Write);
            this.Controls.Add(this.button_CreateNew_ReadWrite);
            this.Controls.Add(this.button_CreateNew_Read);
            this.Controls.Add(this.button_Create_Write);
            this.Controls.Add(this.button_Create_ReadWrite);
            this.Controls.Add(this.button_Create_Read);
            this.Controls.Add(this.button_Append_Write);
            this.Controls.Add(this.button_Append_ReadWrite);
            this.Controls.Add(this.button_Append_Read);
            this.Controls.Add(this.button_OpenOrCreate_Write);
            this.Controls.Add(this.button_OpenOrCreate_ReadWrite);
            this.Controls.Add(this.button_OpenOrCreate_Read);
            this.Name = "WinFileStream";
            this.Text = "WinFileStream";
            this.ResumeLayout(false);

        }

        #endregion

        private System.Windows.Forms.Button button_OpenOrCreate_Read;
        private System.Windows.Forms.Button button_OpenOrCreate_ReadWrite;
        private System.Windows.Forms.Button button_OpenOrCreate_Write;
        private System.Windows.Forms.Button button_Append_Read;
        private System.Windows.Forms.Button button_Append_ReadWrite;
        private System.Windows.Forms.Button button_Append_Write;
        private System.Windows.Forms.Button button_Create_Write;
        private System.Windows.Forms.Button button_Create_ReadWrite;
        private System.Windows.Forms.Button button_Create_Read;
        private System.Windows.Forms.Button button_CreateNew_Write;
        private System.Windows.Forms.Button button_CreateNew_ReadWrite;
        private System.Windows.Forms.Button button_CreateNew_Read;
        private System.Windows.Forms.Button button_Open_Write;
        private System.Windows.Forms.Button button_Open_ReadWrite;
        private System.Windows.Forms.Button button_Open_Read;
        private System.Windows.Forms.Button button_Truncate_Write;
        private System.Windows.Forms.Button button_Truncate_ReadWrite;
        private System.Windows.Forms.Button button_Truncate_Read;
    }
}
