/*
 * Shows a tree of groups whose nodes carry TagReference objects, and keeps a label in sync with
 * the chosen node's text. The host fills the tree between BeginNode and UpdateNode, and can
 * preselect a node with setSelectedNode. It reads the chosen group's Value through
 * getSelectedGroup. The OK and Cancel clicks are forwarded through OnEventOK and OnEventCancel.
 */
using System;
using System.Windows.Forms;

namespace WinForm
{
    public class UserChangeGroup : UserControl
    {
        private System.ComponentModel.IContainer components = null;
        /// <summary>
        /// Starts at 0, which is the value that makes OnLoaded swap in the Thai label, so the
        /// English text stays only if the host sets another value first.
        /// </summary>
        private int m_Language;
        private GroupBox m_GroupBox;
        private Label m_LabelChange;
        private Label m_LabelGroup;
        private TreeView m_TreeView;
        private Button m_ButtonCancel;
        private Button m_ButtonOK;

        public UserChangeGroup()
        {
            InitializeComponent();
        }

        private void OnLoaded(object sender, EventArgs e)
        {
            if (this.Language == 0)
            {
                m_LabelChange.Text = "เปลี่ยนเป็น   :";
            }
        }

        /// <summary>
        /// Suspends redrawing until UpdateNode calls EndUpdate, so the two calls must be paired
        /// around the AddNode calls.
        /// </summary>
        public void BeginNode()
        {
            this.m_TreeView.BeginUpdate();
            this.m_TreeView.Nodes.Clear();
        }

        /// <summary>
        /// The Tag holds the whole reference so that selection handlers can later read its Text and
        /// Value.
        /// </summary>
        public TreeNode AddNode(TagReference p_reference)
        {
            TreeNode node = new TreeNode();
            node.Name = p_reference.Text;
            node.Text = p_reference.Text;
            node.Tag = p_reference;
            this.m_TreeView.Nodes.Add(node);
            return node;
        }

        public TreeNode AddNode(TreeNode node_parent, TagReference p_reference)
        {
            TreeNode node = new TreeNode();
            node.Name = p_reference.Text;
            node.Text = p_reference.Text;
            node.Tag = p_reference;
            node_parent.Nodes.Add(node);
            return node;
        }

        public void UpdateNode()
        {
            this.m_TreeView.EndUpdate();
        }

        /// <summary>
        /// Returns -1 when nothing is selected or the node's Tag is not a TagReference. Otherwise
        /// it returns that reference's Value, for example 7 for a node added with Value 7.
        /// </summary>
        public int getSelectedGroup()
        {
            if (this.m_TreeView.SelectedNode == null)
                return -1;
            TagReference p_refence = this.m_TreeView.SelectedNode.Tag as TagReference;
            if (p_refence != null)
                return p_refence.Value;
            return -1;
        }

        public void setSelectedNode(TreeNode node)
        {
            this.m_TreeView.SelectedNode = node;
            TagReference p_refence = node.Tag as TagReference;
            if (p_refence != null)
            {
                m_LabelGroup.Text = p_refence.Text;
            }
        }

