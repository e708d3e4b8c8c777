namespace WinForm
{
    partial class BrowseCtrl
    {
        private System.ComponentModel.IContainer components;
        private System.Windows.Forms.Button _BrowseButton;
        private System.Windows.Forms.TextBox _PathTextBox;

        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(BrowseCtrl));
            this._BrowseButton = new System.Windows.Forms.Button();
            this._PathTextBox = new System.Windows.Forms.TextBox();
            this.SuspendLayout();
            // 
            // _BrowseButton
            // 
            resources.ApplyResources(this._BrowseButton, "_BrowseButton");
            this._BrowseButton.Name = "_BrowseButton";
            this._BrowseButton.UseVisualStyleBackColor = true;
            this._BrowseButton.Click += new System.EventHandler(this.BrowseButton_Click);
            // 
            // _PathTextBox
            // 
            resources.ApplyResources(this._PathTextBox, "_PathTextBox");
            this._PathTextBox.BackColor = System.Drawing.Color.White;
            this._PathTextBox.Name = "_PathTextBox";
            this._PathTextBox.Leave += new System.EventHandler(this.DefBackupDirTextBox_Leave);
            // 
            // BrowseCtrl
            // 
            resources.ApplyResources(this, "$this");
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this._BrowseButton);
            this.Controls.Add(this._PathTextBox);
            this.Name = "BrowseCtrl";
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}
