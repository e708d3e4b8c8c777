/*
 * Shows a fixed-size message form with no control box whose Message sets the label text. A timer
 * ticking every 300 ms closes it once CloseIt has been called.
 */
using System.Windows.Forms;

namespace WinForm
{
    public class WaitForm : Form
    {
        public WaitForm()
        {
            InitializeComponent();
        }

        public string Message
        {
            get { return m_MsgLabel.Text; }
            set { m_MsgLabel.Text = value; }
        }
        /// <summary>
        /// Static, so CloseIt needs no reference to a form; the first WaitForm whose tick sees the
        /// flag closes and clears it for the next.
        /// </summary>
        private static bool CloseForm;
        
        public static void CloseIt() { CloseForm = true; }

        private void OnTimer_Tick(object sender, System.EventArgs e)
        {
            if (CloseForm)
            {
                CloseForm = false;
                Close();
            }
        }

        private System.ComponentModel.IContainer components;
        private Label m_MsgLabel;
        private PictureBox m_JalnotecBitMap;
        private Timer m_Timer;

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
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(WaitForm));
            this.m_MsgLabel = new Label();
            this.m_JalnotecBitMap = new PictureBox();
            this.m_Timer = new Timer(this.components);
            ((System.ComponentModel.ISupportInitialize)(this.m_JalnotecBitMap)).BeginInit();
            this.SuspendLayout();
            // 
            // m_MsgLabel
            // 
            resources.ApplyResources(this.m_MsgLabel, "m_MsgLabel");
            this.m_MsgLabel.Name = "m_MsgLabel";
            // 
            // m_JalnotecBitMap
            // 
            resources.ApplyResources(this.m_JalnotecBitMap, "m_JalnotecBitMap");
            this.m_JalnotecBitMap.Name = "m_JalnotecBitMap";
            this.m_JalnotecBitMap.TabStop = false;
            // 
            // m_Timer
            // 
            this.m_Timer.Enabled = true;
            this.m_Timer.Interval = 300;
            this.m_Timer.Tick += new System.EventHandler(this.OnTimer_Tick);
            // 
            // WaitForm
            // 
            resources.ApplyResources(this, "$this");
            this.AutoScaleMode = AutoScaleMode.Font;
            this.ControlBox = false;
            this.Controls.Add(this.m_MsgLabel);
            this.Controls.Add(this.m_JalnotecBitMap);
            this.FormBorderStyle = FormBorderStyle.FixedSingle;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "WaitForm";
            this.ShowIcon = false;
            this.ShowInTaskbar = false;
            ((System.ComponentModel.ISupportInitialize)(this.m_JalnotecBitMap)).EndInit();
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}