        /// <summary>
        /// Runs on AfterSelect, so both user clicks and setSelectedNode update the group label.
        /// </summary>
        private void TreeSelect(object sender, TreeViewEventArgs e)
        {
            if (e.Node != null)
            {
                TagReference p_refence = e.Node.Tag as TagReference;
                if (p_refence != null)
                {
                    m_LabelGroup.Text = p_refence.Text;
                }
            }
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Component Designer generated code
        private void InitializeComponent()
        {
            this.m_GroupBox = new GroupBox();
            this.m_LabelGroup = new Label();
            this.m_LabelChange = new Label();
            this.m_TreeView = new System.Windows.Forms.TreeView();
            this.m_ButtonCancel = new System.Windows.Forms.Button();
            this.m_ButtonOK = new System.Windows.Forms.Button();

            this.m_GroupBox.SuspendLayout();

            this.SuspendLayout();

            this.m_GroupBox.Controls.Add(this.m_LabelGroup);
            this.m_GroupBox.Controls.Add(this.m_LabelChange);
            this.m_GroupBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_GroupBox.Location = new System.Drawing.Point(30, 30);
            this.m_GroupBox.Name = "m_GroupBox";
            this.m_GroupBox.Size = new System.Drawing.Size(540, 80);
            this.m_GroupBox.TabIndex = 0;
            this.m_GroupBox.TabStop = false;

            this.m_LabelGroup.AutoSize = true;
            this.m_LabelGroup.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_LabelGroup.Location = new System.Drawing.Point(120, 30);
            this.m_LabelGroup.MinimumSize = new System.Drawing.Size(390, 20);
            this.m_LabelGroup.Name = "m_LabelGroup";
            this.m_LabelGroup.Size = new System.Drawing.Size(390, 20);
            this.m_LabelGroup.TabIndex = 1;
            this.m_LabelGroup.Text = "PABX";
            this.m_LabelGroup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;

            this.m_LabelChange.AutoSize = true;
            this.m_LabelChange.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_LabelChange.Location = new System.Drawing.Point(30, 30);
            this.m_LabelChange.MinimumSize = new System.Drawing.Size(90, 20);
            this.m_LabelChange.Name = "m_LabelChange";
            this.m_LabelChange.Size = new System.Drawing.Size(90, 20);
            this.m_LabelChange.TabIndex = 0;
            this.m_LabelChange.Text = "Change to    : ";
            this.m_LabelChange.TextAlign = System.Drawing.ContentAlignment.MiddleRight;

            this.m_TreeView.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_TreeView.Location = new System.Drawing.Point(30, 130);
            this.m_TreeView.Name = "m_TreeView";
            this.m_TreeView.Size = new System.Drawing.Size(540, 480);
            this.m_TreeView.TabIndex = 1;
            this.m_TreeView.AfterSelect += new TreeViewEventHandler(this.TreeSelect);

            this.m_ButtonCancel.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_ButtonCancel.Location = new System.Drawing.Point(370, 635);
            this.m_ButtonCancel.MinimumSize = new System.Drawing.Size(117, 35);
            this.m_ButtonCancel.Name = "m_ButtonCancel";
            this.m_ButtonCancel.Size = new System.Drawing.Size(117, 35);
            this.m_ButtonCancel.TabIndex = 3;
            this.m_ButtonCancel.Text = "Cancel";
            this.m_ButtonCancel.UseVisualStyleBackColor = true;
            this.m_ButtonCancel.Click += new System.EventHandler(this.ButtonCancel_Click);

            this.m_ButtonOK.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.m_ButtonOK.Location = new System.Drawing.Point(110, 635);
            this.m_ButtonOK.MinimumSize = new System.Drawing.Size(117, 35);
            this.m_ButtonOK.Name = "m_ButtonOK";
            this.m_ButtonOK.Size = new System.Drawing.Size(117, 35);
            this.m_ButtonOK.TabIndex = 2;
            this.m_ButtonOK.Text = "OK";
            this.m_ButtonOK.UseVisualStyleBackColor = true;
            this.m_ButtonOK.Click += new System.EventHandler(this.ButtonOK_Click);

            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 15F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.Controls.Add(this.m_ButtonCancel);
            this.Controls.Add(this.m_ButtonOK);
            this.Controls.Add(this.m_TreeView);
            this.Controls.Add(this.m_GroupBox);
            this.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(222)));
            this.MinimumSize = new System.Drawing.Size(600, 690);
            this.Name = "UserChangeGroup";
            this.Size = new System.Drawing.Size(600, 690);
            this.Load += new System.EventHandler(this.OnLoaded);

            this.m_GroupBox.ResumeLayout(false);
            this.m_GroupBox.PerformLayout();

            this.ResumeLayout(false);
        }
        #endregion


        /// <summary>
        /// Read only in OnLoaded, so it takes effect only if set before the control loads.
        /// </summary>
        public int Language
        {
            get { return this.m_Language; }
            set { this.m_Language = value; }
        }

        #region OnEvent
        /// <summary>
        /// Raised from the button clicks, with the clicked button as sender.
        /// </summary>
        public event EventHandler OnEventOK;
        public event EventHandler OnEventCancel;

        private void ButtonOK_Click(object sender, EventArgs e) { OnEventOK(sender, e); }
        private void ButtonCancel_Click(object sender, EventArgs e) { OnEventCancel(sender, e); }
        #endregion OnEvent

    }
}
